''' <summary>
''' Tests the main window's Load Dataset button on BAM files by answering, in order, the windows the
''' click opens: the file dialog, then the import options dialog or a message box. Load compares the
''' series count before and after, so each test judges an import by whether it added exactly one
''' series or none. Accept fills the options dialog and presses OK; Desk.Dismiss closes a window
''' unanswered.
''' </summary>
Public Class BamImportTests
    ''' <summary>
    ''' The length of 50 matters to the coverage checks below: a 10 bp read at 100 extended to 50 bp
    ''' reaches 150, so it covers bins 10 to 14.
    ''' </summary>
    Friend Shared Function Accept(ByVal uniqueOnly As Boolean) As Action(Of Form)
        Return Sub(f)
                   Dim options = DirectCast(f, EaSeq.BamImport)
                   options.UniqueCheckBox.Checked = uniqueOnly
                   options.DnaLengthInput.Text = "50"
                   options.OkButton.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' The file dialog is always answered first, and the caller's answers follow in the order their
    ''' windows appear.
    ''' </summary>
    Friend Shared Function Load(ByVal path As String, ByVal ParamArray answers() As Action(Of Form)) As Integer
        Dim before = App.AppState.nrVseries
        Desk.Answer(Sub() Desk.Main.btnLoadDataset.PerformClick(), {Desk.PickFile(path)}.Concat(answers).ToArray)
        Return App.AppState.nrVseries - before
    End Function

    <Fact>
    Public Sub LoadDatasetImportsTheReadsWithAndWithoutMultimappers()
        ' The same file is imported twice, once keeping only unique reads and once keeping all of
        ' them, and each import adds its own series.
        Assert.Equal(1, Load(Desk.DataFile("reads.bam"), Accept(True)))
        Dim unique = App.AppState.vspecs.Last
        Assert.Equal(1, Load(Desk.DataFile("reads.bam"), Accept(False)))
        Dim all = App.AppState.vspecs.Last.Reads

        Assert.Equal("reads.bam", unique.Name)
        Assert.Equal("reads.bam", Desk.Main.DsetView.Rows(App.AppState.nrVseries - 1).Cells(0).Value)
        Assert.Contains("4 reads", Desk.Main.lblStatus.Text)
        With unique.Reads
            Assert.True(.IsSorted)
            Assert.False(.IsPaired)
            Assert.Equal(2, .ReadsTotal)
            Assert.Equal(5UI, .RecordCount)
            Assert.Equal({1, 1}, .Chromosomes.Select(Function(c) c.ChunkCount))
            Assert.Equal({1000, 500}, .Chromosomes.Select(Function(c) c.[End]))
            Assert.Equal(New UShort() {10}, .Chromosomes(0).ReadLengths)
            ' r1 at 100 on the plus strand, extended to 50 bp: bins 10 to 14 of 10 bp.
            Assert.Equal(1.0F, .Chromosomes(0).Coverage(12))
            ' Bin 17 (170 to 179) is empty here because only r1 was kept, but the all-reads import
            ' covers it through r2.
            Assert.Equal(0.0F, .Chromosomes(0).Coverage(17))
        End With
        Assert.Equal(4, all.ReadsTotal)
        Assert.Equal({3, 1}, all.Chromosomes.Select(Function(c) c.ChunkCount))
        Assert.Equal(New UShort() {10, 10, 12}, all.Chromosomes(0).ReadLengths)
        Assert.Equal(New UShort() {30, 0, 20}, all.Chromosomes(0).MapQualities)
        ' r2 ends at 210 on the minus strand, so its fragment covers 160 to 210.
        Assert.Equal(1.0F, all.Chromosomes(0).Coverage(17))
        ' Bin 15 spans 150 to 159, just before r2's fragment starts at 160.
        Assert.Equal(0.0F, all.Chromosomes(0).Coverage(15))
    End Sub

    <Fact>
    Public Sub AFileThatIsNotBamIsRefused()
        ' Only the window after the file dialog is closed, and no series is added.
        Assert.Equal(0, Load(Desk.DataFile("reads.sam"), Desk.Dismiss))
    End Sub

    <Fact>
    Public Sub ADamagedBlockIsReportedAndImportsNothing()
        Dim bytes = File.ReadAllBytes(Desk.DataFile("reads.bam"))
        ' The first byte of the second block's deflate data: block type 3 does not exist.
        bytes(165 + 18) = &HFF
        Dim damaged = Path.Combine(Path.GetTempPath(), "damaged.bam")
        File.WriteAllBytes(damaged, bytes)
        ' The options dialog is still accepted, and the third window, the error report, is closed.
        Assert.Equal(0, Load(damaged, Accept(True), Desk.Dismiss))
    End Sub

    <Fact>
    Public Sub CancelImportsNothing()
        ' Closing the options dialog instead of pressing OK leaves the series count unchanged.
        Assert.Equal(0, Load(Desk.DataFile("reads.bam"), Desk.Dismiss))
    End Sub
End Class
