Partial Friend Class AnalysisForm

    Friend _windowSizeEnabled As Boolean
    Friend _thresholdEnabled As Boolean
    Friend _selectedFlags As Boolean()
    Friend _reduceEnabled As Boolean
    Friend _selectAllPages As Boolean
    Friend _minWindowSize As Integer
    Friend _maxWindowSize As Integer
    Friend _stepSize As Integer
    Friend _pageSizes() As Integer
    Friend _currentIndex As Integer
    Friend _totalCount As Integer
    Friend _isFinished As Boolean
    Friend _completedCount As Integer = 0
    Friend _runningCount As Integer = 0
    ''' <summary>
    ''' Field initializers run in declaration order, so this must stay above the two arrays sized
    ''' from it. Otherwise they are sized from a zero count and come out empty.
    ''' </summary>
    Friend _pageTotal As Integer = CInt(AppState.maxDatasets)
    Friend _pageNames(_pageTotal - 1) As String
    Friend _passCount As Integer
    Friend _failCount As Integer
    Friend _threadLimit As Integer
    Friend _workerThreads As New List(Of System.Threading.Thread)
    Friend _dataset As DatasetInfo
    Friend _datasetNames(_pageTotal - 1) As String
    Friend _jobs() As ComputationJob
    Friend WithEvents _computationMonitor As New System.Windows.Forms.Timer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Handlers are attached only after InitializeComponent, because the controls it creates do
        ' not exist before it runs.
        AddHandler Cancelclick.Click, AddressOf Cancelclick_Click
        AddHandler OKclick.Click, AddressOf OKclick_Click
        AddHandler _chkSelect.CheckedChanged, AddressOf chkSelect_CheckedChanged
        AddHandler _btnShowHint.Click, AddressOf btnShowHint_Click
        AddHandler _computationMonitor.Tick, AddressOf computationMonitor_Tick
    End Sub
End Class
