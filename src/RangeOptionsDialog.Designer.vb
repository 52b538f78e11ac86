<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RangeOptionsDialog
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

    Friend WithEvents StartModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StartModeLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents GsetLabel As System.Windows.Forms.Label
    Friend WithEvents GsetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StartOffsetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StartPosCombo As System.Windows.Forms.ComboBox
    Friend WithEvents EndOffsetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OffsetLabel As System.Windows.Forms.Label
    Friend WithEvents EndModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StartLabel As System.Windows.Forms.Label
    Friend WithEvents EndPosCombo As System.Windows.Forms.ComboBox
    Friend WithEvents EndLabel As System.Windows.Forms.Label
    Friend WithEvents ModeLabel As System.Windows.Forms.Label
    Friend WithEvents PositionLabel As System.Windows.Forms.Label
    Friend WithEvents FeatureCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents RangeLabel As System.Windows.Forms.Label
    Friend WithEvents MinSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MinSizeLabel As System.Windows.Forms.Label
    Friend WithEvents MaxSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaxSizeLabel As System.Windows.Forms.Label
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents PreviewBox As System.Windows.Forms.PictureBox
    Friend WithEvents CanonicalLabel As System.Windows.Forms.Label
    Friend WithEvents UseCanonicalCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CanonicalNoteLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
