' Declares DesignerBaseForm, whose constructor runs InitializeComponent, and ComputationState.
' ComputationState holds running and cancel flags, item and tick counters, start and end count
' arrays, DatasetInfo options, a WithEvents Timer and a ComputationTask2 array.
Partial Class DesignerBaseForm

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

Partial Class ComputationState

    Friend _running As Boolean
    Friend _cancelRequested As Boolean
    Friend _totalItems As Long
    Friend _startCounts() As Long
    Friend _endCounts() As Long
    Friend _processedItems As Long
    Friend _elapsedTicks As Long
    Friend _lastTicks As Long
    Friend _checkpoint As Long
    Friend _options As DatasetInfo
    Friend WithEvents ComputationMonitor As New Timer
    Friend _tasks() As ComputationTask2

End Class
