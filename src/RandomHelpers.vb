Module RandomHelpers
    ReadOnly Property Generator As Random
        Get
            ' The Static local keeps one Random for every call, and it is created on first access.
            Static r As New Random
            Return r
        End Get
    End Property

    Function led() As String
        ' A new unique id on each call, safe on any thread.
        Return Guid.NewGuid().ToString()
    End Function
End Module
