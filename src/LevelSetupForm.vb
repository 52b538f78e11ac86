' Builds a setup form with one editable row per parameter title, created in code when the form
' loads. Each row's label, three drop-down lists and weight text box sit in parallel arrays, so
' the row's data and controls all share index i. _isReady turns True only after every row has been
' built and placed on LevelPanel.
Partial Class LevelSetupForm
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.Load, AddressOf LevelSetupForm_Load
    End Sub
    Friend _isReady As Boolean, _isModified As Boolean
    Friend _levelIndex As Integer = 0
    Friend _levelCount As Integer, _selectedLevel As Integer

    Friend _levelIds() As Integer, _levelValues() As Integer
    Friend _levelNames() As String
    Friend _levelRequired(), _levelEnabled() As Boolean
    Friend _levelWeights() As Double
    Friend _levelCombos() As System.Windows.Forms.ComboBox
    Friend _valueCombos() As System.Windows.Forms.ComboBox
    Friend _rangeCombos() As System.Windows.Forms.ComboBox
    Dim Txt() As System.Windows.Forms.Label
    Friend _levelTextBoxes() As System.Windows.Forms.TextBox

    ''' <summary>
    ''' One level row for each parameter of the main window's current region set: its name, how
    ''' values score, what range they score over and a weight.
    ''' </summary>
    Private Sub LevelSetupForm_Load(sender As Object, e As EventArgs)
        ' With no current cell in RsetView, index 0 is used; otherwise the row of the current cell
        ' address picks which titles to read.
        Dim titles() As String = RandomHelpers.ParameterTitles(If(ApplicationHost.MainForm.RsetView.CurrentCell Is Nothing, 0, ApplicationHost.MainForm.RsetView.CurrentCellAddress.Y))
        _levelCount = titles.Length
        ' Every array is sized from the title count. With zero titles the upper bound is -1, which
        ' gives empty arrays and skips the loop. _levelValues and _levelRequired are sized here
        ' but not filled below, so they keep 0 and False.
        ReDim _levelIds(_levelCount - 1), _levelValues(_levelCount - 1), _levelNames(_levelCount - 1), _levelRequired(_levelCount - 1), _levelEnabled(_levelCount - 1), _levelWeights(_levelCount - 1)
        ReDim _levelCombos(_levelCount - 1), _valueCombos(_levelCount - 1), _rangeCombos(_levelCount - 1), Txt(_levelCount - 1), _levelTextBoxes(_levelCount - 1)
        For i As Integer = 0 To _levelCount - 1
            _levelIds(i) = i
            _levelNames(i) = titles(i)
            _levelEnabled(i) = True
            _levelWeights(i) = 1
            ' Rows are 28 pixels apart. For example, row 2's label is at y = 8 + 2 * 28 = 64,
            ' while its boxes are at y = 5 + 56 = 61, three pixels higher.
            Txt(i) = New Label With {.Text = titles(i), .Location = New Point(5, 8 + i * 28), .Width = 110}
            _levelCombos(i) = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(120, 5 + i * 28), .Width = 90}
            _levelCombos(i).Items.AddRange({"Use", "Ignore"})
            _valueCombos(i) = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(215, 5 + i * 28), .Width = 100}
            _valueCombos(i).Items.AddRange({"High is best", "Low is best"})
            _rangeCombos(i) = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(320, 5 + i * 28), .Width = 90}
            _rangeCombos(i).Items.AddRange({"Rank", "Value"})
            ' Each weight starts as the text "1", matching the value stored in _levelWeights.
            _levelTextBoxes(i) = New TextBox With {.Text = "1", .Location = New Point(415, 5 + i * 28), .Width = 50}
            ' Each list starts on its first entry, so a new row reads Use, High is best, Rank.
            _levelCombos(i).SelectedIndex = 0
            _valueCombos(i).SelectedIndex = 0
            _rangeCombos(i).SelectedIndex = 0
            LevelPanel.Controls.AddRange({Txt(i), _levelCombos(i), _valueCombos(i), _rangeCombos(i), _levelTextBoxes(i)})
        Next
        ' This is set last, so it is True only once every row exists.
        _isReady = True
    End Sub

End Class
