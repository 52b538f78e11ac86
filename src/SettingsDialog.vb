Partial Friend Class SettingsDialog
    Friend IsFirstRun As Boolean
    Friend IsChanged As Boolean
    Friend IsLocked As Boolean
    ''' <summary>
    ''' IsActive is the only flag here that starts as True.
    ''' </summary>
    Friend IsActive As Boolean = True
    Friend IsDirty As Boolean
    Private comboNames As Label()
    Private labelPositions As Label()
    Friend Mode As Integer
    Friend Title As String
    Friend CurrentPage As Integer = 0
    Friend Count As Integer = 0
    Friend Selection As Integer = 0
    Friend Flags() As Boolean
    Friend WidthSteps() As Integer
    Friend HeightSteps() As Integer
    Friend XValues() As Integer
    Friend YValues() As Integer
    Friend Ticks() As Integer
    Friend Offsets() As Integer
    Friend Bounds() As Integer
    Friend Caption As String = ResourceLoader.GetString(31002)
    Private LabelPoint As Point
    ''' <summary>
    ''' With no unit given, the size 9 is in points.
    ''' </summary>
    Private Label1Font As Font = New Font(ResourceLoader.GetString(410), 9)
    ''' <summary>
    ''' The declared bound is the upper index, so this holds 101 widths.
    ''' </summary>
    Private labelTextWidth(100) As Integer
    Private barChartBitmap As Bitmap
    Private barChartGraphics As Graphics

    ''' <summary>
    ''' The handlers are attached after InitializeComponent, because the controls exist only from
    ''' then on.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler SelectAllCheckBox.CheckedChanged, AddressOf SelectAllCheckBox_CheckedChanged
        AddHandler CancelButton.Click, AddressOf CancelButton_Click
        AddHandler OkButton.Click, AddressOf OkButton_Click
        AddHandler PreviewBox.MouseClick, AddressOf PreviewBox_MouseClick
        AddHandler PreviewBox.MouseMove, AddressOf PreviewBox_MouseMove
    End Sub

End Class
