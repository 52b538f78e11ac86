Imports App
Namespace Global.EaSeq
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatasetOrganizer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DatasetOrganizer))
        Me.OkButton = New System.Windows.Forms.Button()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.PreviewPanel = New System.Windows.Forms.Panel()
        Me.PreviewBox = New System.Windows.Forms.PictureBox()
        Me.AddSeriesButton = New System.Windows.Forms.Button()
        Me.AddReplicatesButton = New System.Windows.Forms.Button()
        Me.PreviewPanel.SuspendLayout()
        CType(Me.PreviewBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(1263, 838)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(92, 31)
        Me.OkButton.TabIndex = 17
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(11, 7)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(137, 13)
        Me.TitleLabel.TabIndex = 18
        Me.TitleLabel.Text = "Organize virtual datasets"
        '
        'PreviewPanel
        '
        Me.PreviewPanel.AutoScroll = True
        Me.PreviewPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        Me.PreviewPanel.Controls.Add(Me.PreviewBox)
        Me.PreviewPanel.Location = New System.Drawing.Point(14, 23)
        Me.PreviewPanel.Name = "PreviewPanel"
        Me.PreviewPanel.Size = New System.Drawing.Size(1340, 809)
        Me.PreviewPanel.TabIndex = 21
        '
        'PreviewBox
        '
        Me.PreviewBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        Me.PreviewBox.Location = New System.Drawing.Point(1, 1)
        Me.PreviewBox.Name = "PreviewBox"
        Me.PreviewBox.Size = New System.Drawing.Size(1339, 805)
        Me.PreviewBox.TabIndex = 13
        Me.PreviewBox.TabStop = False
        '
        'AddSeriesButton
        '
        Me.AddSeriesButton.Location = New System.Drawing.Point(180, 838)
        Me.AddSeriesButton.Name = "AddSeriesButton"
        Me.AddSeriesButton.Size = New System.Drawing.Size(159, 31)
        Me.AddSeriesButton.TabIndex = 23
        Me.AddSeriesButton.Text = "Add replicates to virtual species"
        Me.AddSeriesButton.UseVisualStyleBackColor = True
        '
        'AddReplicatesButton
        '
        Me.AddReplicatesButton.Location = New System.Drawing.Point(15, 838)
        Me.AddReplicatesButton.Name = "AddReplicatesButton"
        Me.AddReplicatesButton.Size = New System.Drawing.Size(159, 31)
        Me.AddReplicatesButton.TabIndex = 24
        Me.AddReplicatesButton.Text = "Add series to dataset"
        Me.AddReplicatesButton.UseVisualStyleBackColor = True
        '
        'DatasetOrganizer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1372, 881)
        Me.Controls.Add(Me.AddReplicatesButton)
        Me.Controls.Add(Me.AddSeriesButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.PreviewPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DatasetOrganizer"
        Me.Text = "Organize virtual datasets"
        Me.TransparencyKey = System.Drawing.Color.Magenta
        Me.PreviewPanel.ResumeLayout(False)
        CType(Me.PreviewBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents PreviewBox As System.Windows.Forms.PictureBox
    Friend WithEvents PreviewPanel As System.Windows.Forms.Panel
    Friend WithEvents AddSeriesButton As System.Windows.Forms.Button
    Friend WithEvents AddReplicatesButton As System.Windows.Forms.Button
End Class
End Namespace
