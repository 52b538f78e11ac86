' Decompresses one BGZF block on a background thread. BeginDecompress joins header and body into
' _blockBuffer and starts the thread, which gunzips the buffer into _decompressedData and then
' sets _isDone. The caller polls _isDone and then calls TakeResult, which also frees the object
' for the next BeginDecompress.
Imports App
Imports System.Runtime.CompilerServices
Imports System.IO
Imports System.IO.Compression

Namespace Global.EaSeq
Public Class BGZFBlockDecompression
    Friend _blockBuffer() As Byte
    Friend _decompressedData() As Byte
    Friend _outputSize As Long
    Private DecompressionThread As System.Threading.Thread
    Friend _isDone, _hasError As Boolean
    Friend _isConsumed As Boolean
    Friend _isIdle As Boolean


    Public Sub New()
        _isIdle = True
    End Sub

    Friend Function BeginDecompress(ByVal header() As Byte, ByVal body() As Byte, ByVal FilePosition As Long) As Object
        ' While a block is pending this returns -1; otherwise the function ends without a Return
        ' and yields Nothing.
        If _isIdle = False Then Return -1

        _isIdle = False

        _outputSize = FilePosition
        ReDim _blockBuffer(body.Length + header.Length - 1)
        System.Buffer.BlockCopy(header, 0, _blockBuffer, 0, header.Length)
        ' The body starts at offset 18, right after an 18-byte header; an 18-byte header and a
        ' 100-byte body fill the 118-byte buffer exactly.
        System.Buffer.BlockCopy(body, 0, _blockBuffer, 4 + 14, body.Length)

        _isDone = False
        _isConsumed = False
        DecompressionThread = New System.Threading.Thread(AddressOf DecompressionThreadSubMethod)
        DecompressionThread.Start()
    End Function

    Friend Function TakeResult() As Byte()
        _isIdle = True
        ' A block that is unfinished or failed yields a one-byte zero array, and _isConsumed stays
        ' False.
        If _isDone = False Or _hasError = True Then
            Dim EmptyByte(0 To 0) As Byte
            EmptyByte(0) = 0
            Return EmptyByte
        End If

        _isConsumed = True
        Return _decompressedData
    End Function

    Private Sub DecompressionThreadSubMethod()
        Try
            _hasError = False
            Using DataStream As New MemoryStream(_blockBuffer)
                Using DecompressedStream As New MemoryStream
                    Using GzipStream As GZipStream = New GZipStream(DataStream, CompressionMode.Decompress)
                        GzipStream.CopyTo(DecompressedStream)
                    End Using
                    _decompressedData = DecompressedStream.ToArray
                End Using
            End Using
        Catch
            ' _isDone is still set below, so a poller stops waiting and TakeResult reports the
            ' failure.
            _hasError = True
        End Try

        _isDone = True
    End Sub

End Class
End Namespace
