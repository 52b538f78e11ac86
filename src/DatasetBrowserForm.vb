Partial Friend Class DatasetBrowserForm
    Private Canvas As ChartCanvas

    Public Sub New()
        InitializeComponent()
        ' The handlers are attached after InitializeComponent because the control fields are
        ' Nothing until it has run.
        AddHandler Load, AddressOf DatasetBrowserForm_Load
        AddHandler MouseWheel, AddressOf DatasetBrowserForm_MouseWheel
        AddHandler TxtInclude.TextChanged, AddressOf TxtInclude_TextChanged
        ' MouseDown, MouseClick and MouseMove share one handler, so it has to tell the event kinds
        ' apart itself.
        AddHandler PbxDatasets.MouseDown, AddressOf PbxDatasets_Mouse
        AddHandler PbxDatasets.MouseClick, AddressOf PbxDatasets_Mouse
        AddHandler PbxDatasets.MouseMove, AddressOf PbxDatasets_Mouse
        AddHandler HScrollBar1.ValueChanged, AddressOf HScrollBar1_ValueChanged
        AddHandler VScrollBar1.ValueChanged, AddressOf VScrollBar1_ValueChanged
        AddHandler TxtExclude.TextChanged, AddressOf TxtExclude_TextChanged
    End Sub

    ''' <summary>
    ''' The address of the repository's catalog: the setting, read from beside the program when it
    ''' is a relative path.
    ''' </summary>
    Friend Shared Function CatalogAddress() As Uri
        Return New Uri(New Uri(GetType(DatasetBrowserForm).Assembly.Location), SettingsModule.Settings.DatasetCatalog)
    End Function

    ''' <summary>
    ''' The catalog is tab-separated: a line of titles, then a dataset a line with its name, genome,
    ''' description and file (relative to the catalog); lines starting with # are comments.
    ''' </summary>
    Private Sub DatasetBrowserForm_Load(sender As Object, e As EventArgs)
        Dim lines() As String
        Using client As New Net.WebClient
            lines = client.DownloadString(CatalogAddress).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(l) Not l.StartsWith("#")).Skip(1).ToArray
        End Using
        Canvas = New ChartCanvas(PbxDatasets, HScrollBar1, VScrollBar1, lines.Select(Function(l) l.Split(ControlChars.Tab)).ToArray)
        Canvas.ColumnWidths = {220, 80, 360, 200}
        ReDim Canvas.RowSelected(lines.Length - 1)
        HScrollBar1.Maximum = CInt(Canvas.ColumnWidths.Sum)
        CmbGenome.Items.AddRange(Canvas.Rows.Select(Function(r) r(1)).Distinct.ToArray)
        Canvas.IsLoaded = True
        ShowRows()
    End Sub

    Private Sub ShowRows()
        Canvas.IncludeText = TxtInclude.Text
        Canvas.ExcludeText = TxtExclude.Text
        Canvas.Filter()
        ShowCount()
    End Sub

    Private Sub ShowCount()
        LblEntryStatus.Text = Canvas.Count & " of " & Canvas.Total & " datasets, " & Canvas.RowSelected.Count(Function(s) s) & " chosen"
    End Sub

    Private Sub DatasetBrowserForm_MouseWheel(sender As Object, e As MouseEventArgs)
        VScrollBar1.Value = Math.Max(VScrollBar1.Minimum, Math.Min(VScrollBar1.Maximum, VScrollBar1.Value - Math.Sign(e.Delta) * 3))
    End Sub

    Private Sub TxtInclude_TextChanged(sender As Object, e As EventArgs)
        ShowRows()
    End Sub

    Private Sub TxtExclude_TextChanged(sender As Object, e As EventArgs)
        ShowRows()
    End Sub

    ''' <summary>
    ''' A move (no button pressed) marks the row under the pointer; a press starts a click and the
    ''' click that follows it chooses the row or leaves it.
    ''' </summary>
    Private Sub PbxDatasets_Mouse(sender As Object, e As MouseEventArgs)
        Dim row As Integer = Canvas.RowAt(e.Y)
        If e.Button = MouseButtons.None Then
            Canvas.IsHovering = row > -1
            Canvas.HoverRow = row
        ElseIf Not Canvas.IsDragging Then
            Canvas.IsDragging = True
            Exit Sub
        Else
            Canvas.IsDragging = False
            If row > -1 Then Canvas.RowSelected(row) = Not Canvas.RowSelected(row)
            ShowCount()
        End If
        Canvas.Draw()
    End Sub

    Private Sub HScrollBar1_ValueChanged(sender As Object, e As EventArgs)
        Canvas.Position = HScrollBar1.Value
        Canvas.Draw()
    End Sub

    Private Sub VScrollBar1_ValueChanged(sender As Object, e As EventArgs)
        Canvas.Offset = VScrollBar1.Value
        Canvas.Draw()
    End Sub

    ''' <summary>
    ''' Fetches the chosen datasets.
    ''' </summary>
    Private Sub BtnDownload_Click(sender As Object, e As EventArgs) Handles BtnDownload.Click
        Dim chosen() As DatasetInfo = Enumerable.Range(0, Canvas.Rows.Length).Where(Function(i) Canvas.RowSelected(i)).Select(Function(i) New DatasetInfo With {.Index = i, .Name = Canvas.Rows(i)(0), .Url = New Uri(CatalogAddress, Canvas.Rows(i)(3)).ToString, .IsSelected = True}).ToArray
        If chosen.Length = 0 Then Exit Sub
        Using progress As New DownloadProgressForm With {.Datasets = chosen}
            progress.ShowDialog(Me)
        End Using
    End Sub
End Class
