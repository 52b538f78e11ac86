' Holds find and replace settings (mode flags, start and end positions, both texts, per-parameter
' selections) as Friend fields; the constructor only builds the designer's controls.
Partial Friend Class FindReplaceForm

    Friend _copyMode As Boolean, _replaceMode As Boolean, _selectAll As Boolean, _caseSensitive As Boolean
    Friend _findStart As Long, _findEnd As Long, _replaceStart As Long, _replaceEnd As Long
    Friend _findText As String, _replaceText As String
    Friend _selectedParameters() As Boolean

    Public Sub New()

        Me.InitializeComponent()

    End Sub

End Class
