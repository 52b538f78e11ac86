''' <summary>
''' Starts the program the way the application framework does, once per test run: a test never
''' closes the main form, since its Dispose ends the process.
''' </summary>
Friend Class StartProbe
    Inherits App.My.MyApplication

    Friend Sub Start()
        OnCreateSplashScreen()
        OnCreateMainForm()
    End Sub
End Class

Friend Module Desk
    Friend Splash As Form

    ReadOnly Property Main As App.MainForm
        Get
            If App.ApplicationHost.MainForm Is Nothing Then
                Dim probe As New StartProbe
                probe.Start()
                Splash = probe.SplashScreen
                ' Its finalizer would run Dispose, whose End stalls the runner's exit.
                GC.SuppressFinalize(App.ApplicationHost.MainForm)
                App.ApplicationHost.MainForm.Show()
            End If
            Return App.ApplicationHost.MainForm
        End Get
    End Property

    ''' <summary>
    ''' Runs click and answers the windows it opens, in order: each answer gets the next new
    ''' window. A window left over, or one whose answer fails, is closed and fails the test, so no
    ''' test waits on a modal box.
    ''' </summary>
    Friend Sub Answer(ByVal click As Action, ByVal ParamArray answers() As Action(Of Form))
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Assert.NotNull(Main)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim unexpected As String = Nothing
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                       If f.Visible AndAlso seen.Add(f) Then
                                           If pending.Count > 0 Then
                                               Try
                                                   pending.Dequeue()(f)
                                               Catch ex As Exception
                                                   failure = ex
                                                   f.Close()
                                               End Try
                                           Else
                                               unexpected = f.GetType.Name
                                               f.Close()
                                           End If
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            click()
        Finally
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Assert.Null(unexpected)
        Assert.Empty(pending)
    End Sub

    ''' <summary>
    ''' Answers a file dialog with a path.
    ''' </summary>
    Friend Function PickFile(ByVal path As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of ComboBox).First(Function(c) c.Text = "").Text = path
                   f.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
               End Sub
    End Function

    Friend ReadOnly Dismiss As Action(Of Form) = Sub(f) f.Close()

    ''' <summary>
    ''' A file of tests/data, copied beside the test assembly.
    ''' </summary>
    Friend Function DataFile(ByVal name As String) As String
        Return Path.Combine(Path.GetDirectoryName(GetType(Desk).Assembly.Location), "data", name)
    End Function

    ''' <summary>
    ''' Lets the main window's timers run until condition holds, ten seconds at most.
    ''' </summary>
    Friend Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(10)
        Do Until condition() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(condition())
    End Sub
End Module
