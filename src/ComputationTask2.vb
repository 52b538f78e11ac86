''' <summary>
''' Holds the state of one computation: a WithEvents ProgressReporter2, DatasetInfo options, tick
''' and item counters, progress and rate values, a worker thread, a start time and a PlotSession
''' array with indices 0 and 1.
''' </summary>
Class ComputationTask2
    Friend WithEvents CTask As New ProgressReporter2
    Friend _options As DatasetInfo
    Friend _startTick As Long
    Friend _endTick As Long
    Friend _processed As Long
    Friend _total As Long
    Friend _lastTick As Long
    Friend _chunkSize As Long
    Friend _offset As Long
    Friend _progress As Double
    Friend _rate As Double
    Friend _worker As System.Threading.Thread
    Friend _startedAt As Date
    Friend _subtasks(1) As PlotSession
End Class
