' Runs a dialog that pairs a region set with a gene set. It also asks for a matching mode and the
' positions used on each side. OK requires both sets to be chosen. It then resolves them through
' AppState and stores the set objects, names and indexes in Friend fields for the caller.
Imports System.Drawing.Color
Partial Friend Class RegionSetForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Both stay Nothing unless OK succeeds. They are fetched from AppState when OK is pressed.
    ''' </summary>
    Friend RsetValue, GsetValue As Object
    Friend RsetPosIndex, GsetPosIndex, ModeIndex, RsetIndex, GsetIndex As Integer
    Friend RsetText As String = ResourceLoader.GetString(7581)
    Friend GsetText As String = ResourceLoader.GetString(7581)


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Load, AddressOf RegionSetForm_Load
        AddHandler CancelButton.Click, AddressOf CancelButton_Click
        AddHandler OkButton.Click, AddressOf OkButton_Click
        AddHandler ShowHintButton.Click, AddressOf ShowHintButton_Click
    End Sub

    Private Sub RegionSetForm_Load(sender As Object, e As EventArgs)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.RsetView, RsetComboBox)
        RandomHelpers.ListFrom(ApplicationHost.MainForm.gsetView, GsetComboBox)
        ModeComboBox.Items.AddRange({"Closest gene", "All genes within the distance"})
        RsetPosComboBox.Items.AddRange({"Region start", "Region center", "Region end"})
        GsetPosComboBox.Items.AddRange({"Gene start", "Gene body", "Gene end"})
        ' Defaults: mode 0 is closest gene, region position 1 is center, gene position 0 is gene
        ' start.
        ModeComboBox.SelectedIndex = 0
        RsetPosComboBox.SelectedIndex = 1
        GsetPosComboBox.SelectedIndex = 0
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub OkButton_Click(sender As Object, e As EventArgs)
        ' Both lists need a selection; otherwise nothing is stored and the dialog stays open.
        If RsetComboBox.SelectedIndex < 0 OrElse GsetComboBox.SelectedIndex < 0 Then Exit Sub
        RsetIndex = CInt(RandomHelpers.MapIndex(RsetComboBox.SelectedIndex))
        ' Unlike the region set, the gene set index is the list position itself, used directly on
        ' AppState.GeneSets.
        GsetIndex = GsetComboBox.SelectedIndex
        RsetValue = AppState.RegionSets(RsetIndex)
        GsetValue = AppState.GeneSets(GsetIndex)
        RsetText = RsetComboBox.Text
        GsetText = GsetComboBox.Text
        ModeIndex = ModeComboBox.SelectedIndex
        RsetPosIndex = RsetPosComboBox.SelectedIndex
        GsetPosIndex = GsetPosComboBox.SelectedIndex
        Me.Close()
    End Sub

    Private Sub ShowHintButton_Click(sender As Object, e As EventArgs)
        RandomHelpers.hint(2, True)
    End Sub
End Class
