<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GenesetSelectForm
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
        Me.MethodGroupBox = New System.Windows.Forms.GroupBox()
        Me.TwoWayRadioButton = New System.Windows.Forms.RadioButton()
        Me.ThreeWayRadioButton = New System.Windows.Forms.RadioButton()
        Me.NameRadioButton = New System.Windows.Forms.RadioButton()
        Me.AccessionRadioButton = New System.Windows.Forms.RadioButton()
        Me.GenesetGroupBox = New System.Windows.Forms.GroupBox()
        Me.GenesetLabel = New System.Windows.Forms.Label()
        Me.Geneset1ComboBox = New System.Windows.Forms.ComboBox()
        Me.Geneset2ComboBox = New System.Windows.Forms.ComboBox()
        Me.Geneset3ComboBox = New System.Windows.Forms.ComboBox()
        Me.GenomeLabel = New System.Windows.Forms.Label()
        Me.GenomeComboBox = New System.Windows.Forms.ComboBox()
        Me.ExpectedCheckBox = New System.Windows.Forms.CheckBox()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.ShowHintButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.MethodGroupBox.SuspendLayout()
        Me.GenesetGroupBox.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MethodGroupBox
        '
        Me.MethodGroupBox.Controls.Add(Me.TwoWayRadioButton)
        Me.MethodGroupBox.Controls.Add(Me.ThreeWayRadioButton)
        Me.MethodGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.MethodGroupBox.Name = "MethodGroupBox"
        Me.MethodGroupBox.Size = New System.Drawing.Size(388, 46)
        Me.MethodGroupBox.TabIndex = 0
        Me.MethodGroupBox.Text = "Overlap"
        '
        'TwoWayRadioButton
        '
        Me.TwoWayRadioButton.AutoSize = True
        Me.TwoWayRadioButton.Checked = True
        Me.TwoWayRadioButton.Location = New System.Drawing.Point(10, 20)
        Me.TwoWayRadioButton.Name = "TwoWayRadioButton"
        Me.TwoWayRadioButton.Size = New System.Drawing.Size(120, 17)
        Me.TwoWayRadioButton.TabIndex = 1
        Me.TwoWayRadioButton.Text = "Two gene sets"
        Me.TwoWayRadioButton.UseVisualStyleBackColor = True
        '
        'ThreeWayRadioButton
        '
        Me.ThreeWayRadioButton.AutoSize = True
        Me.ThreeWayRadioButton.Location = New System.Drawing.Point(180, 20)
        Me.ThreeWayRadioButton.Name = "ThreeWayRadioButton"
        Me.ThreeWayRadioButton.Size = New System.Drawing.Size(120, 17)
        Me.ThreeWayRadioButton.TabIndex = 2
        Me.ThreeWayRadioButton.Text = "Three gene sets"
        Me.ThreeWayRadioButton.UseVisualStyleBackColor = True
        '
        'NameRadioButton
        '
        Me.NameRadioButton.AutoSize = True
        Me.NameRadioButton.Checked = True
        Me.NameRadioButton.Location = New System.Drawing.Point(10, 20)
        Me.NameRadioButton.Name = "NameRadioButton"
        Me.NameRadioButton.Size = New System.Drawing.Size(120, 17)
        Me.NameRadioButton.TabIndex = 3
        Me.NameRadioButton.Text = "By name"
        Me.NameRadioButton.UseVisualStyleBackColor = True
        '
        'AccessionRadioButton
        '
        Me.AccessionRadioButton.AutoSize = True
        Me.AccessionRadioButton.Location = New System.Drawing.Point(180, 20)
        Me.AccessionRadioButton.Name = "AccessionRadioButton"
        Me.AccessionRadioButton.Size = New System.Drawing.Size(120, 17)
        Me.AccessionRadioButton.TabIndex = 4
        Me.AccessionRadioButton.Text = "By accession"
        Me.AccessionRadioButton.UseVisualStyleBackColor = True
        '
        'GenesetGroupBox
        '
        Me.GenesetGroupBox.Controls.Add(Me.NameRadioButton)
        Me.GenesetGroupBox.Controls.Add(Me.AccessionRadioButton)
        Me.GenesetGroupBox.Location = New System.Drawing.Point(12, 64)
        Me.GenesetGroupBox.Name = "GenesetGroupBox"
        Me.GenesetGroupBox.Size = New System.Drawing.Size(388, 46)
        Me.GenesetGroupBox.TabIndex = 5
        Me.GenesetGroupBox.Text = "Gene sets"
        '
        'GenesetLabel
        '
        Me.GenesetLabel.AutoSize = True
        Me.GenesetLabel.Location = New System.Drawing.Point(12, 123)
        Me.GenesetLabel.Name = "GenesetLabel"
        Me.GenesetLabel.Size = New System.Drawing.Size(124, 13)
        Me.GenesetLabel.TabIndex = 6
        Me.GenesetLabel.Text = "First, second, third:"
        '
        'Geneset1ComboBox
        '
        Me.Geneset1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Geneset1ComboBox.Location = New System.Drawing.Point(142, 120)
        Me.Geneset1ComboBox.Name = "Geneset1ComboBox"
        Me.Geneset1ComboBox.Size = New System.Drawing.Size(258, 21)
        Me.Geneset1ComboBox.TabIndex = 7
        '
        'Geneset2ComboBox
        '
        Me.Geneset2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Geneset2ComboBox.Location = New System.Drawing.Point(142, 147)
        Me.Geneset2ComboBox.Name = "Geneset2ComboBox"
        Me.Geneset2ComboBox.Size = New System.Drawing.Size(258, 21)
        Me.Geneset2ComboBox.TabIndex = 8
        '
        'Geneset3ComboBox
        '
        Me.Geneset3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Geneset3ComboBox.Location = New System.Drawing.Point(142, 174)
        Me.Geneset3ComboBox.Name = "Geneset3ComboBox"
        Me.Geneset3ComboBox.Size = New System.Drawing.Size(258, 21)
        Me.Geneset3ComboBox.TabIndex = 9
        '
        'GenomeLabel
        '
        Me.GenomeLabel.AutoSize = True
        Me.GenomeLabel.Location = New System.Drawing.Point(12, 204)
        Me.GenomeLabel.Name = "GenomeLabel"
        Me.GenomeLabel.Size = New System.Drawing.Size(50, 13)
        Me.GenomeLabel.TabIndex = 10
        Me.GenomeLabel.Text = "Genome:"
        '
        'GenomeComboBox
        '
        Me.GenomeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GenomeComboBox.Location = New System.Drawing.Point(142, 201)
        Me.GenomeComboBox.Name = "GenomeComboBox"
        Me.GenomeComboBox.Size = New System.Drawing.Size(258, 21)
        Me.GenomeComboBox.TabIndex = 11
        '
        'ExpectedCheckBox
        '
        Me.ExpectedCheckBox.AutoSize = True
        Me.ExpectedCheckBox.Location = New System.Drawing.Point(142, 228)
        Me.ExpectedCheckBox.Name = "ExpectedCheckBox"
        Me.ExpectedCheckBox.Size = New System.Drawing.Size(160, 17)
        Me.ExpectedCheckBox.TabIndex = 12
        Me.ExpectedCheckBox.Text = "Show the expected overlap"
        Me.ExpectedCheckBox.UseVisualStyleBackColor = True
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Location = New System.Drawing.Point(12, 254)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(40, 40)
        Me.LogoPictureBox.TabIndex = 13
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.Location = New System.Drawing.Point(60, 254)
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Size = New System.Drawing.Size(140, 13)
        Me.FooterLabel.TabIndex = 14
        Me.FooterLabel.Text = "Overlap of gene sets"
        '
        'ShowHintButton
        '
        Me.ShowHintButton.Location = New System.Drawing.Point(60, 274)
        Me.ShowHintButton.Name = "ShowHintButton"
        Me.ShowHintButton.Size = New System.Drawing.Size(25, 22)
        Me.ShowHintButton.TabIndex = 15
        Me.ShowHintButton.Text = "?"
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(210, 269)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 16
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(310, 269)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 17
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'GenesetSelectForm
        '
        Me.ClientSize = New System.Drawing.Size(420, 314)
        Me.Controls.Add(Me.MethodGroupBox)
        Me.Controls.Add(Me.GenesetGroupBox)
        Me.Controls.Add(Me.GenesetLabel)
        Me.Controls.Add(Me.Geneset1ComboBox)
        Me.Controls.Add(Me.Geneset2ComboBox)
        Me.Controls.Add(Me.Geneset3ComboBox)
        Me.Controls.Add(Me.GenomeLabel)
        Me.Controls.Add(Me.GenomeComboBox)
        Me.Controls.Add(Me.ExpectedCheckBox)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.FooterLabel)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "GenesetSelectForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gene overlap"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MethodGroupBox.ResumeLayout(False)
        Me.MethodGroupBox.PerformLayout()
        Me.GenesetGroupBox.ResumeLayout(False)
        Me.GenesetGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents TwoWayRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ThreeWayRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MethodGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents NameRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AccessionRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents GenesetGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Geneset1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Geneset2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Geneset3ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GenesetLabel As System.Windows.Forms.Label
    Friend WithEvents GenomeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GenomeLabel As System.Windows.Forms.Label
    Friend WithEvents ExpectedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
