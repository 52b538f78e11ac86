' Builds the workbench's main window and declares the fields its code works through.
' InitializeComponent creates every control it lays out: three read-only grids for datasets,
' region sets and gene sets down the left edge, each with a button beneath it, then a four-column
' grid of action buttons with a white LabDesk panel below. It also adds a status label and a
' messagePanel holding a text log, an input box and a send button, and enables a 500 ms timer.
' Each WithEvents field lets handlers with Handles clauses bind to whatever object it holds. The
' remaining fields hold flags, indexes, paths and thread references shared by the form's methods.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DsetView = New System.Windows.Forms.DataGridView()
        Me.btnLoadDataset = New System.Windows.Forms.Button()
        Me.RsetView = New System.Windows.Forms.DataGridView()
        Me.btnLoadRegions = New System.Windows.Forms.Button()
        Me.btnDescribeRegions = New System.Windows.Forms.Button()
        Me.gsetView = New System.Windows.Forms.DataGridView()
        Me.btnImportGeneset = New System.Windows.Forms.Button()
        Me.btnTransformDataset = New System.Windows.Forms.Button()
        Me.btnTransforRegionset = New System.Windows.Forms.Button()
        Me.btnAnnotate = New System.Windows.Forms.Button()
        Me.btnPair = New System.Windows.Forms.Button()
        Me.btnSortPositions = New System.Windows.Forms.Button()
        Me.btnScorePositions = New System.Windows.Forms.Button()
        Me.btnGeneOverlap = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.btnPattern = New System.Windows.Forms.Button()
        Me.btnGlobalCorr = New System.Windows.Forms.Button()
        Me.btnCluster = New System.Windows.Forms.Button()
        Me.btnClusterParameters = New System.Windows.Forms.Button()
        Me.btnMasterSettings = New System.Windows.Forms.Button()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.btnFeedback = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.btnPeakFind = New System.Windows.Forms.Button()
        Me.btnGatePositions = New System.Windows.Forms.Button()
        Me.btnQuantify = New System.Windows.Forms.Button()
        Me.btnNormalize = New System.Windows.Forms.Button()
        Me.btnMatchedControls = New System.Windows.Forms.Button()
        Me.btnCalculatePositions = New System.Windows.Forms.Button()
        Me.btnRandomize = New System.Windows.Forms.Button()
        Me.btnExtractRegionsFromAnnotation = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.btnExportDataset = New System.Windows.Forms.Button()
        Me.btnCooccurence = New System.Windows.Forms.Button()
        Me.btnWizard = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.btnProjector = New System.Windows.Forms.Button()
        Me.btnSnapshot = New System.Windows.Forms.Button()
        Me.LabDesk = New System.Windows.Forms.Panel()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.messagePanel = New System.Windows.Forms.Panel()
        Me.MainTimer = New System.Windows.Forms.Timer()
        Me.rtbSqueaks = New System.Windows.Forms.RichTextBox()
        Me.txtWriteSqueak = New System.Windows.Forms.TextBox()
        Me.btnSendSqueak = New System.Windows.Forms.Button()
        Me.messagePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'DsetView
        '
        Me.DsetView.AllowUserToAddRows = False
        Me.DsetView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DsetView.Columns.Add("DsetViewName", "Datasets")
        Me.DsetView.Columns(0).AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DsetView.ReadOnly = True
        Me.DsetView.RowHeadersVisible = False
        Me.DsetView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DsetView.Location = New System.Drawing.Point(12, 12)
        Me.DsetView.Name = "DsetView"
        Me.DsetView.Size = New System.Drawing.Size(240, 150)
        Me.DsetView.TabIndex = 0
        '
        'btnLoadDataset
        '
        Me.btnLoadDataset.Location = New System.Drawing.Point(12, 166)
        Me.btnLoadDataset.Name = "btnLoadDataset"
        Me.btnLoadDataset.Size = New System.Drawing.Size(240, 25)
        Me.btnLoadDataset.TabIndex = 1
        Me.btnLoadDataset.Text = "Load dataset"
        Me.btnLoadDataset.UseVisualStyleBackColor = True
        '
        'RsetView
        '
        Me.RsetView.AllowUserToAddRows = False
        Me.RsetView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RsetView.Columns.Add("RsetViewName", "Region sets")
        Me.RsetView.Columns(0).AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.RsetView.ReadOnly = True
        Me.RsetView.RowHeadersVisible = False
        Me.RsetView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RsetView.Location = New System.Drawing.Point(12, 200)
        Me.RsetView.Name = "RsetView"
        Me.RsetView.Size = New System.Drawing.Size(240, 150)
        Me.RsetView.TabIndex = 2
        '
        'btnLoadRegions
        '
        Me.btnLoadRegions.Location = New System.Drawing.Point(12, 354)
        Me.btnLoadRegions.Name = "btnLoadRegions"
        Me.btnLoadRegions.Size = New System.Drawing.Size(240, 25)
        Me.btnLoadRegions.TabIndex = 3
        Me.btnLoadRegions.Text = "Load regions"
        Me.btnLoadRegions.UseVisualStyleBackColor = True
        '
        'btnDescribeRegions
        '
        Me.btnDescribeRegions.Location = New System.Drawing.Point(12, 383)
        Me.btnDescribeRegions.Name = "btnDescribeRegions"
        Me.btnDescribeRegions.Size = New System.Drawing.Size(240, 25)
        Me.btnDescribeRegions.TabIndex = 4
        Me.btnDescribeRegions.Text = "Describe region set"
        Me.btnDescribeRegions.UseVisualStyleBackColor = True
        '
        'gsetView
        '
        Me.gsetView.AllowUserToAddRows = False
        Me.gsetView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gsetView.Columns.Add("gsetViewName", "Gene sets")
        Me.gsetView.Columns(0).AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.gsetView.ReadOnly = True
        Me.gsetView.RowHeadersVisible = False
        Me.gsetView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gsetView.Location = New System.Drawing.Point(12, 420)
        Me.gsetView.Name = "gsetView"
        Me.gsetView.Size = New System.Drawing.Size(240, 120)
        Me.gsetView.TabIndex = 5
        '
        'btnImportGeneset
        '
        Me.btnImportGeneset.Location = New System.Drawing.Point(12, 544)
        Me.btnImportGeneset.Name = "btnImportGeneset"
        Me.btnImportGeneset.Size = New System.Drawing.Size(240, 25)
        Me.btnImportGeneset.TabIndex = 6
        Me.btnImportGeneset.Text = "Import gene set"
        Me.btnImportGeneset.UseVisualStyleBackColor = True
        '
        'btnTransformDataset
        '
        Me.btnTransformDataset.Location = New System.Drawing.Point(270, 12)
        Me.btnTransformDataset.Name = "btnTransformDataset"
        Me.btnTransformDataset.Size = New System.Drawing.Size(170, 25)
        Me.btnTransformDataset.TabIndex = 7
        Me.btnTransformDataset.Text = "Transform dataset"
        Me.btnTransformDataset.UseVisualStyleBackColor = True
        '
        'btnTransforRegionset
        '
        Me.btnTransforRegionset.Location = New System.Drawing.Point(445, 12)
        Me.btnTransforRegionset.Name = "btnTransforRegionset"
        Me.btnTransforRegionset.Size = New System.Drawing.Size(170, 25)
        Me.btnTransforRegionset.TabIndex = 8
        Me.btnTransforRegionset.Text = "Transform region set"
        Me.btnTransforRegionset.UseVisualStyleBackColor = True
        '
        'btnAnnotate
        '
        Me.btnAnnotate.Location = New System.Drawing.Point(620, 12)
        Me.btnAnnotate.Name = "btnAnnotate"
        Me.btnAnnotate.Size = New System.Drawing.Size(170, 25)
        Me.btnAnnotate.TabIndex = 9
        Me.btnAnnotate.Text = "Annotate"
        Me.btnAnnotate.UseVisualStyleBackColor = True
        '
        'btnPair
        '
        Me.btnPair.Location = New System.Drawing.Point(795, 12)
        Me.btnPair.Name = "btnPair"
        Me.btnPair.Size = New System.Drawing.Size(170, 25)
        Me.btnPair.TabIndex = 10
        Me.btnPair.Text = "Pair region sets"
        Me.btnPair.UseVisualStyleBackColor = True
        '
        'btnSortPositions
        '
        Me.btnSortPositions.Location = New System.Drawing.Point(270, 42)
        Me.btnSortPositions.Name = "btnSortPositions"
        Me.btnSortPositions.Size = New System.Drawing.Size(170, 25)
        Me.btnSortPositions.TabIndex = 11
        Me.btnSortPositions.Text = "Sort positions"
        Me.btnSortPositions.UseVisualStyleBackColor = True
        '
        'btnScorePositions
        '
        Me.btnScorePositions.Location = New System.Drawing.Point(445, 42)
        Me.btnScorePositions.Name = "btnScorePositions"
        Me.btnScorePositions.Size = New System.Drawing.Size(170, 25)
        Me.btnScorePositions.TabIndex = 12
        Me.btnScorePositions.Text = "Score positions"
        Me.btnScorePositions.UseVisualStyleBackColor = True
        '
        'btnGeneOverlap
        '
        Me.btnGeneOverlap.Location = New System.Drawing.Point(620, 42)
        Me.btnGeneOverlap.Name = "btnGeneOverlap"
        Me.btnGeneOverlap.Size = New System.Drawing.Size(170, 25)
        Me.btnGeneOverlap.TabIndex = 13
        Me.btnGeneOverlap.Text = "Gene overlap"
        Me.btnGeneOverlap.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(795, 42)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(170, 25)
        Me.Button36.TabIndex = 14
        Me.Button36.Text = "Previous gene names"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'btnPattern
        '
        Me.btnPattern.Location = New System.Drawing.Point(270, 72)
        Me.btnPattern.Name = "btnPattern"
        Me.btnPattern.Size = New System.Drawing.Size(170, 25)
        Me.btnPattern.TabIndex = 15
        Me.btnPattern.Text = "Pattern search"
        Me.btnPattern.UseVisualStyleBackColor = True
        '
        'btnGlobalCorr
        '
        Me.btnGlobalCorr.Location = New System.Drawing.Point(445, 72)
        Me.btnGlobalCorr.Name = "btnGlobalCorr"
        Me.btnGlobalCorr.Size = New System.Drawing.Size(170, 25)
        Me.btnGlobalCorr.TabIndex = 16
        Me.btnGlobalCorr.Text = "Global correlation"
        Me.btnGlobalCorr.UseVisualStyleBackColor = True
        '
        'btnCluster
        '
        Me.btnCluster.Location = New System.Drawing.Point(620, 72)
        Me.btnCluster.Name = "btnCluster"
        Me.btnCluster.Size = New System.Drawing.Size(170, 25)
        Me.btnCluster.TabIndex = 17
        Me.btnCluster.Text = "Cluster"
        Me.btnCluster.UseVisualStyleBackColor = True
        '
        'btnClusterParameters
        '
        Me.btnClusterParameters.Location = New System.Drawing.Point(795, 72)
        Me.btnClusterParameters.Name = "btnClusterParameters"
        Me.btnClusterParameters.Size = New System.Drawing.Size(170, 25)
        Me.btnClusterParameters.TabIndex = 18
        Me.btnClusterParameters.Text = "Cluster parameters"
        Me.btnClusterParameters.UseVisualStyleBackColor = True
        '
        'btnMasterSettings
        '
        Me.btnMasterSettings.Location = New System.Drawing.Point(270, 102)
        Me.btnMasterSettings.Name = "btnMasterSettings"
        Me.btnMasterSettings.Size = New System.Drawing.Size(170, 25)
        Me.btnMasterSettings.TabIndex = 19
        Me.btnMasterSettings.Text = "Settings"
        Me.btnMasterSettings.UseVisualStyleBackColor = True
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(445, 102)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(170, 25)
        Me.btnAbout.TabIndex = 20
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'btnFeedback
        '
        Me.btnFeedback.Location = New System.Drawing.Point(620, 102)
        Me.btnFeedback.Name = "btnFeedback"
        Me.btnFeedback.Size = New System.Drawing.Size(170, 25)
        Me.btnFeedback.TabIndex = 21
        Me.btnFeedback.Text = "Feedback"
        Me.btnFeedback.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(795, 102)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(170, 25)
        Me.Button37.TabIndex = 22
        Me.Button37.Text = "Register"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(270, 132)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(170, 25)
        Me.Button38.TabIndex = 23
        Me.Button38.Text = "Browse datasets"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'btnPeakFind
        '
        Me.btnPeakFind.Location = New System.Drawing.Point(445, 132)
        Me.btnPeakFind.Name = "btnPeakFind"
        Me.btnPeakFind.Size = New System.Drawing.Size(170, 25)
        Me.btnPeakFind.TabIndex = 24
        Me.btnPeakFind.Text = "Find peaks"
        Me.btnPeakFind.UseVisualStyleBackColor = True
        '
        'btnGatePositions
        '
        Me.btnGatePositions.Location = New System.Drawing.Point(620, 132)
        Me.btnGatePositions.Name = "btnGatePositions"
        Me.btnGatePositions.Size = New System.Drawing.Size(170, 25)
        Me.btnGatePositions.TabIndex = 25
        Me.btnGatePositions.Text = "Gate positions"
        Me.btnGatePositions.UseVisualStyleBackColor = True
        '
        'btnQuantify
        '
        Me.btnQuantify.Location = New System.Drawing.Point(795, 132)
        Me.btnQuantify.Name = "btnQuantify"
        Me.btnQuantify.Size = New System.Drawing.Size(170, 25)
        Me.btnQuantify.TabIndex = 26
        Me.btnQuantify.Text = "Quantify"
        Me.btnQuantify.UseVisualStyleBackColor = True
        '
        'btnNormalize
        '
        Me.btnNormalize.Location = New System.Drawing.Point(270, 162)
        Me.btnNormalize.Name = "btnNormalize"
        Me.btnNormalize.Size = New System.Drawing.Size(170, 25)
        Me.btnNormalize.TabIndex = 27
        Me.btnNormalize.Text = "Normalize"
        Me.btnNormalize.UseVisualStyleBackColor = True
        '
        'btnMatchedControls
        '
        Me.btnMatchedControls.Location = New System.Drawing.Point(445, 162)
        Me.btnMatchedControls.Name = "btnMatchedControls"
        Me.btnMatchedControls.Size = New System.Drawing.Size(170, 25)
        Me.btnMatchedControls.TabIndex = 28
        Me.btnMatchedControls.Text = "Matched controls"
        Me.btnMatchedControls.UseVisualStyleBackColor = True
        '
        'btnCalculatePositions
        '
        Me.btnCalculatePositions.Location = New System.Drawing.Point(620, 162)
        Me.btnCalculatePositions.Name = "btnCalculatePositions"
        Me.btnCalculatePositions.Size = New System.Drawing.Size(170, 25)
        Me.btnCalculatePositions.TabIndex = 29
        Me.btnCalculatePositions.Text = "Calculate positions"
        Me.btnCalculatePositions.UseVisualStyleBackColor = True
        '
        'btnRandomize
        '
        Me.btnRandomize.Location = New System.Drawing.Point(795, 162)
        Me.btnRandomize.Name = "btnRandomize"
        Me.btnRandomize.Size = New System.Drawing.Size(170, 25)
        Me.btnRandomize.TabIndex = 30
        Me.btnRandomize.Text = "Randomize"
        Me.btnRandomize.UseVisualStyleBackColor = True
        '
        'btnExtractRegionsFromAnnotation
        '
        Me.btnExtractRegionsFromAnnotation.Location = New System.Drawing.Point(270, 192)
        Me.btnExtractRegionsFromAnnotation.Name = "btnExtractRegionsFromAnnotation"
        Me.btnExtractRegionsFromAnnotation.Size = New System.Drawing.Size(170, 25)
        Me.btnExtractRegionsFromAnnotation.TabIndex = 31
        Me.btnExtractRegionsFromAnnotation.Text = "Regions from annotation"
        Me.btnExtractRegionsFromAnnotation.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(445, 192)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(170, 25)
        Me.Button39.TabIndex = 32
        Me.Button39.Text = "Find and replace"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'btnExportDataset
        '
        Me.btnExportDataset.Location = New System.Drawing.Point(620, 192)
        Me.btnExportDataset.Name = "btnExportDataset"
        Me.btnExportDataset.Size = New System.Drawing.Size(170, 25)
        Me.btnExportDataset.TabIndex = 33
        Me.btnExportDataset.Text = "Export dataset"
        Me.btnExportDataset.UseVisualStyleBackColor = True
        '
        'btnCooccurence
        '
        Me.btnCooccurence.Location = New System.Drawing.Point(795, 192)
        Me.btnCooccurence.Name = "btnCooccurence"
        Me.btnCooccurence.Size = New System.Drawing.Size(170, 25)
        Me.btnCooccurence.TabIndex = 34
        Me.btnCooccurence.Text = "Co-occurrence"
        Me.btnCooccurence.UseVisualStyleBackColor = True
        '
        'btnWizard
        '
        Me.btnWizard.Location = New System.Drawing.Point(270, 222)
        Me.btnWizard.Name = "btnWizard"
        Me.btnWizard.Size = New System.Drawing.Size(170, 25)
        Me.btnWizard.TabIndex = 35
        Me.btnWizard.Text = "Wizard"
        Me.btnWizard.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(445, 222)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(170, 25)
        Me.Button40.TabIndex = 36
        Me.Button40.Text = "Password"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(620, 222)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(170, 25)
        Me.Button41.TabIndex = 37
        Me.Button41.Text = "Run on genome"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(620, 252)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(345, 25)
        Me.Button34.TabIndex = 38
        Me.Button34.Text = "Reduce parameter dimension"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(270, 252)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(170, 25)
        Me.Button35.TabIndex = 39
        Me.Button35.Text = "Organize datasets"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'btnProjector
        '
        Me.btnProjector.Location = New System.Drawing.Point(445, 252)
        Me.btnProjector.Name = "btnProjector"
        Me.btnProjector.Size = New System.Drawing.Size(170, 25)
        Me.btnProjector.TabIndex = 40
        Me.btnProjector.Text = "Projector"
        Me.btnProjector.UseVisualStyleBackColor = True
        '
        'btnSnapshot
        '
        Me.btnSnapshot.Location = New System.Drawing.Point(795, 222)
        Me.btnSnapshot.Name = "btnSnapshot"
        Me.btnSnapshot.Size = New System.Drawing.Size(170, 25)
        Me.btnSnapshot.TabIndex = 41
        Me.btnSnapshot.Text = "Snapshot"
        Me.btnSnapshot.UseVisualStyleBackColor = True
        '
        'LabDesk
        '
        Me.LabDesk.BackColor = System.Drawing.Color.White
        Me.LabDesk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabDesk.Location = New System.Drawing.Point(270, 292)
        Me.LabDesk.Name = "LabDesk"
        Me.LabDesk.Size = New System.Drawing.Size(695, 250)
        Me.LabDesk.TabIndex = 42
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(12, 590)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(600, 13)
        Me.lblStatus.TabIndex = 43
        Me.lblStatus.Text = "Ready"
        '
        'messagePanel
        '
        Me.messagePanel.Location = New System.Drawing.Point(980, 12)
        Me.messagePanel.Name = "messagePanel"
        Me.messagePanel.Size = New System.Drawing.Size(250, 465)
        Me.messagePanel.TabIndex = 44
        Me.messagePanel.Controls.Add(Me.rtbSqueaks)
        Me.messagePanel.Controls.Add(Me.txtWriteSqueak)
        Me.messagePanel.Controls.Add(Me.btnSendSqueak)
        '
        'rtbSqueaks
        '
        Me.rtbSqueaks.Location = New System.Drawing.Point(5, 5)
        Me.rtbSqueaks.Name = "rtbSqueaks"
        Me.rtbSqueaks.Size = New System.Drawing.Size(240, 400)
        Me.rtbSqueaks.TabIndex = 0
        '
        'txtWriteSqueak
        '
        Me.txtWriteSqueak.Location = New System.Drawing.Point(5, 410)
        Me.txtWriteSqueak.Name = "txtWriteSqueak"
        Me.txtWriteSqueak.Size = New System.Drawing.Size(240, 20)
        Me.txtWriteSqueak.TabIndex = 1
        '
        'btnSendSqueak
        '
        Me.btnSendSqueak.Location = New System.Drawing.Point(5, 435)
        Me.btnSendSqueak.Name = "btnSendSqueak"
        Me.btnSendSqueak.Size = New System.Drawing.Size(240, 25)
        Me.btnSendSqueak.TabIndex = 2
        Me.btnSendSqueak.Text = "Send message"
        Me.btnSendSqueak.UseVisualStyleBackColor = True
        '
        'MainTimer
        '
        Me.MainTimer.Enabled = True
        Me.MainTimer.Interval = 500
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(1240, 610)
        Me.Controls.Add(Me.DsetView)
        Me.Controls.Add(Me.btnLoadDataset)
        Me.Controls.Add(Me.RsetView)
        Me.Controls.Add(Me.btnLoadRegions)
        Me.Controls.Add(Me.btnDescribeRegions)
        Me.Controls.Add(Me.gsetView)
        Me.Controls.Add(Me.btnImportGeneset)
        Me.Controls.Add(Me.btnTransformDataset)
        Me.Controls.Add(Me.btnTransforRegionset)
        Me.Controls.Add(Me.btnAnnotate)
        Me.Controls.Add(Me.btnPair)
        Me.Controls.Add(Me.btnSortPositions)
        Me.Controls.Add(Me.btnScorePositions)
        Me.Controls.Add(Me.btnGeneOverlap)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.btnPattern)
        Me.Controls.Add(Me.btnGlobalCorr)
        Me.Controls.Add(Me.btnCluster)
        Me.Controls.Add(Me.btnClusterParameters)
        Me.Controls.Add(Me.btnMasterSettings)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.btnFeedback)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.btnPeakFind)
        Me.Controls.Add(Me.btnGatePositions)
        Me.Controls.Add(Me.btnQuantify)
        Me.Controls.Add(Me.btnNormalize)
        Me.Controls.Add(Me.btnMatchedControls)
        Me.Controls.Add(Me.btnCalculatePositions)
        Me.Controls.Add(Me.btnRandomize)
        Me.Controls.Add(Me.btnExtractRegionsFromAnnotation)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.btnExportDataset)
        Me.Controls.Add(Me.btnCooccurence)
        Me.Controls.Add(Me.btnWizard)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.btnProjector)
        Me.Controls.Add(Me.btnSnapshot)
        Me.Controls.Add(Me.LabDesk)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.messagePanel)
        Me.Name = "MainForm"
        Me.Text = "Sequencing data workbench"
        Me.messagePanel.ResumeLayout(False)
        Me.messagePanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' Like every WithEvents field, this one compiles to a property. Assigning a new Button
    ''' detaches Handles-clause handlers from the old instance and attaches them to the new one, and
    ''' assigning Nothing detaches them. InitializeComponent places it at (12, 166), 4 px under
    ''' DsetView, whose 150 px height ends at y 162.
    ''' </summary>
    Friend WithEvents btnLoadDataset As System.Windows.Forms.Button
    Friend WithEvents txtStart As System.Windows.Forms.TextBox
    Friend WithEvents txtEnd As System.Windows.Forms.TextBox
    Friend WithEvents cmbChr As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Sits at y 383, 4 px below btnLoadRegions (354 + 25 = 379). The region-set grid's two buttons
    ''' therefore stack under RsetView with the same 4 px gap used beneath DsetView.
    ''' </summary>
    Friend WithEvents btnDescribeRegions As System.Windows.Forms.Button
    Friend WithEvents btnMoveRight As System.Windows.Forms.Button
    Friend WithEvents btnMoveLeft As System.Windows.Forms.Button
    Friend WithEvents btnZoomIn As System.Windows.Forms.Button
    Friend WithEvents btnZoomOut As System.Windows.Forms.Button
    ''' <summary>
    ''' Third column, fifth row of the button grid. The grid starts at (270, 12) and steps 175 px
    ''' per column (170 width plus 5 gap) and 30 px per row (25 height plus 5 gap), so x = 270 + 2 ×
    ''' 175 = 620 and y = 12 + 4 × 30 = 132.
    ''' </summary>
    Friend WithEvents btnGatePositions As System.Windows.Forms.Button
    Friend WithEvents btnIndiviTracks As System.Windows.Forms.Button
    ''' <summary>
    ''' First button of the grid's second row, at (270, 42) with TabIndex 11. Grid buttons take
    ''' TabIndex 7 onward row by row, left to right, through Button41 at 37, so Tab moves across a
    ''' row before dropping to the next.
    ''' </summary>
    Friend WithEvents btnSortPositions As System.Windows.Forms.Button
    ''' <summary>
    ''' Read-only grid with one column named DsetViewName. Columns.Add runs first, so Columns(0)
    ''' refers to that column, and Fill stretches it across the full 240 px because row headers are
    ''' hidden. AllowUserToAddRows = False keeps out the trailing blank new row, so Rows.Count
    ''' equals the number of rows added by code. FullRowSelect makes a click select the whole row.
    ''' </summary>
    Friend WithEvents DsetView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Set up the same way as DsetView, with column RsetViewName titled Region sets, at (12, 200).
    ''' The 9 px gap above it separates it from btnLoadDataset, which ends at y 191.
    ''' </summary>
    Friend WithEvents RsetView As System.Windows.Forms.DataGridView
    Friend WithEvents btnRemoveDataset As System.Windows.Forms.Button
    Friend WithEvents btnRemoveRegions As System.Windows.Forms.Button
    Friend WithEvents btnRenameDataset As System.Windows.Forms.Button
    Friend WithEvents btnRenameRegions As System.Windows.Forms.Button
    Friend WithEvents btnDsetUp As System.Windows.Forms.Button
    Friend WithEvents btnDsetDown As System.Windows.Forms.Button
    Friend WithEvents btnRsetDown As System.Windows.Forms.Button
    Friend WithEvents btnRsetUp As System.Windows.Forms.Button
    ''' <summary>
    ''' Placed at (12, 354), 4 px under RsetView, whose bottom edge is 200 + 150 = 350.
    ''' </summary>
    Friend WithEvents btnLoadRegions As System.Windows.Forms.Button
    ''' <summary>
    ''' White panel with a single border at (270, 292), 695 by 250 px. Its right edge at 965 lines
    ''' up with the last button column (795 + 170). Its top sits 15 px under the lowest button row,
    ''' which ends at 252 + 25 = 277. It gets no child controls here, so anything shown on it has to
    ''' be added at run time.
    ''' </summary>
    Friend WithEvents LabDesk As System.Windows.Forms.Panel
    Friend WithEvents btnDescribeDataset As System.Windows.Forms.Button
    Friend WithEvents cmbDownloadGeneset As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Set up like the other two grids but 120 px tall instead of 150, spanning y 420 to 540. That
    ''' leaves room for btnImportGeneset at 544, which ends at 569, above lblStatus at 590 and
    ''' inside the 610 px client height.
    ''' </summary>
    Friend WithEvents gsetView As System.Windows.Forms.DataGridView
    Friend WithEvents btnImportGeneset As System.Windows.Forms.Button
    Friend WithEvents btnRenameGeneset As System.Windows.Forms.Button
    Friend WithEvents btnRemoveGeneset As System.Windows.Forms.Button
    ''' <summary>
    ''' Opens the seventh row at (270, 192) with TabIndex 31, because 12 + 6 × 30 = 192.
    ''' </summary>
    Friend WithEvents btnExtractRegionsFromAnnotation As System.Windows.Forms.Button
    ''' <summary>
    ''' Last column of the fifth row at (795, 132), TabIndex 26, which closes that row before
    ''' btnNormalize starts the sixth.
    ''' </summary>
    Friend WithEvents btnQuantify As System.Windows.Forms.Button
    Friend WithEvents btnLineTracks As System.Windows.Forms.Button
    Friend WithEvents btnAverageTracks As System.Windows.Forms.Button
    Friend WithEvents btnAnnotationTracks As System.Windows.Forms.Button
    Friend WithEvents btnExportDataset As System.Windows.Forms.Button
    Friend WithEvents BtnXYscatter As System.Windows.Forms.Button
    Friend WithEvents btnHistogram As System.Windows.Forms.Button
    Friend WithEvents cmbSearchGene As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Third column of the sixth row at (620, 162), between btnMatchedControls and btnRandomize in
    ''' both position and TabIndex (28, 29, 30).
    ''' </summary>
    Friend WithEvents btnCalculatePositions As System.Windows.Forms.Button
    Friend WithEvents btnColocalize As System.Windows.Forms.Button
    Friend WithEvents btnColocalizeGeneset As System.Windows.Forms.Button
    Friend WithEvents btnAnnotate As System.Windows.Forms.Button
    Friend WithEvents btnMatchedControls As System.Windows.Forms.Button
    Friend WithEvents btnExportRegions As System.Windows.Forms.Button
    Friend WithEvents btnScorePositions As System.Windows.Forms.Button
    Friend WithEvents btnPeakFind As System.Windows.Forms.Button
    Friend WithEvents btnOverview As System.Windows.Forms.Button
    Friend WithEvents btnCluster As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnDeleteSession As System.Windows.Forms.Button
    Friend WithEvents btnSaveSession As System.Windows.Forms.Button
    Friend WithEvents btnLoadSession As System.Windows.Forms.Button
    ''' <summary>
    ''' Placed in the eighth row at (795, 222) but given TabIndex 41, the last in the grid. Tab
    ''' therefore visits Button34, Button35 and btnProjector on the row below before coming back up
    ''' to it, then moves on to LabDesk at 42.
    ''' </summary>
    Friend WithEvents btnSnapshot As System.Windows.Forms.Button
    Friend WithEvents btnTrashElements As System.Windows.Forms.Button
    Friend WithEvents navPanel As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents lblRsetGuide As System.Windows.Forms.Label
    Friend WithEvents lblDsetGuide As System.Windows.Forms.Label
    Friend WithEvents lblGsetGuide As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents btnRedraw As System.Windows.Forms.Button
    Friend WithEvents btnPCScatter As System.Windows.Forms.Button
    Friend WithEvents btnRatiometricIndivitracks As System.Windows.Forms.Button
    Friend WithEvents btnObsExp As System.Windows.Forms.Button
    Friend WithEvents btnDuplicate As System.Windows.Forms.Button
    Friend WithEvents btnNewSingleTracks As System.Windows.Forms.Button
    ''' <summary>
    ''' Second column of the third row at (445, 72); 270 + 175 = 445 and 12 + 2 × 30 = 72.
    ''' </summary>
    Friend WithEvents btnGlobalCorr As System.Windows.Forms.Button
    Friend WithEvents btnNormalize As System.Windows.Forms.Button
    Friend WithEvents btnDensiogram As System.Windows.Forms.Button
    Friend WithEvents btnBoxplot As System.Windows.Forms.Button
    Friend WithEvents btnBarPlot As System.Windows.Forms.Button
    Friend WithEvents btnLinePlot As System.Windows.Forms.Button
    Friend WithEvents btnXPplot As System.Windows.Forms.Button
    Friend WithEvents btnNormXP As System.Windows.Forms.Button
    Friend WithEvents btnExportGeneset As System.Windows.Forms.Button
    Friend WithEvents btnCooccurence As System.Windows.Forms.Button
    Friend WithEvents btnPhantom As System.Windows.Forms.Button
    ''' <summary>
    ''' Top-left of the action-button grid at (270, 12), level with DsetView's top. The grid starts
    ''' 18 px right of the 240 px left column, which ends at x 252.
    ''' </summary>
    Friend WithEvents btnTransformDataset As System.Windows.Forms.Button
    ''' <summary>
    ''' Second column of the first row at (445, 12), 5 px right of btnTransformDataset, which ends
    ''' at 440.
    ''' </summary>
    Friend WithEvents btnTransforRegionset As System.Windows.Forms.Button
    Friend WithEvents btnTasks As System.Windows.Forms.Button
    ''' <summary>
    ''' Third column of the second row at (620, 42), TabIndex 13, next to Button36 at 14.
    ''' </summary>
    Friend WithEvents btnGeneOverlap As System.Windows.Forms.Button
    Friend WithEvents btnStudyOverlap As System.Windows.Forms.Button
    Friend WithEvents btnPie As System.Windows.Forms.Button
    Friend WithEvents btnRandomize As System.Windows.Forms.Button
    Friend WithEvents btnMasterSettings As System.Windows.Forms.Button
    Friend WithEvents NavBackground As System.Windows.Forms.Panel
    Friend WithEvents btnZoom As System.Windows.Forms.Button
    Friend WithEvents txtWindow As System.Windows.Forms.TextBox
    Friend WithEvents btnPattern As System.Windows.Forms.Button
    Friend WithEvents btnParameterHeatMaps As System.Windows.Forms.Button
    Friend WithEvents btnParameterPlot As System.Windows.Forms.Button
    Friend WithEvents btnOverlayTrack As System.Windows.Forms.Button
    Friend WithEvents inspectorPanel As System.Windows.Forms.Panel
    Friend WithEvents lblTitleInsp As System.Windows.Forms.Label
    Friend WithEvents rtbUserNotes As System.Windows.Forms.RichTextBox
    Friend WithEvents btnMinimizeInspector As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents rtbDescription As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Holds rtbSqueaks, txtWriteSqueak and btnSendSqueak, whose Locations are relative to the
    ''' panel, not the form. Its layout is suspended together with the form's and resumed first,
    ''' with ResumeLayout(False) followed by PerformLayout, so one layout pass runs once all three
    ''' children are in place. At x 980 and 250 px wide it ends at 1230, 10 px inside the 1240 px
    ''' client width.
    ''' </summary>
    Friend WithEvents messagePanel As System.Windows.Forms.Panel
    Friend WithEvents btnMinimizeMessages As System.Windows.Forms.Button
    Friend WithEvents btnMinizeNav As System.Windows.Forms.Button
    Friend WithEvents btnMaximizeNav As System.Windows.Forms.Button
    Friend WithEvents btnMaximizeInspector As System.Windows.Forms.Button
    Friend WithEvents btnMaximizeMessages As System.Windows.Forms.Button
    Friend WithEvents btnAlignLeft As System.Windows.Forms.Button
    Friend WithEvents btnAlignRight As System.Windows.Forms.Button
    Friend WithEvents btnAlignTop As System.Windows.Forms.Button
    Friend WithEvents btnAlignBottom As System.Windows.Forms.Button
    Friend WithEvents btnDistrHorisontal As System.Windows.Forms.Button
    Friend WithEvents btnVertical As System.Windows.Forms.Button
    Friend WithEvents memoryBox As System.Windows.Forms.PictureBox
    Friend WithEvents CPUbox As System.Windows.Forms.PictureBox
    Friend WithEvents btnClusterParameters As System.Windows.Forms.Button
    Friend WithEvents btnIncrementRset As System.Windows.Forms.Button
    Friend WithEvents btnIncrementDset As System.Windows.Forms.Button
    Friend WithEvents lstRecentSessions As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Last column of the first row at (795, 12). Its right edge at 965 is the grid's right limit,
    ''' 15 px left of messagePanel at 980.
    ''' </summary>
    Friend WithEvents btnPair As System.Windows.Forms.Button
    ''' <summary>
    ''' Starts with the text Ready at (12, 590). AutoSize = True makes the label size itself to its
    ''' text, so the 600 by 13 Size set after it does not fix its width; longer status text widens
    ''' it to the right.
    ''' </summary>
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents btnFreezeAll As System.Windows.Forms.Button
    Friend WithEvents btnAddNote As System.Windows.Forms.Button
    Friend WithEvents btnDecrementDset As System.Windows.Forms.Button
    Friend WithEvents btnDecrementRset As System.Windows.Forms.Button
    Friend WithEvents testPanel As System.Windows.Forms.Panel
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents lblPlotGuide As System.Windows.Forms.Label
    Friend WithEvents lblRsetGuideExtra As System.Windows.Forms.Label
    Friend WithEvents lblGsetGuideExtra As System.Windows.Forms.Label
    Friend WithEvents lblDsetGuideExtra As System.Windows.Forms.Label
    Friend WithEvents lblPlotGuideExtra As System.Windows.Forms.Label
    Friend WithEvents btnTutorial As System.Windows.Forms.Button
    Friend WithEvents btnDuplicateRset As System.Windows.Forms.Button
    Friend WithEvents inspectorProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents pbMemory As System.Windows.Forms.PictureBox
    Friend WithEvents btnAverageGraph As System.Windows.Forms.Button
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents btnGraph As System.Windows.Forms.Button
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents lblUpgradeAvailable As System.Windows.Forms.Label
    Friend WithEvents rbtMinusStrand As System.Windows.Forms.RadioButton
    Friend WithEvents rbtPlusStrand As System.Windows.Forms.RadioButton
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents btnFeedback As System.Windows.Forms.Button
    Friend WithEvents btnOptions As System.Windows.Forms.Button
    Friend WithEvents chkOverlay As System.Windows.Forms.CheckBox
    Friend WithEvents chkPlotElementIcons As System.Windows.Forms.CheckBox
    Friend WithEvents chkNavTools As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowMessages As System.Windows.Forms.CheckBox
    Friend WithEvents chkSnapTogrid As System.Windows.Forms.CheckBox
    Friend WithEvents chkSnapToElements As System.Windows.Forms.CheckBox
    Friend WithEvents chkInspector As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintDescriptions As System.Windows.Forms.CheckBox
    Friend WithEvents cmbResolution As System.Windows.Forms.ComboBox
    Friend WithEvents chkAutosave As System.Windows.Forms.CheckBox
    Friend WithEvents txtAutosaveInterval As System.Windows.Forms.TextBox
    Friend WithEvents cmbFont As System.Windows.Forms.ComboBox
    Friend WithEvents chkShowGrid As System.Windows.Forms.CheckBox
    Friend WithEvents OptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents btnExitOptions As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents dtpMessagesFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpMessagesTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtMessagesFilterByKeyword As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Bottom child of messagePanel at panel-relative y 435. With a height of 25 it ends at 460,
    ''' leaving 5 px of the panel's 465 px height, which matches the 5 px left margin shared by all
    ''' three children.
    ''' </summary>
    Friend WithEvents btnSendSqueak As System.Windows.Forms.Button
    ''' <summary>
    ''' Single-line input at panel y 410, 5 px under rtbSqueaks (5 + 400 = 405). Its TabIndex 1
    ''' orders it only among the panel's children, after rtbSqueaks at 0 and before btnSendSqueak at
    ''' 2.
    ''' </summary>
    Friend WithEvents txtWriteSqueak As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Largest child of messagePanel, 240 by 400 at panel offset (5, 5). No read-only or scroll
    ''' settings are given here, so it keeps RichTextBox defaults, including accepting typed input.
    ''' </summary>
    Friend WithEvents rtbSqueaks As System.Windows.Forms.RichTextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents txtNameForMessages As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailForMessages As System.Windows.Forms.TextBox
    Friend WithEvents txtAliasForMessages As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents chkUseNameForMessages As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseMailForMessages As System.Windows.Forms.CheckBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents chkFilterMessages As System.Windows.Forms.CheckBox
    Friend WithEvents MessagesIdentityPanel As System.Windows.Forms.Panel
    Friend WithEvents MessagesFilterPanel As System.Windows.Forms.Panel
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents txtMessagesFilterByUsers As System.Windows.Forms.TextBox
    Friend WithEvents MessagesUserInfoPanel As System.Windows.Forms.Panel
    Friend WithEvents pcbUserStar1 As System.Windows.Forms.PictureBox
    Friend WithEvents pcbUserStar2 As System.Windows.Forms.PictureBox
    Friend WithEvents pcbUserStar3 As System.Windows.Forms.PictureBox
    Friend WithEvents pcbUserStar4 As System.Windows.Forms.PictureBox
    Friend WithEvents pcbUserStar5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents MessagesBookmarksPanel As System.Windows.Forms.Panel
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents MessagesHotTopicsPanel As System.Windows.Forms.Panel
    Friend WithEvents lsbMessagesHotTopics As System.Windows.Forms.ListBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents txtSqueakSenderInfo As System.Windows.Forms.TextBox
    Friend WithEvents pbxBookmark As System.Windows.Forms.PictureBox
    Friend WithEvents lblSendingMessage As System.Windows.Forms.Label
    Friend WithEvents lblSynchronizing As System.Windows.Forms.Label
    Friend WithEvents btnReplySqueak As System.Windows.Forms.Button
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents pbxShowOnlyBookmarked As System.Windows.Forms.PictureBox
    Friend WithEvents pbxShowThreads As System.Windows.Forms.PictureBox
    Friend WithEvents pbxShowAllSqueaks As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSqueaksOnline As System.Windows.Forms.PictureBox
    Friend WithEvents txtSqueakKeyword As System.Windows.Forms.TextBox
    Friend WithEvents rbtHotTopicsAll As System.Windows.Forms.RadioButton
    Friend WithEvents rbtHotTopicsRecent As System.Windows.Forms.RadioButton
    Friend WithEvents rbtHotUsers As System.Windows.Forms.RadioButton
    Friend WithEvents rbtHotSqueaks As System.Windows.Forms.RadioButton
    Friend WithEvents txtShowMaxSqueaks As System.Windows.Forms.TextBox
    Friend WithEvents chkShowMaxSqueaks As System.Windows.Forms.CheckBox
    Friend WithEvents pbxShowYours As System.Windows.Forms.PictureBox
    Friend WithEvents lblHotTopics As System.Windows.Forms.Label
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents btnUpdateHotTopics As System.Windows.Forms.Button
    Friend WithEvents lblSearchBookmarkings As System.Windows.Forms.Label
    Friend WithEvents chkNewSqueaksOnly As System.Windows.Forms.CheckBox
    Friend WithEvents pbxShowCurrentThread As System.Windows.Forms.PictureBox
    Friend WithEvents chkUsePassword As System.Windows.Forms.CheckBox
    Friend WithEvents btnGettingStarted As System.Windows.Forms.Button
    Friend WithEvents lblAutosaveLocation As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    ''' <summary>
    ''' Sits at (445, 252) in the grid's last row with TabIndex 40, so Tab reaches it after Button35
    ''' on the left of that row and before btnSnapshot.
    ''' </summary>
    Friend WithEvents btnProjector As System.Windows.Forms.Button
    Friend WithEvents panelDemo As System.Windows.Forms.Panel
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents btnDemo As System.Windows.Forms.Button
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents chkIncludePlotData As System.Windows.Forms.CheckBox
    Friend WithEvents lblQueue As System.Windows.Forms.Label
    Friend WithEvents btnShowTestTools As System.Windows.Forms.Button
    Friend WithEvents btnCloseTest As System.Windows.Forms.Button
    Friend WithEvents FigPanel As System.Windows.Forms.Panel
    Friend WithEvents btnFig1 As System.Windows.Forms.Button
    Friend WithEvents btnFig45 As System.Windows.Forms.Button
    Friend WithEvents btnFig44 As System.Windows.Forms.Button
    Friend WithEvents btnFig43 As System.Windows.Forms.Button
    Friend WithEvents btnFig42 As System.Windows.Forms.Button
    Friend WithEvents btnFig41 As System.Windows.Forms.Button
    Friend WithEvents btnFig40 As System.Windows.Forms.Button
    Friend WithEvents btnFig39 As System.Windows.Forms.Button
    Friend WithEvents btnFig38 As System.Windows.Forms.Button
    Friend WithEvents btnFig37 As System.Windows.Forms.Button
    Friend WithEvents btnFig36 As System.Windows.Forms.Button
    Friend WithEvents btnFig35 As System.Windows.Forms.Button
    Friend WithEvents btnFig34 As System.Windows.Forms.Button
    Friend WithEvents btnFig33 As System.Windows.Forms.Button
    Friend WithEvents btnFig32 As System.Windows.Forms.Button
    Friend WithEvents btnFig24 As System.Windows.Forms.Button
    Friend WithEvents btnFig31 As System.Windows.Forms.Button
    Friend WithEvents btnFig16 As System.Windows.Forms.Button
    Friend WithEvents btnFig30 As System.Windows.Forms.Button
    Friend WithEvents btnFig23 As System.Windows.Forms.Button
    Friend WithEvents btnFig29 As System.Windows.Forms.Button
    Friend WithEvents btnFig15 As System.Windows.Forms.Button
    Friend WithEvents btnFig28 As System.Windows.Forms.Button
    Friend WithEvents btnFig22 As System.Windows.Forms.Button
    Friend WithEvents btnFig27 As System.Windows.Forms.Button
    Friend WithEvents btnFig14 As System.Windows.Forms.Button
    Friend WithEvents btnFig21 As System.Windows.Forms.Button
    Friend WithEvents btnFig25 As System.Windows.Forms.Button
    Friend WithEvents btnFig13 As System.Windows.Forms.Button
    Friend WithEvents btnFig20 As System.Windows.Forms.Button
    Friend WithEvents btnFig12 As System.Windows.Forms.Button
    Friend WithEvents btnFig19 As System.Windows.Forms.Button
    Friend WithEvents btnFig11 As System.Windows.Forms.Button
    Friend WithEvents btnFig18 As System.Windows.Forms.Button
    Friend WithEvents btnFig10 As System.Windows.Forms.Button
    Friend WithEvents btnFig17 As System.Windows.Forms.Button
    Friend WithEvents btnFig9 As System.Windows.Forms.Button
    Friend WithEvents btnFig8 As System.Windows.Forms.Button
    Friend WithEvents btnFig7 As System.Windows.Forms.Button
    Friend WithEvents btnFig6 As System.Windows.Forms.Button
    Friend WithEvents btnFig5 As System.Windows.Forms.Button
    Friend WithEvents btnFig4 As System.Windows.Forms.Button
    Friend WithEvents btnFig3 As System.Windows.Forms.Button
    Friend WithEvents btnFig2 As System.Windows.Forms.Button
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents btnFig26 As System.Windows.Forms.Button
    Friend WithEvents figureVignetteBox As System.Windows.Forms.PictureBox
    Friend WithEvents chkAddSessionToSnapshot As System.Windows.Forms.CheckBox
    Friend WithEvents chkAddFigureNumberToSnapshot As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Captioned Organize datasets, at (270, 252) with TabIndex 39, opening the grid's last row.
    ''' </summary>
    Friend WithEvents Button35 As System.Windows.Forms.Button
    ''' <summary>
    ''' Captioned Previous gene names, fourth column of the second row at (795, 42).
    ''' </summary>
    Friend WithEvents Button36 As System.Windows.Forms.Button
    ''' <summary>
    ''' Captioned Register, fourth column of the fourth row at (795, 102).
    ''' </summary>
    Friend WithEvents Button37 As System.Windows.Forms.Button
    ''' <summary>
    ''' Captioned Browse datasets, first column of the fifth row at (270, 132).
    ''' </summary>
    Friend WithEvents Button38 As System.Windows.Forms.Button
    ''' <summary>
    ''' Captioned Find and replace, second column of the seventh row at (445, 192).
    ''' </summary>
    Friend WithEvents Button39 As System.Windows.Forms.Button
    ''' <summary>
    ''' Captioned Password, second column of the eighth row at (445, 222).
    ''' </summary>
    Friend WithEvents Button40 As System.Windows.Forms.Button
    ''' <summary>
    ''' Opens the eighth row at (270, 222) with TabIndex 35; 12 + 7 × 30 = 222.
    ''' </summary>
    Friend WithEvents btnWizard As System.Windows.Forms.Button
    ''' <summary>
    ''' Captioned Run on genome, at (620, 222) with TabIndex 37, the last grid button whose tab
    ''' order follows row-by-row placement.
    ''' </summary>
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents btnWizard2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxElements As System.Windows.Forms.PictureBox
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents PositionViewHScroll As System.Windows.Forms.HScrollBar
    Friend WithEvents PositionViewVScroll As System.Windows.Forms.VScrollBar
    Friend WithEvents PositionPanel As System.Windows.Forms.Panel
    Friend WithEvents pbxPositionView As System.Windows.Forms.PictureBox
    Friend WithEvents chkMarkBoundaries As System.Windows.Forms.CheckBox
    Friend WithEvents chkAddOverlaysToSnapshots As System.Windows.Forms.CheckBox
    Friend WithEvents pnlElementSettings As System.Windows.Forms.Panel
    Friend WithEvents ElemCtrl_cmbIntrapolate As System.Windows.Forms.ComboBox
    Friend WithEvents ElemCtrl_cmbLUT As System.Windows.Forms.ComboBox
    Friend WithEvents ElemCtrl_btnNextLUT As System.Windows.Forms.Button
    Friend WithEvents ElemCtrl_cmbParameterX As System.Windows.Forms.ComboBox
    Friend WithEvents ElemCtrl_cmbPositionMode As System.Windows.Forms.ComboBox
    Friend WithEvents ElemCtrl_cmbHighlightID As System.Windows.Forms.ComboBox
    Friend WithEvents ElemCtrl_cmbRatioID As System.Windows.Forms.ComboBox
    Friend WithEvents ElemCtrl_cmbRegionsetID As System.Windows.Forms.ComboBox
    Friend WithEvents ElemCtrl_cmbDatasetID As System.Windows.Forms.ComboBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents ElemCtrl_chkRelativeWindowSize As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_chkXaxisMinAutoscaling As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_chkXaxisMaxAutoscaling As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_chkXaxisLogmode As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_chkNormalized As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_txtLogBaseX As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtnBinsX As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtMinX As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtMaxX As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtSmooth As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtWindowSize As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtYpos As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtXpos As System.Windows.Forms.TextBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents ElemCtrl_LabelX As System.Windows.Forms.Label
    Friend WithEvents ElemCtrl_LabelAppearance As System.Windows.Forms.Label
    Friend WithEvents ElemCtrl_LabelRegionset As System.Windows.Forms.Label
    Friend WithEvents ElemCtrl_LabelDataset As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents ElemCtrl_chkCountMinAutoscaling As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_chkCountMaxAutoscaling As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_chkCountLogmode As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_txtLogBaseC As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtMinC As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtMaxC As System.Windows.Forms.TextBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents ElemCtrl_LabelC As System.Windows.Forms.Label
    Friend WithEvents ElemCtrl_cmbParameterZ As System.Windows.Forms.ComboBox
    Friend WithEvents ElemCtrl_chkZaxisMinAutoscaling As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_chkZaxisMaxAutoscaling As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_chkZaxisLogmode As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_txtLogBaseZ As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtnBinsZ As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtMinZ As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtMaxZ As System.Windows.Forms.TextBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents ElemCtrl_LabelZ As System.Windows.Forms.Label
    Friend WithEvents ElemCtrl_cmbParameterY As System.Windows.Forms.ComboBox
    Friend WithEvents ElemCtrl_chkYaxisMinAutoscaling As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_chkYaxisMaxAutoscaling As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_chkYaxisLogmode As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_txtLogBaseY As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtnBinsY As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtMinY As System.Windows.Forms.TextBox
    Friend WithEvents ElemCtrl_txtMaxY As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents ElemCtrl_LabelY As System.Windows.Forms.Label
    Friend WithEvents ElemCtrl_chkIncludingOutliers As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_LabelLocation As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents btnReenableHints As System.Windows.Forms.Button
    Friend WithEvents chkShowHints As System.Windows.Forms.CheckBox
    Friend WithEvents ElemCtrl_btnHighlightColor As System.Windows.Forms.Button
    Friend WithEvents ElemCtrl_btnBackColor As System.Windows.Forms.Button
    Friend WithEvents ElemCtrl_btnForeColor As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents btnRegMap As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblDsetInfo As System.Windows.Forms.Label
    Friend WithEvents lblRsetInfo As System.Windows.Forms.Label
    Friend WithEvents lblGsetInfo As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents lblWebsiteLink As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents lblNSMBlink As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents btnRedo As System.Windows.Forms.Button
    Friend WithEvents btnUndo As System.Windows.Forms.Button
    Friend WithEvents btnMaximizeBeta As System.Windows.Forms.Button
    Friend WithEvents betaPanel As System.Windows.Forms.Panel
    Friend WithEvents btnMinimizeBeta As System.Windows.Forms.Button
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents chkShowBeta As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Captioned Reduce parameter dimension. It is 345 px wide, covering the third and fourth
    ''' columns: 620 + 345 = 965, two 170 px buttons plus the 5 px gap. Its TabIndex 38 still puts
    ''' it before Button35 and btnProjector to its left.
    ''' </summary>
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents btnXPRplot As System.Windows.Forms.Button
    Friend WithEvents chkMultipleFigures As System.Windows.Forms.CheckBox
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents ElemCtrl_chkInvertLUT As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents ElemCtrl_btnPrevLUT As System.Windows.Forms.Button
    Friend WithEvents ElemCtrl_pbxLUTExample As System.Windows.Forms.PictureBox
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents chkCheckConsistency As System.Windows.Forms.CheckBox
    Friend WithEvents Label169 As System.Windows.Forms.Label

    ''' <summary>
    ''' Typed as ActionHandler and Nothing until assigned. Being Private, it can be replaced only by
    ''' code inside this class.
    ''' </summary>
    Private _currentState As ActionHandler
    Private _currentFileName As String

