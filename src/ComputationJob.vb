''' <summary>
''' Each job covers one window range, from _windowStart to _windowEnd, runs on the thread held in
''' _worker and reports through Task.
''' </summary>
Friend Class ComputationJob

    Friend Sub New()
        Task = New ComputationTask
        ' The start time is taken when the job is built, not when its worker thread starts.
        _startTime = Now()
    End Sub
    Friend WithEvents Task As ComputationTask
    Friend _owner As AnalysisForm
    Friend _dataset As DatasetInfo
    Friend _windowStart As Long
    Friend _windowEnd As Long
    Friend _elapsedCount As Long
    Friend _countTable(,) As Long
    Friend _pearsonValue As Double
    Friend _worker As System.Threading.Thread
    Friend _startTime As DateTime
    Friend _settings As PlotSession

    ''' <summary>
    ''' Keeps what its task found.
    ''' </summary>
    Private Sub Task_ResultReady(ByVal sID As Integer, ByVal status As String, ByVal progress As Integer, ByVal maxCount As Long, ByVal countArray(,) As Long, ByVal pearson As Double) Handles Task.ResultReady
        _countTable = countArray
        _pearsonValue = pearson
    End Sub

End Class

Friend Class ComputationTask

    Friend _owner As AnalysisForm
    Friend _currentStep As Integer
    Friend _totalSteps As Integer
    Friend _progressValue As Integer
    Friend Delegate Sub ProgressHandler(ByVal sID As Integer, ByVal status As String, ByVal progress As Integer)
    ''' <summary>
    ''' Unlike ProgressHandler, this also carries the count table, its maximum and the Pearson
    ''' value.
    ''' </summary>
    Friend Delegate Sub ResultHandler(ByVal sID As Integer, ByVal status As String, ByVal progress As Integer, ByVal maxCount As Long, ByVal countArray(,) As Long, ByVal pearson As Double)
    Friend Event ProgressChanged As ProgressHandler
    Friend Event ResultReady As ResultHandler

    Friend _totalCount As Long
    Friend _matchCount As Long
    Friend _lowerCount As Long
    Friend _upperCount As Long
    Friend _reducedCount As Long
    Friend _maxCount As Long
    Friend _countMatrix(,) As Long
    Friend _pairCount As Long
    Friend _jointCounts(,) As Long
    Friend _expectedCounts(,) As Long
    Friend _meanX As Double
    Friend _meanY As Double
    Friend _varianceX As Double
    Friend _varianceY As Double
    Friend _covariance As Double
    ''' <summary>
    ''' The joint table's largest side; larger values are counted in its last row and column.
    ''' </summary>
    Friend Const TableSide As Integer = 255

    ''' <summary>
    ''' Sums the coverage of the owner's reference dataset and of the job's dataset in windows of
    ''' the job's size, chromosome by chromosome of the same name; leaves out windows where both
    ''' stay below _lowerCount, caps values at _upperCount (counting the capped ones in
    ''' _reducedCount), counts the joint table of window values, up to TableSide, and the Pearson
    ''' correlation of them.
    ''' Touches no control; stops early when the owner is finished.
    ''' </summary>
    Friend Sub Run(ByVal job As ComputationJob, ByVal sID As Integer)
        Dim reference As ProgressReporter = _owner._dataset.Reads, other As ProgressReporter = job._dataset.Reads
        Dim pairs As New List(Of Long())
        Dim names() As String = reference.Chromosomes.Select(Function(c) c.Name).Intersect(other.Chromosomes.Select(Function(c) c.Name)).ToArray
        _totalSteps = names.Length
        For _currentStep = 0 To _totalSteps - 1
            If _owner._isFinished Then Exit Sub
            Dim name As String = names(_currentStep)
            Dim x() As Long = WindowSums(reference.Chromosomes.First(Function(c) c.Name = name), job._windowStart)
            Dim y() As Long = WindowSums(other.Chromosomes.First(Function(c) c.Name = name), job._windowStart)
            For w As Integer = 0 To Math.Min(x.Length, y.Length) - 1
                _totalCount += 1
                If x(w) < _lowerCount AndAlso y(w) < _lowerCount Then Continue For
                If x(w) > _upperCount OrElse y(w) > _upperCount Then _reducedCount += 1
                pairs.Add({Math.Min(x(w), _upperCount), Math.Min(y(w), _upperCount)})
            Next
            _progressValue = CInt(100 * (_currentStep + 1) / _totalSteps)
            RaiseEvent ProgressChanged(sID, "Chromosome " & _currentStep + 1 & " of " & _totalSteps, _progressValue)
        Next
        _pairCount = pairs.Count
        _matchCount = pairs.LongCount(Function(p) p(0) = p(1))
        _maxCount = Math.Min(TableSide, If(_pairCount = 0, 0, pairs.Max(Function(p) Math.Max(p(0), p(1)))))
        ReDim _jointCounts(CInt(_maxCount), CInt(_maxCount))
        For Each p As Long() In pairs
            _jointCounts(CInt(Math.Min(p(0), _maxCount)), CInt(Math.Min(p(1), _maxCount))) += 1
        Next
        _countMatrix = _jointCounts
        _meanX = If(_pairCount = 0, 0, pairs.Average(Function(p) p(0)))
        _meanY = If(_pairCount = 0, 0, pairs.Average(Function(p) p(1)))
        _varianceX = pairs.Sum(Function(p) (p(0) - _meanX) ^ 2)
        _varianceY = pairs.Sum(Function(p) (p(1) - _meanY) ^ 2)
        _covariance = pairs.Sum(Function(p) (p(0) - _meanX) * (p(1) - _meanY))
        RaiseEvent ResultReady(sID, "Done", 100, _maxCount, _jointCounts, _covariance / Math.Sqrt(_varianceX * _varianceY))
    End Sub

    ''' <summary>
    ''' The coverage of a chromosome summed in windows of size base pairs, rounded.
    ''' </summary>
    Private Shared Function WindowSums(ByVal chromosome As ChromosomeStats, ByVal size As Long) As Long()
        Dim sums(CInt((chromosome.[End] - 1) \ size)) As Double
        For b As Integer = 0 To chromosome.Coverage.Length - 1
            sums(CInt(Math.Min(sums.Length - 1, b * CLng(chromosome.Bin) \ size))) += chromosome.Coverage(b)
        Next
        Return sums.Select(Function(s) CLng(Math.Round(s))).ToArray
    End Function
End Class
