Partial Friend Class RegistrationForm

    Friend _isValidated As Boolean
    Friend _isSubmitting As Boolean
    Friend _worker As Threading.Thread

    Friend _formData As FormData

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent creates the controls; before that
        ' call, the control fields are still Nothing.
        AddHandler Load, AddressOf RegistrationForm_Load
        AddHandler CancelButton.Click, AddressOf CancelButton_Click
        AddHandler OkButton.Click, AddressOf OkButton_Click
        AddHandler AnonymousCheckBox.CheckedChanged, AddressOf AnonymousCheckBox_CheckedChanged
    End Sub
End Class

Friend Class FormData
    Friend _rows As String()()
    Friend _isLoaded As Boolean
End Class
