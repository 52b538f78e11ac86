<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegionMappingForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RegionGroupBox = New System.Windows.Forms.GroupBox()
        Me.OneRegionsetRadio = New System.Windows.Forms.RadioButton()
        Me.TwoRegionsetsRadio = New System.Windows.Forms.RadioButton()
        Me.SourceLabel = New System.Windows.Forms.Label()
        Me.SourceComboBox = New System.Windows.Forms.ComboBox()
        Me.TargetLabel = New System.Windows.Forms.Label()
        Me.TargetComboBox = New System.Windows.Forms.ComboBox()
        Me.SourcePosLabel = New System.Windows.Forms.Label()
        Me.SourcePosComboBox = New System.Windows.Forms.ComboBox()
        Me.TargetPosLabel = New System.Windows.Forms.Label()
        Me.TargetPosComboBox = New System.Windows.Forms.ComboBox()
        Me.MeasureModeLabel = New System.Windows.Forms.Label()
        Me.MeasureModeComboBox = New System.Windows.Forms.ComboBox()
        Me.ParameterLabel = New System.Windows.Forms.Label()
        Me.ParameterListBox = New System.Windows.Forms.ListBox()
        Me.SelectCheckBox = New System.Windows.Forms.CheckBox()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.ShowHintButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.RegionGroupBox.SuspendLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RegionGroupBox
        '
        Me.RegionGroupBox.Controls.Add(Me.OneRegionsetRadio)
        Me.RegionGroupBox.Controls.Add(Me.TwoRegionsetsRadio)
        Me.RegionGroupBox.Location = New System.Drawing.Point(12, 8)
        Me.RegionGroupBox.Name = "RegionGroupBox"
        Me.RegionGroupBox.Size = New System.Drawing.Size(388, 45)
        Me.RegionGroupBox.TabIndex = 0
        Me.RegionGroupBox.Text = "Regions"
        '
        'OneRegionsetRadio
        '
        Me.OneRegionsetRadio.AutoSize = True
        Me.OneRegionsetRadio.Location = New System.Drawing.Point(12, 19)
        Me.OneRegionsetRadio.Name = "OneRegionsetRadio"
        Me.OneRegionsetRadio.Size = New System.Drawing.Size(150, 17)
        Me.OneRegionsetRadio.TabIndex = 1
        Me.OneRegionsetRadio.Text = "One region set"
        Me.OneRegionsetRadio.UseVisualStyleBackColor = True
        '
        'TwoRegionsetsRadio
        '
        Me.TwoRegionsetsRadio.AutoSize = True
        Me.TwoRegionsetsRadio.Checked = True
        Me.TwoRegionsetsRadio.Location = New System.Drawing.Point(180, 19)
        Me.TwoRegionsetsRadio.Name = "TwoRegionsetsRadio"
        Me.TwoRegionsetsRadio.Size = New System.Drawing.Size(150, 17)
        Me.TwoRegionsetsRadio.TabIndex = 2
        Me.TwoRegionsetsRadio.Text = "Two region sets"
        Me.TwoRegionsetsRadio.UseVisualStyleBackColor = True
        '
        'SourceLabel
        '
        Me.SourceLabel.AutoSize = True
        Me.SourceLabel.Location = New System.Drawing.Point(12, 65)
        Me.SourceLabel.Name = "SourceLabel"
        Me.SourceLabel.Size = New System.Drawing.Size(110, 13)
        Me.SourceLabel.TabIndex = 3
        Me.SourceLabel.Text = "Source region set:"
        '
        'SourceComboBox
        '
        Me.SourceComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SourceComboBox.Location = New System.Drawing.Point(130, 62)
        Me.SourceComboBox.Name = "SourceComboBox"
        Me.SourceComboBox.Size = New System.Drawing.Size(270, 21)
        Me.SourceComboBox.TabIndex = 4
        '
        'TargetLabel
        '
        Me.TargetLabel.AutoSize = True
        Me.TargetLabel.Location = New System.Drawing.Point(12, 92)
        Me.TargetLabel.Name = "TargetLabel"
        Me.TargetLabel.Size = New System.Drawing.Size(107, 13)
        Me.TargetLabel.TabIndex = 5
        Me.TargetLabel.Text = "Target region set:"
        '
        'TargetComboBox
        '
        Me.TargetComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TargetComboBox.Location = New System.Drawing.Point(130, 89)
        Me.TargetComboBox.Name = "TargetComboBox"
        Me.TargetComboBox.Size = New System.Drawing.Size(270, 21)
        Me.TargetComboBox.TabIndex = 6
        '
        'SourcePosLabel
        '
        Me.SourcePosLabel.AutoSize = True
        Me.SourcePosLabel.Location = New System.Drawing.Point(12, 119)
        Me.SourcePosLabel.Name = "SourcePosLabel"
        Me.SourcePosLabel.Size = New System.Drawing.Size(90, 13)
        Me.SourcePosLabel.TabIndex = 7
        Me.SourcePosLabel.Text = "Source position:"
        '
        'SourcePosComboBox
        '
        Me.SourcePosComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SourcePosComboBox.Location = New System.Drawing.Point(130, 116)
        Me.SourcePosComboBox.Name = "SourcePosComboBox"
        Me.SourcePosComboBox.Size = New System.Drawing.Size(270, 21)
        Me.SourcePosComboBox.TabIndex = 8
        '
        'TargetPosLabel
        '
        Me.TargetPosLabel.AutoSize = True
        Me.TargetPosLabel.Location = New System.Drawing.Point(12, 146)
        Me.TargetPosLabel.Name = "TargetPosLabel"
        Me.TargetPosLabel.Size = New System.Drawing.Size(87, 13)
        Me.TargetPosLabel.TabIndex = 9
        Me.TargetPosLabel.Text = "Target position:"
        '
        'TargetPosComboBox
        '
        Me.TargetPosComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TargetPosComboBox.Location = New System.Drawing.Point(130, 143)
        Me.TargetPosComboBox.Name = "TargetPosComboBox"
        Me.TargetPosComboBox.Size = New System.Drawing.Size(270, 21)
        Me.TargetPosComboBox.TabIndex = 10
        '
        'MeasureModeLabel
        '
        Me.MeasureModeLabel.AutoSize = True
        Me.MeasureModeLabel.Location = New System.Drawing.Point(12, 173)
        Me.MeasureModeLabel.Name = "MeasureModeLabel"
        Me.MeasureModeLabel.Size = New System.Drawing.Size(51, 13)
        Me.MeasureModeLabel.TabIndex = 11
        Me.MeasureModeLabel.Text = "Measure:"
        '
        'MeasureModeComboBox
        '
        Me.MeasureModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MeasureModeComboBox.Location = New System.Drawing.Point(130, 170)
        Me.MeasureModeComboBox.Name = "MeasureModeComboBox"
        Me.MeasureModeComboBox.Size = New System.Drawing.Size(270, 21)
        Me.MeasureModeComboBox.TabIndex = 12
        '
        'ParameterLabel
        '
        Me.ParameterLabel.AutoSize = True
        Me.ParameterLabel.Location = New System.Drawing.Point(12, 200)
        Me.ParameterLabel.Name = "ParameterLabel"
        Me.ParameterLabel.Size = New System.Drawing.Size(110, 13)
        Me.ParameterLabel.TabIndex = 13
        Me.ParameterLabel.Text = "Parameters to copy:"
        '
        'ParameterListBox
        '
        Me.ParameterListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ParameterListBox.Location = New System.Drawing.Point(130, 200)
        Me.ParameterListBox.Name = "ParameterListBox"
        Me.ParameterListBox.Size = New System.Drawing.Size(270, 120)
        Me.ParameterListBox.TabIndex = 14
        '
        'SelectCheckBox
        '
        Me.SelectCheckBox.AutoSize = True
        Me.SelectCheckBox.Location = New System.Drawing.Point(130, 326)
        Me.SelectCheckBox.Name = "SelectCheckBox"
        Me.SelectCheckBox.Size = New System.Drawing.Size(70, 17)
        Me.SelectCheckBox.TabIndex = 15
        Me.SelectCheckBox.Text = "Select all"
        Me.SelectCheckBox.UseVisualStyleBackColor = True
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Location = New System.Drawing.Point(12, 350)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(380, 13)
        Me.NoteLabel.TabIndex = 16
        Me.NoteLabel.Text = ""
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(12, 370)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(0, 13)
        Me.StatusLabel.TabIndex = 17
        Me.StatusLabel.Text = ""
        '
        'PictureBox
        '
        Me.PictureBox.Location = New System.Drawing.Point(12, 380)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox.TabIndex = 18
        '
        'ShowHintButton
        '
        Me.ShowHintButton.Location = New System.Drawing.Point(60, 390)
        Me.ShowHintButton.Name = "ShowHintButton"
        Me.ShowHintButton.Size = New System.Drawing.Size(30, 25)
        Me.ShowHintButton.TabIndex = 19
        Me.ShowHintButton.Text = "?"
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(210, 405)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 20
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(310, 405)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 21
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'RegionMappingForm
        '
        Me.ClientSize = New System.Drawing.Size(420, 450)
        Me.Controls.Add(Me.RegionGroupBox)
        Me.Controls.Add(Me.SourceLabel)
        Me.Controls.Add(Me.SourceComboBox)
        Me.Controls.Add(Me.TargetLabel)
        Me.Controls.Add(Me.TargetComboBox)
        Me.Controls.Add(Me.SourcePosLabel)
        Me.Controls.Add(Me.SourcePosComboBox)
        Me.Controls.Add(Me.TargetPosLabel)
        Me.Controls.Add(Me.TargetPosComboBox)
        Me.Controls.Add(Me.MeasureModeLabel)
        Me.Controls.Add(Me.MeasureModeComboBox)
        Me.Controls.Add(Me.ParameterLabel)
        Me.Controls.Add(Me.ParameterListBox)
        Me.Controls.Add(Me.SelectCheckBox)
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.PictureBox)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "RegionMappingForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pair region sets"
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RegionGroupBox.ResumeLayout(False)
        Me.RegionGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents TargetComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents SourceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TargetPosComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TargetPosLabel As System.Windows.Forms.Label
    Friend WithEvents SourcePosComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SourcePosLabel As System.Windows.Forms.Label
    Friend WithEvents ParameterLabel As System.Windows.Forms.Label
    Friend WithEvents ParameterListBox As System.Windows.Forms.ListBox
    Friend WithEvents SelectCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
    Friend WithEvents OneRegionsetRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RegionGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TwoRegionsetsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents MeasureModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MeasureModeLabel As System.Windows.Forms.Label
End Class
