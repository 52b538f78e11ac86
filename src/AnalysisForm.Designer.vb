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
