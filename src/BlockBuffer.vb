''' <summary>
''' Holds a byte buffer with offset, length and active flag, plus a 2001-by-4 table of longs
''' allocated at construction.
''' </summary>
Friend Class BlockBuffer
    Private _data() As Byte
    Private _thread As System.Threading.Thread
    Friend _offset As Long
    Friend _length As Long
    Friend IsActive As Boolean
    Friend _chunkTable(,) As Long

    Public Sub New()
        IsActive = True
        _chunkTable = New Long(2000, 3) {}
    End Sub
End Class
