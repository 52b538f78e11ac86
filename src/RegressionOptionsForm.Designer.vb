<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RegressionOptionsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtAlpha = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmbParamY = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmbRegions = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CmbParamX = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabLinear = New System.Windows.Forms.TabPage()
        Me.TabLoess = New System.Windows.Forms.TabPage()
        Me.TabQuantile = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtIntercept = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtSlope = New System.Windows.Forms.TextBox()
        Me.ChkUseExisting = New System.Windows.Forms.CheckBox()
        Me.ChkShowPol = New System.Windows.Forms.CheckBox()
        Me.ChkSelect = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ParameterListbox = New System.Windows.Forms.ListBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CmbParamX2 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CmbParamY2 = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BtnShowHint = New System.Windows.Forms.Button()
        Me.CancelClick = New System.Windows.Forms.Button()
        Me.OkClick = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabLinear.SuspendLayout()
        Me.TabLoess.SuspendLayout()
        Me.TabQuantile.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Alpha:"
        '
        'TxtAlpha
        '
        Me.TxtAlpha.Location = New System.Drawing.Point(162, 12)
        Me.TxtAlpha.Name = "TxtAlpha"
        Me.TxtAlpha.Size = New System.Drawing.Size(240, 21)
        Me.TxtAlpha.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Param y:"
        '
        'CmbParamY
        '
        Me.CmbParamY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbParamY.Location = New System.Drawing.Point(162, 39)
        Me.CmbParamY.Name = "CmbParamY"
        Me.CmbParamY.Size = New System.Drawing.Size(240, 21)
        Me.CmbParamY.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Regions:"
        '
        'CmbRegions
        '
        Me.CmbRegions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbRegions.Location = New System.Drawing.Point(162, 66)
        Me.CmbRegions.Name = "CmbRegions"
        Me.CmbRegions.Size = New System.Drawing.Size(240, 21)
        Me.CmbRegions.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Param x:"
        '
        'CmbParamX
        '
        Me.CmbParamX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbParamX.Location = New System.Drawing.Point(162, 93)
        Me.CmbParamX.Name = "CmbParamX"
        Me.CmbParamX.Size = New System.Drawing.Size(240, 21)
        Me.CmbParamX.TabIndex = 7
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabLinear)
        Me.TabControl1.Controls.Add(Me.TabLoess)
        Me.TabControl1.Controls.Add(Me.TabQuantile)
        Me.TabControl1.Location = New System.Drawing.Point(12, 120)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(390, 63)
        Me.TabControl1.TabIndex = 8
        '
        'TabLinear
        '
        Me.TabLinear.Location = New System.Drawing.Point(4, 22)
        Me.TabLinear.Name = "TabLinear"
        Me.TabLinear.Size = New System.Drawing.Size(382, 37)
        Me.TabLinear.TabIndex = 9
        Me.TabLinear.Text = "Tab linear"
        '
        'TabLoess
        '
        Me.TabLoess.Location = New System.Drawing.Point(4, 22)
        Me.TabLoess.Name = "TabLoess"
        Me.TabLoess.Size = New System.Drawing.Size(382, 37)
        Me.TabLoess.TabIndex = 10
        Me.TabLoess.Text = "Tab loess"
        '
        'TabQuantile
        '
        Me.TabQuantile.Location = New System.Drawing.Point(4, 22)
        Me.TabQuantile.Name = "TabQuantile"
        Me.TabQuantile.Size = New System.Drawing.Size(382, 37)
        Me.TabQuantile.TabIndex = 11
        Me.TabQuantile.Text = "Tab quantile"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 193)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(390, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 220)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(390, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 247)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(390, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 274)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(390, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(414, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Intercept:"
        '
        'TxtIntercept
        '
        Me.TxtIntercept.Location = New System.Drawing.Point(564, 12)
        Me.TxtIntercept.Name = "TxtIntercept"
        Me.TxtIntercept.Size = New System.Drawing.Size(240, 21)
        Me.TxtIntercept.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(414, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(145, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Slope:"
        '
        'TxtSlope
        '
        Me.TxtSlope.Location = New System.Drawing.Point(564, 39)
        Me.TxtSlope.Name = "TxtSlope"
        Me.TxtSlope.Size = New System.Drawing.Size(240, 21)
        Me.TxtSlope.TabIndex = 19
        '
        'ChkUseExisting
        '
        Me.ChkUseExisting.AutoSize = True
        Me.ChkUseExisting.Location = New System.Drawing.Point(414, 69)
        Me.ChkUseExisting.Name = "ChkUseExisting"
        Me.ChkUseExisting.Size = New System.Drawing.Size(390, 17)
        Me.ChkUseExisting.TabIndex = 20
        Me.ChkUseExisting.Text = "Use existing"
        Me.ChkUseExisting.UseVisualStyleBackColor = True
        '
        'ChkShowPol
        '
        Me.ChkShowPol.AutoSize = True
        Me.ChkShowPol.Location = New System.Drawing.Point(414, 96)
        Me.ChkShowPol.Name = "ChkShowPol"
        Me.ChkShowPol.Size = New System.Drawing.Size(390, 17)
        Me.ChkShowPol.TabIndex = 21
        Me.ChkShowPol.Text = "Show pol"
        Me.ChkShowPol.UseVisualStyleBackColor = True
        '
        'ChkSelect
        '
        Me.ChkSelect.AutoSize = True
        Me.ChkSelect.Location = New System.Drawing.Point(414, 123)
        Me.ChkSelect.Name = "ChkSelect"
        Me.ChkSelect.Size = New System.Drawing.Size(390, 17)
        Me.ChkSelect.TabIndex = 22
        Me.ChkSelect.Text = "Select"
        Me.ChkSelect.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(414, 150)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(145, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Parameter listbox:"
        '
        'ParameterListbox
        '
        Me.ParameterListbox.Location = New System.Drawing.Point(564, 147)
        Me.ParameterListbox.Name = "ParameterListbox"
        Me.ParameterListbox.Size = New System.Drawing.Size(240, 83)
        Me.ParameterListbox.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(414, 240)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(145, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Param x:"
        '
        'CmbParamX2
        '
        Me.CmbParamX2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbParamX2.Location = New System.Drawing.Point(564, 237)
        Me.CmbParamX2.Name = "CmbParamX2"
        Me.CmbParamX2.Size = New System.Drawing.Size(240, 21)
        Me.CmbParamX2.TabIndex = 26
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(414, 267)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(145, 13)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Param y:"
        '
        'CmbParamY2
        '
        Me.CmbParamY2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbParamY2.Location = New System.Drawing.Point(564, 264)
        Me.CmbParamY2.Name = "CmbParamY2"
        Me.CmbParamY2.Size = New System.Drawing.Size(240, 21)
        Me.CmbParamY2.TabIndex = 28
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 308)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 29
        '
        'BtnShowHint
        '
        Me.BtnShowHint.Location = New System.Drawing.Point(52, 313)
        Me.BtnShowHint.Name = "BtnShowHint"
        Me.BtnShowHint.Size = New System.Drawing.Size(25, 22)
        Me.BtnShowHint.TabIndex = 30
        Me.BtnShowHint.Text = "?"
        Me.BtnShowHint.UseVisualStyleBackColor = True
        '
        'CancelClick
        '
        Me.CancelClick.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelClick.Location = New System.Drawing.Point(614, 308)
        Me.CancelClick.Name = "CancelClick"
        Me.CancelClick.Size = New System.Drawing.Size(90, 30)
        Me.CancelClick.TabIndex = 31
        Me.CancelClick.Text = "Cancel"
        Me.CancelClick.UseVisualStyleBackColor = True
        '
        'OkClick
        '
        Me.OkClick.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkClick.Location = New System.Drawing.Point(714, 308)
        Me.OkClick.Name = "OkClick"
        Me.OkClick.Size = New System.Drawing.Size(90, 30)
        Me.OkClick.TabIndex = 32
        Me.OkClick.Text = "OK"
        Me.OkClick.UseVisualStyleBackColor = True
        '
        'RegressionOptionsForm
        '
        Me.ClientSize = New System.Drawing.Size(816, 353)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtAlpha)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmbParamY)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CmbRegions)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CmbParamX)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtIntercept)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtSlope)
        Me.Controls.Add(Me.ChkUseExisting)
        Me.Controls.Add(Me.ChkShowPol)
        Me.Controls.Add(Me.ChkSelect)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.ParameterListbox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.CmbParamX2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.CmbParamY2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BtnShowHint)
        Me.Controls.Add(Me.CancelClick)
        Me.Controls.Add(Me.OkClick)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "RegressionOptionsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Normalize"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControl1.PerformLayout()
        Me.TabLinear.ResumeLayout(False)
        Me.TabLinear.PerformLayout()
        Me.TabLoess.ResumeLayout(False)
        Me.TabLoess.PerformLayout()
        Me.TabQuantile.ResumeLayout(False)
        Me.TabQuantile.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtAlpha As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbParamY As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CmbRegions As System.Windows.Forms.ComboBox
    Friend WithEvents CancelClick As System.Windows.Forms.Button
    Friend WithEvents OkClick As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CmbParamX As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabLinear As System.Windows.Forms.TabPage
    Friend WithEvents TabLoess As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtIntercept As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtSlope As System.Windows.Forms.TextBox
    Friend WithEvents ChkUseExisting As System.Windows.Forms.CheckBox
    Friend WithEvents ChkShowPol As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSelect As System.Windows.Forms.CheckBox
    Friend WithEvents ParameterListbox As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabQuantile As System.Windows.Forms.TabPage
    Friend WithEvents CmbParamX2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CmbParamY2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents BtnShowHint As System.Windows.Forms.Button
End Class
