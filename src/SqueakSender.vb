''' <summary>
''' Rows and Message are Nothing until assigned, and IsDone starts False.
''' </summary>
Friend Class SqueakSender
    Friend Rows()() As String
    Friend Message As String
    Friend IsDone As Boolean

    ''' <summary>
    ''' Posts Message to the message server under the user's name.
    ''' </summary>
    Friend Sub Send()
        MessageServer.Post(Environment.UserName, Message)
        IsDone = True
    End Sub
End Class
