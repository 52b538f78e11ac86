<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClusterParameterForm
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
        Me.ParamCaptionText = New System.Windows.Forms.Label()
        Me.ParamRsetSelector = New System.Windows.Forms.ComboBox()
        Me.ParamValuesListBox = New System.Windows.Forms.ListBox()
        Me.ParamSelectOption = New System.Windows.Forms.CheckBox()
        Me.ParamNormalizationSelector = New System.Windows.Forms.ComboBox()
        Me.ParamSettingsGroupBox = New System.Windows.Forms.GroupBox()
        Me.ParamKMeansChoice = New System.Windows.Forms.RadioButton()
        Me.ParamKLabelText = New System.Windows.Forms.Label()
        Me.ParamKValueTextBox = New System.Windows.Forms.TextBox()
        Me.ParamHierarchicalChoice = New System.Windows.Forms.RadioButton()
        Me.ParamLogCheckBox = New System.Windows.Forms.CheckBox()
        Me.ParamGravityLabelText = New System.Windows.Forms.Label()
        Me.ParamGravityValueTextBox = New System.Windows.Forms.TextBox()
        Me.ParamMakePlotsOption = New System.Windows.Forms.CheckBox()
        Me.ParamPreviewPicture = New System.Windows.Forms.PictureBox()
        Me.ParamHintAction = New System.Windows.Forms.Button()
        Me.ParamOkAction = New System.Windows.Forms.Button()
        Me.ParamCancelAction = New System.Windows.Forms.Button()
        Me.ParamSettingsGroupBox.SuspendLayout()
        CType(Me.ParamPreviewPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParamCaptionText
        '
        Me.ParamCaptionText.AutoSize = True
        Me.ParamCaptionText.Location = New System.Drawing.Point(12, 15)
        Me.ParamCaptionText.Name = "ParamCaptionText"
        Me.ParamCaptionText.Size = New System.Drawing.Size(65, 13)
        Me.ParamCaptionText.TabIndex = 0
        Me.ParamCaptionText.Text = "Region set:"
        '
        'ParamRsetSelector
        '
        Me.ParamRsetSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ParamRsetSelector.Location = New System.Drawing.Point(130, 12)
        Me.ParamRsetSelector.Name = "ParamRsetSelector"
        Me.ParamRsetSelector.Size = New System.Drawing.Size(270, 21)
        Me.ParamRsetSelector.TabIndex = 1
        '
        'ParamValuesListBox
        '
        Me.ParamValuesListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ParamValuesListBox.Location = New System.Drawing.Point(130, 40)
        Me.ParamValuesListBox.Name = "ParamValuesListBox"
        Me.ParamValuesListBox.Size = New System.Drawing.Size(270, 110)
        Me.ParamValuesListBox.TabIndex = 2
        '
        'ParamSelectOption
        '
        Me.ParamSelectOption.AutoSize = True
        Me.ParamSelectOption.Location = New System.Drawing.Point(130, 155)
        Me.ParamSelectOption.Name = "ParamSelectOption"
        Me.ParamSelectOption.Size = New System.Drawing.Size(70, 17)
        Me.ParamSelectOption.TabIndex = 3
        Me.ParamSelectOption.Text = "Select all"
        Me.ParamSelectOption.UseVisualStyleBackColor = True
        '
        'ParamNormalizationSelector
        '
        Me.ParamNormalizationSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ParamNormalizationSelector.Location = New System.Drawing.Point(130, 178)
        Me.ParamNormalizationSelector.Name = "ParamNormalizationSelector"
        Me.ParamNormalizationSelector.Size = New System.Drawing.Size(270, 21)
        Me.ParamNormalizationSelector.TabIndex = 4
        '
        'ParamSettingsGroupBox
        '
        Me.ParamSettingsGroupBox.Controls.Add(Me.ParamKMeansChoice)
        Me.ParamSettingsGroupBox.Controls.Add(Me.ParamKLabelText)
        Me.ParamSettingsGroupBox.Controls.Add(Me.ParamKValueTextBox)
        Me.ParamSettingsGroupBox.Controls.Add(Me.ParamHierarchicalChoice)
        Me.ParamSettingsGroupBox.Controls.Add(Me.ParamLogCheckBox)
        Me.ParamSettingsGroupBox.Controls.Add(Me.ParamGravityLabelText)
        Me.ParamSettingsGroupBox.Controls.Add(Me.ParamGravityValueTextBox)
        Me.ParamSettingsGroupBox.Controls.Add(Me.ParamMakePlotsOption)
        Me.ParamSettingsGroupBox.Location = New System.Drawing.Point(12, 206)
        Me.ParamSettingsGroupBox.Name = "ParamSettingsGroupBox"
        Me.ParamSettingsGroupBox.Size = New System.Drawing.Size(388, 100)
        Me.ParamSettingsGroupBox.TabIndex = 5
        Me.ParamSettingsGroupBox.Text = "Clustering"
        '
        'ParamKMeansChoice
        '
        Me.ParamKMeansChoice.AutoSize = True
        Me.ParamKMeansChoice.Checked = True
        Me.ParamKMeansChoice.Location = New System.Drawing.Point(10, 20)
        Me.ParamKMeansChoice.Name = "ParamKMeansChoice"
        Me.ParamKMeansChoice.Size = New System.Drawing.Size(70, 17)
        Me.ParamKMeansChoice.TabIndex = 6
        Me.ParamKMeansChoice.Text = "k-means"
        Me.ParamKMeansChoice.UseVisualStyleBackColor = True
        '
        'ParamKLabelText
        '
        Me.ParamKLabelText.AutoSize = True
        Me.ParamKLabelText.Location = New System.Drawing.Point(90, 22)
        Me.ParamKLabelText.Name = "ParamKLabelText"
        Me.ParamKLabelText.Size = New System.Drawing.Size(20, 13)
        Me.ParamKLabelText.TabIndex = 7
        Me.ParamKLabelText.Text = "k:"
        '
        'ParamKValueTextBox
        '
        Me.ParamKValueTextBox.Location = New System.Drawing.Point(115, 18)
        Me.ParamKValueTextBox.Name = "ParamKValueTextBox"
        Me.ParamKValueTextBox.Size = New System.Drawing.Size(50, 20)
        Me.ParamKValueTextBox.TabIndex = 8
        Me.ParamKValueTextBox.Text = "0"
        '
        'ParamHierarchicalChoice
        '
        Me.ParamHierarchicalChoice.AutoSize = True
        Me.ParamHierarchicalChoice.Location = New System.Drawing.Point(200, 20)
        Me.ParamHierarchicalChoice.Name = "ParamHierarchicalChoice"
        Me.ParamHierarchicalChoice.Size = New System.Drawing.Size(90, 17)
        Me.ParamHierarchicalChoice.TabIndex = 9
        Me.ParamHierarchicalChoice.Text = "Hierarchical"
        Me.ParamHierarchicalChoice.UseVisualStyleBackColor = True
        '
        'ParamLogCheckBox
        '
        Me.ParamLogCheckBox.AutoSize = True
        Me.ParamLogCheckBox.Location = New System.Drawing.Point(10, 48)
        Me.ParamLogCheckBox.Name = "ParamLogCheckBox"
        Me.ParamLogCheckBox.Size = New System.Drawing.Size(100, 17)
        Me.ParamLogCheckBox.TabIndex = 10
        Me.ParamLogCheckBox.Text = "Log values"
        Me.ParamLogCheckBox.UseVisualStyleBackColor = True
        '
        'ParamGravityLabelText
        '
        Me.ParamGravityLabelText.AutoSize = True
        Me.ParamGravityLabelText.Location = New System.Drawing.Point(200, 50)
        Me.ParamGravityLabelText.Name = "ParamGravityLabelText"
        Me.ParamGravityLabelText.Size = New System.Drawing.Size(45, 13)
        Me.ParamGravityLabelText.TabIndex = 11
        Me.ParamGravityLabelText.Text = "Gravity:"
        '
        'ParamGravityValueTextBox
        '
        Me.ParamGravityValueTextBox.Location = New System.Drawing.Point(250, 47)
        Me.ParamGravityValueTextBox.Name = "ParamGravityValueTextBox"
        Me.ParamGravityValueTextBox.Size = New System.Drawing.Size(50, 20)
        Me.ParamGravityValueTextBox.TabIndex = 12
        Me.ParamGravityValueTextBox.Text = "0"
        '
        'ParamMakePlotsOption
        '
        Me.ParamMakePlotsOption.AutoSize = True
        Me.ParamMakePlotsOption.Location = New System.Drawing.Point(10, 74)
        Me.ParamMakePlotsOption.Name = "ParamMakePlotsOption"
        Me.ParamMakePlotsOption.Size = New System.Drawing.Size(100, 17)
        Me.ParamMakePlotsOption.TabIndex = 13
        Me.ParamMakePlotsOption.Text = "Make plots"
        Me.ParamMakePlotsOption.UseVisualStyleBackColor = True
        '
        'ParamPreviewPicture
        '
        Me.ParamPreviewPicture.Location = New System.Drawing.Point(12, 320)
        Me.ParamPreviewPicture.Name = "ParamPreviewPicture"
        Me.ParamPreviewPicture.Size = New System.Drawing.Size(40, 40)
        Me.ParamPreviewPicture.TabIndex = 14
        '
        'ParamHintAction
        '
        Me.ParamHintAction.Location = New System.Drawing.Point(60, 330)
        Me.ParamHintAction.Name = "ParamHintAction"
        Me.ParamHintAction.Size = New System.Drawing.Size(25, 22)
        Me.ParamHintAction.TabIndex = 15
        Me.ParamHintAction.Text = "?"
        Me.ParamHintAction.UseVisualStyleBackColor = True
        '
        'ParamOkAction
        '
        Me.ParamOkAction.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ParamOkAction.Location = New System.Drawing.Point(210, 385)
        Me.ParamOkAction.Name = "ParamOkAction"
        Me.ParamOkAction.Size = New System.Drawing.Size(90, 30)
        Me.ParamOkAction.TabIndex = 16
        Me.ParamOkAction.Text = "OK"
        Me.ParamOkAction.UseVisualStyleBackColor = True
        '
        'ParamCancelAction
        '
        Me.ParamCancelAction.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ParamCancelAction.Location = New System.Drawing.Point(310, 385)
        Me.ParamCancelAction.Name = "ParamCancelAction"
        Me.ParamCancelAction.Size = New System.Drawing.Size(90, 30)
        Me.ParamCancelAction.TabIndex = 17
        Me.ParamCancelAction.Text = "Cancel"
        Me.ParamCancelAction.UseVisualStyleBackColor = True
        '
        'ClusterParameterForm
        '
        Me.ClientSize = New System.Drawing.Size(420, 430)
        Me.Controls.Add(Me.ParamCaptionText)
        Me.Controls.Add(Me.ParamRsetSelector)
        Me.Controls.Add(Me.ParamValuesListBox)
        Me.Controls.Add(Me.ParamSelectOption)
        Me.Controls.Add(Me.ParamNormalizationSelector)
        Me.Controls.Add(Me.ParamSettingsGroupBox)
        Me.Controls.Add(Me.ParamPreviewPicture)
        Me.Controls.Add(Me.ParamHintAction)
        Me.Controls.Add(Me.ParamOkAction)
        Me.Controls.Add(Me.ParamCancelAction)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ClusterParameterForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cluster parameters"
        CType(Me.ParamPreviewPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ParamSettingsGroupBox.ResumeLayout(False)
        Me.ParamSettingsGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ParamLogCheckBox As CheckBox
    Friend WithEvents ParamGravityLabelText As Label
    Friend WithEvents ParamGravityValueTextBox As TextBox
    Friend WithEvents ParamKValueTextBox As TextBox
    Friend WithEvents ParamKMeansChoice As RadioButton
    Friend WithEvents ParamSettingsGroupBox As GroupBox
    Friend WithEvents ParamHierarchicalChoice As RadioButton
    Friend WithEvents ParamKLabelText As Label
    Friend WithEvents ParamRsetSelector As ComboBox
    Friend WithEvents ParamCancelAction As Button
    Friend WithEvents ParamOkAction As Button
    Friend WithEvents ParamSelectOption As CheckBox
    Friend WithEvents ParamNormalizationSelector As ComboBox
    Friend WithEvents ParamValuesListBox As ListBox
    Friend WithEvents ParamMakePlotsOption As CheckBox
    Friend WithEvents ParamPreviewPicture As PictureBox
    Friend WithEvents ParamCaptionText As Label
    Friend WithEvents ParamHintAction As Button
End Class