#Region " Threads "

    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so Tick
    ''' handlers may touch controls directly but freeze the window while they run.
    ''' InitializeComponent enables it with Interval 500, about two ticks a second once the form is
    ''' running. Ticks that fall due while the UI thread is busy are merged rather than delivered in
    ''' a burst.
    ''' </summary>
    Friend WithEvents MainTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Its Tick also runs on the UI thread, like MainTimer's. A newly created Forms timer starts
    ''' disabled with a 100 ms Interval until code changes them.
    ''' </summary>
    Friend WithEvents navigationTimer As System.Windows.Forms.Timer
    Friend WithEvents initiationTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Declared WithEvents like the controls, so Handles clauses can subscribe to events of this
    ''' PreviewNotifier, and those subscriptions follow whatever instance is assigned to the field.
    ''' </summary>
    Friend WithEvents initiationAnnouncements As PreviewNotifier
    Friend WithEvents initiationStatistics As ScanOptions2
    ''' <summary>
    ''' Protected, so forms derived from MainForm can reach it as well. Code running on this thread,
    ''' as on _navigationThread and _initiationThread, must not touch Windows Forms controls
    ''' directly, because controls belong to the thread that created them. Such calls have to go
    ''' back through Control.Invoke or BeginInvoke.
    ''' </summary>
    Protected _loadThread As System.Threading.Thread
    Protected _navigationThread As System.Threading.Thread
    Protected _initiationThread As System.Threading.Thread

#End Region

#Region " Various "

    ''' <summary>
    ''' Boolean fields start as False, so each of these flags reads as not busy until code sets it.
    ''' </summary>
    Private _isBusy As Boolean
    ''' <summary>
    ''' Friend rather than Private, so other types in the same assembly can read or set it, unlike
    ''' _isBusy. The same holds for _isExporting, _isPlotting and _isRendering.
    ''' </summary>
    Friend _isSaving As Boolean
    Friend _isExporting As Boolean
    Friend _isPlotting As Boolean
    Friend _isRendering As Boolean
    Private _isUpdating As Boolean
    Private _isLoadingData As Boolean
    Private _isTracking As Boolean
    Private _isClosing As Boolean
    ''' <summary>
    ''' The Integer fields from here through _regionsetIndex start at 0 until assigned.
    ''' </summary>
    Private _navigationStep As Integer
    Private _zoomLevel As Integer
    Private _dragStartX As Integer
    Private _dragStartY As Integer
    Private _pageIndex As Integer
    ''' <summary>
    ''' Friend, like _regionsetIndex, so code anywhere in the assembly can read or change it. Both
    ''' start at 0.
    ''' </summary>
    Friend _datasetIndex As Integer
    Friend _regionsetIndex As Integer
    Private _autosavePath As String
    Private _lastSessionPath As String
    Private _isMessagesVisible As Boolean
    Private _isNavVisible As Boolean
    Private _isTestMode As Boolean
    ''' <summary>
    ''' Typed as FormState, private to this class, and Nothing until assigned.
    ''' </summary>
    Private _userSettings As FormState

#End Region

End Class
