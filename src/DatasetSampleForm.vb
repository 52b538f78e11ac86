''' <summary>
''' Dialog for sampling or reshaping a dataset. Its settings live in Friend fields, so other code in
''' the assembly reads them directly.
''' </summary>
Friend Class DatasetSampleForm
#Region "FORM VARIABLES"
    '---------------------------
    'FORM VARIABLES
    '---------------------------
    Friend _isSampling As Boolean
    Friend _isValidated As Boolean
    Friend _readUsed() As Boolean
    Friend _isUnique As Boolean
    Friend _originalSize As Long
    Friend _datasetSize As Long
    Friend _readLength As Long
    Friend _dnaLength As Long
    Friend _shiftWindow As Long
    Friend _shiftCount As Long
    Friend _changedLength As Long
    Friend _poolSize As Long
    Friend _shrinkSize As Long
    Friend _selectedDataset As String = ""
    Friend _worker As System.Threading.Thread
#End Region

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent. By then the WithEvents controls
        ' exist, and values the designer sets raise none of these handlers.
        AddHandler Me.Load, AddressOf DatasetSampleForm_Load
        AddHandler Cancelclick.Click, AddressOf Cancelclick_Click
        AddHandler OKclick.Click, AddressOf OKclick_Click
        AddHandler _cmbTarget2.SelectedIndexChanged, AddressOf cmbTarget_SelectedIndexChanged
        ' The size box is handled on Leave, so it runs once when focus moves away, not on each
        ' keystroke.
        AddHandler _txtDatasetSize2.Leave, AddressOf txtDatasetSize_Leave
        AddHandler _rbtPool2.CheckedChanged, AddressOf rbtPool_CheckedChanged
        AddHandler _rbtShrink2.CheckedChanged, AddressOf rbtShrink_CheckedChanged
        AddHandler _rbtChangeLen2.CheckedChanged, AddressOf rbtChangeLen_CheckedChanged
        AddHandler _rbtShift2.CheckedChanged, AddressOf rbtShift_CheckedChanged
        AddHandler _btnShowHint2.Click, AddressOf btnShowHint_Click
    End Sub

    Private Sub DatasetSampleForm_Load(sender As Object, e As EventArgs)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.DsetView, _cmbTarget2)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.DsetView, _dsetListbox2)
        _dsetListbox2.ClearSelected()
    End Sub

    Private Sub Cancelclick_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub OKclick_Click(sender As Object, e As EventArgs)
        If _cmbTarget2.SelectedIndex < 0 Then Exit Sub
        If _rbtShrink2.Checked Then _shrinkSize = CLng(_txtDatasetSize2.Text) Else _datasetSize = _originalSize
        _isSampling = _rbtShrink2.Checked
        _readLength = RandomHelpers.ReadNumber(_txtReadLen2, 0)
        If _rbtChangeLen2.Checked Then _changedLength = RandomHelpers.ReadNumber(_txtDNAlen2, 0) Else _dnaLength = RandomHelpers.ReadNumber(_txtDNAlen2, 0)
        _shiftWindow = RandomHelpers.ReadNumber(_txtWShift2, 0)
        _shiftCount = RandomHelpers.ReadNumber(_txtCShift2, 0)
        _readUsed = Enumerable.Range(0, _dsetListbox2.Items.Count).Select(Function(i) _rbtPool2.Checked AndAlso _dsetListbox2.GetSelected(i)).ToArray
        _poolSize = _readUsed.Count(Function(used) used)
        _isUnique = _chkUnique2.Checked
        _isValidated = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' The chosen dataset's name and read count, and its longest read.
    ''' </summary>
    Private Sub cmbTarget_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim dataset As DatasetInfo = AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(_cmbTarget2.SelectedIndex)))
        _selectedDataset = dataset.Name
        _originalSize = dataset.Reads.ReadsTotal
        _txtDatasetSize2.Text = CStr(_originalSize)
        _txtReadLen2.Text = CStr(dataset.Reads.Chromosomes.SelectMany(Function(c) c.ReadLengths).DefaultIfEmpty().Max)
    End Sub

    ''' <summary>
    ''' A size from 1 to the dataset's read count; anything else falls back to the read count.
    ''' </summary>
    Private Sub txtDatasetSize_Leave(sender As Object, e As EventArgs)
        Dim size As Long = RandomHelpers.ReadNumber(_txtDatasetSize2, _originalSize)
        If size < 1 OrElse size > _originalSize Then _txtDatasetSize2.Text = CStr(_originalSize)
    End Sub

    ''' <summary>
    ''' Each transformation enables its own inputs.
    ''' </summary>
    Private Sub ShowInputs()
        _txtDatasetSize2.Enabled = _rbtShrink2.Checked
        _txtReadLen2.Enabled = _rbtChangeLen2.Checked
        _txtDNAlen2.Enabled = _rbtChangeLen2.Checked
        _txtWShift2.Enabled = _rbtShift2.Checked
        _txtCShift2.Enabled = _rbtShift2.Checked
        _dsetListbox2.Enabled = _rbtPool2.Checked
    End Sub

    Private Sub rbtPool_CheckedChanged(sender As Object, e As EventArgs)
        If _rbtPool2.Checked Then ShowInputs()
    End Sub

    Private Sub rbtShrink_CheckedChanged(sender As Object, e As EventArgs)
        If _rbtShrink2.Checked Then ShowInputs()
    End Sub

    Private Sub rbtChangeLen_CheckedChanged(sender As Object, e As EventArgs)
        If _rbtChangeLen2.Checked Then ShowInputs()
    End Sub

    Private Sub rbtShift_CheckedChanged(sender As Object, e As EventArgs)
        If _rbtShift2.Checked Then ShowInputs()
    End Sub

    Private Sub btnShowHint_Click(sender As Object, e As EventArgs)
        RandomHelpers.hint(6, True)
    End Sub
End Class
