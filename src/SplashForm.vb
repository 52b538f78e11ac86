Partial Friend Class SplashForm
    Friend ElapsedTicks As Long

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf SplashForm_Load
        ' SplashTimer is created at declaration, so its Tick can be wired here.
        AddHandler SplashTimer.Tick, AddressOf SplashTimer_Tick
    End Sub

    Private Sub SplashForm_Load(sender As Object, e As EventArgs)
        SplashTimer.Start()
    End Sub

    Private Sub SplashTimer_Tick(sender As Object, e As EventArgs)
        ElapsedTicks += 1
        ' One dot of the three is lit in turn; without images the dots stay blank.
        Dim dots() As PictureBox = {D1, D2, D3}
        For i As Integer = 0 To 2
            dots(i).Image = If(ElapsedTicks Mod 3 = i, ImageResources.dot1, ImageResources.dot2)
        Next
    End Sub
End Class
