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
    ''' <summary>
    ''' StartMode and EndMode index the two-item Upstream/Downstream lists, so only 0 or 1 select an
    ''' entry; -1 clears the selection and any other value makes the SelectedIndex assignment in
    ''' Load throw.
    ''' </summary>
    Friend StartMode As Integer
    Friend EndMode As Integer
    ''' <summary>
    ''' Index into Region start, Region center, Region end, so 0 to 2 is the usable range.
    ''' </summary>
    Friend StartPos As Integer

    Friend EndPos As Integer
    Friend Nbins As Integer
    Friend Rset As Integer
    ''' <summary>
    ''' Index into None, Per dataset, Per region; the same 0 to 2 range applies.
    ''' </summary>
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

    ''' <summary>
    ''' Lists the region sets and datasets; the boxes show the fields' values.
    ''' </summary>
    Private Sub AnalysisSettingsForm_Load(sender As Object, e As EventArgs)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.RsetView, RsetCombo)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.DsetView, DatasetListBox)
        For Each box As ComboBox In {StartPositionCombo, EndPositionCombo}
            box.Items.AddRange({"Region start", "Region center", "Region end"})
        Next
        For Each box As ComboBox In {StartModeCombo, EndModeCombo}
            box.Items.AddRange({"Upstream", "Downstream"})
        Next
        NormalizationCombo.Items.AddRange({"None", "Per dataset", "Per region"})
        ' The indexes are set only after AddRange has filled each combo, because selecting an
        ' index before its items exist throws.
        StartPositionCombo.SelectedIndex = StartPos
        EndPositionCombo.SelectedIndex = EndPos
        StartModeCombo.SelectedIndex = StartMode
        EndModeCombo.SelectedIndex = EndMode
        NormalizationCombo.SelectedIndex = Normalization
        StartOffsetTextBox.Text = CStr(StartOffset)
        EndOffsetTextBox.Text = CStr(EndOffset)
        NbinsTextBox.Text = CStr(Nbins)
        KTextBox.Text = CStr(K)
        ' CStr formats with the current culture, so a Gravity of 0.5 may show as "0,5".
        GravityTextBox.Text = CStr(Gravity)
        MinimumSizeTextBox.Text = CStr(MinSize)
        MaximumSizeTextBox.Text = CStr(MaxSize)
        LogCheckBox.Checked = UseLog
        SelectCheckBox.Checked = UseSelection
    End Sub

End Class
