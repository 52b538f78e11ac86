''' <summary>
''' An empty class with no fields, methods or state.
''' </summary>
Class IdleState

End Class
