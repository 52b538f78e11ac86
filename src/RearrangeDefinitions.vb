''' <summary>
''' Defines plain data holders whose only behavior is in their constructors, which size arrays and
''' set starting values. WorkerState2 keeps paths, texts and flags next to an array of
''' ParameterRecord rows, each carrying string items. NodeTable pairs a key array with ValueNode
''' entries. Array fields that a constructor does not size stay Nothing until they are assigned.
''' </summary>
Friend Class ParameterRecord

    Friend _index As Integer
    Friend _signature As String
    Public _title As String
    Friend _items() As String
    Friend _capacity As Long
    Friend _isSorted As Boolean, _isNew As Boolean, _isLocked As Boolean
    Public _prefix As String = ""
    Public _suffix As String = ""
    Friend _depth As Integer
    Friend _lineWidth As Integer = 80
    Friend _note As String

    ''' <summary>
    ''' ReDim with upper bound capacity gives capacity + 1 items, so capacity 10 yields indices 0 to
    ''' 10. The constructor overrides the field initializer, so _lineWidth ends at -1, not 80. With
    ''' isNew False, _isNew keeps its default False.
    ''' </summary>
    Friend Sub New(ByVal capacity As Long, Optional ByVal isNew As Boolean = True)
        _capacity = capacity
        ReDim _items(CInt(capacity))
        _lineWidth = -1
        _note = ""
        _signature = RandomHelpers.NewId()
        If isNew Then _isNew = True
    End Sub

End Class

Friend Class WorkerState2

    Friend _sortKeys() As Long, _sortOrders() As Long, _ranks() As Long
    Friend _totalCount As Long
    Friend _records() As ParameterRecord
    Friend _pageIndex As Integer, _pageCount As Integer, _rowIndex As Integer, _colIndex As Integer
    Friend _startRow As Integer, _endRow As Integer
    Friend _sourceText As String = ""
    Friend _targetText As String = ""
    Friend _replacementText As String = ""
    Friend _isBusy As Boolean, _isStarted As Boolean, _isCancelled As Boolean
    Friend _flags() As Boolean
    Friend _isComplete As Boolean, _hasError As Boolean
    Friend _errorText As String, _logText As String
    ''' <summary>
    ''' Starts as a one-element array holding only index 0, not as Nothing.
    ''' </summary>
    Friend _names(0) As String
    Friend _tempPath As String, _outputPath As String, _configPath As String, _reportPath As String
    Friend _lines() As String
    Friend _headerText As String, _footerText As String, _dateText As String, _versionText As String
    Friend _userText As String, _machineText As String, _sessionText As String, _statusMessage As String
    Friend _worker As System.Threading.Thread
    Friend _startedAt As Date

    ''' <summary>
    ''' What DescribeRset shows and stores; the set's name is _outputPath.
    ''' </summary>
    Friend rsetType As String, rsProteinName As String, rsTargetSpecies As String, rsCellName As String
    Friend rsCellDesc As String, rsTreatment As String, rsOriginator As String, rsDescription As String, rsNotes As String

    Friend Property rsetName As String
        Get
            Return _outputPath
        End Get
        Set(ByVal value As String)
            _outputPath = value
        End Set
    End Property

    ''' <summary>
    ''' Each instance gets its own RandomHelpers.NewId value in _tempPath; _isStarted becomes True
    ''' only when started is True.
    ''' </summary>
    Friend Sub New(ByVal started As Boolean)
        _tempPath = RandomHelpers.NewId()
        If started Then _isStarted = True
    End Sub

End Class

Friend Class ScoreState

    Friend _isEnabled As Boolean
    Friend _initialRank As Integer
    Friend _size As Integer
    Friend _scores() As Double
    Friend _stepCount As Integer = 1
    Friend _bestIndex As Integer = -1
    Friend _worstIndex As Integer = -1
    Friend _firstIndex As Integer = -1
    Friend _lastIndex As Integer = -1
    Friend _bestScore As Double = -1
    Friend _worstScore As Double = -1
    Friend _meanScore As Double = -1
    Friend _sumScore As Double = -1
    Friend _deviation As Double = -1
    Friend _isValid As Boolean
    Friend _leftIndex As Integer = -1
    Friend _rightIndex As Integer = -1

    ''' <summary>
    ''' Both ByRef parameters are only read. ReDim with size - 1 makes exactly size scores, so size
    ''' 4 gives indices 0 to 3, and CInt throws OverflowException if size is beyond the Integer
    ''' range.
    ''' </summary>
    Friend Sub New(ByRef initialRank As Integer, ByRef size As Long)
        _initialRank = initialRank
        ReDim _scores(size - 1)
        _size = CInt(size)
    End Sub

End Class

Friend Class NodeTable

    Friend _size As Long = 0
    Friend _keys() As Long
    Friend _nodes() As ValueNode
    Friend _offset As Long = 0

    ''' <summary>
    ''' _keys gets upper bound size + 1, which is size + 2 elements, so size 5 gives indices 0 to 6;
    ''' _nodes is not allocated here.
    ''' </summary>
    Friend Sub New(ByVal size As Long)
        _size = size
        ReDim _keys(CInt(size + 1))
    End Sub

End Class

Friend Class ValueNode

    Friend _weights() As Double
    Friend _count As Long

End Class

Friend Class CountBuffer

    Friend _total As Long, _buckets() As Long

    ''' <summary>
    ''' Only _total is set; _buckets stays Nothing until it is assigned.
    ''' </summary>
    Friend Sub New()
        _total = 0
    End Sub

End Class
