''' <summary>
''' Tests the region-set dialogs opened from the main window: overlap, annotate, pair, sort and
''' score levels, pattern search, and the stand-alone SelectionDialog. Prepare ensures at least two
''' region sets and a gene set, and makes a freshly loaded set current. Open clicks a button, hands
''' the form to the test's actions through Desk.Answer, and returns that same form after it closes,
''' so the test can read the values the dialog kept after OK or Cancel. Raise calls protected On*
''' methods to stand in for leaving a text box or dragging on a picture box.
''' </summary>
Public Class RegionDialogTests
    ''' <summary>
    ''' A new region set, current in the main window below another one, and a gene set.
    ''' </summary>
    Friend Shared Function Prepare() As WorkerState2
        ' A first set is loaded only into an empty grid, so the current set always has another one
        ' before it. The gene set is likewise imported only once.
        If Desk.Main.RsetView.Rows.Count = 0 Then RegionSetTests.LoadRegions("regions.txt")
        Dim current = RegionSetTests.LoadRegions("regions.txt")
        If AppState.GeneSets.Count = 0 Then Desk.Answer(Sub() Desk.Main.btnImportGeneset.PerformClick(), Desk.PickFile(Desk.DataFile("genes.txt")))
        ' The selected row is what the dialogs take as their source, as the first assertion of the
        ' overlap test checks.
        RegionSetTests.SelectRow(current)
        Return current
    End Function

    Friend Shared Function Open(Of T As Form)(ByVal button As Button, ByVal answer As Action(Of T)) As T
        ' The form is captured inside the answer and returned after the click has finished. It
        ' stays Nothing if no form was handed over.
        Dim dialog As T = Nothing
        Desk.Answer(Sub() button.PerformClick(), Sub(f)
                                                     dialog = DirectCast(f, T)
                                                     answer(dialog)
                                                 End Sub)
        Return dialog
    End Function

    ''' <summary>
    ''' Like OrganizerTests.Mouse, but for any control and any EventArgs. A wrong method name fails
    ''' the same way.
    ''' </summary>
    Friend Shared Sub Raise(ByVal control As Control, ByVal name As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    <Fact>
    Public Sub OverlapKeepsTheCheckedOperationAndAWholeDivisionSize()
        Dim current = Prepare()
        Dim overlap = Open(Of OverlapRegionsForm)(Desk.Main.btnTransforRegionset,
            Sub(f)
                Assert.Equal(Desk.Main.RsetView.CurrentCellAddress.Y, f.cmbSource.SelectedIndex)
                Assert.False(f.txtDivisionSize.Enabled)
                f.rbtDivide.Checked = True
                Assert.True(f.txtDivisionSize.Enabled)
                Assert.False(f.cmbTarget.Enabled)
                ' Non-numeric text is replaced by "1" at once, before OK.
                f.txtDivisionSize.Text = "abc"
                Assert.Equal("1", f.txtDivisionSize.Text)
                f.txtDivisionSize.Text = "500"
                f.OKclick.PerformClick()
            End Sub)
        Assert.True(overlap._isDividing)
        Assert.False(overlap._isFindingRegions)
        Assert.Equal(500, overlap._divisionSize)
        Assert.Same(current, overlap._sourceItem)
        Assert.Null(overlap._targetItem)

        ' After Cancel the merge choice and the source are not kept, even though merge was
        ' checked.
        Dim cancelled = Open(Of OverlapRegionsForm)(Desk.Main.btnTransforRegionset,
            Sub(f)
                f.rbtMerge.Checked = True
                f.Cancelclick.PerformClick()
            End Sub)
        Assert.False(cancelled._isMerging)
        Assert.Null(cancelled._sourceItem)
    End Sub

    <Fact>
    Public Sub AnnotateKeepsTheRegionAndGeneSetChosen()
        Dim current = Prepare()
        Dim annotate = Open(Of RegionSetForm)(Desk.Main.btnAnnotate,
            Sub(f)
                ' Index 1 is chosen so that ModeIndex can be checked as a value other than a
                ' default 0.
                f.ModeComboBox.SelectedIndex = 1
                f.OkButton.PerformClick()
            End Sub)
        Assert.Same(current, annotate.RsetValue)
        Assert.Same(AppState.GeneSets(0), annotate.GsetValue)
        Assert.Equal(1, annotate.ModeIndex)
        Assert.Equal(current._outputPath, annotate.RsetText)
        ' The main window's refill after the dialog keeps the current row.
        Assert.Same(current, AppState.RegionSets(RandomHelpers.MapIndex(Desk.Main.RsetView.CurrentCellAddress.Y)))
    End Sub

    <Fact>
    Public Sub PairWithinOneSetSelectsEveryParameter()
        Dim current = Prepare()
        Dim pair = Open(Of RegionMappingForm)(Desk.Main.btnPair,
            Sub(f)
                ' Five parameters, one per column of regions.txt, as the level names below also
                ' show.
                Assert.Equal(5, f.ParameterListBox.Items.Count)
                f.OneRegionsetRadio.Checked = True
                Assert.False(f.TargetComboBox.Enabled)
                f.SelectCheckBox.Checked = True
                f.OkButton.PerformClick()
            End Sub)
        Assert.True(pair.IsOneRegion)
        Assert.True(pair.IsSelected)
        Assert.Equal({True, True, True, True, True}, pair.SelectedParams)
        ' With one region set, the target is the source itself, at the current set's position in
        ' RegionSets.
        Assert.Equal(pair.SourceIndex, pair.TargetIndex)
        Assert.Equal(Array.IndexOf(AppState.RegionSets, current), pair.SourceIndex)
    End Sub

    <Fact>
    Public Sub SortLevelsKeepTheirParametersAndDirections()
        Prepare()
        Dim sort = Open(Of LevelSettingsForm)(Desk.Main.btnSortPositions,
            Sub(f)
                ' The added second level gets parameter 3 and its check. The first level stays at
                ' 0 and unchecked, giving {0, 3} and {False, True}.
                f.AddLevel.PerformClick()
                f.LevelCombos(1).SelectedIndex = 3
                f.LevelChecks(1).Checked = True
                f.OkClick.PerformClick()
            End Sub)
        Assert.Equal(2, sort.LevelCount)
        Assert.Equal({0, 3}, sort.LevelValues)
        Assert.Equal({False, True}, sort.LevelEnabled)
        Assert.True(sort.IsConfirmed)
        Dim setup = Open(Of LevelSetupForm)(Desk.Main.btnScorePositions,
            Sub(f)
                Assert.Equal(5, f.LevelPanel.Controls.OfType(Of TextBox).Count)
                f.OkButton.PerformClick()
            End Sub)
        Assert.Equal({"Chromosome", "Start", "End", "Score", "Counts"}, setup._levelNames)
    End Sub

    <Fact>
    Public Sub PatternSearchKeepsOrderedRangesChartsAndOptions()
        Prepare()
        Dim search = Open(Of PositionSearchForm)(Desk.Main.btnPattern,
            Sub(f)
                f.ComposedRadio.Checked = True
                Assert.True(f.SectionPanel3.Visible)
                ' The maximum only takes effect when the box is left, hence the raised Leave.
                f.SearchWindowMaxBox.Text = "1000"
                Raise(f.SearchWindowMaxBox, "OnLeave", EventArgs.Empty)
                Dim preview = f.MainPanel.Controls.OfType(Of PictureBox).First
                ' Presses at 10 % of the preview width and drags to 30 %, at y 5.
                For Each step_ In {("OnMouseDown", 0.1), ("OnMouseMove", 0.3), ("OnMouseUp", 0.3)}
                    Raise(preview, step_.Item1, New MouseEventArgs(MouseButtons.Left, 1, CInt(preview.Width * step_.Item2), 5, 0))
                Next
                ' The press x is scaled to the 0 to 1000 window and rounded to a whole number. For
                ' example, a width of 400 gives x 40, then 40 × 1000 / 400 = 100.
                Assert.Equal(CStr(CLng(CInt(preview.Width * 0.1) * 1000.0 / preview.Width)), f.PartAMinBox.Text)
                ' Leaving a minimum of 50 raises the maximum to 50. Leaving a maximum of -3 then
                ' brings the minimum to 0.
                f.GapMinBox.Text = "50"
                Raise(f.GapMinBox, "OnLeave", EventArgs.Empty)
                Assert.Equal("50", f.GapMaxBox.Text)
                f.GapMaxBox.Text = "-3"
                Raise(f.GapMaxBox, "OnLeave", EventArgs.Empty)
                Assert.Equal("0", f.GapMinBox.Text)
                f.AddButton.PerformClick()
                f.AddButton.PerformClick()
                ' The second combo shows the last title listed for the parameter chosen in the
                ' first combo.
                Assert.Equal(RandomHelpers.ParameterTitles(f._chartViews(1)._firstCombo.SelectedIndex).Last, f._chartViews(1)._secondCombo.Text)
                f._chartViews(1)._actionButton.PerformClick()
                Assert.Equal(Color.SteelBlue, f._chartViews(1)._chartBox.BackColor)
                f.UpperLimitCheckBox.Checked = True
                ' Unreadable text in the upper limit box is stored as 0 while the limit stays
                ' switched on.
                f.UpperLimitBox.Text = "x"
                f.OkButton.PerformClick()
            End Sub)
        Assert.True(search._composed AndAlso search._useUpperLimit AndAlso search._accepted)
        Assert.Equal(1000L, search._searchWindowMax)
        Assert.True(search._partAMax > search._partAMin)
        Assert.Equal(0L, search._upperLimit)
        Assert.Equal(2, search._chartViews.Length)
    End Sub

    <Fact>
    Public Sub SelectionDialogReturnsTheChosenItems()
        ' SelectCheckBox checks every item, and SelectedText joins the chosen items with ", ".
        Dim chooser As New SelectionDialog
        chooser.ChoiceListBox.Items.AddRange({"a", "b", "c"})
        Desk.Answer(Sub() chooser.ShowDialog(Desk.Main),
                    Sub(f)
                        chooser.SelectCheckBox.Checked = True
                        chooser.OkButton.PerformClick()
                    End Sub)
        Assert.True(chooser.Accepted)
        Assert.Equal({True, True, True}, chooser.Selected)
        Assert.Equal("a, b, c", chooser.SelectedText)
        Dim dismissed As New SelectionDialog
        ' Cancel leaves Dismissed true and Accepted false.
        Desk.Answer(Sub() dismissed.ShowDialog(Desk.Main), Sub(f) dismissed.CancelButton.PerformClick())
        Assert.True(dismissed.Dismissed)
        Assert.False(dismissed.Accepted)
    End Sub
End Class
