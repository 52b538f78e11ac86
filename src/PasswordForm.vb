''' <summary>
''' Holds entered and expected passwords and an authentication flag for assembly code.
''' </summary>
Class PasswordForm
    Public Sub New()

        InitializeComponent()
    End Sub
    Friend _enteredPassword As String
    Friend _isAuthenticated As Boolean
    Protected Friend _expectedPassword As String
End Class
