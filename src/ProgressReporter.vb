Partial Friend Class ProgressReporter
    Friend ChromosomeId As Integer
    Friend StatusText As String
    Friend ReadsTotal As Integer
    Friend StrandValue As Integer
    Friend HeaderText As String
    Friend FileSize As UInt32
    Friend BlockCount As UInt32
    Friend RecordCount As UInt32
    Friend HasIndex As Boolean
    Friend IsPaired As Boolean
    Friend IsSorted As Boolean

    Friend Chromosomes() As ChromosomeStats
    Private mBamImportSumCountCache() As Long

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Handlers must match the four-argument ProgressHandler signature.
    ''' </summary>
    Friend Event ProgressChanged As ProgressHandler

    ''' <summary>
    ''' Arguments arrive as chromosome ID, strand, status text, then read count.
    ''' </summary>
    Friend Delegate Sub ProgressHandler(ChrID As Integer, strand As Integer, status As String, nReads As Integer)
End Class
