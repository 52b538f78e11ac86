<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeviationForm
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
        Me.SourceLabel = New System.Windows.Forms.Label()
        Me.SourceCombo = New System.Windows.Forms.ComboBox()
        Me.TargetLabel = New System.Windows.Forms.Label()
        Me.TargetCombo = New System.Windows.Forms.ComboBox()
        Me.Deviation1Label = New System.Windows.Forms.Label()
        Me.SourceParam1Combo = New System.Windows.Forms.ComboBox()
        Me.Text1Label = New System.Windows.Forms.Label()
        Me.TargetParam1Combo = New System.Windows.Forms.ComboBox()
        Me.Deviation1Box = New System.Windows.Forms.TextBox()
        Me.Text2Label = New System.Windows.Forms.Label()
        Me.Deviation1Combo = New System.Windows.Forms.ComboBox()
        Me.Deviation2Label = New System.Windows.Forms.Label()
        Me.Deviation2Combo = New System.Windows.Forms.ComboBox()
        Me.Deviation2Box = New System.Windows.Forms.TextBox()
        Me.Text3Label = New System.Windows.Forms.Label()
        Me.SourceParam2Combo = New System.Windows.Forms.ComboBox()
        Me.Deviation3Label = New System.Windows.Forms.Label()
        Me.TargetParam2Combo = New System.Windows.Forms.ComboBox()
        Me.Deviation3Combo = New System.Windows.Forms.ComboBox()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.Deviation3Box = New System.Windows.Forms.TextBox()
        Me.ToThis1Label = New System.Windows.Forms.Label()
        Me.SourceParam3Combo = New System.Windows.Forms.ComboBox()
        Me.ToThis2Label = New System.Windows.Forms.Label()
        Me.TargetParam3Combo = New System.Windows.Forms.ComboBox()
        Me.ToThis3Label = New System.Windows.Forms.Label()
        Me.IncludeParam3Check = New System.Windows.Forms.CheckBox()
        Me.IncludeParam2Check = New System.Windows.Forms.CheckBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.Picture = New System.Windows.Forms.PictureBox()
        Me.ShowHintButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        CType(Me.Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SourceLabel
        '
        Me.SourceLabel.AutoSize = True
        Me.SourceLabel.Location = New System.Drawing.Point(12, 15)
        Me.SourceLabel.Name = "SourceLabel"
        Me.SourceLabel.Size = New System.Drawing.Size(145, 13)
        Me.SourceLabel.TabIndex = 0
        Me.SourceLabel.Text = "Source:"
        '
        'SourceCombo
        '
        Me.SourceCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SourceCombo.Location = New System.Drawing.Point(162, 12)
        Me.SourceCombo.Name = "SourceCombo"
        Me.SourceCombo.Size = New System.Drawing.Size(240, 21)
        Me.SourceCombo.TabIndex = 1
        '
        'TargetLabel
        '
        Me.TargetLabel.AutoSize = True
        Me.TargetLabel.Location = New System.Drawing.Point(12, 42)
        Me.TargetLabel.Name = "TargetLabel"
        Me.TargetLabel.Size = New System.Drawing.Size(145, 13)
        Me.TargetLabel.TabIndex = 2
        Me.TargetLabel.Text = "Target:"
        '
        'TargetCombo
        '
        Me.TargetCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TargetCombo.Location = New System.Drawing.Point(162, 39)
        Me.TargetCombo.Name = "TargetCombo"
        Me.TargetCombo.Size = New System.Drawing.Size(240, 21)
        Me.TargetCombo.TabIndex = 3
        '
        'Deviation1Label
        '
        Me.Deviation1Label.AutoSize = True
        Me.Deviation1Label.Location = New System.Drawing.Point(12, 69)
        Me.Deviation1Label.Name = "Deviation1Label"
        Me.Deviation1Label.Size = New System.Drawing.Size(145, 13)
        Me.Deviation1Label.TabIndex = 4
        Me.Deviation1Label.Text = "Deviation 1:"
        '
        'SourceParam1Combo
        '
        Me.SourceParam1Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SourceParam1Combo.Location = New System.Drawing.Point(162, 66)
        Me.SourceParam1Combo.Name = "SourceParam1Combo"
        Me.SourceParam1Combo.Size = New System.Drawing.Size(240, 21)
        Me.SourceParam1Combo.TabIndex = 5
        '
        'Text1Label
        '
        Me.Text1Label.AutoSize = True
        Me.Text1Label.Location = New System.Drawing.Point(12, 96)
        Me.Text1Label.Name = "Text1Label"
        Me.Text1Label.Size = New System.Drawing.Size(145, 13)
        Me.Text1Label.TabIndex = 6
        Me.Text1Label.Text = "Text 1:"
        '
        'TargetParam1Combo
        '
        Me.TargetParam1Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TargetParam1Combo.Location = New System.Drawing.Point(162, 93)
        Me.TargetParam1Combo.Name = "TargetParam1Combo"
        Me.TargetParam1Combo.Size = New System.Drawing.Size(240, 21)
        Me.TargetParam1Combo.TabIndex = 7
        '
        'Deviation1Box
        '
        Me.Deviation1Box.Location = New System.Drawing.Point(162, 120)
        Me.Deviation1Box.Name = "Deviation1Box"
        Me.Deviation1Box.Size = New System.Drawing.Size(240, 21)
        Me.Deviation1Box.TabIndex = 8
        '
        'Text2Label
        '
        Me.Text2Label.AutoSize = True
        Me.Text2Label.Location = New System.Drawing.Point(12, 150)
        Me.Text2Label.Name = "Text2Label"
        Me.Text2Label.Size = New System.Drawing.Size(145, 13)
        Me.Text2Label.TabIndex = 9
        Me.Text2Label.Text = "Text 2:"
        '
        'Deviation1Combo
        '
        Me.Deviation1Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Deviation1Combo.Location = New System.Drawing.Point(162, 147)
        Me.Deviation1Combo.Name = "Deviation1Combo"
        Me.Deviation1Combo.Size = New System.Drawing.Size(240, 21)
        Me.Deviation1Combo.TabIndex = 10
        '
        'Deviation2Label
        '
        Me.Deviation2Label.AutoSize = True
        Me.Deviation2Label.Location = New System.Drawing.Point(12, 177)
        Me.Deviation2Label.Name = "Deviation2Label"
        Me.Deviation2Label.Size = New System.Drawing.Size(145, 13)
        Me.Deviation2Label.TabIndex = 11
        Me.Deviation2Label.Text = "Deviation 2:"
        '
        'Deviation2Combo
        '
        Me.Deviation2Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Deviation2Combo.Location = New System.Drawing.Point(162, 174)
        Me.Deviation2Combo.Name = "Deviation2Combo"
        Me.Deviation2Combo.Size = New System.Drawing.Size(240, 21)
        Me.Deviation2Combo.TabIndex = 12
        '
        'Deviation2Box
        '
        Me.Deviation2Box.Location = New System.Drawing.Point(162, 201)
        Me.Deviation2Box.Name = "Deviation2Box"
        Me.Deviation2Box.Size = New System.Drawing.Size(240, 21)
        Me.Deviation2Box.TabIndex = 13
        '
        'Text3Label
        '
        Me.Text3Label.AutoSize = True
        Me.Text3Label.Location = New System.Drawing.Point(12, 231)
        Me.Text3Label.Name = "Text3Label"
        Me.Text3Label.Size = New System.Drawing.Size(145, 13)
        Me.Text3Label.TabIndex = 14
        Me.Text3Label.Text = "Text 3:"
        '
        'SourceParam2Combo
        '
        Me.SourceParam2Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SourceParam2Combo.Location = New System.Drawing.Point(162, 228)
        Me.SourceParam2Combo.Name = "SourceParam2Combo"
        Me.SourceParam2Combo.Size = New System.Drawing.Size(240, 21)
        Me.SourceParam2Combo.TabIndex = 15
        '
        'Deviation3Label
        '
        Me.Deviation3Label.AutoSize = True
        Me.Deviation3Label.Location = New System.Drawing.Point(12, 258)
        Me.Deviation3Label.Name = "Deviation3Label"
        Me.Deviation3Label.Size = New System.Drawing.Size(145, 13)
        Me.Deviation3Label.TabIndex = 16
        Me.Deviation3Label.Text = "Deviation 3:"
        '
        'TargetParam2Combo
        '
        Me.TargetParam2Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TargetParam2Combo.Location = New System.Drawing.Point(162, 255)
        Me.TargetParam2Combo.Name = "TargetParam2Combo"
        Me.TargetParam2Combo.Size = New System.Drawing.Size(240, 21)
        Me.TargetParam2Combo.TabIndex = 17
        '
        'Deviation3Combo
        '
        Me.Deviation3Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Deviation3Combo.Location = New System.Drawing.Point(162, 282)
        Me.Deviation3Combo.Name = "Deviation3Combo"
        Me.Deviation3Combo.Size = New System.Drawing.Size(240, 21)
        Me.Deviation3Combo.TabIndex = 18
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Location = New System.Drawing.Point(12, 312)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(145, 13)
        Me.NoteLabel.TabIndex = 19
        Me.NoteLabel.Text = "Note:"
        '
        'Deviation3Box
        '
        Me.Deviation3Box.Location = New System.Drawing.Point(162, 309)
        Me.Deviation3Box.Name = "Deviation3Box"
        Me.Deviation3Box.Size = New System.Drawing.Size(240, 21)
        Me.Deviation3Box.TabIndex = 20
        '
        'ToThis1Label
        '
        Me.ToThis1Label.AutoSize = True
        Me.ToThis1Label.Location = New System.Drawing.Point(12, 339)
        Me.ToThis1Label.Name = "ToThis1Label"
        Me.ToThis1Label.Size = New System.Drawing.Size(145, 13)
        Me.ToThis1Label.TabIndex = 21
        Me.ToThis1Label.Text = "To this 1:"
        '
        'SourceParam3Combo
        '
        Me.SourceParam3Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SourceParam3Combo.Location = New System.Drawing.Point(162, 336)
        Me.SourceParam3Combo.Name = "SourceParam3Combo"
        Me.SourceParam3Combo.Size = New System.Drawing.Size(240, 21)
        Me.SourceParam3Combo.TabIndex = 22
        '
        'ToThis2Label
        '
        Me.ToThis2Label.AutoSize = True
        Me.ToThis2Label.Location = New System.Drawing.Point(12, 366)
        Me.ToThis2Label.Name = "ToThis2Label"
        Me.ToThis2Label.Size = New System.Drawing.Size(145, 13)
        Me.ToThis2Label.TabIndex = 23
        Me.ToThis2Label.Text = "To this 2:"
        '
        'TargetParam3Combo
        '
        Me.TargetParam3Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TargetParam3Combo.Location = New System.Drawing.Point(162, 363)
        Me.TargetParam3Combo.Name = "TargetParam3Combo"
        Me.TargetParam3Combo.Size = New System.Drawing.Size(240, 21)
        Me.TargetParam3Combo.TabIndex = 24
        '
        'ToThis3Label
        '
        Me.ToThis3Label.AutoSize = True
        Me.ToThis3Label.Location = New System.Drawing.Point(12, 393)
        Me.ToThis3Label.Name = "ToThis3Label"
        Me.ToThis3Label.Size = New System.Drawing.Size(390, 13)
        Me.ToThis3Label.TabIndex = 25
        Me.ToThis3Label.Text = "To this 3"
        '
        'IncludeParam3Check
        '
        Me.IncludeParam3Check.AutoSize = True
        Me.IncludeParam3Check.Location = New System.Drawing.Point(12, 420)
        Me.IncludeParam3Check.Name = "IncludeParam3Check"
        Me.IncludeParam3Check.Size = New System.Drawing.Size(390, 17)
        Me.IncludeParam3Check.TabIndex = 26
        Me.IncludeParam3Check.Text = "Include param 3"
        Me.IncludeParam3Check.UseVisualStyleBackColor = True
        '
        'IncludeParam2Check
        '
        Me.IncludeParam2Check.AutoSize = True
        Me.IncludeParam2Check.Location = New System.Drawing.Point(12, 447)
        Me.IncludeParam2Check.Name = "IncludeParam2Check"
        Me.IncludeParam2Check.Size = New System.Drawing.Size(390, 17)
        Me.IncludeParam2Check.TabIndex = 27
        Me.IncludeParam2Check.Text = "Include param 2"
        Me.IncludeParam2Check.UseVisualStyleBackColor = True
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(12, 474)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(390, 13)
        Me.TitleLabel.TabIndex = 28
        Me.TitleLabel.Text = "Title"
        '
        'Picture
        '
        Me.Picture.Location = New System.Drawing.Point(12, 508)
        Me.Picture.Name = "Picture"
        Me.Picture.Size = New System.Drawing.Size(32, 32)
        Me.Picture.TabIndex = 29
        '
        'ShowHintButton
        '
        Me.ShowHintButton.Location = New System.Drawing.Point(52, 513)
        Me.ShowHintButton.Name = "ShowHintButton"
        Me.ShowHintButton.Size = New System.Drawing.Size(25, 22)
        Me.ShowHintButton.TabIndex = 30
        Me.ShowHintButton.Text = "?"
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(212, 508)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 31
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(312, 508)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 32
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'DeviationForm
        '
        Me.ClientSize = New System.Drawing.Size(414, 553)
        Me.Controls.Add(Me.SourceLabel)
        Me.Controls.Add(Me.SourceCombo)
        Me.Controls.Add(Me.TargetLabel)
        Me.Controls.Add(Me.TargetCombo)
        Me.Controls.Add(Me.Deviation1Label)
        Me.Controls.Add(Me.SourceParam1Combo)
        Me.Controls.Add(Me.Text1Label)
        Me.Controls.Add(Me.TargetParam1Combo)
        Me.Controls.Add(Me.Deviation1Box)
        Me.Controls.Add(Me.Text2Label)
        Me.Controls.Add(Me.Deviation1Combo)
        Me.Controls.Add(Me.Deviation2Label)
        Me.Controls.Add(Me.Deviation2Combo)
        Me.Controls.Add(Me.Deviation2Box)
        Me.Controls.Add(Me.Text3Label)
        Me.Controls.Add(Me.SourceParam2Combo)
        Me.Controls.Add(Me.Deviation3Label)
        Me.Controls.Add(Me.TargetParam2Combo)
        Me.Controls.Add(Me.Deviation3Combo)
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.Deviation3Box)
        Me.Controls.Add(Me.ToThis1Label)
        Me.Controls.Add(Me.SourceParam3Combo)
        Me.Controls.Add(Me.ToThis2Label)
        Me.Controls.Add(Me.TargetParam3Combo)
        Me.Controls.Add(Me.ToThis3Label)
        Me.Controls.Add(Me.IncludeParam3Check)
        Me.Controls.Add(Me.IncludeParam2Check)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.Picture)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "DeviationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Matched controls"
        CType(Me.Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents SourceCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents TargetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SourceParam1Combo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetParam1Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Deviation1Box As System.Windows.Forms.TextBox
    Friend WithEvents Deviation1Label As System.Windows.Forms.Label
    Friend WithEvents Text1Label As System.Windows.Forms.Label
    Friend WithEvents Deviation1Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Deviation2Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Text2Label As System.Windows.Forms.Label
    Friend WithEvents Deviation2Label As System.Windows.Forms.Label
    Friend WithEvents Deviation2Box As System.Windows.Forms.TextBox
    Friend WithEvents SourceParam2Combo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetParam2Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Deviation3Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Text3Label As System.Windows.Forms.Label
    Friend WithEvents Deviation3Label As System.Windows.Forms.Label
    Friend WithEvents Deviation3Box As System.Windows.Forms.TextBox
    Friend WithEvents SourceParam3Combo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetParam3Combo As System.Windows.Forms.ComboBox
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents ToThis1Label As System.Windows.Forms.Label
    Friend WithEvents ToThis2Label As System.Windows.Forms.Label
    Friend WithEvents ToThis3Label As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents IncludeParam3Check As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeParam2Check As System.Windows.Forms.CheckBox
    Friend WithEvents Picture As System.Windows.Forms.PictureBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
