''' <summary>
''' In this plain record, LastModified is DateTime.MinValue until set.
''' </summary>
Friend Class DatasetInfo
    Friend Index As Integer
    Friend Name As String
    Friend Url As String
    Friend IsSelected As Boolean
    Friend IsDownloaded As Boolean
    Friend IsInstalled As Boolean
    Friend IsHidden As Boolean
    Friend LastModified As DateTime
    Friend IsValid As Boolean
    Friend Reads As ProgressReporter
    ''' <summary>
    ''' The key samples and replicates keep for this dataset.
    ''' </summary>
    Friend itemID As String = RandomHelpers.NewId()
End Class
