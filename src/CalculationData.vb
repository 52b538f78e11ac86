''' <summary>
''' Holds a Long value array and a Double weight array, with range, position, stride and scale
''' fields and three mode constants numbered 0 to 2.
''' </summary>
Friend Class CalculationData
    Friend Values() As Long
    Dim RangeStart As Long
    Dim RangeEnd As Long
    Dim Position As Long
    Dim Length As Long
    Dim Stride As Long
    Dim ScaleFactor As Single
    Dim ScaleOffset As Single
    Friend Weights() As Double
    Friend Const ModeNone As Long = 0, ModeSingle As Long = 1, ModeDouble As Long = 2
End Class
