<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OverlapRegionsForm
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
        Me.cmbSource = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbTarget = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbtFindOverlappingRegions = New System.Windows.Forms.RadioButton()
        Me.rbtExcludeOverlappingRegions = New System.Windows.Forms.RadioButton()
        Me.rbtFindOverlap = New System.Windows.Forms.RadioButton()
        Me.rbtMerge = New System.Windows.Forms.RadioButton()
        Me.rbtDivide = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDivisionSize = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnShowHint = New System.Windows.Forms.Button()
        Me.OKclick = New System.Windows.Forms.Button()
        Me.Cancelclick = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Source region set:"
        '
        'cmbSource
        '
        Me.cmbSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSource.Location = New System.Drawing.Point(130, 12)
        Me.cmbSource.Name = "cmbSource"
        Me.cmbSource.Size = New System.Drawing.Size(270, 21)
        Me.cmbSource.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Target region set:"
        '
        'cmbTarget
        '
        Me.cmbTarget.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTarget.Location = New System.Drawing.Point(130, 39)
        Me.cmbTarget.Name = "cmbTarget"
        Me.cmbTarget.Size = New System.Drawing.Size(270, 21)
        Me.cmbTarget.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbtFindOverlappingRegions)
        Me.GroupBox1.Controls.Add(Me.rbtExcludeOverlappingRegions)
        Me.GroupBox1.Controls.Add(Me.rbtFindOverlap)
        Me.GroupBox1.Controls.Add(Me.rbtMerge)
        Me.GroupBox1.Controls.Add(Me.rbtDivide)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtDivisionSize)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 70)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(388, 170)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.Text = "Operation"
        '
        'rbtFindOverlappingRegions
        '
        Me.rbtFindOverlappingRegions.AutoSize = True
        Me.rbtFindOverlappingRegions.Checked = True
        Me.rbtFindOverlappingRegions.Location = New System.Drawing.Point(12, 20)
        Me.rbtFindOverlappingRegions.Name = "rbtFindOverlappingRegions"
        Me.rbtFindOverlappingRegions.Size = New System.Drawing.Size(200, 17)
        Me.rbtFindOverlappingRegions.TabIndex = 5
        Me.rbtFindOverlappingRegions.Text = "Find overlapping regions"
        Me.rbtFindOverlappingRegions.UseVisualStyleBackColor = True
        '
        'rbtExcludeOverlappingRegions
        '
        Me.rbtExcludeOverlappingRegions.AutoSize = True
        Me.rbtExcludeOverlappingRegions.Location = New System.Drawing.Point(12, 43)
        Me.rbtExcludeOverlappingRegions.Name = "rbtExcludeOverlappingRegions"
        Me.rbtExcludeOverlappingRegions.Size = New System.Drawing.Size(200, 17)
        Me.rbtExcludeOverlappingRegions.TabIndex = 6
        Me.rbtExcludeOverlappingRegions.Text = "Exclude overlapping regions"
        Me.rbtExcludeOverlappingRegions.UseVisualStyleBackColor = True
        '
        'rbtFindOverlap
        '
        Me.rbtFindOverlap.AutoSize = True
        Me.rbtFindOverlap.Location = New System.Drawing.Point(12, 66)
        Me.rbtFindOverlap.Name = "rbtFindOverlap"
        Me.rbtFindOverlap.Size = New System.Drawing.Size(200, 17)
        Me.rbtFindOverlap.TabIndex = 7
        Me.rbtFindOverlap.Text = "Find the overlap"
        Me.rbtFindOverlap.UseVisualStyleBackColor = True
        '
        'rbtMerge
        '
        Me.rbtMerge.AutoSize = True
        Me.rbtMerge.Location = New System.Drawing.Point(12, 89)
        Me.rbtMerge.Name = "rbtMerge"
        Me.rbtMerge.Size = New System.Drawing.Size(200, 17)
        Me.rbtMerge.TabIndex = 8
        Me.rbtMerge.Text = "Merge regions"
        Me.rbtMerge.UseVisualStyleBackColor = True
        '
        'rbtDivide
        '
        Me.rbtDivide.AutoSize = True
        Me.rbtDivide.Location = New System.Drawing.Point(12, 112)
        Me.rbtDivide.Name = "rbtDivide"
        Me.rbtDivide.Size = New System.Drawing.Size(200, 17)
        Me.rbtDivide.TabIndex = 9
        Me.rbtDivide.Text = "Divide regions"
        Me.rbtDivide.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Division size:"
        '
        'txtDivisionSize
        '
        Me.txtDivisionSize.Enabled = False
        Me.txtDivisionSize.Location = New System.Drawing.Point(110, 135)
        Me.txtDivisionSize.Name = "txtDivisionSize"
        Me.txtDivisionSize.Size = New System.Drawing.Size(80, 20)
        Me.txtDivisionSize.TabIndex = 11
        Me.txtDivisionSize.Text = "1000"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(196, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "bp"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 250)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox1.TabIndex = 13
        '
        'btnShowHint
        '
        Me.btnShowHint.Location = New System.Drawing.Point(60, 255)
        Me.btnShowHint.Name = "btnShowHint"
        Me.btnShowHint.Size = New System.Drawing.Size(30, 25)
        Me.btnShowHint.TabIndex = 14
        Me.btnShowHint.Text = "?"
        Me.btnShowHint.UseVisualStyleBackColor = True
        '
        'OKclick
        '
        Me.OKclick.Location = New System.Drawing.Point(210, 285)
        Me.OKclick.Name = "OKclick"
        Me.OKclick.Size = New System.Drawing.Size(90, 30)
        Me.OKclick.TabIndex = 15
        Me.OKclick.Text = "OK"
        Me.OKclick.UseVisualStyleBackColor = True
        '
        'Cancelclick
        '
        Me.Cancelclick.Location = New System.Drawing.Point(310, 285)
        Me.Cancelclick.Name = "Cancelclick"
        Me.Cancelclick.Size = New System.Drawing.Size(90, 30)
        Me.Cancelclick.TabIndex = 16
        Me.Cancelclick.Text = "Cancel"
        Me.Cancelclick.UseVisualStyleBackColor = True
        '
        'OverlapRegionsForm
        '
        Me.ClientSize = New System.Drawing.Size(420, 330)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbSource)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbTarget)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnShowHint)
        Me.Controls.Add(Me.OKclick)
        Me.Controls.Add(Me.Cancelclick)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "OverlapRegionsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Overlap region sets"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbSource As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbTarget As System.Windows.Forms.ComboBox
    Friend WithEvents Cancelclick As System.Windows.Forms.Button
    Friend WithEvents OKclick As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtExcludeOverlappingRegions As System.Windows.Forms.RadioButton
    Friend WithEvents rbtFindOverlappingRegions As System.Windows.Forms.RadioButton
    Friend WithEvents rbtFindOverlap As System.Windows.Forms.RadioButton
    Friend WithEvents rbtMerge As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDivisionSize As System.Windows.Forms.TextBox
    Friend WithEvents rbtDivide As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnShowHint As Button
End Class
