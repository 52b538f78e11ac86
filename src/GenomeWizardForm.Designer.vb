<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GenomeWizardForm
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

    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents DatasetTabPage As System.Windows.Forms.TabPage
    Friend WithEvents RegionTabPage As System.Windows.Forms.TabPage
    Friend WithEvents FeatureTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ResultTabPage As System.Windows.Forms.TabPage
    Friend WithEvents DatasetListPanel As System.Windows.Forms.Panel
    Friend WithEvents DatasetLabel As System.Windows.Forms.Label
    Friend WithEvents DatasetPanel As System.Windows.Forms.Panel
    Friend WithEvents LoadDatasetButton As System.Windows.Forms.Button
    Friend WithEvents DatasetTitleLabel As System.Windows.Forms.Label
    Friend WithEvents DatasetListBox As System.Windows.Forms.ListBox
    Friend WithEvents SelectAllCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NextButton1 As System.Windows.Forms.Button
    Friend WithEvents NextButton2 As System.Windows.Forms.Button
    Friend WithEvents NextButton3 As System.Windows.Forms.Button
    Friend WithEvents NextButton4 As System.Windows.Forms.Button
    Friend WithEvents DatasetWarningLabel As System.Windows.Forms.Label
    Friend WithEvents RegionLabel As System.Windows.Forms.Label
    Friend WithEvents RegionPanel As System.Windows.Forms.Panel
    Friend WithEvents RegionSetLabel As System.Windows.Forms.Label
    Friend WithEvents LoadRegionsButton As System.Windows.Forms.Button
    Friend WithEvents DownloadGenesetComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PeakFindButton As System.Windows.Forms.Button
    Friend WithEvents PeakPanel As System.Windows.Forms.Panel
    Friend WithEvents SelectAllRegionSetsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RegionSetListBox As System.Windows.Forms.ListBox
    Friend WithEvents RegionSetCountLabel As System.Windows.Forms.Label
    Friend WithEvents FeatureLabel As System.Windows.Forms.Label
    Friend WithEvents ChromosomeLabel As System.Windows.Forms.Label
    Friend WithEvents BinLabel As System.Windows.Forms.Label
    Friend WithEvents DownloadReferenceGenomeButton As System.Windows.Forms.Button
    Friend WithEvents GenomeLabel As System.Windows.Forms.Label
    Friend WithEvents PositionLabel As System.Windows.Forms.Label
    Friend WithEvents FeatureComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FeaturePanel As System.Windows.Forms.Panel
    Friend WithEvents ResultPanel As System.Windows.Forms.Panel
    Friend WithEvents OptionPanel As System.Windows.Forms.Panel
    Friend WithEvents RegionSetWarningLabel As System.Windows.Forms.Label
    Friend WithEvents DisplayPanel As System.Windows.Forms.Panel
    Friend WithEvents FillTrackPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents HistogramPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AverageTrackPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents HeatmapPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents GraphPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ScatterPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ScatterCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HistogramCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GraphCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HeatmapCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AverageTrackCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FillTrackCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SelectedLabel As System.Windows.Forms.Label
    Friend WithEvents SelectionPanel As System.Windows.Forms.Panel
    Friend WithEvents SelectionTitleLabel As System.Windows.Forms.Label
    Friend WithEvents ApplyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ApplyLabel As System.Windows.Forms.Label
    Friend WithEvents PositionTitleLabel As System.Windows.Forms.Label
    Friend WithEvents PositionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ChromosomeTitleLabel As System.Windows.Forms.Label
    Friend WithEvents WizardTimer As System.Windows.Forms.Timer
End Class
