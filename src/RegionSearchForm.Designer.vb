<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class RegionSearchForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PositionLabel = New System.Windows.Forms.Label()
        Me.TargetPosCombo = New System.Windows.Forms.ComboBox()
        Me.SizeLabel = New System.Windows.Forms.Label()
        Me.TargetLabel = New System.Windows.Forms.Label()
        Me.TargetCombo = New System.Windows.Forms.ComboBox()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.DistanceTextBox = New System.Windows.Forms.TextBox()
        Me.ResultLabel = New System.Windows.Forms.Label()
        Me.WindowSizeTextBox = New System.Windows.Forms.TextBox()
        Me.ProgressLabel = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.RegionListBox = New System.Windows.Forms.ListBox()
        Me.PreviewPictureBox = New System.Windows.Forms.PictureBox()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.ShowHintButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        CType(Me.PreviewPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PositionLabel
        '
        Me.PositionLabel.AutoSize = True
        Me.PositionLabel.Location = New System.Drawing.Point(12, 15)
        Me.PositionLabel.Name = "PositionLabel"
        Me.PositionLabel.Size = New System.Drawing.Size(145, 13)
        Me.PositionLabel.TabIndex = 0
        Me.PositionLabel.Text = "Position:"
        '
        'TargetPosCombo
        '
        Me.TargetPosCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TargetPosCombo.Location = New System.Drawing.Point(162, 12)
        Me.TargetPosCombo.Name = "TargetPosCombo"
        Me.TargetPosCombo.Size = New System.Drawing.Size(240, 21)
        Me.TargetPosCombo.TabIndex = 1
        '
        'SizeLabel
        '
        Me.SizeLabel.AutoSize = True
        Me.SizeLabel.Location = New System.Drawing.Point(12, 42)
        Me.SizeLabel.Name = "SizeLabel"
        Me.SizeLabel.Size = New System.Drawing.Size(390, 13)
        Me.SizeLabel.TabIndex = 2
        Me.SizeLabel.Text = "Size"
        '
        'TargetLabel
        '
        Me.TargetLabel.AutoSize = True
        Me.TargetLabel.Location = New System.Drawing.Point(12, 69)
        Me.TargetLabel.Name = "TargetLabel"
        Me.TargetLabel.Size = New System.Drawing.Size(145, 13)
        Me.TargetLabel.TabIndex = 3
        Me.TargetLabel.Text = "Target:"
        '
        'TargetCombo
        '
        Me.TargetCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TargetCombo.Location = New System.Drawing.Point(162, 66)
        Me.TargetCombo.Name = "TargetCombo"
        Me.TargetCombo.Size = New System.Drawing.Size(240, 21)
        Me.TargetCombo.TabIndex = 4
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Location = New System.Drawing.Point(12, 96)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(145, 13)
        Me.HeaderLabel.TabIndex = 5
        Me.HeaderLabel.Text = "Header:"
        '
        'DistanceTextBox
        '
        Me.DistanceTextBox.Location = New System.Drawing.Point(162, 93)
        Me.DistanceTextBox.Name = "DistanceTextBox"
        Me.DistanceTextBox.Size = New System.Drawing.Size(240, 21)
        Me.DistanceTextBox.TabIndex = 6
        '
        'ResultLabel
        '
        Me.ResultLabel.AutoSize = True
        Me.ResultLabel.Location = New System.Drawing.Point(12, 123)
        Me.ResultLabel.Name = "ResultLabel"
        Me.ResultLabel.Size = New System.Drawing.Size(145, 13)
        Me.ResultLabel.TabIndex = 7
        Me.ResultLabel.Text = "Result:"
        '
        'WindowSizeTextBox
        '
        Me.WindowSizeTextBox.Location = New System.Drawing.Point(162, 120)
        Me.WindowSizeTextBox.Name = "WindowSizeTextBox"
        Me.WindowSizeTextBox.Size = New System.Drawing.Size(240, 21)
        Me.WindowSizeTextBox.TabIndex = 8
        '
        'ProgressLabel
        '
        Me.ProgressLabel.AutoSize = True
        Me.ProgressLabel.Location = New System.Drawing.Point(12, 150)
        Me.ProgressLabel.Name = "ProgressLabel"
        Me.ProgressLabel.Size = New System.Drawing.Size(390, 13)
        Me.ProgressLabel.TabIndex = 9
        Me.ProgressLabel.Text = "Progress"
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(12, 177)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(145, 13)
        Me.StatusLabel.TabIndex = 10
        Me.StatusLabel.Text = "Status:"
        '
        'RegionListBox
        '
        Me.RegionListBox.Location = New System.Drawing.Point(162, 174)
        Me.RegionListBox.Name = "RegionListBox"
        Me.RegionListBox.Size = New System.Drawing.Size(240, 83)
        Me.RegionListBox.TabIndex = 11
        '
        'PreviewPictureBox
        '
        Me.PreviewPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreviewPictureBox.Location = New System.Drawing.Point(12, 264)
        Me.PreviewPictureBox.Name = "PreviewPictureBox"
        Me.PreviewPictureBox.Size = New System.Drawing.Size(390, 83)
        Me.PreviewPictureBox.TabIndex = 12
        '
        'HintLabel
        '
        Me.HintLabel.AutoSize = True
        Me.HintLabel.Location = New System.Drawing.Point(12, 357)
        Me.HintLabel.Name = "HintLabel"
        Me.HintLabel.Size = New System.Drawing.Size(390, 13)
        Me.HintLabel.TabIndex = 13
        Me.HintLabel.Text = "Hint"
        '
        'ShowHintButton
        '
        Me.ShowHintButton.Location = New System.Drawing.Point(12, 396)
        Me.ShowHintButton.Name = "ShowHintButton"
        Me.ShowHintButton.Size = New System.Drawing.Size(25, 22)
        Me.ShowHintButton.TabIndex = 14
        Me.ShowHintButton.Text = "?"
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(212, 391)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 15
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(312, 391)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 16
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'RegionSearchForm
        '
        Me.ClientSize = New System.Drawing.Size(414, 436)
        Me.Controls.Add(Me.PositionLabel)
        Me.Controls.Add(Me.TargetPosCombo)
        Me.Controls.Add(Me.SizeLabel)
        Me.Controls.Add(Me.TargetLabel)
        Me.Controls.Add(Me.TargetCombo)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.DistanceTextBox)
        Me.Controls.Add(Me.ResultLabel)
        Me.Controls.Add(Me.WindowSizeTextBox)
        Me.Controls.Add(Me.ProgressLabel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.RegionListBox)
        Me.Controls.Add(Me.PreviewPictureBox)
        Me.Controls.Add(Me.HintLabel)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "RegionSearchForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Co-occurrence"
        CType(Me.PreviewPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PositionLabel As System.Windows.Forms.Label
    Friend WithEvents TargetPosCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SizeLabel As System.Windows.Forms.Label
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents TargetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents DistanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents WindowSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProgressLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents RegionListBox As System.Windows.Forms.ListBox
    Friend WithEvents PreviewPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
