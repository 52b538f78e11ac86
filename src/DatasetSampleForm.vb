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
End Class
