' Mirrors the main work area into a window meant for a second screen. On load the form moves to
' the second monitor if there is one, fills that screen's working area, then presses the show
' button to start mirroring. DoGrab starts the ScreenGrabber with OutputBox's bounds and a 40 ms
' CaptureTimer. The grabber raises FrameReady, and ShowFrame swaps the picture and sets HasFrame
' so the grabber may build the next frame. Each timer tick also reports whether LabDesk holds
' focus and re-sends the current bounds. Both closing paths stop the grabber and clear
' AppState.frmOutput.
Imports App
Namespace Global.EaSeq
Partial Public Class SecondaryOutput
    Inherits Form
#Region "Fields"
    Friend StepCount As Long
    Friend ResolutionIndex As Long
    Friend ScreenIndex As Long
    Friend WithEvents GrabbingTask As New ScreenGrabber
    Friend WithEvents CaptureTimer As New Timer
#End Region

#Region "Events"
    Private Sub btnAutoSize_Click(sender As Object, e As System.EventArgs) Handles AutoSizeButton.Click
        ' Screen.FromControl picks the monitor holding the largest part of the form, so the size
        ' follows whichever screen the window now sits on.
        Dim currentScreen = Screen.FromControl(Me)
        Me.SetSize(currentScreen.WorkingArea.Width, currentScreen.WorkingArea.Height)
    End Sub
    Private Sub btnClose_Click(sender As Object, e As System.EventArgs) Handles CloseButton.Click
        ' The grabber is stopped before the reference is dropped, so FormClosed later finds
        ' Nothing and skips its own stop.
        GrabbingTask.takeSnapShot()
        GrabbingTask = Nothing
        AppState.frmOutput = Nothing
        Me.Close()

    End Sub
    Private Sub btnMagnify_click(sender As System.Object, e As System.EventArgs) Handles SwitchButton.Click
        ScreenIndex += 1
        ' With two screens the index goes 0, 1, 0. The first click moves the form to screen 1.
        If ScreenIndex > Screen.AllScreens.Length - 1 Then ScreenIndex = 0
        Me.Location = New Point(Screen.AllScreens(ScreenIndex).Bounds.X, Screen.AllScreens(ScreenIndex).Bounds.Y)

    End Sub
    Private Sub curserTimer_Tick() Handles CaptureTimer.Tick
        If Not IsNothing(GrabbingTask) Then
            If ApplicationHost.workArea.LabDesk.ContainsFocus Then
                GrabbingTask.IsFocused = True
            Else
                GrabbingTask.IsFocused = False

            End If
            ' CompareTo returns 1 only when LastUpdate is later than one second ago. Each snapshot
            ' call below resets LastUpdate to Now, so at 40 ms ticks the refresh continues unless
            ' a gap longer than a second occurs.
            If GrabbingTask.LastUpdate.CompareTo(Now.AddSeconds(-1)) <> 1 Then

            Else
                GrabbingTask.takeSnapShot(OutputBox.Bounds)
            End If

        End If
    End Sub
    Private Sub DoGrab(sender As Object, e As System.EventArgs) Handles ShowButton.Click
        ' Toggles mirroring. IsActive starts False, so the first press, from Load, starts it.
        If GrabbingTask.IsActive Then
            GrabbingTask.takeSnapShot()
            ShowButton.Text = ResourceLoader.GetString(372864)
            CaptureTimer.Stop()
        Else
            GrabbingTask.takeSnapShot(Me.OutputBox.Bounds)
            ShowButton.Text = ResourceLoader.GetString(236284)
            CaptureTimer.Interval = 40
            CaptureTimer.Start()
        End If
    End Sub
    ''' <summary>
    ''' HasFrame is set only after the image is shown. DoEvents lets the box repaint inside the
    ''' handler. The frame replaced is released.
    ''' </summary>
    Friend Sub ShowFrame(img As Bitmap) Handles GrabbingTask.FrameReady
        ' The old image is kept until the new one is assigned, so the box never holds a disposed
        ' bitmap.
        Dim shown As Image = OutputBox.Image
        OutputBox.Image = img
        If shown IsNot Nothing Then shown.Dispose()
        GrabbingTask.HasFrame = True
        Application.DoEvents()
    End Sub
    Private Sub btnAutoAdjust_Click(sender As System.Object, e As System.EventArgs) Handles AdjustButton.Click
        Dim A() As Integer = {
                    640, 768, 800, 848, 854, 800, 960, 832, 960, 1024,
                    1024, 960, 1024, 960, 1136, 1024, 1024, 1152, 1152, 1280,
                    1120, 1280, 1152, 1280, 1152, 1024, 1366, 1280, 1600, 1280,
                    1440, 1280, 1440, 1600, 1400, 1440, 1440, 1600, 1680, 1600,
                    1920, 1920, 2048, 1792, 1856, 2880, 1800, 2048, 1920, 2538,
                    2560, 1920, 2048, 2304, 2560, 2304, 2560, 2560, 2560, 2880,
                    2560, 2800, 3200, 3200, 3200, 3840, 3840, 4096, 4096, 5120,
                    5120, 6400, 6400, 7680, 7680, 8192}
        Dim B() As Integer = {
                    512, 480, 480, 480, 480, 600, 540, 624, 544, 576,
                    600, 640, 640, 720, 640, 768, 800, 720, 768, 720,
                    832, 768, 864, 800, 900, 1024, 768, 854, 768, 960,
                    900, 1024, 960, 900, 1050, 1024, 1080, 1024, 1050, 1200,
                    1080, 1200, 1152, 1344, 1392, 900, 1440, 1280, 1400, 1080,
                    1080, 1440, 1536, 1440, 1440, 1728, 1600, 1700, 1920, 1800,
                    2048, 2100, 1800, 2048, 2400, 2160, 2400, 2304, 3072, 3200,
                    4096, 4096, 4800, 4320, 4800, 4608}

        Dim T As Integer() = {800, 1024, 1280, 1920}
        Dim m As Integer() = {600, 768, 720, 1080}

        ' Only T and m are used, giving four sizes in turn. Starting from 0, the first click gives
        ' 1024x768, then 1280x720, 1920x1080, and then wraps to 800x600.
        ResolutionIndex += 1
        If ResolutionIndex > UBound(T) Then ResolutionIndex = 0
        Me.SetSize(T(ResolutionIndex), m(ResolutionIndex))

    End Sub
