' Form state with readiness flags for the linear, loess and quantile options, and a Boolean array
' marking selected parameters. It also holds mode, display and updating flags, two X/Y parameter
' index pairs, region and genome indices, and slope, intercept and alpha values.
Partial Class RegressionOptionsForm

    Friend _linearReady As Boolean
    Friend _loessReady As Boolean
    Friend _selectedParams() As Boolean
    Friend _useExisting As Boolean
    Friend _showPolynomial As Boolean
    Friend _selectMode As Boolean
    Friend _quantileReady As Boolean
    Friend _hintShown As Boolean
    Friend _updating As Boolean
    Friend _paramXIndex As Integer
    Friend _paramYIndex As Integer
    Friend _paramX2Index As Integer
    Friend _paramY2Index As Integer
    Friend _regionIndex As Integer
    Friend _genomeIndex As Integer
    Friend _slopeValue As Double
    Friend _interceptValue As Double
    Friend _alphaValue As Double

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
