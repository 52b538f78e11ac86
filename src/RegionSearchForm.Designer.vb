<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class RegionSearchForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents PositionLabel As System.Windows.Forms.Label
    Friend WithEvents TargetPosCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SizeLabel As System.Windows.Forms.Label
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents TargetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents DistanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents WindowSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProgressLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents RegionListBox As System.Windows.Forms.ListBox
    Friend WithEvents PreviewPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
