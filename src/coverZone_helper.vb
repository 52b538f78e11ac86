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
End Class
