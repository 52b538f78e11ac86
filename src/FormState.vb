''' <summary>
''' Holds loaded and modified flags alongside a reference to a DownloadProgressForm.
''' </summary>
Friend Class FormState
    Friend IsLoaded As Boolean
    Friend IsModified As Boolean
    Friend Form As DownloadProgressForm
End Class
