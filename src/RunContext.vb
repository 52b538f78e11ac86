''' <summary>
''' Holds references to dialog forms plus search and ranking counters. Nothing here creates the
''' forms, so each form field stays Nothing until assigned.
''' </summary>
Friend Class RunContext

    Friend _targetSet As Integer
    Friend _scanner As ah
    Friend _regionMappingForm As RegionMappingForm
    Friend _findReplaceForm As FindReplaceForm
    Friend _calculatorForm As CalculatorForm
    Friend _levelSetupForm As LevelSetupForm
    Friend _levelSettingsForm As LevelSettingsForm
    Friend _timer As cq
    Friend _positionSearchForm As PositionSearchForm
    Friend _distributionFitForm As DistributionFitForm
    Friend _analysisSettingsForm As AnalysisSettingsForm
    Friend _clusterParameterForm As ClusterParameterForm
    Friend _regressionOptionsForm As RegressionOptionsForm
    Friend _overlapRegionsForm As OverlapRegionsForm
    Friend _randomizeForm As RandomizeOptionsForm
    Friend _deviationForm As DeviationForm
    Friend _rowCount As Long, _colCount As Long, _startPosition As Long, _endPosition As Long
    Friend _foundCount As Long, _replaceCount As Long, _position As Long, _lastPosition As Long
    Friend _wrapAround As Boolean
    Friend _matchLength As Long
    Friend _caseSensitiveRun As Boolean, _wholeWord As Boolean, _searchBackward As Boolean
    ''' <summary>
    ''' This array stays Nothing until allocated elsewhere, so check it before indexing.
    ''' </summary>
    Friend _selectedFlags() As Boolean
    Friend _searchText As String
    Friend _minRank As Long, _maxRank As Long, _currentRank As Long, _rankStep As Long
    Friend _valueStart As Long, _valueEnd As Long, _scrambleSeed As Long, _scrambleOffset As Long
    Friend _passCount As Long, _iteration As Long
    Friend _isRunning As Boolean
    Friend _statusText As String
    ''' <summary>
    ''' These constants are Private, so only code inside this class can use them.
    ''' </summary>
    Private Const ModeIdle As Long = 0
    Private Const ModeActive As Long = 1
    Private Const ModeDone As Long = 2
    Friend _parameterIndex As Long, _sourceSet As Long, _minimumKbp As Long
    Friend _useSum As Boolean, _useAverage As Boolean, _isStopped As Boolean
    Friend _weightedAverage As Boolean

    ''' <summary>
    ''' Fills the new region set _targetSet from the source set _sourceSet, region by region: the
    ''' records before the last two copy the source's items; "-Not weight averaged-" gets the Sum
    ''' (_useSum) or the mean of the numbers in parameter _parameterIndex, and "-Weight averaged-",
    ''' for _weightedAverage, their count-weighted mean sum(v*v)/sum(v). Regions shorter than
    ''' _minimumKbp kbp get empty results. Touches no control.
    ''' </summary>
    Friend Sub Run()
        Dim target As WorkerState2 = AppState.RegionSets(_targetSet)
        Dim source As WorkerState2 = AppState.RegionSets(CInt(_sourceSet))
        Dim culture As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        For j As Integer = 0 To target._pageCount - 1
            For i As Integer = 0 To target._rowIndex - 3
                target._records(i)._items(j) = source._records(i)._items(j)
            Next
            If _minimumKbp > 0 AndAlso Val(source._records(2)._items(j)) - Val(source._records(1)._items(j)) < _minimumKbp * 1000 Then Continue For
            Dim values As New List(Of Double)
            For Each part As String In (source._records(CInt(_parameterIndex))._items(j) & "").Split(";"c, ","c)
                Dim value As Double
                If Double.TryParse(part, Globalization.NumberStyles.Float, culture, value) Then values.Add(value)
            Next
            If values.Count = 0 Then Continue For
            target._records(target._rowIndex - 2)._items(j) = If(_useSum, values.Sum, values.Average).ToString(culture)
            If _weightedAverage AndAlso values.Sum <> 0 Then target._records(target._rowIndex - 1)._items(j) = (values.Sum(Function(v) v * v) / values.Sum).ToString(culture)
        Next
    End Sub

End Class

''' <summary>
''' Types of two RunContext fields that nothing else names: kept in their plainest form.
''' </summary>
Friend Class ah
End Class

Friend Class cq
End Class
