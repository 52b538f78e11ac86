Module RandomHelpers
    ReadOnly Property Generator As Random
        Get
            ' The Static local keeps one Random for every call, and it is created on first access.
            Static r As New Random
            Return r
        End Get
    End Property

    Function led() As String
        ' A new unique id on each call, safe on any thread.
        Return Guid.NewGuid().ToString()
    End Function
    ''' <summary>
    ''' Shows hint id when asked (show = True); the hints' texts are hidden strings.
    ''' </summary>
    Sub hint(ByVal id As Integer, ByVal show As Boolean)
        If show Then MsgBox(ResourceLoader.GetString(id), MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Writes text to the trace log, shows it too when asked, and returns it.
    ''' </summary>
    Function LogMessage(ByVal text As String, Optional ByVal show As Boolean = False) As String
        Trace.WriteLine(text)
        If show Then MsgBox(text, MsgBoxStyle.Exclamation)
        Return text
    End Function

    ''' <summary>
    ''' The RegionSets index of a row of the main window's region-set list, which shows the sets
    ''' whose computation is done. -1, or a row past the end, gives -1.
    ''' </summary>
    Function MapIndex(ByVal row As Long) As Long
        For i As Integer = 0 To AppState.RegionSetCount - 1
            If AppState.RegionSets(i)._worker Is Nothing OrElse Not AppState.RegionSets(i)._worker.IsAlive Then
                If row = 0 Then Return i
                row -= 1
            End If
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Adds an empty region set to AppState and returns its index.
    ''' </summary>
    Function CreateRegionSet() As Integer
        ReDim Preserve AppState.RegionSets(AppState.RegionSetCount)
        AppState.RegionSets(AppState.RegionSetCount) = New WorkerState2(True)
        AppState.RegionSetCount += 1
        Return AppState.RegionSetCount - 1
    End Function
End Module
