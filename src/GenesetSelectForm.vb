Partial Class GenesetSelectForm
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.Load, AddressOf GenesetSelectForm_Load
    End Sub
    Friend _isTwoWay As Boolean, _isThreeWay As Boolean, _isNameSearch As Boolean, _isAccessionSearch As Boolean, _isGenesetSet As Boolean, _isGenomeSet As Boolean, _isExpected As Boolean
    Friend _firstTicks As Long, _secondTicks As Long, _thirdTicks As Long, _lastTicks As Long

    Private Sub GenesetSelectForm_Load(sender As Object, e As EventArgs)
        For Each box As ComboBox In {Geneset1ComboBox, Geneset2ComboBox, Geneset3ComboBox}
            RandomHelpers.ListFrom(ApplicationHost.MainForm.gsetView, box)
        Next
        GenomeComboBox.Items.AddRange({"hg19", "hg38", "mm9", "mm10"})
        ' Preselecting index 0 means the genome box shows hg19 rather than nothing after load.
        GenomeComboBox.SelectedIndex = 0
    End Sub

End Class
