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
        ' FormClosing fires on every way the dialog closes, including the close box.
        AddHandler FormClosing, AddressOf CloseDialog
    End Sub

End Class
