Module AppState
    ''' <summary>
    ''' The most datasets and region sets the program holds.
    ''' </summary>
    Friend Const maxDatasets As Integer = 1000
    Friend Const maxRegionSets As Integer = 1000
    ''' <summary>
    ''' The program's data. The dataset, sample and replicate counts leave out what is hidden or
    ''' removed; RandomHelpers.SeriesIdAt and its kin give the index of a shown item.
    ''' </summary>
    Friend vspecs() As DatasetInfo
    Friend nrVseries As Integer
    Friend vsamps() As SequenceInput
    Friend nrVsamples As Integer
    Friend vreps() As WeightedSequence
    Friend nrVreplicates As Integer
    Friend RegionSets() As WorkerState2
    Friend RegionSetCount As Integer
    Friend GeneSets As New List(Of WorkerState)
    ''' <summary>
    ''' The open projector window, Nothing when none is open.
    ''' </summary>
    Friend frmOutput As EaSeq.SecondaryOutput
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
        dataset.Index = If(vspecs Is Nothing, 0, vspecs.Length)
        ReDim Preserve vspecs(dataset.Index)
        vspecs(dataset.Index) = dataset
        nrVseries += 1
    End Sub
End Module
