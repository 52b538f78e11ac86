' Holds randomizing options (original and current values, rank bounds, value range, option flags)
' as Friend fields; the constructor only calls InitializeComponent, so every field keeps its
' language default.
Partial Friend Class RandomizeOptionsForm

    Friend _originalValue As Object, _currentValue As Object
    Friend _minRank As Integer, _maxRank As Integer, _selectedRank As Integer, _rankCount As Integer
    Friend _minValue As Double, _maxValue As Double
    Friend _roundResults As Boolean, _useRandomRanking As Boolean, _scrambleValues As Boolean, _rangeValid As Boolean

    Public Sub New()

        Me.InitializeComponent()

    End Sub

End Class
