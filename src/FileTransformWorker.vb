Partial Friend Class FileTransformWorker
    ''' <summary>
    ''' Returns FileName when its first BGZF block holds the BAM magic, else "".
    ''' </summary>
    Private Function CheckForBamFormatting(ByVal FileName As String) As String
        Try
            Using input As New FileStream(FileName, FileMode.Open, FileAccess.Read)
                Dim block() As Byte = ProgressReporter.ReadBlock(input, New EaSeq.BGZFBlockDecompression)
                If block IsNot Nothing AndAlso block.Length >= 4 AndAlso System.Text.Encoding.ASCII.GetString(block, 0, 4) = "BAM" & ChrW(1) Then Return FileName
            End Using
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' The file's ID: its name without folder and extension.
    ''' </summary>
    Private Function CheckForID(ByVal FileName As String) As String
        Return Path.GetFileNameWithoutExtension(FileName)
    End Function
End Class
