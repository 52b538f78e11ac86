Partial Friend Class FileTransformWorker
    Private Function CheckForBamFormatting(ByVal FileName As String) As String
        Return FileName
    End Function

    Private Function CheckForID(ByVal FileName As String) As String
        Return FileName
    End Function
End Class
