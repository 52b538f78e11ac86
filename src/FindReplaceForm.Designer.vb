<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class FindReplaceForm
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
        Me.ModeGroup = New System.Windows.Forms.GroupBox()
        Me.ReplaceOption = New System.Windows.Forms.RadioButton()
        Me.CopyOption = New System.Windows.Forms.RadioButton()
        Me.TargetLabel = New System.Windows.Forms.Label()
        Me.SelectCheck = New System.Windows.Forms.CheckBox()
        Me.ParameterHeading = New System.Windows.Forms.Label()
        Me.ParameterListBox = New System.Windows.Forms.ListBox()
        Me.SourceHeading = New System.Windows.Forms.Label()
        Me.SourceCombo = New System.Windows.Forms.ComboBox()
        Me.TargetHeading = New System.Windows.Forms.Label()
        Me.TargetCombo = New System.Windows.Forms.ComboBox()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.FindHeading = New System.Windows.Forms.Label()
        Me.FindBox = New System.Windows.Forms.TextBox()
        Me.ReplaceHeading = New System.Windows.Forms.Label()
        Me.ReplaceBox = New System.Windows.Forms.TextBox()
        Me.HintButton = New System.Windows.Forms.Button()
        Me.InfoPicture = New System.Windows.Forms.PictureBox()
        Me.DismissButton = New System.Windows.Forms.Button()
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.ModeGroup.SuspendLayout()
        CType(Me.InfoPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ModeGroup
        '
        Me.ModeGroup.Controls.Add(Me.ReplaceOption)
        Me.ModeGroup.Controls.Add(Me.CopyOption)
        Me.ModeGroup.Location = New System.Drawing.Point(12, 12)
        Me.ModeGroup.Name = "ModeGroup"
        Me.ModeGroup.Size = New System.Drawing.Size(390, 69)
        Me.ModeGroup.TabIndex = 0
        Me.ModeGroup.Text = "Mode"
        '
        'ReplaceOption
        '
        Me.ReplaceOption.AutoSize = True
        Me.ReplaceOption.Location = New System.Drawing.Point(10, 18)
        Me.ReplaceOption.Name = "ReplaceOption"
        Me.ReplaceOption.Size = New System.Drawing.Size(370, 17)
        Me.ReplaceOption.TabIndex = 1
        Me.ReplaceOption.Text = "Replace"
        Me.ReplaceOption.UseVisualStyleBackColor = True
        '
        'CopyOption
        '
        Me.CopyOption.AutoSize = True
        Me.CopyOption.Location = New System.Drawing.Point(10, 41)
        Me.CopyOption.Name = "CopyOption"
        Me.CopyOption.Size = New System.Drawing.Size(370, 17)
        Me.CopyOption.TabIndex = 2
        Me.CopyOption.Text = "Copy"
        Me.CopyOption.UseVisualStyleBackColor = True
        '
        'TargetLabel
        '
        Me.TargetLabel.AutoSize = True
        Me.TargetLabel.Location = New System.Drawing.Point(12, 91)
        Me.TargetLabel.Name = "TargetLabel"
        Me.TargetLabel.Size = New System.Drawing.Size(390, 13)
        Me.TargetLabel.TabIndex = 3
        Me.TargetLabel.Text = "Target"
        '
        'SelectCheck
        '
        Me.SelectCheck.AutoSize = True
        Me.SelectCheck.Location = New System.Drawing.Point(12, 118)
        Me.SelectCheck.Name = "SelectCheck"
        Me.SelectCheck.Size = New System.Drawing.Size(390, 17)
        Me.SelectCheck.TabIndex = 4
        Me.SelectCheck.Text = "Select"
        Me.SelectCheck.UseVisualStyleBackColor = True
        '
        'ParameterHeading
        '
        Me.ParameterHeading.AutoSize = True
        Me.ParameterHeading.Location = New System.Drawing.Point(12, 145)
        Me.ParameterHeading.Name = "ParameterHeading"
        Me.ParameterHeading.Size = New System.Drawing.Size(145, 13)
        Me.ParameterHeading.TabIndex = 5
        Me.ParameterHeading.Text = "Parameter:"
        '
        'ParameterListBox
        '
        Me.ParameterListBox.Location = New System.Drawing.Point(162, 142)
        Me.ParameterListBox.Name = "ParameterListBox"
        Me.ParameterListBox.Size = New System.Drawing.Size(240, 83)
        Me.ParameterListBox.TabIndex = 6
        '
        'SourceHeading
        '
        Me.SourceHeading.AutoSize = True
        Me.SourceHeading.Location = New System.Drawing.Point(12, 235)
        Me.SourceHeading.Name = "SourceHeading"
        Me.SourceHeading.Size = New System.Drawing.Size(145, 13)
        Me.SourceHeading.TabIndex = 7
        Me.SourceHeading.Text = "Source:"
        '
        'SourceCombo
        '
        Me.SourceCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SourceCombo.Location = New System.Drawing.Point(162, 232)
        Me.SourceCombo.Name = "SourceCombo"
        Me.SourceCombo.Size = New System.Drawing.Size(240, 21)
        Me.SourceCombo.TabIndex = 8
        '
        'TargetHeading
        '
        Me.TargetHeading.AutoSize = True
        Me.TargetHeading.Location = New System.Drawing.Point(12, 262)
        Me.TargetHeading.Name = "TargetHeading"
        Me.TargetHeading.Size = New System.Drawing.Size(145, 13)
        Me.TargetHeading.TabIndex = 9
        Me.TargetHeading.Text = "Target:"
        '
        'TargetCombo
        '
        Me.TargetCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TargetCombo.Location = New System.Drawing.Point(162, 259)
        Me.TargetCombo.Name = "TargetCombo"
        Me.TargetCombo.Size = New System.Drawing.Size(240, 21)
        Me.TargetCombo.TabIndex = 10
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(12, 289)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(390, 13)
        Me.StatusLabel.TabIndex = 11
        Me.StatusLabel.Text = "Status"
        '
        'FindHeading
        '
        Me.FindHeading.AutoSize = True
        Me.FindHeading.Location = New System.Drawing.Point(12, 316)
        Me.FindHeading.Name = "FindHeading"
        Me.FindHeading.Size = New System.Drawing.Size(145, 13)
        Me.FindHeading.TabIndex = 12
        Me.FindHeading.Text = "Find:"
        '
        'FindBox
        '
        Me.FindBox.Location = New System.Drawing.Point(162, 313)
        Me.FindBox.Name = "FindBox"
        Me.FindBox.Size = New System.Drawing.Size(240, 21)
        Me.FindBox.TabIndex = 13
        '
        'ReplaceHeading
        '
        Me.ReplaceHeading.AutoSize = True
        Me.ReplaceHeading.Location = New System.Drawing.Point(12, 343)
        Me.ReplaceHeading.Name = "ReplaceHeading"
        Me.ReplaceHeading.Size = New System.Drawing.Size(145, 13)
        Me.ReplaceHeading.TabIndex = 14
        Me.ReplaceHeading.Text = "Replace:"
        '
        'ReplaceBox
        '
        Me.ReplaceBox.Location = New System.Drawing.Point(162, 340)
        Me.ReplaceBox.Name = "ReplaceBox"
        Me.ReplaceBox.Size = New System.Drawing.Size(240, 21)
        Me.ReplaceBox.TabIndex = 15
        '
        'HintButton
        '
        Me.HintButton.Location = New System.Drawing.Point(12, 382)
        Me.HintButton.Name = "HintButton"
        Me.HintButton.Size = New System.Drawing.Size(25, 22)
        Me.HintButton.TabIndex = 16
        Me.HintButton.Text = "?"
        Me.HintButton.UseVisualStyleBackColor = True
        '
        'InfoPicture
        '
        Me.InfoPicture.Location = New System.Drawing.Point(47, 377)
        Me.InfoPicture.Name = "InfoPicture"
        Me.InfoPicture.Size = New System.Drawing.Size(32, 32)
        Me.InfoPicture.TabIndex = 17
        '
        'DismissButton
        '
        Me.DismissButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DismissButton.Location = New System.Drawing.Point(212, 377)
        Me.DismissButton.Name = "DismissButton"
        Me.DismissButton.Size = New System.Drawing.Size(90, 30)
        Me.DismissButton.TabIndex = 18
        Me.DismissButton.Text = "Cancel"
        Me.DismissButton.UseVisualStyleBackColor = True
        '
        'ConfirmButton
        '
        Me.ConfirmButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ConfirmButton.Location = New System.Drawing.Point(312, 377)
        Me.ConfirmButton.Name = "ConfirmButton"
        Me.ConfirmButton.Size = New System.Drawing.Size(90, 30)
        Me.ConfirmButton.TabIndex = 19
        Me.ConfirmButton.Text = "OK"
        Me.ConfirmButton.UseVisualStyleBackColor = True
        '
        'FindReplaceForm
        '
        Me.ClientSize = New System.Drawing.Size(414, 422)
        Me.Controls.Add(Me.ModeGroup)
        Me.Controls.Add(Me.TargetLabel)
        Me.Controls.Add(Me.SelectCheck)
        Me.Controls.Add(Me.ParameterHeading)
        Me.Controls.Add(Me.ParameterListBox)
        Me.Controls.Add(Me.SourceHeading)
        Me.Controls.Add(Me.SourceCombo)
        Me.Controls.Add(Me.TargetHeading)
        Me.Controls.Add(Me.TargetCombo)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.FindHeading)
        Me.Controls.Add(Me.FindBox)
        Me.Controls.Add(Me.ReplaceHeading)
        Me.Controls.Add(Me.ReplaceBox)
        Me.Controls.Add(Me.HintButton)
        Me.Controls.Add(Me.InfoPicture)
        Me.Controls.Add(Me.DismissButton)
        Me.Controls.Add(Me.ConfirmButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FindReplaceForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Find and replace"
        CType(Me.InfoPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModeGroup.ResumeLayout(False)
        Me.ModeGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CopyOption As System.Windows.Forms.RadioButton
    Friend WithEvents ModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ReplaceOption As System.Windows.Forms.RadioButton
    Friend WithEvents HintButton As System.Windows.Forms.Button
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents InfoPicture As System.Windows.Forms.PictureBox
    Friend WithEvents SelectCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ParameterListBox As System.Windows.Forms.ListBox
    Friend WithEvents ParameterHeading As System.Windows.Forms.Label
    Friend WithEvents SourceHeading As System.Windows.Forms.Label
    Friend WithEvents SourceCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetHeading As System.Windows.Forms.Label
    Friend WithEvents TargetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents DismissButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents FindBox As System.Windows.Forms.TextBox
    Friend WithEvents FindHeading As System.Windows.Forms.Label
    Friend WithEvents ReplaceHeading As System.Windows.Forms.Label
    Friend WithEvents ReplaceBox As System.Windows.Forms.TextBox
End Class
