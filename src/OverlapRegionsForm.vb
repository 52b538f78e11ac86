''' <summary>
''' Dialog choosing one operation on two region sets. The choice and its parameters are kept in
''' Friend fields.
''' </summary>
Friend Class OverlapRegionsForm
#Region "FORM VARIABLES"
    '---------------------------
    'FORM VARIABLES
    '---------------------------
    Friend _sourceItem As Object
    Friend _targetItem As Object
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
        ' Attached after InitializeComponent, so values the designer sets fire none of these
        ' handlers.
        AddHandler Me.Load, AddressOf OverlapRegionsForm_Load
        AddHandler Cancelclick.Click, AddressOf Cancelclick_Click
        AddHandler OKclick.Click, AddressOf OKclick_Click
        ' When these radio buttons share a container, each switch raises CheckedChanged on both
        ' the cleared and the newly checked button.
        AddHandler _rbtExcludeOverlappingRegions2.CheckedChanged, AddressOf rbtExcludeOverlappingRegions_CheckedChanged
        AddHandler _rbtFindOverlappingRegions2.CheckedChanged, AddressOf rbtFindOverlappingRegions_CheckedChanged
        AddHandler _rbtFindOverlap2.CheckedChanged, AddressOf rbtFindOverlap_CheckedChanged
        AddHandler _rbtMerge2.CheckedChanged, AddressOf rbtMerge_CheckedChanged
        ' TextChanged runs on every keystroke, so the handler sees partial input such as an empty
        ' box.
        AddHandler _txtDivisionSize2.TextChanged, AddressOf txtDivisionSize_TextChanged
        AddHandler _rbtDivide2.CheckedChanged, AddressOf rbtDivide_CheckedChanged
        AddHandler _btnShowHint2.Click, AddressOf btnShowHint_Click
    End Sub

    Private Sub OverlapRegionsForm_Load(sender As Object, e As EventArgs)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.RsetView, _cmbSource2)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.RsetView, _cmbTarget2)
    End Sub

    Private Sub Cancelclick_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub OKclick_Click(sender As Object, e As EventArgs)
        If _cmbSource2.SelectedIndex < 0 Then Exit Sub
        _sourceItem = AppState.RegionSets(CInt(RandomHelpers.MapIndex(_cmbSource2.SelectedIndex)))
        If _cmbTarget2.Enabled Then _targetItem = AppState.RegionSets(CInt(RandomHelpers.MapIndex(_cmbTarget2.SelectedIndex)))
        _divisionSize = CInt(_txtDivisionSize2.Text)
        _isFindingRegions = _rbtFindOverlappingRegions2.Checked
        _isExcluding = _rbtExcludeOverlappingRegions2.Checked
        _isFindingOverlap = _rbtFindOverlap2.Checked
        _isMerging = _rbtMerge2.Checked
        _isDividing = _rbtDivide2.Checked
        Me.Close()
    End Sub

    ''' <summary>
    ''' Merging and dividing work on the source set alone; only dividing takes a size.
    ''' </summary>
    Private Sub ShowMode()
        _cmbTarget2.Enabled = Not (_rbtMerge2.Checked Or _rbtDivide2.Checked)
        _txtDivisionSize2.Enabled = _rbtDivide2.Checked
    End Sub

    Private Sub rbtExcludeOverlappingRegions_CheckedChanged(sender As Object, e As EventArgs)
        If _rbtExcludeOverlappingRegions2.Checked Then ShowMode()
    End Sub

    Private Sub rbtFindOverlappingRegions_CheckedChanged(sender As Object, e As EventArgs)
        If _rbtFindOverlappingRegions2.Checked Then ShowMode()
    End Sub

    Private Sub rbtFindOverlap_CheckedChanged(sender As Object, e As EventArgs)
        If _rbtFindOverlap2.Checked Then ShowMode()
    End Sub

    Private Sub rbtMerge_CheckedChanged(sender As Object, e As EventArgs)
        If _rbtMerge2.Checked Then ShowMode()
    End Sub

    Private Sub rbtDivide_CheckedChanged(sender As Object, e As EventArgs)
        If _rbtDivide2.Checked Then ShowMode()
    End Sub

    ''' <summary>
    ''' The size is a whole number of at least 1; anything else falls back to 1.
    ''' </summary>
    Private Sub txtDivisionSize_TextChanged(sender As Object, e As EventArgs)
        Dim size As Integer
        Integer.TryParse(_txtDivisionSize2.Text, size)
        If size < 1 Then size = 1
        _txtDivisionSize2.Text = CStr(size)
    End Sub

    Private Sub btnShowHint_Click(sender As Object, e As EventArgs)
        RandomHelpers.hint(1, True)
    End Sub
End Class
