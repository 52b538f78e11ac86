' Form storing window size, step size, a repeat-omission flag and an output path.
Partial Class AnalysisRunForm

    Friend _windowSize As Integer
    Friend _stepSize As Integer
    Friend _omitRepeats As Boolean
    Friend _outputPath As String

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
