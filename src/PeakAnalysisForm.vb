' Holds the peak-analysis form's state as Friend fields, which other code in the same assembly can
' read and set directly: run and load flags, counts and positions, p-values and thresholds, arrays
' of controls and plot sessions, and six 101-by-101 grids. Only ActiveIndex, Settings and the
' three timers get values before the constructor calls InitializeComponent.
Partial Friend Class PeakAnalysisForm
    Friend IsRunning As Boolean
    ''' <summary>
    ''' VB gives the upper bound, not the length: (2) makes three elements, indexes 0 to 2, and (1)
    ''' below makes two.
    ''' </summary>
    Friend ChannelEnabled(2) As Boolean
    Friend SampleEnabled(1) As Boolean
    Friend IsCancelled As Boolean
    Friend IsFitted As Boolean
    Friend ShowOverlay As Boolean
    Friend DatasetLoaded(1) As Boolean
    Friend ControlLoaded(1) As Boolean
    Friend LoadingData As Boolean
    Friend AutoBinsize As Boolean
    Friend MonitorEnabled As Boolean
    Friend SampleTotal As Long
    Friend SampleCounts(1) As Long
    Friend ControlTotal As Long
    Friend ProcessedCount As Long
    Friend ChannelCounts(2) As Long
    Friend MinPosition As Long
    Friend MaxPosition As Long
    Friend WindowStart As Long
    Friend WindowCounts(2) As Long
    Friend BinCountsSample(1) As Long
    Friend BinCountsControl(1) As Long
    Friend PeakCountsSample(1) As Long
    Friend PeakTotal As Long
    Friend PeakCount As Long
    Friend SamplePValues(1) As Double
    Friend ControlPValues(1) As Double
    Friend Threshold As Double
    Friend SampleMatrix(,) As Double
    Friend ControlMatrix(,) As Double
    Friend FdrValues(1) As Double
    Friend PosThresholds(1) As Double
    Friend NegThresholds(1) As Double
    Friend Resolution As Double
    Friend PeakSetName As String
    Friend Selections(1) As Integer
    ''' <summary>
    ''' Starts at -1, which lies outside 0 to 1, the index range of every two-slot array here.
    ''' </summary>
    Friend ActiveIndex As Integer = -1
    Friend ProgressBars(1) As ProgressBar
    Friend AnalyseSampleButtons(1) As Button
    Friend AnalyseControlButtons(1) As Button
    Friend SizeBoxes(1) As TextBox
    Friend SampleCombos(1) As ComboBox
    Friend ControlCombos(1) As ComboBox
    Friend SamplePanels(1) As Panel
    Friend ControlPanels(1) As Panel
    ''' <summary>
    ''' Bound 0 gives a one-element array, while PeakSearches below has four slots.
    ''' </summary>
    Friend AltSamplePeakSearch(0) As PlotSession
    Friend AltControlPeakSearch(0) As PlotSession
    Friend GtSamplePeakSearch(0) As PlotSession
    Friend GtControlPeakSearch(0) As PlotSession
    Friend OverlayPeakSearch(0) As PlotSession
    Friend PeakSearches(3) As PlotSession
    Friend Offsets(1) As Long
    Friend BinSummaries(1) As BinSummary
    ''' <summary>
    ''' Created along with the form, while the other object fields and every array element start as
    ''' Nothing.
    ''' </summary>
    Friend Settings As New AnalysisSettings
    Friend SampleProfiles(1) As DatasetInfo
    Friend ControlProfile As DatasetInfo
    Friend SampleName As String
    Friend ControlName As String
    Friend OutputFolder As String
    Friend PeakSetLabel As String
    Friend SampleTotalSize As Long
    Friend ControlTotalSize As Long
    ''' <summary>
    ''' Each grid is 101 by 101, indexes 0 to 100 on both axes, so 10,201 Long values.
    ''' </summary>
    Friend SampleGrid(100, 100) As Long
    Friend ControlGrid(100, 100) As Long
    Friend SampleWindowGrid(100, 100) As Long
    Friend ControlWindowGrid(100, 100) As Long
    Friend SampleCountGrid(100, 100) As Long
    Friend ControlCountGrid(100, 100) As Long
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to each timer's Tick, which a Windows Forms timer
    ''' raises on the UI thread.
    ''' </summary>
    Friend WithEvents PhantomMonitorTimer As New System.Windows.Forms.Timer  'Monitors phantomPeaks process
    Friend WithEvents AltPeakMonitorTimer As New System.Windows.Forms.Timer  'Monitors peakfinding process for ALT
    Friend WithEvents GtPeakMonitorTimer As New System.Windows.Forms.Timer  'Monitors peakfinding process for GT
    Friend SampleTracks(2) As PlotCanvas
    Friend ControlTracks(2) As PlotCanvas

    ''' <summary>
    ''' Field initializers run before this body, so the timers and Settings already exist when
    ''' InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class

''' <summary>
''' Types of PeakAnalysisForm's fields that nothing else names: kept in their plainest form.
''' </summary>
Friend Class BinSummary
End Class

''' <summary>
''' Has no members, so Settings holds an instance with no data of its own.
''' </summary>
Friend Class AnalysisSettings
End Class
