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
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.WizardTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.DatasetTabPage = New System.Windows.Forms.TabPage()
        Me.RegionTabPage = New System.Windows.Forms.TabPage()
        Me.FeatureTabPage = New System.Windows.Forms.TabPage()
        Me.ResultTabPage = New System.Windows.Forms.TabPage()
        Me.DatasetListPanel = New System.Windows.Forms.Panel()
        Me.DatasetLabel = New System.Windows.Forms.Label()
        Me.DatasetPanel = New System.Windows.Forms.Panel()
        Me.LoadDatasetButton = New System.Windows.Forms.Button()
        Me.DatasetTitleLabel = New System.Windows.Forms.Label()
        Me.DatasetListBox = New System.Windows.Forms.ListBox()
        Me.SelectAllCheckBox = New System.Windows.Forms.CheckBox()
        Me.NextButton1 = New System.Windows.Forms.Button()
        Me.NextButton2 = New System.Windows.Forms.Button()
        Me.NextButton3 = New System.Windows.Forms.Button()
        Me.NextButton4 = New System.Windows.Forms.Button()
        Me.DatasetWarningLabel = New System.Windows.Forms.Label()
        Me.RegionLabel = New System.Windows.Forms.Label()
        Me.RegionPanel = New System.Windows.Forms.Panel()
        Me.RegionSetLabel = New System.Windows.Forms.Label()
        Me.DownloadGenesetComboBox = New System.Windows.Forms.ComboBox()
        Me.LoadRegionsButton = New System.Windows.Forms.Button()
        Me.PeakFindButton = New System.Windows.Forms.Button()
        Me.PeakPanel = New System.Windows.Forms.Panel()
        Me.SelectAllRegionSetsCheckBox = New System.Windows.Forms.CheckBox()
        Me.RegionSetCountLabel = New System.Windows.Forms.Label()
        Me.RegionSetListBox = New System.Windows.Forms.ListBox()
        Me.FeatureLabel = New System.Windows.Forms.Label()
        Me.ChromosomeLabel = New System.Windows.Forms.Label()
        Me.BinLabel = New System.Windows.Forms.Label()
        Me.DownloadReferenceGenomeButton = New System.Windows.Forms.Button()
        Me.GenomeLabel = New System.Windows.Forms.Label()
        Me.PositionLabel = New System.Windows.Forms.Label()
        Me.FeatureComboBox = New System.Windows.Forms.ComboBox()
        Me.FeaturePanel = New System.Windows.Forms.Panel()
        Me.ResultPanel = New System.Windows.Forms.Panel()
        Me.OptionPanel = New System.Windows.Forms.Panel()
        Me.RegionSetWarningLabel = New System.Windows.Forms.Label()
        Me.DisplayPanel = New System.Windows.Forms.Panel()
        Me.FillTrackPictureBox = New System.Windows.Forms.PictureBox()
        Me.HistogramPictureBox = New System.Windows.Forms.PictureBox()
        Me.AverageTrackPictureBox = New System.Windows.Forms.PictureBox()
        Me.HeatmapPictureBox = New System.Windows.Forms.PictureBox()
        Me.GraphPictureBox = New System.Windows.Forms.PictureBox()
        Me.ScatterPictureBox = New System.Windows.Forms.PictureBox()
        Me.ScatterCheckBox = New System.Windows.Forms.CheckBox()
        Me.HistogramCheckBox = New System.Windows.Forms.CheckBox()
        Me.GraphCheckBox = New System.Windows.Forms.CheckBox()
        Me.HeatmapCheckBox = New System.Windows.Forms.CheckBox()
        Me.AverageTrackCheckBox = New System.Windows.Forms.CheckBox()
        Me.FillTrackCheckBox = New System.Windows.Forms.CheckBox()
        Me.SelectedLabel = New System.Windows.Forms.Label()
        Me.SelectionPanel = New System.Windows.Forms.Panel()
        Me.SelectionTitleLabel = New System.Windows.Forms.Label()
        Me.ApplyCheckBox = New System.Windows.Forms.CheckBox()
        Me.ApplyLabel = New System.Windows.Forms.Label()
        Me.PositionTitleLabel = New System.Windows.Forms.Label()
        Me.PositionComboBox = New System.Windows.Forms.ComboBox()
        Me.ChromosomeTitleLabel = New System.Windows.Forms.Label()
        Me.MainTabControl.SuspendLayout()
        Me.DatasetTabPage.SuspendLayout()
        Me.RegionTabPage.SuspendLayout()
        Me.FeatureTabPage.SuspendLayout()
        Me.ResultTabPage.SuspendLayout()
        Me.DatasetListPanel.SuspendLayout()
        Me.DatasetPanel.SuspendLayout()
        Me.RegionPanel.SuspendLayout()
        Me.PeakPanel.SuspendLayout()
        Me.FeaturePanel.SuspendLayout()
        Me.ResultPanel.SuspendLayout()
        Me.OptionPanel.SuspendLayout()
        Me.DisplayPanel.SuspendLayout()
        Me.SelectionPanel.SuspendLayout()
        CType(Me.FillTrackPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistogramPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AverageTrackPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeatmapPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GraphPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScatterPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WizardTimer
        '
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.DatasetTabPage)
        Me.MainTabControl.Controls.Add(Me.RegionTabPage)
        Me.MainTabControl.Controls.Add(Me.FeatureTabPage)
        Me.MainTabControl.Controls.Add(Me.ResultTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 12)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.Size = New System.Drawing.Size(390, 332)
        Me.MainTabControl.TabIndex = 0
        '
        'DatasetTabPage
        '
        Me.DatasetTabPage.Controls.Add(Me.DatasetLabel)
        Me.DatasetTabPage.Controls.Add(Me.DatasetPanel)
        Me.DatasetTabPage.Controls.Add(Me.DatasetListPanel)
        Me.DatasetTabPage.Controls.Add(Me.DatasetWarningLabel)
        Me.DatasetTabPage.Controls.Add(Me.NextButton1)
        Me.DatasetTabPage.Location = New System.Drawing.Point(4, 22)
        Me.DatasetTabPage.Name = "DatasetTabPage"
        Me.DatasetTabPage.Size = New System.Drawing.Size(382, 306)
        Me.DatasetTabPage.TabIndex = 1
        Me.DatasetTabPage.Text = "Dataset"
        '
        'RegionTabPage
        '
        Me.RegionTabPage.Controls.Add(Me.RegionLabel)
        Me.RegionTabPage.Controls.Add(Me.RegionPanel)
        Me.RegionTabPage.Controls.Add(Me.PeakPanel)
        Me.RegionTabPage.Controls.Add(Me.RegionSetWarningLabel)
        Me.RegionTabPage.Controls.Add(Me.NextButton2)
        Me.RegionTabPage.Location = New System.Drawing.Point(4, 22)
        Me.RegionTabPage.Name = "RegionTabPage"
        Me.RegionTabPage.Size = New System.Drawing.Size(382, 306)
        Me.RegionTabPage.TabIndex = 2
        Me.RegionTabPage.Text = "Region"
        '
        'FeatureTabPage
        '
        Me.FeatureTabPage.Controls.Add(Me.FeatureLabel)
        Me.FeatureTabPage.Controls.Add(Me.FeatureComboBox)
        Me.FeatureTabPage.Controls.Add(Me.FeaturePanel)
        Me.FeatureTabPage.Controls.Add(Me.NextButton3)
        Me.FeatureTabPage.Location = New System.Drawing.Point(4, 22)
        Me.FeatureTabPage.Name = "FeatureTabPage"
        Me.FeatureTabPage.Size = New System.Drawing.Size(382, 306)
        Me.FeatureTabPage.TabIndex = 3
        Me.FeatureTabPage.Text = "Feature"
        '
        'ResultTabPage
        '
        Me.ResultTabPage.Controls.Add(Me.ResultPanel)
        Me.ResultTabPage.Controls.Add(Me.NextButton4)
        Me.ResultTabPage.Location = New System.Drawing.Point(4, 22)
        Me.ResultTabPage.Name = "ResultTabPage"
        Me.ResultTabPage.Size = New System.Drawing.Size(382, 306)
        Me.ResultTabPage.TabIndex = 4
        Me.ResultTabPage.Text = "Result"
        '
        'DatasetListPanel
        '
        Me.DatasetListPanel.Controls.Add(Me.DatasetTitleLabel)
        Me.DatasetListPanel.Controls.Add(Me.DatasetListBox)
        Me.DatasetListPanel.Controls.Add(Me.SelectAllCheckBox)
        Me.DatasetListPanel.Location = New System.Drawing.Point(6, 63)
        Me.DatasetListPanel.Name = "DatasetListPanel"
        Me.DatasetListPanel.Size = New System.Drawing.Size(370, 114)
        Me.DatasetListPanel.TabIndex = 5
        '
        'DatasetLabel
        '
        Me.DatasetLabel.AutoSize = True
        Me.DatasetLabel.Location = New System.Drawing.Point(6, 6)
        Me.DatasetLabel.Name = "DatasetLabel"
        Me.DatasetLabel.Size = New System.Drawing.Size(370, 13)
        Me.DatasetLabel.TabIndex = 6
        Me.DatasetLabel.Text = "Dataset"
        '
        'DatasetPanel
        '
        Me.DatasetPanel.Controls.Add(Me.LoadDatasetButton)
        Me.DatasetPanel.Location = New System.Drawing.Point(6, 25)
        Me.DatasetPanel.Name = "DatasetPanel"
        Me.DatasetPanel.Size = New System.Drawing.Size(370, 32)
        Me.DatasetPanel.TabIndex = 7
        '
        'LoadDatasetButton
        '
        Me.LoadDatasetButton.Location = New System.Drawing.Point(3, 3)
        Me.LoadDatasetButton.Name = "LoadDatasetButton"
        Me.LoadDatasetButton.Size = New System.Drawing.Size(180, 23)
        Me.LoadDatasetButton.TabIndex = 8
        Me.LoadDatasetButton.Text = "Load dataset"
        Me.LoadDatasetButton.UseVisualStyleBackColor = True
        '
        'DatasetTitleLabel
        '
        Me.DatasetTitleLabel.AutoSize = True
        Me.DatasetTitleLabel.Location = New System.Drawing.Point(3, 6)
        Me.DatasetTitleLabel.Name = "DatasetTitleLabel"
        Me.DatasetTitleLabel.Size = New System.Drawing.Size(145, 13)
        Me.DatasetTitleLabel.TabIndex = 9
        Me.DatasetTitleLabel.Text = "Dataset title:"
        '
        'DatasetListBox
        '
        Me.DatasetListBox.Location = New System.Drawing.Point(153, 3)
        Me.DatasetListBox.Name = "DatasetListBox"
        Me.DatasetListBox.Size = New System.Drawing.Size(214, 82)
        Me.DatasetListBox.TabIndex = 10
        '
        'SelectAllCheckBox
        '
        Me.SelectAllCheckBox.AutoSize = True
        Me.SelectAllCheckBox.Location = New System.Drawing.Point(3, 91)
        Me.SelectAllCheckBox.Name = "SelectAllCheckBox"
        Me.SelectAllCheckBox.Size = New System.Drawing.Size(364, 17)
        Me.SelectAllCheckBox.TabIndex = 11
        Me.SelectAllCheckBox.Text = "Select all"
        Me.SelectAllCheckBox.UseVisualStyleBackColor = True
        '
        'NextButton1
        '
        Me.NextButton1.Location = New System.Drawing.Point(6, 202)
        Me.NextButton1.Name = "NextButton1"
        Me.NextButton1.Size = New System.Drawing.Size(90, 23)
        Me.NextButton1.TabIndex = 12
        Me.NextButton1.Text = "Next"
        Me.NextButton1.UseVisualStyleBackColor = True
        '
        'NextButton2
        '
        Me.NextButton2.Location = New System.Drawing.Point(6, 277)
        Me.NextButton2.Name = "NextButton2"
        Me.NextButton2.Size = New System.Drawing.Size(90, 23)
        Me.NextButton2.TabIndex = 13
        Me.NextButton2.Text = "Next"
        Me.NextButton2.UseVisualStyleBackColor = True
        '
        'NextButton3
        '
        Me.NextButton3.Location = New System.Drawing.Point(6, 147)
        Me.NextButton3.Name = "NextButton3"
        Me.NextButton3.Size = New System.Drawing.Size(90, 23)
        Me.NextButton3.TabIndex = 14
        Me.NextButton3.Text = "Next"
        Me.NextButton3.UseVisualStyleBackColor = True
        '
        'NextButton4
        '
        Me.NextButton4.Location = New System.Drawing.Point(6, 252)
        Me.NextButton4.Name = "NextButton4"
        Me.NextButton4.Size = New System.Drawing.Size(90, 23)
        Me.NextButton4.TabIndex = 15
        Me.NextButton4.Text = "Next"
        Me.NextButton4.UseVisualStyleBackColor = True
        '
        'DatasetWarningLabel
        '
        Me.DatasetWarningLabel.AutoSize = True
        Me.DatasetWarningLabel.Location = New System.Drawing.Point(6, 183)
        Me.DatasetWarningLabel.Name = "DatasetWarningLabel"
        Me.DatasetWarningLabel.Size = New System.Drawing.Size(370, 13)
        Me.DatasetWarningLabel.TabIndex = 16
        Me.DatasetWarningLabel.Text = "Dataset warning"
        '
        'RegionLabel
        '
        Me.RegionLabel.AutoSize = True
        Me.RegionLabel.Location = New System.Drawing.Point(6, 6)
        Me.RegionLabel.Name = "RegionLabel"
        Me.RegionLabel.Size = New System.Drawing.Size(370, 13)
        Me.RegionLabel.TabIndex = 17
        Me.RegionLabel.Text = "Region"
        '
        'RegionPanel
        '
        Me.RegionPanel.Controls.Add(Me.LoadRegionsButton)
        Me.RegionPanel.Controls.Add(Me.DownloadGenesetComboBox)
        Me.RegionPanel.Controls.Add(Me.RegionSetLabel)
        Me.RegionPanel.Controls.Add(Me.RegionSetListBox)
        Me.RegionPanel.Controls.Add(Me.SelectAllRegionSetsCheckBox)
        Me.RegionPanel.Controls.Add(Me.RegionSetCountLabel)
        Me.RegionPanel.Location = New System.Drawing.Point(6, 25)
        Me.RegionPanel.Name = "RegionPanel"
        Me.RegionPanel.Size = New System.Drawing.Size(370, 189)
        Me.RegionPanel.TabIndex = 18
        '
        'RegionSetLabel
        '
        Me.RegionSetLabel.AutoSize = True
        Me.RegionSetLabel.Location = New System.Drawing.Point(3, 62)
        Me.RegionSetLabel.Name = "RegionSetLabel"
        Me.RegionSetLabel.Size = New System.Drawing.Size(145, 13)
        Me.RegionSetLabel.TabIndex = 19
        Me.RegionSetLabel.Text = "Region set:"
        '
        'DownloadGenesetComboBox
        '
        Me.DownloadGenesetComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DownloadGenesetComboBox.Location = New System.Drawing.Point(3, 32)
        Me.DownloadGenesetComboBox.Name = "DownloadGenesetComboBox"
        Me.DownloadGenesetComboBox.Size = New System.Drawing.Size(364, 21)
        Me.DownloadGenesetComboBox.TabIndex = 20
        '
        'LoadRegionsButton
        '
        Me.LoadRegionsButton.Location = New System.Drawing.Point(3, 3)
        Me.LoadRegionsButton.Name = "LoadRegionsButton"
        Me.LoadRegionsButton.Size = New System.Drawing.Size(180, 23)
        Me.LoadRegionsButton.TabIndex = 21
        Me.LoadRegionsButton.Text = "Load regions"
        Me.LoadRegionsButton.UseVisualStyleBackColor = True
        '
        'PeakFindButton
        '
        Me.PeakFindButton.Location = New System.Drawing.Point(3, 3)
        Me.PeakFindButton.Name = "PeakFindButton"
        Me.PeakFindButton.Size = New System.Drawing.Size(180, 23)
        Me.PeakFindButton.TabIndex = 22
        Me.PeakFindButton.Text = "Peak find"
        Me.PeakFindButton.UseVisualStyleBackColor = True
        '
        'PeakPanel
        '
        Me.PeakPanel.Controls.Add(Me.PeakFindButton)
        Me.PeakPanel.Location = New System.Drawing.Point(6, 220)
        Me.PeakPanel.Name = "PeakPanel"
        Me.PeakPanel.Size = New System.Drawing.Size(370, 32)
        Me.PeakPanel.TabIndex = 23
        '
        'SelectAllRegionSetsCheckBox
        '
        Me.SelectAllRegionSetsCheckBox.AutoSize = True
        Me.SelectAllRegionSetsCheckBox.Location = New System.Drawing.Point(3, 147)
        Me.SelectAllRegionSetsCheckBox.Name = "SelectAllRegionSetsCheckBox"
        Me.SelectAllRegionSetsCheckBox.Size = New System.Drawing.Size(364, 17)
        Me.SelectAllRegionSetsCheckBox.TabIndex = 24
        Me.SelectAllRegionSetsCheckBox.Text = "Select all region sets"
        Me.SelectAllRegionSetsCheckBox.UseVisualStyleBackColor = True
        '
        'RegionSetCountLabel
        '
        Me.RegionSetCountLabel.AutoSize = True
        Me.RegionSetCountLabel.Location = New System.Drawing.Point(3, 170)
        Me.RegionSetCountLabel.Name = "RegionSetCountLabel"
        Me.RegionSetCountLabel.Size = New System.Drawing.Size(364, 13)
        Me.RegionSetCountLabel.TabIndex = 25
        Me.RegionSetCountLabel.Text = "Region set count:"
        '
        'RegionSetListBox
        '
        Me.RegionSetListBox.Location = New System.Drawing.Point(153, 59)
        Me.RegionSetListBox.Name = "RegionSetListBox"
        Me.RegionSetListBox.Size = New System.Drawing.Size(214, 82)
        Me.RegionSetListBox.TabIndex = 26
        '
        'FeatureLabel
        '
        Me.FeatureLabel.AutoSize = True
        Me.FeatureLabel.Location = New System.Drawing.Point(6, 9)
        Me.FeatureLabel.Name = "FeatureLabel"
        Me.FeatureLabel.Size = New System.Drawing.Size(145, 13)
        Me.FeatureLabel.TabIndex = 27
        Me.FeatureLabel.Text = "Feature"
        '
        'ChromosomeLabel
        '
        Me.ChromosomeLabel.AutoSize = True
        Me.ChromosomeLabel.Location = New System.Drawing.Point(3, 51)
        Me.ChromosomeLabel.Name = "ChromosomeLabel"
        Me.ChromosomeLabel.Size = New System.Drawing.Size(364, 13)
        Me.ChromosomeLabel.TabIndex = 28
        Me.ChromosomeLabel.Text = "Chromosome"
        '
        'BinLabel
        '
        Me.BinLabel.AutoSize = True
        Me.BinLabel.Location = New System.Drawing.Point(3, 70)
        Me.BinLabel.Name = "BinLabel"
        Me.BinLabel.Size = New System.Drawing.Size(364, 13)
        Me.BinLabel.TabIndex = 29
        Me.BinLabel.Text = "Bin"
        '
        'DownloadReferenceGenomeButton
        '
        Me.DownloadReferenceGenomeButton.Location = New System.Drawing.Point(3, 22)
        Me.DownloadReferenceGenomeButton.Name = "DownloadReferenceGenomeButton"
        Me.DownloadReferenceGenomeButton.Size = New System.Drawing.Size(180, 23)
        Me.DownloadReferenceGenomeButton.TabIndex = 30
        Me.DownloadReferenceGenomeButton.Text = "Download reference genome"
        Me.DownloadReferenceGenomeButton.UseVisualStyleBackColor = True
        '
        'GenomeLabel
        '
        Me.GenomeLabel.AutoSize = True
        Me.GenomeLabel.Location = New System.Drawing.Point(3, 3)
        Me.GenomeLabel.Name = "GenomeLabel"
        Me.GenomeLabel.Size = New System.Drawing.Size(364, 13)
        Me.GenomeLabel.TabIndex = 31
        Me.GenomeLabel.Text = "Genome"
        '
        'PositionLabel
        '
        Me.PositionLabel.AutoSize = True
        Me.PositionLabel.Location = New System.Drawing.Point(3, 89)
        Me.PositionLabel.Name = "PositionLabel"
        Me.PositionLabel.Size = New System.Drawing.Size(364, 13)
        Me.PositionLabel.TabIndex = 32
        Me.PositionLabel.Text = "Position:"
        '
        'FeatureComboBox
        '
        Me.FeatureComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FeatureComboBox.Location = New System.Drawing.Point(156, 6)
        Me.FeatureComboBox.Name = "FeatureComboBox"
        Me.FeatureComboBox.Size = New System.Drawing.Size(220, 21)
        Me.FeatureComboBox.TabIndex = 33
        '
        'FeaturePanel
        '
        Me.FeaturePanel.Controls.Add(Me.GenomeLabel)
        Me.FeaturePanel.Controls.Add(Me.DownloadReferenceGenomeButton)
        Me.FeaturePanel.Controls.Add(Me.ChromosomeLabel)
        Me.FeaturePanel.Controls.Add(Me.BinLabel)
        Me.FeaturePanel.Controls.Add(Me.PositionLabel)
        Me.FeaturePanel.Location = New System.Drawing.Point(6, 33)
        Me.FeaturePanel.Name = "FeaturePanel"
        Me.FeaturePanel.Size = New System.Drawing.Size(370, 108)
        Me.FeaturePanel.TabIndex = 34
        '
        'ResultPanel
        '
        Me.ResultPanel.Controls.Add(Me.OptionPanel)
        Me.ResultPanel.Controls.Add(Me.DisplayPanel)
        Me.ResultPanel.Controls.Add(Me.SelectionPanel)
        Me.ResultPanel.Location = New System.Drawing.Point(6, 6)
        Me.ResultPanel.Name = "ResultPanel"
        Me.ResultPanel.Size = New System.Drawing.Size(370, 240)
        Me.ResultPanel.TabIndex = 35
        '
        'OptionPanel
        '
        Me.OptionPanel.Controls.Add(Me.ScatterCheckBox)
        Me.OptionPanel.Controls.Add(Me.HistogramCheckBox)
        Me.OptionPanel.Controls.Add(Me.GraphCheckBox)
        Me.OptionPanel.Controls.Add(Me.HeatmapCheckBox)
        Me.OptionPanel.Controls.Add(Me.AverageTrackCheckBox)
        Me.OptionPanel.Controls.Add(Me.FillTrackCheckBox)
        Me.OptionPanel.Location = New System.Drawing.Point(3, 3)
        Me.OptionPanel.Name = "OptionPanel"
        Me.OptionPanel.Size = New System.Drawing.Size(364, 49)
        Me.OptionPanel.TabIndex = 36
        '
        'RegionSetWarningLabel
        '
        Me.RegionSetWarningLabel.AutoSize = True
        Me.RegionSetWarningLabel.Location = New System.Drawing.Point(6, 258)
        Me.RegionSetWarningLabel.Name = "RegionSetWarningLabel"
        Me.RegionSetWarningLabel.Size = New System.Drawing.Size(370, 13)
        Me.RegionSetWarningLabel.TabIndex = 37
        Me.RegionSetWarningLabel.Text = "Region set warning"
        '
        'DisplayPanel
        '
        Me.DisplayPanel.Controls.Add(Me.ScatterPictureBox)
        Me.DisplayPanel.Controls.Add(Me.HistogramPictureBox)
        Me.DisplayPanel.Controls.Add(Me.GraphPictureBox)
        Me.DisplayPanel.Controls.Add(Me.HeatmapPictureBox)
        Me.DisplayPanel.Controls.Add(Me.AverageTrackPictureBox)
        Me.DisplayPanel.Controls.Add(Me.FillTrackPictureBox)
        Me.DisplayPanel.Location = New System.Drawing.Point(3, 58)
        Me.DisplayPanel.Name = "DisplayPanel"
        Me.DisplayPanel.Size = New System.Drawing.Size(364, 41)
        Me.DisplayPanel.TabIndex = 38
        '
        'FillTrackPictureBox
        '
        Me.FillTrackPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FillTrackPictureBox.Location = New System.Drawing.Point(203, 3)
        Me.FillTrackPictureBox.Name = "FillTrackPictureBox"
        Me.FillTrackPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.FillTrackPictureBox.TabIndex = 39
        '
        'HistogramPictureBox
        '
        Me.HistogramPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HistogramPictureBox.Location = New System.Drawing.Point(43, 3)
        Me.HistogramPictureBox.Name = "HistogramPictureBox"
        Me.HistogramPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.HistogramPictureBox.TabIndex = 40
        '
        'AverageTrackPictureBox
        '
        Me.AverageTrackPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AverageTrackPictureBox.Location = New System.Drawing.Point(163, 3)
        Me.AverageTrackPictureBox.Name = "AverageTrackPictureBox"
        Me.AverageTrackPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.AverageTrackPictureBox.TabIndex = 41
        '
        'HeatmapPictureBox
        '
        Me.HeatmapPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeatmapPictureBox.Location = New System.Drawing.Point(123, 3)
        Me.HeatmapPictureBox.Name = "HeatmapPictureBox"
        Me.HeatmapPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.HeatmapPictureBox.TabIndex = 42
        '
        'GraphPictureBox
        '
        Me.GraphPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GraphPictureBox.Location = New System.Drawing.Point(83, 3)
        Me.GraphPictureBox.Name = "GraphPictureBox"
        Me.GraphPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.GraphPictureBox.TabIndex = 43
        '
        'ScatterPictureBox
        '
        Me.ScatterPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScatterPictureBox.Location = New System.Drawing.Point(3, 3)
        Me.ScatterPictureBox.Name = "ScatterPictureBox"
        Me.ScatterPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.ScatterPictureBox.TabIndex = 44
        '
        'ScatterCheckBox
        '
        Me.ScatterCheckBox.AutoSize = True
        Me.ScatterCheckBox.Location = New System.Drawing.Point(3, 3)
        Me.ScatterCheckBox.Name = "ScatterCheckBox"
        Me.ScatterCheckBox.Size = New System.Drawing.Size(114, 17)
        Me.ScatterCheckBox.TabIndex = 45
        Me.ScatterCheckBox.Text = "Scatter"
        Me.ScatterCheckBox.UseVisualStyleBackColor = True
        '
        'HistogramCheckBox
        '
        Me.HistogramCheckBox.AutoSize = True
        Me.HistogramCheckBox.Location = New System.Drawing.Point(125, 3)
        Me.HistogramCheckBox.Name = "HistogramCheckBox"
        Me.HistogramCheckBox.Size = New System.Drawing.Size(114, 17)
        Me.HistogramCheckBox.TabIndex = 46
        Me.HistogramCheckBox.Text = "Histogram"
        Me.HistogramCheckBox.UseVisualStyleBackColor = True
        '
        'GraphCheckBox
        '
        Me.GraphCheckBox.AutoSize = True
        Me.GraphCheckBox.Location = New System.Drawing.Point(247, 3)
        Me.GraphCheckBox.Name = "GraphCheckBox"
        Me.GraphCheckBox.Size = New System.Drawing.Size(114, 17)
        Me.GraphCheckBox.TabIndex = 47
        Me.GraphCheckBox.Text = "Graph"
        Me.GraphCheckBox.UseVisualStyleBackColor = True
        '
        'HeatmapCheckBox
        '
        Me.HeatmapCheckBox.AutoSize = True
        Me.HeatmapCheckBox.Location = New System.Drawing.Point(3, 26)
        Me.HeatmapCheckBox.Name = "HeatmapCheckBox"
        Me.HeatmapCheckBox.Size = New System.Drawing.Size(114, 17)
        Me.HeatmapCheckBox.TabIndex = 48
        Me.HeatmapCheckBox.Text = "Heatmap"
        Me.HeatmapCheckBox.UseVisualStyleBackColor = True
        '
        'AverageTrackCheckBox
        '
        Me.AverageTrackCheckBox.AutoSize = True
        Me.AverageTrackCheckBox.Location = New System.Drawing.Point(125, 26)
        Me.AverageTrackCheckBox.Name = "AverageTrackCheckBox"
        Me.AverageTrackCheckBox.Size = New System.Drawing.Size(114, 17)
        Me.AverageTrackCheckBox.TabIndex = 49
        Me.AverageTrackCheckBox.Text = "Average track"
        Me.AverageTrackCheckBox.UseVisualStyleBackColor = True
        '
        'FillTrackCheckBox
        '
        Me.FillTrackCheckBox.AutoSize = True
        Me.FillTrackCheckBox.Location = New System.Drawing.Point(247, 26)
        Me.FillTrackCheckBox.Name = "FillTrackCheckBox"
        Me.FillTrackCheckBox.Size = New System.Drawing.Size(114, 17)
        Me.FillTrackCheckBox.TabIndex = 50
        Me.FillTrackCheckBox.Text = "Fill track"
        Me.FillTrackCheckBox.UseVisualStyleBackColor = True
        '
        'SelectedLabel
        '
        Me.SelectedLabel.AutoSize = True
        Me.SelectedLabel.Location = New System.Drawing.Point(3, 22)
        Me.SelectedLabel.Name = "SelectedLabel"
        Me.SelectedLabel.Size = New System.Drawing.Size(358, 13)
        Me.SelectedLabel.TabIndex = 51
        Me.SelectedLabel.Text = "Selected"
        '
        'SelectionPanel
        '
        Me.SelectionPanel.Controls.Add(Me.SelectionTitleLabel)
        Me.SelectionPanel.Controls.Add(Me.SelectedLabel)
        Me.SelectionPanel.Controls.Add(Me.ApplyCheckBox)
        Me.SelectionPanel.Controls.Add(Me.ApplyLabel)
        Me.SelectionPanel.Controls.Add(Me.PositionTitleLabel)
        Me.SelectionPanel.Controls.Add(Me.PositionComboBox)
        Me.SelectionPanel.Controls.Add(Me.ChromosomeTitleLabel)
        Me.SelectionPanel.Location = New System.Drawing.Point(3, 105)
        Me.SelectionPanel.Name = "SelectionPanel"
        Me.SelectionPanel.Size = New System.Drawing.Size(364, 129)
        Me.SelectionPanel.TabIndex = 52
        '
        'SelectionTitleLabel
        '
        Me.SelectionTitleLabel.AutoSize = True
        Me.SelectionTitleLabel.Location = New System.Drawing.Point(3, 3)
        Me.SelectionTitleLabel.Name = "SelectionTitleLabel"
        Me.SelectionTitleLabel.Size = New System.Drawing.Size(358, 13)
        Me.SelectionTitleLabel.TabIndex = 53
        Me.SelectionTitleLabel.Text = "Selection title"
        '
        'ApplyCheckBox
        '
        Me.ApplyCheckBox.AutoSize = True
        Me.ApplyCheckBox.Location = New System.Drawing.Point(3, 41)
        Me.ApplyCheckBox.Name = "ApplyCheckBox"
        Me.ApplyCheckBox.Size = New System.Drawing.Size(358, 17)
        Me.ApplyCheckBox.TabIndex = 54
        Me.ApplyCheckBox.Text = "Apply"
        Me.ApplyCheckBox.UseVisualStyleBackColor = True
        '
        'ApplyLabel
        '
        Me.ApplyLabel.AutoSize = True
        Me.ApplyLabel.Location = New System.Drawing.Point(3, 64)
        Me.ApplyLabel.Name = "ApplyLabel"
        Me.ApplyLabel.Size = New System.Drawing.Size(358, 13)
        Me.ApplyLabel.TabIndex = 55
        Me.ApplyLabel.Text = "Apply"
        '
        'PositionTitleLabel
        '
        Me.PositionTitleLabel.AutoSize = True
        Me.PositionTitleLabel.Location = New System.Drawing.Point(3, 86)
        Me.PositionTitleLabel.Name = "PositionTitleLabel"
        Me.PositionTitleLabel.Size = New System.Drawing.Size(143, 13)
        Me.PositionTitleLabel.TabIndex = 56
        Me.PositionTitleLabel.Text = "Position title:"
        '
        'PositionComboBox
        '
        Me.PositionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PositionComboBox.Location = New System.Drawing.Point(151, 83)
        Me.PositionComboBox.Name = "PositionComboBox"
        Me.PositionComboBox.Size = New System.Drawing.Size(210, 21)
        Me.PositionComboBox.TabIndex = 57
        '
        'ChromosomeTitleLabel
        '
        Me.ChromosomeTitleLabel.AutoSize = True
        Me.ChromosomeTitleLabel.Location = New System.Drawing.Point(3, 110)
        Me.ChromosomeTitleLabel.Name = "ChromosomeTitleLabel"
        Me.ChromosomeTitleLabel.Size = New System.Drawing.Size(358, 13)
        Me.ChromosomeTitleLabel.TabIndex = 58
        Me.ChromosomeTitleLabel.Text = "Chromosome title"
        '
        'GenomeWizardForm
        '
        Me.ClientSize = New System.Drawing.Size(414, 356)
        Me.Controls.Add(Me.MainTabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "GenomeWizardForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Wizard"
        CType(Me.FillTrackPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistogramPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AverageTrackPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeatmapPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GraphPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScatterPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.MainTabControl.PerformLayout()
        Me.DatasetTabPage.ResumeLayout(False)
        Me.DatasetTabPage.PerformLayout()
        Me.RegionTabPage.ResumeLayout(False)
        Me.RegionTabPage.PerformLayout()
        Me.FeatureTabPage.ResumeLayout(False)
        Me.FeatureTabPage.PerformLayout()
        Me.ResultTabPage.ResumeLayout(False)
        Me.ResultTabPage.PerformLayout()
        Me.DatasetListPanel.ResumeLayout(False)
        Me.DatasetListPanel.PerformLayout()
        Me.DatasetPanel.ResumeLayout(False)
        Me.DatasetPanel.PerformLayout()
        Me.RegionPanel.ResumeLayout(False)
        Me.RegionPanel.PerformLayout()
        Me.PeakPanel.ResumeLayout(False)
        Me.PeakPanel.PerformLayout()
        Me.FeaturePanel.ResumeLayout(False)
        Me.FeaturePanel.PerformLayout()
        Me.ResultPanel.ResumeLayout(False)
        Me.ResultPanel.PerformLayout()
        Me.OptionPanel.ResumeLayout(False)
        Me.OptionPanel.PerformLayout()
        Me.DisplayPanel.ResumeLayout(False)
        Me.DisplayPanel.PerformLayout()
        Me.SelectionPanel.ResumeLayout(False)
        Me.SelectionPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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
