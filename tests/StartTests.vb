''' <summary>
''' Checks that startup shows the splash form, makes the main window the host's work area, and shows
''' three one-column lists.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsSplashThenMainWindowWithItsThreeLists()
        Dim main = Desk.Main
        Assert.IsType(Of App.SplashForm)(Desk.Splash)
        Assert.Same(main, App.ApplicationHost.workArea)
        For Each list In {main.DsetView, main.RsetView, main.gsetView}
            Assert.True(list.Visible)
            Assert.Equal(1, list.Columns.Count)
        Next
    End Sub
End Class
