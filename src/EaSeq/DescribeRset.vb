' Edits the descriptive metadata of one entry in allRegionSets, picked by _regionSetIndex. On load
' each box is first filled from the shared default variables, then overwritten by the region set's
' own value only where that value is non-empty. Closing writes the boxes back to the region set
' and to the shared defaults, then sets description_saved. _regionSetIndex must hold a valid index
' before the form loads.
Imports App
Namespace Global.EaSeq
Public Class DescribeRset
    ''' <summary>
    ''' Index into allRegionSets that every handler reads; it must be set before Load runs.
    ''' </summary>
    Friend _regionSetIndex As Long
    Private Sub DescribeRegionset_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegionSetNameTextBox.TextChanged
        TitleLabel.Text = RegionSetNameTextBox.Text
    End Sub

    Private Sub txt_chromosome_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReferenceGenomeTextBox.TextChanged
        ' Only the first two characters are compared, ignoring case: "mm10" gives Mus musculus,
        ' "HG19" gives Homo sapiens, and other prefixes or shorter text leave the box as it is.
        If LCase(Mid(ReferenceGenomeTextBox.Text, 1, 2)) = "mm" Then
            ScientificNameTextBox.Text = "Mus musculus"
        End If
        If LCase(Mid(ReferenceGenomeTextBox.Text, 1, 2)) = "hg" Then
            ScientificNameTextBox.Text = "Homo sapiens"
        End If
    End Sub

    Private Sub DescribeRegionSet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RandomHelpers.hint(16, False)
        ProteinTextBox.Text = proteinName
        OriginatorTextBox.Text = originator
        ' Setting this box fires its TextChanged handler, so the next line must run afterwards to
        ' restore cellType over any name that handler filled in.
        ReferenceGenomeTextBox.Text = referenceGenome
        ScientificNameTextBox.Text = cellType
        TissueTextBox.Text = tissueName
        TreatmentTextBox.Text = treatment
        RegionSetNameTextBox.Text = allRegionSets(_regionSetIndex).rsetName
        TypeTextBox.Text = allRegionSets(_regionSetIndex).rsetType
        If allRegionSets(_regionSetIndex).rsProteinName <> "" Then
            ProteinTextBox.Text = allRegionSets(_regionSetIndex).rsProteinName
        End If
        If allRegionSets(_regionSetIndex).rsTargetSpecies <> "" Then
            ' This fires the genome handler again, and the cell name below replaces its result
            ' only if non-empty: rsTargetSpecies "mm9" with an empty rsCellName leaves "Mus
            ' musculus".
            ReferenceGenomeTextBox.Text = allRegionSets(_regionSetIndex).rsTargetSpecies
        End If
        If allRegionSets(_regionSetIndex).rsCellName <> "" Then
            ScientificNameTextBox.Text = allRegionSets(_regionSetIndex).rsCellName
        End If
        If allRegionSets(_regionSetIndex).rsCellDesc <> "" Then
            TissueTextBox.Text = allRegionSets(_regionSetIndex).rsCellDesc
        End If
        If allRegionSets(_regionSetIndex).rsTreatment <> "" Then
            TreatmentTextBox.Text = allRegionSets(_regionSetIndex).rsTreatment
        End If
        If allRegionSets(_regionSetIndex).rsOriginator <> "" Then
            OriginatorTextBox.Text = allRegionSets(_regionSetIndex).rsOriginator
        End If
        ' Stored CRLF line breaks become bare LF for display in the box.
        DescriptionTextBox.Text = Replace(allRegionSets(_regionSetIndex).rsDescription, vbCrLf, Chr(10))
        NotesTextBox.Text = Replace(allRegionSets(_regionSetIndex).rsNotes, vbCrLf, Chr(10))
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        allRegionSets(_regionSetIndex).rsetName = RegionSetNameTextBox.Text
        allRegionSets(_regionSetIndex).rsOriginator = OriginatorTextBox.Text
        allRegionSets(_regionSetIndex).rsetType = TypeTextBox.Text
        allRegionSets(_regionSetIndex).rsProteinName = ProteinTextBox.Text
        allRegionSets(_regionSetIndex).rsTargetSpecies = ReferenceGenomeTextBox.Text
        allRegionSets(_regionSetIndex).rsCellName = ScientificNameTextBox.Text
        allRegionSets(_regionSetIndex).rsTreatment = TreatmentTextBox.Text
        allRegionSets(_regionSetIndex).rsCellDesc = TissueTextBox.Text
        allRegionSets(_regionSetIndex).rsNotes = NotesTextBox.Text
        ' These shared values become the starting text the next time this form loads.
        proteinName = ProteinTextBox.Text
        originator = OriginatorTextBox.Text
        cellType = ScientificNameTextBox.Text
        referenceGenome = ReferenceGenomeTextBox.Text
        tissueName = TissueTextBox.Text
        treatment = TreatmentTextBox.Text
        Me.Close()
        description_saved = True
    End Sub
    Private Sub btnShowHint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHintButton.Click
        RandomHelpers.hint(16, True)
    End Sub

End Class
End Namespace
