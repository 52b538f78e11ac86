<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class DatasetBrowserForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmbGenome = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtInclude = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtExclude = New System.Windows.Forms.TextBox()
        Me.LblPleaseWait = New System.Windows.Forms.Label()
        Me.PbxDatasets = New System.Windows.Forms.PictureBox()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.LblEntryStatus = New System.Windows.Forms.Label()
        Me.LblEstimatingDownload = New System.Windows.Forms.Label()
        Me.BtnDownload = New System.Windows.Forms.Button()
        CType(Me.PbxDatasets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Genome:"
        '
        'CmbGenome
        '
        Me.CmbGenome.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbGenome.Location = New System.Drawing.Point(70, 12)
        Me.CmbGenome.Name = "CmbGenome"
        Me.CmbGenome.Size = New System.Drawing.Size(120, 21)
        Me.CmbGenome.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(210, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Include:"
        '
        'TxtInclude
        '
        Me.TxtInclude.Location = New System.Drawing.Point(265, 12)
        Me.TxtInclude.Name = "TxtInclude"
        Me.TxtInclude.Size = New System.Drawing.Size(180, 20)
        Me.TxtInclude.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(460, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Exclude:"
        '
        'TxtExclude
        '
        Me.TxtExclude.Location = New System.Drawing.Point(515, 12)
        Me.TxtExclude.Name = "TxtExclude"
        Me.TxtExclude.Size = New System.Drawing.Size(180, 20)
        Me.TxtExclude.TabIndex = 5
        '
        'LblPleaseWait
        '
        Me.LblPleaseWait.AutoSize = True
        Me.LblPleaseWait.Location = New System.Drawing.Point(12, 40)
        Me.LblPleaseWait.Name = "LblPleaseWait"
        Me.LblPleaseWait.Size = New System.Drawing.Size(0, 13)
        Me.LblPleaseWait.TabIndex = 6
        Me.LblPleaseWait.Text = ""
        '
        'PbxDatasets
        '
        Me.PbxDatasets.BackColor = System.Drawing.Color.White
        Me.PbxDatasets.Location = New System.Drawing.Point(12, 60)
        Me.PbxDatasets.Name = "PbxDatasets"
        Me.PbxDatasets.Size = New System.Drawing.Size(760, 380)
        Me.PbxDatasets.TabIndex = 7
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Location = New System.Drawing.Point(772, 60)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(17, 380)
        Me.VScrollBar1.TabIndex = 8
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(12, 440)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(760, 17)
        Me.HScrollBar1.TabIndex = 9
        '
        'LblEntryStatus
        '
        Me.LblEntryStatus.AutoSize = True
        Me.LblEntryStatus.Location = New System.Drawing.Point(12, 468)
        Me.LblEntryStatus.Name = "LblEntryStatus"
        Me.LblEntryStatus.Size = New System.Drawing.Size(0, 13)
        Me.LblEntryStatus.TabIndex = 10
        Me.LblEntryStatus.Text = ""
        '
        'LblEstimatingDownload
        '
        Me.LblEstimatingDownload.AutoSize = True
        Me.LblEstimatingDownload.Location = New System.Drawing.Point(12, 488)
        Me.LblEstimatingDownload.Name = "LblEstimatingDownload"
        Me.LblEstimatingDownload.Size = New System.Drawing.Size(0, 13)
        Me.LblEstimatingDownload.TabIndex = 11
        Me.LblEstimatingDownload.Text = ""
        '
        'BtnDownload
        '
        Me.BtnDownload.Location = New System.Drawing.Point(680, 470)
        Me.BtnDownload.Name = "BtnDownload"
        Me.BtnDownload.Size = New System.Drawing.Size(108, 35)
        Me.BtnDownload.TabIndex = 12
        Me.BtnDownload.Text = "Download"
        Me.BtnDownload.UseVisualStyleBackColor = True
        '
        'DatasetBrowserForm
        '
        Me.ClientSize = New System.Drawing.Size(800, 520)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmbGenome)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtInclude)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtExclude)
        Me.Controls.Add(Me.LblPleaseWait)
        Me.Controls.Add(Me.PbxDatasets)
        Me.Controls.Add(Me.VScrollBar1)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.LblEntryStatus)
        Me.Controls.Add(Me.LblEstimatingDownload)
        Me.Controls.Add(Me.BtnDownload)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "DatasetBrowserForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Browse datasets"
        CType(Me.PbxDatasets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbGenome As System.Windows.Forms.ComboBox
    Friend WithEvents LblPleaseWait As System.Windows.Forms.Label
    Friend WithEvents TxtInclude As System.Windows.Forms.TextBox
    Friend WithEvents PbxDatasets As System.Windows.Forms.PictureBox
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtExclude As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblEstimatingDownload As System.Windows.Forms.Label
    Friend WithEvents BtnDownload As System.Windows.Forms.Button
    Friend WithEvents LblEntryStatus As System.Windows.Forms.Label
End Class
