' Stand-in for the program's store of hidden strings, which is not in the sources:
' every id answers the placeholder "#" & id (never empty), nothing is decoded.
Module ResourceLoader
    Function GetString(ByVal id As Integer) As String
        Return "#" & id
    End Function

    Function qy(ByVal id As Integer) As String
        Return "#" & id
    End Function
End Module
