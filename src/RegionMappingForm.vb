Partial Friend Class RegionMappingForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Integers start at 0, so an index never set reads as the first list entry.
    ''' </summary>
    Friend IsOneRegion As Boolean
    Friend IsTwoRegions As Boolean
    Friend IsSelected As Boolean
    Friend SourceIndex As Integer
    Friend TargetIndex As Integer
    Friend SourcePosIndex As Integer
    Friend TargetPosIndex As Integer
    ''' <summary>
    ''' Nothing until assigned; check before indexing.
    ''' </summary>
    Friend SelectedParams() As Boolean
    ''' <summary>
    ''' Both names default to the same resource text.
    ''' </summary>
    Friend SourceName As String = ResourceLoader.GetString(7581)
    Friend TargetName As String = ResourceLoader.GetString(7581)
    Friend HintText As String
    ''' <summary>
    ''' Handlers are attached after InitializeComponent, which creates the controls they bind to.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Load, AddressOf RegionMappingForm_Load
        AddHandler CancelButton.Click, AddressOf CancelButton_Click
        AddHandler OkButton.Click, AddressOf OkButton_Click
        AddHandler TargetComboBox.SelectedIndexChanged, AddressOf TargetComboBox_SelectedIndexChanged
        AddHandler SourceComboBox.SelectedIndexChanged, AddressOf SourceComboBox_SelectedIndexChanged
        AddHandler TargetPosComboBox.SelectedIndexChanged, AddressOf TargetPosComboBox_SelectedIndexChanged
        AddHandler SelectCheckBox.CheckedChanged, AddressOf SelectCheckBox_CheckedChanged
        AddHandler ShowHintButton.Click, AddressOf ShowHintButton_Click
        AddHandler OneRegionsetRadio.CheckedChanged, AddressOf OneRegionsetRadio_CheckedChanged
    End Sub
End Class
