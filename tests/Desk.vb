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
End Module
