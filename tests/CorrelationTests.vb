''' <summary>
''' Tests the genome-wide correlation dialog opened by btnGlobalCorr. TwoDatasets imports corr-a.bam
''' and a second BAM only when no visible dataset of that name exists yet, so tests reuse earlier
''' imports. It returns their positions in the dialog's lists. Correlate makes corr-a the reference,
''' selects corr-a and the other dataset, sets the window sizes and any extra options, presses OK,
''' waits until the jobs finish and closes with Cancel. The tests then read the form's job fields.
''' </summary>
Public Class CorrelationTests
    ''' <summary>
    ''' Imports the two correlation datasets once; returns their rows in the dataset lists.
    ''' </summary>
    Private Shared Function TwoDatasets(Optional ByVal other As String = "corr-b.bam") As Integer()
        For Each name In {"corr-a.bam", other}
            ' Hidden datasets are ignored here, so a hidden copy causes a fresh import.
            If AppState.vspecs Is Nothing OrElse Not AppState.vspecs.Any(Function(d) d.Name = name AndAlso Not d.IsHidden) Then BamImportTests.Load(Desk.DataFile(name), BamImportTests.Accept(False))
        Next
        ' List rows follow the shown order, which SeriesIdAt maps to an index into vspecs. IndexOf
        ' gives -1 for a name that is missing.
        Dim rows = Enumerable.Range(0, AppState.nrVseries).Select(Function(i) AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(i))).Name).ToList
        Return {rows.IndexOf("corr-a.bam"), rows.IndexOf(other)}
    End Function

    ''' <summary>
    ''' Runs the correlation of corr-a against itself and the other dataset from the main window and
    ''' returns the form with its finished jobs.
    ''' </summary>
    Private Shared Function Correlate(ByVal windows As String, ByVal setup As Action(Of AnalysisForm), Optional ByVal other As String = "corr-b.bam") As AnalysisForm
        Dim rows = TwoDatasets(other)
        Return RegionDialogTests.Open(Of AnalysisForm)(Desk.Main.btnGlobalCorr,
            Sub(f)
                f.cmbDset.SelectedIndex = rows(0)
                ' ClearSelected first means only the two datasets chosen here are compared.
                f.dsetListbox.ClearSelected()
                f.dsetListbox.SetSelected(rows(0), True)
                f.dsetListbox.SetSelected(rows(1), True)
                f.txtWindowSize.Text = windows
                setup(f)
                f.OKclick.PerformClick()
                ' Results are read only after _isFinished is set, and WaitFor fails the test after
                ' ten seconds.
                Desk.WaitFor(Function() f._isFinished)
                f.Cancelclick.PerformClick()
            End Sub)
    End Function

    <Fact>
    Public Sub ADatasetCorrelatesFullyWithItselfAndHardlyWithAnother()
        Dim run = Correlate("500", Sub(f)
                                      End Sub)
        ' One reference against two selected datasets at one window size gives two jobs: corr-a
        ' with itself and corr-a with the other.
        Assert.Equal(2, run._totalCount)
        ' The self-comparison must equal 1 to six decimal places.
        Assert.Equal(1.0, run._jobs(0)._pearsonValue, 6)
        Assert.InRange(run._jobs(1)._pearsonValue, -0.25, 0.25)
        Assert.Equal(2, run._passCount)
    End Sub

    <Fact>
    Public Sub ChromosomesPairByNameWhateverTheirOrderInTheHeader()
        ' The same reads under a header that lists a chromosome without reads first.
        Dim run = Correlate("500", Sub(f)
                                      End Sub, "corr-a-reordered.bam")
        ' A coefficient of exactly 1 shows the reordered header still pairs each chromosome with
        ' its namesake in corr-a.
        Assert.Equal(1.0, run._jobs(1)._pearsonValue, 6)
    End Sub

    <Fact>
    Public Sub APileOfReadsCorrelatesWithoutATableAsLargeAsThePile()
        ' pile.bam: corr-b's reads and 20,000 more at one place.
        Dim run = Correlate("500", Sub(f)
                                      End Sub, "pile.bam")
        Assert.InRange(run._jobs(1)._pearsonValue, -1.0, 1.0)
        ' Even with 20,000 reads in one place, the count table keeps the fixed side TableSide.
        Assert.Equal(ComputationTask.TableSide, run._jobs(1)._countTable.GetUpperBound(0))
        ' Each counted pair lands in exactly one cell, so the cells add up to the pair count.
        Assert.Equal(run._jobs(1).Task._pairCount, run._jobs(1)._countTable.Cast(Of Long).Sum())
    End Sub

    <Fact>
    Public Sub ThresholdAndUpperLimitChangeTheTable()
        Dim plain = Correlate("2000", Sub(f)
                                         End Sub)
        Dim limited = Correlate("2000", Sub(f)
                                           f.chkUseThreshold.Checked = True
                                           f.txtThresholdValue.Text = "30"
                                           f.chkReduceToUpperLimit.Checked = True
                                           f.txtUpperlimit.Text = "40"
                                       End Sub)
        Dim total = Function(table As Long(,)) table.Cast(Of Long).Sum()
        Assert.True(total(limited._jobs(1)._countTable) < total(plain._jobs(1)._countTable))
        ' An upper limit of 40 caps the table's side at index 40. The plain run's table is larger
        ' than that.
        Assert.Equal(40, limited._jobs(1)._countTable.GetUpperBound(0))
        Assert.True(limited._jobs(1).Task._reducedCount > 0)
        Assert.True(plain._jobs(1)._countTable.GetUpperBound(0) > 40)
    End Sub

    <Fact>
    Public Sub EachWindowSizeGivesOneResult()
        ' The text is read as start, end and step, so 1000 to 3000 by 1000 gives three sizes.
        Dim run = Correlate("1000 3000 1000", Sub(f)
                                                 End Sub)
        Assert.Equal({1000, 2000, 3000}, run._pageSizes)
        Assert.Equal(6, run._completedCount)
        ' Three sizes for each of the two datasets give six jobs, ordered by dataset and then by
        ' size.
        Assert.Equal({1000L, 2000L, 3000L, 1000L, 2000L, 3000L}, run._jobs.Select(Function(j) j._windowStart))
    End Sub

    <Fact>
    Public Sub CancelStopsTheJobsStillRunning()
        Dim rows = TwoDatasets()
        Dim run = RegionDialogTests.Open(Of AnalysisForm)(Desk.Main.btnGlobalCorr,
            Sub(f)
                f.cmbDset.SelectedIndex = rows(0)
                f.dsetListbox.SetSelected(rows(1), True)
                ' The range 10 to 20000 by 10 gives 2000 sizes and 4000 jobs, enough that the run
                ' is still busy when Cancel is pressed.
                f.txtWindowSize.Text = "10 20000 10"
                f.OKclick.PerformClick()
                Desk.WaitFor(Function() f._runningCount > 0)
                f.Cancelclick.PerformClick()
            End Sub)
        Assert.True(run._completedCount < run._totalCount)
        ' After Cancel, every worker thread must have ended, not just the unfinished count.
        Assert.DoesNotContain(run._workerThreads, Function(t) t.IsAlive)
    End Sub
End Class
