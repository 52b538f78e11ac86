<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportOptionsDialog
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

    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents ChangeDirButton As System.Windows.Forms.Button
    Friend WithEvents FileTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents ResolutionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents SkipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SixthLabel As System.Windows.Forms.Label
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SeventhLabel As System.Windows.Forms.Label
    Friend WithEvents NormalizationCombo As System.Windows.Forms.ComboBox
    Friend WithEvents DescriptionsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SelectAllCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DatasetListBox As System.Windows.Forms.ListBox
    Friend WithEvents PreviewBox As System.Windows.Forms.PictureBox
    Friend WithEvents EighthLabel As System.Windows.Forms.Label
    Friend WithEvents CompressCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
