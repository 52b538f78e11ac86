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
