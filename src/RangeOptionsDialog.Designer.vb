<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RangeOptionsDialog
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
        Me.StartModeLabel = New System.Windows.Forms.Label()
        Me.StartModeCombo = New System.Windows.Forms.ComboBox()
        Me.GsetLabel = New System.Windows.Forms.Label()
        Me.GsetCombo = New System.Windows.Forms.ComboBox()
        Me.OffsetLabel = New System.Windows.Forms.Label()
        Me.StartOffsetTextBox = New System.Windows.Forms.TextBox()
        Me.StartPosCombo = New System.Windows.Forms.ComboBox()
        Me.StartLabel = New System.Windows.Forms.Label()
        Me.EndOffsetTextBox = New System.Windows.Forms.TextBox()
        Me.EndLabel = New System.Windows.Forms.Label()
        Me.EndModeCombo = New System.Windows.Forms.ComboBox()
        Me.ModeLabel = New System.Windows.Forms.Label()
        Me.EndPosCombo = New System.Windows.Forms.ComboBox()
        Me.PositionLabel = New System.Windows.Forms.Label()
        Me.FeatureCombo = New System.Windows.Forms.ComboBox()
        Me.ValueLabel = New System.Windows.Forms.Label()
        Me.RangeLabel = New System.Windows.Forms.Label()
        Me.MinSizeTextBox = New System.Windows.Forms.TextBox()
        Me.MinSizeLabel = New System.Windows.Forms.Label()
        Me.MaxSizeTextBox = New System.Windows.Forms.TextBox()
        Me.MaxSizeLabel = New System.Windows.Forms.Label()
        Me.UnitLabel = New System.Windows.Forms.Label()
        Me.PreviewBox = New System.Windows.Forms.PictureBox()
        Me.CanonicalLabel = New System.Windows.Forms.Label()
        Me.UseCanonicalCheckBox = New System.Windows.Forms.CheckBox()
        Me.CanonicalNoteLabel = New System.Windows.Forms.Label()
        Me.ShowHintButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        CType(Me.PreviewBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StartModeLabel
        '
        Me.StartModeLabel.AutoSize = True
        Me.StartModeLabel.Location = New System.Drawing.Point(12, 15)
        Me.StartModeLabel.Name = "StartModeLabel"
        Me.StartModeLabel.Size = New System.Drawing.Size(145, 13)
        Me.StartModeLabel.TabIndex = 0
        Me.StartModeLabel.Text = "Start mode:"
        '
        'StartModeCombo
        '
        Me.StartModeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StartModeCombo.Location = New System.Drawing.Point(162, 12)
        Me.StartModeCombo.Name = "StartModeCombo"
        Me.StartModeCombo.Size = New System.Drawing.Size(240, 21)
        Me.StartModeCombo.TabIndex = 1
        '
        'GsetLabel
        '
        Me.GsetLabel.AutoSize = True
        Me.GsetLabel.Location = New System.Drawing.Point(12, 42)
        Me.GsetLabel.Name = "GsetLabel"
        Me.GsetLabel.Size = New System.Drawing.Size(145, 13)
        Me.GsetLabel.TabIndex = 2
        Me.GsetLabel.Text = "Gene set:"
        '
        'GsetCombo
        '
        Me.GsetCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GsetCombo.Location = New System.Drawing.Point(162, 39)
        Me.GsetCombo.Name = "GsetCombo"
        Me.GsetCombo.Size = New System.Drawing.Size(240, 21)
        Me.GsetCombo.TabIndex = 3
        '
        'OffsetLabel
        '
        Me.OffsetLabel.AutoSize = True
        Me.OffsetLabel.Location = New System.Drawing.Point(12, 69)
        Me.OffsetLabel.Name = "OffsetLabel"
        Me.OffsetLabel.Size = New System.Drawing.Size(145, 13)
        Me.OffsetLabel.TabIndex = 4
        Me.OffsetLabel.Text = "Offset:"
        '
        'StartOffsetTextBox
        '
        Me.StartOffsetTextBox.Location = New System.Drawing.Point(162, 66)
        Me.StartOffsetTextBox.Name = "StartOffsetTextBox"
        Me.StartOffsetTextBox.Size = New System.Drawing.Size(240, 21)
        Me.StartOffsetTextBox.TabIndex = 5
        '
        'StartPosCombo
        '
        Me.StartPosCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StartPosCombo.Location = New System.Drawing.Point(162, 93)
        Me.StartPosCombo.Name = "StartPosCombo"
        Me.StartPosCombo.Size = New System.Drawing.Size(240, 21)
        Me.StartPosCombo.TabIndex = 6
        '
        'StartLabel
        '
        Me.StartLabel.AutoSize = True
        Me.StartLabel.Location = New System.Drawing.Point(12, 123)
        Me.StartLabel.Name = "StartLabel"
        Me.StartLabel.Size = New System.Drawing.Size(145, 13)
        Me.StartLabel.TabIndex = 7
        Me.StartLabel.Text = "Start:"
        '
        'EndOffsetTextBox
        '
        Me.EndOffsetTextBox.Location = New System.Drawing.Point(162, 120)
        Me.EndOffsetTextBox.Name = "EndOffsetTextBox"
        Me.EndOffsetTextBox.Size = New System.Drawing.Size(240, 21)
        Me.EndOffsetTextBox.TabIndex = 8
        '
        'EndLabel
        '
        Me.EndLabel.AutoSize = True
        Me.EndLabel.Location = New System.Drawing.Point(12, 150)
        Me.EndLabel.Name = "EndLabel"
        Me.EndLabel.Size = New System.Drawing.Size(145, 13)
        Me.EndLabel.TabIndex = 9
        Me.EndLabel.Text = "End:"
        '
        'EndModeCombo
        '
        Me.EndModeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndModeCombo.Location = New System.Drawing.Point(162, 147)
        Me.EndModeCombo.Name = "EndModeCombo"
        Me.EndModeCombo.Size = New System.Drawing.Size(240, 21)
        Me.EndModeCombo.TabIndex = 10
        '
        'ModeLabel
        '
        Me.ModeLabel.AutoSize = True
        Me.ModeLabel.Location = New System.Drawing.Point(12, 177)
        Me.ModeLabel.Name = "ModeLabel"
        Me.ModeLabel.Size = New System.Drawing.Size(145, 13)
        Me.ModeLabel.TabIndex = 11
        Me.ModeLabel.Text = "Mode:"
        '
        'EndPosCombo
        '
        Me.EndPosCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndPosCombo.Location = New System.Drawing.Point(162, 174)
        Me.EndPosCombo.Name = "EndPosCombo"
        Me.EndPosCombo.Size = New System.Drawing.Size(240, 21)
        Me.EndPosCombo.TabIndex = 12
        '
        'PositionLabel
        '
        Me.PositionLabel.AutoSize = True
        Me.PositionLabel.Location = New System.Drawing.Point(12, 204)
        Me.PositionLabel.Name = "PositionLabel"
        Me.PositionLabel.Size = New System.Drawing.Size(145, 13)
        Me.PositionLabel.TabIndex = 13
        Me.PositionLabel.Text = "Position:"
        '
        'FeatureCombo
        '
        Me.FeatureCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FeatureCombo.Location = New System.Drawing.Point(162, 201)
        Me.FeatureCombo.Name = "FeatureCombo"
        Me.FeatureCombo.Size = New System.Drawing.Size(240, 21)
        Me.FeatureCombo.TabIndex = 14
        '
        'ValueLabel
        '
        Me.ValueLabel.AutoSize = True
        Me.ValueLabel.Location = New System.Drawing.Point(12, 231)
        Me.ValueLabel.Name = "ValueLabel"
        Me.ValueLabel.Size = New System.Drawing.Size(390, 13)
        Me.ValueLabel.TabIndex = 15
        Me.ValueLabel.Text = "Value"
        '
        'RangeLabel
        '
        Me.RangeLabel.AutoSize = True
        Me.RangeLabel.Location = New System.Drawing.Point(12, 258)
        Me.RangeLabel.Name = "RangeLabel"
        Me.RangeLabel.Size = New System.Drawing.Size(145, 13)
        Me.RangeLabel.TabIndex = 16
        Me.RangeLabel.Text = "Range:"
        '
        'MinSizeTextBox
        '
        Me.MinSizeTextBox.Location = New System.Drawing.Point(162, 255)
        Me.MinSizeTextBox.Name = "MinSizeTextBox"
        Me.MinSizeTextBox.Size = New System.Drawing.Size(240, 21)
        Me.MinSizeTextBox.TabIndex = 17
        '
        'MinSizeLabel
        '
        Me.MinSizeLabel.AutoSize = True
        Me.MinSizeLabel.Location = New System.Drawing.Point(414, 15)
        Me.MinSizeLabel.Name = "MinSizeLabel"
        Me.MinSizeLabel.Size = New System.Drawing.Size(145, 13)
        Me.MinSizeLabel.TabIndex = 18
        Me.MinSizeLabel.Text = "Min size:"
        '
        'MaxSizeTextBox
        '
        Me.MaxSizeTextBox.Location = New System.Drawing.Point(564, 12)
        Me.MaxSizeTextBox.Name = "MaxSizeTextBox"
        Me.MaxSizeTextBox.Size = New System.Drawing.Size(240, 21)
        Me.MaxSizeTextBox.TabIndex = 19
        '
        'MaxSizeLabel
        '
        Me.MaxSizeLabel.AutoSize = True
        Me.MaxSizeLabel.Location = New System.Drawing.Point(414, 42)
        Me.MaxSizeLabel.Name = "MaxSizeLabel"
        Me.MaxSizeLabel.Size = New System.Drawing.Size(390, 13)
        Me.MaxSizeLabel.TabIndex = 20
        Me.MaxSizeLabel.Text = "Max size"
        '
        'UnitLabel
        '
        Me.UnitLabel.AutoSize = True
        Me.UnitLabel.Location = New System.Drawing.Point(414, 69)
        Me.UnitLabel.Name = "UnitLabel"
        Me.UnitLabel.Size = New System.Drawing.Size(390, 13)
        Me.UnitLabel.TabIndex = 21
        Me.UnitLabel.Text = "Unit"
        '
        'PreviewBox
        '
        Me.PreviewBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreviewBox.Location = New System.Drawing.Point(414, 93)
        Me.PreviewBox.Name = "PreviewBox"
        Me.PreviewBox.Size = New System.Drawing.Size(390, 83)
        Me.PreviewBox.TabIndex = 22
        '
        'CanonicalLabel
        '
        Me.CanonicalLabel.AutoSize = True
        Me.CanonicalLabel.Location = New System.Drawing.Point(414, 186)
        Me.CanonicalLabel.Name = "CanonicalLabel"
        Me.CanonicalLabel.Size = New System.Drawing.Size(390, 13)
        Me.CanonicalLabel.TabIndex = 23
        Me.CanonicalLabel.Text = "Canonical"
        '
        'UseCanonicalCheckBox
        '
        Me.UseCanonicalCheckBox.AutoSize = True
        Me.UseCanonicalCheckBox.Location = New System.Drawing.Point(414, 213)
        Me.UseCanonicalCheckBox.Name = "UseCanonicalCheckBox"
        Me.UseCanonicalCheckBox.Size = New System.Drawing.Size(390, 17)
        Me.UseCanonicalCheckBox.TabIndex = 24
        Me.UseCanonicalCheckBox.Text = "Use canonical"
        Me.UseCanonicalCheckBox.UseVisualStyleBackColor = True
        '
        'CanonicalNoteLabel
        '
        Me.CanonicalNoteLabel.AutoSize = True
        Me.CanonicalNoteLabel.Location = New System.Drawing.Point(414, 240)
        Me.CanonicalNoteLabel.Name = "CanonicalNoteLabel"
        Me.CanonicalNoteLabel.Size = New System.Drawing.Size(390, 13)
        Me.CanonicalNoteLabel.TabIndex = 25
        Me.CanonicalNoteLabel.Text = "Canonical note"
        '
        'ShowHintButton
        '
        Me.ShowHintButton.Location = New System.Drawing.Point(12, 297)
        Me.ShowHintButton.Name = "ShowHintButton"
        Me.ShowHintButton.Size = New System.Drawing.Size(25, 22)
        Me.ShowHintButton.TabIndex = 26
        Me.ShowHintButton.Text = "?"
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(614, 292)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 27
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(714, 292)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 28
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'RangeOptionsDialog
        '
        Me.ClientSize = New System.Drawing.Size(816, 337)
        Me.Controls.Add(Me.StartModeLabel)
        Me.Controls.Add(Me.StartModeCombo)
        Me.Controls.Add(Me.GsetLabel)
        Me.Controls.Add(Me.GsetCombo)
        Me.Controls.Add(Me.OffsetLabel)
        Me.Controls.Add(Me.StartOffsetTextBox)
        Me.Controls.Add(Me.StartPosCombo)
        Me.Controls.Add(Me.StartLabel)
        Me.Controls.Add(Me.EndOffsetTextBox)
        Me.Controls.Add(Me.EndLabel)
        Me.Controls.Add(Me.EndModeCombo)
        Me.Controls.Add(Me.ModeLabel)
        Me.Controls.Add(Me.EndPosCombo)
        Me.Controls.Add(Me.PositionLabel)
        Me.Controls.Add(Me.FeatureCombo)
        Me.Controls.Add(Me.ValueLabel)
        Me.Controls.Add(Me.RangeLabel)
        Me.Controls.Add(Me.MinSizeTextBox)
        Me.Controls.Add(Me.MinSizeLabel)
        Me.Controls.Add(Me.MaxSizeTextBox)
        Me.Controls.Add(Me.MaxSizeLabel)
        Me.Controls.Add(Me.UnitLabel)
        Me.Controls.Add(Me.PreviewBox)
        Me.Controls.Add(Me.CanonicalLabel)
        Me.Controls.Add(Me.UseCanonicalCheckBox)
        Me.Controls.Add(Me.CanonicalNoteLabel)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "RangeOptionsDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Extract regions from annotation"
        CType(Me.PreviewBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents StartModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StartModeLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents GsetLabel As System.Windows.Forms.Label
    Friend WithEvents GsetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StartOffsetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StartPosCombo As System.Windows.Forms.ComboBox
    Friend WithEvents EndOffsetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OffsetLabel As System.Windows.Forms.Label
    Friend WithEvents EndModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StartLabel As System.Windows.Forms.Label
    Friend WithEvents EndPosCombo As System.Windows.Forms.ComboBox
    Friend WithEvents EndLabel As System.Windows.Forms.Label
    Friend WithEvents ModeLabel As System.Windows.Forms.Label
    Friend WithEvents PositionLabel As System.Windows.Forms.Label
    Friend WithEvents FeatureCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents RangeLabel As System.Windows.Forms.Label
    Friend WithEvents MinSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MinSizeLabel As System.Windows.Forms.Label
    Friend WithEvents MaxSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaxSizeLabel As System.Windows.Forms.Label
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents PreviewBox As System.Windows.Forms.PictureBox
    Friend WithEvents CanonicalLabel As System.Windows.Forms.Label
    Friend WithEvents UseCanonicalCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CanonicalNoteLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
