''' <summary>
''' Collects the settings for a region-set operation: finding overlapping regions, excluding them,
''' finding overlap, merging, or dividing. Both combos list the main form's region sets. The mode
''' buttons route through ShowMode, which disables the target combo for merging and dividing and
''' enables the size box only for dividing. OK maps each combo position through
''' RandomHelpers.MapIndex into AppState.RegionSets, copies the mode flags and size into the Friend
''' fields, and closes, so the caller reads those fields once the form is gone.
''' </summary>
Friend Class OverlapRegionsForm
#Region "FORM VARIABLES"
    '---------------------------
    'FORM VARIABLES
    '---------------------------
    Friend _sourceItem As Object
    ''' <summary>
    ''' OK assigns this only while the target combo is enabled, so after merging or dividing it
    ''' keeps its earlier value.
    ''' </summary>
    Friend _targetItem As Object
    ''' <summary>
    ''' OK reads this in every mode, not only when dividing.
    ''' </summary>
    Friend _divisionSize As Integer
    Friend _minOverlap As Integer
    Friend _maxOverlap As Integer
    Friend _mergeCount As Integer
    Friend _isDividing As Boolean
    Friend _isMerging As Boolean
    Friend _isFindingOverlap As Boolean
    Friend _isExcluding As Boolean
    Friend _isFindingRegions As Boolean
#End Region

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf OverlapRegionsForm_Load
        AddHandler Cancelclick.Click, AddressOf Cancelclick_Click
        AddHandler OKclick.Click, AddressOf OKclick_Click
        AddHandler rbtExcludeOverlappingRegions.CheckedChanged, AddressOf rbtExcludeOverlappingRegions_CheckedChanged
        AddHandler rbtFindOverlappingRegions.CheckedChanged, AddressOf rbtFindOverlappingRegions_CheckedChanged
        AddHandler rbtFindOverlap.CheckedChanged, AddressOf rbtFindOverlap_CheckedChanged
        AddHandler rbtMerge.CheckedChanged, AddressOf rbtMerge_CheckedChanged
        AddHandler txtDivisionSize.TextChanged, AddressOf txtDivisionSize_TextChanged
        AddHandler rbtDivide.CheckedChanged, AddressOf rbtDivide_CheckedChanged
        AddHandler btnShowHint.Click, AddressOf btnShowHint_Click
    End Sub

    Private Sub OverlapRegionsForm_Load(sender As Object, e As EventArgs)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.RsetView, cmbSource)
        ' Both combos come from the same view, so one MapIndex translation serves either combo's
        ' position.
        RandomHelpers.ListFrom(ApplicationHost.MainForm.RsetView, cmbTarget)
    End Sub

    Private Sub Cancelclick_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub OKclick_Click(sender As Object, e As EventArgs)
        ' Without a source, OK does nothing and the form stays open.
        If cmbSource.SelectedIndex < 0 Then Exit Sub
        _sourceItem = AppState.RegionSets(CInt(RandomHelpers.MapIndex(cmbSource.SelectedIndex)))
        If cmbTarget.Enabled Then _targetItem = AppState.RegionSets(CInt(RandomHelpers.MapIndex(cmbTarget.SelectedIndex)))
        ' The TextChanged handler keeps this text a whole number of at least 1, which CInt then
        ' parses.
        _divisionSize = CInt(txtDivisionSize.Text)
        _isFindingRegions = rbtFindOverlappingRegions.Checked
        _isExcluding = rbtExcludeOverlappingRegions.Checked
        _isFindingOverlap = rbtFindOverlap.Checked
        _isMerging = rbtMerge.Checked
        _isDividing = rbtDivide.Checked
        Me.Close()
    End Sub

    ''' <summary>
    ''' Merging and dividing work on the source set alone; only dividing takes a size.
    ''' </summary>
    Private Sub ShowMode()
        ' Example: with merging chosen, the target combo is disabled, so OK skips the target
        ' lookup.
        cmbTarget.Enabled = Not (rbtMerge.Checked Or rbtDivide.Checked)
        txtDivisionSize.Enabled = rbtDivide.Checked
    End Sub

    Private Sub rbtExcludeOverlappingRegions_CheckedChanged(sender As Object, e As EventArgs)
        If rbtExcludeOverlappingRegions.Checked Then ShowMode()
    End Sub

    Private Sub rbtFindOverlappingRegions_CheckedChanged(sender As Object, e As EventArgs)
        If rbtFindOverlappingRegions.Checked Then ShowMode()
    End Sub

    Private Sub rbtFindOverlap_CheckedChanged(sender As Object, e As EventArgs)
        If rbtFindOverlap.Checked Then ShowMode()
    End Sub

    Private Sub rbtMerge_CheckedChanged(sender As Object, e As EventArgs)
        If rbtMerge.Checked Then ShowMode()
    End Sub

    Private Sub rbtDivide_CheckedChanged(sender As Object, e As EventArgs)
        If rbtDivide.Checked Then ShowMode()
    End Sub

    ''' <summary>
    ''' The size is a whole number of at least 1; anything else falls back to 1.
    ''' </summary>
    Private Sub txtDivisionSize_TextChanged(sender As Object, e As EventArgs)
        Dim size As Integer
        ' TryParse leaves size at 0 when the text is not a whole number, and the check below then
        ' raises it to 1.
        Integer.TryParse(txtDivisionSize.Text, size)
        If size < 1 Then size = 1
        ' Writing the text back re-enters this handler, but that pass finds text that is already
        ' normalized and writes the same value, so "abc" or "-5" settles at "1" and "12" stays
        ' "12".
        txtDivisionSize.Text = CStr(size)
    End Sub

    Private Sub btnShowHint_Click(sender As Object, e As EventArgs)
        RandomHelpers.hint(1, True)
    End Sub
End Class
