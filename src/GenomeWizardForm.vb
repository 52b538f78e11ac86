''' <summary>
''' Holds start and stop tick values in two Friend Long fields, and its constructor runs
''' InitializeComponent.
''' </summary>
Friend Class GenomeWizardForm
    Friend _startTicks As Long
    Friend _stopTicks As Long

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
