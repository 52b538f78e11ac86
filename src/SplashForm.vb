Partial Friend Class SplashForm
    Friend ElapsedTicks As Long

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf SplashForm_Load
        ' SplashTimer is created at declaration, so its Tick can be wired here.
        AddHandler SplashTimer.Tick, AddressOf SplashTimer_Tick
    End Sub
End Class
