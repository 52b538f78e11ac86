Partial Friend Class SelectionDialog
    ''' <summary>
    ''' Accepted and Dismissed are set only by the OK and Cancel handlers before closing, so a form
    ''' closed any other way leaves both False.
    ''' </summary>
    Friend Accepted As Boolean
    Friend Dismissed As Boolean
    Friend Selected() As Boolean
    Friend SelectedName As String
    Friend SelectedText As String
    ''' <summary>
    ''' Keeps 0 until OK is pressed, after which it takes the list's SelectedIndex, which is -1 when
    ''' nothing is selected.
    ''' </summary>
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

    Private Sub CancelButton_Click(sender As Object, e As EventArgs)
        Dismissed = True
        Me.Close()
    End Sub

    Private Sub OkButton_Click(sender As Object, e As EventArgs)
        itemCount = ChoiceListBox.Items.Count
        ' One flag per list item, in list order, True where that item is selected.
        Selected = Enumerable.Range(0, itemCount).Select(Function(i) ChoiceListBox.GetSelected(i)).ToArray
        SelectedIndex = ChoiceListBox.SelectedIndex
        SelectedName = CStr(ChoiceListBox.SelectedItem)
        ' Joins every selected item, e.g. "Red, Blue" when those two are selected.
        SelectedText = String.Join(", ", ChoiceListBox.SelectedItems.Cast(Of Object))
        Accepted = True
        Me.Close()
    End Sub

    Private Sub SelectCheckBox_CheckedChanged(sender As Object, e As EventArgs)
        ' Applies the checkbox state to every item, so checking selects all items and unchecking
        ' clears all of them.
        For itemIndex = 0 To ChoiceListBox.Items.Count - 1
            ChoiceListBox.SetSelected(itemIndex, SelectCheckBox.Checked)
        Next
    End Sub
End Class
