<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnalysisSettingsForm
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

    Friend WithEvents MaxSizeUnitLabel As Label
    Friend WithEvents MaxSizeCaptionLabel As Label
    Friend WithEvents MaxSizeLabel As Label
    Friend WithEvents MaximumSizeTextBox As TextBox
    Friend WithEvents MinSizeLabel As Label
    Friend WithEvents MinimumSizeTextBox As TextBox
    Friend WithEvents EndTypeLabel As Label
    Friend WithEvents StartTypeLabel As Label
    Friend WithEvents CaptionLabel2 As Label
    Friend WithEvents EndPositionCombo As ComboBox
    Friend WithEvents CaptionLabel1 As Label
    Friend WithEvents EndOffsetTextBox As TextBox
    Friend WithEvents EndModeLabel As Label
    Friend WithEvents EndModeCombo As ComboBox
    Friend WithEvents StartPositionCombo As ComboBox
    Friend WithEvents StartOffsetTextBox As TextBox
    Friend WithEvents CaptionLabel5 As Label
    Friend WithEvents RsetCombo As ComboBox
    Friend WithEvents CancelButton As Button
    Friend WithEvents OkButton As Button
    Friend WithEvents CaptionLabel3 As Label
    Friend WithEvents StartModeCombo As ComboBox
    Friend WithEvents NormalizationCombo As ComboBox
    Friend WithEvents CaptionLabel8 As Label
    Friend WithEvents NbinsTextBox As TextBox
    Friend WithEvents SettingsGroupBox As GroupBox
    Friend WithEvents KMeansRadio As RadioButton
    Friend WithEvents HierarchicalRadio As RadioButton
    Friend WithEvents KTextBox As TextBox
    Friend WithEvents LogCheckBox As CheckBox
    Friend WithEvents CaptionLabel13 As Label
    Friend WithEvents GravityTextBox As TextBox
    Friend WithEvents SelectCheckBox As CheckBox
    Friend WithEvents DatasetListBox As ListBox
    Friend WithEvents PictureBox As PictureBox
    Friend WithEvents CaptionLabel6 As Label
    Friend WithEvents HintButton As Button
End Class
