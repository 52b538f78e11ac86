''' <summary>
''' Collects the settings for a position search and the list of charts it runs on. The text boxes
''' give ranges for part A, the gap, part B and the search window, plus a minimum distance, a count
''' and an optional upper limit. Leave handlers keep each min and max pair in order. OK copies every
''' box and check state into the Friend fields, sets _accepted and closes. Cancel closes without
''' setting _accepted, so callers must check it before reading the fields. Each Add click appends a
''' ChartView row.
''' </summary>
Friend Class PositionSearchForm
    ''' <summary>
    ''' Stays Nothing until the first Add. It then grows by one per Add, and each view's slot equals
    ''' the index it was built with.
    ''' </summary>
    Friend _chartViews() As ChartView

    ''' <summary>
    ''' These fields are written only by OK, which passes each box to ReadNumber with 0 as its
    ''' second argument.
    ''' </summary>
    Friend _partAMin As Long
    Friend _partAMax As Long
    Friend _gapMin As Long
    Friend _gapMax As Long
    Friend _partBMin As Long
    Friend _partBMax As Long
    Friend _searchWindowMin As Long
    Friend _searchWindowMax As Long
    Friend _minimumDistance As Long
    Friend _positionsCount As Long
    Friend _upperLimit As Long
    Friend _counter12 As Long

    Friend _composed As Boolean
    Friend _logValues As Boolean
    Friend _bothDirections As Boolean
    Friend _useUpperLimit As Boolean
    ''' <summary>
    ''' OK is the only code here that sets this to True.
    ''' </summary>
    Friend _accepted As Boolean
    Friend _ratio As Double

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf PositionSearchForm_Load
        AddHandler AddButton.Click, AddressOf AddButton_Click
        AddHandler CancelButton.Click, AddressOf CancelButton_Click
        AddHandler OkButton.Click, AddressOf OkButton_Click
        AddHandler PositionsCountBox.Leave, AddressOf ValueBox_Leave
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

    Private Sub PositionSearchForm_Load(sender As Object, e As EventArgs)
        ' Setup of the form on load runs through a MainPanel that holds a reference back to this
        ' form.
        Dim preview As New MainPanel With {.SearchForm = Me}
        preview.LoadHandler.Invoke(sender, e)
    End Sub

    Private Sub AddButton_Click(sender As Object, e As EventArgs)
        ' With no rows the count is 0. ReDim Preserve (count) then gives length count + 1, so the
        ' new view takes the last slot. For example, with two rows, count is 2 and the new view is
        ' index 2, drawn at y = 2 * 28 + 3 = 59.
        Dim count As Integer = If(_chartViews Is Nothing, 0, _chartViews.Length)
        ReDim Preserve _chartViews(count)
        _chartViews(count) = New ChartView(Me, count)
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub OkButton_Click(sender As Object, e As EventArgs)
        ' The position of each box here must match the values index read below. Reordering this
        ' array shifts every field. UpperLimitBox is read even when it is disabled.
        Dim boxes() As TextBox = {PartAMinBox, PartAMaxBox, GapMinBox, GapMaxBox, PartBMinBox, PartBMaxBox, SearchWindowMinBox, SearchWindowMaxBox, MinimumDistanceBox, PositionsCountBox, UpperLimitBox}
        Dim values() As Long = boxes.Select(Function(b) RandomHelpers.ReadNumber(b, 0)).ToArray
        _partAMin = values(0) : _partAMax = values(1) : _gapMin = values(2) : _gapMax = values(3)
        _partBMin = values(4) : _partBMax = values(5) : _searchWindowMin = values(6) : _searchWindowMax = values(7)
        _minimumDistance = values(8) : _positionsCount = values(9) : _upperLimit = values(10)
        _composed = ComposedRadio.Checked
        _logValues = LogCheckBox.Checked
        _bothDirections = BothDirectionsCheckBox.Checked
        _useUpperLimit = UpperLimitCheckBox.Checked
        _accepted = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' A box left with no whole number of 0 or more falls back to 0; in each min and max pair the
    ''' other box follows the one just left, so min never passes max.
    ''' </summary>
    Private Sub ValueBox_Leave(sender As Object, e As EventArgs)
        Dim box As TextBox = DirectCast(sender, TextBox)
        Dim value As Long = RandomHelpers.ReadNumber(box, 0)
        For Each pair() As TextBox In {({PartAMinBox, PartAMaxBox}), ({GapMinBox, GapMaxBox}), ({PartBMinBox, PartBMaxBox}), ({SearchWindowMinBox, SearchWindowMaxBox})}
            ' Val compares the two texts as numbers. When min ends up above max, the box of the
            ' pair that was not just left takes the left box's value. For example, leaving
            ' PartAMaxBox at 10 while PartAMinBox shows 30 sets PartAMinBox to 10.
            If Val(pair(0).Text) > Val(pair(1).Text) Then
                If box Is pair(0) Then pair(1).Text = CStr(value) Else pair(0).Text = CStr(value)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The composed pattern adds part B and the gap before it.
    ''' </summary>
    Private Sub ModeRadio_CheckedChanged(sender As Object, e As EventArgs)
        SectionPanel3.Visible = ComposedRadio.Checked
    End Sub

    Private Sub UpperLimitCheckBox_CheckedChanged(sender As Object, e As EventArgs)
        ' Only the check box makes the limit editable. _useUpperLimit tells callers whether to
        ' honour _upperLimit.
        UpperLimitBox.Enabled = UpperLimitCheckBox.Checked
    End Sub

    Private Sub ShowHintButton_Click(sender As Object, e As EventArgs)
        RandomHelpers.hint(5, True)
    End Sub
