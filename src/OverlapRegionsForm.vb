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
End Class
