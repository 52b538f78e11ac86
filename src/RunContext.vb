''' <summary>
''' Holds references to dialog forms plus search and ranking counters. Nothing here creates the
''' forms, so each form field stays Nothing until assigned.
''' </summary>
Friend Class RunContext

    Friend _step As Integer
    Friend _scanner As ah
    Friend _resultSet As RegionMappingForm
    Friend _findReplaceForm As FindReplaceForm
    Friend _sortKey As CalculatorForm
    Friend _buffer As LevelSetupForm
    Friend _pendingQueue As LevelSettingsForm
    Friend _timer As cq
    Friend _reader As PositionSearchForm
    Friend _writer As DistributionFitForm
    Friend _profile As AnalysisSettingsForm
    Friend _history As ClusterParameterForm
    Friend _cursor As RegressionOptionsForm
    Friend _formatter As OverlapRegionsForm
    Friend _randomizeForm As RandomizeOptionsForm
    Friend _dialogHost As DeviationForm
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
    Friend _bestRank As Long, _worstRank As Long, _sampleCount As Long
    Friend _hasChanges As Boolean, _isPaused As Boolean, _isStopped As Boolean

End Class
