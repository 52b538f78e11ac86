<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CalculatorForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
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
        Me.ResetCombo = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AInput = New System.Windows.Forms.TextBox()
        Me.BInput = New System.Windows.Forms.TextBox()
        Me.CInput = New System.Windows.Forms.TextBox()
        Me.XSelector = New System.Windows.Forms.ComboBox()
        Me.YSelector = New System.Windows.Forms.ComboBox()
        Me.AddRadio = New System.Windows.Forms.RadioButton()
        Me.SubtractRadio = New System.Windows.Forms.RadioButton()
        Me.MultiplyRadio = New System.Windows.Forms.RadioButton()
        Me.DivideRadio = New System.Windows.Forms.RadioButton()
        Me.LogCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FormulaLabel = New System.Windows.Forms.Label()
        Me.ParameterPanel = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LogBaseInput = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SecondParameterCheck = New System.Windows.Forms.CheckBox()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.SecondRadio = New System.Windows.Forms.RadioButton()
        Me.AddSizesRadio = New System.Windows.Forms.RadioButton()
        Me.CalculatedPanel = New System.Windows.Forms.Panel()
        Me.ResultPicture = New System.Windows.Forms.PictureBox()
        Me.HintButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.ParameterPanel.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.CalculatedPanel.SuspendLayout()
        CType(Me.ResultPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Reset:"
        '
        'ResetCombo
        '
        Me.ResetCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResetCombo.Location = New System.Drawing.Point(162, 12)
        Me.ResetCombo.Name = "ResetCombo"
        Me.ResetCombo.Size = New System.Drawing.Size(240, 21)
        Me.ResetCombo.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "A input:"
        '
        'AInput
        '
        Me.AInput.Location = New System.Drawing.Point(162, 39)
        Me.AInput.Name = "AInput"
        Me.AInput.Size = New System.Drawing.Size(240, 21)
        Me.AInput.TabIndex = 3
        '
        'BInput
        '
        Me.BInput.Location = New System.Drawing.Point(162, 66)
        Me.BInput.Name = "BInput"
        Me.BInput.Size = New System.Drawing.Size(240, 21)
        Me.BInput.TabIndex = 4
        '
        'CInput
        '
        Me.CInput.Location = New System.Drawing.Point(162, 93)
        Me.CInput.Name = "CInput"
        Me.CInput.Size = New System.Drawing.Size(240, 21)
        Me.CInput.TabIndex = 5
        '
        'XSelector
        '
        Me.XSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.XSelector.Location = New System.Drawing.Point(162, 120)
        Me.XSelector.Name = "XSelector"
        Me.XSelector.Size = New System.Drawing.Size(240, 21)
        Me.XSelector.TabIndex = 6
        '
        'YSelector
        '
        Me.YSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.YSelector.Location = New System.Drawing.Point(162, 147)
        Me.YSelector.Name = "YSelector"
        Me.YSelector.Size = New System.Drawing.Size(240, 21)
        Me.YSelector.TabIndex = 7
        '
        'AddRadio
        '
        Me.AddRadio.AutoSize = True
        Me.AddRadio.Location = New System.Drawing.Point(12, 177)
        Me.AddRadio.Name = "AddRadio"
        Me.AddRadio.Size = New System.Drawing.Size(390, 17)
        Me.AddRadio.TabIndex = 8
        Me.AddRadio.Text = "Add"
        Me.AddRadio.UseVisualStyleBackColor = True
        '
        'SubtractRadio
        '
        Me.SubtractRadio.AutoSize = True
        Me.SubtractRadio.Location = New System.Drawing.Point(12, 204)
        Me.SubtractRadio.Name = "SubtractRadio"
        Me.SubtractRadio.Size = New System.Drawing.Size(390, 17)
        Me.SubtractRadio.TabIndex = 9
        Me.SubtractRadio.Text = "Subtract"
        Me.SubtractRadio.UseVisualStyleBackColor = True
        '
        'MultiplyRadio
        '
        Me.MultiplyRadio.AutoSize = True
        Me.MultiplyRadio.Location = New System.Drawing.Point(12, 231)
        Me.MultiplyRadio.Name = "MultiplyRadio"
        Me.MultiplyRadio.Size = New System.Drawing.Size(390, 17)
        Me.MultiplyRadio.TabIndex = 10
        Me.MultiplyRadio.Text = "Multiply"
        Me.MultiplyRadio.UseVisualStyleBackColor = True
        '
        'DivideRadio
        '
        Me.DivideRadio.AutoSize = True
        Me.DivideRadio.Location = New System.Drawing.Point(12, 258)
        Me.DivideRadio.Name = "DivideRadio"
        Me.DivideRadio.Size = New System.Drawing.Size(390, 17)
        Me.DivideRadio.TabIndex = 11
        Me.DivideRadio.Text = "Divide"
        Me.DivideRadio.UseVisualStyleBackColor = True
        '
        'LogCheckBox
        '
        Me.LogCheckBox.AutoSize = True
        Me.LogCheckBox.Location = New System.Drawing.Point(12, 285)
        Me.LogCheckBox.Name = "LogCheckBox"
        Me.LogCheckBox.Size = New System.Drawing.Size(390, 17)
        Me.LogCheckBox.TabIndex = 12
        Me.LogCheckBox.Text = "Log"
        Me.LogCheckBox.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 312)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(390, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 339)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(390, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(414, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(390, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(414, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(390, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(414, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(390, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = ""
        '
        'FormulaLabel
        '
        Me.FormulaLabel.AutoSize = True
        Me.FormulaLabel.Location = New System.Drawing.Point(414, 96)
        Me.FormulaLabel.Name = "FormulaLabel"
        Me.FormulaLabel.Size = New System.Drawing.Size(390, 13)
        Me.FormulaLabel.TabIndex = 18
        Me.FormulaLabel.Text = "Formula"
        '
        'ParameterPanel
        '
        Me.ParameterPanel.Location = New System.Drawing.Point(414, 120)
        Me.ParameterPanel.Name = "ParameterPanel"
        Me.ParameterPanel.Size = New System.Drawing.Size(390, 23)
        Me.ParameterPanel.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(414, 153)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Log base input:"
        '
        'LogBaseInput
        '
        Me.LogBaseInput.Location = New System.Drawing.Point(564, 150)
        Me.LogBaseInput.Name = "LogBaseInput"
        Me.LogBaseInput.Size = New System.Drawing.Size(240, 21)
        Me.LogBaseInput.TabIndex = 21
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(414, 180)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(390, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = ""
        '
        'SecondParameterCheck
        '
        Me.SecondParameterCheck.AutoSize = True
        Me.SecondParameterCheck.Location = New System.Drawing.Point(414, 207)
        Me.SecondParameterCheck.Name = "SecondParameterCheck"
        Me.SecondParameterCheck.Size = New System.Drawing.Size(390, 17)
        Me.SecondParameterCheck.TabIndex = 23
        Me.SecondParameterCheck.Text = "Second parameter"
        Me.SecondParameterCheck.UseVisualStyleBackColor = True
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.SecondRadio)
        Me.OptionsGroup.Controls.Add(Me.AddSizesRadio)
        Me.OptionsGroup.Location = New System.Drawing.Point(414, 231)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(390, 69)
        Me.OptionsGroup.TabIndex = 24
        Me.OptionsGroup.Text = "Options"
        '
        'SecondRadio
        '
        Me.SecondRadio.AutoSize = True
        Me.SecondRadio.Location = New System.Drawing.Point(10, 18)
        Me.SecondRadio.Name = "SecondRadio"
        Me.SecondRadio.Size = New System.Drawing.Size(370, 17)
        Me.SecondRadio.TabIndex = 25
        Me.SecondRadio.Text = "Second"
        Me.SecondRadio.UseVisualStyleBackColor = True
        '
        'AddSizesRadio
        '
        Me.AddSizesRadio.AutoSize = True
        Me.AddSizesRadio.Location = New System.Drawing.Point(10, 41)
        Me.AddSizesRadio.Name = "AddSizesRadio"
        Me.AddSizesRadio.Size = New System.Drawing.Size(370, 17)
        Me.AddSizesRadio.TabIndex = 26
        Me.AddSizesRadio.Text = "Add sizes"
        Me.AddSizesRadio.UseVisualStyleBackColor = True
        '
        'CalculatedPanel
        '
        Me.CalculatedPanel.Location = New System.Drawing.Point(414, 307)
        Me.CalculatedPanel.Name = "CalculatedPanel"
        Me.CalculatedPanel.Size = New System.Drawing.Size(390, 23)
        Me.CalculatedPanel.TabIndex = 27
        '
        'ResultPicture
        '
        Me.ResultPicture.Location = New System.Drawing.Point(12, 373)
        Me.ResultPicture.Name = "ResultPicture"
        Me.ResultPicture.Size = New System.Drawing.Size(32, 32)
        Me.ResultPicture.TabIndex = 28
        '
        'HintButton
        '
        Me.HintButton.Location = New System.Drawing.Point(52, 378)
        Me.HintButton.Name = "HintButton"
        Me.HintButton.Size = New System.Drawing.Size(25, 22)
        Me.HintButton.TabIndex = 29
        Me.HintButton.Text = "?"
        Me.HintButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(614, 373)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 30
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(714, 373)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 31
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CalculatorForm
        '
        Me.ClientSize = New System.Drawing.Size(816, 418)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ResetCombo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AInput)
        Me.Controls.Add(Me.BInput)
        Me.Controls.Add(Me.CInput)
        Me.Controls.Add(Me.XSelector)
        Me.Controls.Add(Me.YSelector)
        Me.Controls.Add(Me.AddRadio)
        Me.Controls.Add(Me.SubtractRadio)
        Me.Controls.Add(Me.MultiplyRadio)
        Me.Controls.Add(Me.DivideRadio)
        Me.Controls.Add(Me.LogCheckBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.FormulaLabel)
        Me.Controls.Add(Me.ParameterPanel)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LogBaseInput)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.SecondParameterCheck)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.CalculatedPanel)
        Me.Controls.Add(Me.ResultPicture)
        Me.Controls.Add(Me.HintButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "CalculatorForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calculate positions"
        CType(Me.ResultPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ParameterPanel.ResumeLayout(False)
        Me.ParameterPanel.PerformLayout()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        Me.CalculatedPanel.ResumeLayout(False)
        Me.CalculatedPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ResetCombo As System.Windows.Forms.ComboBox
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AInput As System.Windows.Forms.TextBox
    Friend WithEvents BInput As System.Windows.Forms.TextBox
    Friend WithEvents CInput As System.Windows.Forms.TextBox
    Friend WithEvents XSelector As System.Windows.Forms.ComboBox
    Friend WithEvents YSelector As System.Windows.Forms.ComboBox
    Friend WithEvents AddRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SubtractRadio As System.Windows.Forms.RadioButton
    Friend WithEvents MultiplyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DivideRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LogCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents FormulaLabel As Label
    Friend WithEvents ParameterPanel As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents LogBaseInput As TextBox
    Friend WithEvents ResultPicture As PictureBox
    Friend WithEvents Label9 As Label
    Friend WithEvents SecondParameterCheck As CheckBox
    Friend WithEvents HintButton As Button
    Friend WithEvents AddSizesRadio As RadioButton
    Friend WithEvents SecondRadio As RadioButton
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents CalculatedPanel As Panel
End Class
