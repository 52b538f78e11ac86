<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DistributionFitForm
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
        Me.Label5 = New System.Windows.Forms.Label()
        Me._cmbRegions2 = New System.Windows.Forms.ComboBox()
        Me._lblStatus2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._cmbParam2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me._rbtNormal2 = New System.Windows.Forms.RadioButton()
        Me._rbtNegBinom2 = New System.Windows.Forms.RadioButton()
        Me._rbtPoisson2 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me._btnThreshold2 = New System.Windows.Forms.Button()
        Me._btnFit2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._txtnXBins2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me._txtMaxX2 = New System.Windows.Forms.TextBox()
        Me._chkYlog2 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me._txtPvalue2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me._lblParameterWarning2 = New System.Windows.Forms.Label()
        Me._txtIgnoreValue2 = New System.Windows.Forms.TextBox()
        Me._rbtLogNormal2 = New System.Windows.Forms.RadioButton()
        Me._chkIgnore2 = New System.Windows.Forms.CheckBox()
        Me._btnStopFit2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me._pbxExampleElement2 = New System.Windows.Forms.PictureBox()
        Me._btnShowHint2 = New System.Windows.Forms.Button()
        Me.Cancelclick = New System.Windows.Forms.Button()
        Me.OKclick = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._pbxExampleElement2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Regions:"
        '
        '_cmbRegions2
        '
        Me._cmbRegions2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbRegions2.Location = New System.Drawing.Point(162, 12)
        Me._cmbRegions2.Name = "_cmbRegions2"
        Me._cmbRegions2.Size = New System.Drawing.Size(240, 21)
        Me._cmbRegions2.TabIndex = 1
        '
        '_lblStatus2
        '
        Me._lblStatus2.AutoSize = True
        Me._lblStatus2.Location = New System.Drawing.Point(12, 42)
        Me._lblStatus2.Name = "_lblStatus2"
        Me._lblStatus2.Size = New System.Drawing.Size(390, 13)
        Me._lblStatus2.TabIndex = 2
        Me._lblStatus2.Text = "Status"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Param:"
        '
        '_cmbParam2
        '
        Me._cmbParam2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbParam2.Location = New System.Drawing.Point(162, 66)
        Me._cmbParam2.Name = "_cmbParam2"
        Me._cmbParam2.Size = New System.Drawing.Size(240, 21)
        Me._cmbParam2.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me._rbtNormal2)
        Me.GroupBox1.Controls.Add(Me._rbtNegBinom2)
        Me.GroupBox1.Controls.Add(Me._rbtPoisson2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 93)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(390, 92)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.Text = "Options"
        '
        '_rbtNormal2
        '
        Me._rbtNormal2.AutoSize = True
        Me._rbtNormal2.Location = New System.Drawing.Point(10, 18)
        Me._rbtNormal2.Name = "_rbtNormal2"
        Me._rbtNormal2.Size = New System.Drawing.Size(370, 17)
        Me._rbtNormal2.TabIndex = 6
        Me._rbtNormal2.Text = "Normal"
        Me._rbtNormal2.UseVisualStyleBackColor = True
        '
        '_rbtNegBinom2
        '
        Me._rbtNegBinom2.AutoSize = True
        Me._rbtNegBinom2.Location = New System.Drawing.Point(10, 41)
        Me._rbtNegBinom2.Name = "_rbtNegBinom2"
        Me._rbtNegBinom2.Size = New System.Drawing.Size(370, 17)
        Me._rbtNegBinom2.TabIndex = 7
        Me._rbtNegBinom2.Text = "Neg binom"
        Me._rbtNegBinom2.UseVisualStyleBackColor = True
        '
        '_rbtPoisson2
        '
        Me._rbtPoisson2.AutoSize = True
        Me._rbtPoisson2.Location = New System.Drawing.Point(10, 64)
        Me._rbtPoisson2.Name = "_rbtPoisson2"
        Me._rbtPoisson2.Size = New System.Drawing.Size(370, 17)
        Me._rbtPoisson2.TabIndex = 8
        Me._rbtPoisson2.Text = "Poisson"
        Me._rbtPoisson2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(12, 192)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(390, 23)
        Me.Panel1.TabIndex = 9
        '
        '_btnThreshold2
        '
        Me._btnThreshold2.Location = New System.Drawing.Point(12, 222)
        Me._btnThreshold2.Name = "_btnThreshold2"
        Me._btnThreshold2.Size = New System.Drawing.Size(180, 23)
        Me._btnThreshold2.TabIndex = 10
        Me._btnThreshold2.Text = "Threshold"
        Me._btnThreshold2.UseVisualStyleBackColor = True
        '
        '_btnFit2
        '
        Me._btnFit2.Location = New System.Drawing.Point(12, 249)
        Me._btnFit2.Name = "_btnFit2"
        Me._btnFit2.Size = New System.Drawing.Size(180, 23)
        Me._btnFit2.TabIndex = 11
        Me._btnFit2.Text = "Fit"
        Me._btnFit2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 279)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "X bins:"
        '
        '_txtnXBins2
        '
        Me._txtnXBins2.Location = New System.Drawing.Point(162, 276)
        Me._txtnXBins2.Name = "_txtnXBins2"
        Me._txtnXBins2.Size = New System.Drawing.Size(240, 21)
        Me._txtnXBins2.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(414, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Max x:"
        '
        '_txtMaxX2
        '
        Me._txtMaxX2.Location = New System.Drawing.Point(564, 12)
        Me._txtMaxX2.Name = "_txtMaxX2"
        Me._txtMaxX2.Size = New System.Drawing.Size(240, 21)
        Me._txtMaxX2.TabIndex = 15
        '
        '_chkYlog2
        '
        Me._chkYlog2.AutoSize = True
        Me._chkYlog2.Location = New System.Drawing.Point(414, 42)
        Me._chkYlog2.Name = "_chkYlog2"
        Me._chkYlog2.Size = New System.Drawing.Size(390, 17)
        Me._chkYlog2.TabIndex = 16
        Me._chkYlog2.Text = "Log y axis"
        Me._chkYlog2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(414, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(390, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = ""
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(414, 93)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(390, 20)
        Me.ProgressBar1.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(414, 123)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Pvalue:"
        '
        '_txtPvalue2
        '
        Me._txtPvalue2.Location = New System.Drawing.Point(564, 120)
        Me._txtPvalue2.Name = "_txtPvalue2"
        Me._txtPvalue2.Size = New System.Drawing.Size(240, 21)
        Me._txtPvalue2.TabIndex = 20
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(414, 150)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(390, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = ""
        '
        '_lblParameterWarning2
        '
        Me._lblParameterWarning2.AutoSize = True
        Me._lblParameterWarning2.Location = New System.Drawing.Point(414, 177)
        Me._lblParameterWarning2.Name = "_lblParameterWarning2"
        Me._lblParameterWarning2.Size = New System.Drawing.Size(145, 13)
        Me._lblParameterWarning2.TabIndex = 22
        Me._lblParameterWarning2.Text = "Parameter warning:"
        '
        '_txtIgnoreValue2
        '
        Me._txtIgnoreValue2.Location = New System.Drawing.Point(564, 174)
        Me._txtIgnoreValue2.Name = "_txtIgnoreValue2"
        Me._txtIgnoreValue2.Size = New System.Drawing.Size(240, 21)
        Me._txtIgnoreValue2.TabIndex = 23
        '
        '_rbtLogNormal2
        '
        Me._rbtLogNormal2.AutoSize = True
        Me._rbtLogNormal2.Location = New System.Drawing.Point(414, 204)
        Me._rbtLogNormal2.Name = "_rbtLogNormal2"
        Me._rbtLogNormal2.Size = New System.Drawing.Size(390, 17)
        Me._rbtLogNormal2.TabIndex = 24
        Me._rbtLogNormal2.Text = "Log normal"
        Me._rbtLogNormal2.UseVisualStyleBackColor = True
        '
        '_chkIgnore2
        '
        Me._chkIgnore2.AutoSize = True
        Me._chkIgnore2.Location = New System.Drawing.Point(414, 231)
        Me._chkIgnore2.Name = "_chkIgnore2"
        Me._chkIgnore2.Size = New System.Drawing.Size(390, 17)
        Me._chkIgnore2.TabIndex = 25
        Me._chkIgnore2.Text = "Ignore"
        Me._chkIgnore2.UseVisualStyleBackColor = True
        '
        '_btnStopFit2
        '
        Me._btnStopFit2.Location = New System.Drawing.Point(414, 255)
        Me._btnStopFit2.Name = "_btnStopFit2"
        Me._btnStopFit2.Size = New System.Drawing.Size(180, 23)
        Me._btnStopFit2.TabIndex = 26
        Me._btnStopFit2.Text = "Stop fit"
        Me._btnStopFit2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 313)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 27
        '
        '_pbxExampleElement2
        '
        Me._pbxExampleElement2.Location = New System.Drawing.Point(52, 313)
        Me._pbxExampleElement2.Name = "_pbxExampleElement2"
        Me._pbxExampleElement2.Size = New System.Drawing.Size(32, 32)
        Me._pbxExampleElement2.TabIndex = 28
        '
        '_btnShowHint2
        '
        Me._btnShowHint2.Location = New System.Drawing.Point(92, 318)
        Me._btnShowHint2.Name = "_btnShowHint2"
        Me._btnShowHint2.Size = New System.Drawing.Size(25, 22)
        Me._btnShowHint2.TabIndex = 29
        Me._btnShowHint2.Text = "?"
        Me._btnShowHint2.UseVisualStyleBackColor = True
        '
        'Cancelclick
        '
        Me.Cancelclick.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancelclick.Location = New System.Drawing.Point(614, 313)
        Me.Cancelclick.Name = "Cancelclick"
        Me.Cancelclick.Size = New System.Drawing.Size(90, 30)
        Me.Cancelclick.TabIndex = 30
        Me.Cancelclick.Text = "Cancel"
        Me.Cancelclick.UseVisualStyleBackColor = True
        '
        'OKclick
        '
        Me.OKclick.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKclick.Location = New System.Drawing.Point(714, 313)
        Me.OKclick.Name = "OKclick"
        Me.OKclick.Size = New System.Drawing.Size(90, 30)
        Me.OKclick.TabIndex = 31
        Me.OKclick.Text = "OK"
        Me.OKclick.UseVisualStyleBackColor = True
        '
        'DistributionFitForm
        '
        Me.ClientSize = New System.Drawing.Size(816, 358)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._cmbRegions2)
        Me.Controls.Add(Me._lblStatus2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me._cmbParam2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._btnThreshold2)
        Me.Controls.Add(Me._btnFit2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._txtnXBins2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me._txtMaxX2)
        Me.Controls.Add(Me._chkYlog2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me._txtPvalue2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me._lblParameterWarning2)
        Me.Controls.Add(Me._txtIgnoreValue2)
        Me.Controls.Add(Me._rbtLogNormal2)
        Me.Controls.Add(Me._chkIgnore2)
        Me.Controls.Add(Me._btnStopFit2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me._pbxExampleElement2)
        Me.Controls.Add(Me._btnShowHint2)
        Me.Controls.Add(Me.Cancelclick)
        Me.Controls.Add(Me.OKclick)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "DistributionFitForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gate positions"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._pbxExampleElement2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents _cmbRegions2 As System.Windows.Forms.ComboBox
    Friend WithEvents _lblStatus2 As System.Windows.Forms.Label
    Friend WithEvents Cancelclick As System.Windows.Forms.Button
    Friend WithEvents OKclick As System.Windows.Forms.Button
    Friend WithEvents _cmbParam2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents _rbtPoisson2 As System.Windows.Forms.RadioButton
    Friend WithEvents _rbtNegBinom2 As System.Windows.Forms.RadioButton
    Friend WithEvents _rbtNormal2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _btnThreshold2 As System.Windows.Forms.Button
    Friend WithEvents _btnFit2 As System.Windows.Forms.Button
    Friend WithEvents _txtnXBins2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents _txtMaxX2 As System.Windows.Forms.TextBox
    Friend WithEvents _chkYlog2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents _txtPvalue2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents _lblParameterWarning2 As System.Windows.Forms.Label
    Friend WithEvents _rbtLogNormal2 As System.Windows.Forms.RadioButton
    Friend WithEvents _chkIgnore2 As System.Windows.Forms.CheckBox
    Friend WithEvents _txtIgnoreValue2 As System.Windows.Forms.TextBox
    Friend WithEvents _pbxExampleElement2 As System.Windows.Forms.PictureBox
    Friend WithEvents _btnStopFit2 As System.Windows.Forms.Button
    Friend WithEvents _btnShowHint2 As System.Windows.Forms.Button
End Class
