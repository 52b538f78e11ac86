' Holds range and size filter settings as fields: flags enabling canonical, minimum and maximum
' size filters, Long offsets, positions and modes, and filter text.
Partial Class RangeOptionsDialog
    Inherits Form

    Friend _canonicalEnabled As Boolean
    Friend _minSizeEnabled As Boolean
    Friend _maxSizeEnabled As Boolean
    Friend _minSizeValue As Long
    Friend _maxSizeValue As Long
    Friend _startOffsetValue As Long
    Friend _endOffsetValue As Long
    Friend _startPosValue As Long
    Friend _endPosValue As Long
    Friend _startModeValue As Long
    Friend _endModeValue As Long
    Friend _gsetValue As Long
    Friend _featureValue As Long
    Friend _filterText As String

    Sub New()
        InitializeComponent()
    End Sub
End Class