#End Region

    ''' <summary>
    ''' Draws three nested frames on black, each darker green. For a 640x480 area at the origin they
    ''' sit at (2,2) 636x476, (10,10) 620x460 and (18,18) 604x444. The area is a copy, so the
    ''' caller's rectangle is unchanged.
    ''' </summary>
    Private Sub takeScreenshot(area As Rectangle)
        Dim reg As New Bitmap(area.Width, area.Height)
        Dim gfx As Graphics = Graphics.FromImage(reg)
        gfx.Clear(Color.Black)
        Dim p As New Pen(New SolidBrush(Color.FromArgb(128, 255, 0)), 4)

        area.Inflate(-2, -2)
        gfx.DrawRectangle(p, area)

        area.Inflate(-8, -8)
        p = New Pen(New SolidBrush(Color.FromArgb(108, 215, 0)), 4)
        gfx.DrawRectangle(p, area)

        area.Inflate(-8, -8)
        p = New Pen(New SolidBrush(Color.FromArgb(88, 175, 0)), 4)
        gfx.DrawRectangle(p, area)
        OutputBox.Image = reg
    End Sub
    Private Sub SecondaryOutput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Moving first matters, because AutoSize then measures the second screen.
        If Screen.AllScreens.Length > 1 Then
            Me.Location = New Point(Screen.AllScreens(1).Bounds.X, Screen.AllScreens(1).Bounds.Y)
        End If
        AutoSizeButton.PerformClick()
        ShowButton.PerformClick()

    End Sub

    ''' <summary>
    ''' However the window closes, mirroring stops, its last frame is released and no projector is
    ''' open.
    ''' </summary>
    Private Sub SecondaryOutput_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        CaptureTimer.Stop()
        ' GrabbingTask is already Nothing when the close button closed the form.
        If GrabbingTask IsNot Nothing Then GrabbingTask.takeSnapShot()
        If OutputBox.Image IsNot Nothing Then OutputBox.Image.Dispose()
        AppState.frmOutput = Nothing
    End Sub

    ''' <summary>
    ''' The window's inside and the picture both take width x height.
    ''' </summary>
    Friend Sub SetSize(ByVal width As Integer, ByVal height As Integer)
        Me.ClientSize = New Size(width, height)
        ' Keeps OutputBox.Bounds, which the grabber uses as its frame size, equal to the window's
        ' inside.
        OutputBox.Size = Me.ClientSize
    End Sub
End Class
End Namespace
