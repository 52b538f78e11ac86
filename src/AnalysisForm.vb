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
    Friend _pageTotal As Integer = AppState.maxDatasets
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
        AddHandler chkSelect.CheckedChanged, AddressOf chkSelect_CheckedChanged
        AddHandler btnShowHint.Click, AddressOf btnShowHint_Click
        AddHandler _computationMonitor.Tick, AddressOf computationMonitor_Tick
    End Sub

    ''' <summary>
    ''' Fills the dataset combo and list from the main form's dataset view, then copies each list
    ''' entry's text into _datasetNames by position. _threadLimit caps concurrent worker threads at
    ''' the processor count.
    ''' </summary>
    Private Sub AnalysisForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RandomHelpers.ListFrom(ApplicationHost.MainForm.DsetView, cmbDset)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.DsetView, dsetListbox)
        For i As Integer = 0 To dsetListbox.Items.Count - 1
            _datasetNames(i) = CStr(dsetListbox.Items(i))
        Next
        _threadLimit = Environment.ProcessorCount
    End Sub

    Private Sub Cancelclick_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' However the form closes, the jobs still running stop: they see _isFinished.
    ''' </summary>
    Private Sub AnalysisForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        _isFinished = True
        _computationMonitor.Stop()
        ' Joins every thread started since the form opened, including long-finished ones (their
        ' Join returns at once), so closing blocks the UI until running jobs notice _isFinished
        ' and end.
        For Each worker As System.Threading.Thread In _workerThreads
            worker.Join()
        Next
    End Sub

    ''' <summary>
    ''' One job for each dataset compared and each window size: from, to and step, or one size.
    ''' </summary>
    Private Sub OKclick_Click(sender As Object, e As EventArgs)
        ' A click is ignored without a reference dataset, or while any job from an earlier run is
        ' still running.
        If cmbDset.SelectedIndex < 0 OrElse _runningCount > 0 Then Exit Sub
        ' Tokens split on space, comma, semicolon, dash or colon, and each is read with Val and
        ' raised to at least 1, so "500-2000:500" gives {500, 2000, 500} and a non-numeric token
        ' gives 1.
        Dim sizes() As Integer = txtWindowSize.Text.Split({" "c, ","c, ";"c, "-"c, ":"c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(t) CInt(Math.Max(1, Val(t)))).ToArray
        If sizes.Length = 0 Then sizes = {1000}
        _minWindowSize = sizes(0)
        ' Taking the larger of the first two means a reversed range such as "2000-500" gives min
        ' 2000 and max 2000, so only size 2000 runs.
        _maxWindowSize = If(sizes.Length > 1, Math.Max(sizes(0), sizes(1)), sizes(0))
        ' Without a third number the step spans the whole range, so "500 2000" gives sizes 500 and
        ' 2000, and a single number gives step 1 and one size.
        _stepSize = If(sizes.Length > 2, sizes(2), Math.Max(1, _maxWindowSize - _minWindowSize))
        ' Count is (max - min) \ step + 1: "500-2000:500" gives 4 sizes (500, 1000, 1500, 2000);
        ' with step 400 it gives 500, 900, 1300, 1700, stopping short of max.
        _pageSizes = Enumerable.Range(0, (_maxWindowSize - _minWindowSize) \ _stepSize + 1).Select(Function(i) _minWindowSize + i * _stepSize).ToArray
        _windowSizeEnabled = _pageSizes.Length > 1
        _thresholdEnabled = chkUseThreshold.Checked
        _reduceEnabled = chkReduceToUpperLimit.Checked
        _dataset = AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(cmbDset.SelectedIndex)))
        ' Selection is snapshotted here, so list changes during the run don't affect the jobs
        ' already built.
        _selectedFlags = Enumerable.Range(0, dsetListbox.Items.Count).Select(Function(i) dsetListbox.GetSelected(i)).ToArray
        Dim jobs As New List(Of ComputationJob)
        ' Jobs are ordered dataset by dataset, each with every window size in turn; a job's start
        ' and end are the same size.
        For i As Integer = 0 To _selectedFlags.Length - 1
            If Not _selectedFlags(i) Then Continue For
            For Each size As Integer In _pageSizes
                Dim job As New ComputationJob With {._owner = Me, ._dataset = AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(i))), ._windowStart = size, ._windowEnd = size}
                job.Task._owner = Me
                ' An unchecked option or empty text box gives 0 for the lower count, while an
                ' unchecked upper limit uses Long.MaxValue so nothing is cut.
                job.Task._lowerCount = If(_thresholdEnabled, CLng(Val(txtThresholdValue.Text)), 0)
                job.Task._upperCount = If(_reduceEnabled, CLng(Val(txtUpperlimit.Text)), Long.MaxValue)
                jobs.Add(job)
            Next
        Next
        _jobs = jobs.ToArray
        _totalCount = _jobs.Length
        _currentIndex = 0
        _completedCount = 0
        _passCount = 0
        _failCount = 0
        ' With no jobs the run is finished at once; the timer still starts, and its first tick
        ' sees 0 of 0 done and stops.
        _isFinished = _totalCount = 0
        Label3.Text = ""
        ' The UI thread polls the workers every 50 ms instead of the threads reporting back.
        _computationMonitor.Interval = 50
        _computationMonitor.Start()
    End Sub

    Private Sub chkSelect_CheckedChanged(sender As Object, e As EventArgs)
        _selectAllPages = chkSelect.Checked
        For i As Integer = 0 To dsetListbox.Items.Count - 1
            dsetListbox.SetSelected(i, chkSelect.Checked)
        Next
    End Sub

    Private Sub btnShowHint_Click(sender As Object, e As EventArgs)
        RandomHelpers.hint(7, True)
    End Sub

    ''' <summary>
    ''' Starts jobs while fewer than _threadLimit run, and shows each result once its thread ends.
    ''' </summary>
    Private Sub computationMonitor_Tick(sender As Object, e As EventArgs)
        ' Only jobs below _currentIndex have been started, and clearing _worker makes each
        ' finished job counted and printed exactly once.
        For i As Integer = 0 To _currentIndex - 1
            Dim job As ComputationJob = _jobs(i)
            If job._worker IsNot Nothing AndAlso Not job._worker.IsAlive Then
                job._worker = Nothing
                _runningCount -= 1
                _completedCount += 1
                ' A NaN Pearson value counts as a job "without a value" in the status line.
                If Double.IsNaN(job._pearsonValue) Then _failCount += 1 Else _passCount += 1
                Label3.Text &= job._dataset.Name & ", " & job._windowStart & " bp: " & job._pearsonValue.ToString("0.000") & vbLf
            End If
        Next
        Do While _runningCount < _threadLimit AndAlso _currentIndex < _totalCount
            Dim job As ComputationJob = _jobs(_currentIndex)
            ' id holds this job's index, so the thread does not read _currentIndex, which is
            ' incremented right after.
            Dim id As Integer = _currentIndex
            job._worker = New System.Threading.Thread(Sub() job.Task.Run(job, id))
            ' Kept so FormClosing can join it; the list is never cleared between runs.
            _workerThreads.Add(job._worker)
            job._worker.Start()
            _runningCount += 1
            _currentIndex += 1
        Loop
        Label2.Text = _completedCount & " of " & _totalCount & " done, " & _runningCount & " running, " & _failCount & " without a value"
        If _completedCount = _totalCount Then
            _isFinished = True
            _computationMonitor.Stop()
        End If
    End Sub
End Class
