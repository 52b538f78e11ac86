Partial Class MainPanel
#Region "Fields"
    ''' <summary>
    ''' The handlers are kept in fields, so the same delegate instances can be attached and detached
    ''' later.
    ''' </summary>
    Friend PreviewBox As New Windows.Forms.PictureBox
    Friend ModeSelector As New Windows.Forms.ComboBox
    Friend StatusLabel As New Windows.Forms.Label
    ''' <summary>
    ''' The declared bound is the upper index, so the buffer holds 501 values, indices 0 through
    ''' 500.
    ''' </summary>
    Friend SampleBuffer(500) As Long
    Friend ThumbnailBox As New Windows.Forms.PictureBox
    Friend pnlBarChart As New Windows.Forms.PictureBox
    Friend StartButton As New Windows.Forms.Button
    Friend Engine As PositionSearchForm
    Private mndown As Long
    Private isMouseDown As Boolean
    Private isMouseDraged As Boolean
    Friend PreviewClickHandler As New Windows.Forms.MouseEventHandler(AddressOf OnPreviewClick)
    Friend PreviewMouseUpHandler As New Windows.Forms.MouseEventHandler(AddressOf OnPreviewMouseUp)
    Friend PreviewMoveHandler As New Windows.Forms.MouseEventHandler(AddressOf OnPreviewMove)
    Friend PreviewLeaveHandler As New Windows.Forms.MouseEventHandler(AddressOf OnPreviewLeave)
    Friend LoadHandler As New System.EventHandler(AddressOf OnPanelLoad)
#End Region

End Class
