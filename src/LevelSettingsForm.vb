Partial Class LevelSettingsForm
    Friend IsAddingLevel As Boolean
    Friend IsRanking As Boolean
    Friend IsConfirmed As Boolean
    ''' <summary>
    ''' The level arrays are Nothing until sized, and LevelCount starts at zero.
    ''' </summary>
    Friend LevelCount As Integer = 0
    Friend CurrentLevel As Integer
    Friend LevelValues() As Integer
    Friend LevelEnabled() As Boolean
    Friend LevelCombos() As System.Windows.Forms.ComboBox
    Friend LevelChecks() As System.Windows.Forms.CheckBox
    Private LevelLabels() As System.Windows.Forms.Label

    Public Sub New()
        InitializeComponent()
        ' The handlers are attached after InitializeComponent because the buttons and combo are
        ' Nothing before it runs.
        AddHandler Load, AddressOf LevelSettingsForm_Load
        AddHandler CancelClick.Click, AddressOf CancelClick_Click
        AddHandler OkClick.Click, AddressOf OkClick_Click
        AddHandler RsetCombo.SelectedIndexChanged, AddressOf RsetCombo_SelectedIndexChanged
        AddHandler AddLevel.Click, AddressOf AddLevel_Click
        AddHandler BtnShowHint.Click, AddressOf BtnShowHint_Click
    End Sub
End Class
