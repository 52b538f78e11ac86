Partial Class LevelSettingsForm
    Friend IsAddingLevel As Boolean
    Friend IsRanking As Boolean
    ''' <summary>
    ''' Only the OK handler sets this, so closing by Cancel or the window leaves it False.
    ''' </summary>
    Friend IsConfirmed As Boolean
    ''' <summary>
    ''' The level arrays are Nothing until sized, and LevelCount starts at zero.
    ''' </summary>
    Friend LevelCount As Integer = 0
    ''' <summary>
    ''' Index of the most recently added level row.
    ''' </summary>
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

    Private Sub LevelSettingsForm_Load(sender As Object, e As EventArgs)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.RsetView, RsetCombo)
        ' This raises Click and runs AddLevel_Click, so the form opens with one level row already
        ' filled from the selection.
        AddLevel.PerformClick()
    End Sub

    Private Sub CancelClick_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub OkClick_Click(sender As Object, e As EventArgs)
        ' Without a selection, OK does nothing and the form stays open.
        If RsetCombo.SelectedIndex < 0 Then Exit Sub
        For i As Integer = 0 To LevelCount - 1
            ' The arrays take the row values only on OK. Until then they hold the defaults that
            ' ReDim gave them.
            LevelValues(i) = LevelCombos(i).SelectedIndex
            LevelEnabled(i) = LevelChecks(i).Checked
        Next
        IsRanking = ChkAddRanking.Checked
        IsConfirmed = True
        Me.Close()
    End Sub

    Private Sub RsetCombo_SelectedIndexChanged(sender As Object, e As EventArgs)
        For i As Integer = 0 To LevelCount - 1
            ' Clearing the items also clears each row's selection, so the user must pick the
            ' parameters again after changing this selection.
            LevelCombos(i).Items.Clear()
            LevelCombos(i).Items.AddRange(RandomHelpers.ParameterTitles(RsetCombo.SelectedIndex))
        Next
    End Sub

    ''' <summary>
    ''' A level is a row of its label, the parameter to sort by and whether it sorts descending.
    ''' </summary>
    Private Sub AddLevel_Click(sender As Object, e As EventArgs)
        IsAddingLevel = True
        ' Each array grows by one slot and keeps its earlier values. For example, with LevelCount
        ' = 2 the arrays end up with slots 0 to 2.
        ReDim Preserve LevelValues(LevelCount), LevelEnabled(LevelCount), LevelCombos(LevelCount), LevelChecks(LevelCount), LevelLabels(LevelCount)
        ' Rows sit 28 pixels apart, and the shown level number is one more than the index.
        LevelLabels(LevelCount) = New Label With {.Text = "Level " & LevelCount + 1, .Location = New Point(5, 8 + LevelCount * 28), .AutoSize = True}
        LevelCombos(LevelCount) = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(70, 5 + LevelCount * 28), .Width = 200}
        LevelCombos(LevelCount).Items.AddRange(RandomHelpers.ParameterTitles(RsetCombo.SelectedIndex))
        ' The first parameter is preselected only when the list has items.
        If LevelCombos(LevelCount).Items.Count > 0 Then LevelCombos(LevelCount).SelectedIndex = 0
        LevelChecks(LevelCount) = New CheckBox With {.Text = "Descending", .Location = New Point(280, 6 + LevelCount * 28), .AutoSize = True}
        Panel.Controls.AddRange({LevelLabels(LevelCount), LevelCombos(LevelCount), LevelChecks(LevelCount)})
        CurrentLevel = LevelCount
        ' The count rises only after the new row is fully built.
        LevelCount += 1
        IsAddingLevel = False
    End Sub

    Private Sub BtnShowHint_Click(sender As Object, e As EventArgs)
        RandomHelpers.hint(4, True)
    End Sub
End Class
