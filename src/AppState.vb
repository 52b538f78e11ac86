Module AppState
    ''' <summary>
    ''' The program's data. Each array holds its count of items from index 0; the counts say how many.
    ''' </summary>
    Friend vspecs() As DatasetInfo
    Friend nrVseries As Integer
    Friend RegionSets() As WorkerState2
    Friend RegionSetCount As Integer
    Friend GeneSets As New List(Of WorkerState)
    ''' <summary>
    ''' The descriptions DescribeRset last stored, offered for the next region set.
    ''' </summary>
    Friend proteinName As String, originator As String, referenceGenome As String, cellType As String, tissueName As String, treatment As String
    Friend description_saved As Boolean

    ''' <summary>
    ''' DescribeRset's name for RegionSets.
    ''' </summary>
    ReadOnly Property allRegionSets As WorkerState2()
        Get
            Return RegionSets
        End Get
    End Property

    Friend Sub AddDataset(ByVal dataset As DatasetInfo)
        ReDim Preserve vspecs(nrVseries)
        dataset.Index = nrVseries
        vspecs(nrVseries) = dataset
        nrVseries += 1
    End Sub
End Module