End Class

Partial Friend Class ChartView
    Friend _thumbnailBox As New PictureBox
    Friend _firstCombo As New ComboBox
    Friend _secondCombo As New ComboBox
    Friend _titleLabel As New Label
    Friend _valueLabel As New Label
    Friend _values(500) As Long
    Friend _chartBox As New PictureBox
    Friend _actionButton As New Button
    Friend _owner As PositionSearchForm
    ''' <summary>
    ''' Zero-based row position. It sets the vertical offset and the "Chart n" title, which is one
    ''' higher.
    ''' </summary>
    Private _index As Long
    ''' <summary>
    ''' Starts False, so a new chart is out of the search.
    ''' </summary>
    Private _active As Boolean
    ''' <summary>
    ''' The handlers are kept as fields so the same delegate instances stay attached. Chart_Click
    ''' serves both MouseClick and Click because it takes plain EventArgs.
    ''' </summary>
    Friend _chartMouseHandler As New MouseEventHandler(AddressOf Chart_Click)
    Friend _clickHandler As New EventHandler(AddressOf Chart_Click)
    Friend _changeHandler As New EventHandler(AddressOf Selection_Changed)

    ''' <summary>
    ''' A row of the form's chart list: region set, parameter, the chart and a button that takes
    ''' the chart into the search or out of it.
    ''' </summary>
    Friend Sub New(ByVal owner As PositionSearchForm, ByVal index As Long)
        _owner = owner
        _index = index
        ' Rows sit 28 pixels apart below a 3-pixel margin: index 0 at y 3, index 1 at y 31.
        Dim y As Integer = CInt(index) * 28 + 3
        _titleLabel.SetBounds(3, y + 3, 50, 15)
        _titleLabel.Text = "Chart " & index + 1
        _firstCombo.SetBounds(55, y, 110, 21)
        _secondCombo.SetBounds(170, y, 80, 21)
        _firstCombo.DropDownStyle = ComboBoxStyle.DropDownList
        _secondCombo.DropDownStyle = ComboBoxStyle.DropDownList
        _chartBox.SetBounds(255, y, 30, 21)
        _chartBox.BackColor = Color.LightGray
        _thumbnailBox.SetBounds(290, y, 21, 21)
        _actionButton.SetBounds(315, y, 30, 21)
        _actionButton.Text = "In"
        _valueLabel.SetBounds(170, y + 22, 80, 0)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.RsetView, _firstCombo)
        ' Runs once before the handlers are attached. This fills the parameter list and selects
        ' its default without firing SelectedIndexChanged back into this method.
        Selection_Changed(_firstCombo, EventArgs.Empty)
        AddHandler _firstCombo.SelectedIndexChanged, _changeHandler
        AddHandler _secondCombo.SelectedIndexChanged, _changeHandler
        AddHandler _chartBox.MouseClick, _chartMouseHandler
        AddHandler _actionButton.Click, _clickHandler
        ' The controls appear only once they are added to the owner's panel.
        owner.SectionPanel9.Controls.AddRange({_titleLabel, _firstCombo, _secondCombo, _chartBox, _thumbnailBox, _actionButton, _valueLabel})
    End Sub

    ''' <summary>
    ''' A click on the chart or on its button takes the chart into the search, or out again.
    ''' </summary>
    Friend Sub Chart_Click(sender As Object, e As EventArgs)
        ' Every click flips the state, and the colour and button text follow it.
        _active = Not _active
        _chartBox.BackColor = If(_active, Color.SteelBlue, Color.LightGray)
        _actionButton.Text = If(_active, "Out", "In")
    End Sub

    ''' <summary>
    ''' A new region set lists its parameters.
    ''' </summary>
    Friend Sub Selection_Changed(sender As Object, e As EventArgs)
        If sender Is _firstCombo Then
            _secondCombo.Items.Clear()
            ' Each change of region set rebuilds the whole parameter list, dropping any earlier
            ' parameter choice.
            _secondCombo.Items.AddRange(RandomHelpers.ParameterTitles(_firstCombo.SelectedIndex))
            ' Defaults to the last parameter. With three titles, index 2 is chosen. An empty list
            ' leaves nothing selected.
            If _secondCombo.Items.Count > 0 Then _secondCombo.SelectedIndex = _secondCombo.Items.Count - 1
        End If
        ' Runs for either combo, so the label always shows the current parameter title.
        _valueLabel.Text = _secondCombo.Text
    End Sub
End Class
