Imports App
Namespace Global.EaSeq
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BamImport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BamImport))
        Me.UniqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.Dataset4Label = New System.Windows.Forms.Label()
        Me.Dataset1Label = New System.Windows.Forms.Label()
        Me.DnaLengthInput = New System.Windows.Forms.TextBox()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.SafeModeCheckBox = New System.Windows.Forms.CheckBox()
        Me.ChipSeqButton = New System.Windows.Forms.Button()
        Me.RnaSeqButton = New System.Windows.Forms.Button()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'UniqueCheckBox
        '
        Me.UniqueCheckBox.AutoSize = True
        Me.UniqueCheckBox.Location = New System.Drawing.Point(29, 83)
        Me.UniqueCheckBox.Name = "chkUnique"
        Me.UniqueCheckBox.Size = New System.Drawing.Size(204, 17)
        Me.UniqueCheckBox.TabIndex = 66
        Me.UniqueCheckBox.Text = "Don't use multimapping reads"
        Me.UniqueCheckBox.UseVisualStyleBackColor = True
        '
        'Dataset4Label
        '
        Me.Dataset4Label.AutoSize = True
        Me.Dataset4Label.Location = New System.Drawing.Point(210, 60)
        Me.Dataset4Label.Name = "LblDataset4"
        Me.Dataset4Label.Size = New System.Drawing.Size(19, 13)
        Me.Dataset4Label.TabIndex = 73
        Me.Dataset4Label.Text = "bp"
        '
        'Dataset1Label
        '
        Me.Dataset1Label.AutoSize = True
        Me.Dataset1Label.Location = New System.Drawing.Point(26, 60)
        Me.Dataset1Label.Name = "lblDataset1"
        Me.Dataset1Label.Size = New System.Drawing.Size(62, 13)
        Me.Dataset1Label.TabIndex = 68
        Me.Dataset1Label.Text = "DNA length:"
        '
        'DnaLengthInput
        '
        Me.DnaLengthInput.Location = New System.Drawing.Point(132, 57)
        Me.DnaLengthInput.Name = "txtDNAlen"
        Me.DnaLengthInput.Size = New System.Drawing.Size(72, 20)
        Me.DnaLengthInput.TabIndex = 62
        Me.DnaLengthInput.Text = "75"
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(281, 84)
        Me.OkButton.Name = "OKclick"
        Me.OkButton.Size = New System.Drawing.Size(110, 35)
        Me.OkButton.TabIndex = 0
        Me.OkButton.Text = "Import"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'SafeModeCheckBox
        '
        Me.SafeModeCheckBox.AutoSize = True
        Me.SafeModeCheckBox.Checked = True
        Me.SafeModeCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SafeModeCheckBox.Location = New System.Drawing.Point(29, 102)
        Me.SafeModeCheckBox.Name = "chkSafeMode"
        Me.SafeModeCheckBox.Size = New System.Drawing.Size(166, 17)
        Me.SafeModeCheckBox.TabIndex = 74
        Me.SafeModeCheckBox.Text = "Disable memory optimization"
        Me.SafeModeCheckBox.UseVisualStyleBackColor = True
        '
        'ChipSeqButton
        '
        Me.ChipSeqButton.Location = New System.Drawing.Point(164, 20)
        Me.ChipSeqButton.Name = "btnChIPseq"
        Me.ChipSeqButton.Size = New System.Drawing.Size(110, 27)
        Me.ChipSeqButton.TabIndex = 75
        Me.ChipSeqButton.Text = "ChIP-seq settings"
        Me.ChipSeqButton.UseVisualStyleBackColor = True
        '
        'RnaSeqButton
        '
        Me.RnaSeqButton.Location = New System.Drawing.Point(281, 20)
        Me.RnaSeqButton.Name = "btnRNAseq"
        Me.RnaSeqButton.Size = New System.Drawing.Size(110, 27)
        Me.RnaSeqButton.TabIndex = 76
        Me.RnaSeqButton.Text = "RNA-seq settings"
        Me.RnaSeqButton.UseVisualStyleBackColor = True
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Location = New System.Drawing.Point(26, 27)
        Me.HeaderLabel.Name = "Label1"
        Me.HeaderLabel.Size = New System.Drawing.Size(124, 13)
        Me.HeaderLabel.TabIndex = 77
        Me.HeaderLabel.Text = "Click for pre-saved settings:"
        '
        'BamImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 137)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.RnaSeqButton)
        Me.Controls.Add(Me.ChipSeqButton)
        Me.Controls.Add(Me.SafeModeCheckBox)
        Me.Controls.Add(Me.UniqueCheckBox)
        Me.Controls.Add(Me.Dataset4Label)
        Me.Controls.Add(Me.Dataset1Label)
        Me.Controls.Add(Me.DnaLengthInput)
        Me.Controls.Add(Me.OkButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BamImport"
        Me.Text = "Import bam-file"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UniqueCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Dataset4Label As System.Windows.Forms.Label
    Friend WithEvents Dataset1Label As System.Windows.Forms.Label
    Friend WithEvents DnaLengthInput As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents SafeModeCheckBox As CheckBox
    Friend WithEvents ChipSeqButton As Button
    Friend WithEvents RnaSeqButton As Button
    Friend WithEvents HeaderLabel As Label
End Class
End Namespace
