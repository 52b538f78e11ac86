' Lets the user mark a span by dragging across a preview strip that OnPanelLoad docks into
' SearchForm's MainPanel, so SearchForm must be set before that handler runs. MouseDown records
' the start x, MouseMove while pressed paints the span, and MouseUp after a real drag scales both
' ends into the part A boxes. The three mouse fields carry the drag between these handlers, and
' leaving the preview resets them and clears the drawing.
Partial Class MainPanel
#Region "Fields"
    Friend PreviewBox As New Windows.Forms.PictureBox
    Friend ModeSelector As New Windows.Forms.ComboBox
    Friend StatusLabel As New Windows.Forms.Label
    Friend SampleBuffer(500) As Long
    Friend ThumbnailBox As New Windows.Forms.PictureBox
    Friend pnlBarChart As New Windows.Forms.PictureBox
    Friend StartButton As New Windows.Forms.Button
    Friend SearchForm As PositionSearchForm
    Private mndown As Long
    Private isMouseDown As Boolean
    Private isMouseDraged As Boolean
    Friend PreviewClickHandler As New Windows.Forms.MouseEventHandler(AddressOf OnPreviewClick)
    Friend PreviewMouseUpHandler As New Windows.Forms.MouseEventHandler(AddressOf OnPreviewMouseUp)
    Friend PreviewMoveHandler As New Windows.Forms.MouseEventHandler(AddressOf OnPreviewMove)
    Friend PreviewLeaveHandler As New Windows.Forms.MouseEventHandler(AddressOf OnPreviewLeave)
    Friend LoadHandler As New System.EventHandler(AddressOf OnPanelLoad)
#End Region

    ''' <summary>
    ''' Puts the preview into the form's MainPanel and follows the mouse on it.
    ''' </summary>
    Friend Sub OnPanelLoad(ByVal sender As Object, ByVal e As EventArgs)
        PreviewBox.Dock = Windows.Forms.DockStyle.Fill
        SearchForm.MainPanel.Controls.Add(PreviewBox)
        AddHandler PreviewBox.MouseDown, PreviewClickHandler
        AddHandler PreviewBox.MouseUp, PreviewMouseUpHandler
        AddHandler PreviewBox.MouseMove, PreviewMoveHandler
        ' MouseLeave supplies plain EventArgs, so the lambda adapts it and passes Nothing, which
        ' OnPreviewLeave never reads.
        AddHandler PreviewBox.MouseLeave, Sub(s, ev) PreviewLeaveHandler(s, Nothing)
        DrawRange(0, 0)
    End Sub

    Friend Sub OnPreviewClick(ByVal sender As Object, ByVal e As Windows.Forms.MouseEventArgs)
        isMouseDown = True
        ' A press with no movement leaves isMouseDraged False, so a plain click never changes the
        ' boxes.
        isMouseDraged = False
        mndown = e.X
    End Sub

    Friend Sub OnPreviewMove(ByVal sender As Object, ByVal e As Windows.Forms.MouseEventArgs)
        If Not isMouseDown Then Exit Sub
        isMouseDraged = True
        DrawRange(mndown, e.X)
    End Sub

    ''' <summary>
    ''' A range dragged on the preview becomes part A's min and max: the preview's width is the
    ''' search window's max.
    ''' </summary>
    Friend Sub OnPreviewMouseUp(ByVal sender As Object, ByVal e As Windows.Forms.MouseEventArgs)
        If isMouseDown AndAlso isMouseDraged Then
            ' Example: a max of 2000 on a 400 px preview gives 5 per pixel, and a drag from x 120
            ' back to 40 gives min 200 and max 600. Val yields 0 for text that is not a number,
            ' giving 0 and 0.
            Dim bpPerPixel As Double = Val(SearchForm.SearchWindowMaxBox.Text) / PreviewBox.Width
            SearchForm.PartAMinBox.Text = CStr(CLng(Math.Min(mndown, e.X) * bpPerPixel))
            SearchForm.PartAMaxBox.Text = CStr(CLng(Math.Max(mndown, e.X) * bpPerPixel))
        End If
        isMouseDown = False
    End Sub

    ''' <summary>
    ''' Leaving the preview drops a drag.
    ''' </summary>
    Friend Sub OnPreviewLeave(ByVal sender As Object, ByVal e As Windows.Forms.MouseEventArgs)
        isMouseDown = False
        DrawRange(0, 0)
    End Sub

    Private Sub DrawRange(ByVal x1 As Long, ByVal x2 As Long)
        ' Bitmap rejects a zero size, so each side is at least 1 px, for example before layout.
        Dim picture As New Bitmap(Math.Max(1, PreviewBox.Width), Math.Max(1, PreviewBox.Height))
        Using g As Graphics = Graphics.FromImage(picture)
            g.Clear(Color.White)
            ' Min and Abs let a leftward drag draw the same span. Equal ends give a zero width and
            ' just a white strip.
            g.FillRectangle(Brushes.SteelBlue, Math.Min(x1, x2), 0, Math.Abs(x2 - x1), picture.Height)
        End Using
        PreviewBox.Image = picture
    End Sub

End Class
