<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GenesetSelectForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents TwoWayRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ThreeWayRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MethodGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents NameRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AccessionRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents GenesetGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Geneset1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Geneset2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Geneset3ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GenesetLabel As System.Windows.Forms.Label
    Friend WithEvents GenomeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GenomeLabel As System.Windows.Forms.Label
    Friend WithEvents ExpectedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
