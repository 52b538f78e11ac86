Partial Friend Class TransferController
    Friend MaxItems As Long
    Friend Interval As Long
    Friend ElapsedSeconds As Long
    Friend LastSeen As Long
    ''' <summary>
    ''' Buckets(20) holds 21 elements, indices 0 to 20.
    ''' </summary>
    Friend Buckets(20) As Long
    Friend Sequence As Long
    Friend SentCount As Long
    Friend SendTimes() As Long
    Friend ReceiveTimes() As Long
    ''' <summary>
    ''' Starting at -1 puts LastSequence below any valid array index.
    ''' </summary>
    Friend LastSequence As Long = -1
    Friend Latency() As Long
    Friend Attempts As Long
    Friend Timeouts As Long
    Friend Retries As Long
    Friend Total As Long

    Friend AverageRate As Double
    Friend IsRunning As Boolean
    Friend IsSending As Boolean
    Friend IsReceiving As Boolean
    Friend IsEnabled As Boolean = True
    Friend SentFlags() As Boolean
    Friend ReceivedFlags() As Boolean
    Friend AckFlags() As Boolean
    Friend IsPaused As Boolean
    Friend IsConnected As Boolean

    Friend IsStopping As Boolean
    Friend IsFinished As Boolean
    Friend IsVerified As Boolean
    Friend IsDirty As Boolean
    Friend Timestamps() As Date
    Friend StartedAt As DateTime
    Friend Names() As String
    Friend Paths() As String
    Friend Labels() As String
    Friend Messages() As String
    Friend Payloads() As String
    Friend Errors() As String
    Friend Status As String
    Friend WithEvents CheckTimer As New System.Windows.Forms.Timer
    Friend WithEvents SentTimer As New System.Windows.Forms.Timer
    Friend WithEvents ReceiveTimer As New System.Windows.Forms.Timer
    Friend Clock As New System.Diagnostics.Stopwatch
    Friend WithEvents Retriever As New SqueakRetriever
    Friend WithEvents Sender As New SqueakSender
    Friend ReceiveThread As System.Threading.Thread
    Friend SendThread As System.Threading.Thread

    Friend Sub New()
        Interval = 120
        MaxItems = 100


        ' ReDim with MaxItems = 100 gives 101 elements, indices 0 to 100, in every per-item array.
        ReDim Names(MaxItems)
        ReDim Paths(MaxItems)
        ReDim SentFlags(MaxItems)
        ReDim ReceivedFlags(MaxItems)
        ReDim Latency(MaxItems)
        ReDim AckFlags(MaxItems)
        ReDim Timestamps(MaxItems)
        ReDim SendTimes(MaxItems)
        ReDim ReceiveTimes(MaxItems)

        ' A Windows Forms timer raises Tick through the message loop, so attaching the handler
        ' after Start loses no tick during this constructor.
        CheckTimer.Interval = 1000
        CheckTimer.Enabled = True
        CheckTimer.Start()
        AddHandler CheckTimer.Tick, AddressOf CheckTimer_Tick
        ' SentTimer and ReceiveTimer get handlers but are not started here.
        AddHandler SentTimer.Tick, AddressOf SentTimer_Tick
        AddHandler ReceiveTimer.Tick, AddressOf ReceiveTimer_Tick
    End Sub
End Class
