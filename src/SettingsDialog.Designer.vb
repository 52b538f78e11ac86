<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class SettingsDialog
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
        Me.UpperPanel = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.PreviewBox = New System.Windows.Forms.PictureBox()
        Me.UpperTagLabel = New System.Windows.Forms.Label()
        Me.LowerTagLabel = New System.Windows.Forms.Label()
        Me.LowerPanel = New System.Windows.Forms.Panel()
        Me.SelectAllCheckBox = New System.Windows.Forms.CheckBox()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.UpperPanel.SuspendLayout()
        Me.LowerPanel.SuspendLayout()
        CType(Me.PreviewBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UpperPanel
        '
        Me.UpperPanel.Controls.Add(Me.TitleLabel)
        Me.UpperPanel.Controls.Add(Me.DescriptionLabel)
        Me.UpperPanel.Location = New System.Drawing.Point(0, 0)
        Me.UpperPanel.Name = "UpperPanel"
        Me.UpperPanel.Size = New System.Drawing.Size(520, 50)
        Me.UpperPanel.TabIndex = 0
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(12, 8)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(60, 13)
        Me.TitleLabel.TabIndex = 1
        Me.TitleLabel.Text = "Datasets"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(12, 28)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(400, 13)
        Me.DescriptionLabel.TabIndex = 2
        Me.DescriptionLabel.Text = "Click a bar to choose its dataset; the bar shows its read count."
        '
        'PreviewBox
        '
        Me.PreviewBox.BackColor = System.Drawing.Color.White
        Me.PreviewBox.Location = New System.Drawing.Point(12, 58)
        Me.PreviewBox.Name = "PreviewBox"
        Me.PreviewBox.Size = New System.Drawing.Size(496, 200)
        Me.PreviewBox.TabIndex = 3
        '
        'UpperTagLabel
        '
        Me.UpperTagLabel.AutoSize = True
        Me.UpperTagLabel.Location = New System.Drawing.Point(12, 264)
        Me.UpperTagLabel.Name = "UpperTagLabel"
        Me.UpperTagLabel.Size = New System.Drawing.Size(0, 13)
        Me.UpperTagLabel.TabIndex = 4
        Me.UpperTagLabel.Text = ""
        '
        'LowerTagLabel
        '
        Me.LowerTagLabel.AutoSize = True
        Me.LowerTagLabel.Location = New System.Drawing.Point(12, 282)
        Me.LowerTagLabel.Name = "LowerTagLabel"
        Me.LowerTagLabel.Size = New System.Drawing.Size(0, 13)
        Me.LowerTagLabel.TabIndex = 5
        Me.LowerTagLabel.Text = ""
        '
        'LowerPanel
        '
        Me.LowerPanel.Controls.Add(Me.SelectAllCheckBox)
        Me.LowerPanel.Controls.Add(Me.OkButton)
        Me.LowerPanel.Controls.Add(Me.CancelButton)
        Me.LowerPanel.Location = New System.Drawing.Point(0, 305)
        Me.LowerPanel.Name = "LowerPanel"
        Me.LowerPanel.Size = New System.Drawing.Size(520, 55)
        Me.LowerPanel.TabIndex = 6
        '
        'SelectAllCheckBox
        '
        Me.SelectAllCheckBox.AutoSize = True
        Me.SelectAllCheckBox.Location = New System.Drawing.Point(12, 15)
        Me.SelectAllCheckBox.Name = "SelectAllCheckBox"
        Me.SelectAllCheckBox.Size = New System.Drawing.Size(70, 17)
        Me.SelectAllCheckBox.TabIndex = 7
        Me.SelectAllCheckBox.Text = "Select all"
        Me.SelectAllCheckBox.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(310, 10)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 8
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(410, 10)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 9
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'SettingsDialog
        '
        Me.ClientSize = New System.Drawing.Size(520, 360)
        Me.Controls.Add(Me.UpperPanel)
        Me.Controls.Add(Me.PreviewBox)
        Me.Controls.Add(Me.UpperTagLabel)
        Me.Controls.Add(Me.LowerTagLabel)
        Me.Controls.Add(Me.LowerPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "SettingsDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        CType(Me.PreviewBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UpperPanel.ResumeLayout(False)
        Me.UpperPanel.PerformLayout()
        Me.LowerPanel.ResumeLayout(False)
        Me.LowerPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SelectAllCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CancelButton As Windows.Forms.Button
    Friend WithEvents OkButton As Windows.Forms.Button
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents LowerPanel As System.Windows.Forms.Panel
    Friend WithEvents PreviewBox As System.Windows.Forms.PictureBox
    Friend WithEvents UpperPanel As System.Windows.Forms.Panel
    Friend WithEvents UpperTagLabel As System.Windows.Forms.Label
    Friend WithEvents LowerTagLabel As System.Windows.Forms.Label
End Class
