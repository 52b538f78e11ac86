<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistrationForm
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
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.DetailsLabel = New System.Windows.Forms.Label()
        Me.InstitutionLabel = New System.Windows.Forms.Label()
        Me.InstitutionTextBox = New System.Windows.Forms.TextBox()
        Me.CountryLabel = New System.Windows.Forms.Label()
        Me.CountryTextBox = New System.Windows.Forms.TextBox()
        Me.AnonymousCheckBox = New System.Windows.Forms.CheckBox()
        Me.ContactLabel = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.PositionLabel = New System.Windows.Forms.Label()
        Me.PositionTextBox = New System.Windows.Forms.TextBox()
        Me.LicenseLabel = New System.Windows.Forms.Label()
        Me.LicenseTextBox = New System.Windows.Forms.TextBox()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Location = New System.Drawing.Point(12, 12)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(200, 13)
        Me.HeaderLabel.TabIndex = 0
        Me.HeaderLabel.Text = "Register your copy of the program"
        '
        'DetailsLabel
        '
        Me.DetailsLabel.AutoSize = True
        Me.DetailsLabel.Location = New System.Drawing.Point(12, 32)
        Me.DetailsLabel.Name = "DetailsLabel"
        Me.DetailsLabel.Size = New System.Drawing.Size(380, 13)
        Me.DetailsLabel.TabIndex = 1
        Me.DetailsLabel.Text = "Institution and country are needed; the rest may stay anonymous."
        '
        'InstitutionLabel
        '
        Me.InstitutionLabel.AutoSize = True
        Me.InstitutionLabel.Location = New System.Drawing.Point(12, 60)
        Me.InstitutionLabel.Name = "InstitutionLabel"
        Me.InstitutionLabel.Size = New System.Drawing.Size(60, 13)
        Me.InstitutionLabel.TabIndex = 2
        Me.InstitutionLabel.Text = "Institution:"
        '
        'InstitutionTextBox
        '
        Me.InstitutionTextBox.Location = New System.Drawing.Point(110, 57)
        Me.InstitutionTextBox.Name = "InstitutionTextBox"
        Me.InstitutionTextBox.Size = New System.Drawing.Size(290, 20)
        Me.InstitutionTextBox.TabIndex = 3
        '
        'CountryLabel
        '
        Me.CountryLabel.AutoSize = True
        Me.CountryLabel.Location = New System.Drawing.Point(12, 86)
        Me.CountryLabel.Name = "CountryLabel"
        Me.CountryLabel.Size = New System.Drawing.Size(46, 13)
        Me.CountryLabel.TabIndex = 4
        Me.CountryLabel.Text = "Country:"
        '
        'CountryTextBox
        '
        Me.CountryTextBox.Location = New System.Drawing.Point(110, 83)
        Me.CountryTextBox.Name = "CountryTextBox"
        Me.CountryTextBox.Size = New System.Drawing.Size(290, 20)
        Me.CountryTextBox.TabIndex = 5
        '
        'AnonymousCheckBox
        '
        Me.AnonymousCheckBox.AutoSize = True
        Me.AnonymousCheckBox.Location = New System.Drawing.Point(110, 110)
        Me.AnonymousCheckBox.Name = "AnonymousCheckBox"
        Me.AnonymousCheckBox.Size = New System.Drawing.Size(100, 17)
        Me.AnonymousCheckBox.TabIndex = 6
        Me.AnonymousCheckBox.Text = "Anonymous"
        Me.AnonymousCheckBox.UseVisualStyleBackColor = True
        '
        'ContactLabel
        '
        Me.ContactLabel.AutoSize = True
        Me.ContactLabel.Location = New System.Drawing.Point(12, 135)
        Me.ContactLabel.Name = "ContactLabel"
        Me.ContactLabel.Size = New System.Drawing.Size(50, 13)
        Me.ContactLabel.TabIndex = 7
        Me.ContactLabel.Text = "Contact"
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(110, 132)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(290, 20)
        Me.NameTextBox.TabIndex = 8
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Location = New System.Drawing.Point(12, 161)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(35, 13)
        Me.EmailLabel.TabIndex = 9
        Me.EmailLabel.Text = "E-mail:"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Location = New System.Drawing.Point(110, 158)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(290, 20)
        Me.EmailTextBox.TabIndex = 10
        '
        'PositionLabel
        '
        Me.PositionLabel.AutoSize = True
        Me.PositionLabel.Location = New System.Drawing.Point(12, 187)
        Me.PositionLabel.Name = "PositionLabel"
        Me.PositionLabel.Size = New System.Drawing.Size(47, 13)
        Me.PositionLabel.TabIndex = 11
        Me.PositionLabel.Text = "Position:"
        '
        'PositionTextBox
        '
        Me.PositionTextBox.Location = New System.Drawing.Point(110, 184)
        Me.PositionTextBox.Name = "PositionTextBox"
        Me.PositionTextBox.Size = New System.Drawing.Size(290, 20)
        Me.PositionTextBox.TabIndex = 12
        '
        'LicenseLabel
        '
        Me.LicenseLabel.AutoSize = True
        Me.LicenseLabel.Location = New System.Drawing.Point(12, 215)
        Me.LicenseLabel.Name = "LicenseLabel"
        Me.LicenseLabel.Size = New System.Drawing.Size(60, 13)
        Me.LicenseLabel.TabIndex = 13
        Me.LicenseLabel.Text = "Registration:"
        '
        'LicenseTextBox
        '
        Me.LicenseTextBox.Multiline = True
        Me.LicenseTextBox.ReadOnly = True
        Me.LicenseTextBox.Location = New System.Drawing.Point(110, 212)
        Me.LicenseTextBox.Name = "LicenseTextBox"
        Me.LicenseTextBox.Size = New System.Drawing.Size(290, 100)
        Me.LicenseTextBox.TabIndex = 14
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(210, 330)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 30)
        Me.OkButton.TabIndex = 15
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(310, 330)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 30)
        Me.CancelButton.TabIndex = 16
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'RegistrationForm
        '
        Me.ClientSize = New System.Drawing.Size(420, 380)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.DetailsLabel)
        Me.Controls.Add(Me.InstitutionLabel)
        Me.Controls.Add(Me.InstitutionTextBox)
        Me.Controls.Add(Me.CountryLabel)
        Me.Controls.Add(Me.CountryTextBox)
        Me.Controls.Add(Me.AnonymousCheckBox)
        Me.Controls.Add(Me.ContactLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Me.PositionLabel)
        Me.Controls.Add(Me.PositionTextBox)
        Me.Controls.Add(Me.LicenseLabel)
        Me.Controls.Add(Me.LicenseTextBox)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "RegistrationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Register"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents InstitutionLabel As System.Windows.Forms.Label
    Friend WithEvents InstitutionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactLabel As System.Windows.Forms.Label
    Friend WithEvents DetailsLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnonymousCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PositionLabel As System.Windows.Forms.Label
    Friend WithEvents CountryLabel As System.Windows.Forms.Label
    Friend WithEvents PositionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LicenseLabel As System.Windows.Forms.Label
    Friend WithEvents LicenseTextBox As System.Windows.Forms.TextBox
End Class
