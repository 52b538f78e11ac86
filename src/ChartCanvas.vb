' Draws a scrollable table of string rows into a bitmap and shows it in a PictureBox. Filter
' builds Shown, the indices of the rows that pass the include and exclude word tests. It then
' resets the vertical scroll bar and calls Draw. Draw paints the visible slice of Shown, starting
' at Offset and shifted left by Position. RowAt maps a pointer height back to a row index through
' the same Offset and RowHeight. The constructor sets Rows but not ColumnWidths or RowSelected, so
' both must be assigned before Filter or Draw runs.
Imports System.Drawing.Bitmap
Imports System.Drawing.Graphics

Friend Class ChartCanvas
    Friend Tag As Object = 100
    Friend ChartBox As PictureBox
    Friend ScrollBarHorizontal As ScrollBar
    Friend ScrollBarVertical As ScrollBar
    Friend SourceBitmap As Bitmap
    Friend ChartBitmap As Bitmap
    Friend OverlayGraphics As Graphics
    Friend ChartGraphics As Graphics
    Friend Position As Long
    Friend ColumnWidths() As Long
    Friend RowHeights() As Long
    Friend MinValue As Long
    Friend MaxValue As Long
    Friend Offset As Long
    Friend Total As Long
    Friend Count As Long
    Friend Rows()() As String
    Friend FilterText As String
    Friend IncludeText As String
    Friend ExcludeText As String
    Friend IsLoaded As Boolean
    Friend IsReady As Boolean
    Friend RowSelected() As Boolean
    Friend ColumnSelected() As Boolean
    Friend IsDragging As Boolean
    Friend IsHovering As Boolean

    Friend BoldFont As System.Drawing.Font, RegularFont As System.Drawing.Font
    Friend GridColor As System.Drawing.Color
    Friend BackgroundColor As System.Drawing.Color
    Friend AccentColor As System.Drawing.Color
    Friend HighlightColor As System.Drawing.Color
    Friend TextColor As System.Drawing.Color
    Friend MutedTextColor As System.Drawing.Color
    Friend ShadowColor As System.Drawing.Color
    Friend LinkColor As System.Drawing.Color
    Friend LightColor As System.Drawing.Color
    Friend WarningColor As System.Drawing.Color
    Friend TitleColor As System.Drawing.Color

    ''' <summary>
    ''' Extra pixels added to the font height for each row; Draw puts half of them above the text.
    ''' </summary>
    Friend LabelPadding As Long = 13
    Friend LastUpdated As Date
    Friend Sub New(ByRef pictureBox As PictureBox, ByRef horizontalBar As ScrollBar, ByRef verticalBar As ScrollBar, ByVal data()() As String)
        BoldFont = New Font(ResourceLoader.GetString(7191), 11, FontStyle.Bold)
        RegularFont = New Font(ResourceLoader.GetString(7191), 11, FontStyle.Regular)

        GridColor = Color.FromArgb(&HFFDEDEDE)
        BackgroundColor = Color.FromArgb(&HFFF3F3F3)
        AccentColor = Color.FromArgb(&HFF3193F3)
        HighlightColor = Color.FromArgb(&HFF3399FF)

        TextColor = Color.FromArgb(&HFF606060)
        MutedTextColor = Color.FromArgb(&HFF808080)
        ShadowColor = Color.FromArgb(&HFF000000)

        LinkColor = Color.FromArgb(&HFF404080)
        LightColor = Color.FromArgb(&HFFFFFFFF)
        WarningColor = Color.FromArgb(&HFFBF6811)
        TitleColor = System.Drawing.Color.FromArgb(&HFFFFFFFF)


        ChartBox = pictureBox
        ScrollBarHorizontal = horizontalBar
        ScrollBarVertical = verticalBar
        ' The bitmap takes the box's size once, here, and Draw paints only into it.
        ChartBitmap = New Bitmap(ChartBox.Width, ChartBox.Height)
        ChartGraphics = FromImage(ChartBitmap)
        ChartGraphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
        Rows = data
        IsReady = True
    End Sub

    ''' <summary>
    ''' The rows shown, in order: those that pass Filter.
    ''' </summary>
    Friend Shown As New List(Of Integer)
    ''' <summary>
    ''' An index into Rows, not into Shown; -1 marks no row under the pointer.
    ''' </summary>
    Friend HoverRow As Integer = -1

    Friend ReadOnly Property RowHeight As Integer
        Get
            ' For example, a font 17 pixels high gives rows 30 pixels apart.
            Return RegularFont.Height + CInt(LabelPadding)
        End Get
    End Property

    ''' <summary>
    ''' Shows the rows holding every word of IncludeText and none of ExcludeText, in any case.
    ''' </summary>
    Friend Sub Filter()
        ' Appending "" turns Nothing into an empty string, and RemoveEmptyEntries drops repeated
        ' spaces, so empty text yields no words.
        Dim include() As String = LCase(IncludeText & "").Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim exclude() As String = LCase(ExcludeText & "").Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        ' The cells of each row are joined with spaces, lowercased and searched for each word as a
        ' substring. With no include words, All is true, so every row that is not excluded is
        ' kept.
        Shown = Enumerable.Range(0, Rows.Length).Where(Function(i) include.All(Function(w) LCase(Join(Rows(i))).Contains(w)) AndAlso Not exclude.Any(Function(w) LCase(Join(Rows(i))).Contains(w))).ToList
        Total = Rows.Length
        Count = Shown.Count
        Offset = 0
        ' With Maximum at Count - 1, the last shown row can be scrolled to the top; the value is
        ' held at 0 when nothing passes.
        ScrollBarVertical.Maximum = CInt(Math.Max(0, Count - 1))
        ScrollBarVertical.Value = 0
        Draw()
    End Sub

    Friend Sub Draw()
        ChartGraphics.Clear(BackgroundColor)
        ' The loop runs one step past the number of whole rows that fit, so a partly visible last
        ' row is also drawn; a 100-pixel box with 30-pixel rows draws r = 0 to 3.
        For r As Integer = 0 To ChartBox.Height \ RowHeight
            If Offset + r >= Shown.Count Then Exit For
            Dim i As Integer = Shown(CInt(Offset) + r), y As Integer = r * RowHeight
            ' RowSelected is indexed by the row's place in Rows, so a choice survives refiltering.
            If RowSelected(i) Then
                ChartGraphics.FillRectangle(New SolidBrush(HighlightColor), 0, y, ChartBitmap.Width, RowHeight)
            ElseIf i = HoverRow Then
                ChartGraphics.FillRectangle(New SolidBrush(GridColor), 0, y, ChartBitmap.Width, RowHeight)
            End If
            ' Starting at -Position shifts every column left by the horizontal scroll amount.
            Dim x As Long = -Position
            For c As Integer = 0 To Rows(i).Length - 1
                ' The first cell is bold, and text turns LightColor on selected rows to stand out
                ' against HighlightColor.
                ChartGraphics.DrawString(Rows(i)(c), If(c = 0, BoldFont, RegularFont), New SolidBrush(If(RowSelected(i), LightColor, TextColor)), x + 4, y + CInt(LabelPadding) \ 2)
                ' Columns past the end of ColumnWidths reuse its last width.
                x += ColumnWidths(Math.Min(c, ColumnWidths.Length - 1))
            Next
            ' A separator is drawn on the bottom pixel of each row.
            ChartGraphics.DrawLine(New Pen(GridColor), 0, y + RowHeight - 1, ChartBitmap.Width, y + RowHeight - 1)
        Next
        ChartBox.Image = ChartBitmap
        ChartBox.Refresh()
    End Sub

    ''' <summary>
    ''' The row drawn at height y, or -1.
    ''' </summary>
    Friend Function RowAt(ByVal y As Integer) As Integer
        ' For example, with Offset 5, y 65 and rows 30 pixels high, n is 5 + 2 = 7.
        Dim n As Long = Offset + y \ RowHeight
        ' The y >= 0 test is needed because integer division truncates toward zero: any y from -29
        ' to -1 would otherwise give row 0.
        Return If(y >= 0 AndAlso n < Shown.Count, Shown(CInt(n)), -1)
    End Function
End Class
