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
        Me._cmbTarget2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me._rbtShrink2 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me._txtDatasetSize2 = New System.Windows.Forms.TextBox()
        Me._rbtChangeLen2 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._txtReadLen2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._txtDNAlen2 = New System.Windows.Forms.TextBox()
        Me._rbtShift2 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._txtWShift2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me._txtCShift2 = New System.Windows.Forms.TextBox()
        Me._rbtPool2 = New System.Windows.Forms.RadioButton()
        Me._dsetListbox2 = New System.Windows.Forms.ListBox()
        Me._chkUnique2 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me._btnShowHint2 = New System.Windows.Forms.Button()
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
        '_cmbTarget2
        '
        Me._cmbTarget2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbTarget2.Location = New System.Drawing.Point(130, 12)
        Me._cmbTarget2.Name = "_cmbTarget2"
        Me._cmbTarget2.Size = New System.Drawing.Size(270, 21)
        Me._cmbTarget2.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me._rbtShrink2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me._txtDatasetSize2)
        Me.GroupBox1.Controls.Add(Me._rbtChangeLen2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me._txtReadLen2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me._txtDNAlen2)
        Me.GroupBox1.Controls.Add(Me._rbtShift2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me._txtWShift2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me._txtCShift2)
        Me.GroupBox1.Controls.Add(Me._rbtPool2)
        Me.GroupBox1.Controls.Add(Me._dsetListbox2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(388, 300)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.Text = "Transformation"
        '
        '_rbtShrink2
        '
        Me._rbtShrink2.AutoSize = True
        Me._rbtShrink2.Checked = True
        Me._rbtShrink2.Location = New System.Drawing.Point(10, 20)
        Me._rbtShrink2.Name = "_rbtShrink2"
        Me._rbtShrink2.Size = New System.Drawing.Size(150, 17)
        Me._rbtShrink2.TabIndex = 3
        Me._rbtShrink2.Text = "Shrink to a size of"
        Me._rbtShrink2.UseVisualStyleBackColor = True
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
        '_txtDatasetSize2
        '
        Me._txtDatasetSize2.Location = New System.Drawing.Point(120, 42)
        Me._txtDatasetSize2.Name = "_txtDatasetSize2"
        Me._txtDatasetSize2.Size = New System.Drawing.Size(100, 20)
        Me._txtDatasetSize2.TabIndex = 5
        Me._txtDatasetSize2.Text = "0"
        '
        '_rbtChangeLen2
        '
        Me._rbtChangeLen2.AutoSize = True
        Me._rbtChangeLen2.Location = New System.Drawing.Point(10, 72)
        Me._rbtChangeLen2.Name = "_rbtChangeLen2"
        Me._rbtChangeLen2.Size = New System.Drawing.Size(150, 17)
        Me._rbtChangeLen2.TabIndex = 6
        Me._rbtChangeLen2.Text = "Change lengths"
        Me._rbtChangeLen2.UseVisualStyleBackColor = True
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
        '_txtReadLen2
        '
        Me._txtReadLen2.Enabled = False
        Me._txtReadLen2.Location = New System.Drawing.Point(120, 94)
        Me._txtReadLen2.Name = "_txtReadLen2"
        Me._txtReadLen2.Size = New System.Drawing.Size(100, 20)
        Me._txtReadLen2.TabIndex = 8
        Me._txtReadLen2.Text = "0"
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
        '_txtDNAlen2
        '
        Me._txtDNAlen2.Enabled = False
        Me._txtDNAlen2.Location = New System.Drawing.Point(120, 120)
        Me._txtDNAlen2.Name = "_txtDNAlen2"
        Me._txtDNAlen2.Size = New System.Drawing.Size(100, 20)
        Me._txtDNAlen2.TabIndex = 10
        Me._txtDNAlen2.Text = "200"
        '
        '_rbtShift2
        '
        Me._rbtShift2.AutoSize = True
        Me._rbtShift2.Location = New System.Drawing.Point(10, 150)
        Me._rbtShift2.Name = "_rbtShift2"
        Me._rbtShift2.Size = New System.Drawing.Size(150, 17)
        Me._rbtShift2.TabIndex = 11
        Me._rbtShift2.Text = "Shift reads"
        Me._rbtShift2.UseVisualStyleBackColor = True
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
        '_txtWShift2
        '
        Me._txtWShift2.Enabled = False
        Me._txtWShift2.Location = New System.Drawing.Point(120, 172)
        Me._txtWShift2.Name = "_txtWShift2"
        Me._txtWShift2.Size = New System.Drawing.Size(100, 20)
        Me._txtWShift2.TabIndex = 13
        Me._txtWShift2.Text = "0"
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
        '_txtCShift2
        '
        Me._txtCShift2.Enabled = False
        Me._txtCShift2.Location = New System.Drawing.Point(120, 198)
        Me._txtCShift2.Name = "_txtCShift2"
        Me._txtCShift2.Size = New System.Drawing.Size(100, 20)
        Me._txtCShift2.TabIndex = 15
        Me._txtCShift2.Text = "0"
        '
        '_rbtPool2
        '
        Me._rbtPool2.AutoSize = True
        Me._rbtPool2.Location = New System.Drawing.Point(10, 228)
        Me._rbtPool2.Name = "_rbtPool2"
        Me._rbtPool2.Size = New System.Drawing.Size(150, 17)
        Me._rbtPool2.TabIndex = 16
        Me._rbtPool2.Text = "Pool with"
        Me._rbtPool2.UseVisualStyleBackColor = True
        '
        '_dsetListbox2
        '
        Me._dsetListbox2.Enabled = False
        Me._dsetListbox2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me._dsetListbox2.Location = New System.Drawing.Point(30, 250)
        Me._dsetListbox2.Name = "_dsetListbox2"
        Me._dsetListbox2.Size = New System.Drawing.Size(348, 44)
        Me._dsetListbox2.TabIndex = 17
        '
        '_chkUnique2
        '
        Me._chkUnique2.AutoSize = True
        Me._chkUnique2.Location = New System.Drawing.Point(12, 350)
        Me._chkUnique2.Name = "_chkUnique2"
        Me._chkUnique2.Size = New System.Drawing.Size(170, 17)
        Me._chkUnique2.TabIndex = 18
        Me._chkUnique2.Text = "Don't use multimapping reads"
        Me._chkUnique2.UseVisualStyleBackColor = True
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
        '_btnShowHint2
        '
        Me._btnShowHint2.Location = New System.Drawing.Point(60, 392)
        Me._btnShowHint2.Name = "_btnShowHint2"
        Me._btnShowHint2.Size = New System.Drawing.Size(25, 22)
        Me._btnShowHint2.TabIndex = 21
        Me._btnShowHint2.Text = "?"
        Me._btnShowHint2.UseVisualStyleBackColor = True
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
        Me.Controls.Add(Me._cmbTarget2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me._chkUnique2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me._btnShowHint2)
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
    Friend WithEvents _cmbTarget2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents _txtDatasetSize2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents _txtReadLen2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents _txtDNAlen2 As System.Windows.Forms.TextBox
    Friend WithEvents _rbtPool2 As System.Windows.Forms.RadioButton
    Friend WithEvents _rbtShrink2 As System.Windows.Forms.RadioButton
    Friend WithEvents _rbtChangeLen2 As System.Windows.Forms.RadioButton
    Friend WithEvents _chkUnique2 As System.Windows.Forms.CheckBox
    Friend WithEvents _dsetListbox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents _txtWShift2 As System.Windows.Forms.TextBox
    Friend WithEvents _rbtShift2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents _txtCShift2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents _btnShowHint2 As Button
End Class
