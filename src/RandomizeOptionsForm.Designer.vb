<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class RandomizeOptionsForm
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

    Friend WithEvents RsetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ScrambleOption As System.Windows.Forms.RadioButton
    Friend WithEvents RandomRankingOption As System.Windows.Forms.RadioButton
    Friend WithEvents RandomValuesOption As System.Windows.Forms.RadioButton
    Friend WithEvents MinMaxLabel As System.Windows.Forms.Label
    Friend WithEvents MaxValueBox As System.Windows.Forms.TextBox
    Friend WithEvents MinValueBox As System.Windows.Forms.TextBox
    Friend WithEvents ParameterCombo As System.Windows.Forms.ComboBox
    Friend WithEvents RoundingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents IconPicture As System.Windows.Forms.PictureBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
