' Holds the state of one stream session: encoding, file stream, reader and writer, chunk size and
' connection flags. The server or client role is fixed at construction.
Imports System.IO

Friend Class StreamSession
    Dim TextEncoding As System.Text.Encoding
    Friend DataStream As FileStream
    Dim Reader As BinaryReader
    Dim Writer As BinaryWriter
    Friend ChunkSize As Integer
    Friend IsServer As Boolean
    Friend IsConnected As Boolean
    Friend IsBusy As Boolean
    Friend Protocol As New ProgressForm(False)
    Friend IsClosed As Boolean
    Friend RemoteAddress As String

    Friend Sub New(ByVal serverMode As Boolean)
        IsServer = serverMode
    End Sub
End Class
