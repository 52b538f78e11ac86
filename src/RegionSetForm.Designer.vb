<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegionSetForm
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
        Me.RsetLabel = New System.Windows.Forms.Label()
        Me.RsetComboBox = New System.Windows.Forms.ComboBox()
        Me.GsetLabel = New System.Windows.Forms.Label()
        Me.GsetComboBox = New System.Windows.Forms.ComboBox()
        Me.ModeLabel = New System.Windows.Forms.Label()
        Me.ModeComboBox = New System.Windows.Forms.ComboBox()
        Me.GsetPosLabel = New System.Windows.Forms.Label()
        Me.RsetPosComboBox = New System.Windows.Forms.ComboBox()
        Me.GsetPosComboBox = New System.Windows.Forms.ComboBox()
        Me.DistanceLabel = New System.Windows.Forms.Label()
        Me.AllowedDistanceTextBox = New System.Windows.Forms.TextBox()
        Me.UnitLabel = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.ShowHintButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RsetLabel
        '
        Me.RsetLabel.AutoSize = True
        Me.RsetLabel.Location = New System.Drawing.Point(12, 15)
        Me.RsetLabel.Name = "RsetLabel"
        Me.RsetLabel.Size = New System.Drawing.Size(65, 13)
        Me.RsetLabel.TabIndex = 0
        Me.RsetLabel.Text = "Region set:"
        '
        'RsetComboBox
        '
        Me.RsetComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RsetComboBox.Location = New System.Drawing.Point(130, 12)
        Me.RsetComboBox.Name = "RsetComboBox"
        Me.RsetComboBox.Size = New System.Drawing.Size(270, 21)
        Me.RsetComboBox.TabIndex = 1
        '
        'GsetLabel
        '
        Me.GsetLabel.AutoSize = True
        Me.GsetLabel.Location = New System.Drawing.Point(12, 42)
        Me.GsetLabel.Name = "GsetLabel"
        Me.GsetLabel.Size = New System.Drawing.Size(55, 13)
        Me.GsetLabel.TabIndex = 2
        Me.GsetLabel.Text = "Gene set:"
        '
        'GsetComboBox
        '
        Me.GsetComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GsetComboBox.Location = New System.Drawing.Point(130, 39)
        Me.GsetComboBox.Name = "GsetComboBox"
        Me.GsetComboBox.Size = New System.Drawing.Size(270, 21)
        Me.GsetComboBox.TabIndex = 3
        '
        'ModeLabel
        '
        Me.ModeLabel.AutoSize = True
        Me.ModeLabel.Location = New System.Drawing.Point(12, 69)
        Me.ModeLabel.Name = "ModeLabel"
        Me.ModeLabel.Size = New System.Drawing.Size(37, 13)
        Me.ModeLabel.TabIndex = 4
        Me.ModeLabel.Text = "Mode:"
        '
        'ModeComboBox
        '
        Me.ModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModeComboBox.Location = New System.Drawing.Point(130, 66)
        Me.ModeComboBox.Name = "ModeComboBox"
        Me.ModeComboBox.Size = New System.Drawing.Size(270, 21)
        Me.ModeComboBox.TabIndex = 5
        '
        'GsetPosLabel
        '
        Me.GsetPosLabel.AutoSize = True
        Me.GsetPosLabel.Location = New System.Drawing.Point(12, 96)
        Me.GsetPosLabel.Name = "GsetPosLabel"
        Me.GsetPosLabel.Size = New System.Drawing.Size(110, 13)
        Me.GsetPosLabel.TabIndex = 6
        Me.GsetPosLabel.Text = "Region / gene position:"
        '
        'RsetPosComboBox
        '
        Me.RsetPosComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RsetPosComboBox.Location = New System.Drawing.Point(150, 93)
        Me.RsetPosComboBox.Name = "RsetPosComboBox"
        Me.RsetPosComboBox.Size = New System.Drawing.Size(120, 21)
        Me.RsetPosComboBox.TabIndex = 7
        '
        'GsetPosComboBox
        '
        Me.GsetPosComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GsetPosComboBox.Location = New System.Drawing.Point(280, 93)
        Me.GsetPosComboBox.Name = "GsetPosComboBox"
        Me.GsetPosComboBox.Size = New System.Drawing.Size(120, 21)
        Me.GsetPosComboBox.TabIndex = 8
        '
        'DistanceLabel
        '
        Me.DistanceLabel.AutoSize = True
        Me.DistanceLabel.Location = New System.Drawing.Point(12, 123)
        Me.DistanceLabel.Name = "DistanceLabel"
        Me.DistanceLabel.Size = New System.Drawing.Size(95, 13)
        Me.DistanceLabel.TabIndex = 9
        Me.DistanceLabel.Text = "Allowed distance:"
        '
        'AllowedDistanceTextBox
        '
        Me.AllowedDistanceTextBox.Location = New System.Drawing.Point(130, 120)
        Me.AllowedDistanceTextBox.Name = "AllowedDistanceTextBox"
        Me.AllowedDistanceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AllowedDistanceTextBox.TabIndex = 10
        Me.AllowedDistanceTextBox.Text = "0"
        '
        'UnitLabel
        '
        Me.UnitLabel.AutoSize = True
        Me.UnitLabel.Location = New System.Drawing.Point(236, 123)
        Me.UnitLabel.Name = "UnitLabel"
        Me.UnitLabel.Size = New System.Drawing.Size(19, 13)
        Me.UnitLabel.TabIndex = 11
        Me.UnitLabel.Text = "bp"
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Location = New System.Drawing.Point(12, 150)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(380, 13)
        Me.NoteLabel.TabIndex = 12
        Me.NoteLabel.Text = ""
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(12, 175)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(0, 13)
        Me.StatusLabel.TabIndex = 13
        Me.StatusLabel.Text = ""
        '
        'PictureBox
        '
        Me.PictureBox.Location = New System.Drawing.Point(12, 200)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox.TabIndex = 14
        '
        'ShowHintButton
        '
        Me.ShowHintButton.Location = New System.Drawing.Point(60, 205)
        Me.ShowHintButton.Name = "ShowHintButton"
        Me.ShowHintButton.Size = New System.Drawing.Size(30, 25)
        Me.ShowHintButton.TabIndex = 15
        Me.ShowHintButton.Text = "?"
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(210, 245)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 16
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(310, 245)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 17
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'RegionSetForm
        '
        Me.ClientSize = New System.Drawing.Size(420, 290)
        Me.Controls.Add(Me.RsetLabel)
        Me.Controls.Add(Me.RsetComboBox)
        Me.Controls.Add(Me.GsetLabel)
        Me.Controls.Add(Me.GsetComboBox)
        Me.Controls.Add(Me.ModeLabel)
        Me.Controls.Add(Me.ModeComboBox)
        Me.Controls.Add(Me.GsetPosLabel)
        Me.Controls.Add(Me.RsetPosComboBox)
        Me.Controls.Add(Me.GsetPosComboBox)
        Me.Controls.Add(Me.DistanceLabel)
        Me.Controls.Add(Me.AllowedDistanceTextBox)
        Me.Controls.Add(Me.UnitLabel)
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.PictureBox)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "RegionSetForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Annotate region set"
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents GsetPosLabel As System.Windows.Forms.Label
    Friend WithEvents RsetPosComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GsetPosComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RsetLabel As System.Windows.Forms.Label
    Friend WithEvents ModeLabel As System.Windows.Forms.Label
    Friend WithEvents RsetComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GsetLabel As System.Windows.Forms.Label
    Friend WithEvents GsetComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DistanceLabel As System.Windows.Forms.Label
    Friend WithEvents AllowedDistanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
