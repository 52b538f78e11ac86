<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatasetSampleForm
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
        Me.cmbTarget = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbtShrink = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDatasetSize = New System.Windows.Forms.TextBox()
        Me.rbtChangeLen = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtReadLen = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDNAlen = New System.Windows.Forms.TextBox()
        Me.rbtShift = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtWShift = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCShift = New System.Windows.Forms.TextBox()
        Me.rbtPool = New System.Windows.Forms.RadioButton()
        Me.dsetListbox = New System.Windows.Forms.ListBox()
        Me.chkUnique = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnShowHint = New System.Windows.Forms.Button()
        Me.OKclick = New System.Windows.Forms.Button()
        Me.Cancelclick = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Dataset:"
        '
        'cmbTarget
        '
        Me.cmbTarget.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTarget.Location = New System.Drawing.Point(130, 12)
        Me.cmbTarget.Name = "cmbTarget"
        Me.cmbTarget.Size = New System.Drawing.Size(270, 21)
        Me.cmbTarget.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbtShrink)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtDatasetSize)
        Me.GroupBox1.Controls.Add(Me.rbtChangeLen)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtReadLen)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtDNAlen)
        Me.GroupBox1.Controls.Add(Me.rbtShift)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtWShift)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtCShift)
        Me.GroupBox1.Controls.Add(Me.rbtPool)
        Me.GroupBox1.Controls.Add(Me.dsetListbox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(388, 300)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.Text = "Transformation"
        '
        'rbtShrink
        '
        Me.rbtShrink.AutoSize = True
        Me.rbtShrink.Checked = True
        Me.rbtShrink.Location = New System.Drawing.Point(10, 20)
        Me.rbtShrink.Name = "rbtShrink"
        Me.rbtShrink.Size = New System.Drawing.Size(150, 17)
        Me.rbtShrink.TabIndex = 3
        Me.rbtShrink.Text = "Shrink to a size of"
        Me.rbtShrink.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(30, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Reads:"
        '
        'txtDatasetSize
        '
        Me.txtDatasetSize.Location = New System.Drawing.Point(120, 42)
        Me.txtDatasetSize.Name = "txtDatasetSize"
        Me.txtDatasetSize.Size = New System.Drawing.Size(100, 20)
        Me.txtDatasetSize.TabIndex = 5
        Me.txtDatasetSize.Text = "0"
        '
        'rbtChangeLen
        '
        Me.rbtChangeLen.AutoSize = True
        Me.rbtChangeLen.Location = New System.Drawing.Point(10, 72)
        Me.rbtChangeLen.Name = "rbtChangeLen"
        Me.rbtChangeLen.Size = New System.Drawing.Size(150, 17)
        Me.rbtChangeLen.TabIndex = 6
        Me.rbtChangeLen.Text = "Change lengths"
        Me.rbtChangeLen.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Read length:"
        '
        'txtReadLen
        '
        Me.txtReadLen.Enabled = False
        Me.txtReadLen.Location = New System.Drawing.Point(120, 94)
        Me.txtReadLen.Name = "txtReadLen"
        Me.txtReadLen.Size = New System.Drawing.Size(100, 20)
        Me.txtReadLen.TabIndex = 8
        Me.txtReadLen.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 123)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "DNA length:"
        '
        'txtDNAlen
        '
        Me.txtDNAlen.Enabled = False
        Me.txtDNAlen.Location = New System.Drawing.Point(120, 120)
        Me.txtDNAlen.Name = "txtDNAlen"
        Me.txtDNAlen.Size = New System.Drawing.Size(100, 20)
        Me.txtDNAlen.TabIndex = 10
        Me.txtDNAlen.Text = "200"
        '
        'rbtShift
        '
        Me.rbtShift.AutoSize = True
        Me.rbtShift.Location = New System.Drawing.Point(10, 150)
        Me.rbtShift.Name = "rbtShift"
        Me.rbtShift.Size = New System.Drawing.Size(150, 17)
        Me.rbtShift.TabIndex = 11
        Me.rbtShift.Text = "Shift reads"
        Me.rbtShift.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(30, 175)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Shift window:"
        '
        'txtWShift
        '
        Me.txtWShift.Enabled = False
        Me.txtWShift.Location = New System.Drawing.Point(120, 172)
        Me.txtWShift.Name = "txtWShift"
        Me.txtWShift.Size = New System.Drawing.Size(100, 20)
        Me.txtWShift.TabIndex = 13
        Me.txtWShift.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(30, 201)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Shifts:"
        '
        'txtCShift
        '
        Me.txtCShift.Enabled = False
        Me.txtCShift.Location = New System.Drawing.Point(120, 198)
        Me.txtCShift.Name = "txtCShift"
        Me.txtCShift.Size = New System.Drawing.Size(100, 20)
        Me.txtCShift.TabIndex = 15
        Me.txtCShift.Text = "0"
        '
        'rbtPool
        '
        Me.rbtPool.AutoSize = True
        Me.rbtPool.Location = New System.Drawing.Point(10, 228)
        Me.rbtPool.Name = "rbtPool"
        Me.rbtPool.Size = New System.Drawing.Size(150, 17)
        Me.rbtPool.TabIndex = 16
        Me.rbtPool.Text = "Pool with"
        Me.rbtPool.UseVisualStyleBackColor = True
        '
        'dsetListbox
        '
        Me.dsetListbox.Enabled = False
        Me.dsetListbox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.dsetListbox.Location = New System.Drawing.Point(30, 250)
        Me.dsetListbox.Name = "dsetListbox"
        Me.dsetListbox.Size = New System.Drawing.Size(348, 44)
        Me.dsetListbox.TabIndex = 17
        '
        'chkUnique
        '
        Me.chkUnique.AutoSize = True
        Me.chkUnique.Location = New System.Drawing.Point(12, 350)
        Me.chkUnique.Name = "chkUnique"
        Me.chkUnique.Size = New System.Drawing.Size(170, 17)
        Me.chkUnique.TabIndex = 18
        Me.chkUnique.Text = "Don't use multimapping reads"
        Me.chkUnique.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 372)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox1.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(60, 374)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = ""
        '
        'btnShowHint
        '
        Me.btnShowHint.Location = New System.Drawing.Point(60, 392)
        Me.btnShowHint.Name = "btnShowHint"
        Me.btnShowHint.Size = New System.Drawing.Size(25, 22)
        Me.btnShowHint.TabIndex = 21
        Me.btnShowHint.Text = "?"
        Me.btnShowHint.UseVisualStyleBackColor = True
        '
        'OKclick
        '
        Me.OKclick.Location = New System.Drawing.Point(210, 378)
        Me.OKclick.Name = "OKclick"
        Me.OKclick.Size = New System.Drawing.Size(90, 30)
        Me.OKclick.TabIndex = 22
        Me.OKclick.Text = "OK"
        Me.OKclick.UseVisualStyleBackColor = True
        '
        'Cancelclick
        '
        Me.Cancelclick.Location = New System.Drawing.Point(310, 378)
        Me.Cancelclick.Name = "Cancelclick"
        Me.Cancelclick.Size = New System.Drawing.Size(90, 30)
        Me.Cancelclick.TabIndex = 23
        Me.Cancelclick.Text = "Cancel"
        Me.Cancelclick.UseVisualStyleBackColor = True
        '
        'DatasetSampleForm
        '
        Me.ClientSize = New System.Drawing.Size(420, 420)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbTarget)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.chkUnique)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnShowHint)
        Me.Controls.Add(Me.OKclick)
        Me.Controls.Add(Me.Cancelclick)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "DatasetSampleForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Transform dataset"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Cancelclick As System.Windows.Forms.Button
    Friend WithEvents OKclick As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbTarget As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDatasetSize As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtReadLen As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDNAlen As System.Windows.Forms.TextBox
    Friend WithEvents rbtPool As System.Windows.Forms.RadioButton
    Friend WithEvents rbtShrink As System.Windows.Forms.RadioButton
    Friend WithEvents rbtChangeLen As System.Windows.Forms.RadioButton
    Friend WithEvents chkUnique As System.Windows.Forms.CheckBox
    Friend WithEvents dsetListbox As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtWShift As System.Windows.Forms.TextBox
    Friend WithEvents rbtShift As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCShift As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnShowHint As Button
End Class
