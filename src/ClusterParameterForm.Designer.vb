<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClusterParameterForm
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

    Friend WithEvents ParamLogCheckBox As CheckBox
    Friend WithEvents ParamGravityLabelText As Label
    Friend WithEvents ParamGravityValueTextBox As TextBox
    Friend WithEvents ParamKValueTextBox As TextBox
    Friend WithEvents ParamKMeansChoice As RadioButton
    Friend WithEvents ParamSettingsGroupBox As GroupBox
    Friend WithEvents ParamHierarchicalChoice As RadioButton
    Friend WithEvents ParamKLabelText As Label
    Friend WithEvents ParamRsetSelector As ComboBox
    Friend WithEvents ParamCancelAction As Button
    Friend WithEvents ParamOkAction As Button
    Friend WithEvents ParamSelectOption As CheckBox
    Friend WithEvents ParamNormalizationSelector As ComboBox
    Friend WithEvents ParamValuesListBox As ListBox
    Friend WithEvents ParamMakePlotsOption As CheckBox
    Friend WithEvents ParamPreviewPicture As PictureBox
    Friend WithEvents ParamCaptionText As Label
    Friend WithEvents ParamHintAction As Button
End Class
