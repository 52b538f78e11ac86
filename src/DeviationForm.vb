''' <summary>
''' Keeps form state in Friend fields that other code in the same assembly can read and set,
''' including three-element arrays indexed 0 to 2, and the constructor only runs the designer's
''' InitializeComponent.
''' </summary>
Class DeviationForm
    Friend _isBusy As Boolean
    Friend _isValid As Boolean
    Friend _includeParamFlags(2) As Boolean
    Friend _paramEnabledFlags(2) As Boolean
    Friend _sourceSelection As Long
    Friend _targetSelection As Long
    Friend _deviationSelection As Long
    Friend _sourceParamSelections(2) As Long
    Friend _targetParamSelections(2) As Long
    Friend _auxSelection As Long
    Friend _deviation2Selection As Long
    Friend _deviation3Selection As Long
    Friend _rowCount As Long
    Friend _totalValue As Long
    Friend _deviationValues(2) As Double
    Friend _hintText As String

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
End Class
