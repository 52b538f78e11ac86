' System.Threading is imported so WorkerThread can be typed as Thread. WorkerState bundles one
' job's text, timing arrays and run-state flags. The constructor gives each instance a new Title
' from RandomHelpers.NewId and marks it started only when passed True.
Imports System.Threading

Class WorkerState
    Friend Level As Integer
    Friend Title As String
    Friend Author As String, Source As String, Version As String
    Friend Lines As String()
    Friend Tags As String()
    Friend Keys As String()
    Friend Values As String()
    Friend genesInGroup As String()
    Friend Summary As String
    Friend StartTimes As Long()
    Friend EndTimes As Long()
    Friend Durations As Long()
    Friend Offsets As Long()
    Friend Sizes As Long()
    Friend RowCount As Integer
    Friend ColumnCount As Integer
    Friend Priority As Integer
    ''' <summary>
    ''' These two strings start empty rather than Nothing, unlike the other strings.
    ''' </summary>
    Public FilePrefix As String = ""
    Public FileSuffix As String = ""
    Friend IsEnabled As Boolean
    Friend IsStarted As Boolean
    Friend IsPaused As Boolean
    Friend IsCancelled As Boolean
    Friend IsFinished As Boolean
    Friend Flags As Boolean()
    Friend WorkerThread As Thread
    Friend CreatedAt As DateTime
    ''' <summary>
    ''' Only True sets IsStarted. With False, every flag stays False and every array stays Nothing.
    ''' </summary>
    Friend Sub New(ByVal geneOrAccession As Boolean)
        Title = RandomHelpers.NewId()
        If geneOrAccession = True Then
            IsStarted = True
        End If
    End Sub
End Class
