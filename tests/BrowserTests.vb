''' <summary>
''' Tests the dataset browser opened by the main window's Button38, reading the catalog file that
''' the DatasetCatalog setting names. Canvas reads the browser's non-public canvas by reflection to
''' inspect which rows are shown and selected. Choose picks a row by sending mouse events to the
''' picture box at that row's height. Download chains two Answer calls: one for the browser and,
''' inside it, one for the progress window, and it returns that window's label texts once it has
''' finished.
''' </summary>
Public Class BrowserTests
    Private Shared Function Canvas(ByVal browser As DatasetBrowserForm) As ChartCanvas
        ' Reflection is needed because the field is non-public. A renamed field makes GetField
        ' return Nothing, which throws here.
        Return DirectCast(GetType(DatasetBrowserForm).GetField("Canvas", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(browser), ChartCanvas)
    End Function

    ''' <summary>
    ''' Chooses the shown row that holds name: the pointer moves onto it (a move carries one click
    ''' on Mono), presses and clicks.
    ''' </summary>
    Private Shared Sub Choose(ByVal browser As DatasetBrowserForm, ByVal name As String)
        Dim rows = Canvas(browser)
        ' Choose takes the row's place among the shown rows, not its catalog index, and adds 3
        ' pixels to land inside the row. With a row height of 20, the second shown row gives y =
        ' 23. A name that is not shown gives an index of -1, so y falls above the first row.
        Dim y = rows.Shown.FindIndex(Function(i) rows.Rows(i)(0) = name) * rows.RowHeight + 3
        For Each kind In {"OnMouseMove", "OnMouseDown", "OnMouseClick"}
            ' Only the move carries no button, and x stays at 30 for every event.
            RegionDialogTests.Raise(browser.PbxDatasets, kind, New MouseEventArgs(If(kind = "OnMouseMove", MouseButtons.None, MouseButtons.Left), 1, 30, y, 0))
        Next
    End Sub

    ''' <summary>
    ''' Browses the test's catalog, chooses the rows named and downloads them; returns the status
    ''' texts of the download rows.
    ''' </summary>
    Private Shared Function Download(ByVal ParamArray names() As String) As String()
        SettingsModule.Settings.DatasetCatalog = Desk.DataFile("catalog.tsv")
        ' This stays Nothing if the progress window is never answered.
        Dim statuses() As String = Nothing
        Desk.Answer(Sub() Desk.Main.Button38.PerformClick(),
                    Sub(f)
                        Dim browser = DirectCast(f, DatasetBrowserForm)
                        For Each name In names
                            Choose(browser, name)
                        Next
                        Desk.Answer(Sub() browser.BtnDownload.PerformClick(),
                                    Sub(p)
                                        Dim progress = DirectCast(p, DownloadProgressForm)
                                        ' Labels are read only after the download finishes, so
                                        ' each row's status is final.
                                        Desk.WaitFor(Function() progress.IsFinished)
                                        ' Every label is taken, so callers count or search for
                                        ' statuses instead of reading them by position.
                                        statuses = progress.Controls.OfType(Of Label).Select(Function(l) l.Text).ToArray
                                        progress.Close()
                                    End Sub)
                        ' The browser is closed so the click that opened it can return and the
                        ' outer Answer sees no window left over.
                        browser.Close()
                    End Sub)
        Return statuses
    End Function

    <Fact>
    Public Sub TheCatalogIsListedAndFilteredByTheIncludeAndExcludeWords()
        SettingsModule.Settings.DatasetCatalog = Desk.DataFile("catalog.tsv")
        Desk.Answer(Sub() Desk.Main.Button38.PerformClick(),
                    Sub(f)
                        Dim browser = DirectCast(f, DatasetBrowserForm)
                        ' With both word boxes empty, all three catalog rows are shown.
                        Assert.Equal({0, 1, 2}, Canvas(browser).Shown)
                        browser.TxtInclude.Text = "READS copy"
                        Assert.Equal({0, 1}, Canvas(browser).Shown)
                        browser.TxtExclude.Text = "second"
                        ' Exclude words are applied after the include filter, which leaves only
                        ' row 0.
                        Assert.Equal({0}, Canvas(browser).Shown)
                        Choose(browser, "reads one")
                        Assert.Equal({True, False, False}, Canvas(browser).RowSelected)
                        ' Choosing the same row again clears its selection, so choosing a row
                        ' toggles it.
                        Choose(browser, "reads one")
                        Assert.Equal({False, False, False}, Canvas(browser).RowSelected)
                        browser.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub TwoChosenDatasetsAreFetchedAndImported()
        ' This is Nothing when no dataset has been loaded yet, so If(before, 0) skips nothing.
        Dim before = AppState.vspecs?.Length
        Dim statuses = Download("reads one", "reads two")
        Assert.Equal(2, statuses.Count(Function(s) s = "Done"))
        ' Datasets are imported in the order chosen, and each is named after its downloaded file.
        Assert.Equal({"reads one.bam", "reads two.bam"}, AppState.vspecs.Skip(If(before, 0)).Select(Function(d) d.Name))
    End Sub

    <Fact>
    Public Sub AMissingFileIsReportedOnItsRowWhileTheOtherArrives()
        Dim before = AppState.vspecs?.Length
        Dim statuses = Download("missing", "reads two")
        Assert.Contains(statuses, Function(s) s.StartsWith("Failed"))
        Assert.Contains("Done", statuses)
        ' The failed row adds no dataset, so only the dataset that arrived follows the earlier
        ' ones.
        Assert.Equal({"reads two.bam"}, AppState.vspecs.Skip(If(before, 0)).Select(Function(d) d.Name))
    End Sub
End Class
