''' <summary>
''' The colour table DoubleGraphics.ApplyColorLookup reads: red, green and blue, 0 to 255, for
''' each grey index 0 to 255. It starts as a grey ramp.
''' </summary>
Friend Class ColorLookup
    Friend Red(255) As Integer, Green(255) As Integer, Blue(255) As Integer

    Friend Sub New()
        For i As Integer = 0 To 255
            Red(i) = i
            Green(i) = i
            Blue(i) = i
        Next
    End Sub
End Class
