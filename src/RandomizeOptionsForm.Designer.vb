<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class RandomizeOptionsForm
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
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RsetCombo = New System.Windows.Forms.ComboBox()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.ScrambleOption = New System.Windows.Forms.RadioButton()
        Me.RandomRankingOption = New System.Windows.Forms.RadioButton()
        Me.RandomValuesOption = New System.Windows.Forms.RadioButton()
        Me.MinMaxLabel = New System.Windows.Forms.Label()
        Me.MaxValueBox = New System.Windows.Forms.TextBox()
        Me.MinValueBox = New System.Windows.Forms.TextBox()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.ParameterCombo = New System.Windows.Forms.ComboBox()
        Me.RoundingCheck = New System.Windows.Forms.CheckBox()
        Me.IconPicture = New System.Windows.Forms.PictureBox()
        Me.ShowHintButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.OptionsGroup.SuspendLayout()
        CType(Me.IconPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Region set:"
        '
        'RsetCombo
        '
        Me.RsetCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RsetCombo.Location = New System.Drawing.Point(162, 12)
        Me.RsetCombo.Name = "RsetCombo"
        Me.RsetCombo.Size = New System.Drawing.Size(240, 21)
        Me.RsetCombo.TabIndex = 1
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.ScrambleOption)
        Me.OptionsGroup.Controls.Add(Me.RandomRankingOption)
        Me.OptionsGroup.Controls.Add(Me.RandomValuesOption)
        Me.OptionsGroup.Location = New System.Drawing.Point(12, 39)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(390, 92)
        Me.OptionsGroup.TabIndex = 2
        Me.OptionsGroup.Text = "Options"
        '
        'ScrambleOption
        '
        Me.ScrambleOption.AutoSize = True
        Me.ScrambleOption.Location = New System.Drawing.Point(10, 18)
        Me.ScrambleOption.Name = "ScrambleOption"
        Me.ScrambleOption.Size = New System.Drawing.Size(370, 17)
        Me.ScrambleOption.TabIndex = 3
        Me.ScrambleOption.Text = "Scramble"
        Me.ScrambleOption.UseVisualStyleBackColor = True
        '
        'RandomRankingOption
        '
        Me.RandomRankingOption.AutoSize = True
        Me.RandomRankingOption.Location = New System.Drawing.Point(10, 41)
        Me.RandomRankingOption.Name = "RandomRankingOption"
        Me.RandomRankingOption.Size = New System.Drawing.Size(370, 17)
        Me.RandomRankingOption.TabIndex = 4
        Me.RandomRankingOption.Text = "Random ranking"
        Me.RandomRankingOption.UseVisualStyleBackColor = True
        '
        'RandomValuesOption
        '
        Me.RandomValuesOption.AutoSize = True
        Me.RandomValuesOption.Location = New System.Drawing.Point(10, 64)
        Me.RandomValuesOption.Name = "RandomValuesOption"
        Me.RandomValuesOption.Size = New System.Drawing.Size(370, 17)
        Me.RandomValuesOption.TabIndex = 5
        Me.RandomValuesOption.Text = "Random values"
        Me.RandomValuesOption.UseVisualStyleBackColor = True
        '
        'MinMaxLabel
        '
        Me.MinMaxLabel.AutoSize = True
        Me.MinMaxLabel.Location = New System.Drawing.Point(12, 141)
        Me.MinMaxLabel.Name = "MinMaxLabel"
        Me.MinMaxLabel.Size = New System.Drawing.Size(145, 13)
        Me.MinMaxLabel.TabIndex = 6
        Me.MinMaxLabel.Text = "Min max:"
        '
        'MaxValueBox
        '
        Me.MaxValueBox.Location = New System.Drawing.Point(162, 138)
        Me.MaxValueBox.Name = "MaxValueBox"
        Me.MaxValueBox.Size = New System.Drawing.Size(240, 21)
        Me.MaxValueBox.TabIndex = 7
        '
        'MinValueBox
        '
        Me.MinValueBox.Location = New System.Drawing.Point(162, 165)
        Me.MinValueBox.Name = "MinValueBox"
        Me.MinValueBox.Size = New System.Drawing.Size(240, 21)
        Me.MinValueBox.TabIndex = 8
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(12, 195)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(145, 13)
        Me.DescriptionLabel.TabIndex = 9
        Me.DescriptionLabel.Text = "Description:"
        '
        'ParameterCombo
        '
        Me.ParameterCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ParameterCombo.Location = New System.Drawing.Point(162, 192)
        Me.ParameterCombo.Name = "ParameterCombo"
        Me.ParameterCombo.Size = New System.Drawing.Size(240, 21)
        Me.ParameterCombo.TabIndex = 10
        '
        'RoundingCheck
        '
        Me.RoundingCheck.AutoSize = True
        Me.RoundingCheck.Location = New System.Drawing.Point(12, 222)
        Me.RoundingCheck.Name = "RoundingCheck"
        Me.RoundingCheck.Size = New System.Drawing.Size(390, 17)
        Me.RoundingCheck.TabIndex = 11
        Me.RoundingCheck.Text = "Rounding"
        Me.RoundingCheck.UseVisualStyleBackColor = True
        '
        'IconPicture
        '
        Me.IconPicture.Location = New System.Drawing.Point(12, 256)
        Me.IconPicture.Name = "IconPicture"
        Me.IconPicture.Size = New System.Drawing.Size(32, 32)
        Me.IconPicture.TabIndex = 12
        '
        'ShowHintButton
        '
        Me.ShowHintButton.Location = New System.Drawing.Point(52, 261)
        Me.ShowHintButton.Name = "ShowHintButton"
        Me.ShowHintButton.Size = New System.Drawing.Size(25, 22)
        Me.ShowHintButton.TabIndex = 13
        Me.ShowHintButton.Text = "?"
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(212, 256)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 14
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(312, 256)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 15
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'RandomizeOptionsForm
        '
        Me.ClientSize = New System.Drawing.Size(414, 301)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.RsetCombo)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.MinMaxLabel)
        Me.Controls.Add(Me.MaxValueBox)
        Me.Controls.Add(Me.MinValueBox)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.ParameterCombo)
        Me.Controls.Add(Me.RoundingCheck)
        Me.Controls.Add(Me.IconPicture)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "RandomizeOptionsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Randomize"
        CType(Me.IconPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RsetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ScrambleOption As System.Windows.Forms.RadioButton
    Friend WithEvents RandomRankingOption As System.Windows.Forms.RadioButton
    Friend WithEvents RandomValuesOption As System.Windows.Forms.RadioButton
    Friend WithEvents MinMaxLabel As System.Windows.Forms.Label
    Friend WithEvents MaxValueBox As System.Windows.Forms.TextBox
    Friend WithEvents MinValueBox As System.Windows.Forms.TextBox
    Friend WithEvents ParameterCombo As System.Windows.Forms.ComboBox
    Friend WithEvents RoundingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents IconPicture As System.Windows.Forms.PictureBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
