' Sets up a submission form. On load, the topic list gets three entries with Question selected;
' the other state is only declared here.
Partial Class SubmitForm
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.Load, AddressOf SubmitForm_Load
    End Sub

    Dim idontouse As Boolean
    Dim UpdateCheckSkipped As Boolean
    Dim startedBefore As Boolean
    Dim validationPassed As Boolean
    Dim Name_Err As Boolean, Email_Err As Boolean, Message_Err As Boolean
    Dim submissionPending As Boolean
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this timer's events and rebinds them if the field is
    ''' reassigned.
    ''' </summary>
    Private WithEvents submissionTimer As System.Windows.Forms.Timer
    Dim submissionResults As SearchSettings
    Dim submissionThread As System.Threading.Thread

    Private Sub SubmitForm_Load(sender As Object, e As EventArgs)
        TopicComboBox.Items.AddRange({"Question", "Problem", "Suggestion"})
        TopicComboBox.SelectedIndex = 0
    End Sub

End Class
