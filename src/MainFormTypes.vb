''' <summary>
''' Types without members: two with empty constructors, an empty class and a parameterless delegate.
''' </summary>
Friend Class PreviewNotifier
    Public Sub New()
    End Sub
End Class

Friend Class ScanOptions2
    Public Sub New()
    End Sub
End Class

Friend Class ImageEntry
End Class

Friend Delegate Sub ActionHandler()
