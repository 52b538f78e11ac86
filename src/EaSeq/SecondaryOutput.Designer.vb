Imports App
Namespace Global.EaSeq
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SecondaryOutput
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
        Me.SwitchButton = New System.Windows.Forms.Button()
        Me.AdjustButton = New System.Windows.Forms.Button()
        Me.ShowButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.AutoSizeButton = New System.Windows.Forms.Button()
        Me.OutputBox = New System.Windows.Forms.PictureBox()
        CType(Me.OutputBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SwitchButton
        '
        Me.SwitchButton.Location = New System.Drawing.Point(0, 0)
        Me.SwitchButton.Name = ResourceLoader.GetString(372761)
        Me.SwitchButton.Size = New System.Drawing.Size(89, 21)
        Me.SwitchButton.TabIndex = 1
        Me.SwitchButton.Text = ResourceLoader.GetString(372780)
        Me.SwitchButton.UseVisualStyleBackColor = True
        '
        'AdjustButton
        '
        Me.AdjustButton.Location = New System.Drawing.Point(162, 0)
        Me.AdjustButton.Name = ResourceLoader.GetString(372807)
        Me.AdjustButton.Size = New System.Drawing.Size(75, 21)
        Me.AdjustButton.TabIndex = 2
        Me.AdjustButton.Text = ResourceLoader.GetString(372826)
        Me.AdjustButton.UseVisualStyleBackColor = True
        '
        'ShowButton
        '
        Me.ShowButton.Location = New System.Drawing.Point(236, 0)
        Me.ShowButton.Name = ResourceLoader.GetString(372849)
        Me.ShowButton.Size = New System.Drawing.Size(75, 21)
        Me.ShowButton.TabIndex = 3
        Me.ShowButton.Text = ResourceLoader.GetString(372864)
        Me.ShowButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(310, 0)
        Me.CloseButton.Name = ResourceLoader.GetString(28948)
        Me.CloseButton.Size = New System.Drawing.Size(22, 21)
        Me.CloseButton.TabIndex = 4
        Me.CloseButton.Text = ResourceLoader.GetString(10617)
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'AutoSizeButton
        '
        Me.AutoSizeButton.Location = New System.Drawing.Point(88, 0)
        Me.AutoSizeButton.Name = ResourceLoader.GetString(372873)
        Me.AutoSizeButton.Size = New System.Drawing.Size(75, 21)
        Me.AutoSizeButton.TabIndex = 5
        Me.AutoSizeButton.Text = ResourceLoader.GetString(372896)
        Me.AutoSizeButton.UseVisualStyleBackColor = True
        '
        'OutputBox
        '
        Me.OutputBox.BackColor = System.Drawing.Color.Black
        Me.OutputBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutputBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutputBox.Location = New System.Drawing.Point(0, 0)
        Me.OutputBox.Name = ResourceLoader.GetString(372915)
        Me.OutputBox.Size = New System.Drawing.Size(151, 94)
        Me.OutputBox.TabIndex = 0
        Me.OutputBox.TabStop = False
        '
        'SecondaryOutput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(359, 250)
        Me.Controls.Add(Me.AutoSizeButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.ShowButton)
        Me.Controls.Add(Me.AdjustButton)
        Me.Controls.Add(Me.SwitchButton)
        Me.Controls.Add(Me.OutputBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = ResourceLoader.GetString(372934)
        Me.Text = ResourceLoader.GetString(372934)
        CType(Me.OutputBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OutputBox As System.Windows.Forms.PictureBox
    Friend WithEvents SwitchButton As System.Windows.Forms.Button
    Friend WithEvents AdjustButton As System.Windows.Forms.Button
    Friend WithEvents ShowButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents AutoSizeButton As System.Windows.Forms.Button
End Class
End Namespace
