<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LevelSettingsForm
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
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RsetCombo = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel = New System.Windows.Forms.Panel()
        Me.AddLevel = New System.Windows.Forms.Button()
        Me.ChkAddRanking = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnShowHint = New System.Windows.Forms.Button()
        Me.OkClick = New System.Windows.Forms.Button()
        Me.CancelClick = New System.Windows.Forms.Button()
        Me.Panel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Region set:"
        '
        'RsetCombo
        '
        Me.RsetCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RsetCombo.Location = New System.Drawing.Point(130, 12)
        Me.RsetCombo.Name = "RsetCombo"
        Me.RsetCombo.Size = New System.Drawing.Size(270, 21)
        Me.RsetCombo.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Sort by:"
        '
        'Panel
        '
        Me.Panel.AutoScroll = True
        Me.Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel.Location = New System.Drawing.Point(12, 65)
        Me.Panel.Name = "Panel"
        Me.Panel.Size = New System.Drawing.Size(388, 200)
        Me.Panel.TabIndex = 3
        '
        'AddLevel
        '
        Me.AddLevel.Location = New System.Drawing.Point(12, 272)
        Me.AddLevel.Name = "AddLevel"
        Me.AddLevel.Size = New System.Drawing.Size(90, 25)
        Me.AddLevel.TabIndex = 4
        Me.AddLevel.Text = "Add level"
        Me.AddLevel.UseVisualStyleBackColor = True
        '
        'ChkAddRanking
        '
        Me.ChkAddRanking.AutoSize = True
        Me.ChkAddRanking.Location = New System.Drawing.Point(130, 276)
        Me.ChkAddRanking.Name = "ChkAddRanking"
        Me.ChkAddRanking.Size = New System.Drawing.Size(170, 17)
        Me.ChkAddRanking.TabIndex = 5
        Me.ChkAddRanking.Text = "Add ranking as a parameter"
        Me.ChkAddRanking.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 305)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox1.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(60, 310)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Levels are sorted in turn."
        '
        'BtnShowHint
        '
        Me.BtnShowHint.Location = New System.Drawing.Point(60, 330)
        Me.BtnShowHint.Name = "BtnShowHint"
        Me.BtnShowHint.Size = New System.Drawing.Size(30, 25)
        Me.BtnShowHint.TabIndex = 8
        Me.BtnShowHint.Text = "?"
        Me.BtnShowHint.UseVisualStyleBackColor = True
        '
        'OkClick
        '
        Me.OkClick.Location = New System.Drawing.Point(210, 335)
        Me.OkClick.Name = "OkClick"
        Me.OkClick.Size = New System.Drawing.Size(90, 30)
        Me.OkClick.TabIndex = 9
        Me.OkClick.Text = "OK"
        Me.OkClick.UseVisualStyleBackColor = True
        '
        'CancelClick
        '
        Me.CancelClick.Location = New System.Drawing.Point(310, 335)
        Me.CancelClick.Name = "CancelClick"
        Me.CancelClick.Size = New System.Drawing.Size(90, 30)
        Me.CancelClick.TabIndex = 10
        Me.CancelClick.Text = "Cancel"
        Me.CancelClick.UseVisualStyleBackColor = True
        '
        'LevelSettingsForm
        '
        Me.ClientSize = New System.Drawing.Size(420, 380)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.RsetCombo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel)
        Me.Controls.Add(Me.AddLevel)
        Me.Controls.Add(Me.ChkAddRanking)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnShowHint)
        Me.Controls.Add(Me.OkClick)
        Me.Controls.Add(Me.CancelClick)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "LevelSettingsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sort positions"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel.ResumeLayout(False)
        Me.Panel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CancelClick As System.Windows.Forms.Button
    Friend WithEvents OkClick As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RsetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Panel As System.Windows.Forms.Panel
    Friend WithEvents AddLevel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ChkAddRanking As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnShowHint As System.Windows.Forms.Button

End Class
