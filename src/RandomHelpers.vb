Module RandomHelpers
    ReadOnly Property Generator As Random
        Get
            ' The Static local keeps one Random for every call, and it is created on first access.
            Static r As New Random
            Return r
        End Get
    End Property

    Function NewId() As String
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

    ''' <summary>
    ''' The index of the position-th shown item (not Nothing, not hidden); -1 past the end.
    ''' </summary>
    Private Function IdAt(ByVal items() As Object, ByVal position As Long) As Long
        For i As Integer = 0 To If(items Is Nothing, 0, items.Length) - 1
            If items(i) IsNot Nothing AndAlso Not (TypeOf items(i) Is DatasetInfo AndAlso DirectCast(items(i), DatasetInfo).IsHidden) Then
                If position = 0 Then Return i
                position -= 1
            End If
        Next
        Return -1
    End Function

    Function SeriesIdAt(ByVal position As Long) As Long
        Return IdAt(AppState.vspecs, position)
    End Function

    Function SampleIdAt(ByVal position As Long) As Long
        Return IdAt(AppState.vsamps, position)
    End Function

    Function ReplicateIdAt(ByVal position As Long) As Long
        Return IdAt(AppState.vreps, position)
    End Function

    ''' <summary>
    ''' The index of the dataset with this key, or -1.
    ''' </summary>
    Function FindSeriesIndex(ByVal key As String) As Long
        If AppState.vspecs Is Nothing Then Return -1
        Return Array.FindIndex(AppState.vspecs, Function(d) d IsNot Nothing AndAlso d.itemID = key)
    End Function

    ''' <summary>
    ''' The index of the sample with this key (its Source), or -1.
    ''' </summary>
    Function FindSampleIndex(ByVal key As String) As Long
        If AppState.vsamps Is Nothing Then Return -1
        Return Array.FindIndex(AppState.vsamps, Function(s) s IsNot Nothing AndAlso s.Source = key)
    End Function

    ''' <summary>
    ''' Shows or hides a dataset and counts it in or out.
    ''' </summary>
    Sub SetSeriesState(ByVal id As Long, ByVal shown As Boolean)
        If AppState.vspecs(CInt(id)).IsHidden = shown Then
            AppState.vspecs(CInt(id)).IsHidden = Not shown
            AppState.nrVseries += If(shown, 1, -1)
        End If
    End Sub

    ''' <summary>
    ''' Removes a sample (shown = False); the samples after it move down one slot.
    ''' </summary>
    Sub SetSampleState(ByVal id As Long, ByVal shown As Boolean)
        If Not shown Then AppState.nrVsamples = RemoveAt(AppState.vsamps, CInt(id))
    End Sub

    Sub SetReplicateState(ByVal id As Long, ByVal shown As Boolean)
        If Not shown Then AppState.nrVreplicates = RemoveAt(AppState.vreps, CInt(id))
    End Sub

    Private Function RemoveAt(Of T As SequenceBase)(ByRef items() As T, ByVal id As Integer) As Integer
        Dim kept As List(Of T) = items.ToList
        kept.RemoveAt(id)
        For i = 0 To kept.Count - 1
            kept(i).Index = i
        Next
        items = kept.ToArray
        Return kept.Count
    End Function

    ''' <summary>
    ''' Adds an empty sample, counts it and returns its index.
    ''' </summary>
    Function AddSample() As Long
        Dim index As Integer = If(AppState.vsamps Is Nothing, 0, AppState.vsamps.Length)
        ReDim Preserve AppState.vsamps(index)
        AppState.vsamps(index) = New SequenceInput With {.Index = index}
        AppState.nrVsamples += 1
        Return index
    End Function

    Function AddReplicate() As Long
        Dim index As Integer = If(AppState.vreps Is Nothing, 0, AppState.vreps.Length)
        ReDim Preserve AppState.vreps(index)
        AppState.vreps(index) = New WeightedSequence With {.Index = index}
        AppState.nrVreplicates += 1
        Return index
    End Function

    ''' <summary>
    ''' The text typed, "" on cancel; x and y of -1 centre the box.
    ''' </summary>
    Function ShowInputBox(ByVal prompt As String, ByVal title As String, ByVal defaultText As String, ByVal x As Integer, ByVal y As Integer) As String
        Return InputBox(prompt, title, defaultText, x, y)
    End Function

    ''' <summary>
    ''' Cuts a label to length characters; Nothing gives "".
    ''' </summary>
    Function ShortenText(ByVal text As String, ByVal length As Integer) As String
        Return Left(text & "", length)
    End Function

    ''' <summary>
    ''' Draws a control with DrawToBitmap at x, y of target, then its child controls, which Mono's
    ''' DrawToBitmap leaves out.
    ''' </summary>
    Sub DrawControl(ByVal control As Control, ByVal target As Bitmap, ByVal x As Integer, ByVal y As Integer)
        control.DrawToBitmap(target, New Rectangle(x, y, control.Width, control.Height))
        For i As Integer = control.Controls.Count - 1 To 0 Step -1
            Dim child As Control = control.Controls(i)
            If child.Visible Then DrawControl(child, target, x + child.Left, y + child.Top)
        Next
    End Sub

    ''' <summary>
    ''' Fills a list or combo box with the names of one of the main window's lists and selects the
    ''' row that is current there.
    ''' </summary>
    Sub ListFrom(ByVal view As DataGridView, ByVal box As Object)
        For Each row As DataGridViewRow In view.Rows
            box.Items.Add(row.Cells(0).Value)
        Next
        If box.Items.Count > 0 Then box.SelectedIndex = If(view.CurrentCell Is Nothing, 0, view.CurrentCellAddress.Y)
    End Sub

    ''' <summary>
    ''' The titles of the parameters of the region set on a row of the main window's list.
    ''' </summary>
    Function ParameterTitles(ByVal row As Long) As String()
        Dim index As Long = MapIndex(row)
        If index < 0 Then Return New String() {}
        Return AppState.RegionSets(CInt(index))._records.Take(AppState.RegionSets(CInt(index))._rowIndex).Select(Function(r) r._title).ToArray
    End Function

    ''' <summary>
    ''' The whole number of 0 or more in a value box, or fallback when it holds none.
    ''' </summary>
    Function ReadNumber(ByVal box As TextBox, ByVal fallback As Long) As Long
        Dim value As Long
        If Not Long.TryParse(box.Text, value) OrElse value < 0 Then value = fallback
        box.Text = CStr(value)
        Return value
    End Function
End Module
