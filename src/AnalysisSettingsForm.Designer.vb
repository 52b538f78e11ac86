<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnalysisSettingsForm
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
        Me.CaptionLabel5 = New System.Windows.Forms.Label()
        Me.RsetCombo = New System.Windows.Forms.ComboBox()
        Me.CaptionLabel6 = New System.Windows.Forms.Label()
        Me.DatasetListBox = New System.Windows.Forms.ListBox()
        Me.SelectCheckBox = New System.Windows.Forms.CheckBox()
        Me.StartTypeLabel = New System.Windows.Forms.Label()
        Me.StartPositionCombo = New System.Windows.Forms.ComboBox()
        Me.StartModeCombo = New System.Windows.Forms.ComboBox()
        Me.StartOffsetTextBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel1 = New System.Windows.Forms.Label()
        Me.EndTypeLabel = New System.Windows.Forms.Label()
        Me.EndPositionCombo = New System.Windows.Forms.ComboBox()
        Me.EndModeCombo = New System.Windows.Forms.ComboBox()
        Me.EndOffsetTextBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel2 = New System.Windows.Forms.Label()
        Me.EndModeLabel = New System.Windows.Forms.Label()
        Me.CaptionLabel8 = New System.Windows.Forms.Label()
        Me.NbinsTextBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel3 = New System.Windows.Forms.Label()
        Me.NormalizationCombo = New System.Windows.Forms.ComboBox()
        Me.SettingsGroupBox = New System.Windows.Forms.GroupBox()
        Me.KMeansRadio = New System.Windows.Forms.RadioButton()
        Me.KTextBox = New System.Windows.Forms.TextBox()
        Me.HierarchicalRadio = New System.Windows.Forms.RadioButton()
        Me.LogCheckBox = New System.Windows.Forms.CheckBox()
        Me.CaptionLabel13 = New System.Windows.Forms.Label()
        Me.GravityTextBox = New System.Windows.Forms.TextBox()
        Me.MinSizeLabel = New System.Windows.Forms.Label()
        Me.MinimumSizeTextBox = New System.Windows.Forms.TextBox()
        Me.MaxSizeLabel = New System.Windows.Forms.Label()
        Me.MaximumSizeTextBox = New System.Windows.Forms.TextBox()
        Me.MaxSizeUnitLabel = New System.Windows.Forms.Label()
        Me.MaxSizeCaptionLabel = New System.Windows.Forms.Label()
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.HintButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.SettingsGroupBox.SuspendLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CaptionLabel5
        '
        Me.CaptionLabel5.AutoSize = True
        Me.CaptionLabel5.Location = New System.Drawing.Point(12, 15)
        Me.CaptionLabel5.Name = "CaptionLabel5"
        Me.CaptionLabel5.Size = New System.Drawing.Size(65, 13)
        Me.CaptionLabel5.TabIndex = 0
        Me.CaptionLabel5.Text = "Region set:"
        '
        'RsetCombo
        '
        Me.RsetCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RsetCombo.Location = New System.Drawing.Point(130, 12)
        Me.RsetCombo.Name = "RsetCombo"
        Me.RsetCombo.Size = New System.Drawing.Size(270, 21)
        Me.RsetCombo.TabIndex = 1
        '
        'CaptionLabel6
        '
        Me.CaptionLabel6.AutoSize = True
        Me.CaptionLabel6.Location = New System.Drawing.Point(12, 42)
        Me.CaptionLabel6.Name = "CaptionLabel6"
        Me.CaptionLabel6.Size = New System.Drawing.Size(55, 13)
        Me.CaptionLabel6.TabIndex = 2
        Me.CaptionLabel6.Text = "Datasets:"
        '
        'DatasetListBox
        '
        Me.DatasetListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.DatasetListBox.Location = New System.Drawing.Point(130, 42)
        Me.DatasetListBox.Name = "DatasetListBox"
        Me.DatasetListBox.Size = New System.Drawing.Size(270, 80)
        Me.DatasetListBox.TabIndex = 3
        '
        'SelectCheckBox
        '
        Me.SelectCheckBox.AutoSize = True
        Me.SelectCheckBox.Location = New System.Drawing.Point(410, 42)
        Me.SelectCheckBox.Name = "SelectCheckBox"
        Me.SelectCheckBox.Size = New System.Drawing.Size(70, 17)
        Me.SelectCheckBox.TabIndex = 4
        Me.SelectCheckBox.Text = "Select all"
        Me.SelectCheckBox.UseVisualStyleBackColor = True
        '
        'StartTypeLabel
        '
        Me.StartTypeLabel.AutoSize = True
        Me.StartTypeLabel.Location = New System.Drawing.Point(12, 133)
        Me.StartTypeLabel.Name = "StartTypeLabel"
        Me.StartTypeLabel.Size = New System.Drawing.Size(50, 13)
        Me.StartTypeLabel.TabIndex = 5
        Me.StartTypeLabel.Text = "From:"
        '
        'StartPositionCombo
        '
        Me.StartPositionCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StartPositionCombo.Location = New System.Drawing.Point(130, 130)
        Me.StartPositionCombo.Name = "StartPositionCombo"
        Me.StartPositionCombo.Size = New System.Drawing.Size(110, 21)
        Me.StartPositionCombo.TabIndex = 6
        '
        'StartModeCombo
        '
        Me.StartModeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StartModeCombo.Location = New System.Drawing.Point(245, 130)
        Me.StartModeCombo.Name = "StartModeCombo"
        Me.StartModeCombo.Size = New System.Drawing.Size(90, 21)
        Me.StartModeCombo.TabIndex = 7
        '
        'StartOffsetTextBox
        '
        Me.StartOffsetTextBox.Location = New System.Drawing.Point(340, 130)
        Me.StartOffsetTextBox.Name = "StartOffsetTextBox"
        Me.StartOffsetTextBox.Size = New System.Drawing.Size(60, 20)
        Me.StartOffsetTextBox.TabIndex = 8
        Me.StartOffsetTextBox.Text = "0"
        '
        'CaptionLabel1
        '
        Me.CaptionLabel1.AutoSize = True
        Me.CaptionLabel1.Location = New System.Drawing.Point(406, 133)
        Me.CaptionLabel1.Name = "CaptionLabel1"
        Me.CaptionLabel1.Size = New System.Drawing.Size(19, 13)
        Me.CaptionLabel1.TabIndex = 9
        Me.CaptionLabel1.Text = "bp"
        '
        'EndTypeLabel
        '
        Me.EndTypeLabel.AutoSize = True
        Me.EndTypeLabel.Location = New System.Drawing.Point(12, 160)
        Me.EndTypeLabel.Name = "EndTypeLabel"
        Me.EndTypeLabel.Size = New System.Drawing.Size(30, 13)
        Me.EndTypeLabel.TabIndex = 10
        Me.EndTypeLabel.Text = "To:"
        '
        'EndPositionCombo
        '
        Me.EndPositionCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndPositionCombo.Location = New System.Drawing.Point(130, 157)
        Me.EndPositionCombo.Name = "EndPositionCombo"
        Me.EndPositionCombo.Size = New System.Drawing.Size(110, 21)
        Me.EndPositionCombo.TabIndex = 11
        '
        'EndModeCombo
        '
        Me.EndModeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndModeCombo.Location = New System.Drawing.Point(245, 157)
        Me.EndModeCombo.Name = "EndModeCombo"
        Me.EndModeCombo.Size = New System.Drawing.Size(90, 21)
        Me.EndModeCombo.TabIndex = 12
        '
        'EndOffsetTextBox
        '
        Me.EndOffsetTextBox.Location = New System.Drawing.Point(340, 157)
        Me.EndOffsetTextBox.Name = "EndOffsetTextBox"
        Me.EndOffsetTextBox.Size = New System.Drawing.Size(60, 20)
        Me.EndOffsetTextBox.TabIndex = 13
        Me.EndOffsetTextBox.Text = "0"
        '
        'CaptionLabel2
        '
        Me.CaptionLabel2.AutoSize = True
        Me.CaptionLabel2.Location = New System.Drawing.Point(406, 160)
        Me.CaptionLabel2.Name = "CaptionLabel2"
        Me.CaptionLabel2.Size = New System.Drawing.Size(19, 13)
        Me.CaptionLabel2.TabIndex = 14
        Me.CaptionLabel2.Text = "bp"
        '
        'EndModeLabel
        '
        Me.EndModeLabel.AutoSize = True
        Me.EndModeLabel.Location = New System.Drawing.Point(130, 182)
        Me.EndModeLabel.Name = "EndModeLabel"
        Me.EndModeLabel.Size = New System.Drawing.Size(270, 13)
        Me.EndModeLabel.TabIndex = 15
        Me.EndModeLabel.Text = "Position, anchor mode and offset"
        '
        'CaptionLabel8
        '
        Me.CaptionLabel8.AutoSize = True
        Me.CaptionLabel8.Location = New System.Drawing.Point(12, 205)
        Me.CaptionLabel8.Name = "CaptionLabel8"
        Me.CaptionLabel8.Size = New System.Drawing.Size(40, 13)
        Me.CaptionLabel8.TabIndex = 16
        Me.CaptionLabel8.Text = "Bins:"
        '
        'NbinsTextBox
        '
        Me.NbinsTextBox.Location = New System.Drawing.Point(130, 202)
        Me.NbinsTextBox.Name = "NbinsTextBox"
        Me.NbinsTextBox.Size = New System.Drawing.Size(60, 20)
        Me.NbinsTextBox.TabIndex = 17
        Me.NbinsTextBox.Text = "0"
        '
        'CaptionLabel3
        '
        Me.CaptionLabel3.AutoSize = True
        Me.CaptionLabel3.Location = New System.Drawing.Point(12, 232)
        Me.CaptionLabel3.Name = "CaptionLabel3"
        Me.CaptionLabel3.Size = New System.Drawing.Size(75, 13)
        Me.CaptionLabel3.TabIndex = 18
        Me.CaptionLabel3.Text = "Normalization:"
        '
        'NormalizationCombo
        '
        Me.NormalizationCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NormalizationCombo.Location = New System.Drawing.Point(130, 229)
        Me.NormalizationCombo.Name = "NormalizationCombo"
        Me.NormalizationCombo.Size = New System.Drawing.Size(270, 21)
        Me.NormalizationCombo.TabIndex = 19
        '
        'SettingsGroupBox
        '
        Me.SettingsGroupBox.Controls.Add(Me.KMeansRadio)
        Me.SettingsGroupBox.Controls.Add(Me.KTextBox)
        Me.SettingsGroupBox.Controls.Add(Me.HierarchicalRadio)
        Me.SettingsGroupBox.Controls.Add(Me.LogCheckBox)
        Me.SettingsGroupBox.Controls.Add(Me.CaptionLabel13)
        Me.SettingsGroupBox.Controls.Add(Me.GravityTextBox)
        Me.SettingsGroupBox.Controls.Add(Me.MinSizeLabel)
        Me.SettingsGroupBox.Controls.Add(Me.MinimumSizeTextBox)
        Me.SettingsGroupBox.Controls.Add(Me.MaxSizeLabel)
        Me.SettingsGroupBox.Controls.Add(Me.MaximumSizeTextBox)
        Me.SettingsGroupBox.Controls.Add(Me.MaxSizeUnitLabel)
        Me.SettingsGroupBox.Controls.Add(Me.MaxSizeCaptionLabel)
        Me.SettingsGroupBox.Location = New System.Drawing.Point(12, 258)
        Me.SettingsGroupBox.Name = "SettingsGroupBox"
        Me.SettingsGroupBox.Size = New System.Drawing.Size(490, 110)
        Me.SettingsGroupBox.TabIndex = 20
        Me.SettingsGroupBox.Text = "Clustering"
        '
        'KMeansRadio
        '
        Me.KMeansRadio.AutoSize = True
        Me.KMeansRadio.Checked = True
        Me.KMeansRadio.Location = New System.Drawing.Point(10, 20)
        Me.KMeansRadio.Name = "KMeansRadio"
        Me.KMeansRadio.Size = New System.Drawing.Size(70, 17)
        Me.KMeansRadio.TabIndex = 21
        Me.KMeansRadio.Text = "k-means"
        Me.KMeansRadio.UseVisualStyleBackColor = True
        '
        'KTextBox
        '
        Me.KTextBox.Location = New System.Drawing.Point(90, 18)
        Me.KTextBox.Name = "KTextBox"
        Me.KTextBox.Size = New System.Drawing.Size(50, 20)
        Me.KTextBox.TabIndex = 22
        Me.KTextBox.Text = "0"
        '
        'HierarchicalRadio
        '
        Me.HierarchicalRadio.AutoSize = True
        Me.HierarchicalRadio.Location = New System.Drawing.Point(160, 20)
        Me.HierarchicalRadio.Name = "HierarchicalRadio"
        Me.HierarchicalRadio.Size = New System.Drawing.Size(90, 17)
        Me.HierarchicalRadio.TabIndex = 23
        Me.HierarchicalRadio.Text = "Hierarchical"
        Me.HierarchicalRadio.UseVisualStyleBackColor = True
        '
        'LogCheckBox
        '
        Me.LogCheckBox.AutoSize = True
        Me.LogCheckBox.Location = New System.Drawing.Point(10, 46)
        Me.LogCheckBox.Name = "LogCheckBox"
        Me.LogCheckBox.Size = New System.Drawing.Size(100, 17)
        Me.LogCheckBox.TabIndex = 24
        Me.LogCheckBox.Text = "Log values"
        Me.LogCheckBox.UseVisualStyleBackColor = True
        '
        'CaptionLabel13
        '
        Me.CaptionLabel13.AutoSize = True
        Me.CaptionLabel13.Location = New System.Drawing.Point(160, 48)
        Me.CaptionLabel13.Name = "CaptionLabel13"
        Me.CaptionLabel13.Size = New System.Drawing.Size(45, 13)
        Me.CaptionLabel13.TabIndex = 25
        Me.CaptionLabel13.Text = "Gravity:"
        '
        'GravityTextBox
        '
        Me.GravityTextBox.Location = New System.Drawing.Point(210, 45)
        Me.GravityTextBox.Name = "GravityTextBox"
        Me.GravityTextBox.Size = New System.Drawing.Size(50, 20)
        Me.GravityTextBox.TabIndex = 26
        Me.GravityTextBox.Text = "0"
        '
        'MinSizeLabel
        '
        Me.MinSizeLabel.AutoSize = True
        Me.MinSizeLabel.Location = New System.Drawing.Point(10, 76)
        Me.MinSizeLabel.Name = "MinSizeLabel"
        Me.MinSizeLabel.Size = New System.Drawing.Size(75, 13)
        Me.MinSizeLabel.TabIndex = 27
        Me.MinSizeLabel.Text = "Minimum size:"
        '
        'MinimumSizeTextBox
        '
        Me.MinimumSizeTextBox.Location = New System.Drawing.Point(100, 73)
        Me.MinimumSizeTextBox.Name = "MinimumSizeTextBox"
        Me.MinimumSizeTextBox.Size = New System.Drawing.Size(50, 20)
        Me.MinimumSizeTextBox.TabIndex = 28
        Me.MinimumSizeTextBox.Text = "0"
        '
        'MaxSizeLabel
        '
        Me.MaxSizeLabel.AutoSize = True
        Me.MaxSizeLabel.Location = New System.Drawing.Point(170, 76)
        Me.MaxSizeLabel.Name = "MaxSizeLabel"
        Me.MaxSizeLabel.Size = New System.Drawing.Size(75, 13)
        Me.MaxSizeLabel.TabIndex = 29
        Me.MaxSizeLabel.Text = "Maximum size:"
        '
        'MaximumSizeTextBox
        '
        Me.MaximumSizeTextBox.Location = New System.Drawing.Point(265, 73)
        Me.MaximumSizeTextBox.Name = "MaximumSizeTextBox"
        Me.MaximumSizeTextBox.Size = New System.Drawing.Size(50, 20)
        Me.MaximumSizeTextBox.TabIndex = 30
        Me.MaximumSizeTextBox.Text = "0"
        '
        'MaxSizeUnitLabel
        '
        Me.MaxSizeUnitLabel.AutoSize = True
        Me.MaxSizeUnitLabel.Location = New System.Drawing.Point(320, 76)
        Me.MaxSizeUnitLabel.Name = "MaxSizeUnitLabel"
        Me.MaxSizeUnitLabel.Size = New System.Drawing.Size(40, 13)
        Me.MaxSizeUnitLabel.TabIndex = 31
        Me.MaxSizeUnitLabel.Text = "regions"
        '
        'MaxSizeCaptionLabel
        '
        Me.MaxSizeCaptionLabel.AutoSize = True
        Me.MaxSizeCaptionLabel.Location = New System.Drawing.Point(368, 76)
        Me.MaxSizeCaptionLabel.Name = "MaxSizeCaptionLabel"
        Me.MaxSizeCaptionLabel.Size = New System.Drawing.Size(140, 13)
        Me.MaxSizeCaptionLabel.TabIndex = 32
        Me.MaxSizeCaptionLabel.Text = "in a cluster"
        '
        'PictureBox
        '
        Me.PictureBox.Location = New System.Drawing.Point(12, 380)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox.TabIndex = 33
        '
        'HintButton
        '
        Me.HintButton.Location = New System.Drawing.Point(60, 390)
        Me.HintButton.Name = "HintButton"
        Me.HintButton.Size = New System.Drawing.Size(25, 22)
        Me.HintButton.TabIndex = 34
        Me.HintButton.Text = "?"
        Me.HintButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(310, 425)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 35
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(410, 425)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 36
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'AnalysisSettingsForm
        '
        Me.ClientSize = New System.Drawing.Size(520, 470)
        Me.Controls.Add(Me.CaptionLabel5)
        Me.Controls.Add(Me.RsetCombo)
        Me.Controls.Add(Me.CaptionLabel6)
        Me.Controls.Add(Me.DatasetListBox)
        Me.Controls.Add(Me.SelectCheckBox)
        Me.Controls.Add(Me.StartTypeLabel)
        Me.Controls.Add(Me.StartPositionCombo)
        Me.Controls.Add(Me.StartModeCombo)
        Me.Controls.Add(Me.StartOffsetTextBox)
        Me.Controls.Add(Me.CaptionLabel1)
        Me.Controls.Add(Me.EndTypeLabel)
        Me.Controls.Add(Me.EndPositionCombo)
        Me.Controls.Add(Me.EndModeCombo)
        Me.Controls.Add(Me.EndOffsetTextBox)
        Me.Controls.Add(Me.CaptionLabel2)
        Me.Controls.Add(Me.EndModeLabel)
        Me.Controls.Add(Me.CaptionLabel8)
        Me.Controls.Add(Me.NbinsTextBox)
        Me.Controls.Add(Me.CaptionLabel3)
        Me.Controls.Add(Me.NormalizationCombo)
        Me.Controls.Add(Me.SettingsGroupBox)
        Me.Controls.Add(Me.PictureBox)
        Me.Controls.Add(Me.HintButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "AnalysisSettingsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cluster"
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SettingsGroupBox.ResumeLayout(False)
        Me.SettingsGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MaxSizeUnitLabel As Label
    Friend WithEvents MaxSizeCaptionLabel As Label
    Friend WithEvents MaxSizeLabel As Label
    Friend WithEvents MaximumSizeTextBox As TextBox
    Friend WithEvents MinSizeLabel As Label
    Friend WithEvents MinimumSizeTextBox As TextBox
    Friend WithEvents EndTypeLabel As Label
    Friend WithEvents StartTypeLabel As Label
    Friend WithEvents CaptionLabel2 As Label
    Friend WithEvents EndPositionCombo As ComboBox
    Friend WithEvents CaptionLabel1 As Label
    Friend WithEvents EndOffsetTextBox As TextBox
    Friend WithEvents EndModeLabel As Label
    Friend WithEvents EndModeCombo As ComboBox
    Friend WithEvents StartPositionCombo As ComboBox
    Friend WithEvents StartOffsetTextBox As TextBox
    Friend WithEvents CaptionLabel5 As Label
    Friend WithEvents RsetCombo As ComboBox
    Friend WithEvents CancelButton As Button
    Friend WithEvents OkButton As Button
    Friend WithEvents CaptionLabel3 As Label
    Friend WithEvents StartModeCombo As ComboBox
    Friend WithEvents NormalizationCombo As ComboBox
    Friend WithEvents CaptionLabel8 As Label
    Friend WithEvents NbinsTextBox As TextBox
    Friend WithEvents SettingsGroupBox As GroupBox
    Friend WithEvents KMeansRadio As RadioButton
    Friend WithEvents HierarchicalRadio As RadioButton
    Friend WithEvents KTextBox As TextBox
    Friend WithEvents LogCheckBox As CheckBox
    Friend WithEvents CaptionLabel13 As Label
    Friend WithEvents GravityTextBox As TextBox
    Friend WithEvents SelectCheckBox As CheckBox
    Friend WithEvents DatasetListBox As ListBox
    Friend WithEvents PictureBox As PictureBox
    Friend WithEvents CaptionLabel6 As Label
    Friend WithEvents HintButton As Button
End Class
