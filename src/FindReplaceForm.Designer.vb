<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class FindReplaceForm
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

    Friend WithEvents CopyOption As System.Windows.Forms.RadioButton
    Friend WithEvents ModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ReplaceOption As System.Windows.Forms.RadioButton
    Friend WithEvents HintButton As System.Windows.Forms.Button
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents InfoPicture As System.Windows.Forms.PictureBox
    Friend WithEvents SelectCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ParameterListBox As System.Windows.Forms.ListBox
    Friend WithEvents ParameterHeading As System.Windows.Forms.Label
    Friend WithEvents SourceHeading As System.Windows.Forms.Label
    Friend WithEvents SourceCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetHeading As System.Windows.Forms.Label
    Friend WithEvents TargetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents DismissButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents FindBox As System.Windows.Forms.TextBox
    Friend WithEvents FindHeading As System.Windows.Forms.Label
    Friend WithEvents ReplaceHeading As System.Windows.Forms.Label
    Friend WithEvents ReplaceBox As System.Windows.Forms.TextBox
End Class
