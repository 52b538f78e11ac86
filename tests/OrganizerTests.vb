''' <summary>
''' Drives the dataset organizer by calling the protected mouse methods of its preview picture box
''' through reflection, at points worked out from the rectangles in the organizer's private ItemBox
''' arrays, so that drags and pop-up menu presses land on chosen boxes. Each test first makes sure
''' two datasets are loaded, opens the organizer with Button35 through Desk.Answer, and acts inside
''' the answer callback while the form is up. It then presses OK and checks AppState and the main
''' window. Corner rereads the box array on every call, so each step aims at the layout as it stands
''' after the previous one.
''' </summary>
Public Class OrganizerTests
    ''' <summary>
    ''' Calls Control's protected handler with the given name, such as "OnMouseMove", on the preview
    ''' box, with a left-button event of one click and no wheel delta at p. A misspelt name makes
    ''' GetMethod return Nothing, and the Invoke then fails with a NullReferenceException.
    ''' </summary>
    Private Shared Sub Mouse(ByVal organizer As EaSeq.DatasetOrganizer, ByVal name As String, ByVal p As Point)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(organizer.PreviewBox, {New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0)})
    End Sub

    ''' <summary>
    ''' Returns the current value of one private ItemBox array of the organizer. The tests use
    ''' "vspecies", "vsamples", "vreplicates" and "vitems". Its Length is read again after each
    ''' action to count the boxes drawn at that moment.
    ''' </summary>
    Private Shared Function Boxes(ByVal organizer As EaSeq.DatasetOrganizer, ByVal field As String) As ItemBox()
        Return DirectCast(GetType(EaSeq.DatasetOrganizer).GetField(field, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(organizer), ItemBox())
    End Function

    ''' <summary>
    ''' Offsets the top-left corner of box i by dx, dy. For example, a box at (20, 100) with dx 50
    ''' and dy 9 gives (70, 109). An index past the array throws IndexOutOfRangeException.
    ''' </summary>
    Private Shared Function Corner(ByVal organizer As EaSeq.DatasetOrganizer, ByVal field As String, ByVal i As Integer, ByVal dx As Integer, ByVal dy As Integer) As Point
        Dim r = Boxes(organizer, field)(i).rect
        Return New Point(r.X + dx, r.Y + dy)
    End Function

    Private Shared Sub Drag(ByVal organizer As EaSeq.DatasetOrganizer, ByVal fromField As String, ByVal fromIndex As Integer, ByVal ontoField As String, ByVal ontoIndex As Integer)
        ' The source is grabbed 50 px in and the target is hit 150 px in, both 9 px below the top.
        ' Both points are taken before any mouse event, so the target position comes from the
        ' layout before the drag.
        Dim from = Corner(organizer, fromField, fromIndex, 50, 9), onto = Corner(organizer, ontoField, ontoIndex, 150, 9)
        ' A move to the grab point comes before the press, the order a real pointer produces. The
        ' release follows a move onto the target.
        Mouse(organizer, "OnMouseMove", from)
        Mouse(organizer, "OnMouseDown", from)
        Mouse(organizer, "OnMouseMove", onto)
        Mouse(organizer, "OnMouseUp", onto)
    End Sub

    ''' <summary>
    ''' Points at a box, then presses the entry of its pop-up menu at dx, dy and answers what opens.
    ''' </summary>
    Private Shared Sub MenuEntry(ByVal organizer As EaSeq.DatasetOrganizer, ByVal field As String, ByVal i As Integer, ByVal dx As Integer, ByVal dy As Integer, ByVal answer As Action(Of Form))
        ' Hovers at the same point Drag grabs from, then presses at dx, dy inside Desk.Answer.
        ' Whatever form the menu entry opens is handed to answer.
        Mouse(organizer, "OnMouseMove", Corner(organizer, field, i, 50, 9))
        Desk.Answer(Sub() Mouse(organizer, "OnMouseDown", Corner(organizer, field, i, dx, dy)), answer)
    End Sub

    ''' <summary>
    ''' Builds an answer that writes text into the form's first TextBox and clicks the button
    ''' captioned "OK". First throws if the form has no TextBox or no such button, which fails the
    ''' test.
    ''' </summary>
    Private Shared Function Type(ByVal text As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of TextBox).First.Text = text
                   f.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
               End Sub
    End Function

    Private Shared ReadOnly Yes As Action(Of Form) = Sub(box) box.Controls.OfType(Of Button).First(Function(b) b.Text = "Yes").PerformClick()

    Friend Shared Sub TwoDatasets()
        ' Imports reads.bam until at least two series exist. When two are already there nothing is
        ' imported, so later tests work on whatever datasets earlier ones left in AppState.
        Do While AppState.nrVseries < 2
            BamImportTests.Load(Desk.DataFile("reads.bam"), BamImportTests.Accept(False))
        Loop
    End Sub

    <Fact>
    Public Sub DatasetsAndSamplesDroppedOnSamplesAndReplicatesBecomeMembers()
        TwoDatasets()
        ' SeriesIdAt maps series positions 0 and 1 to indices into vspecs.
        Dim first = AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(0))), second = AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(1)))
        Dim memberBoxes As Integer
        Desk.Answer(Sub() Desk.Main.Button35.PerformClick(),
                    Sub(f)
                        Dim organizer = DirectCast(f, EaSeq.DatasetOrganizer)
                        organizer.AddReplicatesButton.PerformClick()
                        organizer.AddSeriesButton.PerformClick()
                        ' After the two add buttons, s and r are the indices of the last sample
                        ' and the last replicate. Every drop and menu press below aims at these.
                        Dim s = AppState.nrVsamples - 1, r = AppState.nrVreplicates - 1
                        ' Dataset 0 is dropped onto sample s, then dataset 1 and sample s onto
                        ' replicate r. This gives the member order {second, sample} checked after
                        ' OK.
                        Drag(organizer, "vspecies", 0, "vsamples", s)
                        Drag(organizer, "vspecies", 1, "vreplicates", r)
                        Drag(organizer, "vsamples", s, "vreplicates", r)
                        ' The weight answer of 2.5 is checked below as the weights {2.5, 1.0}, so
                        ' only the first member's weight changes. The other two offsets lead to
                        ' the label and name dialogs.
                        MenuEntry(organizer, "vreplicates", r, 90, 25, Type("2.5"))
                        MenuEntry(organizer, "vreplicates", r, 10, 60, Type("H3K4me3"))
                        MenuEntry(organizer, "vspecies", 0, 10, 27, Type("input"))
                        ' The second entry of the private repeateMenuItems array must be captioned
                        ' "Rename".
                        Assert.Equal("Rename", DirectCast(GetType(EaSeq.DatasetOrganizer).GetField("repeateMenuItems", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(organizer), ContextMenuEntry())(1).caption)
                        ' Counted before OK, while the organizer still holds its boxes.
                        memberBoxes = Boxes(organizer, "vitems").Length
                        organizer.OkButton.PerformClick()
                    End Sub)
        ' After OK the last sample and replicate are looked up again through their id maps, not
        ' through the organizer.
        Dim sample = AppState.vsamps(CInt(RandomHelpers.SampleIdAt(AppState.nrVsamples - 1)))
        Dim replicate = AppState.vreps(CInt(RandomHelpers.ReplicateIdAt(AppState.nrVreplicates - 1)))
        Assert.Equal({first.itemID}, sample.Names)
        Assert.Equal({second.itemID, sample.Source}, replicate.Names)
        Assert.Equal({2.5, 1.0}, replicate.Weights)
        Assert.Equal("H3K4me3", replicate.Label)
        Assert.Equal("input", first.Name)
        ' The sample's member and both of the weighted replicate's members are drawn.
        Assert.True(memberBoxes >= 3)
    End Sub

    <Fact>
    Public Sub RemoveHidesADatasetFromTheOrganizerAndTheMainWindow()
        TwoDatasets()
        ' shown is the series count before the removal. Each count below is expected to drop by
        ' exactly one.
        Dim shown = AppState.nrVseries, removed = AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(0)))
        Desk.Answer(Sub() Desk.Main.Button35.PerformClick(),
                    Sub(f)
                        Dim organizer = DirectCast(f, EaSeq.DatasetOrganizer)
                        ' Answering Yes at offset 10, 45 on the first dataset box takes the box
                        ' out of the organizer at once, before OK is pressed.
                        MenuEntry(organizer, "vspecies", 0, 10, 45, Yes)
                        Assert.Equal(shown - 1, Boxes(organizer, "vspecies").Length)
                        organizer.OkButton.PerformClick()
                    End Sub)
        Assert.True(removed.IsHidden)
        Assert.Equal(shown - 1, AppState.nrVseries)
        Assert.Equal(shown - 1, Desk.Main.DsetView.Rows.Count)
    End Sub

    <Fact>
    Public Sub RemovedSamplesAndReplicatesLeaveNoGapBeforeTheNextOne()
        TwoDatasets()
        Dim dataset = AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(0)))
        Desk.Answer(Sub() Desk.Main.Button35.PerformClick(),
                    Sub(f)
                        Dim organizer = DirectCast(f, EaSeq.DatasetOrganizer)
                        ' Two replicates and two samples are added, so the removals at count - 2
                        ' hit the second-to-last of each, leaving an item after the removed one.
                        For Each add In {organizer.AddReplicatesButton, organizer.AddReplicatesButton, organizer.AddSeriesButton, organizer.AddSeriesButton}
                            add.PerformClick()
                        Next
                        MenuEntry(organizer, "vsamples", AppState.nrVsamples - 2, 10, 45, Yes)
                        MenuEntry(organizer, "vreplicates", AppState.nrVreplicates - 2, 10, 45, Yes)
                        ' Adding again and dropping onto the new last items, then matching the box
                        ' counts to the AppState counts, shows that exactly one box is drawn per
                        ' remaining item.
                        organizer.AddReplicatesButton.PerformClick()
                        organizer.AddSeriesButton.PerformClick()
                        Drag(organizer, "vspecies", 0, "vsamples", AppState.nrVsamples - 1)
                        Drag(organizer, "vspecies", 0, "vreplicates", AppState.nrVreplicates - 1)
                        Assert.Equal(AppState.nrVsamples, Boxes(organizer, "vsamples").Length)
                        Assert.Equal(AppState.nrVreplicates, Boxes(organizer, "vreplicates").Length)
                        organizer.OkButton.PerformClick()
                    End Sub)
        ' The vsamps array is exactly as long as the sample count, so no empty slot remains where
        ' the removed sample was.
        Assert.Equal(AppState.nrVsamples, AppState.vsamps.Length)
        Assert.Equal({dataset.itemID}, AppState.vsamps(AppState.nrVsamples - 1).Names)
        Assert.Equal({dataset.itemID}, AppState.vreps(AppState.nrVreplicates - 1).Names)
    End Sub

    <Fact>
    Public Sub ATallPictureScrollsOnlyNearTheEdgesOfWhatIsShownAndRedrawsReleaseTheOldPicture()
        TwoDatasets()
        Desk.Answer(Sub() Desk.Main.Button35.PerformClick(),
                    Sub(f)
                        Dim organizer = DirectCast(f, EaSeq.DatasetOrganizer)
                        ' The picture is kept from before any change, to check afterwards that the
                        ' redraw disposed it.
                        Dim first = organizer.PreviewBox.Image
                        organizer.AddReplicatesButton.PerformClick()
                        ' A disposed System.Drawing image throws ArgumentException on Width, which
                        ' is how the release of the old picture is detected.
                        Assert.Throws(Of ArgumentException)(Function() first.Width)
                        ' Thirty drops onto the same sample are made to build up a tall picture.
                        For n = 1 To 30
                            Drag(organizer, "vspecies", 0, "vsamples", AppState.nrVsamples - 1)
                        Next
                        ' The scroll position is set before the move. If it still reads 100 after
                        ' the move, a pointer away from the edges did not scroll.
                        organizer.PreviewPanel.VerticalScroll.Value = 100
                        ' The pointer rests in the shown part, more than 100 px from its top and bottom edges.
                        Mouse(organizer, "OnMouseMove", New Point(50, organizer.PreviewPanel.Height - 50))
                        Assert.Equal(100, organizer.PreviewPanel.VerticalScroll.Value)
                        organizer.OkButton.PerformClick()
                    End Sub)
    End Sub

    <Fact>
    Public Sub UnknownKeysAndPositionsGiveMinusOne()
        ' A missing key and the position one past the last series both give -1L, and a Nothing
        ' text shortens to an empty string.
        Assert.Equal(-1L, RandomHelpers.FindSeriesIndex("no such key"))
        Assert.Equal(-1L, RandomHelpers.FindSampleIndex("no such key"))
        Assert.Equal(-1L, RandomHelpers.SeriesIdAt(AppState.nrVseries))
        Assert.Equal("", RandomHelpers.ShortenText(Nothing, 13))
    End Sub
End Class
