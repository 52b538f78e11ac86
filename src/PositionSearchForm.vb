Friend Class PositionSearchForm
    Friend _chartViews() As ChartView

    Friend _counter1 As Long
    Friend _counter2 As Long
    Friend _counter3 As Long
    Friend _counter4 As Long
    Friend _counter5 As Long
    Friend _counter6 As Long
    Friend _counter7 As Long
    Friend _counter8 As Long
    Friend _counter9 As Long
    Friend _counter10 As Long
    Friend _counter11 As Long
    Friend _counter12 As Long

    Friend _flag1 As Boolean
    Friend _flag2 As Boolean
    Friend _flag3 As Boolean
    Friend _flag4 As Boolean
    Friend _flag5 As Boolean
    Friend _ratio As Double

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent, because the controls are Nothing
        ' before it and AddHandler would throw.
        AddHandler Load, AddressOf PositionSearchForm_Load
        AddHandler AddButton.Click, AddressOf AddButton_Click
        AddHandler CancelButton.Click, AddressOf CancelButton_Click
        AddHandler OkButton.Click, AddressOf OkButton_Click
        AddHandler PositionsCountBox.Leave, AddressOf ValueBox_Leave
        ' Both radios share one handler. When they sit in one container, a single switch raises it
        ' for the cleared radio and the set one, so it runs twice.
        AddHandler ComposedRadio.CheckedChanged, AddressOf ModeRadio_CheckedChanged
        AddHandler SimpleRadio.CheckedChanged, AddressOf ModeRadio_CheckedChanged
        AddHandler SearchWindowMaxBox.Leave, AddressOf ValueBox_Leave
        AddHandler GapMinBox.Leave, AddressOf ValueBox_Leave
        AddHandler GapMaxBox.Leave, AddressOf ValueBox_Leave
        AddHandler PartBMinBox.Leave, AddressOf ValueBox_Leave
        AddHandler PartBMaxBox.Leave, AddressOf ValueBox_Leave
        AddHandler SearchWindowMinBox.Leave, AddressOf ValueBox_Leave
        AddHandler PartAMinBox.Leave, AddressOf ValueBox_Leave
        AddHandler PartAMaxBox.Leave, AddressOf ValueBox_Leave
        AddHandler MinimumDistanceBox.Leave, AddressOf ValueBox_Leave
        AddHandler UpperLimitCheckBox.CheckedChanged, AddressOf UpperLimitCheckBox_CheckedChanged
        AddHandler ShowHintButton.Click, AddressOf ShowHintButton_Click
    End Sub
End Class

Partial Friend Class ChartView
    Friend _thumbnailBox As New PictureBox
    Friend _firstCombo As New ComboBox
    Friend _secondCombo As New ComboBox
    Friend _titleLabel As New Label
    Friend _valueLabel As New Label
    ''' <summary>
    ''' An upper bound of 500 gives 501 slots, indexes 0 to 500.
    ''' </summary>
    Friend _values(500) As Long
    Friend _chartBox As New PictureBox
    Friend _actionButton As New Button
    Friend _owner As PositionSearchForm
    Private _index As Long
    Private _active As Boolean
    ''' <summary>
    ''' Kept as fields so the same delegate instance can be passed to RemoveHandler, since a fresh
    ''' AddressOf may not match it.
    ''' </summary>
    Friend _chartMouseHandler As New MouseEventHandler(AddressOf Chart_Click)
    Friend _clickHandler As New EventHandler(AddressOf Chart_Click)
    Friend _changeHandler As New EventHandler(AddressOf Selection_Changed)
End Class
