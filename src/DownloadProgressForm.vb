Partial Class DownloadProgressForm
    ''' <summary>
    ''' These control arrays are Nothing until sized, and CurrentIndex and TickCounter start at
    ''' zero.
    ''' </summary>
    Dim NameLabels() As Label
    Dim StatusLabels() As Label
    Dim StartTimes() As Date
    Dim ProgressBars() As ProgressBar
    Dim Durations(,) As TimeSpan
    Dim CancelButtons() As Button
    Dim CurrentIndex As Integer = 0
    Private WithEvents sTimer As New System.Windows.Forms.Timer
    Dim TickCounter As Integer = 0
    Friend Datasets() As DatasetInfo
    Friend IsCancelled As Boolean
    Friend IsFinished As Boolean

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf DownloadProgressForm_Load
        AddHandler FormClosing, AddressOf DownloadProgressForm_FormClosing
        ' sTimer exists from its declaration, but wiring Tick here does not start it.
        AddHandler sTimer.Tick, AddressOf sTimer_Tick
    End Sub
End Class
