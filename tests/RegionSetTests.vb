''' <summary>
''' Tests loading a region file, its error message for a malformed file, gene set import, the
''' describe dialog, and the condense dialog opened by Button34. LoadRegions answers the file
''' picker, then any further answers, and returns the set appended by the load or Nothing. SelectRow
''' makes a set current by finding its grid row through MapIndex. The condense test waits for each
''' result's worker thread and for its row in the grid before reading its records.
''' </summary>
Public Class RegionSetTests
    Friend Shared Function LoadRegions(ByVal name As String, ByVal ParamArray answers() As Action(Of Form)) As WorkerState2
        Dim before = AppState.RegionSetCount
        ' The file pick answers the first form. Extra answers, such as the error box handler,
        ' follow it.
        Desk.Answer(Sub() Desk.Main.btnLoadRegions.PerformClick(), {Desk.PickFile(Desk.DataFile(name))}.Concat(answers).ToArray)
        ' The new set is the one at the old count, since a load appends it. Nothing is returned
        ' when the count does not grow.
        Return If(AppState.RegionSetCount > before, AppState.RegionSets(before), Nothing)
    End Function

    Friend Shared Sub SelectRow(ByVal regions As WorkerState2)
        ' Grid rows are mapped to RegionSets indices through MapIndex rather than used directly.
        ' First throws when no row shows the set.
        Dim row = Enumerable.Range(0, Desk.Main.RsetView.Rows.Count).First(Function(r) AppState.RegionSets(CInt(RandomHelpers.MapIndex(r))) Is regions)
        Desk.Main.RsetView.CurrentCell = Desk.Main.RsetView.Rows(row).Cells(0)
    End Sub

    <Fact>
    Public Sub LoadRegionsMakesASetWithOneRecordPerColumn()
        Dim regions = LoadRegions("regions.txt")
        Assert.Equal("regions.txt", regions._outputPath)
        Assert.Contains(Desk.Main.RsetView.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(0).Value) = "regions.txt")
        Assert.Equal(5, regions._rowIndex)
        Assert.Equal(3, regions._pageCount)
        Assert.Equal({"Chromosome", "Start", "End", "Score", "Counts"}, regions._records.Select(Function(r) r._title))
        Assert.Equal({"chr1", "chr1", "chr2"}, regions._records(0)._items.Take(3))
        ' The fifth column's value is kept as the text "4,4", not split or converted.
        Assert.Equal("4,4", regions._records(4)._items(1))
    End Sub

    <Fact>
    Public Sub AMalformedRegionFileLoadsNothingAndNamesTheFaultyLine()
        Dim message As String = Nothing
        Assert.Null(LoadRegions("bad-regions.txt", Sub(box)
                                                       ' The message is read from the box's private
                                                       ' msgbox_text field before the box is closed.
                                                       message = CStr(box.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                                       box.Close()
                                                   End Sub))
        ' Line 3 is blank: the faulty line is the file's fourth.
        Assert.Contains("line 4:", message)
    End Sub

    <Fact>
    Public Sub ImportGenesetListsTheNames()
        Desk.Answer(Sub() Desk.Main.btnImportGeneset.PerformClick(), Desk.PickFile(Desk.DataFile("genes.txt")))
        Dim genes = AppState.GeneSets.Last
        Assert.Equal("genes.txt", genes.Title)
        Assert.Equal({"TP53", "MYC", "CTCF"}, genes.genesInGroup)
        Assert.Equal("genes.txt", Desk.Main.gsetView.Rows(AppState.GeneSets.Count - 1).Cells(0).Value)
    End Sub

    <Fact>
    Public Sub DescribeStoresTheEditsAndOffersThemForTheNextSet()
        Dim first = LoadRegions("regions.txt")
        Dim second = LoadRegions("regions.txt")
        SelectRow(first)
        Desk.Answer(Sub() Desk.Main.btnDescribeRegions.PerformClick(),
                    Sub(f)
                        Dim describe = DirectCast(f, EaSeq.DescribeRset)
                        Assert.Equal("regions.txt", describe.RegionSetNameTextBox.Text)
                        describe.RegionSetNameTextBox.Text = "CTCF peaks"
                        describe.ProteinTextBox.Text = "CTCF"
                        describe.ReferenceGenomeTextBox.Text = "hg19"
                        describe.CloseButton.PerformClick()
                    End Sub)
        Assert.Equal("CTCF peaks", first.rsetName)
        ' The cell name comes out as "Homo sapiens" although only the genome was typed.
        Assert.Equal("Homo sapiens", first.rsCellName)
        Assert.Contains(Desk.Main.RsetView.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(0).Value) = "CTCF peaks")
        SelectRow(second)
        Desk.Answer(Sub() Desk.Main.btnDescribeRegions.PerformClick(),
                    Sub(f)
                        Dim describe = DirectCast(f, EaSeq.DescribeRset)
                        ' The second dialog offers the protein typed last. Closing it with Close
                        ' instead of CloseButton must leave the second set's protein Nothing while
                        ' AppState.proteinName keeps "CTCF".
                        Assert.Equal("CTCF", describe.ProteinTextBox.Text)
                        describe.ProteinTextBox.Text = "discarded"
                        describe.Close()
                    End Sub)
        Assert.Null(second.rsProteinName)
        Assert.Equal("CTCF", AppState.proteinName)
    End Sub

    <Fact>
    Public Sub ReduceParameterRunsEachMethodAndSkipsShortRegions()
        Dim source = LoadRegions("regions.txt")
        Dim results As New List(Of WorkerState2)
        For Each method In {"Sum", "Average", "WeightedAverage"}
            SelectRow(source)
            Desk.Answer(Sub() Desk.Main.Button34.PerformClick(),
                        Sub(f)
                            Dim condense = DirectCast(f, EaSeq.CondenseRegions)
                            Assert.Equal(source._outputPath, condense.RegionsComboBox.Text)
                            ' Index 4 is the fifth column, "Counts", which the result row's name
                            ' "regions.txt: Counts" reflects.
                            condense.ParamComboBox.SelectedIndex = 4
                            condense.IgnoreTextBox.Text = "1"
                            Select Case method
                                Case "Sum" : condense.SumRadioButton.Checked = True
                                Case "Average" : condense.AverageRadioButton.Checked = True
                                Case Else : condense.WeightedAverageRadioButton.Checked = True
                            End Select
                            condense.OkButton.PerformClick()
                        End Sub)
            Dim result = AppState.RegionSets(AppState.RegionSetCount - 1)
            ' Join waits for the worker that builds the records, and the grid row is then polled
            ' because it appears separately.
            result._worker.Join()
            Desk.WaitFor(Function() Desk.Main.RsetView.Rows.Cast(Of DataGridViewRow).Any(Function(r) CStr(r.Cells(0).Value) = "regions.txt: Counts"))
            results.Add(result)
        Next
        For Each result In results
            ' Seven records: the five input columns plus two added ones, at indices 5 and 6.
            Assert.Equal(7, result._rowIndex)
            Assert.Equal({"chr1", "chr1", "chr2"}, result._records(0)._items.Take(3))
            Assert.Equal("-Not weight averaged-", result._records(5)._title)
            ' The second region is 500 bp long, under the 1 kbp ignore size.
            Assert.True(String.IsNullOrEmpty(result._records(5)._items(1)))
        Next
        ' Sum gives 6 and 10, the average gives 2 with no value in record 6, and the weighted
        ' average gives 2, about 2.333 and 10.
        Assert.Equal({"6", "10"}, {results(0)._records(5)._items(0), results(0)._records(5)._items(2)})
        Assert.Equal("2", results(1)._records(5)._items(0))
        Assert.Null(results(1)._records(6)._items(0))
        Assert.Equal("2", results(2)._records(5)._items(0))
        Assert.StartsWith("2.333", results(2)._records(6)._items(0))
        Assert.Equal("10", results(2)._records(6)._items(2))
    End Sub
End Class
