' Declares the state of a region search form, the per-thread workers it runs and the counting
' engine each worker owns. The form keeps its workers, threads, a Windows Forms timer and the
' collected PlotSession results. Each SearchWorker points back to its owner form and receives its
' engine's events through WithEvents, and the engine raises progress and result events typed by
' its own delegates.
Imports System.ComponentModel
Imports System.Threading
Partial Friend Class RegionSearchForm
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Friend SourceData As Object
    Friend ResultData As Object
    Friend StartDistance As Integer
    Friend EndDistance As Integer
    Friend DistanceStep As Integer
    Friend WindowSize As Integer
    Friend RegionEnabled() As Boolean
    Friend ReportPath As String = ""
    Friend RegionCount As Integer
    Friend SampleCount As Integer
    Friend SelectedRegionIndex As Integer
    Friend RegionGrid(,) As Integer
    Friend TargetIndex As Integer
    Friend TargetPosIndex As Integer
    Friend ThreadCount As Integer = 0
    Friend CompletedCount As Integer = 0
    Friend TotalRegions As Integer = AppState.maxRegionSets
    ''' <summary>
    ''' Field initializers run in declaration order, so TotalRegions already holds
    ''' AppState.maxRegionSets here. Moving this line above TotalRegions would size the array from
    ''' 0, giving New String(-1), which is an empty array.
    ''' </summary>
    Friend RegionNames As String() = New String(TotalRegions - 1) {}
    Friend ActiveThreadIndex As Integer
    Friend MaxThreads As Integer
    Friend Options As DatasetInfo
    Friend IsRunning As Boolean
    Friend IsCancelled As Boolean
    Friend Workers() As SearchWorker
    Friend WithEvents ComputationTimer As New System.Windows.Forms.Timer()
    Friend Results As New List(Of PlotSession)
    Friend Threads As New List(Of Thread)
End Class

Friend Class SearchWorker
    Friend WithEvents Engine As New CountingEngine()
    Friend Owner As RegionSearchForm
    Friend Options As DatasetInfo
    Friend Worker As Thread
    Friend StartTicks As Long
    Friend EndTicks As Long
    Friend ElapsedTicks As Long
    Friend ProcessedCount As Long
    Friend TotalCount As Long
    Friend ObsCounts(,) As Double
    Friend ExpCounts(,) As Double
    Friend ObsExpCounts(,) As Double
    Friend LogObsCounts(,) As Double
    Friend StartTime As DateTime
    ''' <summary>
    ''' An upper bound of 3 gives four slots, each Nothing until assigned.
    ''' </summary>
    Friend Segments As PlotSession() = New PlotSession(3) {}
End Class

Friend Class CountingEngine
    Friend Owner As RegionSearchForm
    Friend RowCount As Integer
    Friend ColumnCount As Integer
    Friend Event ProgressChanged As ProgressCallback
    Friend Event ResultReady As ResultCallback
    Friend TotalObserved As Long
    Friend TotalExpected As Long
    Friend MaxCount As Long
    Friend ObsArray(,) As Double
    Friend ExpArray(,) As Double
    Friend ObsExpArray(,) As Double
    Friend LogObsArray(,) As Double

    Friend Delegate Sub ProgressCallback(status As String, progress As Integer)
    ''' <summary>
    ''' A handler receives the status, progress, two Long maxima and four two-dimensional Double
    ''' arrays in a single call, matching the kinds of data the engine keeps in its count and array
    ''' fields.
    ''' </summary>
    Friend Delegate Sub ResultCallback(status As String, progress As Integer, maxCObs As Long, maxCExp As Long, ObsAr(,) As Double, _
                          ExpAr(,) As Double, ObsExpAr(,) As Double, logObsAr(,) As Double)
End Class
