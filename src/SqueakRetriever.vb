''' <summary>
''' Rows is Nothing until assigned, and Index and IsComplete start at 0 and False.
''' </summary>
Friend Class SqueakRetriever
    Friend Rows()() As String
    Friend Index As Long
    Friend IsComplete As Boolean

    ''' <summary>
    ''' Reads the message server's rows; Index is how many there are.
    ''' </summary>
    Friend Sub Fetch()
        Rows = MessageServer.Rows
        Index = Rows.Length
        IsComplete = True
    End Sub
End Class
