<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class SplashForm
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
        Me.D1 = New System.Windows.Forms.PictureBox()
        Me.D2 = New System.Windows.Forms.PictureBox()
        Me.D3 = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Loading..."
        '
        'D1
        '
        Me.D1.Location = New System.Drawing.Point(20, 50)
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(16, 16)
        Me.D1.TabIndex = 1
        '
        'D2
        '
        Me.D2.Location = New System.Drawing.Point(40, 50)
        Me.D2.Name = "D2"
        Me.D2.Size = New System.Drawing.Size(16, 16)
        Me.D2.TabIndex = 2
        '
        'D3
        '
        Me.D3.Location = New System.Drawing.Point(60, 50)
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(16, 16)
        Me.D3.TabIndex = 3
        '
        'SplashTimer
        '
        Me.SplashTimer.Interval = 200
        '
        'SplashForm
        '
        Me.ClientSize = New System.Drawing.Size(300, 90)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.D1)
        Me.Controls.Add(Me.D2)
        Me.Controls.Add(Me.D3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SplashForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents D3 As System.Windows.Forms.PictureBox
    Friend WithEvents D2 As System.Windows.Forms.PictureBox
    Friend WithEvents D1 As System.Windows.Forms.PictureBox
    Friend WithEvents SplashTimer As New System.Windows.Forms.Timer

End Class
