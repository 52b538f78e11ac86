' Lets the user pick a region set and one of its parameters, choose sum, average or weighted
' average, and enter an ignore value, then builds a new region set and fills it on a background
' thread. Load lists the region sets and preselects the row that is current in the main grid.
' Changing the region refills the parameter list. OK copies the control values into the Friend
' fields, creates the new set, hands those values to a RunContext and starts its Run.
' _dialogClosed and _cancelled record how the dialog ended.
Imports App
Namespace Global.EaSeq
Public Class CondenseRegions
    ''' <summary>
    ''' Filled from the controls in OkButton_Click and then copied to the runner, with _ignoreValue
    ''' becoming _minimumKbp.
    ''' </summary>
    Friend _selectedRegionIndex As Long, _selectedItemIndex As Long, _newRegionIndex As Long, _ignoreValue As Long
    Friend _dialogClosed As Boolean, _cancelled As Boolean, _useSum As Boolean, _useAverage As Boolean, _useWeightedAverage As Boolean

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub CondenseRegions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            _selectedRegionIndex = 0
            If Not IsNothing(ApplicationHost.MainForm.RsetView.CurrentCell) Then
                ' The grid row is mapped through MapIndex before use, just as the combo box index
                ' is mapped in the other handlers.
                _selectedRegionIndex = CLng(RandomHelpers.MapIndex(ApplicationHost.MainForm.RsetView.CurrentCellAddress.Y))
            End If
            For i As Long = 0 To AppState.RegionSetCount - 1
                ' Items are added in loop order, and any index that MapIndex maps to -1 is
                ' skipped.
                If RandomHelpers.MapIndex(i) > -1 Then RegionsComboBox.Items.Add(AppState.RegionSets(RandomHelpers.MapIndex(i))._outputPath & "")
            Next

            ' Clamps to the last set, so with 3 sets an index of 5 becomes 2.
            If _selectedRegionIndex >= AppState.RegionSetCount Then _selectedRegionIndex = AppState.RegionSetCount - 1

            ' Setting SelectedIndex raises SelectedIndexChanged, which fills the parameter list.
            If Not IsNothing(ApplicationHost.MainForm.RsetView.CurrentCell) Then RegionsComboBox.SelectedIndex = ApplicationHost.MainForm.RsetView.CurrentCellAddress.Y

        Catch
            ' Any failure during load asks the user whether to go on, and answering No closes the
            ' dialog.
            If MsgBox("Some variables were uncorrectly initialized. This usually has no effect on the performance of the program. Do you wish to continue?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Me.Close()
        End Try
    End Sub
    Private Sub RegionsComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RegionsComboBox.SelectedIndexChanged
        Try
            _selectedRegionIndex = RandomHelpers.MapIndex(RegionsComboBox.SelectedIndex)
            PopulateParamItems()
        Catch
            If MsgBox("Some variables were uncorrectly initialized. This usually has no effect on the performance of the program. Do you wish to continue?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Me.Close()
        End Try
    End Sub
    Friend Sub PopulateParamItems()
        ParamComboBox.Items.Clear()
        ' _rowIndex serves as the parameter count, so a set below 1 leaves the list empty.
        If AppState.RegionSets(_selectedRegionIndex)._rowIndex < 1 Then Exit Sub
        ' Null records and records with null titles are skipped.
        For Each record As ParameterRecord In AppState.RegionSets(_selectedRegionIndex)._records
            If Not IsNothing(record) Then
                If Not IsNothing(record._title) Then
                    ParamComboBox.Items.Add(record._title)
                End If
            End If
        Next
        If AppState.RegionSets(_selectedRegionIndex)._rowIndex >= 1 Then ParamComboBox.SelectedIndex = 0
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Me.Close()
        ' Both flags are set after Close, so the caller can tell the dialog was cancelled.
        _dialogClosed = True
        _cancelled = True
    End Sub

    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click

        Try
            _selectedRegionIndex = RandomHelpers.MapIndex(RegionsComboBox.SelectedIndex)
            _selectedItemIndex = ParamComboBox.SelectedIndex
            ' If the text does not parse, _ignoreValue is left at 0.
            Long.TryParse(IgnoreTextBox.Text, _ignoreValue)
            ' Each flag is only ever set to True here and is never cleared.
            If SumRadioButton.Checked Then _useSum = True
            If AverageRadioButton.Checked Then _useAverage = True

            If WeightedAverageRadioButton.Checked Then
                _useWeightedAverage = True
            End If
            Me.Close()
            _dialogClosed = True

            ' The calculation starts only when a region set and one of its parameters were chosen.
            If _cancelled = False And _selectedRegionIndex > -1 And _selectedItemIndex > -1 Then
                Dim runner As New RunContext

                ' CreateRegionSet returns the index of the new set, which then becomes the
                ' runner's target.
                _newRegionIndex = RandomHelpers.CreateRegionSet()
                Dim rsetInfo As WorkerState2 = AppState.RegionSets(_newRegionIndex)
                rsetInfo._outputPath = AppState.RegionSets(_selectedRegionIndex)._outputPath & ": " & AppState.RegionSets(_selectedRegionIndex)._records(_selectedItemIndex)._title

                ' The new set has two more rows than the source. For example, a source with 4
                ' parameters gives 6 rows: rows 0 to 3 take the source titles, and rows 4 and 5
                ' hold the two result titles.
                rsetInfo._rowIndex = AppState.RegionSets(_selectedRegionIndex)._rowIndex + 2
                rsetInfo._pageCount = AppState.RegionSets(_selectedRegionIndex)._pageCount
                ReDim Preserve rsetInfo._records(0 To rsetInfo._rowIndex - 1)

                For i As Long = 0 To rsetInfo._rowIndex - 1
                    rsetInfo._records(i) = New ParameterRecord(rsetInfo._pageCount, True)
                    If i < rsetInfo._rowIndex - 2 Then
                        rsetInfo._records(i)._title = AppState.RegionSets(_selectedRegionIndex)._records(i)._title
                    End If
                Next

                ' The last two records are replaced with fresh ones and given the result titles.
                rsetInfo._records(rsetInfo._rowIndex - 2) = New ParameterRecord(rsetInfo._pageCount, True)
                rsetInfo._records(rsetInfo._rowIndex - 2)._title = "-Not weight averaged-"
                rsetInfo._records(rsetInfo._rowIndex - 1) = New ParameterRecord(rsetInfo._pageCount, True)
                rsetInfo._records(rsetInfo._rowIndex - 1)._title = "-Weight averaged-"

                ' The runner reads its inputs from the fields below, so they must all be set
                ' before Start.
                Dim worker As New System.Threading.Thread(AddressOf runner.Run)
                ' The thread and its start time are stored on the new set before it starts.
                AppState.RegionSets(_newRegionIndex)._worker = worker
                AppState.RegionSets(_newRegionIndex)._startedAt = Now
                runner._targetSet = _newRegionIndex
                runner._parameterIndex = _selectedItemIndex
                runner._sourceSet = _selectedRegionIndex
                runner._useSum = _useSum
                runner._useAverage = _useAverage
                runner._weightedAverage = _useWeightedAverage
                runner._minimumKbp = _ignoreValue
                worker.Priority = Threading.ThreadPriority.Lowest
                ' OK returns right after Start and does not wait for the thread to finish.
                worker.Start()
            End If
        Catch ex As Exception
            ' Any error while building or starting the set is logged, and the dialog is closed.
            RandomHelpers.LogMessage("Error: " & RandomHelpers.LogMessage(ex.ToString), True)
            Me.Close()
        End Try


    End Sub

    Private Sub IgnoreTextBox_TextChanged(sender As Object, e As EventArgs) Handles IgnoreTextBox.TextChanged
        Dim ignoreSize As Long
        Long.TryParse(IgnoreTextBox.Text, ignoreSize)

        ' Clamps the value to the range 0 to 100. For example, "250" becomes 100 and "abc" becomes
        ' 0. Writing the value back raises TextChanged again, and that pass leaves it unchanged.
        If ignoreSize < 0 Then ignoreSize = 0
        If ignoreSize > 100 Then ignoreSize = 100
        IgnoreTextBox.Text = ignoreSize
    End Sub

    Private Sub ShowHintButton_Click(sender As Object, e As EventArgs) Handles ShowHintButton.Click
        RandomHelpers.hint(17, True)
    End Sub
End Class
End Namespace
