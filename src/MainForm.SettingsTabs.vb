' Holds the form's control references as assembly-visible WithEvents fields, so any method of
' MainForm that names one of them in a Handles clause is wired to that control's events. Each
' field is Nothing until a control is assigned, and using its members before then raises a
' NullReferenceException. Assigning a different control to a field moves every Handles-bound
' handler to the new control, and assigning Nothing unhooks them.
Partial Class MainForm

    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents HelpButton As System.Windows.Forms.Button
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents TipLabel As System.Windows.Forms.Label
    Friend WithEvents DetailsLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButton exclusivity comes from the parent control, so these two switch each other off
    ''' only when they sit in the same container.
    ''' </summary>
    Friend WithEvents OptionOneRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionTwoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents AutoStartCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LoggingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ShowHiddenCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CompressCheck As System.Windows.Forms.CheckBox
    Friend WithEvents VerboseCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ReadOnlyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents BackupCheck As System.Windows.Forms.CheckBox
    Friend WithEvents NotifyCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The ComboBox DropDownStyle decides whether the user can type free text or only pick listed
    ''' items, so SelectedItem can be Nothing while Text still holds a value.
    ''' </summary>
    Friend WithEvents ProfileCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ProfileLabel As System.Windows.Forms.Label
    Friend WithEvents ProxyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ServerLabel As System.Windows.Forms.Label
    Friend WithEvents ThemeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ThemeLabel As System.Windows.Forms.Label
    Friend WithEvents UpdateCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The tab pages declared below appear only once added to this control's TabPages collection,
    ''' and their order in that collection, not the order of these declarations, sets the tab order
    ''' on screen.
    ''' </summary>
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents GeneralTab As System.Windows.Forms.TabPage
    Friend WithEvents NetworkTab As System.Windows.Forms.TabPage
    Friend WithEvents SecurityTab As System.Windows.Forms.TabPage
    Friend WithEvents AdvancedTab As System.Windows.Forms.TabPage
    Friend WithEvents ConnectButton As System.Windows.Forms.Button
    Friend WithEvents AvatarPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents LogTab As System.Windows.Forms.TabPage
    Friend WithEvents SizeLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ScanButton As System.Windows.Forms.Button
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unlike the TextBox fields, a RichTextBox keeps formatted content in its Rtf property
    ''' alongside the plain Text.
    ''' </summary>
    Friend WithEvents DescriptionRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents UserTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TextBox shows typed characters unless PasswordChar or UseSystemPasswordChar is set, so
    ''' masking depends entirely on how this control is configured.
    ''' </summary>
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorLabel As System.Windows.Forms.Label
    Friend WithEvents WarningLabel As System.Windows.Forms.Label
    Friend WithEvents SecureCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PublicCheck As System.Windows.Forms.CheckBox
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents ArchiveCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A control shows inside a panel only after being added to that panel's Controls collection,
    ''' and it then hides and disables along with the panel.
    ''' </summary>
    Friend WithEvents LeftPanel As System.Windows.Forms.Panel
    Friend WithEvents RightPanel As System.Windows.Forms.Panel
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents KeywordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents IconPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents BannerPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ThumbPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents GalleryPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents QrPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents HelpLinkLabel As System.Windows.Forms.Label
    Friend WithEvents SidePanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' ListBox items are objects, each displayed by its ToString result unless DisplayMember names
    ''' a property to show instead.
    ''' </summary>
    Friend WithEvents ItemListBox As System.Windows.Forms.ListBox
    Friend WithEvents ListCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PreviewPictureBox As System.Windows.Forms.PictureBox
End Class
