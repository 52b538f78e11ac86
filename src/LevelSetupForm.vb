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

    ''' <summary>
    ''' These arrays start as Nothing; nothing here ties their lengths to _levelCount or to each
    ''' other.
    ''' </summary>
    Friend _levelIds() As Integer, _levelValues() As Integer
    Friend _levelNames() As String
    ''' <summary>
    ''' Both names are Boolean arrays, since the As clause covers the whole declaration.
    ''' </summary>
    Friend _levelRequired(), _levelEnabled() As Boolean
    Friend _levelWeights() As Double
    Friend _levelCombos() As System.Windows.Forms.ComboBox
    Friend _valueCombos() As System.Windows.Forms.ComboBox
    Friend _rangeCombos() As System.Windows.Forms.ComboBox
    Dim Txt() As System.Windows.Forms.Label
    Friend _levelTextBoxes() As System.Windows.Forms.TextBox

End Class
