<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnalysisRunForm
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CmbRset = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtStatus = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtErrors = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.BtnRun = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LblOutput = New System.Windows.Forms.Label()
        Me.CmbGenome = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BtnStop = New System.Windows.Forms.Button()
        Me.BtnOpenLocation = New System.Windows.Forms.Button()
        Me.ChkOmit = New System.Windows.Forms.CheckBox()
        Me.ChkReplaceRepeats = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Region set:"
        '
        'CmbRset
        '
        Me.CmbRset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbRset.Location = New System.Drawing.Point(162, 12)
        Me.CmbRset.Name = "CmbRset"
        Me.CmbRset.Size = New System.Drawing.Size(240, 21)
        Me.CmbRset.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Status:"
        '
        'TxtStatus
        '
        Me.TxtStatus.Location = New System.Drawing.Point(162, 39)
        Me.TxtStatus.Name = "TxtStatus"
        Me.TxtStatus.Size = New System.Drawing.Size(240, 21)
        Me.TxtStatus.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Errors:"
        '
        'TxtErrors
        '
        Me.TxtErrors.Location = New System.Drawing.Point(162, 66)
        Me.TxtErrors.Name = "TxtErrors"
        Me.TxtErrors.Size = New System.Drawing.Size(240, 21)
        Me.TxtErrors.TabIndex = 5
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 93)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(390, 20)
        Me.ProgressBar1.TabIndex = 6
        '
        'BtnRun
        '
        Me.BtnRun.Location = New System.Drawing.Point(12, 120)
        Me.BtnRun.Name = "BtnRun"
        Me.BtnRun.Size = New System.Drawing.Size(180, 23)
        Me.BtnRun.TabIndex = 7
        Me.BtnRun.Text = "Run"
        Me.BtnRun.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 147)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LblOutput
        '
        Me.LblOutput.AutoSize = True
        Me.LblOutput.Location = New System.Drawing.Point(12, 177)
        Me.LblOutput.Name = "LblOutput"
        Me.LblOutput.Size = New System.Drawing.Size(145, 13)
        Me.LblOutput.TabIndex = 9
        Me.LblOutput.Text = "Output:"
        '
        'CmbGenome
        '
        Me.CmbGenome.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbGenome.Location = New System.Drawing.Point(162, 174)
        Me.CmbGenome.Name = "CmbGenome"
        Me.CmbGenome.Size = New System.Drawing.Size(240, 21)
        Me.CmbGenome.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 204)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(390, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = ""
        '
        'BtnStop
        '
        Me.BtnStop.Location = New System.Drawing.Point(12, 228)
        Me.BtnStop.Name = "BtnStop"
        Me.BtnStop.Size = New System.Drawing.Size(180, 23)
        Me.BtnStop.TabIndex = 12
        Me.BtnStop.Text = "Stop"
        Me.BtnStop.UseVisualStyleBackColor = True
        '
        'BtnOpenLocation
        '
        Me.BtnOpenLocation.Location = New System.Drawing.Point(12, 255)
        Me.BtnOpenLocation.Name = "BtnOpenLocation"
        Me.BtnOpenLocation.Size = New System.Drawing.Size(180, 23)
        Me.BtnOpenLocation.TabIndex = 13
        Me.BtnOpenLocation.Text = "Open location"
        Me.BtnOpenLocation.UseVisualStyleBackColor = True
        '
        'ChkOmit
        '
        Me.ChkOmit.AutoSize = True
        Me.ChkOmit.Location = New System.Drawing.Point(12, 285)
        Me.ChkOmit.Name = "ChkOmit"
        Me.ChkOmit.Size = New System.Drawing.Size(390, 17)
        Me.ChkOmit.TabIndex = 14
        Me.ChkOmit.Text = "Omit"
        Me.ChkOmit.UseVisualStyleBackColor = True
        '
        'ChkReplaceRepeats
        '
        Me.ChkReplaceRepeats.AutoSize = True
        Me.ChkReplaceRepeats.Location = New System.Drawing.Point(12, 312)
        Me.ChkReplaceRepeats.Name = "ChkReplaceRepeats"
        Me.ChkReplaceRepeats.Size = New System.Drawing.Size(390, 17)
        Me.ChkReplaceRepeats.TabIndex = 15
        Me.ChkReplaceRepeats.Text = "Replace repeats"
        Me.ChkReplaceRepeats.UseVisualStyleBackColor = True
        '
        'AnalysisRunForm
        '
        Me.ClientSize = New System.Drawing.Size(414, 391)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CmbRset)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtStatus)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtErrors)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.BtnRun)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LblOutput)
        Me.Controls.Add(Me.CmbGenome)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BtnStop)
        Me.Controls.Add(Me.BtnOpenLocation)
        Me.Controls.Add(Me.ChkOmit)
        Me.Controls.Add(Me.ChkReplaceRepeats)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "AnalysisRunForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Run on genome"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CmbRset As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtErrors As System.Windows.Forms.TextBox
    Friend WithEvents TxtStatus As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents BtnRun As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LblOutput As System.Windows.Forms.Label
    Friend WithEvents CmbGenome As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BtnStop As System.Windows.Forms.Button
    Friend WithEvents BtnOpenLocation As System.Windows.Forms.Button
    Friend WithEvents ChkOmit As System.Windows.Forms.CheckBox
    Friend WithEvents ChkReplaceRepeats As System.Windows.Forms.CheckBox

End Class
