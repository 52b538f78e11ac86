Partial Class DownloadProgressForm
    ''' <summary>
    ''' These control arrays are Nothing until sized, and CurrentIndex and TickCounter start at
    ''' zero.
    ''' </summary>
    Dim NameLabels() As Label
    Dim StatusLabels() As Label
    Dim StartTimes() As Date
    Dim ProgressBars() As ProgressBar
    ''' <summary>
    ''' Column 0 holds the download time and column 1 holds the import time of each dataset row.
    ''' </summary>
    Dim Durations(,) As TimeSpan
    Dim CancelButtons() As Button
    ''' <summary>
    ''' Index of the next dataset a tick will handle. Each tick advances it by one, whatever happens
    ''' to that dataset.
    ''' </summary>
    Dim CurrentIndex As Integer = 0
    Private WithEvents sTimer As New System.Windows.Forms.Timer
    Dim TickCounter As Integer = 0
    Friend Datasets() As DatasetInfo
    ''' <summary>
    ''' Set only when the form closes before every dataset has been handled.
    ''' </summary>
    Friend IsCancelled As Boolean
    Friend IsFinished As Boolean

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf DownloadProgressForm_Load
        AddHandler FormClosing, AddressOf DownloadProgressForm_FormClosing
        ' sTimer exists from its declaration, but wiring Tick here does not start it.
        AddHandler sTimer.Tick, AddressOf sTimer_Tick
    End Sub

    ''' <summary>
    ''' A row for each dataset: its name, status, progress and a button that skips it.
    ''' </summary>
    Private Sub DownloadProgressForm_Load(sender As Object, e As EventArgs)
        Dim n As Integer = Datasets.Length
        ' Every array gets one slot per dataset. Durations gets two columns. With no datasets the
        ' bound is -1, so each array is empty.
        ReDim NameLabels(n - 1), StatusLabels(n - 1), StartTimes(n - 1), ProgressBars(n - 1), Durations(n - 1, 1), CancelButtons(n - 1)
        AutoScroll = True
        For i As Integer = 0 To n - 1
            ' Rows sit 30 pixels apart, starting at 40. For example, the third row (i = 2) sits at
            ' y = 100.
            Dim y As Integer = 40 + i * 30
            NameLabels(i) = New Label With {.Text = Datasets(i).Name, .Location = New Point(12, y + 4), .Width = 180}
            StatusLabels(i) = New Label With {.Text = "Waiting", .Location = New Point(195, y + 4), .Width = 170}
            ProgressBars(i) = New ProgressBar With {.Location = New Point(370, y), .Width = 130}
            CancelButtons(i) = New Button With {.Text = "Cancel", .Location = New Point(508, y - 2), .Width = 75}
            ' Cancel only disables its own button. The tick reads a disabled button on a row it
            ' has not reached as "skip this dataset".
            AddHandler CancelButtons(i).Click, Sub(button, args) DirectCast(button, Button).Enabled = False
            Controls.AddRange({NameLabels(i), StatusLabels(i), ProgressBars(i), CancelButtons(i)})
        Next
        ' Each tick handles one dataset. The download and import run on the UI thread, so no
        ' further tick fires until the current one returns.
        sTimer.Interval = 100
        sTimer.Start()
    End Sub

    ''' <summary>
    ''' Each tick fetches the next dataset not cancelled and imports it as a dataset.
    ''' </summary>
    Private Sub sTimer_Tick(sender As Object, e As EventArgs)
        TickCounter += 1
        ' This runs on the tick after the last dataset. With three datasets, the fourth tick stops
        ' the timer and marks the form finished.
        If CurrentIndex >= Datasets.Length Then
            sTimer.Stop()
            IsFinished = True
            Exit Sub
        End If
        Dim i As Integer = CurrentIndex
        CurrentIndex += 1
        ' A skipped dataset still uses up a tick.
        If Not CancelButtons(i).Enabled Then
            StatusLabels(i).Text = "Cancelled"
            Exit Sub
        End If
        ' The button is disabled before work starts, so the row can no longer be skipped. Its
        ' disabled state now just means the dataset was started.
        CancelButtons(i).Enabled = False
        StartTimes(i) = Now
        StatusLabels(i).Text = "Fetching"
        ' The label is repainted now because the blocking download keeps the UI thread from
        ' painting until the tick ends.
        StatusLabels(i).Refresh()
        ' Each dataset goes to the temp folder as its name plus ".bam". Two datasets with the same
        ' name write to the same file.
        Dim local As String = Path.Combine(Path.GetTempPath(), Datasets(i).Name & ".bam")
        Try
            Using client As New Net.WebClient
                client.DownloadFile(Datasets(i).Url, local)
            End Using
        Catch ex As Net.WebException
            StatusLabels(i).Text = "Failed: " & ex.Message
            Exit Sub
        End Try
        Datasets(i).IsDownloaded = True
        Datasets(i).LastModified = Now
        Durations(i, 0) = Now - StartTimes(i)
        ProgressBars(i).Value = 50
        StatusLabels(i).Text = "Importing"
        StatusLabels(i).Refresh()
        Datasets(i).IsInstalled = ApplicationHost.MainForm.ImportDataset(local, True, 75, True)
        ' The import time is the total elapsed time minus the download time. For example, 10 s in
        ' total after a 4 s download gives 6 s.
        Durations(i, 1) = Now - StartTimes(i) - Durations(i, 0)
        ProgressBars(i).Value = 100
        StatusLabels(i).Text = If(Datasets(i).IsInstalled, "Done", "Not imported")
    End Sub

    Private Sub DownloadProgressForm_FormClosing(sender As Object, e As FormClosingEventArgs)
        sTimer.Stop()
        ' Closing after the last tick leaves IsCancelled False.
        If Not IsFinished Then IsCancelled = True
    End Sub
End Class
