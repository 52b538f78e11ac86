''' <summary>
''' Tests the projector window, which copies the main window into OutputBox as a run of frames made
''' by its GrabbingTask, and the snapshot button, which writes a PDF and a PNG of the main window.
''' The last test checks DoubleGraphics, which takes each drawing call both into a raster image and
''' into a PDF document. The first projector opens with the warning box dismissed, its frames are
''' waited for by polling, and the check for a disposed image is the one OrganizerTests uses.
''' Closing with CloseButton and closing with Close are both checked to clear AppState.frmOutput and
''' release the last frame.
''' </summary>
Public Class ProjectorTests
    <Fact>
    Public Sub ProjectorMirrorsTheMainWindowAndFollowsItsButtons()
        ' FindWindow fails under Mono and the grabber says so: the box is answered.
        Desk.Answer(Sub() Desk.Main.btnProjector.PerformClick(), Desk.Dismiss)
        ' frmOutput holds the open projector, and each way of closing must set it back to Nothing.
        Dim projector = AppState.frmOutput
        Dim labDesk = Desk.Main.LabDesk
        ' Frames come from the grabbing task, not from the click, so the test polls until one is
        ' shown.
        Desk.WaitFor(Function() projector.OutputBox.Image IsNot Nothing)
        Dim frame = DirectCast(projector.OutputBox.Image, Bitmap)
        Assert.Equal(projector.OutputBox.Size, frame.Size)
        ' LabDesk's Left and Top are used directly as frame coordinates, so the frame is expected
        ' to have the main window's client layout. The centre pixel of that control must be white.
        Assert.Equal(Color.White.ToArgb, frame.GetPixel(labDesk.Left + labDesk.Width \ 2, labDesk.Top + labDesk.Height \ 2).ToArgb)
        ' A frame is released once the next one is shown, the last one when the window closes.
        Desk.WaitFor(Function() projector.OutputBox.Image IsNot frame)
        Assert.Throws(Of ArgumentException)(Function() frame.Width)

        ' ShowButton toggles: the first click stops the task and its timer, and the second starts
        ' both again.
        projector.ShowButton.PerformClick()
        Assert.False(projector.GrabbingTask.IsActive)
        Assert.False(projector.GrabbingTask.ScreenCaptureTimer.Enabled)
        projector.ShowButton.PerformClick()
        Assert.True(projector.GrabbingTask.IsActive)
        Assert.True(projector.GrabbingTask.ScreenCaptureTimer.Enabled)

        ' Each AdjustButton click must give the next size in this list, in order, starting from
        ' the projector's initial size.
        For Each size In {New Size(1024, 768), New Size(1280, 720), New Size(1920, 1080), New Size(800, 600)}
            projector.AdjustButton.PerformClick()
            Assert.Equal(size, projector.OutputBox.Size)
        Next
        projector.CloseButton.PerformClick()
        Assert.Null(AppState.frmOutput)
        ' Opening again after CloseButton builds a new form, which is closed with Close this time
        ' to check that route.
        Desk.Answer(Sub() Desk.Main.btnProjector.PerformClick(), Desk.Dismiss)
        Dim second = AppState.frmOutput
        Desk.WaitFor(Function() second.OutputBox.Image IsNot Nothing)
        Dim last = second.OutputBox.Image
        second.Close()
        Assert.Throws(Of ArgumentException)(Function() last.Width)
        Assert.Null(AppState.frmOutput)
        Assert.False(second.GrabbingTask.IsActive)
    End Sub

    <Fact>
    Public Sub SnapshotSavesThePdfAndThePngOfTheMainWindow()
        ' Ticks make the file name differ between runs. The PNG is expected beside it under the
        ' same name.
        Dim pdf = Path.Combine(Path.GetTempPath(), "snapshot" & Now.Ticks & ".pdf")
        Desk.Answer(Sub() Desk.Main.btnSnapshot.PerformClick(), Desk.PickFile(pdf))
        Assert.Equal("%PDF", Text.Encoding.ASCII.GetString(File.ReadAllBytes(pdf), 0, 4))
        Dim document = PdfSharp.Pdf.IO.PdfReader.Open(pdf, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
        Assert.Equal(1, document.PageCount)
        ' The page width in points is one tenth of the window width in pixels, to three decimal
        ' places. For example, a 1200 px window gives a 120 pt page.
        Assert.Equal(Desk.Main.Width * 0.1, document.Pages(0).Width.Point, 3)
        ' Image.FromFile keeps the file open until disposal, hence the Using block.
        Using png = Image.FromFile(Path.ChangeExtension(pdf, ".png"))
            Assert.Equal(Desk.Main.Size, png.Size)
        End Using
    End Sub

    <Fact>
    Public Sub EveryDrawingCallMarksTheBitmapAndThePdf()
        Dim pages As New EaSeq.DoubleGraphics(200, 100, 1)
        Dim red As New SolidBrush(Color.Red), blue As New Pen(Color.Blue, 3), font As New Font("DejaVu Sans", 10)
        pages.FillRect(red, 0, 0, 20, 20)
        pages.DrawRectOutline(blue, 30, 0, 20, 20)
        pages.FillEllipse(red, 60, 0, 20, 20)
        pages.DrawEllipseOutline(blue, 90, 0, 20, 20)
        pages.DrawLineSegment(blue, 120, 10, 140, 10)
        pages.DrawTextAt("At", font, red, 0, 30)
        pages.DrawTextAt("Far", font, red, 80, 30, New StringFormat With {.Alignment = StringAlignment.Far})
        pages.DrawTextInBounds("In", font, red, New Rectangle(100, 30, 40, 20))
        pages.DrawTextInBounds("Mid", font, red, New Rectangle(150, 30, 40, 20), New StringFormat With {.Alignment = StringAlignment.Center})
        pages.FillPieSlice(red, 0, 60, 30, 30, 0, 90)
        pages.DrawArcOutline(blue, 40, 60, 30, 30, 0, 180)
        pages.draw270dgRotatedText("Up", font, 80, 60, "", "", New StringFormat, red)
        Dim grey As New Bitmap(2, 2)
        grey.SetPixel(0, 0, Color.FromArgb(255, 200, 0, 0))
        Dim lookup As New ColorLookup
        lookup.Blue(200) = 255
        pages.ApplyColorLookup(grey, 160, 60, 20, 20, False, False, Color.Black, lookup)

        ' Each probed pixel lies inside one shape: the filled square, the outline edge at x 30,
        ' the ellipse, the ellipse edge at x 90, the line at y 10, the pie and the arc edge.
        Dim image = pages.RasterImage
        Assert.Equal(Color.Red.ToArgb, image.GetPixel(10, 10).ToArgb)
        Assert.Equal(Color.Blue.ToArgb, image.GetPixel(30, 10).ToArgb)
        Assert.Equal(Color.Red.ToArgb, image.GetPixel(70, 10).ToArgb)
        Assert.Equal(Color.Blue.ToArgb, image.GetPixel(90, 10).ToArgb)
        Assert.Equal(Color.Blue.ToArgb, image.GetPixel(130, 10).ToArgb)
        Assert.Equal(Color.Red.ToArgb, image.GetPixel(20, 80).ToArgb)
        Assert.Equal(Color.Blue.ToArgb, image.GetPixel(55, 89).ToArgb)
        ' The expected colour lies inside the 20 by 20 area where the grey bitmap is placed at
        ' (160, 60).
        Assert.Equal(Color.FromArgb(200, 200, 255).ToArgb, image.GetPixel(162, 62).ToArgb)
        ' Each rectangle must hold a reddish pixel (R above 128, G below 128), proving the text
        ' was drawn. "Far" is right-aligned at x 80, so it is searched in 40 to 80, and the
        ' rotated "Up" at (80, 60) is searched in a tall strip.
        For Each box In {New Rectangle(0, 30, 30, 20), New Rectangle(40, 30, 40, 20), New Rectangle(100, 30, 40, 20), New Rectangle(150, 30, 40, 20), New Rectangle(80, 45, 20, 50)}
            Assert.True(Enumerable.Range(box.X, box.Width).Any(Function(x) Enumerable.Range(box.Y, box.Height).Any(Function(y) image.GetPixel(x, y).R > 128 AndAlso image.GetPixel(x, y).G < 128)), box.ToString)
        Next

        ' Uncompressed content streams leave the PDF operators readable as ASCII. The search finds
        ' the font name with its space escaped as #20, the image XObject, and the " re" rectangle
        ' operator.
        pages.Document.Options.CompressContentStreams = False
        Dim saved As New MemoryStream
        pages.Document.Save(saved, False)
        Dim pdf = Text.Encoding.ASCII.GetString(saved.ToArray)
        Assert.Contains("DejaVu#20Sans", pdf)
        ' Spaces are removed because a PDF writer may put whitespace between the two names.
        Assert.Contains("/Subtype/Image", pdf.Replace(" ", ""))
        Assert.Contains(" re", pdf)
    End Sub
End Class
