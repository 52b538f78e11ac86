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
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.SettingsGroup = New System.Windows.Forms.GroupBox()
        Me.SimpleRadio = New System.Windows.Forms.RadioButton()
        Me.ComposedRadio = New System.Windows.Forms.RadioButton()
        Me.SectionPanel2 = New System.Windows.Forms.Panel()
        Me.PartALabel = New System.Windows.Forms.Label()
        Me.CaptionLabel11 = New System.Windows.Forms.Label()
        Me.PartAMinBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel12 = New System.Windows.Forms.Label()
        Me.PartAMaxBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel17 = New System.Windows.Forms.Label()
        Me.SectionPanel3 = New System.Windows.Forms.Panel()
        Me.CaptionLabel31 = New System.Windows.Forms.Label()
        Me.CaptionLabel32 = New System.Windows.Forms.Label()
        Me.GapMinBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel33 = New System.Windows.Forms.Label()
        Me.GapMaxBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel34 = New System.Windows.Forms.Label()
        Me.PartBLabel = New System.Windows.Forms.Label()
        Me.CaptionLabel19 = New System.Windows.Forms.Label()
        Me.PartBMinBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel20 = New System.Windows.Forms.Label()
        Me.PartBMaxBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel21 = New System.Windows.Forms.Label()
        Me.SectionPanel4 = New System.Windows.Forms.Panel()
        Me.CaptionLabel22 = New System.Windows.Forms.Label()
        Me.CaptionLabel23 = New System.Windows.Forms.Label()
        Me.SearchWindowMinBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel5 = New System.Windows.Forms.Label()
        Me.SearchWindowMaxBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel6 = New System.Windows.Forms.Label()
        Me.SectionPanel5 = New System.Windows.Forms.Panel()
        Me.CaptionLabel8 = New System.Windows.Forms.Label()
        Me.MinimumDistanceBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel7 = New System.Windows.Forms.Label()
        Me.PositionsCountCaption = New System.Windows.Forms.Label()
        Me.PositionsCountBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel14 = New System.Windows.Forms.Label()
        Me.CaptionLabel18 = New System.Windows.Forms.Label()
        Me.SectionPanel6 = New System.Windows.Forms.Panel()
        Me.UpperLimitCheckBox = New System.Windows.Forms.CheckBox()
        Me.UpperLimitBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabel25 = New System.Windows.Forms.Label()
        Me.SectionPanel7 = New System.Windows.Forms.Panel()
        Me.LogCheckBox = New System.Windows.Forms.CheckBox()
        Me.BothDirectionsCheckBox = New System.Windows.Forms.CheckBox()
        Me.SectionPanel8 = New System.Windows.Forms.Panel()
        Me.CaptionLabel9 = New System.Windows.Forms.Label()
        Me.CaptionLabel10 = New System.Windows.Forms.Label()
        Me.CaptionLabel15 = New System.Windows.Forms.Label()
        Me.CaptionLabel16 = New System.Windows.Forms.Label()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.CaptionLabel13 = New System.Windows.Forms.Label()
        Me.SectionPanel9 = New System.Windows.Forms.Panel()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.SectionPanel10 = New System.Windows.Forms.Panel()
        Me.CaptionLabel2 = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.CaptionLabel3 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.CaptionLabel24 = New System.Windows.Forms.Label()
        Me.CaptionLabel35 = New System.Windows.Forms.Label()
        Me.PreviewPicture = New System.Windows.Forms.PictureBox()
        Me.ShowHintButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.HintToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SettingsGroup.SuspendLayout()
        Me.SectionPanel2.SuspendLayout()
        Me.SectionPanel3.SuspendLayout()
        Me.SectionPanel4.SuspendLayout()
        Me.SectionPanel5.SuspendLayout()
        Me.SectionPanel6.SuspendLayout()
        Me.SectionPanel7.SuspendLayout()
        Me.SectionPanel8.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.SectionPanel9.SuspendLayout()
        Me.SectionPanel10.SuspendLayout()
        CType(Me.PreviewPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Location = New System.Drawing.Point(12, 12)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(200, 13)
        Me.HeaderLabel.TabIndex = 0
        Me.HeaderLabel.Text = "Find positions that fit a pattern"
        '
        'SettingsGroup
        '
        Me.SettingsGroup.Controls.Add(Me.SimpleRadio)
        Me.SettingsGroup.Controls.Add(Me.ComposedRadio)
        Me.SettingsGroup.Controls.Add(Me.SectionPanel2)
        Me.SettingsGroup.Controls.Add(Me.SectionPanel3)
        Me.SettingsGroup.Controls.Add(Me.SectionPanel4)
        Me.SettingsGroup.Controls.Add(Me.SectionPanel5)
        Me.SettingsGroup.Controls.Add(Me.SectionPanel6)
        Me.SettingsGroup.Controls.Add(Me.SectionPanel7)
        Me.SettingsGroup.Controls.Add(Me.SectionPanel8)
        Me.SettingsGroup.Location = New System.Drawing.Point(12, 32)
        Me.SettingsGroup.Name = "SettingsGroup"
        Me.SettingsGroup.Size = New System.Drawing.Size(390, 400)
        Me.SettingsGroup.TabIndex = 1
        Me.SettingsGroup.Text = "Pattern"
        '
        'SimpleRadio
        '
        Me.SimpleRadio.AutoSize = True
        Me.SimpleRadio.Checked = True
        Me.SimpleRadio.Location = New System.Drawing.Point(10, 20)
        Me.SimpleRadio.Name = "SimpleRadio"
        Me.SimpleRadio.Size = New System.Drawing.Size(110, 17)
        Me.SimpleRadio.TabIndex = 2
        Me.SimpleRadio.Text = "Simple pattern"
        Me.SimpleRadio.UseVisualStyleBackColor = True
        '
        'ComposedRadio
        '
        Me.ComposedRadio.AutoSize = True
        Me.ComposedRadio.Location = New System.Drawing.Point(160, 20)
        Me.ComposedRadio.Name = "ComposedRadio"
        Me.ComposedRadio.Size = New System.Drawing.Size(125, 17)
        Me.ComposedRadio.TabIndex = 3
        Me.ComposedRadio.Text = "Composed pattern"
        Me.ComposedRadio.UseVisualStyleBackColor = True
        '
        'SectionPanel2
        '
        Me.SectionPanel2.Controls.Add(Me.PartALabel)
        Me.SectionPanel2.Controls.Add(Me.CaptionLabel11)
        Me.SectionPanel2.Controls.Add(Me.PartAMinBox)
        Me.SectionPanel2.Controls.Add(Me.CaptionLabel12)
        Me.SectionPanel2.Controls.Add(Me.PartAMaxBox)
        Me.SectionPanel2.Controls.Add(Me.CaptionLabel17)
        Me.SectionPanel2.Location = New System.Drawing.Point(5, 42)
        Me.SectionPanel2.Name = "SectionPanel2"
        Me.SectionPanel2.Size = New System.Drawing.Size(380, 30)
        Me.SectionPanel2.TabIndex = 4
        '
        'PartALabel
        '
        Me.PartALabel.AutoSize = True
        Me.PartALabel.Location = New System.Drawing.Point(5, 5)
        Me.PartALabel.Name = "PartALabel"
        Me.PartALabel.Size = New System.Drawing.Size(95, 13)
        Me.PartALabel.TabIndex = 5
        Me.PartALabel.Text = "Part A"
        '
        'CaptionLabel11
        '
        Me.CaptionLabel11.AutoSize = True
        Me.CaptionLabel11.Location = New System.Drawing.Point(105, 5)
        Me.CaptionLabel11.Name = "CaptionLabel11"
        Me.CaptionLabel11.Size = New System.Drawing.Size(25, 13)
        Me.CaptionLabel11.TabIndex = 6
        Me.CaptionLabel11.Text = "min"
        '
        'PartAMinBox
        '
        Me.PartAMinBox.Location = New System.Drawing.Point(130, 2)
        Me.PartAMinBox.Name = "PartAMinBox"
        Me.PartAMinBox.Size = New System.Drawing.Size(60, 20)
        Me.PartAMinBox.TabIndex = 7
        Me.PartAMinBox.Text = "0"
        '
        'CaptionLabel12
        '
        Me.CaptionLabel12.AutoSize = True
        Me.CaptionLabel12.Location = New System.Drawing.Point(200, 5)
        Me.CaptionLabel12.Name = "CaptionLabel12"
        Me.CaptionLabel12.Size = New System.Drawing.Size(27, 13)
        Me.CaptionLabel12.TabIndex = 8
        Me.CaptionLabel12.Text = "max"
        '
        'PartAMaxBox
        '
        Me.PartAMaxBox.Location = New System.Drawing.Point(230, 2)
        Me.PartAMaxBox.Name = "PartAMaxBox"
        Me.PartAMaxBox.Size = New System.Drawing.Size(60, 20)
        Me.PartAMaxBox.TabIndex = 9
        Me.PartAMaxBox.Text = "0"
        '
        'CaptionLabel17
        '
        Me.CaptionLabel17.AutoSize = True
        Me.CaptionLabel17.Location = New System.Drawing.Point(296, 5)
        Me.CaptionLabel17.Name = "CaptionLabel17"
        Me.CaptionLabel17.Size = New System.Drawing.Size(30, 13)
        Me.CaptionLabel17.TabIndex = 10
        Me.CaptionLabel17.Text = "bp"
        '
        'SectionPanel3
        '
        Me.SectionPanel3.Controls.Add(Me.CaptionLabel31)
        Me.SectionPanel3.Controls.Add(Me.CaptionLabel32)
        Me.SectionPanel3.Controls.Add(Me.GapMinBox)
        Me.SectionPanel3.Controls.Add(Me.CaptionLabel33)
        Me.SectionPanel3.Controls.Add(Me.GapMaxBox)
        Me.SectionPanel3.Controls.Add(Me.CaptionLabel34)
        Me.SectionPanel3.Controls.Add(Me.PartBLabel)
        Me.SectionPanel3.Controls.Add(Me.CaptionLabel19)
        Me.SectionPanel3.Controls.Add(Me.PartBMinBox)
        Me.SectionPanel3.Controls.Add(Me.CaptionLabel20)
        Me.SectionPanel3.Controls.Add(Me.PartBMaxBox)
        Me.SectionPanel3.Controls.Add(Me.CaptionLabel21)
        Me.SectionPanel3.Visible = False
        Me.SectionPanel3.Location = New System.Drawing.Point(5, 74)
        Me.SectionPanel3.Name = "SectionPanel3"
        Me.SectionPanel3.Size = New System.Drawing.Size(380, 56)
        Me.SectionPanel3.TabIndex = 11
        '
        'CaptionLabel31
        '
        Me.CaptionLabel31.AutoSize = True
        Me.CaptionLabel31.Location = New System.Drawing.Point(5, 5)
        Me.CaptionLabel31.Name = "CaptionLabel31"
        Me.CaptionLabel31.Size = New System.Drawing.Size(95, 13)
        Me.CaptionLabel31.TabIndex = 12
        Me.CaptionLabel31.Text = "Gap"
        '
        'CaptionLabel32
        '
        Me.CaptionLabel32.AutoSize = True
        Me.CaptionLabel32.Location = New System.Drawing.Point(105, 5)
        Me.CaptionLabel32.Name = "CaptionLabel32"
        Me.CaptionLabel32.Size = New System.Drawing.Size(25, 13)
        Me.CaptionLabel32.TabIndex = 13
        Me.CaptionLabel32.Text = "min"
        '
        'GapMinBox
        '
        Me.GapMinBox.Location = New System.Drawing.Point(130, 2)
        Me.GapMinBox.Name = "GapMinBox"
        Me.GapMinBox.Size = New System.Drawing.Size(60, 20)
        Me.GapMinBox.TabIndex = 14
        Me.GapMinBox.Text = "0"
        '
        'CaptionLabel33
        '
        Me.CaptionLabel33.AutoSize = True
        Me.CaptionLabel33.Location = New System.Drawing.Point(200, 5)
        Me.CaptionLabel33.Name = "CaptionLabel33"
        Me.CaptionLabel33.Size = New System.Drawing.Size(27, 13)
        Me.CaptionLabel33.TabIndex = 15
        Me.CaptionLabel33.Text = "max"
        '
        'GapMaxBox
        '
        Me.GapMaxBox.Location = New System.Drawing.Point(230, 2)
        Me.GapMaxBox.Name = "GapMaxBox"
        Me.GapMaxBox.Size = New System.Drawing.Size(60, 20)
        Me.GapMaxBox.TabIndex = 16
        Me.GapMaxBox.Text = "0"
        '
        'CaptionLabel34
        '
        Me.CaptionLabel34.AutoSize = True
        Me.CaptionLabel34.Location = New System.Drawing.Point(296, 5)
        Me.CaptionLabel34.Name = "CaptionLabel34"
        Me.CaptionLabel34.Size = New System.Drawing.Size(30, 13)
        Me.CaptionLabel34.TabIndex = 17
        Me.CaptionLabel34.Text = "bp"
        '
        'PartBLabel
        '
        Me.PartBLabel.AutoSize = True
        Me.PartBLabel.Location = New System.Drawing.Point(5, 31)
        Me.PartBLabel.Name = "PartBLabel"
        Me.PartBLabel.Size = New System.Drawing.Size(95, 13)
        Me.PartBLabel.TabIndex = 18
        Me.PartBLabel.Text = "Part B"
        '
        'CaptionLabel19
        '
        Me.CaptionLabel19.AutoSize = True
        Me.CaptionLabel19.Location = New System.Drawing.Point(105, 31)
        Me.CaptionLabel19.Name = "CaptionLabel19"
        Me.CaptionLabel19.Size = New System.Drawing.Size(25, 13)
        Me.CaptionLabel19.TabIndex = 19
        Me.CaptionLabel19.Text = "min"
        '
        'PartBMinBox
        '
        Me.PartBMinBox.Location = New System.Drawing.Point(130, 28)
        Me.PartBMinBox.Name = "PartBMinBox"
        Me.PartBMinBox.Size = New System.Drawing.Size(60, 20)
        Me.PartBMinBox.TabIndex = 20
        Me.PartBMinBox.Text = "0"
        '
        'CaptionLabel20
        '
        Me.CaptionLabel20.AutoSize = True
        Me.CaptionLabel20.Location = New System.Drawing.Point(200, 31)
        Me.CaptionLabel20.Name = "CaptionLabel20"
        Me.CaptionLabel20.Size = New System.Drawing.Size(27, 13)
        Me.CaptionLabel20.TabIndex = 21
        Me.CaptionLabel20.Text = "max"
        '
        'PartBMaxBox
        '
        Me.PartBMaxBox.Location = New System.Drawing.Point(230, 28)
        Me.PartBMaxBox.Name = "PartBMaxBox"
        Me.PartBMaxBox.Size = New System.Drawing.Size(60, 20)
        Me.PartBMaxBox.TabIndex = 22
        Me.PartBMaxBox.Text = "0"
        '
        'CaptionLabel21
        '
        Me.CaptionLabel21.AutoSize = True
        Me.CaptionLabel21.Location = New System.Drawing.Point(296, 31)
        Me.CaptionLabel21.Name = "CaptionLabel21"
        Me.CaptionLabel21.Size = New System.Drawing.Size(30, 13)
        Me.CaptionLabel21.TabIndex = 23
        Me.CaptionLabel21.Text = "bp"
        '
        'SectionPanel4
        '
        Me.SectionPanel4.Controls.Add(Me.CaptionLabel22)
        Me.SectionPanel4.Controls.Add(Me.CaptionLabel23)
        Me.SectionPanel4.Controls.Add(Me.SearchWindowMinBox)
        Me.SectionPanel4.Controls.Add(Me.CaptionLabel5)
        Me.SectionPanel4.Controls.Add(Me.SearchWindowMaxBox)
        Me.SectionPanel4.Controls.Add(Me.CaptionLabel6)
        Me.SectionPanel4.Location = New System.Drawing.Point(5, 132)
        Me.SectionPanel4.Name = "SectionPanel4"
        Me.SectionPanel4.Size = New System.Drawing.Size(380, 30)
        Me.SectionPanel4.TabIndex = 24
        '
        'CaptionLabel22
        '
        Me.CaptionLabel22.AutoSize = True
        Me.CaptionLabel22.Location = New System.Drawing.Point(5, 5)
        Me.CaptionLabel22.Name = "CaptionLabel22"
        Me.CaptionLabel22.Size = New System.Drawing.Size(95, 13)
        Me.CaptionLabel22.TabIndex = 25
        Me.CaptionLabel22.Text = "Search window"
        '
        'CaptionLabel23
        '
        Me.CaptionLabel23.AutoSize = True
        Me.CaptionLabel23.Location = New System.Drawing.Point(105, 5)
        Me.CaptionLabel23.Name = "CaptionLabel23"
        Me.CaptionLabel23.Size = New System.Drawing.Size(25, 13)
        Me.CaptionLabel23.TabIndex = 26
        Me.CaptionLabel23.Text = "min"
        '
        'SearchWindowMinBox
        '
        Me.SearchWindowMinBox.Location = New System.Drawing.Point(130, 2)
        Me.SearchWindowMinBox.Name = "SearchWindowMinBox"
        Me.SearchWindowMinBox.Size = New System.Drawing.Size(60, 20)
        Me.SearchWindowMinBox.TabIndex = 27
        Me.SearchWindowMinBox.Text = "0"
        '
        'CaptionLabel5
        '
        Me.CaptionLabel5.AutoSize = True
        Me.CaptionLabel5.Location = New System.Drawing.Point(200, 5)
        Me.CaptionLabel5.Name = "CaptionLabel5"
        Me.CaptionLabel5.Size = New System.Drawing.Size(27, 13)
        Me.CaptionLabel5.TabIndex = 28
        Me.CaptionLabel5.Text = "max"
        '
        'SearchWindowMaxBox
        '
        Me.SearchWindowMaxBox.Location = New System.Drawing.Point(230, 2)
        Me.SearchWindowMaxBox.Name = "SearchWindowMaxBox"
        Me.SearchWindowMaxBox.Size = New System.Drawing.Size(60, 20)
        Me.SearchWindowMaxBox.TabIndex = 29
        Me.SearchWindowMaxBox.Text = "0"
        '
        'CaptionLabel6
        '
        Me.CaptionLabel6.AutoSize = True
        Me.CaptionLabel6.Location = New System.Drawing.Point(296, 5)
        Me.CaptionLabel6.Name = "CaptionLabel6"
        Me.CaptionLabel6.Size = New System.Drawing.Size(30, 13)
        Me.CaptionLabel6.TabIndex = 30
        Me.CaptionLabel6.Text = "bp"
        '
        'SectionPanel5
        '
        Me.SectionPanel5.Controls.Add(Me.CaptionLabel8)
        Me.SectionPanel5.Controls.Add(Me.MinimumDistanceBox)
        Me.SectionPanel5.Controls.Add(Me.CaptionLabel7)
        Me.SectionPanel5.Controls.Add(Me.PositionsCountCaption)
        Me.SectionPanel5.Controls.Add(Me.PositionsCountBox)
        Me.SectionPanel5.Controls.Add(Me.CaptionLabel14)
        Me.SectionPanel5.Controls.Add(Me.CaptionLabel18)
        Me.SectionPanel5.Location = New System.Drawing.Point(5, 164)
        Me.SectionPanel5.Name = "SectionPanel5"
        Me.SectionPanel5.Size = New System.Drawing.Size(380, 56)
        Me.SectionPanel5.TabIndex = 31
        '
        'CaptionLabel8
        '
        Me.CaptionLabel8.AutoSize = True
        Me.CaptionLabel8.Location = New System.Drawing.Point(5, 5)
        Me.CaptionLabel8.Name = "CaptionLabel8"
        Me.CaptionLabel8.Size = New System.Drawing.Size(95, 13)
        Me.CaptionLabel8.TabIndex = 32
        Me.CaptionLabel8.Text = "Minimum distance"
        '
        'MinimumDistanceBox
        '
        Me.MinimumDistanceBox.Location = New System.Drawing.Point(130, 2)
        Me.MinimumDistanceBox.Name = "MinimumDistanceBox"
        Me.MinimumDistanceBox.Size = New System.Drawing.Size(60, 20)
        Me.MinimumDistanceBox.TabIndex = 33
        Me.MinimumDistanceBox.Text = "0"
        '
        'CaptionLabel7
        '
        Me.CaptionLabel7.AutoSize = True
        Me.CaptionLabel7.Location = New System.Drawing.Point(196, 5)
        Me.CaptionLabel7.Name = "CaptionLabel7"
        Me.CaptionLabel7.Size = New System.Drawing.Size(19, 13)
        Me.CaptionLabel7.TabIndex = 34
        Me.CaptionLabel7.Text = "bp"
        '
        'PositionsCountCaption
        '
        Me.PositionsCountCaption.AutoSize = True
        Me.PositionsCountCaption.Location = New System.Drawing.Point(5, 31)
        Me.PositionsCountCaption.Name = "PositionsCountCaption"
        Me.PositionsCountCaption.Size = New System.Drawing.Size(95, 13)
        Me.PositionsCountCaption.TabIndex = 35
        Me.PositionsCountCaption.Text = "Positions to find"
        '
        'PositionsCountBox
        '
        Me.PositionsCountBox.Location = New System.Drawing.Point(130, 28)
        Me.PositionsCountBox.Name = "PositionsCountBox"
        Me.PositionsCountBox.Size = New System.Drawing.Size(60, 20)
        Me.PositionsCountBox.TabIndex = 36
        Me.PositionsCountBox.Text = "100"
        '
        'CaptionLabel14
        '
        Me.CaptionLabel14.AutoSize = True
        Me.CaptionLabel14.Location = New System.Drawing.Point(196, 31)
        Me.CaptionLabel14.Name = "CaptionLabel14"
        Me.CaptionLabel14.Size = New System.Drawing.Size(60, 13)
        Me.CaptionLabel14.TabIndex = 37
        Me.CaptionLabel14.Text = "at the most"
        '
        'CaptionLabel18
        '
        Me.CaptionLabel18.AutoSize = True
        Me.CaptionLabel18.Location = New System.Drawing.Point(260, 5)
        Me.CaptionLabel18.Name = "CaptionLabel18"
        Me.CaptionLabel18.Size = New System.Drawing.Size(110, 13)
        Me.CaptionLabel18.TabIndex = 38
        Me.CaptionLabel18.Text = "between positions"
        '
        'SectionPanel6
        '
        Me.SectionPanel6.Controls.Add(Me.UpperLimitCheckBox)
        Me.SectionPanel6.Controls.Add(Me.UpperLimitBox)
        Me.SectionPanel6.Controls.Add(Me.CaptionLabel25)
        Me.SectionPanel6.Location = New System.Drawing.Point(5, 222)
        Me.SectionPanel6.Name = "SectionPanel6"
        Me.SectionPanel6.Size = New System.Drawing.Size(380, 30)
        Me.SectionPanel6.TabIndex = 39
        '
        'UpperLimitCheckBox
        '
        Me.UpperLimitCheckBox.AutoSize = True
        Me.UpperLimitCheckBox.Location = New System.Drawing.Point(5, 4)
        Me.UpperLimitCheckBox.Name = "UpperLimitCheckBox"
        Me.UpperLimitCheckBox.Size = New System.Drawing.Size(90, 17)
        Me.UpperLimitCheckBox.TabIndex = 40
        Me.UpperLimitCheckBox.Text = "Upper limit"
        Me.UpperLimitCheckBox.UseVisualStyleBackColor = True
        '
        'UpperLimitBox
        '
        Me.UpperLimitBox.Enabled = False
        Me.UpperLimitBox.Location = New System.Drawing.Point(130, 2)
        Me.UpperLimitBox.Name = "UpperLimitBox"
        Me.UpperLimitBox.Size = New System.Drawing.Size(60, 20)
        Me.UpperLimitBox.TabIndex = 41
        Me.UpperLimitBox.Text = "0"
        '
        'CaptionLabel25
        '
        Me.CaptionLabel25.AutoSize = True
        Me.CaptionLabel25.Location = New System.Drawing.Point(196, 5)
        Me.CaptionLabel25.Name = "CaptionLabel25"
        Me.CaptionLabel25.Size = New System.Drawing.Size(60, 13)
        Me.CaptionLabel25.TabIndex = 42
        Me.CaptionLabel25.Text = "per window"
        '
        'SectionPanel7
        '
        Me.SectionPanel7.Controls.Add(Me.LogCheckBox)
        Me.SectionPanel7.Controls.Add(Me.BothDirectionsCheckBox)
        Me.SectionPanel7.Location = New System.Drawing.Point(5, 254)
        Me.SectionPanel7.Name = "SectionPanel7"
        Me.SectionPanel7.Size = New System.Drawing.Size(380, 30)
        Me.SectionPanel7.TabIndex = 43
        '
        'LogCheckBox
        '
        Me.LogCheckBox.AutoSize = True
        Me.LogCheckBox.Location = New System.Drawing.Point(5, 4)
        Me.LogCheckBox.Name = "LogCheckBox"
        Me.LogCheckBox.Size = New System.Drawing.Size(120, 17)
        Me.LogCheckBox.TabIndex = 44
        Me.LogCheckBox.Text = "Logarithmic values"
        Me.LogCheckBox.UseVisualStyleBackColor = True
        '
        'BothDirectionsCheckBox
        '
        Me.BothDirectionsCheckBox.AutoSize = True
        Me.BothDirectionsCheckBox.Location = New System.Drawing.Point(160, 4)
        Me.BothDirectionsCheckBox.Name = "BothDirectionsCheckBox"
        Me.BothDirectionsCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.BothDirectionsCheckBox.TabIndex = 45
        Me.BothDirectionsCheckBox.Text = "Search both directions"
        Me.BothDirectionsCheckBox.UseVisualStyleBackColor = True
        '
        'SectionPanel8
        '
        Me.SectionPanel8.Controls.Add(Me.CaptionLabel9)
        Me.SectionPanel8.Controls.Add(Me.CaptionLabel10)
        Me.SectionPanel8.Controls.Add(Me.CaptionLabel15)
        Me.SectionPanel8.Controls.Add(Me.CaptionLabel16)
        Me.SectionPanel8.Location = New System.Drawing.Point(5, 290)
        Me.SectionPanel8.Name = "SectionPanel8"
        Me.SectionPanel8.Size = New System.Drawing.Size(380, 100)
        Me.SectionPanel8.TabIndex = 46
        '
        'CaptionLabel9
        '
        Me.CaptionLabel9.AutoSize = True
        Me.CaptionLabel9.Location = New System.Drawing.Point(5, 5)
        Me.CaptionLabel9.Name = "CaptionLabel9"
        Me.CaptionLabel9.Size = New System.Drawing.Size(40, 13)
        Me.CaptionLabel9.TabIndex = 47
        Me.CaptionLabel9.Text = "Charts"
        '
        'CaptionLabel10
        '
        Me.CaptionLabel10.AutoSize = True
        Me.CaptionLabel10.Location = New System.Drawing.Point(5, 25)
        Me.CaptionLabel10.Name = "CaptionLabel10"
        Me.CaptionLabel10.Size = New System.Drawing.Size(360, 13)
        Me.CaptionLabel10.TabIndex = 48
        Me.CaptionLabel10.Text = "Each chart shows a parameter of a region set."
        '
        'CaptionLabel15
        '
        Me.CaptionLabel15.AutoSize = True
        Me.CaptionLabel15.Location = New System.Drawing.Point(5, 45)
        Me.CaptionLabel15.Name = "CaptionLabel15"
        Me.CaptionLabel15.Size = New System.Drawing.Size(360, 13)
        Me.CaptionLabel15.TabIndex = 49
        Me.CaptionLabel15.Text = "Click a chart to use it in the search, again to leave it out."
        '
        'CaptionLabel16
        '
        Me.CaptionLabel16.AutoSize = True
        Me.CaptionLabel16.Location = New System.Drawing.Point(2, 65)
        Me.CaptionLabel16.Name = "CaptionLabel16"
        Me.CaptionLabel16.Size = New System.Drawing.Size(360, 13)
        Me.CaptionLabel16.TabIndex = 50
        Me.CaptionLabel16.Text = "The preview shows the pattern; drag over it to set the part A range."
        '
        'MainPanel
        '
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanel.Location = New System.Drawing.Point(410, 32)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(360, 200)
        Me.MainPanel.TabIndex = 51
        '
        'CaptionLabel13
        '
        Me.CaptionLabel13.AutoSize = True
        Me.CaptionLabel13.Location = New System.Drawing.Point(410, 238)
        Me.CaptionLabel13.Name = "CaptionLabel13"
        Me.CaptionLabel13.Size = New System.Drawing.Size(45, 13)
        Me.CaptionLabel13.TabIndex = 52
        Me.CaptionLabel13.Text = "Preview"
        '
        'SectionPanel9
        '
        Me.SectionPanel9.AutoScroll = True
        Me.SectionPanel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SectionPanel9.Location = New System.Drawing.Point(410, 258)
        Me.SectionPanel9.Name = "SectionPanel9"
        Me.SectionPanel9.Size = New System.Drawing.Size(360, 140)
        Me.SectionPanel9.TabIndex = 53
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(410, 404)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(90, 25)
        Me.AddButton.TabIndex = 54
        Me.AddButton.Text = "Add chart"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'SectionPanel10
        '
        Me.SectionPanel10.Controls.Add(Me.CaptionLabel2)
        Me.SectionPanel10.Controls.Add(Me.StatusLabel)
        Me.SectionPanel10.Controls.Add(Me.CaptionLabel3)
        Me.SectionPanel10.Controls.Add(Me.ProgressBar)
        Me.SectionPanel10.Controls.Add(Me.CaptionLabel24)
        Me.SectionPanel10.Controls.Add(Me.CaptionLabel35)
        Me.SectionPanel10.Location = New System.Drawing.Point(12, 440)
        Me.SectionPanel10.Name = "SectionPanel10"
        Me.SectionPanel10.Size = New System.Drawing.Size(758, 24)
        Me.SectionPanel10.TabIndex = 55
        '
        'CaptionLabel2
        '
        Me.CaptionLabel2.AutoSize = True
        Me.CaptionLabel2.Location = New System.Drawing.Point(0, 5)
        Me.CaptionLabel2.Name = "CaptionLabel2"
        Me.CaptionLabel2.Size = New System.Drawing.Size(45, 13)
        Me.CaptionLabel2.TabIndex = 56
        Me.CaptionLabel2.Text = "Status:"
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(50, 5)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(0, 13)
        Me.StatusLabel.TabIndex = 57
        Me.StatusLabel.Text = ""
        '
        'CaptionLabel3
        '
        Me.CaptionLabel3.AutoSize = True
        Me.CaptionLabel3.Location = New System.Drawing.Point(300, 5)
        Me.CaptionLabel3.Name = "CaptionLabel3"
        Me.CaptionLabel3.Size = New System.Drawing.Size(55, 13)
        Me.CaptionLabel3.TabIndex = 58
        Me.CaptionLabel3.Text = "Progress:"
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(360, 2)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(200, 18)
        Me.ProgressBar.TabIndex = 59
        '
        'CaptionLabel24
        '
        Me.CaptionLabel24.AutoSize = True
        Me.CaptionLabel24.Location = New System.Drawing.Point(570, 5)
        Me.CaptionLabel24.Name = "CaptionLabel24"
        Me.CaptionLabel24.Size = New System.Drawing.Size(60, 13)
        Me.CaptionLabel24.TabIndex = 60
        Me.CaptionLabel24.Text = ""
        '
        'CaptionLabel35
        '
        Me.CaptionLabel35.AutoSize = True
        Me.CaptionLabel35.Location = New System.Drawing.Point(640, 5)
        Me.CaptionLabel35.Name = "CaptionLabel35"
        Me.CaptionLabel35.Size = New System.Drawing.Size(60, 13)
        Me.CaptionLabel35.TabIndex = 61
        Me.CaptionLabel35.Text = ""
        '
        'PreviewPicture
        '
        Me.PreviewPicture.Location = New System.Drawing.Point(12, 470)
        Me.PreviewPicture.Name = "PreviewPicture"
        Me.PreviewPicture.Size = New System.Drawing.Size(40, 40)
        Me.PreviewPicture.TabIndex = 62
        '
        'ShowHintButton
        '
        Me.ShowHintButton.Location = New System.Drawing.Point(60, 478)
        Me.ShowHintButton.Name = "ShowHintButton"
        Me.ShowHintButton.Size = New System.Drawing.Size(30, 25)
        Me.ShowHintButton.TabIndex = 63
        Me.ShowHintButton.Text = "?"
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(580, 478)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 64
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(680, 478)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 65
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'HintToolTip
        '
        '
        'PositionSearchForm
        '
        Me.ClientSize = New System.Drawing.Size(784, 520)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.SettingsGroup)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.CaptionLabel13)
        Me.Controls.Add(Me.SectionPanel9)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.SectionPanel10)
        Me.Controls.Add(Me.PreviewPicture)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "PositionSearchForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pattern search"
        CType(Me.PreviewPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SettingsGroup.ResumeLayout(False)
        Me.SettingsGroup.PerformLayout()
        Me.SectionPanel2.ResumeLayout(False)
        Me.SectionPanel2.PerformLayout()
        Me.SectionPanel3.ResumeLayout(False)
        Me.SectionPanel3.PerformLayout()
        Me.SectionPanel4.ResumeLayout(False)
        Me.SectionPanel4.PerformLayout()
        Me.SectionPanel5.ResumeLayout(False)
        Me.SectionPanel5.PerformLayout()
        Me.SectionPanel6.ResumeLayout(False)
        Me.SectionPanel6.PerformLayout()
        Me.SectionPanel7.ResumeLayout(False)
        Me.SectionPanel7.PerformLayout()
        Me.SectionPanel8.ResumeLayout(False)
        Me.SectionPanel8.PerformLayout()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        Me.SectionPanel9.ResumeLayout(False)
        Me.SectionPanel9.PerformLayout()
        Me.SectionPanel10.ResumeLayout(False)
        Me.SectionPanel10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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
