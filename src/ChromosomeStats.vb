''' <summary>
''' Plain record of one chromosome's index, name, bin, start-end span, chunk count, and arrays of
''' read lengths, mapping qualities and coverage.
''' </summary>
Friend Class ChromosomeStats
    Friend Index As Integer
    Friend Name As String
    Friend Bin As Integer
    Friend Start As Integer
    Friend [End] As Integer
    Friend ChunkCount As Integer
    Friend ReadLengths() As UShort
    Friend MapQualities() As UShort
    Friend Coverage() As Single
End Class
