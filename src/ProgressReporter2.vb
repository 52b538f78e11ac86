''' <summary>
''' Keeps counts of completed, failed, skipped and total items, along with a report interval and
''' percent, speed and eta values, and declares two events. StatusChanged carries a status string
''' and an integer progress. DetailedProgress adds overlapping-region and region counts, an overlap
''' percentage, two sizes and an overlap fraction.
''' </summary>
Class ProgressReporter2

    Friend _completed As Integer
    Friend _failed As Integer
    Friend _skipped As Integer
    Friend _totalCount As Integer
    Friend _reportInterval As Integer
    Friend _percent As Double
    Friend _speed As Double
    Friend _eta As Double

    Friend Event StatusChanged As ProgressHandler
    Friend Event DetailedProgress As DetailedProgressHandler

    Friend Delegate Sub ProgressHandler(ByVal status As String, ByVal progress As Integer)
    Friend Delegate Sub DetailedProgressHandler(ByVal status As String, ByVal progress As Integer, ByVal nOverlappingRegions As Long, ByVal nRegions As Long, ByVal overlapPercentage As Double, ByVal tSize As Long, ByVal sSize As Long, ByVal OverlapFraction As Double)

End Class
