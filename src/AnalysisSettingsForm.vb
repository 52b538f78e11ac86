Partial Friend Class AnalysisSettingsForm

    Friend UseNormalization As Boolean
    Friend UseSelection As Boolean

    Friend SelectedParameters() As Boolean

    Friend UseLog As Boolean
    Friend UseGravity As Boolean
    Friend MakePlots As Boolean

    Friend K As Integer
    Friend MaxIterations As Integer
    Friend MinSize As Integer
    Friend MaxSize As Integer
    Friend StartOffset As Integer
    Friend EndOffset As Integer
    Friend StartMode As Integer
    Friend EndMode As Integer
    Friend StartPos As Integer

    Friend EndPos As Integer
    Friend Nbins As Integer
    Friend Rset As Integer
    Friend Normalization As Integer
    Friend Gravity As Double

    ''' <summary>
    ''' These stay Nothing, not an empty string, until code assigns them.
    ''' </summary>
    Friend StartType As String
    Friend EndType As String
    Friend Hint As String

    Public Sub New()
        InitializeComponent()
        ' Load fires once before first display, after InitializeComponent has built every control.
        AddHandler Load, AddressOf AnalysisSettingsForm_Load
    End Sub

End Class
