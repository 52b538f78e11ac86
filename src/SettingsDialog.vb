' Lets the user pick datasets from a bar chart of their read counts. ListDatasets must run first:
' it sizes the arrays and lays out one bar per series, and until then Count is 0, so every loop is
' skipped and ItemAt returns -1. DrawBars repaints from Flags, hover shows a bar's name and read
' count, clicks toggle one bar, and the checkbox sets all of them. OK sets IsChanged before
' closing, while Cancel closes with it left False.
Partial Friend Class SettingsDialog
    Friend IsFirstRun As Boolean
    Friend IsChanged As Boolean
    Friend IsLocked As Boolean
    Friend IsActive As Boolean = True
    Friend IsDirty As Boolean
    Private comboNames As Label()
    Private labelPositions As Label()
    Friend Mode As Integer
    Friend Title As String
    Friend CurrentPage As Integer = 0
    Friend Count As Integer = 0
    Friend Selection As Integer = 0
    Friend Flags() As Boolean
    Friend WidthSteps() As Integer
    Friend HeightSteps() As Integer
    Friend XValues() As Integer
    Friend YValues() As Integer
    Friend Ticks() As Integer
    Friend Offsets() As Integer
    Friend Bounds() As Integer
    Friend Caption As String = ResourceLoader.GetString(31002)
    Private LabelPoint As Point
    Private Label1Font As Font = New Font(ResourceLoader.GetString(410), 9)
    Private labelTextWidth(100) As Integer
    Private barChartBitmap As Bitmap
    Private barChartGraphics As Graphics

    Public Sub New()
        InitializeComponent()
        AddHandler SelectAllCheckBox.CheckedChanged, AddressOf SelectAllCheckBox_CheckedChanged
        AddHandler CancelButton.Click, AddressOf CancelButton_Click
        AddHandler OkButton.Click, AddressOf OkButton_Click
        AddHandler PreviewBox.MouseClick, AddressOf PreviewBox_MouseClick
        AddHandler PreviewBox.MouseMove, AddressOf PreviewBox_MouseMove
    End Sub

    ''' <summary>
    ''' The items are the datasets, drawn as bars of their read counts side by side: XValues,
    ''' YValues, WidthSteps and HeightSteps place each bar, Flags marks the chosen ones.
    ''' </summary>
    Friend Sub ListDatasets()
        Count = AppState.nrVseries
        ReDim Flags(Count - 1), XValues(Count - 1), YValues(Count - 1), WidthSteps(Count - 1), HeightSteps(Count - 1)
        ' Starting at 1 keeps the division below from dividing by zero when every total is 0.
        Dim most As Long = 1
        For i As Integer = 0 To Count - 1
            most = Math.Max(most, AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(i))).Reads.ReadsTotal)
        Next
        For i As Integer = 0 To Count - 1
            ' Example: a width of 300 and 4 series give bars 75 px wide at x 0, 75, 150 and 225.
            ' With a height of 110, a largest total of 5000 and a total of 2500, the bar is
            ' 2500*100/5000 = 50 px tall, so Y is 60. The tallest bar stops 10 px below the top.
            WidthSteps(i) = PreviewBox.Width \ Math.Max(Count, 1)
            XValues(i) = i * WidthSteps(i)
            HeightSteps(i) = CInt(AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(i))).Reads.ReadsTotal * (PreviewBox.Height - 10) / most)
            YValues(i) = PreviewBox.Height - HeightSteps(i)
        Next
        DrawBars()
    End Sub

    Private Sub DrawBars()
        barChartBitmap = New Bitmap(PreviewBox.Width, PreviewBox.Height)
        barChartGraphics = Graphics.FromImage(barChartBitmap)
        For i As Integer = 0 To Count - 1
            ' The +1 and -2 leave a 1 px gap on each side of every bar.
            barChartGraphics.FillRectangle(If(Flags(i), Brushes.SteelBlue, Brushes.LightGray), XValues(i) + 1, YValues(i), WidthSteps(i) - 2, HeightSteps(i))
        Next
        PreviewBox.Image = barChartBitmap
    End Sub

    ''' <summary>
    ''' The item under the pointer, or -1.
    ''' </summary>
    Private Function ItemAt(ByVal x As Integer) As Integer
        For i As Integer = 0 To Count - 1
            ' Spans are half-open, so neighbours never both match. The leftover pixels from
            ' integer division, for example x 300-301 at a width of 302 with 4 bars, return -1.
            If x >= XValues(i) AndAlso x < XValues(i) + WidthSteps(i) Then Return i
        Next
        Return -1
    End Function

    Private Sub SelectAllCheckBox_CheckedChanged(sender As Object, e As EventArgs)
        For i As Integer = 0 To Count - 1
            Flags(i) = SelectAllCheckBox.Checked
        Next
        DrawBars()
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub OkButton_Click(sender As Object, e As EventArgs)
        IsChanged = True
        Me.Close()
    End Sub

    Private Sub PreviewBox_MouseClick(sender As Object, e As MouseEventArgs)
        ' A click in a gap still stores -1 in Selection before leaving.
        Selection = ItemAt(e.X)
        If Selection < 0 Then Exit Sub
        Flags(Selection) = Not Flags(Selection)
        DrawBars()
    End Sub

    Private Sub PreviewBox_MouseMove(sender As Object, e As MouseEventArgs)
        Dim i As Integer = ItemAt(e.X)
        If i < 0 Then Exit Sub
        Dim dataset As DatasetInfo = AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(i)))
        UpperTagLabel.Text = dataset.Name
        LowerTagLabel.Text = dataset.Reads.ReadsTotal & " reads"
    End Sub

End Class
