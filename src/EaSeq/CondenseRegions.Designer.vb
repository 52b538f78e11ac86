Imports App
Namespace Global.EaSeq
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CondenseRegions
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CondenseRegions))
        Me.ParamLabel = New System.Windows.Forms.Label()
        Me.ParamComboBox = New System.Windows.Forms.ComboBox()
        Me.RegionLabel = New System.Windows.Forms.Label()
        Me.RegionsComboBox = New System.Windows.Forms.ComboBox()
        Me.SumRadioButton = New System.Windows.Forms.RadioButton()
        Me.MethodGroupBox = New System.Windows.Forms.GroupBox()
        Me.WeightedAverageRadioButton = New System.Windows.Forms.RadioButton()
        Me.AverageRadioButton = New System.Windows.Forms.RadioButton()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.IgnoreTextBox = New System.Windows.Forms.TextBox()
        Me.IgnoreLabel = New System.Windows.Forms.Label()
        Me.SuffixLabel = New System.Windows.Forms.Label()
        Me.ShowHintButton = New System.Windows.Forms.Button()
        Me.MethodGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'ParamLabel
        '
        Me.ParamLabel.AutoSize = True
        Me.ParamLabel.Location = New System.Drawing.Point(9, 60)
        Me.ParamLabel.Name = "Label1"
        Me.ParamLabel.Size = New System.Drawing.Size(405, 13)
        Me.ParamLabel.TabIndex = 148
        Me.ParamLabel.Text = "Parameter you need summary statistics for. The results will be saved into a new r"& _
    "egion set."
        '
        'ParamComboBox
        '
        Me.ParamComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ParamComboBox.FormattingEnabled = True
        Me.ParamComboBox.Location = New System.Drawing.Point(12, 76)
        Me.ParamComboBox.Name = "cmbParam"
        Me.ParamComboBox.Size = New System.Drawing.Size(482, 21)
        Me.ParamComboBox.TabIndex = 144
        '
        'RegionLabel
        '
        Me.RegionLabel.AutoSize = True
        Me.RegionLabel.Location = New System.Drawing.Point(9, 8)
        Me.RegionLabel.Name = "Label5"
        Me.RegionLabel.Size = New System.Drawing.Size(108, 13)
        Me.RegionLabel.TabIndex = 147
        Me.RegionLabel.Text = "Dimension to reduce:"
        '
        'RegionsComboBox
        '
        Me.RegionsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RegionsComboBox.FormattingEnabled = True
        Me.RegionsComboBox.Location = New System.Drawing.Point(12, 24)
        Me.RegionsComboBox.Name = "cmbRegions"
        Me.RegionsComboBox.Size = New System.Drawing.Size(482, 21)
        Me.RegionsComboBox.TabIndex = 143
        '
        'SumRadioButton
        '
        Me.SumRadioButton.AutoSize = True
        Me.SumRadioButton.Location = New System.Drawing.Point(37, 19)
        Me.SumRadioButton.Name = "rbtSum"
        Me.SumRadioButton.Size = New System.Drawing.Size(46, 17)
        Me.SumRadioButton.TabIndex = 2
        Me.SumRadioButton.Text = "Sum"
        Me.SumRadioButton.UseVisualStyleBackColor = True
        '
        'MethodGroupBox
        '
        Me.MethodGroupBox.Controls.Add(Me.WeightedAverageRadioButton)
        Me.MethodGroupBox.Controls.Add(Me.AverageRadioButton)
        Me.MethodGroupBox.Controls.Add(Me.SumRadioButton)
        Me.MethodGroupBox.Location = New System.Drawing.Point(12, 113)
        Me.MethodGroupBox.Name = "GroupBox1"
        Me.MethodGroupBox.Size = New System.Drawing.Size(482, 99)
        Me.MethodGroupBox.TabIndex = 149
        Me.MethodGroupBox.TabStop = False
        Me.MethodGroupBox.Text = "Calculate.."
        '
        'WeightedAverageRadioButton
        '
        Me.WeightedAverageRadioButton.AutoSize = True
        Me.WeightedAverageRadioButton.Checked = True
        Me.WeightedAverageRadioButton.Location = New System.Drawing.Point(37, 65)
        Me.WeightedAverageRadioButton.Name = "rbtWeightedAverage"
        Me.WeightedAverageRadioButton.Size = New System.Drawing.Size(262, 17)
        Me.WeightedAverageRadioButton.TabIndex = 4
        Me.WeightedAverageRadioButton.TabStop = True
        Me.WeightedAverageRadioButton.Text = "Weighted average (count weighted averaged values) "
        Me.WeightedAverageRadioButton.UseVisualStyleBackColor = True
        '
        'AverageRadioButton
        '
        Me.AverageRadioButton.AutoSize = True
        Me.AverageRadioButton.Location = New System.Drawing.Point(37, 42)
        Me.AverageRadioButton.Name = "rbtAverage"
        Me.AverageRadioButton.Size = New System.Drawing.Size(111, 17)
        Me.AverageRadioButton.TabIndex = 3
        Me.AverageRadioButton.Text = "Simple average "
        Me.AverageRadioButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(304, 265)
        Me.CancelButton.Name = "Cancelclick"
        Me.CancelButton.Size = New System.Drawing.Size(92, 35)
        Me.CancelButton.TabIndex = 146
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(402, 265)
        Me.OkButton.Name = "OKclick"
        Me.OkButton.Size = New System.Drawing.Size(92, 35)
        Me.OkButton.TabIndex = 145
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'IgnoreTextBox
        '
        Me.IgnoreTextBox.Location = New System.Drawing.Point(209, 218)
        Me.IgnoreTextBox.Name = "txtIgnore"
        Me.IgnoreTextBox.Size = New System.Drawing.Size(39, 20)
        Me.IgnoreTextBox.TabIndex = 150
        Me.IgnoreTextBox.Text = "0"
        '
        'IgnoreLabel
        '
        Me.IgnoreLabel.AutoSize = True
        Me.IgnoreLabel.Location = New System.Drawing.Point(12, 221)
        Me.IgnoreLabel.Name = "Label2"
        Me.IgnoreLabel.Size = New System.Drawing.Size(197, 13)
        Me.IgnoreLabel.TabIndex = 151
        Me.IgnoreLabel.Text = "Ignore region sizes smaller than (kbp):"
        '
        'SuffixLabel
        '
        Me.SuffixLabel.AutoSize = True
        Me.SuffixLabel.Location = New System.Drawing.Point(254, 221)
        Me.SuffixLabel.Name = "Label3"
        Me.SuffixLabel.Size = New System.Drawing.Size(115, 13)
        Me.SuffixLabel.TabIndex = 152
        Me.SuffixLabel.Text = "(0 == Do not ignore)"
        '
        'ShowHintButton
        '
        Me.ShowHintButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ShowHintButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ShowHintButton.Image = Global.App.ImageResources.showHint_transparent
        Me.ShowHintButton.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.ShowHintButton.Location = New System.Drawing.Point(188, 265)
        Me.ShowHintButton.Margin = New System.Windows.Forms.Padding(0)
        Me.ShowHintButton.Name = "btnShowHint"
        Me.ShowHintButton.Size = New System.Drawing.Size(110, 35)
        Me.ShowHintButton.TabIndex = 157
        Me.ShowHintButton.Text = "Show Hint"
        Me.ShowHintButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowHintButton.UseVisualStyleBackColor = True
        '
        'CondenseRegions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 312)
        Me.Controls.Add(Me.ShowHintButton)
        Me.Controls.Add(Me.SuffixLabel)
        Me.Controls.Add(Me.IgnoreLabel)
        Me.Controls.Add(Me.IgnoreTextBox)
        Me.Controls.Add(Me.ParamLabel)
        Me.Controls.Add(Me.ParamComboBox)
        Me.Controls.Add(Me.RegionLabel)
        Me.Controls.Add(Me.RegionsComboBox)
        Me.Controls.Add(Me.MethodGroupBox)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CondenseRegions"
        Me.Text = "Reduce parameter dimension"
        Me.MethodGroupBox.ResumeLayout(False)
        Me.MethodGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ParamLabel As System.Windows.Forms.Label
    Friend WithEvents ParamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RegionLabel As System.Windows.Forms.Label
    Friend WithEvents RegionsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SumRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MethodGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents WeightedAverageRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AverageRadioButton As System.Windows.Forms.RadioButton
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents IgnoreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IgnoreLabel As System.Windows.Forms.Label
    Friend WithEvents SuffixLabel As System.Windows.Forms.Label
    Friend WithEvents ShowHintButton As System.Windows.Forms.Button
End Class
End Namespace
