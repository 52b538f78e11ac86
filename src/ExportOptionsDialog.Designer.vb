<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportOptionsDialog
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
        Me.ChangeDirButton = New System.Windows.Forms.Button()
        Me.SecondLabel = New System.Windows.Forms.Label()
        Me.FileTypeCombo = New System.Windows.Forms.ComboBox()
        Me.FirstLabel = New System.Windows.Forms.Label()
        Me.ThirdLabel = New System.Windows.Forms.Label()
        Me.ResolutionTextBox = New System.Windows.Forms.TextBox()
        Me.FourthLabel = New System.Windows.Forms.Label()
        Me.FifthLabel = New System.Windows.Forms.Label()
        Me.SkipTextBox = New System.Windows.Forms.TextBox()
        Me.SixthLabel = New System.Windows.Forms.Label()
        Me.PathTextBox = New System.Windows.Forms.TextBox()
        Me.SeventhLabel = New System.Windows.Forms.Label()
        Me.NormalizationCombo = New System.Windows.Forms.ComboBox()
        Me.DescriptionsCheckBox = New System.Windows.Forms.CheckBox()
        Me.SelectAllCheckBox = New System.Windows.Forms.CheckBox()
        Me.EighthLabel = New System.Windows.Forms.Label()
        Me.DatasetListBox = New System.Windows.Forms.ListBox()
        Me.PreviewBox = New System.Windows.Forms.PictureBox()
        Me.CompressCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowHintButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        CType(Me.PreviewBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChangeDirButton
        '
        Me.ChangeDirButton.Location = New System.Drawing.Point(12, 12)
        Me.ChangeDirButton.Name = "ChangeDirButton"
        Me.ChangeDirButton.Size = New System.Drawing.Size(180, 23)
        Me.ChangeDirButton.TabIndex = 0
        Me.ChangeDirButton.Text = "Change dir"
        Me.ChangeDirButton.UseVisualStyleBackColor = True
        '
        'SecondLabel
        '
        Me.SecondLabel.AutoSize = True
        Me.SecondLabel.Location = New System.Drawing.Point(12, 42)
        Me.SecondLabel.Name = "SecondLabel"
        Me.SecondLabel.Size = New System.Drawing.Size(145, 13)
        Me.SecondLabel.TabIndex = 1
        Me.SecondLabel.Text = "Second:"
        '
        'FileTypeCombo
        '
        Me.FileTypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FileTypeCombo.Location = New System.Drawing.Point(162, 39)
        Me.FileTypeCombo.Name = "FileTypeCombo"
        Me.FileTypeCombo.Size = New System.Drawing.Size(240, 21)
        Me.FileTypeCombo.TabIndex = 2
        '
        'FirstLabel
        '
        Me.FirstLabel.AutoSize = True
        Me.FirstLabel.Location = New System.Drawing.Point(12, 69)
        Me.FirstLabel.Name = "FirstLabel"
        Me.FirstLabel.Size = New System.Drawing.Size(390, 13)
        Me.FirstLabel.TabIndex = 3
        Me.FirstLabel.Text = "First"
        '
        'ThirdLabel
        '
        Me.ThirdLabel.AutoSize = True
        Me.ThirdLabel.Location = New System.Drawing.Point(12, 96)
        Me.ThirdLabel.Name = "ThirdLabel"
        Me.ThirdLabel.Size = New System.Drawing.Size(145, 13)
        Me.ThirdLabel.TabIndex = 4
        Me.ThirdLabel.Text = "Third:"
        '
        'ResolutionTextBox
        '
        Me.ResolutionTextBox.Location = New System.Drawing.Point(162, 93)
        Me.ResolutionTextBox.Name = "ResolutionTextBox"
        Me.ResolutionTextBox.Size = New System.Drawing.Size(240, 21)
        Me.ResolutionTextBox.TabIndex = 5
        '
        'FourthLabel
        '
        Me.FourthLabel.AutoSize = True
        Me.FourthLabel.Location = New System.Drawing.Point(12, 123)
        Me.FourthLabel.Name = "FourthLabel"
        Me.FourthLabel.Size = New System.Drawing.Size(390, 13)
        Me.FourthLabel.TabIndex = 6
        Me.FourthLabel.Text = "Fourth"
        '
        'FifthLabel
        '
        Me.FifthLabel.AutoSize = True
        Me.FifthLabel.Location = New System.Drawing.Point(12, 150)
        Me.FifthLabel.Name = "FifthLabel"
        Me.FifthLabel.Size = New System.Drawing.Size(145, 13)
        Me.FifthLabel.TabIndex = 7
        Me.FifthLabel.Text = "Fifth:"
        '
        'SkipTextBox
        '
        Me.SkipTextBox.Location = New System.Drawing.Point(162, 147)
        Me.SkipTextBox.Name = "SkipTextBox"
        Me.SkipTextBox.Size = New System.Drawing.Size(240, 21)
        Me.SkipTextBox.TabIndex = 8
        '
        'SixthLabel
        '
        Me.SixthLabel.AutoSize = True
        Me.SixthLabel.Location = New System.Drawing.Point(12, 177)
        Me.SixthLabel.Name = "SixthLabel"
        Me.SixthLabel.Size = New System.Drawing.Size(145, 13)
        Me.SixthLabel.TabIndex = 9
        Me.SixthLabel.Text = "Sixth:"
        '
        'PathTextBox
        '
        Me.PathTextBox.Location = New System.Drawing.Point(162, 174)
        Me.PathTextBox.Name = "PathTextBox"
        Me.PathTextBox.Size = New System.Drawing.Size(240, 21)
        Me.PathTextBox.TabIndex = 10
        '
        'SeventhLabel
        '
        Me.SeventhLabel.AutoSize = True
        Me.SeventhLabel.Location = New System.Drawing.Point(12, 204)
        Me.SeventhLabel.Name = "SeventhLabel"
        Me.SeventhLabel.Size = New System.Drawing.Size(145, 13)
        Me.SeventhLabel.TabIndex = 11
        Me.SeventhLabel.Text = "Seventh:"
        '
        'NormalizationCombo
        '
        Me.NormalizationCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NormalizationCombo.Location = New System.Drawing.Point(162, 201)
        Me.NormalizationCombo.Name = "NormalizationCombo"
        Me.NormalizationCombo.Size = New System.Drawing.Size(240, 21)
        Me.NormalizationCombo.TabIndex = 12
        '
        'DescriptionsCheckBox
        '
        Me.DescriptionsCheckBox.AutoSize = True
        Me.DescriptionsCheckBox.Location = New System.Drawing.Point(12, 231)
        Me.DescriptionsCheckBox.Name = "DescriptionsCheckBox"
        Me.DescriptionsCheckBox.Size = New System.Drawing.Size(390, 17)
        Me.DescriptionsCheckBox.TabIndex = 13
        Me.DescriptionsCheckBox.Text = "Descriptions"
        Me.DescriptionsCheckBox.UseVisualStyleBackColor = True
        '
        'SelectAllCheckBox
        '
        Me.SelectAllCheckBox.AutoSize = True
        Me.SelectAllCheckBox.Location = New System.Drawing.Point(12, 258)
        Me.SelectAllCheckBox.Name = "SelectAllCheckBox"
        Me.SelectAllCheckBox.Size = New System.Drawing.Size(390, 17)
        Me.SelectAllCheckBox.TabIndex = 14
        Me.SelectAllCheckBox.Text = "Select all"
        Me.SelectAllCheckBox.UseVisualStyleBackColor = True
        '
        'EighthLabel
        '
        Me.EighthLabel.AutoSize = True
        Me.EighthLabel.Location = New System.Drawing.Point(12, 285)
        Me.EighthLabel.Name = "EighthLabel"
        Me.EighthLabel.Size = New System.Drawing.Size(145, 13)
        Me.EighthLabel.TabIndex = 15
        Me.EighthLabel.Text = "Eighth:"
        '
        'DatasetListBox
        '
        Me.DatasetListBox.Location = New System.Drawing.Point(162, 282)
        Me.DatasetListBox.Name = "DatasetListBox"
        Me.DatasetListBox.Size = New System.Drawing.Size(240, 83)
        Me.DatasetListBox.TabIndex = 16
        '
        'PreviewBox
        '
        Me.PreviewBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreviewBox.Location = New System.Drawing.Point(12, 372)
        Me.PreviewBox.Name = "PreviewBox"
        Me.PreviewBox.Size = New System.Drawing.Size(390, 83)
        Me.PreviewBox.TabIndex = 17
        '
        'CompressCheckBox
        '
        Me.CompressCheckBox.AutoSize = True
        Me.CompressCheckBox.Location = New System.Drawing.Point(12, 465)
        Me.CompressCheckBox.Name = "CompressCheckBox"
        Me.CompressCheckBox.Size = New System.Drawing.Size(390, 17)
        Me.CompressCheckBox.TabIndex = 18
        Me.CompressCheckBox.Text = "Compress"
        Me.CompressCheckBox.UseVisualStyleBackColor = True
        '
        'ShowHintButton
        '
        Me.ShowHintButton.Location = New System.Drawing.Point(12, 504)
        Me.ShowHintButton.Name = "ShowHintButton"
        Me.ShowHintButton.Size = New System.Drawing.Size(25, 22)
        Me.ShowHintButton.TabIndex = 19
        Me.ShowHintButton.Text = "?"
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(212, 499)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 20
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(312, 499)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 21
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'ExportOptionsDialog
        '
        Me.ClientSize = New System.Drawing.Size(414, 544)
        Me.Controls.Add(Me.ChangeDirButton)
        Me.Controls.Add(Me.SecondLabel)
        Me.Controls.Add(Me.FileTypeCombo)
        Me.Controls.Add(Me.FirstLabel)
        Me.Controls.Add(Me.ThirdLabel)
        Me.Controls.Add(Me.ResolutionTextBox)
        Me.Controls.Add(Me.FourthLabel)
        Me.Controls.Add(Me.FifthLabel)
        Me.Controls.Add(Me.SkipTextBox)
        Me.Controls.Add(Me.SixthLabel)
        Me.Controls.Add(Me.PathTextBox)
        Me.Controls.Add(Me.SeventhLabel)
        Me.Controls.Add(Me.NormalizationCombo)
        Me.Controls.Add(Me.DescriptionsCheckBox)
        Me.Controls.Add(Me.SelectAllCheckBox)
        Me.Controls.Add(Me.EighthLabel)
        Me.Controls.Add(Me.DatasetListBox)
        Me.Controls.Add(Me.PreviewBox)
        Me.Controls.Add(Me.CompressCheckBox)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ExportOptionsDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Export dataset"
        CType(Me.PreviewBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents ChangeDirButton As System.Windows.Forms.Button
    Friend WithEvents FileTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents ResolutionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents SkipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SixthLabel As System.Windows.Forms.Label
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SeventhLabel As System.Windows.Forms.Label
    Friend WithEvents NormalizationCombo As System.Windows.Forms.ComboBox
    Friend WithEvents DescriptionsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SelectAllCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DatasetListBox As System.Windows.Forms.ListBox
    Friend WithEvents PreviewBox As System.Windows.Forms.PictureBox
    Friend WithEvents EighthLabel As System.Windows.Forms.Label
    Friend WithEvents CompressCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
