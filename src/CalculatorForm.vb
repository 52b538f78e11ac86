''' <summary>
''' Holds calculator flags, indices and operand values; the constructor sets a placeholder prompt
''' and an empty result before building the controls.
''' </summary>
Friend Class CalculatorForm

#Region " Minor details "
    Friend LogEnabled As Boolean
    Friend SecondEnabled As Boolean
    Friend DivideEnabled As Boolean
    Friend AddEnabled As Boolean
    Friend SizesEnabled As Boolean
    Friend FirstIndex, SecondIndex As Integer
    Friend ThirdIndex, FourthIndex As Integer
    Friend FirstValue, SecondValue As Double
    Friend ResultValue As Double
    Friend LogBaseValue As Double
    Private blanknumber As String
    Friend Result As String
    Public Sub New()
        blanknumber = "doubleclick here to write number"
        ' Result starts as an empty string rather than Nothing, so it can be read before any
        ' calculation.
        Result = ""
        InitializeComponent()
    End Sub
#End Region

End Class
