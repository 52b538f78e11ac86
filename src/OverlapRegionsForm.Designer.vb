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
        Me._cmbSource2 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me._cmbTarget2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me._rbtFindOverlappingRegions2 = New System.Windows.Forms.RadioButton()
        Me._rbtExcludeOverlappingRegions2 = New System.Windows.Forms.RadioButton()
        Me._rbtFindOverlap2 = New System.Windows.Forms.RadioButton()
        Me._rbtMerge2 = New System.Windows.Forms.RadioButton()
        Me._rbtDivide2 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._txtDivisionSize2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me._btnShowHint2 = New System.Windows.Forms.Button()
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
        '_cmbSource2
        '
        Me._cmbSource2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbSource2.Location = New System.Drawing.Point(130, 12)
        Me._cmbSource2.Name = "_cmbSource2"
        Me._cmbSource2.Size = New System.Drawing.Size(270, 21)
        Me._cmbSource2.TabIndex = 1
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
        '_cmbTarget2
        '
        Me._cmbTarget2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbTarget2.Location = New System.Drawing.Point(130, 39)
        Me._cmbTarget2.Name = "_cmbTarget2"
        Me._cmbTarget2.Size = New System.Drawing.Size(270, 21)
        Me._cmbTarget2.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me._rbtFindOverlappingRegions2)
        Me.GroupBox1.Controls.Add(Me._rbtExcludeOverlappingRegions2)
        Me.GroupBox1.Controls.Add(Me._rbtFindOverlap2)
        Me.GroupBox1.Controls.Add(Me._rbtMerge2)
        Me.GroupBox1.Controls.Add(Me._rbtDivide2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me._txtDivisionSize2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 70)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(388, 170)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.Text = "Operation"
        '
        '_rbtFindOverlappingRegions2
        '
        Me._rbtFindOverlappingRegions2.AutoSize = True
        Me._rbtFindOverlappingRegions2.Checked = True
        Me._rbtFindOverlappingRegions2.Location = New System.Drawing.Point(12, 20)
        Me._rbtFindOverlappingRegions2.Name = "_rbtFindOverlappingRegions2"
        Me._rbtFindOverlappingRegions2.Size = New System.Drawing.Size(200, 17)
        Me._rbtFindOverlappingRegions2.TabIndex = 5
        Me._rbtFindOverlappingRegions2.Text = "Find overlapping regions"
        Me._rbtFindOverlappingRegions2.UseVisualStyleBackColor = True
        '
        '_rbtExcludeOverlappingRegions2
        '
        Me._rbtExcludeOverlappingRegions2.AutoSize = True
        Me._rbtExcludeOverlappingRegions2.Location = New System.Drawing.Point(12, 43)
        Me._rbtExcludeOverlappingRegions2.Name = "_rbtExcludeOverlappingRegions2"
        Me._rbtExcludeOverlappingRegions2.Size = New System.Drawing.Size(200, 17)
        Me._rbtExcludeOverlappingRegions2.TabIndex = 6
        Me._rbtExcludeOverlappingRegions2.Text = "Exclude overlapping regions"
        Me._rbtExcludeOverlappingRegions2.UseVisualStyleBackColor = True
        '
        '_rbtFindOverlap2
        '
        Me._rbtFindOverlap2.AutoSize = True
        Me._rbtFindOverlap2.Location = New System.Drawing.Point(12, 66)
        Me._rbtFindOverlap2.Name = "_rbtFindOverlap2"
        Me._rbtFindOverlap2.Size = New System.Drawing.Size(200, 17)
        Me._rbtFindOverlap2.TabIndex = 7
        Me._rbtFindOverlap2.Text = "Find the overlap"
        Me._rbtFindOverlap2.UseVisualStyleBackColor = True
        '
        '_rbtMerge2
        '
        Me._rbtMerge2.AutoSize = True
        Me._rbtMerge2.Location = New System.Drawing.Point(12, 89)
        Me._rbtMerge2.Name = "_rbtMerge2"
        Me._rbtMerge2.Size = New System.Drawing.Size(200, 17)
        Me._rbtMerge2.TabIndex = 8
        Me._rbtMerge2.Text = "Merge regions"
        Me._rbtMerge2.UseVisualStyleBackColor = True
        '
        '_rbtDivide2
        '
        Me._rbtDivide2.AutoSize = True
        Me._rbtDivide2.Location = New System.Drawing.Point(12, 112)
        Me._rbtDivide2.Name = "_rbtDivide2"
        Me._rbtDivide2.Size = New System.Drawing.Size(200, 17)
        Me._rbtDivide2.TabIndex = 9
        Me._rbtDivide2.Text = "Divide regions"
        Me._rbtDivide2.UseVisualStyleBackColor = True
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
        '_txtDivisionSize2
        '
        Me._txtDivisionSize2.Enabled = False
        Me._txtDivisionSize2.Location = New System.Drawing.Point(110, 135)
        Me._txtDivisionSize2.Name = "_txtDivisionSize2"
        Me._txtDivisionSize2.Size = New System.Drawing.Size(80, 20)
        Me._txtDivisionSize2.TabIndex = 11
        Me._txtDivisionSize2.Text = "1000"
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
        '_btnShowHint2
        '
        Me._btnShowHint2.Location = New System.Drawing.Point(60, 255)
        Me._btnShowHint2.Name = "_btnShowHint2"
        Me._btnShowHint2.Size = New System.Drawing.Size(30, 25)
        Me._btnShowHint2.TabIndex = 14
        Me._btnShowHint2.Text = "?"
        Me._btnShowHint2.UseVisualStyleBackColor = True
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
        Me.Controls.Add(Me._cmbSource2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._cmbTarget2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me._btnShowHint2)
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
    Friend WithEvents _cmbSource2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents _cmbTarget2 As System.Windows.Forms.ComboBox
    Friend WithEvents Cancelclick As System.Windows.Forms.Button
    Friend WithEvents OKclick As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents _rbtExcludeOverlappingRegions2 As System.Windows.Forms.RadioButton
    Friend WithEvents _rbtFindOverlappingRegions2 As System.Windows.Forms.RadioButton
    Friend WithEvents _rbtFindOverlap2 As System.Windows.Forms.RadioButton
    Friend WithEvents _rbtMerge2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents _txtDivisionSize2 As System.Windows.Forms.TextBox
    Friend WithEvents _rbtDivide2 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents _btnShowHint2 As Button
End Class
