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
        Me._cmbDset = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me._dsetListbox = New System.Windows.Forms.ListBox()
        Me._chkSelect = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me._txtWindowSize = New System.Windows.Forms.TextBox()
        Me._chkUseThreshold = New System.Windows.Forms.CheckBox()
        Me._txtThresholdValue = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me._chkReduceToUpperLimit = New System.Windows.Forms.CheckBox()
        Me._txtUpperlimit = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me._btnShowHint = New System.Windows.Forms.Button()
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
        '_cmbDset
        '
        Me._cmbDset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbDset.Location = New System.Drawing.Point(180, 12)
        Me._cmbDset.Name = "_cmbDset"
        Me._cmbDset.Size = New System.Drawing.Size(248, 21)
        Me._cmbDset.TabIndex = 1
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
        '_dsetListbox
        '
        Me._dsetListbox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me._dsetListbox.Location = New System.Drawing.Point(180, 42)
        Me._dsetListbox.Name = "_dsetListbox"
        Me._dsetListbox.Size = New System.Drawing.Size(248, 95)
        Me._dsetListbox.TabIndex = 3
        '
        '_chkSelect
        '
        Me._chkSelect.AutoSize = True
        Me._chkSelect.Location = New System.Drawing.Point(180, 142)
        Me._chkSelect.Name = "_chkSelect"
        Me._chkSelect.Size = New System.Drawing.Size(70, 17)
        Me._chkSelect.TabIndex = 4
        Me._chkSelect.Text = "Select all"
        Me._chkSelect.UseVisualStyleBackColor = True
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
        '_txtWindowSize
        '
        Me._txtWindowSize.Location = New System.Drawing.Point(180, 167)
        Me._txtWindowSize.Name = "_txtWindowSize"
        Me._txtWindowSize.Size = New System.Drawing.Size(248, 20)
        Me._txtWindowSize.TabIndex = 6
        Me._txtWindowSize.Text = "1000"
        '
        '_chkUseThreshold
        '
        Me._chkUseThreshold.AutoSize = True
        Me._chkUseThreshold.Location = New System.Drawing.Point(12, 196)
        Me._chkUseThreshold.Name = "_chkUseThreshold"
        Me._chkUseThreshold.Size = New System.Drawing.Size(160, 17)
        Me._chkUseThreshold.TabIndex = 7
        Me._chkUseThreshold.Text = "Leave out windows below"
        Me._chkUseThreshold.UseVisualStyleBackColor = True
        '
        '_txtThresholdValue
        '
        Me._txtThresholdValue.Location = New System.Drawing.Point(190, 194)
        Me._txtThresholdValue.Name = "_txtThresholdValue"
        Me._txtThresholdValue.Size = New System.Drawing.Size(80, 20)
        Me._txtThresholdValue.TabIndex = 8
        Me._txtThresholdValue.Text = "1"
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
        '_chkReduceToUpperLimit
        '
        Me._chkReduceToUpperLimit.AutoSize = True
        Me._chkReduceToUpperLimit.Location = New System.Drawing.Point(12, 222)
        Me._chkReduceToUpperLimit.Name = "_chkReduceToUpperLimit"
        Me._chkReduceToUpperLimit.Size = New System.Drawing.Size(160, 17)
        Me._chkReduceToUpperLimit.TabIndex = 10
        Me._chkReduceToUpperLimit.Text = "Cap window values at"
        Me._chkReduceToUpperLimit.UseVisualStyleBackColor = True
        '
        '_txtUpperlimit
        '
        Me._txtUpperlimit.Location = New System.Drawing.Point(190, 220)
        Me._txtUpperlimit.Name = "_txtUpperlimit"
        Me._txtUpperlimit.Size = New System.Drawing.Size(80, 20)
        Me._txtUpperlimit.TabIndex = 11
        Me._txtUpperlimit.Text = "100"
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
        '_btnShowHint
        '
        Me._btnShowHint.Location = New System.Drawing.Point(60, 258)
        Me._btnShowHint.Name = "_btnShowHint"
        Me._btnShowHint.Size = New System.Drawing.Size(25, 22)
        Me._btnShowHint.TabIndex = 17
        Me._btnShowHint.Text = "?"
        Me._btnShowHint.UseVisualStyleBackColor = True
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
        Me.Controls.Add(Me._cmbDset)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._dsetListbox)
        Me.Controls.Add(Me._chkSelect)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me._txtWindowSize)
        Me.Controls.Add(Me._chkUseThreshold)
        Me.Controls.Add(Me._txtThresholdValue)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me._chkReduceToUpperLimit)
        Me.Controls.Add(Me._txtUpperlimit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me._btnShowHint)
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
    Friend WithEvents _txtWindowSize As System.Windows.Forms.TextBox
    Friend WithEvents _chkUseThreshold As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents _txtThresholdValue As System.Windows.Forms.TextBox
    Friend WithEvents Cancelclick As System.Windows.Forms.Button
    Friend WithEvents OKclick As System.Windows.Forms.Button
    Friend WithEvents _chkReduceToUpperLimit As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents _txtUpperlimit As System.Windows.Forms.TextBox
    Friend WithEvents _chkSelect As System.Windows.Forms.CheckBox
    Friend WithEvents _dsetListbox As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents _cmbDset As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents _btnShowHint As System.Windows.Forms.Button
End Class
