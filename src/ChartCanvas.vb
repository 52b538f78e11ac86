Imports System.Drawing.Bitmap
Imports System.Drawing.Graphics

''' <summary>
''' Holds the drawing state, colours, fonts and row data behind a scrollable chart picture box.
''' </summary>
Friend Class ChartCanvas
    Friend Tag As Object = 100
    Friend ChartBox As PictureBox
    Friend ScrollBarHorizontal As ScrollBar
    Friend ScrollBarVertical As ScrollBar
    Friend SourceBitmap As Bitmap
    Friend ChartBitmap As Bitmap
    Friend OverlayGraphics As Graphics
    Friend ChartGraphics As Graphics
    Friend Position As Long
    Friend ColumnWidths() As Long
    Friend RowHeights() As Long
    Friend MinValue As Long
    Friend MaxValue As Long
    Friend Offset As Long
    Friend Total As Long
    Friend Count As Long
    Friend Rows()() As String
    Friend FilterText As String
    Friend IncludeText As String
    Friend ExcludeText As String
    Friend IsLoaded As Boolean
    Friend IsReady As Boolean
    Friend RowSelected() As Boolean
    Friend ColumnSelected() As Boolean
    Friend IsDragging As Boolean
    Friend IsHovering As Boolean

    Friend BoldFont As System.Drawing.Font, RegularFont As System.Drawing.Font
    Friend GridColor As System.Drawing.Color
    Friend BackgroundColor As System.Drawing.Color
    Friend AccentColor As System.Drawing.Color
    Friend HighlightColor As System.Drawing.Color
    Friend TextColor As System.Drawing.Color
    Friend MutedTextColor As System.Drawing.Color
    Friend ShadowColor As System.Drawing.Color
    Friend LinkColor As System.Drawing.Color
    Friend LightColor As System.Drawing.Color
    Friend WarningColor As System.Drawing.Color
    Friend TitleColor As System.Drawing.Color

    Friend LabelPadding As Long = 13
    Friend LastUpdated As Date
    ''' <summary>
    ''' Rows keeps a reference to the caller's jagged array, not a copy, so later changes to that
    ''' array show up here.
    ''' </summary>
    Friend Sub New(ByRef pictureBox As PictureBox, ByRef horizontalBar As ScrollBar, ByRef verticalBar As ScrollBar, ByVal data()() As String)
        ' Both fonts use the same resource face at 11 points and differ only in weight.
        BoldFont = New Font(ResourceLoader.GetString(7191), 11, FontStyle.Bold)
        RegularFont = New Font(ResourceLoader.GetString(7191), 11, FontStyle.Regular)

        ' Every colour uses alpha FF, so all of them are fully opaque.
        GridColor = Color.FromArgb(&HFFDEDEDE)
        BackgroundColor = Color.FromArgb(&HFFF3F3F3)
        AccentColor = Color.FromArgb(&HFF3193F3)
        HighlightColor = Color.FromArgb(&HFF3399FF)

        TextColor = Color.FromArgb(&HFF606060)
        MutedTextColor = Color.FromArgb(&HFF808080)
        ShadowColor = Color.FromArgb(&HFF000000)

        LinkColor = Color.FromArgb(&HFF404080)
        LightColor = Color.FromArgb(&HFFFFFFFF)
        WarningColor = Color.FromArgb(&HFFBF6811)
        TitleColor = System.Drawing.Color.FromArgb(&HFFFFFFFF)


        ChartBox = pictureBox
        ScrollBarHorizontal = horizontalBar
        ScrollBarVertical = verticalBar
        ' The bitmap takes the picture box size at construction and does not follow a later
        ' resize; a zero width or height makes the Bitmap constructor throw.
        ChartBitmap = New Bitmap(ChartBox.Width, ChartBox.Height)
        ChartGraphics = FromImage(ChartBitmap)
        ' Antialiasing is set only on ChartGraphics, and OverlayGraphics is still Nothing after
        ' construction.
        ChartGraphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
        Rows = data
        ' IsReady is set last, after the bitmap and its graphics exist.
        IsReady = True
    End Sub
End Class
