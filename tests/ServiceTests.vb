''' <summary>
''' Drives the registration form and the message window through button clicks, then checks what the
''' services recorded. Each test appends Now.Ticks to a settings name so every run starts with a
''' fresh service. The registration test expects two bad fillings to be refused, then submits a
''' valid one and waits for its worker thread. The message test sends two messages, then has a new
''' TransferController fetch them twice.
''' </summary>
Public Class ServiceTests
    ''' <summary>
    ''' Only institution and email vary between calls, so each attempt changes just the field under
    ''' test.
    ''' </summary>
    Private Shared Sub Fill(ByVal form As RegistrationForm, ByVal institution As String, ByVal email As String)
        form.InstitutionTextBox.Text = institution
        form.CountryTextBox.Text = "Denmark"
        form.NameTextBox.Text = "Ada"
        form.EmailTextBox.Text = email
    End Sub

    <Fact>
    Public Sub ARegistrationIsRefusedUntilItsFieldsHoldThenSentToTheService()
        SettingsModule.Settings.RegistrationService = "registrations" & Now.Ticks
        Dim sent As RegistrationForm = Nothing
        Desk.Answer(Sub() Desk.Main.Button37.PerformClick(),
                    Sub(f)
                        sent = DirectCast(f, RegistrationForm)
                        Assert.Equal("Not registered", sent.LicenseTextBox.Text)
                        ' An empty institution is refused and its dialog dismissed.
                        Fill(sent, "", "ada@example.org")
                        Desk.Answer(Sub() sent.OkButton.PerformClick(), Desk.Dismiss)
                        ' An email without "@" is refused the same way.
                        Fill(sent, "Institute", "ada.example.org")
                        Desk.Answer(Sub() sent.OkButton.PerformClick(), Desk.Dismiss)
                        Assert.False(sent._isValidated)
                        sent.AnonymousCheckBox.Checked = True
                        ' Anonymous mode disables the email field; unchecking it restores it
                        ' before the valid fill.
                        Assert.False(sent.EmailTextBox.Enabled)
                        sent.AnonymousCheckBox.Checked = False
                        Fill(sent, "Institute", "ada@example.org")
                        sent.OkButton.PerformClick()
                    End Sub)
        ' Submission runs on _worker; joining it first keeps the flag checks from racing that
        ' thread.
        sent._worker.Join()
        Assert.True(sent._isValidated)
        Assert.False(sent._isSubmitting)
        ' Take(4) compares only the leading values, in the order Fill sets them.
        Assert.Equal({"Institute", "Denmark", "Ada", "ada@example.org"}, RegistrationService.LastRegistration.Take(4))
        Desk.Answer(Sub() Desk.Main.Button37.PerformClick(),
                    Sub(f)
                        Dim again = DirectCast(f, RegistrationForm)
                        Assert.Equal("ada@example.org", again.EmailTextBox.Text)
                        Assert.StartsWith("Registered", again.LicenseTextBox.Text)
                        again.CancelButton.PerformClick()
                    End Sub)
    End Sub

    <Fact>
    Public Sub MessagesSentFromTheMainWindowReachASecondControllerInSequence()
        SettingsModule.Settings.MessageServer = "messages" & Now.Ticks
        For Each message In {"first message", "second message"}
            Desk.Main.txtWriteSqueak.Text = message
            Desk.Main.btnSendSqueak.PerformClick()
            ' Waiting until each message shows keeps the sends ordered, so two messages give
            ' LastSequence 1.
            Desk.WaitFor(Function() Desk.Main.rtbSqueaks.Text.Contains(message))
        Next
        Dim other As New TransferController
        other.Fetch()
        Desk.WaitFor(Function() Not other.IsReceiving)
        Assert.Equal(1L, other.LastSequence)
        Assert.Equal({"first message", "second message"}, other.Messages.Take(CInt(other.Total)))
        ' A second fetch with nothing new must leave IsDirty false and Total at 2.
        other.IsDirty = False
        other.Fetch()
        Desk.WaitFor(Function() Not other.IsReceiving)
        Assert.False(other.IsDirty)
        Assert.Equal(2L, other.Total)
        other.CheckTimer.Stop()
    End Sub
End Class
