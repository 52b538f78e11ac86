Option Strict On
Option Explicit On

''' <summary>
''' The distribution fit subform.
''' </summary>
Partial Friend Class DistributionFitForm
    Friend ThresholdSet As Boolean
    Friend ParametersValid As Boolean
    Friend IgnoreEnabled As Boolean
    ''' <summary>
    ''' True if the distribution fit is running
    ''' </summary>
    Friend FitRunning As Boolean
    Friend StopRequested As Boolean
    Friend DataLoaded As Boolean
    ''' <summary>
    ''' True if the distribution fit should be shown in log-scale
    ''' </summary>
    Friend LogScaleOn As Boolean

    Friend SelectedRegionIndex As Integer
    ''' <summary>
    ''' The number of bins to use for the histogram.
    ''' </summary>
    Friend BinCount As Integer
    Friend SelectedParamIndex As Integer
    Friend IterationCount As Integer
    Friend MaxIterations As Integer
    Friend ProgressValue As Integer
    Friend ElementIndex As Integer

    Friend HintShown As Boolean
    Friend ThresholdValue As Double
    Friend MaxXValue As Double
    ''' <summary>
    ''' P-Value of fit
    ''' </summary>
    Friend PValue As Double
    Friend SelectedRegion As String
    ''' <summary>
    ''' Starts at the most negative finite Double, so any finite log-likelihood is greater.
    ''' </summary>
    Friend BestLogLikelihood As Double = Double.MinValue

    ''' <summary>
    ''' Upper bound 0 gives exactly one element until the array is resized.
    ''' </summary>
    Friend FitParameters(0) As PlotSession
    Friend FitResult As PlotCanvas

    ''' <summary>
    ''' InitializeComponent creates the designer controls, which stay Nothing until it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
