<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CalculatorForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    Friend WithEvents ResetCombo As System.Windows.Forms.ComboBox
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AInput As System.Windows.Forms.TextBox
    Friend WithEvents BInput As System.Windows.Forms.TextBox
    Friend WithEvents CInput As System.Windows.Forms.TextBox
    Friend WithEvents XSelector As System.Windows.Forms.ComboBox
    Friend WithEvents YSelector As System.Windows.Forms.ComboBox
    Friend WithEvents AddRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SubtractRadio As System.Windows.Forms.RadioButton
    Friend WithEvents MultiplyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DivideRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LogCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents FormulaLabel As Label
    Friend WithEvents ParameterPanel As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents LogBaseInput As TextBox
    Friend WithEvents ResultPicture As PictureBox
    Friend WithEvents Label9 As Label
    Friend WithEvents SecondParameterCheck As CheckBox
    Friend WithEvents HintButton As Button
    Friend WithEvents AddSizesRadio As RadioButton
    Friend WithEvents SecondRadio As RadioButton
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents CalculatedPanel As Panel
End Class
