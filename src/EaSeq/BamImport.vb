' Options dialog for a BAM import. OK copies the unique-only and safe-mode checkboxes and the
' parsed DNA length into fields, sets Accepted and closes, so callers read those fields after the
' form closes. Accepted stays False if the form closes any other way. The ChIP-seq and RNA-seq
' buttons only preset the controls.
Imports App
Namespace Global.EaSeq
Public Class BamImport

    Friend Accepted As Boolean
    Friend UniqueOnly As Boolean
    Friend SafeMode As Boolean
    Friend DnaLength As Long

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub OkButton_Click(sender As System.Object, e As System.EventArgs) Handles OkButton.Click
        UniqueOnly = UniqueCheckBox.Checked

        ' Non-numeric text leaves DnaLength at 0, because TryParse writes zero when parsing fails.
        Dim IsInt As Boolean = Long.TryParse(DnaLengthInput.Text, DnaLength)

        Accepted = True
        SafeMode = SafeModeCheckBox.Checked
        Me.Close()
    End Sub

    Private Sub ChipSeqButton_Click(sender As Object, e As EventArgs) Handles ChipSeqButton.Click
        DnaLengthInput.Text = "75"
        UniqueCheckBox.Checked = True
        SafeModeCheckBox.Checked = True
    End Sub

    Private Sub RnaSeqButton_Click(sender As Object, e As EventArgs) Handles RnaSeqButton.Click
        DnaLengthInput.Text = "75"
        ' Differs from the ChIP-seq preset only in leaving unique-only off.
        UniqueCheckBox.Checked = False
        SafeModeCheckBox.Checked = True
    End Sub
End Class
End Namespace
