Partial Friend Class RegistrationForm

    ''' <summary>
    ''' Set to True only once every check in OkButton_Click passes; nothing in this class sets it
    ''' back to False.
    ''' </summary>
    Friend _isValidated As Boolean
    ''' <summary>
    ''' Set to True on the UI thread just before _worker starts, and set back to False on that
    ''' worker thread once Register returns.
    ''' </summary>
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

    ''' <summary>
    ''' The fields show the last registration the service holds, and its answer.
    ''' </summary>
    Private Sub RegistrationForm_Load(sender As Object, e As EventArgs)
        Dim last() As String = RegistrationService.LastRegistration
        ' _rows is empty when the service holds no registration and has exactly one row otherwise,
        ' so _isLoaded matches whether _rows has an entry.
        _formData = New FormData With {._rows = If(last Is Nothing, New String()() {}, {last}), ._isLoaded = last IsNot Nothing}
        If _formData._isLoaded Then
            Dim boxes() As TextBox = {InstitutionTextBox, CountryTextBox, NameTextBox, EmailTextBox, PositionTextBox, LicenseTextBox}
            ' Copies only as many values as both arrays have. For example, a four-entry
            ' registration fills Institution through Email and leaves Position and License
            ' untouched.
            For i As Integer = 0 To Math.Min(boxes.Length, last.Length) - 1
                boxes(i).Text = last(i)
            Next
        Else
            LicenseTextBox.Text = "Not registered"
        End If
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Institution and country are needed, and name and e-mail unless anonymous; the registration
    ''' is sent on _worker.
    ''' </summary>
    Private Sub OkButton_Click(sender As Object, e As EventArgs)
        Dim required As New List(Of TextBox) From {InstitutionTextBox, CountryTextBox}
        If Not AnonymousCheckBox.Checked Then required.AddRange({NameTextBox, EmailTextBox})
        ' Text that is only whitespace counts as empty.
        If required.Any(Function(box) box.Text.Trim = "") Then
            ' The label comes from the control name. For example, "CountryTextBox" becomes
            ' "Country".
            MsgBox("Please fill in " & String.Join(", ", required.Where(Function(box) box.Text.Trim = "").Select(Function(box) box.Name.Replace("TextBox", ""))) & ".", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If Not AnonymousCheckBox.Checked AndAlso Not EmailTextBox.Text.Contains("@") Then
            MsgBox("The e-mail address needs an @.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        _isValidated = True
        Dim fields() As String = {InstitutionTextBox.Text, CountryTextBox.Text, NameTextBox.Text, EmailTextBox.Text, PositionTextBox.Text}
        ' The three personal fields are blanked even if they were typed before the box was ticked.
        ' Both arrays have five entries, so the license text is never sent.
        If AnonymousCheckBox.Checked Then fields = {fields(0), fields(1), "", "", ""}
        _isSubmitting = True
        _worker = New Threading.Thread(Sub()
                                           RegistrationService.Register(fields)
                                           _isSubmitting = False
                                       End Sub)
        ' The form closes without waiting, so Register may still be running after the form has
        ' closed.
        _worker.Start()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Anonymous leaves out the personal fields.
    ''' </summary>
    Private Sub AnonymousCheckBox_CheckedChanged(sender As Object, e As EventArgs)
        For Each box As TextBox In {NameTextBox, EmailTextBox, PositionTextBox}
            ' When Checked is True, the three personal boxes are disabled.
            box.Enabled = Not AnonymousCheckBox.Checked
        Next
    End Sub
End Class

Friend Class FormData
    Friend _rows As String()()
    Friend _isLoaded As Boolean
End Class
