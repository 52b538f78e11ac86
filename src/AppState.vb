Module AppState
    ''' <summary>
    ''' The program's data. Each array holds its count of items from index 0; the counts say how many.
    ''' </summary>
    Friend vspecs() As DatasetInfo
    Friend nrVseries As Integer
    Friend RegionSets() As WorkerState2
    Friend RegionSetCount As Integer
    Friend GeneSets As New List(Of WorkerState)

    Friend Sub AddDataset(ByVal dataset As DatasetInfo)
        ReDim Preserve vspecs(nrVseries)
        dataset.Index = nrVseries
        vspecs(nrVseries) = dataset
        nrVseries += 1
    End Sub
End Module
