Partial Friend Class ScreenGrabber
#Region "Fields"
    Friend IsActive As Boolean
    Friend HasFrame As Boolean
    Friend CaptureArea As Rectangle
    Friend WorkerThread As System.Threading.Thread
    Friend Event FrameReady As FrameHandler
    Friend WithEvents ScreenCaptureTimer As New System.Windows.Forms.Timer
    Friend LastBounds As System.Drawing.Rectangle
    Friend WindowHandle As System.IntPtr
    Friend IsWindowFound As Boolean
    Friend OffsetX, OffsetY As Integer
    Friend Depth, Delay As Integer
    Friend LastUpdate As DateTime
    Friend IsFocused As Boolean

    Friend Delegate Sub FrameHandler(ByVal im As System.Drawing.Image)
#End Region

#Region "C'tor"
    Friend Sub New()
        ' HasFrame starts as True before any frame has been delivered.
        HasFrame = True
        Try
            ' IsWindowFound only records that FindWindow did not throw. The handle can still be
            ' zero when no window has that title.
            WindowHandle = FindWindow(Nothing, ResourceLoader.GetString(372965))
            IsWindowFound = True
        Catch
            MsgBox(ResourceLoader.GetString(373004))
        End Try
        AddHandler ScreenCaptureTimer.Tick, AddressOf ScreenCaptureTimer_Tick
    End Sub
#End Region

    ''' <summary>
    ''' Stops capturing.
    ''' </summary>
    Friend Sub takeSnapShot()
        IsActive = False
        ScreenCaptureTimer.Stop()
    End Sub

    ''' <summary>
    ''' Starts capturing, or asks for a fresh frame, of the given area's size.
    ''' </summary>
    Friend Sub takeSnapShot(ByVal area As Rectangle)
        IsActive = True
        CaptureArea = area
        LastUpdate = Now
        ScreenCaptureTimer.Interval = 40
        ScreenCaptureTimer.Start()
    End Sub

    ''' <summary>
    ''' Once the last frame is shown (HasFrame), draws the main window into a bitmap of the capture
    ''' area's size and hands it on; DrawToBitmap stands in for BitBlt, which Mono lacks.
    ''' </summary>
    Private Sub ScreenCaptureTimer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        If Not IsActive OrElse Not HasFrame OrElse CaptureArea.Width < 1 OrElse CaptureArea.Height < 1 Then Exit Sub
        HasFrame = False
        Dim frame As New Bitmap(CaptureArea.Width, CaptureArea.Height)
        RandomHelpers.DrawControl(ApplicationHost.workArea, frame, 0, 0)
        RaiseEvent FrameReady(frame)
    End Sub

    Private Declare Function BitBlt Lib "gdi32.dll" (hdcDest As IntPtr, xDest As Integer, yDest As Integer, wDest As Integer, hDest As Integer, hdcSrc As IntPtr, xSrc As Integer, ySrc As Integer,
                                                     rasterOp As CopyPixelOperation) As Boolean

    ''' <summary>
    ''' Passing Nothing as the class name matches a window by title alone. Auto selects the ANSI or
    ''' Unicode entry point.
    ''' </summary>
    Private Declare Auto Function FindWindow Lib "user32.dll" Alias "FindWindow" (className As String, windowName As String) As IntPtr

End Class
