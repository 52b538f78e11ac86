Module AppState
    ''' <summary>
    ''' The program's data. Each array holds its count of items from index 0; the counts say how many.
    ''' </summary>
    Friend vspecs() As DatasetInfo
    Friend nrVseries As Integer
    Friend RegionSets() As WorkerState2
    Friend RegionSetCount As Integer
    Friend GeneSets As New List(Of WorkerState)
End Module
