<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PeakAnalysisForm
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

    Private components As System.ComponentModel.IContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents AltTab As System.Windows.Forms.TabPage
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents AltMergeBox As System.Windows.Forms.TextBox
    Friend WithEvents AltStatusLabel As System.Windows.Forms.Label
    Friend WithEvents AltPeakfindButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents AltPanel2 As System.Windows.Forms.Panel
    Friend WithEvents AltPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents AltControlSizeBox As System.Windows.Forms.TextBox
    Friend WithEvents AltSameSizeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AltAnalyseControlButton As System.Windows.Forms.Button
    Friend WithEvents AltFdrBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents AltPanel1 As System.Windows.Forms.Panel
    Friend WithEvents AltPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents AltSampleSizeBox As System.Windows.Forms.TextBox
    Friend WithEvents AltAnalyseSampleButton As System.Windows.Forms.Button
    Friend WithEvents AltWindowSizeBox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents AltPValueBox As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents AltSampleCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents AltControlCombo As System.Windows.Forms.ComboBox
    Friend WithEvents AutoBinsizeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents AltPanel3 As System.Windows.Forms.Panel
    Friend WithEvents GtTab As System.Windows.Forms.TabPage
    Friend WithEvents GtPanel1 As System.Windows.Forms.Panel
    Friend WithEvents GtPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NegPValueBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HideOverlayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents YlogCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents OmitBox As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SampleDatasetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MaxXBox As System.Windows.Forms.TextBox
    Friend WithEvents Threshold2Button As System.Windows.Forms.Button
    Friend WithEvents ResolutionBox As System.Windows.Forms.TextBox
    Friend WithEvents ReportButton As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ControlDatasetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents RefineEdgesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents WindowSizeBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MergeBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NormalRadio As System.Windows.Forms.RadioButton
    Friend WithEvents NegBinomRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PoissonRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PeakSetNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PosPValueBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Btn2DthrButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents Threshold1Button As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PeaksButton As System.Windows.Forms.Button
    Friend WithEvents ExploreButton As System.Windows.Forms.Button
    Friend WithEvents RelateToBox As System.Windows.Forms.TextBox
    Friend WithEvents FitButton As System.Windows.Forms.Button
    Friend WithEvents ResultsLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents AltPeaksetNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents AltLog2fdBox As System.Windows.Forms.TextBox
    Friend WithEvents AltMonitorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AltExtraStatusLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TutorialPointerPanel As System.Windows.Forms.Panel
    Friend WithEvents AltPictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
