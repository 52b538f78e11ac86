<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AnalysisForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbDset = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dsetListbox = New System.Windows.Forms.ListBox()
        Me.chkSelect = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtWindowSize = New System.Windows.Forms.TextBox()
        Me.chkUseThreshold = New System.Windows.Forms.CheckBox()
        Me.txtThresholdValue = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkReduceToUpperLimit = New System.Windows.Forms.CheckBox()
        Me.txtUpperlimit = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnShowHint = New System.Windows.Forms.Button()
        Me.OKclick = New System.Windows.Forms.Button()
        Me.Cancelclick = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Reference dataset:"
        '
        'cmbDset
        '
        Me.cmbDset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDset.Location = New System.Drawing.Point(180, 12)
        Me.cmbDset.Name = "cmbDset"
        Me.cmbDset.Size = New System.Drawing.Size(248, 21)
        Me.cmbDset.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Compare with:"
        '
        'dsetListbox
        '
        Me.dsetListbox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.dsetListbox.Location = New System.Drawing.Point(180, 42)
        Me.dsetListbox.Name = "dsetListbox"
        Me.dsetListbox.Size = New System.Drawing.Size(248, 95)
        Me.dsetListbox.TabIndex = 3
        '
        'chkSelect
        '
        Me.chkSelect.AutoSize = True
        Me.chkSelect.Location = New System.Drawing.Point(180, 142)
        Me.chkSelect.Name = "chkSelect"
        Me.chkSelect.Size = New System.Drawing.Size(70, 17)
        Me.chkSelect.TabIndex = 4
        Me.chkSelect.Text = "Select all"
        Me.chkSelect.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 170)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Window sizes (from, to, step):"
        '
        'txtWindowSize
        '
        Me.txtWindowSize.Location = New System.Drawing.Point(180, 167)
        Me.txtWindowSize.Name = "txtWindowSize"
        Me.txtWindowSize.Size = New System.Drawing.Size(248, 20)
        Me.txtWindowSize.TabIndex = 6
        Me.txtWindowSize.Text = "1000"
        '
        'chkUseThreshold
        '
        Me.chkUseThreshold.AutoSize = True
        Me.chkUseThreshold.Location = New System.Drawing.Point(12, 196)
        Me.chkUseThreshold.Name = "chkUseThreshold"
        Me.chkUseThreshold.Size = New System.Drawing.Size(160, 17)
        Me.chkUseThreshold.TabIndex = 7
        Me.chkUseThreshold.Text = "Leave out windows below"
        Me.chkUseThreshold.UseVisualStyleBackColor = True
        '
        'txtThresholdValue
        '
        Me.txtThresholdValue.Location = New System.Drawing.Point(190, 194)
        Me.txtThresholdValue.Name = "txtThresholdValue"
        Me.txtThresholdValue.Size = New System.Drawing.Size(80, 20)
        Me.txtThresholdValue.TabIndex = 8
        Me.txtThresholdValue.Text = "1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(276, 197)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "in both datasets"
        '
        'chkReduceToUpperLimit
        '
        Me.chkReduceToUpperLimit.AutoSize = True
        Me.chkReduceToUpperLimit.Location = New System.Drawing.Point(12, 222)
        Me.chkReduceToUpperLimit.Name = "chkReduceToUpperLimit"
        Me.chkReduceToUpperLimit.Size = New System.Drawing.Size(160, 17)
        Me.chkReduceToUpperLimit.TabIndex = 10
        Me.chkReduceToUpperLimit.Text = "Cap window values at"
        Me.chkReduceToUpperLimit.UseVisualStyleBackColor = True
        '
        'txtUpperlimit
        '
        Me.txtUpperlimit.Location = New System.Drawing.Point(190, 220)
        Me.txtUpperlimit.Name = "txtUpperlimit"
        Me.txtUpperlimit.Size = New System.Drawing.Size(80, 20)
        Me.txtUpperlimit.TabIndex = 11
        Me.txtUpperlimit.Text = "100"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(276, 223)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "reads"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 300)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Pearson correlation"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 340)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 250)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox1.TabIndex = 16
        '
        'btnShowHint
        '
        Me.btnShowHint.Location = New System.Drawing.Point(60, 258)
        Me.btnShowHint.Name = "btnShowHint"
        Me.btnShowHint.Size = New System.Drawing.Size(25, 22)
        Me.btnShowHint.TabIndex = 17
        Me.btnShowHint.Text = "?"
        Me.btnShowHint.UseVisualStyleBackColor = True
        '
        'OKclick
        '
        Me.OKclick.Location = New System.Drawing.Point(238, 254)
        Me.OKclick.Name = "OKclick"
        Me.OKclick.Size = New System.Drawing.Size(90, 30)
        Me.OKclick.TabIndex = 18
        Me.OKclick.Text = "Run"
        Me.OKclick.UseVisualStyleBackColor = True
        '
        'Cancelclick
        '
        Me.Cancelclick.Location = New System.Drawing.Point(338, 254)
        Me.Cancelclick.Name = "Cancelclick"
        Me.Cancelclick.Size = New System.Drawing.Size(90, 30)
        Me.Cancelclick.TabIndex = 19
        Me.Cancelclick.Text = "Close"
        Me.Cancelclick.UseVisualStyleBackColor = True
        '
        'AnalysisForm
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(450, 520)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbDset)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.dsetListbox)
        Me.Controls.Add(Me.chkSelect)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtWindowSize)
        Me.Controls.Add(Me.chkUseThreshold)
        Me.Controls.Add(Me.txtThresholdValue)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.chkReduceToUpperLimit)
        Me.Controls.Add(Me.txtUpperlimit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnShowHint)
        Me.Controls.Add(Me.OKclick)
        Me.Controls.Add(Me.Cancelclick)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "AnalysisForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Global correlation"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtWindowSize As System.Windows.Forms.TextBox
    Friend WithEvents chkUseThreshold As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtThresholdValue As System.Windows.Forms.TextBox
    Friend WithEvents Cancelclick As System.Windows.Forms.Button
    Friend WithEvents OKclick As System.Windows.Forms.Button
    Friend WithEvents chkReduceToUpperLimit As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtUpperlimit As System.Windows.Forms.TextBox
    Friend WithEvents chkSelect As System.Windows.Forms.CheckBox
    Friend WithEvents dsetListbox As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbDset As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnShowHint As System.Windows.Forms.Button
End Class
