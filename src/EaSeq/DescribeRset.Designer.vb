Imports App
Namespace Global.EaSeq
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DescribeRset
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DescribeRset))
        Me.NotesLabel = New System.Windows.Forms.Label
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.RegionSetNameLabel = New System.Windows.Forms.Label
        Me.RegionSetNameTextBox = New System.Windows.Forms.TextBox
        Me.TreatmentLabel = New System.Windows.Forms.Label
        Me.TreatmentTextBox = New System.Windows.Forms.TextBox
        Me.TissueLabel = New System.Windows.Forms.Label
        Me.TissueTextBox = New System.Windows.Forms.TextBox
        Me.ProteinLabel = New System.Windows.Forms.Label
        Me.ProteinTextBox = New System.Windows.Forms.TextBox
        Me.HeadingLabel = New System.Windows.Forms.Label
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.ReferenceGenomeLabel = New System.Windows.Forms.Label
        Me.ReferenceGenomeTextBox = New System.Windows.Forms.TextBox
        Me.ScientificNameLabel = New System.Windows.Forms.Label
        Me.ScientificNameTextBox = New System.Windows.Forms.TextBox
        Me.TypeLabel = New System.Windows.Forms.Label
        Me.TypeTextBox = New System.Windows.Forms.TextBox
        Me.CloseButton = New System.Windows.Forms.Button
        Me.OriginatorLabel = New System.Windows.Forms.Label
        Me.OriginatorTextBox = New System.Windows.Forms.TextBox
        Me.ShowHintButton = New System.Windows.Forms.Button
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NotesLabel
        '
        Me.NotesLabel.AutoSize = True
        Me.NotesLabel.Location = New System.Drawing.Point(1108, 71)
        Me.NotesLabel.Name = "NotesLabel"
        Me.NotesLabel.Size = New System.Drawing.Size(35, 13)
        Me.NotesLabel.TabIndex = 148
        Me.NotesLabel.Text = "Notes"
        '
        'NotesTextBox
        '
        Me.NotesTextBox.Location = New System.Drawing.Point(1111, 87)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesTextBox.Size = New System.Drawing.Size(253, 228)
        Me.NotesTextBox.TabIndex = 147
        '
        'RegionSetNameLabel
        '
        Me.RegionSetNameLabel.AutoSize = True
        Me.RegionSetNameLabel.Location = New System.Drawing.Point(38, 90)
        Me.RegionSetNameLabel.Name = "RegionSetNameLabel"
        Me.RegionSetNameLabel.Size = New System.Drawing.Size(84, 13)
        Me.RegionSetNameLabel.TabIndex = 146
        Me.RegionSetNameLabel.Text = "Regionset Name"
        '
        'RegionSetNameTextBox
        '
        Me.RegionSetNameTextBox.Location = New System.Drawing.Point(186, 87)
        Me.RegionSetNameTextBox.Name = "RegionSetNameTextBox"
        Me.RegionSetNameTextBox.Size = New System.Drawing.Size(254, 20)
        Me.RegionSetNameTextBox.TabIndex = 124
        '
        'TreatmentLabel
        '
        Me.TreatmentLabel.AutoSize = True
        Me.TreatmentLabel.Location = New System.Drawing.Point(38, 194)
        Me.TreatmentLabel.Name = "TreatmentLabel"
        Me.TreatmentLabel.Size = New System.Drawing.Size(55, 13)
        Me.TreatmentLabel.TabIndex = 145
        Me.TreatmentLabel.Text = "Treatment"
        '
        'TreatmentTextBox
        '
        Me.TreatmentTextBox.Location = New System.Drawing.Point(186, 191)
        Me.TreatmentTextBox.Name = "TreatmentTextBox"
        Me.TreatmentTextBox.Size = New System.Drawing.Size(254, 20)
        Me.TreatmentTextBox.TabIndex = 130
        '
        'TissueLabel
        '
        Me.TissueLabel.AutoSize = True
        Me.TissueLabel.Location = New System.Drawing.Point(38, 168)
        Me.TissueLabel.Name = "TissueLabel"
        Me.TissueLabel.Size = New System.Drawing.Size(85, 13)
        Me.TissueLabel.TabIndex = 144
        Me.TissueLabel.Text = "Tissue/Cell Name"
        '
        'TissueTextBox
        '
        Me.TissueTextBox.Location = New System.Drawing.Point(186, 165)
        Me.TissueTextBox.Name = "TissueTextBox"
        Me.TissueTextBox.Size = New System.Drawing.Size(254, 20)
        Me.TissueTextBox.TabIndex = 129
        '
        'ProteinLabel
        '
        Me.ProteinLabel.AutoSize = True
        Me.ProteinLabel.Location = New System.Drawing.Point(38, 142)
        Me.ProteinLabel.Name = "ProteinLabel"
        Me.ProteinLabel.Size = New System.Drawing.Size(107, 13)
        Me.ProteinLabel.TabIndex = 143
        Me.ProteinLabel.Text = "Histone Modification"
        '
        'ProteinTextBox
        '
        Me.ProteinTextBox.Location = New System.Drawing.Point(186, 139)
        Me.ProteinTextBox.Name = "ProteinTextBox"
        Me.ProteinTextBox.Size = New System.Drawing.Size(254, 20)
        Me.ProteinTextBox.TabIndex = 128
        '
        'HeadingLabel
        '
        Me.HeadingLabel.AutoSize = True
        Me.HeadingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadingLabel.Location = New System.Drawing.Point(38, 63)
        Me.HeadingLabel.Name = "HeadingLabel"
        Me.HeadingLabel.Size = New System.Drawing.Size(68, 13)
        Me.HeadingLabel.TabIndex = 142
        Me.HeadingLabel.Text = "Dataset Set"
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = Global.App.ImageResources.XSRegions
        Me.LogoPictureBox.Location = New System.Drawing.Point(41, 14)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(37, 53)
        Me.LogoPictureBox.TabIndex = 141
        Me.LogoPictureBox.TabStop = False
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.TitleLabel.Location = New System.Drawing.Point(84, 20)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(225, 31)
        Me.TitleLabel.TabIndex = 140
        Me.TitleLabel.Text = "Regionset Name"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(503, 71)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(165, 13)
        Me.DescriptionLabel.TabIndex = 139
        Me.DescriptionLabel.Text = "Small Dataset Set Description"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Location = New System.Drawing.Point(506, 87)
        Me.DescriptionTextBox.Multiline = True
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.ReadOnly = True
        Me.DescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescriptionTextBox.Size = New System.Drawing.Size(599, 228)
        Me.DescriptionTextBox.TabIndex = 138
        '
        'ReferenceGenomeLabel
        '
        Me.ReferenceGenomeLabel.AutoSize = True
        Me.ReferenceGenomeLabel.Location = New System.Drawing.Point(38, 220)
        Me.ReferenceGenomeLabel.Name = "ReferenceGenomeLabel"
        Me.ReferenceGenomeLabel.Size = New System.Drawing.Size(98, 13)
        Me.ReferenceGenomeLabel.TabIndex = 137
        Me.ReferenceGenomeLabel.Text = "Reference genome"
        '
        'ReferenceGenomeTextBox
        '
        Me.ReferenceGenomeTextBox.Location = New System.Drawing.Point(186, 217)
        Me.ReferenceGenomeTextBox.Name = "ReferenceGenomeTextBox"
        Me.ReferenceGenomeTextBox.Size = New System.Drawing.Size(254, 20)
        Me.ReferenceGenomeTextBox.TabIndex = 135
        '
        'ScientificNameLabel
        '
        Me.ScientificNameLabel.AutoSize = True
        Me.ScientificNameLabel.Location = New System.Drawing.Point(38, 246)
        Me.ScientificNameLabel.Name = "ScientificNameLabel"
        Me.ScientificNameLabel.Size = New System.Drawing.Size(118, 13)
        Me.ScientificNameLabel.TabIndex = 127
        Me.ScientificNameLabel.Text = "Scientific cell/tissue type"
        '
        'ScientificNameTextBox
        '
        Me.ScientificNameTextBox.Location = New System.Drawing.Point(186, 243)
        Me.ScientificNameTextBox.Name = "ScientificNameTextBox"
        Me.ScientificNameTextBox.Size = New System.Drawing.Size(254, 20)
        Me.ScientificNameTextBox.TabIndex = 136
        '
        'TypeLabel
        '
        Me.TypeLabel.AutoSize = True
        Me.TypeLabel.Location = New System.Drawing.Point(38, 116)
        Me.TypeLabel.Name = "TypeLabel"
        Me.TypeLabel.Size = New System.Drawing.Size(31, 13)
        Me.TypeLabel.TabIndex = 125
        Me.TypeLabel.Text = "Type"
        '
        'TypeTextBox
        '
        Me.TypeTextBox.Location = New System.Drawing.Point(186, 113)
        Me.TypeTextBox.Name = "TypeTextBox"
        Me.TypeTextBox.Size = New System.Drawing.Size(254, 20)
        Me.TypeTextBox.TabIndex = 126
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(1192, 347)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(172, 38)
        Me.CloseButton.TabIndex = 149
        Me.CloseButton.Text = "Ok"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'OriginatorLabel
        '
        Me.OriginatorLabel.AutoSize = True
        Me.OriginatorLabel.Location = New System.Drawing.Point(38, 272)
        Me.OriginatorLabel.Name = "OriginatorLabel"
        Me.OriginatorLabel.Size = New System.Drawing.Size(52, 13)
        Me.OriginatorLabel.TabIndex = 150
        Me.OriginatorLabel.Text = "Originator"
        '
        'OriginatorTextBox
        '
        Me.OriginatorTextBox.Location = New System.Drawing.Point(186, 269)
        Me.OriginatorTextBox.Name = "OriginatorTextBox"
        Me.OriginatorTextBox.Size = New System.Drawing.Size(254, 20)
        Me.OriginatorTextBox.TabIndex = 151
        '
        'ShowHintButton
        '
        Me.ShowHintButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ShowHintButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ShowHintButton.Image = Global.App.ImageResources.showHint_transparent
        Me.ShowHintButton.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.ShowHintButton.Location = New System.Drawing.Point(1075, 347)
        Me.ShowHintButton.Margin = New System.Windows.Forms.Padding(0)
        Me.ShowHintButton.Name = "ShowHintButton"
        Me.ShowHintButton.Size = New System.Drawing.Size(110, 38)
        Me.ShowHintButton.TabIndex = 157
        Me.ShowHintButton.Text = "Hint"
        Me.ShowHintButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'DescribeRset
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1404, 425)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.OriginatorLabel)
        Me.Controls.Add(Me.OriginatorTextBox)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.NotesLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(Me.RegionSetNameLabel)
        Me.Controls.Add(Me.RegionSetNameTextBox)
        Me.Controls.Add(Me.TreatmentLabel)
        Me.Controls.Add(Me.TreatmentTextBox)
        Me.Controls.Add(Me.TissueLabel)
        Me.Controls.Add(Me.TissueTextBox)
        Me.Controls.Add(Me.ProteinLabel)
        Me.Controls.Add(Me.ProteinTextBox)
        Me.Controls.Add(Me.HeadingLabel)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(Me.ReferenceGenomeLabel)
        Me.Controls.Add(Me.ReferenceGenomeTextBox)
        Me.Controls.Add(Me.ScientificNameLabel)
        Me.Controls.Add(Me.ScientificNameTextBox)
        Me.Controls.Add(Me.TypeLabel)
        Me.Controls.Add(Me.TypeTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DescribeRset"
        Me.Text = "DescribeRset"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NotesLabel As System.Windows.Forms.Label
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegionSetNameLabel As System.Windows.Forms.Label
    Friend WithEvents RegionSetNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TreatmentLabel As System.Windows.Forms.Label
    Friend WithEvents TreatmentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TissueLabel As System.Windows.Forms.Label
    Friend WithEvents TissueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProteinLabel As System.Windows.Forms.Label
    Friend WithEvents ProteinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeadingLabel As System.Windows.Forms.Label
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceGenomeLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceGenomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ScientificNameLabel As System.Windows.Forms.Label
    Friend WithEvents ScientificNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents OriginatorLabel As System.Windows.Forms.Label
    Friend WithEvents OriginatorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
End Namespace
