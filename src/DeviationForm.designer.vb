<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeviationForm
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

    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents SourceCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents TargetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SourceParam1Combo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetParam1Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Deviation1Box As System.Windows.Forms.TextBox
    Friend WithEvents Deviation1Label As System.Windows.Forms.Label
    Friend WithEvents Text1Label As System.Windows.Forms.Label
    Friend WithEvents Deviation1Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Deviation2Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Text2Label As System.Windows.Forms.Label
    Friend WithEvents Deviation2Label As System.Windows.Forms.Label
    Friend WithEvents Deviation2Box As System.Windows.Forms.TextBox
    Friend WithEvents SourceParam2Combo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetParam2Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Deviation3Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Text3Label As System.Windows.Forms.Label
    Friend WithEvents Deviation3Label As System.Windows.Forms.Label
    Friend WithEvents Deviation3Box As System.Windows.Forms.TextBox
    Friend WithEvents SourceParam3Combo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetParam3Combo As System.Windows.Forms.ComboBox
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents ToThis1Label As System.Windows.Forms.Label
    Friend WithEvents ToThis2Label As System.Windows.Forms.Label
    Friend WithEvents ToThis3Label As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents IncludeParam3Check As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeParam2Check As System.Windows.Forms.CheckBox
    Friend WithEvents Picture As System.Windows.Forms.PictureBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
