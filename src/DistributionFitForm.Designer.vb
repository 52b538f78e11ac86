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
        Me.cmbRegions = New System.Windows.Forms.ComboBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbParam = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbtNormal = New System.Windows.Forms.RadioButton()
        Me.rbtNegBinom = New System.Windows.Forms.RadioButton()
        Me.rbtPoisson = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnThreshold = New System.Windows.Forms.Button()
        Me.btnFit = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtnXBins = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtMaxX = New System.Windows.Forms.TextBox()
        Me.chkYlog = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPvalue = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblParameterWarning = New System.Windows.Forms.Label()
        Me.txtIgnoreValue = New System.Windows.Forms.TextBox()
        Me.rbtLogNormal = New System.Windows.Forms.RadioButton()
        Me.chkIgnore = New System.Windows.Forms.CheckBox()
        Me.btnStopFit = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbxExampleElement = New System.Windows.Forms.PictureBox()
        Me.btnShowHint = New System.Windows.Forms.Button()
        Me.Cancelclick = New System.Windows.Forms.Button()
        Me.OKclick = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxExampleElement, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'cmbRegions
        '
        Me.cmbRegions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRegions.Location = New System.Drawing.Point(162, 12)
        Me.cmbRegions.Name = "cmbRegions"
        Me.cmbRegions.Size = New System.Drawing.Size(240, 21)
        Me.cmbRegions.TabIndex = 1
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(12, 42)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(390, 13)
        Me.lblStatus.TabIndex = 2
        Me.lblStatus.Text = "Status"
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
        'cmbParam
        '
        Me.cmbParam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam.Location = New System.Drawing.Point(162, 66)
        Me.cmbParam.Name = "cmbParam"
        Me.cmbParam.Size = New System.Drawing.Size(240, 21)
        Me.cmbParam.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbtNormal)
        Me.GroupBox1.Controls.Add(Me.rbtNegBinom)
        Me.GroupBox1.Controls.Add(Me.rbtPoisson)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 93)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(390, 92)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.Text = "Options"
        '
        'rbtNormal
        '
        Me.rbtNormal.AutoSize = True
        Me.rbtNormal.Location = New System.Drawing.Point(10, 18)
        Me.rbtNormal.Name = "rbtNormal"
        Me.rbtNormal.Size = New System.Drawing.Size(370, 17)
        Me.rbtNormal.TabIndex = 6
        Me.rbtNormal.Text = "Normal"
        Me.rbtNormal.UseVisualStyleBackColor = True
        '
        'rbtNegBinom
        '
        Me.rbtNegBinom.AutoSize = True
        Me.rbtNegBinom.Location = New System.Drawing.Point(10, 41)
        Me.rbtNegBinom.Name = "rbtNegBinom"
        Me.rbtNegBinom.Size = New System.Drawing.Size(370, 17)
        Me.rbtNegBinom.TabIndex = 7
        Me.rbtNegBinom.Text = "Neg binom"
        Me.rbtNegBinom.UseVisualStyleBackColor = True
        '
        'rbtPoisson
        '
        Me.rbtPoisson.AutoSize = True
        Me.rbtPoisson.Location = New System.Drawing.Point(10, 64)
        Me.rbtPoisson.Name = "rbtPoisson"
        Me.rbtPoisson.Size = New System.Drawing.Size(370, 17)
        Me.rbtPoisson.TabIndex = 8
        Me.rbtPoisson.Text = "Poisson"
        Me.rbtPoisson.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(12, 192)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(390, 23)
        Me.Panel1.TabIndex = 9
        '
        'btnThreshold
        '
        Me.btnThreshold.Location = New System.Drawing.Point(12, 222)
        Me.btnThreshold.Name = "btnThreshold"
        Me.btnThreshold.Size = New System.Drawing.Size(180, 23)
        Me.btnThreshold.TabIndex = 10
        Me.btnThreshold.Text = "Threshold"
        Me.btnThreshold.UseVisualStyleBackColor = True
        '
        'btnFit
        '
        Me.btnFit.Location = New System.Drawing.Point(12, 249)
        Me.btnFit.Name = "btnFit"
        Me.btnFit.Size = New System.Drawing.Size(180, 23)
        Me.btnFit.TabIndex = 11
        Me.btnFit.Text = "Fit"
        Me.btnFit.UseVisualStyleBackColor = True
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
        'txtnXBins
        '
        Me.txtnXBins.Location = New System.Drawing.Point(162, 276)
        Me.txtnXBins.Name = "txtnXBins"
        Me.txtnXBins.Size = New System.Drawing.Size(240, 21)
        Me.txtnXBins.TabIndex = 13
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
        'txtMaxX
        '
        Me.txtMaxX.Location = New System.Drawing.Point(564, 12)
        Me.txtMaxX.Name = "txtMaxX"
        Me.txtMaxX.Size = New System.Drawing.Size(240, 21)
        Me.txtMaxX.TabIndex = 15
        '
        'chkYlog
        '
        Me.chkYlog.AutoSize = True
        Me.chkYlog.Location = New System.Drawing.Point(414, 42)
        Me.chkYlog.Name = "chkYlog"
        Me.chkYlog.Size = New System.Drawing.Size(390, 17)
        Me.chkYlog.TabIndex = 16
        Me.chkYlog.Text = "Log y axis"
        Me.chkYlog.UseVisualStyleBackColor = True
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
        'txtPvalue
        '
        Me.txtPvalue.Location = New System.Drawing.Point(564, 120)
        Me.txtPvalue.Name = "txtPvalue"
        Me.txtPvalue.Size = New System.Drawing.Size(240, 21)
        Me.txtPvalue.TabIndex = 20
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
        'lblParameterWarning
        '
        Me.lblParameterWarning.AutoSize = True
        Me.lblParameterWarning.Location = New System.Drawing.Point(414, 177)
        Me.lblParameterWarning.Name = "lblParameterWarning"
        Me.lblParameterWarning.Size = New System.Drawing.Size(145, 13)
        Me.lblParameterWarning.TabIndex = 22
        Me.lblParameterWarning.Text = "Parameter warning:"
        '
        'txtIgnoreValue
        '
        Me.txtIgnoreValue.Location = New System.Drawing.Point(564, 174)
        Me.txtIgnoreValue.Name = "txtIgnoreValue"
        Me.txtIgnoreValue.Size = New System.Drawing.Size(240, 21)
        Me.txtIgnoreValue.TabIndex = 23
        '
        'rbtLogNormal
        '
        Me.rbtLogNormal.AutoSize = True
        Me.rbtLogNormal.Location = New System.Drawing.Point(414, 204)
        Me.rbtLogNormal.Name = "rbtLogNormal"
        Me.rbtLogNormal.Size = New System.Drawing.Size(390, 17)
        Me.rbtLogNormal.TabIndex = 24
        Me.rbtLogNormal.Text = "Log normal"
        Me.rbtLogNormal.UseVisualStyleBackColor = True
        '
        'chkIgnore
        '
        Me.chkIgnore.AutoSize = True
        Me.chkIgnore.Location = New System.Drawing.Point(414, 231)
        Me.chkIgnore.Name = "chkIgnore"
        Me.chkIgnore.Size = New System.Drawing.Size(390, 17)
        Me.chkIgnore.TabIndex = 25
        Me.chkIgnore.Text = "Ignore"
        Me.chkIgnore.UseVisualStyleBackColor = True
        '
        'btnStopFit
        '
        Me.btnStopFit.Location = New System.Drawing.Point(414, 255)
        Me.btnStopFit.Name = "btnStopFit"
        Me.btnStopFit.Size = New System.Drawing.Size(180, 23)
        Me.btnStopFit.TabIndex = 26
        Me.btnStopFit.Text = "Stop fit"
        Me.btnStopFit.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 313)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 27
        '
        'pbxExampleElement
        '
        Me.pbxExampleElement.Location = New System.Drawing.Point(52, 313)
        Me.pbxExampleElement.Name = "pbxExampleElement"
        Me.pbxExampleElement.Size = New System.Drawing.Size(32, 32)
        Me.pbxExampleElement.TabIndex = 28
        '
        'btnShowHint
        '
        Me.btnShowHint.Location = New System.Drawing.Point(92, 318)
        Me.btnShowHint.Name = "btnShowHint"
        Me.btnShowHint.Size = New System.Drawing.Size(25, 22)
        Me.btnShowHint.TabIndex = 29
        Me.btnShowHint.Text = "?"
        Me.btnShowHint.UseVisualStyleBackColor = True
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
        Me.Controls.Add(Me.cmbRegions)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbParam)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnThreshold)
        Me.Controls.Add(Me.btnFit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtnXBins)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtMaxX)
        Me.Controls.Add(Me.chkYlog)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPvalue)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblParameterWarning)
        Me.Controls.Add(Me.txtIgnoreValue)
        Me.Controls.Add(Me.rbtLogNormal)
        Me.Controls.Add(Me.chkIgnore)
        Me.Controls.Add(Me.btnStopFit)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pbxExampleElement)
        Me.Controls.Add(Me.btnShowHint)
        Me.Controls.Add(Me.Cancelclick)
        Me.Controls.Add(Me.OKclick)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "DistributionFitForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gate positions"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxExampleElement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbRegions As System.Windows.Forms.ComboBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Cancelclick As System.Windows.Forms.Button
    Friend WithEvents OKclick As System.Windows.Forms.Button
    Friend WithEvents cmbParam As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbtPoisson As System.Windows.Forms.RadioButton
    Friend WithEvents rbtNegBinom As System.Windows.Forms.RadioButton
    Friend WithEvents rbtNormal As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnThreshold As System.Windows.Forms.Button
    Friend WithEvents btnFit As System.Windows.Forms.Button
    Friend WithEvents txtnXBins As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtMaxX As System.Windows.Forms.TextBox
    Friend WithEvents chkYlog As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPvalue As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblParameterWarning As System.Windows.Forms.Label
    Friend WithEvents rbtLogNormal As System.Windows.Forms.RadioButton
    Friend WithEvents chkIgnore As System.Windows.Forms.CheckBox
    Friend WithEvents txtIgnoreValue As System.Windows.Forms.TextBox
    Friend WithEvents pbxExampleElement As System.Windows.Forms.PictureBox
    Friend WithEvents btnStopFit As System.Windows.Forms.Button
    Friend WithEvents btnShowHint As System.Windows.Forms.Button
End Class
