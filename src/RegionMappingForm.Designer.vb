<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegionMappingForm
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

    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents TargetComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents SourceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TargetPosComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TargetPosLabel As System.Windows.Forms.Label
    Friend WithEvents SourcePosComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SourcePosLabel As System.Windows.Forms.Label
    Friend WithEvents ParameterLabel As System.Windows.Forms.Label
    Friend WithEvents ParameterListBox As System.Windows.Forms.ListBox
    Friend WithEvents SelectCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
    Friend WithEvents OneRegionsetRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RegionGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TwoRegionsetsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents MeasureModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MeasureModeLabel As System.Windows.Forms.Label
End Class
