''' <summary>
''' Opens each listed screen from its main-window button and checks its type. It also checks that
''' every control field the form's class declares sits on that form. It then closes the screen with
''' a button whose DialogResult alternates between OK and Cancel from one screen to the next,
''' falling back to any closing button and then to Close. Finally it checks that a guessed password
''' is not accepted.
''' </summary>
Public Class ScreenTests
    ''' <summary>
    ''' Every control the form declares stands on the form.
    ''' </summary>
    Private Shared Sub AllControlsShown(ByVal form As Form)
        ' DeclaredOnly limits the check to fields of the form's own class. A field that is
        ' Nothing, or a control on another form, fails with the form and field name.
        For Each field In form.GetType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Where(Function(f) GetType(Control).IsAssignableFrom(f.FieldType))
            Dim control = DirectCast(field.GetValue(form), Control)
            Assert.True(control IsNot Nothing AndAlso control.FindForm Is form, form.Name & "." & field.Name)
        Next
    End Sub

    <Fact>
    Public Sub EachScreenOpensFromItsButtonAndItsOkOrCancelClosesIt()
        Dim main = Desk.Main
        Dim screens As New Dictionary(Of Button, Type) From {
            {main.btnPeakFind, GetType(PeakAnalysisForm)}, {main.btnGatePositions, GetType(DistributionFitForm)},
            {main.btnQuantify, GetType(ExampleOptionsForm)}, {main.btnNormalize, GetType(RegressionOptionsForm)},
            {main.btnMatchedControls, GetType(DeviationForm)}, {main.btnCalculatePositions, GetType(CalculatorForm)},
            {main.btnRandomize, GetType(RandomizeOptionsForm)}, {main.btnExtractRegionsFromAnnotation, GetType(RangeOptionsDialog)},
            {main.Button39, GetType(FindReplaceForm)}, {main.btnExportDataset, GetType(ExportOptionsDialog)},
            {main.btnCooccurence, GetType(RegionSearchForm)}, {main.btnWizard, GetType(GenomeWizardForm)},
            {main.Button40, GetType(PasswordForm)}, {main.Button41, GetType(AnalysisRunForm)}}
        ' The wanted result flips after every screen, so OK and Cancel are each exercised across
        ' the list.
        Dim closing = DialogResult.OK
        For Each screen In screens
            Dim shown As Form = Nothing
            Desk.Answer(Sub() screen.Key.PerformClick(),
                        Sub(f)
                            shown = f
                            Assert.IsType(screen.Value, f)
                            AllControlsShown(f)
                            ' Falls back to any button that closes with a result when the wanted
                            ' one is missing.
                            Dim close = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = closing)
                            If close Is Nothing Then close = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult <> DialogResult.None)
                            ' The wizard has no OK or Cancel: its window is closed.
                            If close Is Nothing Then f.Close() Else close.PerformClick()
                        End Sub)
            ' A closed dialog is no longer visible.
            Assert.False(shown.Visible, shown.Name)
            closing = If(closing = DialogResult.OK, DialogResult.Cancel, DialogResult.OK)
        Next
        Dim password = RegionDialogTests.Open(Of PasswordForm)(main.Button40,
            Sub(f)
                f.PasswordBox.Text = "guess"
                f.ConfirmButton.PerformClick()
            End Sub)
        Assert.False(password._isAuthenticated)
    End Sub
End Class
