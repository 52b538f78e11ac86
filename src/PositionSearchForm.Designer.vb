<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PositionSearchForm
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

    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents LogCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PositionsCountCaption As System.Windows.Forms.Label
    Friend WithEvents PositionsCountBox As System.Windows.Forms.TextBox
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ComposedRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SimpleRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SearchWindowMaxBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel31 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel32 As System.Windows.Forms.Label
    Friend WithEvents GapMinBox As System.Windows.Forms.TextBox
    Friend WithEvents GapMaxBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel33 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel34 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel35 As System.Windows.Forms.Label
    Friend WithEvents SectionPanel3 As System.Windows.Forms.Panel
    Friend WithEvents CaptionLabel19 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel20 As System.Windows.Forms.Label
    Friend WithEvents PartBMinBox As System.Windows.Forms.TextBox
    Friend WithEvents PartBMaxBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel21 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel22 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel23 As System.Windows.Forms.Label
    Friend WithEvents SearchWindowMinBox As System.Windows.Forms.TextBox
    Friend WithEvents SectionPanel2 As System.Windows.Forms.Panel
    Friend WithEvents CaptionLabel17 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel18 As System.Windows.Forms.Label
    Friend WithEvents PartAMinBox As System.Windows.Forms.TextBox
    Friend WithEvents PartAMaxBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel11 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel12 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel8 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel6 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel5 As System.Windows.Forms.Label
    Friend WithEvents MinimumDistanceBox As System.Windows.Forms.TextBox
    Friend WithEvents SectionPanel4 As System.Windows.Forms.Panel
    Friend WithEvents SectionPanel5 As System.Windows.Forms.Panel
    Friend WithEvents CaptionLabel7 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel14 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel24 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel15 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel16 As System.Windows.Forms.Label
    Friend WithEvents PartBLabel As System.Windows.Forms.Label
    Friend WithEvents PartALabel As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel10 As System.Windows.Forms.Label
    Friend WithEvents SectionPanel9 As System.Windows.Forms.Panel
    Friend WithEvents CaptionLabel9 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel3 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel2 As System.Windows.Forms.Label
    Friend WithEvents SectionPanel8 As System.Windows.Forms.Panel
    Friend WithEvents SectionPanel7 As System.Windows.Forms.Panel
    Friend WithEvents SectionPanel6 As System.Windows.Forms.Panel
    Friend WithEvents SectionPanel10 As System.Windows.Forms.Panel
    Friend WithEvents BothDirectionsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CaptionLabel25 As System.Windows.Forms.Label
    Friend WithEvents UpperLimitBox As System.Windows.Forms.TextBox
    Friend WithEvents UpperLimitCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HintToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PreviewPicture As System.Windows.Forms.PictureBox
    Friend WithEvents CaptionLabel13 As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
