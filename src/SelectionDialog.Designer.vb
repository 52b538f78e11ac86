<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class SelectionDialog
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
        Me.ChoiceListBox = New System.Windows.Forms.ListBox()
        Me.SelectCheckBox = New System.Windows.Forms.CheckBox()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ChoiceListBox
        '
        Me.ChoiceListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ChoiceListBox.Location = New System.Drawing.Point(12, 12)
        Me.ChoiceListBox.Name = "ChoiceListBox"
        Me.ChoiceListBox.Size = New System.Drawing.Size(276, 220)
        Me.ChoiceListBox.TabIndex = 0
        '
        'SelectCheckBox
        '
        Me.SelectCheckBox.AutoSize = True
        Me.SelectCheckBox.Location = New System.Drawing.Point(12, 238)
        Me.SelectCheckBox.Name = "SelectCheckBox"
        Me.SelectCheckBox.Size = New System.Drawing.Size(70, 17)
        Me.SelectCheckBox.TabIndex = 1
        Me.SelectCheckBox.Text = "Select all"
        Me.SelectCheckBox.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(98, 260)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 2
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(198, 260)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 3
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'SelectionDialog
        '
        Me.ClientSize = New System.Drawing.Size(300, 300)
        Me.Controls.Add(Me.ChoiceListBox)
        Me.Controls.Add(Me.SelectCheckBox)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "SelectionDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CancelButton As Windows.Forms.Button
    Friend WithEvents OkButton As Windows.Forms.Button
    Friend WithEvents SelectCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ChoiceListBox As System.Windows.Forms.ListBox
End Class
