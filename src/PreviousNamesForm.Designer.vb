<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PreviousNamesForm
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
        Me.OriginalNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.ResultsGrid = New System.Windows.Forms.DataGridView()
        Me.PreviousNamesTextBox = New System.Windows.Forms.TextBox()
        Me.ActionButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OriginalNameColumn
        '
        Me.OriginalNameColumn.HeaderText = "Name"
        Me.OriginalNameColumn.ReadOnly = True
        Me.OriginalNameColumn.Name = "OriginalNameColumn"
        '
        'NewNameColumn
        '
        Me.NewNameColumn.HeaderText = "New name"
        Me.NewNameColumn.Name = "NewNameColumn"
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Location = New System.Drawing.Point(12, 12)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(60, 13)
        Me.HeaderLabel.TabIndex = 0
        Me.HeaderLabel.Text = "Gene set:"
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(80, 12)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(0, 13)
        Me.NameLabel.TabIndex = 1
        Me.NameLabel.Text = ""
        '
        'ResultsGrid
        '
        Me.ResultsGrid.AllowUserToAddRows = False
        Me.ResultsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ResultsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OriginalNameColumn, Me.NewNameColumn})
        Me.ResultsGrid.RowHeadersVisible = False
        Me.ResultsGrid.Location = New System.Drawing.Point(12, 35)
        Me.ResultsGrid.Name = "ResultsGrid"
        Me.ResultsGrid.Size = New System.Drawing.Size(396, 240)
        Me.ResultsGrid.TabIndex = 2
        '
        'PreviousNamesTextBox
        '
        Me.PreviousNamesTextBox.Location = New System.Drawing.Point(12, 285)
        Me.PreviousNamesTextBox.Name = "PreviousNamesTextBox"
        Me.PreviousNamesTextBox.Size = New System.Drawing.Size(300, 20)
        Me.PreviousNamesTextBox.TabIndex = 3
        '
        'ActionButton
        '
        Me.ActionButton.Location = New System.Drawing.Point(318, 283)
        Me.ActionButton.Name = "ActionButton"
        Me.ActionButton.Size = New System.Drawing.Size(90, 24)
        Me.ActionButton.TabIndex = 4
        Me.ActionButton.Text = "Look up"
        Me.ActionButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(318, 355)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 5
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'PreviousNamesForm
        '
        Me.ClientSize = New System.Drawing.Size(420, 400)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.ResultsGrid)
        Me.Controls.Add(Me.PreviousNamesTextBox)
        Me.Controls.Add(Me.ActionButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "PreviousNamesForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Previous gene names"
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OkButton As Button
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents NameLabel As Label
    Friend WithEvents HeaderLabel As Label
    Friend WithEvents OriginalNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents NewNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents ActionButton As Button
    Friend WithEvents PreviousNamesTextBox As TextBox
End Class
