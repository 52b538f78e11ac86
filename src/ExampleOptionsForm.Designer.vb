<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExampleOptionsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EndPosCombo = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EndOffsetBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EndModeCombo = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StartPosCombo = New System.Windows.Forms.ComboBox()
        Me.StartOffsetBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RsetCombo = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.StartModeCombo = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MaximumSizeBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MinimumSizeBox = New System.Windows.Forms.TextBox()
        Me.NormalizeToSizeCheck = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.NormalizeToBox = New System.Windows.Forms.TextBox()
        Me.ExamplesScroll = New System.Windows.Forms.VScrollBar()
        Me.Example1Combo = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Example2Combo = New System.Windows.Forms.ComboBox()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.ExamplePanel = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.YScaleBox = New System.Windows.Forms.TextBox()
        Me.QuantPicture = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RegionPicture = New System.Windows.Forms.PictureBox()
        Me.SelectCheck = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DatasetList = New System.Windows.Forms.ListBox()
        Me.NormalizeCheck = New System.Windows.Forms.CheckBox()
        Me.NormalizeCountsCheck = New System.Windows.Forms.CheckBox()
        Me.ZScoresCheck = New System.Windows.Forms.CheckBox()
        Me.LongNamesCheck = New System.Windows.Forms.CheckBox()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.ExampleElementsPicture = New System.Windows.Forms.PictureBox()
        Me.ShowHintButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.OptionsGroup.SuspendLayout()
        Me.ExamplePanel.SuspendLayout()
        CType(Me.QuantPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegionPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExampleElementsPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(390, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(390, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "End position:"
        '
        'EndPosCombo
        '
        Me.EndPosCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndPosCombo.Location = New System.Drawing.Point(162, 66)
        Me.EndPosCombo.Name = "EndPosCombo"
        Me.EndPosCombo.Size = New System.Drawing.Size(240, 21)
        Me.EndPosCombo.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "End offset:"
        '
        'EndOffsetBox
        '
        Me.EndOffsetBox.Location = New System.Drawing.Point(162, 93)
        Me.EndOffsetBox.Name = "EndOffsetBox"
        Me.EndOffsetBox.Size = New System.Drawing.Size(240, 21)
        Me.EndOffsetBox.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "End mode:"
        '
        'EndModeCombo
        '
        Me.EndModeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndModeCombo.Location = New System.Drawing.Point(162, 120)
        Me.EndModeCombo.Name = "EndModeCombo"
        Me.EndModeCombo.Size = New System.Drawing.Size(240, 21)
        Me.EndModeCombo.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Start position:"
        '
        'StartPosCombo
        '
        Me.StartPosCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StartPosCombo.Location = New System.Drawing.Point(162, 147)
        Me.StartPosCombo.Name = "StartPosCombo"
        Me.StartPosCombo.Size = New System.Drawing.Size(240, 21)
        Me.StartPosCombo.TabIndex = 9
        '
        'StartOffsetBox
        '
        Me.StartOffsetBox.Location = New System.Drawing.Point(162, 174)
        Me.StartOffsetBox.Name = "StartOffsetBox"
        Me.StartOffsetBox.Size = New System.Drawing.Size(240, 21)
        Me.StartOffsetBox.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 204)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Region set:"
        '
        'RsetCombo
        '
        Me.RsetCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RsetCombo.Location = New System.Drawing.Point(162, 201)
        Me.RsetCombo.Name = "RsetCombo"
        Me.RsetCombo.Size = New System.Drawing.Size(240, 21)
        Me.RsetCombo.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 231)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(145, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Start mode:"
        '
        'StartModeCombo
        '
        Me.StartModeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StartModeCombo.Location = New System.Drawing.Point(162, 228)
        Me.StartModeCombo.Name = "StartModeCombo"
        Me.StartModeCombo.Size = New System.Drawing.Size(240, 21)
        Me.StartModeCombo.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 258)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(390, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 285)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Maximum size:"
        '
        'MaximumSizeBox
        '
        Me.MaximumSizeBox.Location = New System.Drawing.Point(162, 282)
        Me.MaximumSizeBox.Name = "MaximumSizeBox"
        Me.MaximumSizeBox.Size = New System.Drawing.Size(240, 21)
        Me.MaximumSizeBox.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 312)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(145, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Minimum size:"
        '
        'MinimumSizeBox
        '
        Me.MinimumSizeBox.Location = New System.Drawing.Point(162, 309)
        Me.MinimumSizeBox.Name = "MinimumSizeBox"
        Me.MinimumSizeBox.Size = New System.Drawing.Size(240, 21)
        Me.MinimumSizeBox.TabIndex = 19
        '
        'NormalizeToSizeCheck
        '
        Me.NormalizeToSizeCheck.AutoSize = True
        Me.NormalizeToSizeCheck.Location = New System.Drawing.Point(12, 339)
        Me.NormalizeToSizeCheck.Name = "NormalizeToSizeCheck"
        Me.NormalizeToSizeCheck.Size = New System.Drawing.Size(390, 17)
        Me.NormalizeToSizeCheck.TabIndex = 20
        Me.NormalizeToSizeCheck.Text = "Normalize to size"
        Me.NormalizeToSizeCheck.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(414, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(145, 13)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "Normalize to:"
        '
        'NormalizeToBox
        '
        Me.NormalizeToBox.Location = New System.Drawing.Point(564, 12)
        Me.NormalizeToBox.Name = "NormalizeToBox"
        Me.NormalizeToBox.Size = New System.Drawing.Size(240, 21)
        Me.NormalizeToBox.TabIndex = 22
        '
        'ExamplesScroll
        '
        Me.ExamplesScroll.Location = New System.Drawing.Point(414, 39)
        Me.ExamplesScroll.Name = "ExamplesScroll"
        Me.ExamplesScroll.Size = New System.Drawing.Size(17, 53)
        Me.ExamplesScroll.TabIndex = 23
        '
        'Example1Combo
        '
        Me.Example1Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Example1Combo.Location = New System.Drawing.Point(564, 99)
        Me.Example1Combo.Name = "Example1Combo"
        Me.Example1Combo.Size = New System.Drawing.Size(240, 21)
        Me.Example1Combo.TabIndex = 24
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(414, 129)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Example 2:"
        '
        'Example2Combo
        '
        Me.Example2Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Example2Combo.Location = New System.Drawing.Point(564, 126)
        Me.Example2Combo.Name = "Example2Combo"
        Me.Example2Combo.Size = New System.Drawing.Size(240, 21)
        Me.Example2Combo.TabIndex = 26
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Location = New System.Drawing.Point(414, 153)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(390, 23)
        Me.OptionsGroup.TabIndex = 27
        Me.OptionsGroup.Text = "Options"
        '
        'ExamplePanel
        '
        Me.ExamplePanel.Location = New System.Drawing.Point(414, 183)
        Me.ExamplePanel.Name = "ExamplePanel"
        Me.ExamplePanel.Size = New System.Drawing.Size(390, 23)
        Me.ExamplePanel.TabIndex = 28
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(414, 216)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(145, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Y scale:"
        '
        'YScaleBox
        '
        Me.YScaleBox.Location = New System.Drawing.Point(564, 213)
        Me.YScaleBox.Name = "YScaleBox"
        Me.YScaleBox.Size = New System.Drawing.Size(240, 21)
        Me.YScaleBox.TabIndex = 30
        '
        'QuantPicture
        '
        Me.QuantPicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QuantPicture.Location = New System.Drawing.Point(414, 240)
        Me.QuantPicture.Name = "QuantPicture"
        Me.QuantPicture.Size = New System.Drawing.Size(390, 83)
        Me.QuantPicture.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(414, 333)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(390, 13)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = ""
        '
        'RegionPicture
        '
        Me.RegionPicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RegionPicture.Location = New System.Drawing.Point(816, 12)
        Me.RegionPicture.Name = "RegionPicture"
        Me.RegionPicture.Size = New System.Drawing.Size(390, 83)
        Me.RegionPicture.TabIndex = 33
        '
        'SelectCheck
        '
        Me.SelectCheck.AutoSize = True
        Me.SelectCheck.Location = New System.Drawing.Point(816, 105)
        Me.SelectCheck.Name = "SelectCheck"
        Me.SelectCheck.Size = New System.Drawing.Size(390, 17)
        Me.SelectCheck.TabIndex = 34
        Me.SelectCheck.Text = "Select"
        Me.SelectCheck.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(816, 132)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(145, 13)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "Dataset:"
        '
        'DatasetList
        '
        Me.DatasetList.Location = New System.Drawing.Point(966, 129)
        Me.DatasetList.Name = "DatasetList"
        Me.DatasetList.Size = New System.Drawing.Size(240, 83)
        Me.DatasetList.TabIndex = 36
        '
        'NormalizeCheck
        '
        Me.NormalizeCheck.AutoSize = True
        Me.NormalizeCheck.Location = New System.Drawing.Point(816, 222)
        Me.NormalizeCheck.Name = "NormalizeCheck"
        Me.NormalizeCheck.Size = New System.Drawing.Size(390, 17)
        Me.NormalizeCheck.TabIndex = 37
        Me.NormalizeCheck.Text = "Normalize"
        Me.NormalizeCheck.UseVisualStyleBackColor = True
        '
        'NormalizeCountsCheck
        '
        Me.NormalizeCountsCheck.AutoSize = True
        Me.NormalizeCountsCheck.Location = New System.Drawing.Point(816, 249)
        Me.NormalizeCountsCheck.Name = "NormalizeCountsCheck"
        Me.NormalizeCountsCheck.Size = New System.Drawing.Size(390, 17)
        Me.NormalizeCountsCheck.TabIndex = 38
        Me.NormalizeCountsCheck.Text = "Normalize counts"
        Me.NormalizeCountsCheck.UseVisualStyleBackColor = True
        '
        'ZScoresCheck
        '
        Me.ZScoresCheck.AutoSize = True
        Me.ZScoresCheck.Location = New System.Drawing.Point(816, 276)
        Me.ZScoresCheck.Name = "ZScoresCheck"
        Me.ZScoresCheck.Size = New System.Drawing.Size(390, 17)
        Me.ZScoresCheck.TabIndex = 39
        Me.ZScoresCheck.Text = "Z scores"
        Me.ZScoresCheck.UseVisualStyleBackColor = True
        '
        'LongNamesCheck
        '
        Me.LongNamesCheck.AutoSize = True
        Me.LongNamesCheck.Location = New System.Drawing.Point(816, 303)
        Me.LongNamesCheck.Name = "LongNamesCheck"
        Me.LongNamesCheck.Size = New System.Drawing.Size(390, 17)
        Me.LongNamesCheck.TabIndex = 40
        Me.LongNamesCheck.Text = "Long names"
        Me.LongNamesCheck.UseVisualStyleBackColor = True
        '
        'Picture1
        '
        Me.Picture1.Location = New System.Drawing.Point(12, 373)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Size = New System.Drawing.Size(32, 32)
        Me.Picture1.TabIndex = 41
        '
        'ExampleElementsPicture
        '
        Me.ExampleElementsPicture.Location = New System.Drawing.Point(52, 373)
        Me.ExampleElementsPicture.Name = "ExampleElementsPicture"
        Me.ExampleElementsPicture.Size = New System.Drawing.Size(32, 32)
        Me.ExampleElementsPicture.TabIndex = 42
        '
        'ShowHintButton
        '
        Me.ShowHintButton.Location = New System.Drawing.Point(92, 378)
        Me.ShowHintButton.Name = "ShowHintButton"
        Me.ShowHintButton.Size = New System.Drawing.Size(25, 22)
        Me.ShowHintButton.TabIndex = 43
        Me.ShowHintButton.Text = "?"
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(1016, 373)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 44
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(1116, 373)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 45
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'ExampleOptionsForm
        '
        Me.ClientSize = New System.Drawing.Size(1218, 418)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EndPosCombo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EndOffsetBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.EndModeCombo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.StartPosCombo)
        Me.Controls.Add(Me.StartOffsetBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.RsetCombo)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.StartModeCombo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.MaximumSizeBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.MinimumSizeBox)
        Me.Controls.Add(Me.NormalizeToSizeCheck)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.NormalizeToBox)
        Me.Controls.Add(Me.ExamplesScroll)
        Me.Controls.Add(Me.Example1Combo)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Example2Combo)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.ExamplePanel)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.YScaleBox)
        Me.Controls.Add(Me.QuantPicture)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.RegionPicture)
        Me.Controls.Add(Me.SelectCheck)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.DatasetList)
        Me.Controls.Add(Me.NormalizeCheck)
        Me.Controls.Add(Me.NormalizeCountsCheck)
        Me.Controls.Add(Me.ZScoresCheck)
        Me.Controls.Add(Me.LongNamesCheck)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.ExampleElementsPicture)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ExampleOptionsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Quantify"
        CType(Me.QuantPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegionPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExampleElementsPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        Me.ExamplePanel.ResumeLayout(False)
        Me.ExamplePanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EndPosCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EndOffsetBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EndModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StartPosCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StartOffsetBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RsetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StartModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents MaximumSizeBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MinimumSizeBox As System.Windows.Forms.TextBox
    Friend WithEvents NormalizeToSizeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents NormalizeToBox As System.Windows.Forms.TextBox
    Friend WithEvents ExamplesScroll As System.Windows.Forms.VScrollBar
    Friend WithEvents Example1Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Example2Combo As System.Windows.Forms.ComboBox
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ExamplePanel As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents YScaleBox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents QuantPicture As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RegionPicture As System.Windows.Forms.PictureBox
    Friend WithEvents SelectCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DatasetList As System.Windows.Forms.ListBox
    Friend WithEvents Picture1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents NormalizeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents NormalizeCountsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ZScoresCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LongNamesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ExampleElementsPicture As System.Windows.Forms.PictureBox
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
