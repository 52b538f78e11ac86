Imports System.Management

Partial Friend Class MainForm

    ''' <summary>
    ''' Nothing shown in this class reads _session, the timers, ActiveSession or settingsStore; each
    ''' is built by its field initializer when the form is constructed.
    ''' </summary>
    Private _session As New ColorPalette
    Private FirstTimer As New System.Windows.Forms.Timer
    Private SecondTimer As New System.Windows.Forms.Timer
    Private ThirdTimer As New System.Windows.Forms.Timer
    Private ActiveSession As New PreviewNotifier
    Private settingsStore As New ScanOptions2
    ''' <summary>
    ''' Declared with upper bound 0, so the array starts with exactly one slot, index 0.
    ''' </summary>
    Private _elements(0) As ImageEntry
    ''' <summary>
    ''' Field initializers run before the constructor body, so this counter is created before
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Private _memoryCounter As New PerformanceCounter(ResourceLoader.qy(220554), ResourceLoader.qy(220573), ResourceLoader.qy(220606))
    Private _isInspectorVisible As Boolean = True
    ''' <summary>
    ''' Declared with upper bound 44, so the array holds 45 buttons, indices 0 to 44.
    ''' </summary>
    Private _figureButtons(44) As System.Windows.Forms.Button
    ''' <summary>
    ''' Sends and fetches the messages of the messages panel.
    ''' </summary>
    Friend Transfer As New TransferController

    ''' <summary>
    ''' InitializeComponent runs after all field initializers above, including the performance
    ''' counter and the TransferController.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The End statement after the Try block runs on every call, whether disposing is True or
    ''' False, so disposing this form always terminates the whole process and no code after it runs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only when disposing is True, that is, on an explicit Dispose
            ' rather than from the finalizer, where other managed objects must not be touched.
            If disposing Then
                ' The components container is Nothing when the designer created no components that
                ' need disposal.
                If Not (_components Is Nothing) Then
                    _components.Dispose()
                End If
            End If
        Finally
            ' This sits in Finally so the base form is still disposed even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
        '@If contract ran and lots of data imported, just exit app - otherwise memory is not freed?
        '@This suddenly happend when using clear() on datagridview
        End
    End Sub

    ''' <summary>
    ''' Lists the datasets, region sets and gene sets of AppState by name.
    ''' </summary>
    Friend Sub RefreshLists()
        ' The three grids are handled together so each one's current row can be saved before its
        ' rows are cleared and restored afterwards; views and current share indices.
        Dim views() As DataGridView = {DsetView, RsetView, gsetView}
        ' The current row's Tag, the listed object itself, is saved instead of the row index,
        ' because the rebuilt rows may shift; a grid with no current row stores Nothing and gets
        ' nothing restored.
        Dim current() As Object = views.Select(Function(v) If(v.CurrentRow Is Nothing, Nothing, v.CurrentRow.Tag)).ToArray
        DsetView.Rows.Clear()
        ' nrVseries counts only shown datasets, so i runs over shown positions and SeriesIdAt
        ' turns each into its index in vspecs.
        For i As Integer = 0 To AppState.nrVseries - 1
            Dim dataset As DatasetInfo = AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(i)))
            ' Rows.Add returns the new row's index, used at once to set Tag; the restore step
            ' below matches rows by this Tag.
            DsetView.Rows(DsetView.Rows.Add(dataset.Name)).Tag = dataset
        Next
        RsetView.Rows.Clear()
        ' The number of rows already listed is the shown position of the next region set. Each
        ' pass adds one row and so advances the argument by one, and the loop ends at the first
        ' count for which MapIndex gives a negative value.
        Do While RandomHelpers.MapIndex(RsetView.Rows.Count) > -1
            Dim regionSet As WorkerState2 = AppState.RegionSets(RandomHelpers.MapIndex(RsetView.Rows.Count))
            RsetView.Rows(RsetView.Rows.Add(regionSet._outputPath)).Tag = regionSet
        Loop
        gsetView.Rows.Clear()
        ' Gene sets are listed in List order with no filtering, so a gsetView row index equals the
        ' GeneSets index, which Button36_Click relies on.
        For Each geneSet As WorkerState In AppState.GeneSets
            gsetView.Rows(gsetView.Rows.Add(geneSet.Title)).Tag = geneSet
        Next
        ' Each list keeps its current row where that row is still listed.
        For v As Integer = 0 To views.Length - 1
            For Each row As DataGridViewRow In views(v).Rows
                ' Tags are compared by reference with Is. An object that is no longer listed
                ' matches no row, and its grid keeps whatever current cell the rebuild left.
                If current(v) IsNot Nothing AndAlso row.Tag Is current(v) Then views(v).CurrentCell = row.Cells(0)
            Next
        Next
    End Sub

    Private Sub btnLoadDataset_Click(sender As Object, e As EventArgs) Handles btnLoadDataset.Click
        Dim fileName As String
        Using dialog As New OpenFileDialog With {.Filter = "BAM files (*.bam)|*.bam"}
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ' The path is copied out so the dialog is disposed before the check and the import
            ' run.
            fileName = dialog.FileName
        End Using
        ' A separate variable goes to the check so that fileName keeps the chosen path for the
        ' message and the import, whatever the check leaves in checkedName; an empty checkedName
        ' is taken to mean the file is not BAM.
        Dim checkedName As String = fileName
        Dim check As New FileTransformWorker(checkedName, FileTransformWorker.ModeAdjust)
        If checkedName = "" Then
            MsgBox(fileName & " is not a BAM file.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Using options As New EaSeq.BamImport
            options.ShowDialog(Me)
            ' The options are read before the Using block disposes the dialog, and nothing is
            ' imported unless the dialog was accepted.
            If options.Accepted Then ImportDataset(fileName, options.UniqueOnly, options.DnaLength, options.SafeMode)
        End Using
    End Sub

    ''' <summary>
    ''' Imports a BAM file as a new dataset; a file that cannot be read is reported and adds nothing.
    ''' </summary>
    Friend Function ImportDataset(ByVal fileName As String, ByVal uniqueOnly As Boolean, ByVal dnaLength As Long, ByVal safeMode As Boolean) As Boolean
        Dim reads As New ProgressReporter
        ' The handler is attached before Import so that progress raised during the import reaches
        ' the status label.
        AddHandler reads.ProgressChanged, AddressOf ShowImportProgress
        Try
            reads.Import(fileName, uniqueOnly, dnaLength, safeMode)
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is InvalidDataException
            MsgBox(fileName & ": " & ex.Message, MsgBoxStyle.Exclamation)
            Return False
        End Try
        ' AddDataset gives the dataset the current length of vspecs as its index: with 3 entries
        ' already, Index becomes 3 and vspecs grows to 4 slots. Name is the file name only, so
        ' files with the same name from different folders are listed alike.
        AppState.AddDataset(New DatasetInfo With {.Name = Path.GetFileName(fileName), .Reads = reads, .IsInstalled = True, .IsValid = True})
        RefreshLists()
        lblStatus.Text = Path.GetFileName(fileName) & ": " & reads.ReadsTotal & " reads"
        Return True
    End Function

    Private Sub ShowImportProgress(ByVal ChrID As Integer, ByVal strand As Integer, ByVal status As String, ByVal nReads As Integer)
        ' Refresh repaints the label at once, since the message loop cannot paint it while the
        ' import blocks the click handler.
        lblStatus.Text = status & ": " & nReads & " reads"
        lblStatus.Refresh()
    End Sub

    Private Sub btnLoadRegions_Click(sender As Object, e As EventArgs) Handles btnLoadRegions.Click
        Using dialog As New OpenFileDialog With {.Filter = "Region sets (*.txt;*.tsv)|*.txt;*.tsv"}
            ' A cancelled dialog loads nothing.
            If dialog.ShowDialog(Me) = DialogResult.OK Then LoadRegionSet(dialog.FileName)
        End Using
    End Sub

    ''' <summary>
    ''' Reads a tab-separated region file: titles on the first line, then one region a line with
    ''' chromosome, start, end and further parameters. A faulty line is reported and loads nothing.
    ''' </summary>
    Private Sub LoadRegionSet(ByVal fileName As String)
        Dim all() As String = File.ReadAllLines(fileName)
        ' Blank lines are skipped; numbers keeps each kept line's number in the file.
        Dim numbers() As Integer = Enumerable.Range(1, all.Length).Where(Function(k) all(k - 1).Trim <> "").ToArray
        Dim lines() As String = numbers.Select(Function(k) all(k - 1)).ToArray
        Dim titles() As String = If(lines.Length > 0, lines(0).Split(ControlChars.Tab), New String() {})
        ' Chromosome, start and end are taken by column position, not by title text, so only the
        ' count of titles is checked.
        If titles.Length < 3 Then
            MsgBox(fileName & ", line " & If(numbers.Length > 0, numbers(0), 1) & ": the titles of chromosome, start and end are missing.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Every line is checked before a region set is created, so a faulty file leaves AppState
        ' unchanged.
        For n As Integer = 1 To lines.Length - 1
            Dim cells() As String = lines(n).Split(ControlChars.Tab)
            ' OrElse stops at a short line. Since titles has at least 3 entries, any line reaching
            ' the numeric tests has cells(1) and cells(2); cells beyond the titles' count are
            ' accepted and ignored.
            If cells.Length < titles.Length OrElse Not IsNumeric(cells(1)) OrElse Not IsNumeric(cells(2)) Then
                MsgBox(fileName & ", line " & numbers(n) & ": " & If(cells.Length < titles.Length, "too few columns.", "start and end must be numbers."), MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Next
        Dim index As Integer = RandomHelpers.CreateRegionSet()
        Dim regions As WorkerState2 = AppState.RegionSets(index)
        regions._outputPath = Path.GetFileName(fileName)
        ' _rowIndex takes the column count and _pageCount the number of data lines: a file with 4
        ' non-blank lines gives 3 regions.
        regions._rowIndex = titles.Length
        regions._pageCount = lines.Length - 1
        ' One record per column; each holds that column's title and its value from every data
        ' line.
        ReDim regions._records(titles.Length - 1)
        For i As Integer = 0 To titles.Length - 1
            regions._records(i) = New ParameterRecord(regions._pageCount) With {._title = titles(i)}
            For n As Integer = 1 To lines.Length - 1
                ' Data line n goes to item n - 1 because lines(0) holds the titles; each line is
                ' split again for every column.
                regions._records(i)._items(n - 1) = lines(n).Split(ControlChars.Tab)(i)
            Next
        Next
        RefreshLists()
    End Sub

    Private Sub btnImportGeneset_Click(sender As Object, e As EventArgs) Handles btnImportGeneset.Click
        Using dialog As New OpenFileDialog With {.Filter = "Gene sets (*.txt)|*.txt|All files (*.*)|*.*"}
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Dim genes As New WorkerState(False)
            genes.Title = Path.GetFileName(dialog.FileName)
            ' Lines are trimmed and blank ones dropped; duplicate names are kept.
            genes.genesInGroup = File.ReadAllLines(dialog.FileName).Select(Function(l) l.Trim).Where(Function(l) l <> "").ToArray
            AppState.GeneSets.Add(genes)
        End Using
        ' A cancelled dialog leaves through Exit Sub above, so the lists are refreshed only after
        ' a gene set is added.
        RefreshLists()
    End Sub

    Private Sub btnDescribeRegions_Click(sender As Object, e As EventArgs) Handles btnDescribeRegions.Click
        If RsetView.CurrentCell Is Nothing Then Exit Sub
        ' MapIndex turns the grid row into a RegionSets index by the same mapping RefreshLists
        ' used to fill the rows.
        Using describe As New EaSeq.DescribeRset With {._regionSetIndex = RandomHelpers.MapIndex(RsetView.CurrentCellAddress.Y)}
            describe.ShowDialog(Me)
        End Using
        RefreshLists()
    End Sub

    Private Sub btnProjector_Click(sender As Object, e As EventArgs) Handles btnProjector.Click
        ' One projector window is reused while it is open; a closed form is disposed, so a new one
        ' is created.
        If AppState.frmOutput Is Nothing OrElse AppState.frmOutput.IsDisposed Then AppState.frmOutput = New EaSeq.SecondaryOutput
        AppState.frmOutput.Show()
    End Sub

    ''' <summary>
    ''' Saves the main window as a PDF and, beside it, a PNG, both drawn through DoubleGraphics.
    ''' </summary>
    Private Sub btnSnapshot_Click(sender As Object, e As EventArgs) Handles btnSnapshot.Click
        Using dialog As New SaveFileDialog With {.Filter = "PDF (*.pdf)|*.pdf"}
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ' Width and Height are the form's outer size, so the bitmap takes in the borders and
            ' title bar.
            Using window As New Bitmap(Width, Height)
                RandomHelpers.DrawControl(Me, window, 0, 0)
                Dim snapshot As New EaSeq.DoubleGraphics(Width, Height, 1)
                snapshot.DrawBitmapAt(window, 0, 0, Width, Height)
                snapshot.Document.Save(dialog.FileName)
                ' The PNG goes beside the PDF under the same name: "run.pdf" also gives "run.png".
                snapshot.RasterImage.Save(Path.ChangeExtension(dialog.FileName, ".png"), Imaging.ImageFormat.Png)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The buttons that open a dialog of their own; the lists show what it changed.
    ''' </summary>
    Private Sub OpenDialog_Click(sender As Object, e As EventArgs) Handles Button34.Click, Button35.Click, btnTransforRegionset.Click, btnAnnotate.Click, btnPair.Click, btnSortPositions.Click, btnScorePositions.Click, btnPattern.Click,
            btnTransformDataset.Click, btnGeneOverlap.Click, btnCluster.Click, btnClusterParameters.Click, btnFeedback.Click, Button38.Click, Button37.Click,
            btnPeakFind.Click, btnGatePositions.Click, btnQuantify.Click, btnNormalize.Click, btnMatchedControls.Click, btnCalculatePositions.Click, btnRandomize.Click,
            btnExtractRegionsFromAnnotation.Click, Button39.Click, btnExportDataset.Click, btnCooccurence.Click, btnWizard.Click, Button40.Click, Button41.Click, btnGlobalCorr.Click
        ' The map is rebuilt on every click and keyed by the control itself; its values are
        ' factories, so only the clicked button's form is created.
        Dim dialogs As New Dictionary(Of Object, Func(Of Form)) From {
            {Button34, Function() New EaSeq.CondenseRegions}, {Button35, Function() New EaSeq.DatasetOrganizer},
            {btnTransforRegionset, Function() New OverlapRegionsForm}, {btnAnnotate, Function() New RegionSetForm},
            {btnPair, Function() New RegionMappingForm}, {btnSortPositions, Function() New LevelSettingsForm},
            {btnScorePositions, Function() New LevelSetupForm}, {btnPattern, Function() New PositionSearchForm},
            {btnTransformDataset, Function() New DatasetSampleForm}, {btnGeneOverlap, Function() New GenesetSelectForm},
            {btnCluster, Function() New AnalysisSettingsForm}, {btnClusterParameters, Function() New ClusterParameterForm},
            {btnFeedback, Function() New SubmitForm}, {Button38, Function() New DatasetBrowserForm},
            {Button37, Function() New RegistrationForm}, {btnPeakFind, Function() New PeakAnalysisForm},
            {btnGatePositions, Function() New DistributionFitForm}, {btnQuantify, Function() New ExampleOptionsForm},
            {btnNormalize, Function() New RegressionOptionsForm}, {btnMatchedControls, Function() New DeviationForm},
            {btnCalculatePositions, Function() New CalculatorForm}, {btnRandomize, Function() New RandomizeOptionsForm},
            {btnExtractRegionsFromAnnotation, Function() New RangeOptionsDialog}, {Button39, Function() New FindReplaceForm},
            {btnExportDataset, Function() New ExportOptionsDialog}, {btnCooccurence, Function() New RegionSearchForm},
            {btnWizard, Function() New GenomeWizardForm}, {Button40, Function() New PasswordForm}, {Button41, Function() New AnalysisRunForm},
            {btnGlobalCorr, Function() New AnalysisForm}}
        ' Each control in the Handles clause must have an entry, or the lookup throws
        ' KeyNotFoundException.
        Using dialog As Form = dialogs(sender)()
            dialog.ShowDialog(Me)
        End Using
        ' The lists are rebuilt after the dialog closes so they show what it changed.
        RefreshLists()
    End Sub

    Private Sub btnMasterSettings_Click(sender As Object, e As EventArgs) Handles btnMasterSettings.Click
        Using settings As New SettingsDialog
            ' The datasets are listed before ShowDialog so the dialog opens with them filled in.
            settings.ListDatasets()
            settings.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnAbout_Click(sender As Object, e As EventArgs) Handles btnAbout.Click
        Using about As New SimpleDialogForm With {.Config = Me}
            about.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' The names of the current gene set, which take the new names given.
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        If gsetView.CurrentCell Is Nothing Then Exit Sub
        ' The row index is used directly as the GeneSets index, matching the unfiltered order in
        ' which RefreshLists lists gene sets.
        Dim genes As WorkerState = AppState.GeneSets(gsetView.CurrentCellAddress.Y)
        Using names As New PreviousNamesForm With {.OriginalNames = genes.genesInGroup, .CurrentName = genes.Title}
            names.ShowDialog(Me)
            ' Only the gene names are replaced; the title stays as it was.
            If names.HasChanges Then genes.genesInGroup = names.NewNames
        End Using
    End Sub

    ''' <summary>
    ''' Lists a region set once its computation is done, and new messages.
    ''' </summary>
    Private Sub MainTimer_Tick(sender As Object, e As EventArgs) Handles MainTimer.Tick
        ' MapIndex of the row count is non-negative only when a shown region set lies beyond those
        ' listed, so the grids are rebuilt only when one is new, not on every tick.
        If RandomHelpers.MapIndex(RsetView.Rows.Count) > -1 Then RefreshLists()
        If Transfer.IsDirty Then
            ' The flag is cleared before the text is built, so a message that sets it again
            ' meanwhile is shown on the next tick.
            Transfer.IsDirty = False
            ' The whole text is rebuilt from all Total messages, one per line, as timestamp, name
            ' and message.
            rtbSqueaks.Text = String.Join(vbLf, Enumerable.Range(0, CInt(Transfer.Total)).Select(Function(i) Transfer.Timestamps(i).ToString("g") & " " & Transfer.Names(i) & ": " & Transfer.Messages(i)))
        End If
    End Sub

    Private Sub btnSendSqueak_Click(sender As Object, e As EventArgs) Handles btnSendSqueak.Click
        ' Text that is empty or only whitespace is not sent; other text is sent untrimmed.
        If txtWriteSqueak.Text.Trim = "" Then Exit Sub
        Transfer.Send(txtWriteSqueak.Text)
        txtWriteSqueak.Clear()
    End Sub

    ''' <summary>
    ''' Handles clauses follow the WithEvents field, so assigning a different control to one of
    ''' these fields moves its event handlers to the new control.
    ''' </summary>
    Friend WithEvents ActionButton01 As System.Windows.Forms.Button
    Friend WithEvents InputTextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents SelectionComboBox01 As System.Windows.Forms.ComboBox
    Friend WithEvents ActionButton02 As System.Windows.Forms.Button
    Friend WithEvents ActionButton03 As System.Windows.Forms.Button
    Friend WithEvents ActionButton04 As System.Windows.Forms.Button
    Friend WithEvents ActionButton05 As System.Windows.Forms.Button
    Friend WithEvents ActionButton06 As System.Windows.Forms.Button
    Friend WithEvents ActionButton07 As System.Windows.Forms.Button
    Friend WithEvents ActionButton08 As System.Windows.Forms.Button
    Friend WithEvents ActionButton09 As System.Windows.Forms.Button
    Friend WithEvents DataGridView01 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView02 As System.Windows.Forms.DataGridView
    Friend WithEvents ActionButton10 As System.Windows.Forms.Button
    Friend WithEvents ActionButton11 As System.Windows.Forms.Button
    Friend WithEvents ActionButton12 As System.Windows.Forms.Button
    Friend WithEvents ActionButton13 As System.Windows.Forms.Button
    Friend WithEvents ActionButton14 As System.Windows.Forms.Button
    Friend WithEvents ActionButton15 As System.Windows.Forms.Button
    Friend WithEvents ActionButton16 As System.Windows.Forms.Button
    Friend WithEvents ActionButton17 As System.Windows.Forms.Button
    Friend WithEvents ActionButton18 As System.Windows.Forms.Button
    Friend WithEvents ScrollPanel01 As System.Windows.Forms.Panel
    Friend WithEvents ActionButton19 As System.Windows.Forms.Button
    Friend WithEvents SelectionComboBox02 As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView03 As System.Windows.Forms.DataGridView
    Friend WithEvents ActionButton20 As System.Windows.Forms.Button
    Friend WithEvents ActionButton21 As System.Windows.Forms.Button
    Friend WithEvents ActionButton22 As System.Windows.Forms.Button
    Friend WithEvents ActionButton23 As System.Windows.Forms.Button
    Friend WithEvents ActionButton24 As System.Windows.Forms.Button
    Friend WithEvents StatusLabel01 As System.Windows.Forms.Label
    Friend WithEvents ActionButton25 As System.Windows.Forms.Button
    Friend WithEvents ActionButton26 As System.Windows.Forms.Button
    Friend WithEvents ActionButton27 As System.Windows.Forms.Button
    Friend WithEvents ActionButton28 As System.Windows.Forms.Button
    Friend WithEvents ActionButton29 As System.Windows.Forms.Button
    Friend WithEvents ActionButton30 As System.Windows.Forms.Button
    Friend WithEvents SelectionComboBox03 As System.Windows.Forms.ComboBox
    Friend WithEvents ActionButton31 As System.Windows.Forms.Button
    Friend WithEvents ActionButton32 As System.Windows.Forms.Button
    Friend WithEvents ActionButton33 As System.Windows.Forms.Button
    Friend WithEvents ActionButton34 As System.Windows.Forms.Button
    Friend WithEvents ActionButton35 As System.Windows.Forms.Button
    Friend WithEvents ActionButton36 As System.Windows.Forms.Button
    Friend WithEvents ActionButton37 As System.Windows.Forms.Button
    Friend WithEvents ActionButton38 As System.Windows.Forms.Button
    Friend WithEvents ActionButton39 As System.Windows.Forms.Button
    Friend WithEvents ActionButton40 As System.Windows.Forms.Button
    Friend WithEvents ToolTipComponent01 As System.Windows.Forms.ToolTip
    Friend WithEvents ActionButton41 As System.Windows.Forms.Button
    Friend WithEvents ActionButton42 As System.Windows.Forms.Button
    Friend WithEvents ActionButton43 As System.Windows.Forms.Button
    Friend WithEvents ActionButton44 As System.Windows.Forms.Button
    Friend WithEvents ActionButton45 As System.Windows.Forms.Button
    Friend WithEvents StatusLabel02 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel03 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel04 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel05 As System.Windows.Forms.Label
    Friend WithEvents MousePanel01 As System.Windows.Forms.Panel

End Class
