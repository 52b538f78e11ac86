''' <summary>
''' Paints its text in ForeColor, rotated 270 degrees so it reads bottom to top, starting two pixels
''' above the bottom edge.
''' </summary>
Friend Class VerticalLabel
    Inherits Label

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.TranslateTransform(0, Height - 2, System.Drawing.Drawing2D.MatrixOrder.Prepend)
        e.Graphics.RotateTransform(270, System.Drawing.Drawing2D.MatrixOrder.Prepend)
        Using brush As New SolidBrush(ForeColor)
            e.Graphics.DrawString(Text, Font, brush, 0, 0)
        End Using
    End Sub
End Class
