''' <summary>
''' Rows and Message are Nothing until assigned, and IsDone starts False.
''' </summary>
Friend Class SqueakSender
    Friend Rows()() As String
    Friend Message As String
    Friend IsDone As Boolean
End Class
