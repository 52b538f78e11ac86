Partial Friend Class SelectionDialog
    Friend Accepted As Boolean
    Friend Dismissed As Boolean
    Friend Selected() As Boolean
    Friend SelectedName As String
    Friend SelectedText As String
    Friend SelectedIndex As Integer = 0
    Private itemIndex As Integer
    Private itemCount As Integer

    ''' <summary>
    ''' The handlers are attached after InitializeComponent, because the controls exist only from
    ''' then on.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler CancelButton.Click, AddressOf CancelButton_Click
        AddHandler OkButton.Click, AddressOf OkButton_Click
        AddHandler SelectCheckBox.CheckedChanged, AddressOf SelectCheckBox_CheckedChanged
    End Sub
End Class
