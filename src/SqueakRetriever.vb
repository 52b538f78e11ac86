''' <summary>
''' Rows is Nothing until assigned, and Index and IsComplete start at 0 and False.
''' </summary>
Friend Class SqueakRetriever
    Friend Rows()() As String
    Friend Index As Long
    Friend IsComplete As Boolean
End Class
