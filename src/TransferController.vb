' Sends and fetches messages on worker threads and collects the results on form timers. Send
' starts Sender on a new thread, and SentTimer polls IsDone, records the time in slot SentCount
' Mod (MaxItems + 1), then fetches. Fetch starts Retriever unless IsReceiving is set, and
' ReceiveTimer polls IsComplete. CheckTimer ticks each second and fetches every Interval ticks,
' 120 by default. ReceiveTimer appends rows whose first field exceeds LastSequence; once Total
' reaches MaxItems, it shifts Names, Messages and Timestamps down one slot, so only the newest
' MaxItems messages remain, oldest first.
Partial Friend Class TransferController
    Friend MaxItems As Long
    Friend Interval As Long
    Friend ElapsedSeconds As Long
    Friend LastSeen As Long
    Friend Buckets(20) As Long
    Friend Sequence As Long
    Friend SentCount As Long
    Friend SendTimes() As Long
    Friend ReceiveTimes() As Long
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


        ReDim Names(MaxItems)
        ReDim Paths(MaxItems)
        ReDim SentFlags(MaxItems)
        ReDim ReceivedFlags(MaxItems)
        ReDim Latency(MaxItems)
        ReDim AckFlags(MaxItems)
        ReDim Timestamps(MaxItems)
        ReDim SendTimes(MaxItems)
        ReDim ReceiveTimes(MaxItems)

        CheckTimer.Interval = 1000
        CheckTimer.Enabled = True
        CheckTimer.Start()
        AddHandler CheckTimer.Tick, AddressOf CheckTimer_Tick
        AddHandler SentTimer.Tick, AddressOf SentTimer_Tick
        AddHandler ReceiveTimer.Tick, AddressOf ReceiveTimer_Tick
    End Sub

    ''' <summary>
    ''' Sends a message through Sender on SendThread; SentTimer records it when it is done.
    ''' </summary>
    Friend Sub Send(ByVal text As String)
        Sender.Message = text
        Sender.IsDone = False
        IsSending = True
        Clock.Restart()
        SendThread = New System.Threading.Thread(AddressOf Sender.Send)
        SendThread.Start()
        SentTimer.Start()
    End Sub

    ''' <summary>
    ''' Fetches the messages through Retriever on ReceiveThread; ReceiveTimer takes them in.
    ''' </summary>
    Friend Sub Fetch()
        If IsReceiving Then Exit Sub
        IsReceiving = True
        Retriever.IsComplete = False
        ReceiveThread = New System.Threading.Thread(AddressOf Retriever.Fetch)
        ReceiveThread.Start()
        ReceiveTimer.Start()
    End Sub

    Private Sub CheckTimer_Tick(sender As Object, e As EventArgs)
        ElapsedSeconds += 1
        If ElapsedSeconds Mod Interval = 0 Then Fetch()
    End Sub

    ''' <summary>
    ''' Records a finished send, then fetches so that it shows.
    ''' </summary>
    Private Sub SentTimer_Tick(sender As Object, e As EventArgs)
        If Not Me.Sender.IsDone Then Exit Sub
        SentTimer.Stop()
        Dim slot As Integer = CInt(SentCount Mod (MaxItems + 1))
        SendTimes(slot) = Now.Ticks
        Latency(slot) = Clock.ElapsedMilliseconds
        SentFlags(slot) = True
        SentCount += 1
        IsSending = False
        Fetch()
    End Sub

    ''' <summary>
    ''' Takes in the rows past LastSequence, keeping the last MaxItems messages.
    ''' </summary>
    Private Sub ReceiveTimer_Tick(sender As Object, e As EventArgs)
        If Not Retriever.IsComplete Then Exit Sub
        ReceiveTimer.Stop()
        IsReceiving = False
        If Messages Is Nothing Then ReDim Messages(CInt(MaxItems))
        For Each row() As String In Retriever.Rows.Where(Function(r) CLng(r(0)) > LastSequence)
            If Total = MaxItems Then
                Array.Copy(Names, 1, Names, 0, MaxItems)
                Array.Copy(Messages, 1, Messages, 0, MaxItems)
                Array.Copy(Timestamps, 1, Timestamps, 0, MaxItems)
                Total -= 1
            End If
            Names(CInt(Total)) = row(1)
            Timestamps(CInt(Total)) = Date.Parse(row(2), Nothing, Globalization.DateTimeStyles.RoundtripKind)
            Messages(CInt(Total)) = row(3)
            Total += 1
            LastSequence = CLng(row(0))
            IsDirty = True
        Next
    End Sub
End Class
