' Runs a dialog that collects how regions should be paired, either within one region set or
' between a source set and a target set. Load fills both set lists from the main form's region set
' view and offers start, center or end positions and a measure mode. Picking a source, target or
' target position rebuilds the parameter list from the source set and clears select-all. OK copies
' the choices into the Friend fields, which the caller reads after the dialog closes. Cancel
' closes without touching them.
Partial Friend Class RegionMappingForm
    Inherits System.Windows.Forms.Form
    Friend IsOneRegion As Boolean
    Friend IsTwoRegions As Boolean
    Friend IsSelected As Boolean
    Friend SourceIndex As Integer
    Friend TargetIndex As Integer
    Friend SourcePosIndex As Integer
    Friend TargetPosIndex As Integer
    Friend SelectedParams() As Boolean
    ''' <summary>
    ''' Both names keep this resource string until OK succeeds, so a cancelled dialog leaves them at
    ''' this value.
    ''' </summary>
    Friend SourceName As String = ResourceLoader.GetString(7581)
    Friend TargetName As String = ResourceLoader.GetString(7581)
    Friend HintText As String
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

    Private Sub RegionMappingForm_Load(sender As Object, e As EventArgs)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.RsetView, SourceComboBox)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.RsetView, TargetComboBox)
        SourcePosComboBox.Items.AddRange({"Region start", "Region center", "Region end"})
        TargetPosComboBox.Items.AddRange({"Region start", "Region center", "Region end"})
        MeasureModeComboBox.Items.AddRange({"Distance", "Overlap"})
        ' Position indexes follow the item order 0 start, 1 center, 2 end. SourcePosIndex and
        ' TargetPosIndex store them unchanged, so both default to center.
        SourcePosComboBox.SelectedIndex = 1
        TargetPosComboBox.SelectedIndex = 1
        MeasureModeComboBox.SelectedIndex = 0
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub OkButton_Click(sender As Object, e As EventArgs)
        ' With no source chosen, OK does nothing and the dialog stays open. A target is not
        ' checked here, so in two-set mode an empty target still gets through.
        If SourceComboBox.SelectedIndex < 0 Then Exit Sub
        IsOneRegion = OneRegionsetRadio.Checked
        IsTwoRegions = TwoRegionsetsRadio.Checked
        ' The list position goes through RandomHelpers.MapIndex before it is stored. The displayed
        ' order and the set index can therefore differ.
        SourceIndex = CInt(RandomHelpers.MapIndex(SourceComboBox.SelectedIndex))
        ' In one-set mode the target mirrors the source, and the target combo is ignored even if
        ' it still shows a selection.
        TargetIndex = If(IsOneRegion, SourceIndex, CInt(RandomHelpers.MapIndex(TargetComboBox.SelectedIndex)))
        SourcePosIndex = SourcePosComboBox.SelectedIndex
        TargetPosIndex = TargetPosComboBox.SelectedIndex
        SourceName = SourceComboBox.Text
        TargetName = If(IsOneRegion, SourceName, TargetComboBox.Text)
        ' Holds one flag per listed parameter in list order. For example, three parameters with
        ' only the second highlighted give {False, True, False}. An empty list gives an empty
        ' array and IsSelected False.
        SelectedParams = Enumerable.Range(0, ParameterListBox.Items.Count).Select(Function(i) ParameterListBox.GetSelected(i)).ToArray
        IsSelected = SelectedParams.Contains(True)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The parameters of the source set are the ones that can be copied onto the pairs.
    ''' </summary>
    Private Sub ListParameters()
        ParameterListBox.Items.Clear()
        ' Titles are looked up by the raw source list position, not by the MapIndex result that OK
        ' stores.
        ParameterListBox.Items.AddRange(RandomHelpers.ParameterTitles(SourceComboBox.SelectedIndex))
        ' If select-all was checked, this raises CheckedChanged, which deselects every item of the
        ' new list.
        SelectCheckBox.Checked = False
    End Sub

    Private Sub TargetComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' Changing the target also rebuilds the list, so any parameter selection made so far is
        ' lost.
        ListParameters()
    End Sub

    Private Sub SourceComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
        ListParameters()
    End Sub

    Private Sub TargetPosComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
        ListParameters()
    End Sub

    Private Sub SelectCheckBox_CheckedChanged(sender As Object, e As EventArgs)
        ' Every item follows the checkbox state, so unchecking also clears items picked by hand.
        For i As Integer = 0 To ParameterListBox.Items.Count - 1
            ParameterListBox.SetSelected(i, SelectCheckBox.Checked)
        Next
    End Sub

    Private Sub ShowHintButton_Click(sender As Object, e As EventArgs)
        RandomHelpers.hint(3, True)
    End Sub

    ''' <summary>
    ''' With one region set, its regions are paired among themselves.
    ''' </summary>
    Private Sub OneRegionsetRadio_CheckedChanged(sender As Object, e As EventArgs)
        ' The target controls are only disabled, not cleared. OK ignores them while the one-set
        ' radio is checked.
        TargetComboBox.Enabled = Not OneRegionsetRadio.Checked
        TargetPosComboBox.Enabled = Not OneRegionsetRadio.Checked
    End Sub
End Class
