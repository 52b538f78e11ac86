''' <summary>
''' Pairs an id with resource text; alternate picks the second of two resource strings.
''' </summary>
Friend Class StatusMessage
    Friend Id As Long
    Friend Text As String = ResourceLoader.GetString(415610)
    Friend Sub New(ByVal messageId As Long, ByVal alternate As Boolean)
        If alternate Then Text = ResourceLoader.GetString(415627)
        Id = messageId
    End Sub
End Class
