' Lets a user rename a list of names in a grid; the caller sets CurrentName, OriginalNames and
' optionally NewNames, then reads NewNames and HasChanges after closing.
Imports System.Windows.Forms

Partial Friend Class PreviousNamesForm

    Friend HasChanges As Boolean
    Friend IsLoaded As Boolean

    Friend OriginalNames() As String
    Friend NewNames() As String
    Friend CurrentName As String

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf PreviousNamesForm_Load
        AddHandler FormClosing, AddressOf CloseDialog
    End Sub

    Private Sub PreviousNamesForm_Load(sender As Object, e As EventArgs)
        NameLabel.Text = CurrentName
        ' A Nothing OriginalNames gives an upper bound of -1, so no rows are added.
        For i As Integer = 0 To If(OriginalNames Is Nothing, 0, OriginalNames.Length) - 1
            ' With three originals and two new names, the third row shows its original twice.
            ResultsGrid.Rows.Add(OriginalNames(i), If(NewNames IsNot Nothing AndAlso i < NewNames.Length, NewNames(i), OriginalNames(i)))
        Next
        IsLoaded = True
    End Sub

    ''' <summary>
    ''' The names in the grid become NewNames; HasChanges tells whether any differs from before.
    ''' </summary>
    Private Sub CloseDialog(sender As Object, e As FormClosingEventArgs)
        ' Keeps a close before Load from replacing NewNames with an unfilled grid.
        If Not IsLoaded Then Exit Sub
        Dim names() As String = ResultsGrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray
        HasChanges = Not names.SequenceEqual(If(NewNames, OriginalNames))
        NewNames = names
    End Sub

End Class
