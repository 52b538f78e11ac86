' ColorPalette holds a fixed list of integer color values, a draw color defaulting to black, a tag
' and an enabled flag. FileTransformWorker carries output file details and running, cancelled and
' done flags.
Imports System.IO
Imports System.Threading
Friend Class ColorPalette
    Friend PaletteValues() As Integer = {8772, 17544, 26316, 35071, 17442, 34884, 52326, 65416, 2228292, 4456584, 6684876, 8913151, 4465152, 8930304, 13395456, 16746496}
    Friend DrawColor As Color = Color.Black
    Friend Tag As Object
    Friend IsEnabled As Boolean
End Class

Partial Friend Class FileTransformWorker
    Friend OutputFile As System.IO.FileInfo
    Friend OutputName As String
    Friend IsRunning, IsCancelled, IsDone As Boolean
    Friend Const ModeAdjust As Integer = 0
    Friend Const ModeConvert As Integer = 1
    Private AsyncThread As Thread
    ''' <summary>
    ''' FileName is ByRef, so the caller's variable receives the checked name. Any mode other than
    ''' the two constants leaves it unchanged.
    ''' </summary>
    Friend Sub New(ByRef FileName As String, ByVal ActionOf As Integer)
        If ActionOf = ModeAdjust Then
            FileName = CheckForBamFormatting(FileName)
        ElseIf ActionOf = ModeConvert Then
            FileName = CheckForID(FileName)
        End If
    End Sub
End Class
