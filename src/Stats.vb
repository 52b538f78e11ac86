''' <summary>
''' Holds Long arrays for counts and slots. SlotTable's constructor makes upperBound + 1 slots, sets
''' each to -1 and sets the cursor to 0.
''' </summary>
Friend Class ValueBuffer

    Private _valueCount As Long
    Friend _values() As Long

End Class

Friend Class SlotTable
    Friend _cursor As Long
    Friend _slots() As Long
    Friend Sub New(ByVal upperBound As Object)
        _cursor = 0
        ReDim _slots(upperBound)
        For x As Integer = 0 To upperBound
            _slots(x) = -1
        Next x
    End Sub
End Class
