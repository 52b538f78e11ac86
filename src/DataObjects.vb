' Holds plain state for a scan and for keyed sequences. ScanOptions gathers a run's flags,
' timings, file names and display labels, and Percent is its only member that filters what gets
' stored. SequenceBase keeps keys in an array that grows by one slot per Add. WeightedSequence
' overrides Add so its Weights array grows in step with Names, keeping the two arrays the same
' length.
Imports System.Threading
Friend Class ScanOptions
    Friend GridWidth As Integer
    Friend GridHeight As Integer
    Friend MinCount As Integer
    Friend PercentValue As Integer
    Friend OutputDirectory As String = ""
    Public InputPath As String
    Public OutputPath As String
    Public RegionFile As String
    Public TempFolder As String
    Public LogPath As String
    Public HeaderText As String
    Public FooterText As String
    Friend Cells(,) As ProgressReporter
    Friend CellMask(,) As Boolean
    Friend UseRegions As Boolean
    Friend ShowProgress As Boolean
    Friend SkipEmpty As Boolean
    Friend ExportCsv As Boolean
    Friend KeepTemp As Boolean
    Friend Quiet As Boolean
    Friend Cancelled As Boolean
    Friend Seed As UInteger = 0UI
    Friend Threshold As Double
    Friend StartTick As Long
    Friend EndTick As Long
    Friend ElapsedTicks As Long
    Friend PollIntervalMs As Long = 200
    Friend StepDelayMs As Long = 35
    Friend DefaultFormat As String = ""
    Friend Scale As Single = 0
    Public Prefix As String = ""
    Public Suffix As String = ""
    Friend CurrentLabel As String = ""
    Friend WorkerThread As Thread
    Friend LastUpdate As DateTime
    Friend TitleText As String
    Friend SubtitleText As String
    Friend XAxisLabel As String
    Friend YAxisLabel As String
    Friend LegendText As String
    Friend NoteText As String
    Friend SourceText As String
    Friend DateFormat As String
    Friend NumberFormat As String
    Friend DecimalSeparator As String
    Friend GroupSeparator As String
    Friend NullMarker As String
    Friend ErrorPrefix As String
    Friend WarningPrefix As String
    Friend InfoPrefix As String
    Friend HeaderRow As String
    Friend FooterRow As String
    Friend ColumnSeparator As String
    Friend RowSeparator As String
    Friend QuoteChar As String
    Friend EscapeChar As String
    Friend CommentPrefix As String
    Friend DefaultRegion As String
    Friend RegionSuffix As String
    Friend RegionPrefix As String
    Friend SampleLabel As String
    Friend ControlLabel As String
    Friend CaseLabel As String
    Friend TotalLabel As String
    Friend ExpectedLabel As String
    Friend ObservedLabel As String
    Friend ResidualLabel As String
    Friend ChiSquareLabel As String
    Friend PValueLabel As String
    Friend DegreesLabel As String
    Friend StatusOkText As String
    Friend StatusFailText As String
    Friend CancelText As String
    Friend CompleteText As String
    Friend StartingText As String
    Friend RunningText As String
    Friend PausedText As String
    Friend ResumeText As String
    Friend ButtonCaptionOk As String
    Friend ButtonCaptionCancel As String
    Friend ConfigFileName As String
    Friend DataFileName As String
    Friend ResultFileName As String
    Friend LogFileName As String
    Friend CacheFileName As String
    Friend BackupFileName As String

    ''' <summary>
    ''' The quietMode argument can only switch Quiet on; passing False leaves the field at its
    ''' default of False. OutputDirectory's initializer runs first and is then replaced by the NewId
    ''' result.
    ''' </summary>
    Friend Sub New(quietMode As Boolean)
        OutputDirectory = RandomHelpers.NewId()
        If quietMode Then
            Quiet = True
        End If
    End Sub

    ''' <summary>
    ''' The setter narrows the Long with CInt, which throws OverflowException for values outside the
    ''' Integer range. It then caps only the top: 150 is stored as 100, while a negative value such
    ''' as -5 is kept as given, so readers get no lower bound of 0.
    ''' </summary>
    Friend Property Percent() As Long
        Get
            Return PercentValue
        End Get
        Set(value As Long)
            PercentValue = CInt(value)
            If PercentValue > 100 Then
                PercentValue = 100
            End If
        End Set
    End Property
End Class

Friend Class SequenceBase
    ''' <summary>
    ''' Starts as a zero-length array rather than Nothing, so Add can read Names.Length on the first
    ''' call.
    ''' </summary>
    Friend Names As String() = New String(-1) {}
    Friend Index As Integer
    Friend Title As String
    Friend Source As String = RandomHelpers.NewId()
    Friend Note As String

    ''' <summary>
    ''' Appends a member's key to Names.
    ''' </summary>
    Friend Overridable Sub Add(ByVal key As String)
        ' Redimensioning to an upper bound equal to the old length adds exactly one slot. With 2
        ' keys the bounds become 0 to 2 and the new key lands at index 2. Keys are not checked for
        ' duplicates.
        ReDim Preserve Names(Names.Length)
        Names(Names.Length - 1) = key
    End Sub
End Class

Friend Class SequenceInput : Inherits SequenceBase
End Class

Friend Class WeightedSequence : Inherits SequenceBase
    Friend Weights As Double() = New Double(-1) {}
    Friend Label As String = ""

    ''' <summary>
    ''' Appends the member with a weight of 1.
    ''' </summary>
    Friend Overrides Sub Add(ByVal key As String)
        MyBase.Add(key)
        ' Growing Weights right after the base call keeps Weights(i) paired with Names(i). For a
        ' third key both arrays reach length 3, and its weight sits at index 2.
        ReDim Preserve Weights(Weights.Length)
        Weights(Weights.Length - 1) = 1
    End Sub
End Class
