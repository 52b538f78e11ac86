''' <summary>
''' The colour table DoubleGraphics.ApplyColorLookup reads: red (geo), green (gep) and blue (geq),
''' 0 to 255, for each grey index 0 to 255. It starts as a grey ramp.
''' </summary>
Friend Class ColorLookup
    Friend geo(255) As Integer, gep(255) As Integer, geq(255) As Integer

    Friend Sub New()
        For i As Integer = 0 To 255
            geo(i) = i
            gep(i) = i
            geq(i) = i
        Next
    End Sub
End Class
