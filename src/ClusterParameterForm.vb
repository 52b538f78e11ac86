' Holds the dialog's inputs in Friend fields that a caller sets before showing the form, since the
' Load handler reads them once to fill the controls. Loading lists the main form's region sets,
' then the parameter titles for whichever set the selector has selected at that point, offers two
' normalization choices starting at "None", and copies ParamK and the log, select and plots flags
' into their controls.
Partial Friend Class ClusterParameterForm

    Friend SelectedValue As Object
    Friend DefaultValue As Object
    Friend ParamK As Integer
    Friend ParamIterations As Integer
    Friend ParamSize As Integer
    Friend ParamCount As Integer

    Friend ParamFlags() As Boolean
    Friend LogEnabled As Boolean
    Friend SelectEnabled As Boolean
    Friend PlotsEnabled As Boolean

    Friend SelectedParameter As String
    Friend SelectedRset As String

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf ClusterParameterForm_Load
    End Sub

    ''' <summary>
    ''' Lists the region sets and the current set's parameters; the boxes show the fields' values.
    ''' </summary>
    Private Sub ClusterParameterForm_Load(sender As Object, e As EventArgs)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.RsetView, ParamRsetSelector)
        ParamValuesListBox.Items.AddRange(RandomHelpers.ParameterTitles(ParamRsetSelector.SelectedIndex))
        ParamNormalizationSelector.Items.AddRange({"None", "Per parameter"})
        ParamNormalizationSelector.SelectedIndex = 0
        ParamKValueTextBox.Text = CStr(ParamK)
        ParamLogCheckBox.Checked = LogEnabled
        ParamSelectOption.Checked = SelectEnabled
        ParamMakePlotsOption.Checked = PlotsEnabled
    End Sub

End Class
