<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LevelSetupForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If components IsNot Nothing Then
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
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.LevelLabel = New System.Windows.Forms.Label()
        Me.LevelPanel = New System.Windows.Forms.Panel()
        Me.AddLevelButton = New System.Windows.Forms.Button()
        Me.ResetComboBox = New System.Windows.Forms.ComboBox()
        Me.ShowHintButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.LevelPanel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Location = New System.Drawing.Point(12, 12)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(40, 40)
        Me.LogoPictureBox.TabIndex = 0
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(60, 12)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(100, 13)
        Me.TitleLabel.TabIndex = 1
        Me.TitleLabel.Text = "Score positions"
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.AutoSize = True
        Me.SubtitleLabel.Location = New System.Drawing.Point(60, 32)
        Me.SubtitleLabel.Name = "SubtitleLabel"
        Me.SubtitleLabel.Size = New System.Drawing.Size(300, 13)
        Me.SubtitleLabel.TabIndex = 2
        Me.SubtitleLabel.Text = "Each parameter of the region set is a level of the score."
        '
        'LevelLabel
        '
        Me.LevelLabel.AutoSize = True
        Me.LevelLabel.Location = New System.Drawing.Point(12, 62)
        Me.LevelLabel.Name = "LevelLabel"
        Me.LevelLabel.Size = New System.Drawing.Size(40, 13)
        Me.LevelLabel.TabIndex = 3
        Me.LevelLabel.Text = "Levels:"
        '
        'LevelPanel
        '
        Me.LevelPanel.AutoScroll = True
        Me.LevelPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LevelPanel.Location = New System.Drawing.Point(12, 80)
        Me.LevelPanel.Name = "LevelPanel"
        Me.LevelPanel.Size = New System.Drawing.Size(496, 200)
        Me.LevelPanel.TabIndex = 4
        '
        'AddLevelButton
        '
        Me.AddLevelButton.Location = New System.Drawing.Point(12, 288)
        Me.AddLevelButton.Name = "AddLevelButton"
        Me.AddLevelButton.Size = New System.Drawing.Size(90, 25)
        Me.AddLevelButton.TabIndex = 5
        Me.AddLevelButton.Text = "Add level"
        Me.AddLevelButton.UseVisualStyleBackColor = True
        '
        'ResetComboBox
        '
        Me.ResetComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResetComboBox.Location = New System.Drawing.Point(110, 290)
        Me.ResetComboBox.Name = "ResetComboBox"
        Me.ResetComboBox.Size = New System.Drawing.Size(150, 21)
        Me.ResetComboBox.TabIndex = 6
        '
        'ShowHintButton
        '
        Me.ShowHintButton.Location = New System.Drawing.Point(12, 335)
        Me.ShowHintButton.Name = "ShowHintButton"
        Me.ShowHintButton.Size = New System.Drawing.Size(30, 25)
        Me.ShowHintButton.TabIndex = 7
        Me.ShowHintButton.Text = "?"
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(310, 335)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 8
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(410, 335)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 9
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'LevelSetupForm
        '
        Me.ClientSize = New System.Drawing.Size(520, 380)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.SubtitleLabel)
        Me.Controls.Add(Me.LevelLabel)
        Me.Controls.Add(Me.LevelPanel)
        Me.Controls.Add(Me.AddLevelButton)
        Me.Controls.Add(Me.ResetComboBox)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "LevelSetupForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Score positions"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LevelPanel.ResumeLayout(False)
        Me.LevelPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents AddLevelButton As System.Windows.Forms.Button
    Friend WithEvents LevelPanel As System.Windows.Forms.Panel
    Friend WithEvents LevelLabel As System.Windows.Forms.Label
    Friend WithEvents ResetComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
