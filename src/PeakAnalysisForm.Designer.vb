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
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.AltTab = New System.Windows.Forms.TabPage()
        Me.GtTab = New System.Windows.Forms.TabPage()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.AltMergeBox = New System.Windows.Forms.TextBox()
        Me.AltStatusLabel = New System.Windows.Forms.Label()
        Me.AltPeakfindButton = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AltPanel2 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.AltControlSizeBox = New System.Windows.Forms.TextBox()
        Me.AltSameSizeCheck = New System.Windows.Forms.CheckBox()
        Me.AltAnalyseControlButton = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.AltFdrBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.AltSampleSizeBox = New System.Windows.Forms.TextBox()
        Me.AltPanel1 = New System.Windows.Forms.Panel()
        Me.AltAnalyseSampleButton = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.AltWindowSizeBox = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.AltPValueBox = New System.Windows.Forms.TextBox()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.AltSampleCombo = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.AltControlCombo = New System.Windows.Forms.ComboBox()
        Me.AutoBinsizeCheck = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.AltPanel3 = New System.Windows.Forms.Panel()
        Me.GtPanel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NegPValueBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.HideOverlayCheck = New System.Windows.Forms.CheckBox()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.YlogCheck = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.OmitBox = New System.Windows.Forms.TextBox()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SampleDatasetCombo = New System.Windows.Forms.ComboBox()
        Me.MaxXBox = New System.Windows.Forms.TextBox()
        Me.Threshold2Button = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ResolutionBox = New System.Windows.Forms.TextBox()
        Me.ReportButton = New System.Windows.Forms.Button()
        Me.ControlDatasetCombo = New System.Windows.Forms.ComboBox()
        Me.RefineEdgesCheck = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.WindowSizeBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MergeBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NormalRadio = New System.Windows.Forms.RadioButton()
        Me.NegBinomRadio = New System.Windows.Forms.RadioButton()
        Me.PoissonRadio = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PeakSetNameBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PosPValueBox = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Btn2DthrButton = New System.Windows.Forms.Button()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.Threshold1Button = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PeaksButton = New System.Windows.Forms.Button()
        Me.ExploreButton = New System.Windows.Forms.Button()
        Me.ResultsLabel = New System.Windows.Forms.Label()
        Me.RelateToBox = New System.Windows.Forms.TextBox()
        Me.FitButton = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.AltPeaksetNameBox = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.AltLog2fdBox = New System.Windows.Forms.TextBox()
        Me.AltMonitorCheck = New System.Windows.Forms.CheckBox()
        Me.AltExtraStatusLabel = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TutorialPointerPanel = New System.Windows.Forms.Panel()
        Me.AltPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.AltPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GtPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.AltPictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ShowHintButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.AltTab.SuspendLayout()
        Me.GtTab.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.AltPanel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.AltPanel1.SuspendLayout()
        Me.AltPanel3.SuspendLayout()
        Me.GtPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TutorialPointerPanel.SuspendLayout()
        CType(Me.AltPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AltPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GtPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AltPictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.AltTab)
        Me.TabControl1.Controls.Add(Me.GtTab)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(796, 512)
        Me.TabControl1.TabIndex = 0
        '
        'AltTab
        '
        Me.AltTab.Controls.Add(Me.Label14)
        Me.AltTab.Controls.Add(Me.AltSampleCombo)
        Me.AltTab.Controls.Add(Me.Label15)
        Me.AltTab.Controls.Add(Me.AltControlCombo)
        Me.AltTab.Controls.Add(Me.GroupBox2)
        Me.AltTab.Controls.Add(Me.AutoBinsizeCheck)
        Me.AltTab.Controls.Add(Me.GroupBox3)
        Me.AltTab.Controls.Add(Me.Label22)
        Me.AltTab.Controls.Add(Me.AltMergeBox)
        Me.AltTab.Controls.Add(Me.Label23)
        Me.AltTab.Controls.Add(Me.AltPeaksetNameBox)
        Me.AltTab.Controls.Add(Me.Label24)
        Me.AltTab.Controls.Add(Me.AltLog2fdBox)
        Me.AltTab.Controls.Add(Me.AltMonitorCheck)
        Me.AltTab.Controls.Add(Me.AltPeakfindButton)
        Me.AltTab.Controls.Add(Me.ProgressBar4)
        Me.AltTab.Controls.Add(Me.AltStatusLabel)
        Me.AltTab.Controls.Add(Me.AltExtraStatusLabel)
        Me.AltTab.Controls.Add(Me.Label21)
        Me.AltTab.Controls.Add(Me.AltPanel3)
        Me.AltTab.Location = New System.Drawing.Point(4, 22)
        Me.AltTab.Name = "AltTab"
        Me.AltTab.Size = New System.Drawing.Size(788, 486)
        Me.AltTab.TabIndex = 1
        Me.AltTab.Text = "Alt"
        '
        'GtTab
        '
        Me.GtTab.Controls.Add(Me.Label9)
        Me.GtTab.Controls.Add(Me.SampleDatasetCombo)
        Me.GtTab.Controls.Add(Me.Label1)
        Me.GtTab.Controls.Add(Me.ControlDatasetCombo)
        Me.GtTab.Controls.Add(Me.GroupBox1)
        Me.GtTab.Controls.Add(Me.Label12)
        Me.GtTab.Controls.Add(Me.WindowSizeBox)
        Me.GtTab.Controls.Add(Me.Label3)
        Me.GtTab.Controls.Add(Me.MergeBox)
        Me.GtTab.Controls.Add(Me.Label13)
        Me.GtTab.Controls.Add(Me.OmitBox)
        Me.GtTab.Controls.Add(Me.Label4)
        Me.GtTab.Controls.Add(Me.ResolutionBox)
        Me.GtTab.Controls.Add(Me.Label8)
        Me.GtTab.Controls.Add(Me.NegPValueBox)
        Me.GtTab.Controls.Add(Me.Label11)
        Me.GtTab.Controls.Add(Me.PosPValueBox)
        Me.GtTab.Controls.Add(Me.Label2)
        Me.GtTab.Controls.Add(Me.PeakSetNameBox)
        Me.GtTab.Controls.Add(Me.Label6)
        Me.GtTab.Controls.Add(Me.RelateToBox)
        Me.GtTab.Controls.Add(Me.Label5)
        Me.GtTab.Controls.Add(Me.MaxXBox)
        Me.GtTab.Controls.Add(Me.FitButton)
        Me.GtTab.Controls.Add(Me.ExploreButton)
        Me.GtTab.Controls.Add(Me.Threshold1Button)
        Me.GtTab.Controls.Add(Me.Threshold2Button)
        Me.GtTab.Controls.Add(Me.Btn2DthrButton)
        Me.GtTab.Controls.Add(Me.PeaksButton)
        Me.GtTab.Controls.Add(Me.ReportButton)
        Me.GtTab.Controls.Add(Me.YlogCheck)
        Me.GtTab.Controls.Add(Me.HideOverlayCheck)
        Me.GtTab.Controls.Add(Me.RefineEdgesCheck)
        Me.GtTab.Controls.Add(Me.ProgressBar1)
        Me.GtTab.Controls.Add(Me.ProgressBar2)
        Me.GtTab.Controls.Add(Me.ProgressBar3)
        Me.GtTab.Controls.Add(Me.StatusLabel)
        Me.GtTab.Controls.Add(Me.ResultsLabel)
        Me.GtTab.Controls.Add(Me.Label7)
        Me.GtTab.Controls.Add(Me.Label10)
        Me.GtTab.Controls.Add(Me.GtPanel1)
        Me.GtTab.Controls.Add(Me.Panel2)
        Me.GtTab.Controls.Add(Me.Panel3)
        Me.GtTab.Location = New System.Drawing.Point(4, 22)
        Me.GtTab.Name = "GtTab"
        Me.GtTab.Size = New System.Drawing.Size(788, 486)
        Me.GtTab.TabIndex = 2
        Me.GtTab.Text = "Gt"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(398, 185)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(145, 13)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "Alt merge:"
        '
        'AltMergeBox
        '
        Me.AltMergeBox.Location = New System.Drawing.Point(548, 182)
        Me.AltMergeBox.Name = "AltMergeBox"
        Me.AltMergeBox.Size = New System.Drawing.Size(234, 20)
        Me.AltMergeBox.TabIndex = 4
        '
        'AltStatusLabel
        '
        Me.AltStatusLabel.AutoSize = True
        Me.AltStatusLabel.Location = New System.Drawing.Point(398, 338)
        Me.AltStatusLabel.Name = "AltStatusLabel"
        Me.AltStatusLabel.Size = New System.Drawing.Size(384, 13)
        Me.AltStatusLabel.TabIndex = 5
        Me.AltStatusLabel.Text = "Alt status"
        '
        'AltPeakfindButton
        '
        Me.AltPeakfindButton.Location = New System.Drawing.Point(398, 283)
        Me.AltPeakfindButton.Name = "AltPeakfindButton"
        Me.AltPeakfindButton.Size = New System.Drawing.Size(180, 23)
        Me.AltPeakfindButton.TabIndex = 6
        Me.AltPeakfindButton.Text = "Alt peakfind"
        Me.AltPeakfindButton.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.AltControlSizeBox)
        Me.GroupBox3.Controls.Add(Me.AltSameSizeCheck)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.AltFdrBox)
        Me.GroupBox3.Controls.Add(Me.AltAnalyseControlButton)
        Me.GroupBox3.Controls.Add(Me.AltPanel2)
        Me.GroupBox3.Location = New System.Drawing.Point(398, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(384, 170)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.Text = "Options"
        '
        'AltPanel2
        '
        Me.AltPanel2.Controls.Add(Me.AltPictureBox2)
        Me.AltPanel2.Location = New System.Drawing.Point(6, 123)
        Me.AltPanel2.Name = "AltPanel2"
        Me.AltPanel2.Size = New System.Drawing.Size(372, 41)
        Me.AltPanel2.TabIndex = 8
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 22)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(145, 13)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Alt control size:"
        '
        'AltControlSizeBox
        '
        Me.AltControlSizeBox.Location = New System.Drawing.Point(156, 19)
        Me.AltControlSizeBox.Name = "AltControlSizeBox"
        Me.AltControlSizeBox.Size = New System.Drawing.Size(222, 20)
        Me.AltControlSizeBox.TabIndex = 10
        '
        'AltSameSizeCheck
        '
        Me.AltSameSizeCheck.AutoSize = True
        Me.AltSameSizeCheck.Location = New System.Drawing.Point(6, 45)
        Me.AltSameSizeCheck.Name = "AltSameSizeCheck"
        Me.AltSameSizeCheck.Size = New System.Drawing.Size(372, 17)
        Me.AltSameSizeCheck.TabIndex = 11
        Me.AltSameSizeCheck.Text = "Alt same size"
        Me.AltSameSizeCheck.UseVisualStyleBackColor = True
        '
        'AltAnalyseControlButton
        '
        Me.AltAnalyseControlButton.Location = New System.Drawing.Point(6, 94)
        Me.AltAnalyseControlButton.Name = "AltAnalyseControlButton"
        Me.AltAnalyseControlButton.Size = New System.Drawing.Size(180, 23)
        Me.AltAnalyseControlButton.TabIndex = 12
        Me.AltAnalyseControlButton.Text = "Alt analyse control"
        Me.AltAnalyseControlButton.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 71)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(145, 13)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Alt FDR:"
        '
        'AltFdrBox
        '
        Me.AltFdrBox.Location = New System.Drawing.Point(156, 68)
        Me.AltFdrBox.Name = "AltFdrBox"
        Me.AltFdrBox.Size = New System.Drawing.Size(222, 20)
        Me.AltFdrBox.TabIndex = 14
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.AltSampleSizeBox)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.AltWindowSizeBox)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.AltPValueBox)
        Me.GroupBox2.Controls.Add(Me.AltAnalyseSampleButton)
        Me.GroupBox2.Controls.Add(Me.AltPanel1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 60)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(384, 173)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.Text = "Options"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(145, 13)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "Alt sample size:"
        '
        'AltSampleSizeBox
        '
        Me.AltSampleSizeBox.Location = New System.Drawing.Point(156, 19)
        Me.AltSampleSizeBox.Name = "AltSampleSizeBox"
        Me.AltSampleSizeBox.Size = New System.Drawing.Size(222, 20)
        Me.AltSampleSizeBox.TabIndex = 17
        '
        'AltPanel1
        '
        Me.AltPanel1.Controls.Add(Me.AltPictureBox1)
        Me.AltPanel1.Location = New System.Drawing.Point(6, 126)
        Me.AltPanel1.Name = "AltPanel1"
        Me.AltPanel1.Size = New System.Drawing.Size(372, 41)
        Me.AltPanel1.TabIndex = 18
        '
        'AltAnalyseSampleButton
        '
        Me.AltAnalyseSampleButton.Location = New System.Drawing.Point(6, 97)
        Me.AltAnalyseSampleButton.Name = "AltAnalyseSampleButton"
        Me.AltAnalyseSampleButton.Size = New System.Drawing.Size(180, 23)
        Me.AltAnalyseSampleButton.TabIndex = 19
        Me.AltAnalyseSampleButton.Text = "Alt analyse sample"
        Me.AltAnalyseSampleButton.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 13)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Alt window size:"
        '
        'AltWindowSizeBox
        '
        Me.AltWindowSizeBox.Location = New System.Drawing.Point(156, 45)
        Me.AltWindowSizeBox.Name = "AltWindowSizeBox"
        Me.AltWindowSizeBox.Size = New System.Drawing.Size(222, 20)
        Me.AltWindowSizeBox.TabIndex = 21
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 74)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(145, 13)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Alt p value:"
        '
        'AltPValueBox
        '
        Me.AltPValueBox.Location = New System.Drawing.Point(156, 71)
        Me.AltPValueBox.Name = "AltPValueBox"
        Me.AltPValueBox.Size = New System.Drawing.Size(222, 20)
        Me.AltPValueBox.TabIndex = 23
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(398, 312)
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(384, 20)
        Me.ProgressBar4.TabIndex = 24
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(145, 13)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Alt sample:"
        '
        'AltSampleCombo
        '
        Me.AltSampleCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AltSampleCombo.Location = New System.Drawing.Point(156, 6)
        Me.AltSampleCombo.Name = "AltSampleCombo"
        Me.AltSampleCombo.Size = New System.Drawing.Size(234, 21)
        Me.AltSampleCombo.TabIndex = 26
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(145, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Alt control:"
        '
        'AltControlCombo
        '
        Me.AltControlCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AltControlCombo.Location = New System.Drawing.Point(156, 33)
        Me.AltControlCombo.Name = "AltControlCombo"
        Me.AltControlCombo.Size = New System.Drawing.Size(234, 21)
        Me.AltControlCombo.TabIndex = 28
        '
        'AutoBinsizeCheck
        '
        Me.AutoBinsizeCheck.AutoSize = True
        Me.AutoBinsizeCheck.Location = New System.Drawing.Point(6, 239)
        Me.AutoBinsizeCheck.Name = "AutoBinsizeCheck"
        Me.AutoBinsizeCheck.Size = New System.Drawing.Size(384, 17)
        Me.AutoBinsizeCheck.TabIndex = 29
        Me.AutoBinsizeCheck.Text = "Auto binsize"
        Me.AutoBinsizeCheck.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(398, 376)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(384, 13)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = ""
        '
        'AltPanel3
        '
        Me.AltPanel3.Controls.Add(Me.AltPictureBox3)
        Me.AltPanel3.Location = New System.Drawing.Point(398, 395)
        Me.AltPanel3.Name = "AltPanel3"
        Me.AltPanel3.Size = New System.Drawing.Size(384, 41)
        Me.AltPanel3.TabIndex = 31
        '
        'GtPanel1
        '
        Me.GtPanel1.Controls.Add(Me.GtPictureBox1)
        Me.GtPanel1.Location = New System.Drawing.Point(398, 345)
        Me.GtPanel1.Name = "GtPanel1"
        Me.GtPanel1.Size = New System.Drawing.Size(384, 41)
        Me.GtPanel1.TabIndex = 32
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 319)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 13)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 13)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Neg p value:"
        '
        'NegPValueBox
        '
        Me.NegPValueBox.Location = New System.Drawing.Point(156, 212)
        Me.NegPValueBox.Name = "NegPValueBox"
        Me.NegPValueBox.Size = New System.Drawing.Size(234, 20)
        Me.NegPValueBox.TabIndex = 35
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(398, 307)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(384, 13)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = ""
        '
        'HideOverlayCheck
        '
        Me.HideOverlayCheck.AutoSize = True
        Me.HideOverlayCheck.Location = New System.Drawing.Point(398, 145)
        Me.HideOverlayCheck.Name = "HideOverlayCheck"
        Me.HideOverlayCheck.Size = New System.Drawing.Size(384, 17)
        Me.HideOverlayCheck.TabIndex = 37
        Me.HideOverlayCheck.Text = "Hide overlay"
        Me.HideOverlayCheck.UseVisualStyleBackColor = True
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(398, 269)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(384, 13)
        Me.StatusLabel.TabIndex = 38
        Me.StatusLabel.Text = "Status"
        '
        'YlogCheck
        '
        Me.YlogCheck.AutoSize = True
        Me.YlogCheck.Location = New System.Drawing.Point(398, 122)
        Me.YlogCheck.Name = "YlogCheck"
        Me.YlogCheck.Size = New System.Drawing.Size(384, 17)
        Me.YlogCheck.TabIndex = 39
        Me.YlogCheck.Text = "Log y axis"
        Me.YlogCheck.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 163)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(145, 13)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "Omit:"
        '
        'OmitBox
        '
        Me.OmitBox.Location = New System.Drawing.Point(156, 160)
        Me.OmitBox.Name = "OmitBox"
        Me.OmitBox.Size = New System.Drawing.Size(234, 20)
        Me.OmitBox.TabIndex = 42
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(398, 217)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(384, 20)
        Me.ProgressBar2.TabIndex = 43
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(145, 13)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "Sample dataset:"
        '
        'SampleDatasetCombo
        '
        Me.SampleDatasetCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SampleDatasetCombo.Location = New System.Drawing.Point(156, 6)
        Me.SampleDatasetCombo.Name = "SampleDatasetCombo"
        Me.SampleDatasetCombo.Size = New System.Drawing.Size(234, 21)
        Me.SampleDatasetCombo.TabIndex = 45
        '
        'MaxXBox
        '
        Me.MaxXBox.Location = New System.Drawing.Point(156, 316)
        Me.MaxXBox.Name = "MaxXBox"
        Me.MaxXBox.Size = New System.Drawing.Size(234, 20)
        Me.MaxXBox.TabIndex = 46
        '
        'Threshold2Button
        '
        Me.Threshold2Button.Location = New System.Drawing.Point(586, 35)
        Me.Threshold2Button.Name = "Threshold2Button"
        Me.Threshold2Button.Size = New System.Drawing.Size(180, 23)
        Me.Threshold2Button.TabIndex = 47
        Me.Threshold2Button.Text = "Threshold 2"
        Me.Threshold2Button.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 189)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Resolution:"
        '
        'ResolutionBox
        '
        Me.ResolutionBox.Location = New System.Drawing.Point(156, 186)
        Me.ResolutionBox.Name = "ResolutionBox"
        Me.ResolutionBox.Size = New System.Drawing.Size(234, 20)
        Me.ResolutionBox.TabIndex = 49
        '
        'ReportButton
        '
        Me.ReportButton.Location = New System.Drawing.Point(398, 93)
        Me.ReportButton.Name = "ReportButton"
        Me.ReportButton.Size = New System.Drawing.Size(180, 23)
        Me.ReportButton.TabIndex = 50
        Me.ReportButton.Text = "Report"
        Me.ReportButton.UseVisualStyleBackColor = True
        '
        'ControlDatasetCombo
        '
        Me.ControlDatasetCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ControlDatasetCombo.Location = New System.Drawing.Point(156, 33)
        Me.ControlDatasetCombo.Name = "ControlDatasetCombo"
        Me.ControlDatasetCombo.Size = New System.Drawing.Size(234, 21)
        Me.ControlDatasetCombo.TabIndex = 51
        '
        'RefineEdgesCheck
        '
        Me.RefineEdgesCheck.AutoSize = True
        Me.RefineEdgesCheck.Location = New System.Drawing.Point(398, 168)
        Me.RefineEdgesCheck.Name = "RefineEdgesCheck"
        Me.RefineEdgesCheck.Size = New System.Drawing.Size(384, 17)
        Me.RefineEdgesCheck.TabIndex = 52
        Me.RefineEdgesCheck.Text = "Refine edges"
        Me.RefineEdgesCheck.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Location = New System.Drawing.Point(398, 392)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(384, 41)
        Me.Panel2.TabIndex = 53
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 293)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 13)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 111)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(145, 13)
        Me.Label12.TabIndex = 55
        Me.Label12.Text = "Window size:"
        '
        'WindowSizeBox
        '
        Me.WindowSizeBox.Location = New System.Drawing.Point(156, 108)
        Me.WindowSizeBox.Name = "WindowSizeBox"
        Me.WindowSizeBox.Size = New System.Drawing.Size(234, 20)
        Me.WindowSizeBox.TabIndex = 56
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 13)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "Merge:"
        '
        'MergeBox
        '
        Me.MergeBox.Location = New System.Drawing.Point(156, 134)
        Me.MergeBox.Name = "MergeBox"
        Me.MergeBox.Size = New System.Drawing.Size(234, 20)
        Me.MergeBox.TabIndex = 58
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NormalRadio)
        Me.GroupBox1.Controls.Add(Me.NegBinomRadio)
        Me.GroupBox1.Controls.Add(Me.PoissonRadio)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(384, 42)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.Text = "Options"
        '
        'NormalRadio
        '
        Me.NormalRadio.AutoSize = True
        Me.NormalRadio.Location = New System.Drawing.Point(6, 19)
        Me.NormalRadio.Name = "NormalRadio"
        Me.NormalRadio.Size = New System.Drawing.Size(118, 17)
        Me.NormalRadio.TabIndex = 60
        Me.NormalRadio.Text = "Normal"
        Me.NormalRadio.UseVisualStyleBackColor = True
        '
        'NegBinomRadio
        '
        Me.NegBinomRadio.AutoSize = True
        Me.NegBinomRadio.Location = New System.Drawing.Point(132, 19)
        Me.NegBinomRadio.Name = "NegBinomRadio"
        Me.NegBinomRadio.Size = New System.Drawing.Size(118, 17)
        Me.NegBinomRadio.TabIndex = 61
        Me.NegBinomRadio.Text = "Neg binom"
        Me.NegBinomRadio.UseVisualStyleBackColor = True
        '
        'PoissonRadio
        '
        Me.PoissonRadio.AutoSize = True
        Me.PoissonRadio.Location = New System.Drawing.Point(258, 19)
        Me.PoissonRadio.Name = "PoissonRadio"
        Me.PoissonRadio.Size = New System.Drawing.Size(118, 17)
        Me.PoissonRadio.TabIndex = 62
        Me.PoissonRadio.Text = "Poisson"
        Me.PoissonRadio.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 267)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 13)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "Peak set name:"
        '
        'PeakSetNameBox
        '
        Me.PeakSetNameBox.Location = New System.Drawing.Point(156, 264)
        Me.PeakSetNameBox.Name = "PeakSetNameBox"
        Me.PeakSetNameBox.Size = New System.Drawing.Size(234, 20)
        Me.PeakSetNameBox.TabIndex = 64
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 241)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(145, 13)
        Me.Label11.TabIndex = 65
        Me.Label11.Text = "Position p value:"
        '
        'PosPValueBox
        '
        Me.PosPValueBox.Location = New System.Drawing.Point(156, 238)
        Me.PosPValueBox.Name = "PosPValueBox"
        Me.PosPValueBox.Size = New System.Drawing.Size(234, 20)
        Me.PosPValueBox.TabIndex = 66
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(398, 191)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(384, 20)
        Me.ProgressBar1.TabIndex = 67
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Location = New System.Drawing.Point(398, 439)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(384, 41)
        Me.Panel3.TabIndex = 68
        '
        'Btn2DthrButton
        '
        Me.Btn2DthrButton.Location = New System.Drawing.Point(398, 64)
        Me.Btn2DthrButton.Name = "Btn2DthrButton"
        Me.Btn2DthrButton.Size = New System.Drawing.Size(180, 23)
        Me.Btn2DthrButton.TabIndex = 69
        Me.Btn2DthrButton.Text = "2D threshold"
        Me.Btn2DthrButton.UseVisualStyleBackColor = True
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(398, 243)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(384, 20)
        Me.ProgressBar3.TabIndex = 70
        '
        'Threshold1Button
        '
        Me.Threshold1Button.Location = New System.Drawing.Point(398, 35)
        Me.Threshold1Button.Name = "Threshold1Button"
        Me.Threshold1Button.Size = New System.Drawing.Size(180, 23)
        Me.Threshold1Button.TabIndex = 71
        Me.Threshold1Button.Text = "Threshold 1"
        Me.Threshold1Button.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(398, 326)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(384, 13)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = ""
        '
        'PeaksButton
        '
        Me.PeaksButton.Location = New System.Drawing.Point(586, 64)
        Me.PeaksButton.Name = "PeaksButton"
        Me.PeaksButton.Size = New System.Drawing.Size(180, 23)
        Me.PeaksButton.TabIndex = 73
        Me.PeaksButton.Text = "Peaks"
        Me.PeaksButton.UseVisualStyleBackColor = True
        '
        'ExploreButton
        '
        Me.ExploreButton.Location = New System.Drawing.Point(586, 6)
        Me.ExploreButton.Name = "ExploreButton"
        Me.ExploreButton.Size = New System.Drawing.Size(180, 23)
        Me.ExploreButton.TabIndex = 74
        Me.ExploreButton.Text = "Explore"
        Me.ExploreButton.UseVisualStyleBackColor = True
        '
        'ResultsLabel
        '
        Me.ResultsLabel.AutoSize = True
        Me.ResultsLabel.Location = New System.Drawing.Point(398, 288)
        Me.ResultsLabel.Name = "ResultsLabel"
        Me.ResultsLabel.Size = New System.Drawing.Size(384, 13)
        Me.ResultsLabel.TabIndex = 75
        Me.ResultsLabel.Text = "Results:"
        '
        'RelateToBox
        '
        Me.RelateToBox.Location = New System.Drawing.Point(156, 290)
        Me.RelateToBox.Name = "RelateToBox"
        Me.RelateToBox.Size = New System.Drawing.Size(234, 20)
        Me.RelateToBox.TabIndex = 76
        '
        'FitButton
        '
        Me.FitButton.Location = New System.Drawing.Point(398, 6)
        Me.FitButton.Name = "FitButton"
        Me.FitButton.Size = New System.Drawing.Size(180, 23)
        Me.FitButton.TabIndex = 77
        Me.FitButton.Text = "Fit"
        Me.FitButton.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(398, 211)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(145, 13)
        Me.Label23.TabIndex = 78
        Me.Label23.Text = "Alt peakset name:"
        '
        'AltPeaksetNameBox
        '
        Me.AltPeaksetNameBox.Location = New System.Drawing.Point(548, 208)
        Me.AltPeaksetNameBox.Name = "AltPeaksetNameBox"
        Me.AltPeaksetNameBox.Size = New System.Drawing.Size(234, 20)
        Me.AltPeaksetNameBox.TabIndex = 79
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(398, 237)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(145, 13)
        Me.Label24.TabIndex = 80
        Me.Label24.Text = "Alt log 2 fold difference:"
        '
        'AltLog2fdBox
        '
        Me.AltLog2fdBox.Location = New System.Drawing.Point(548, 234)
        Me.AltLog2fdBox.Name = "AltLog2fdBox"
        Me.AltLog2fdBox.Size = New System.Drawing.Size(234, 20)
        Me.AltLog2fdBox.TabIndex = 81
        '
        'AltMonitorCheck
        '
        Me.AltMonitorCheck.AutoSize = True
        Me.AltMonitorCheck.Location = New System.Drawing.Point(398, 260)
        Me.AltMonitorCheck.Name = "AltMonitorCheck"
        Me.AltMonitorCheck.Size = New System.Drawing.Size(384, 17)
        Me.AltMonitorCheck.TabIndex = 82
        Me.AltMonitorCheck.Text = "Alt monitor"
        Me.AltMonitorCheck.UseVisualStyleBackColor = True
        '
        'AltExtraStatusLabel
        '
        Me.AltExtraStatusLabel.AutoSize = True
        Me.AltExtraStatusLabel.Location = New System.Drawing.Point(398, 357)
        Me.AltExtraStatusLabel.Name = "AltExtraStatusLabel"
        Me.AltExtraStatusLabel.Size = New System.Drawing.Size(384, 13)
        Me.AltExtraStatusLabel.TabIndex = 83
        Me.AltExtraStatusLabel.Text = "Alt extra status"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(85, 539)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(200, 13)
        Me.Label25.TabIndex = 84
        Me.Label25.Text = ""
        '
        'TutorialPointerPanel
        '
        Me.TutorialPointerPanel.Location = New System.Drawing.Point(290, 530)
        Me.TutorialPointerPanel.Name = "TutorialPointerPanel"
        Me.TutorialPointerPanel.Size = New System.Drawing.Size(32, 23)
        Me.TutorialPointerPanel.TabIndex = 85
        '
        'AltPictureBox2
        '
        Me.AltPictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.AltPictureBox2.Name = "AltPictureBox2"
        Me.AltPictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.AltPictureBox2.TabIndex = 86
        '
        'AltPictureBox1
        '
        Me.AltPictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.AltPictureBox1.Name = "AltPictureBox1"
        Me.AltPictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.AltPictureBox1.TabIndex = 87
        '
        'GtPictureBox1
        '
        Me.GtPictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.GtPictureBox1.Name = "GtPictureBox1"
        Me.GtPictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.GtPictureBox1.TabIndex = 88
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.TabIndex = 89
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.TabIndex = 90
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(12, 530)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.TabIndex = 91
        '
        'AltPictureBox3
        '
        Me.AltPictureBox3.Location = New System.Drawing.Point(3, 3)
        Me.AltPictureBox3.Name = "AltPictureBox3"
        Me.AltPictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.AltPictureBox3.TabIndex = 92
        '
        'ShowHintButton
        '
        Me.ShowHintButton.Location = New System.Drawing.Point(52, 535)
        Me.ShowHintButton.Name = "ShowHintButton"
        Me.ShowHintButton.Size = New System.Drawing.Size(25, 22)
        Me.ShowHintButton.TabIndex = 93
        Me.ShowHintButton.Text = "?"
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'ExitButton
        '
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ExitButton.Location = New System.Drawing.Point(718, 530)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(90, 30)
        Me.ExitButton.TabIndex = 94
        Me.ExitButton.Text = "Close"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'PeakAnalysisForm
        '
        Me.ClientSize = New System.Drawing.Size(820, 574)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TutorialPointerPanel)
        Me.Controls.Add(Me.ExitButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "PeakAnalysisForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Find peaks"
        CType(Me.AltPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AltPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GtPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AltPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControl1.PerformLayout()
        Me.AltTab.ResumeLayout(False)
        Me.AltTab.PerformLayout()
        Me.GtTab.ResumeLayout(False)
        Me.GtTab.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.AltPanel2.ResumeLayout(False)
        Me.AltPanel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.AltPanel1.ResumeLayout(False)
        Me.AltPanel1.PerformLayout()
        Me.AltPanel3.ResumeLayout(False)
        Me.AltPanel3.PerformLayout()
        Me.GtPanel1.ResumeLayout(False)
        Me.GtPanel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TutorialPointerPanel.ResumeLayout(False)
        Me.TutorialPointerPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
