''' <summary>
''' Collects options for transforming a read dataset (shrinking it to a sample size, pooling with
''' other datasets, changing read and DNA length, or shifting) and hands them back through its
''' Friend fields. Loading fills both the target combo and the pooling list from the main form's
''' dataset view; choosing a target loads that dataset's read count and longest read into the text
''' boxes. The radio buttons route through ShowInputs so only the chosen transformation's inputs are
''' editable. OK copies the inputs into the fields and sets _isValidated before closing, so the
''' caller reads the fields after the form closes and checks that flag first.
''' </summary>
Friend Class DatasetSampleForm
#Region "FORM VARIABLES"
    '---------------------------
    'FORM VARIABLES
    '---------------------------
    Friend _isSampling As Boolean
    ''' <summary>
    ''' Only OK sets this to True, so a Cancel or a window close leaves it False on a new form.
    ''' </summary>
    Friend _isValidated As Boolean
    ''' <summary>
    ''' Has one entry per pooling-list item, True only for items that were selected while pooling
    ''' was the chosen mode.
    ''' </summary>
    Friend _readUsed() As Boolean
    Friend _isUnique As Boolean
    ''' <summary>
    ''' Read count of the current target, refreshed on each selection; it is also the upper bound
    ''' and the fallback for the size box.
    ''' </summary>
    Friend _originalSize As Long
    ''' <summary>
    ''' OK assigns this only when shrinking is not chosen, copying _originalSize; when shrinking,
    ''' the size goes to _shrinkSize instead.
    ''' </summary>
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
        AddHandler Me.Load, AddressOf DatasetSampleForm_Load
        AddHandler Cancelclick.Click, AddressOf Cancelclick_Click
        AddHandler OKclick.Click, AddressOf OKclick_Click
        AddHandler cmbTarget.SelectedIndexChanged, AddressOf cmbTarget_SelectedIndexChanged
        AddHandler txtDatasetSize.Leave, AddressOf txtDatasetSize_Leave
        AddHandler rbtPool.CheckedChanged, AddressOf rbtPool_CheckedChanged
        AddHandler rbtShrink.CheckedChanged, AddressOf rbtShrink_CheckedChanged
        AddHandler rbtChangeLen.CheckedChanged, AddressOf rbtChangeLen_CheckedChanged
        AddHandler rbtShift.CheckedChanged, AddressOf rbtShift_CheckedChanged
        AddHandler btnShowHint.Click, AddressOf btnShowHint_Click
    End Sub

    Private Sub DatasetSampleForm_Load(sender As Object, e As EventArgs)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.DsetView, cmbTarget)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.DsetView, dsetListbox)
        ' Clears the list's selection so no dataset starts out marked for pooling.
        dsetListbox.ClearSelected()
    End Sub

    Private Sub Cancelclick_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub OKclick_Click(sender As Object, e As EventArgs)
        ' Without a target, OK does nothing and the form stays open with _isValidated unchanged.
        If cmbTarget.SelectedIndex < 0 Then Exit Sub
        If rbtShrink.Checked Then _shrinkSize = CLng(txtDatasetSize.Text) Else _datasetSize = _originalSize
        _isSampling = rbtShrink.Checked
        _readLength = RandomHelpers.ReadNumber(txtReadLen, 0)
        ' The DNA-length box feeds _changedLength when changing length is chosen and _dnaLength
        ' otherwise, never both.
        If rbtChangeLen.Checked Then _changedLength = RandomHelpers.ReadNumber(txtDNAlen, 0) Else _dnaLength = RandomHelpers.ReadNumber(txtDNAlen, 0)
        _shiftWindow = RandomHelpers.ReadNumber(txtWShift, 0)
        _shiftCount = RandomHelpers.ReadNumber(txtCShift, 0)
        ' Example: three datasets listed, pooling chosen and only the second selected gives
        ' {False, True, False} and a pool size of 1; in any other mode every entry is False and
        ' the pool size is 0.
        _readUsed = Enumerable.Range(0, dsetListbox.Items.Count).Select(Function(i) rbtPool.Checked AndAlso dsetListbox.GetSelected(i)).ToArray
        _poolSize = _readUsed.Count(Function(used) used)
        _isUnique = chkUnique.Checked
        _isValidated = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' The chosen dataset's name and read count, and its longest read.
    ''' </summary>
    Private Sub cmbTarget_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim dataset As DatasetInfo = AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(cmbTarget.SelectedIndex)))
        _selectedDataset = dataset.Name
        _originalSize = dataset.Reads.ReadsTotal
        ' Every new target resets the size box to the full read count, discarding any size typed
        ' earlier.
        txtDatasetSize.Text = CStr(_originalSize)
        ' DefaultIfEmpty makes Max return 0 for a dataset with no read lengths instead of
        ' throwing.
        txtReadLen.Text = CStr(dataset.Reads.Chromosomes.SelectMany(Function(c) c.ReadLengths).DefaultIfEmpty().Max)
    End Sub

    ''' <summary>
    ''' A size from 1 to the dataset's read count; anything else falls back to the read count.
    ''' </summary>
    Private Sub txtDatasetSize_Leave(sender As Object, e As EventArgs)
        Dim size As Long = RandomHelpers.ReadNumber(txtDatasetSize, _originalSize)
        ' Example: with 1000 reads, typing 0 or 1500 puts 1000 back in the box, while 250 is kept.
        If size < 1 OrElse size > _originalSize Then txtDatasetSize.Text = CStr(_originalSize)
    End Sub

    ''' <summary>
    ''' Each transformation enables its own inputs.
    ''' </summary>
    Private Sub ShowInputs()
        txtDatasetSize.Enabled = rbtShrink.Checked
        txtReadLen.Enabled = rbtChangeLen.Checked
        txtDNAlen.Enabled = rbtChangeLen.Checked
        txtWShift.Enabled = rbtShift.Checked
        txtCShift.Enabled = rbtShift.Checked
        dsetListbox.Enabled = rbtPool.Checked
    End Sub

    Private Sub rbtPool_CheckedChanged(sender As Object, e As EventArgs)
        ' Each radio change also fires for the button being unchecked; acting only on the checked
        ' one runs ShowInputs once per switch.
        If rbtPool.Checked Then ShowInputs()
    End Sub

    Private Sub rbtShrink_CheckedChanged(sender As Object, e As EventArgs)
        If rbtShrink.Checked Then ShowInputs()
    End Sub

    Private Sub rbtChangeLen_CheckedChanged(sender As Object, e As EventArgs)
        If rbtChangeLen.Checked Then ShowInputs()
    End Sub

    Private Sub rbtShift_CheckedChanged(sender As Object, e As EventArgs)
        If rbtShift.Checked Then ShowInputs()
    End Sub

    Private Sub btnShowHint_Click(sender As Object, e As EventArgs)
        RandomHelpers.hint(6, True)
    End Sub
End Class
