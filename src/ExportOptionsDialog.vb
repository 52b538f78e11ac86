' Keeps export settings and worker state as fields: the dialog stores chosen options,
' WorkerContext pairs a worker with its thread, start time and job, and ExportWorker holds
' progress, a log writer, both forms, options, and status and progress events.
Imports System.Threading

Partial Class ExportOptionsDialog

    Friend _skipValue As Integer
    Friend _pageLimit As Integer
    Friend _fileTypeIndex As Integer
    Friend _normalizationIndex As Integer
    Friend _selectedItems() As Boolean
    Friend _descriptionsEnabled As Boolean
    Friend _compressEnabled As Boolean
    Friend _selectAllChecked As Boolean
    Friend _hintShown As Boolean

    Friend _caption As String = "Sample names"

    Sub New()
        InitializeComponent()
    End Sub

End Class

Friend Class WorkerContext
    ''' <summary>
    ''' WithEvents lets handlers with Handles clauses receive this worker's events, and the
    ''' constructor creates the worker, so it is set once a context is built.
    ''' </summary>
    Friend WithEvents ExportTask As ExportWorker
    Friend _workerThread As Thread
    Friend _startTime As Date
    Friend _job As DatasetInfo

    Friend Sub New()
        ExportTask = New ExportWorker
    End Sub
End Class

Friend Class ExportWorker

    Public Sub New()

    End Sub

    Friend _currentProgress As Integer
    Friend _logWriter As IO.StreamWriter
    Friend _optionsForm As ExportOptionsDialog
    Friend _progressForm As DownloadProgressForm
    Friend _conversionOptions As DatasetInfo

    Friend Event StatusChanged As StatusHandler
    Friend Event ProgressChanged As ProgressHandler

    Friend Delegate Sub StatusHandler(ByVal status As String, ByVal progress As Integer)
    Friend Delegate Sub ProgressHandler(ByVal status As String, ByVal progress As Integer)

End Class
