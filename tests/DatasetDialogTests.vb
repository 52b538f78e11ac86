''' <summary>
''' Tests that dialogs opened from the main window's buttons read their lists and defaults from the
''' main window and write their edits back. Each test opens a dialog through RegionDialogTests.Open,
''' checks and changes its controls inside the answer, closes it, and then checks the fields of the
''' returned form or the shared AppState. Event methods such as OnLeave and OnMouseClick are raised
''' directly because setting a property does not fire them.
''' </summary>
Public Class DatasetDialogTests
    <Fact>
    Public Sub TransformKeepsASizeWithinTheDatasetAndThePooledDatasets()
        OrganizerTests.TwoDatasets()
        Dim sample = RegionDialogTests.Open(Of DatasetSampleForm)(Desk.Main.btnTransformDataset,
            Sub(f)
                ' The target combo lists datasets in shown order, so SeriesIdAt maps its index to
                ' the vspecs entry.
                Dim current = AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(f.cmbTarget.SelectedIndex)))
                Assert.Equal(current.Reads.ReadsTotal, f._originalSize)
                ' Zero, an oversized count and text that is not a number each make the size box
                ' revert to the original size when it loses focus.
                For Each wrong In {"0", "99999", "x"}
                    f.txtDatasetSize.Text = wrong
                    RegionDialogTests.Raise(f.txtDatasetSize, "OnLeave", EventArgs.Empty)
                    Assert.Equal(CStr(f._originalSize), f.txtDatasetSize.Text)
                Next
                ' Shift mode enables the shift box and disables the size box, and pool mode
                ' disables the shift box again.
                f.rbtShift.Checked = True
                Assert.True(f.txtWShift.Enabled)
                Assert.False(f.txtDatasetSize.Enabled)
                f.rbtPool.Checked = True
                Assert.False(f.txtWShift.Enabled)
                ' Pooling the first listed dataset gives a pool of one and marks read set 0 as
                ' used, while the size and the shrink amount stay unchanged.
                f.dsetListbox.SetSelected(0, True)
                f.OKclick.PerformClick()
            End Sub)
        Assert.True(sample._isValidated)
        Assert.Equal(1, sample._poolSize)
        Assert.True(sample._readUsed(0))
        Assert.Equal(sample._originalSize, sample._datasetSize)
        Assert.Equal(0, sample._shrinkSize)
    End Sub

    <Fact>
    Public Sub GeneSetAndClusterDialogsListTheSetsOfTheMainWindow()
        RegionDialogTests.Prepare()
        RegionDialogTests.Open(Of GenesetSelectForm)(Desk.Main.btnGeneOverlap,
            Sub(f)
                Assert.Equal(AppState.GeneSets.Count, f.Geneset3ComboBox.Items.Count)
                ' The genome combo always lists four entries, whatever gene sets are loaded.
                Assert.Equal(4, f.GenomeComboBox.Items.Count)
                f.OkButton.PerformClick()
            End Sub)
        RegionDialogTests.Open(Of AnalysisSettingsForm)(Desk.Main.btnCluster,
            Sub(f)
                ' The cluster dialog preselects the region set of the main window's current row.
                Assert.Equal(Desk.Main.RsetView.CurrentCellAddress.Y, f.RsetCombo.SelectedIndex)
                Assert.Equal(AppState.nrVseries, f.DatasetListBox.Items.Count)
                f.OkButton.PerformClick()
            End Sub)
        RegionDialogTests.Open(Of ClusterParameterForm)(Desk.Main.btnClusterParameters,
            Sub(f)
                Assert.Equal(5, f.ParamValuesListBox.Items.Count)
                f.ParamCancelAction.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub AnEditedNameReachesTheGeneSetOnClose()
        RegionDialogTests.Prepare()
        ' Making row 0 current decides which gene set the names dialog edits.
        Desk.Main.gsetView.CurrentCell = Desk.Main.gsetView.Rows(0).Cells(0)
        Dim names = RegionDialogTests.Open(Of PreviousNamesForm)(Desk.Main.Button36,
            Sub(f)
                Assert.Equal(AppState.GeneSets(0).Title, f.NameLabel.Text)
                ' The new name goes into column 1 of the first row and reaches genesInGroup(0)
                ' only after OK.
                f.ResultsGrid.Rows(0).Cells(1).Value = "P53"
                f.OkButton.PerformClick()
            End Sub)
        Assert.True(names.HasChanges)
        Assert.Equal("P53", AppState.GeneSets(0).genesInGroup(0))
    End Sub

    <Fact>
    Public Sub SettingsTogglesTheDatasetUnderThePointer()
        OrganizerTests.TwoDatasets()
        Dim settings = RegionDialogTests.Open(Of SettingsDialog)(Desk.Main.btnMasterSettings,
            Sub(f)
                ' A click at y = 100 toggles only the first dataset's flag.
                RegionDialogTests.Raise(f.PreviewBox, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 100, 0))
                Assert.Equal({True, False}, f.Flags.Take(2))
                ' Hovering at the same point shows the name of the first shown dataset.
                RegionDialogTests.Raise(f.PreviewBox, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 100, 0))
                Assert.Equal(AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(0))).Name, f.UpperTagLabel.Text)
                ' Select all sets every flag, not just the first two.
                f.SelectAllCheckBox.Checked = True
                Assert.DoesNotContain(False, f.Flags)
                f.OkButton.PerformClick()
            End Sub)
        Assert.True(settings.IsChanged)
        Dim about = RegionDialogTests.Open(Of SimpleDialogForm)(Desk.Main.btnAbout, Sub(f) f.Button1.PerformClick())
        ' The about dialog receives the main form as its Config.
        Assert.Same(Desk.Main, about.Config)
        RegionDialogTests.Open(Of SubmitForm)(Desk.Main.btnFeedback,
            Sub(f)
                Assert.Equal(3, f.TopicComboBox.Items.Count)
                f.CloseButton.PerformClick()
            End Sub)
    End Sub
End Class
