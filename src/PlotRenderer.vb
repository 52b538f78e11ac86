' Keeps the drawing state of a plot tied to one PictureBox and two scroll bars: offscreen bitmaps
' and their Graphics, plot-area bounds, visible range, selection and binned values, plus shared
' fonts, colors and text formats. The constructor stores the controls, resets the scale fields,
' sets the three alignments, then creates a canvas-sized back buffer for anti-aliased text.
Imports System.Security.Cryptography
Imports System.Management
Imports System.Drawing
Imports System.Drawing.Imaging

Friend Class PlotRenderer
    Friend HorizontalScrollBar As ScrollBar
    Friend VerticalScrollBar As ScrollBar
    Friend Canvas As PictureBox

    Friend CacheBitmap As Bitmap
    Friend BufferBitmap As Bitmap
    Friend SnapshotBitmap As Bitmap

    Friend CanvasGraphics As Graphics
    Friend BufferGraphics As Graphics

    Friend PlotLeft As Long
    Friend PlotTop As Long
    Friend PlotRight As Long
    Friend PlotBottom As Long
    Friend ViewStart As Long
    Friend ViewEnd As Long
    Friend SelectionStart As Long
    Friend SelectionEnd As Long
    Friend HoverIndex As Long
    Friend DragOrigin As Long
    Friend BinValues() As Long
    Friend BinCount As Long
    Friend RowTotals() As Long
    Friend ColumnTotals() As Long
    Friend ScaledValues() As Long
    Friend MinValue As Long
    Friend MaxValue As Long
    Friend LabelTexts() As String
    Friend IsDragging As Boolean
    Friend IsZoomed As Boolean
    Friend ShowLabels As Boolean
    Friend ShowGrid As Boolean
    Friend IsNormalized As Boolean
    Friend ShowLegend As Boolean
    Friend NeedsRedraw As Boolean

    Friend MinGapPixels As Long = 10
    Friend MaxGapPixels As Long = 80

    Friend BoldSmallFont As New Font("", 8.25F, FontStyle.Bold)
    Friend RegularSmallFont As New Font("", 8.25F, FontStyle.Regular)
    Friend TitleFont As New Font("", 14.0F, FontStyle.Bold)

    ''' <summary>
    ''' Every color here is fully opaque (alpha 255); only HoverTint is translucent.
    ''' </summary>
    Friend GridColor As Color = Color.FromArgb(255, 222, 222, 222)
    Friend PanelColor As Color = Color.FromArgb(255, 243, 243, 243)
    Friend HighlightColor As Color = Color.FromArgb(255, 51, 153, 255)
    Friend AxisTextColor As Color = Color.FromArgb(255, 96, 96, 96)
    Friend TickColor As Color = Color.FromArgb(255, 128, 128, 128)
    Friend TextColor As Color = Color.FromArgb(255, 0, 0, 0)
    Friend LineColor As Color = Color.FromArgb(255, 64, 64, 128)
    Friend BackColor As Color = Color.FromArgb(255, 255, 255, 255)
    Friend AccentColor As Color = Color.FromArgb(255, 191, 104, 17)
    Friend LightTextColor As Color = Color.FromArgb(255, 255, 255, 255)

    ''' <summary>
    ''' Typed Object, so it holds a boxed Color with alpha 32 of 255, about 13 percent opacity, and
    ''' must be cast back to Color before use.
    ''' </summary>
    Friend HoverTint As Object = Color.FromArgb(32, 128, 255, 0)

    Friend LeftFormat As New StringFormat
    Friend RightFormat As New StringFormat
    Friend CenterFormat As New StringFormat
    Friend TextFormats() As StringFormat

    Friend LastRefresh As Date

    ''' <summary>
    ''' The ByRef parameters are only read and stored, so the fields refer to the caller's controls.
    ''' Canvas needs a positive Width and Height, because Bitmap throws ArgumentException when
    ''' either is zero.
    ''' </summary>
    Friend Sub New(ByRef pb As PictureBox, ByRef hs As ScrollBar, ByRef vs As ScrollBar)

        Me.Canvas = pb
        Me.HorizontalScrollBar = hs
        Me.VerticalScrollBar = vs

        Call setdefaultscalevars(-1, 0, 0, -1, -1, False)

        ' Near and Far mean left and right in left-to-right text; TextFormats is not filled here.
        LeftFormat.Alignment = StringAlignment.Near
        RightFormat.Alignment = StringAlignment.Far
        CenterFormat.Alignment = StringAlignment.Center

        ' The buffer takes the canvas size at this moment only.
        BufferBitmap = New Bitmap(Canvas.Width, Canvas.Height)
        BufferGraphics = Graphics.FromImage(BufferBitmap)
        ' AntiAliasGridFit smooths glyphs while snapping them to the pixel grid.
        BufferGraphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit

    End Sub

    ''' <summary>
    ''' Sets the scale before anything is drawn: no bin under the pointer, an empty value range, no
    ''' selection and no zoom.
    ''' </summary>
    Private Sub setdefaultscalevars(ByVal hover As Long, ByVal minimum As Long, ByVal maximum As Long, ByVal selStart As Long, ByVal selEnd As Long, ByVal zoomed As Boolean)
        HoverIndex = hover
        MinValue = minimum
        MaxValue = maximum
        SelectionStart = selStart
        SelectionEnd = selEnd
        IsZoomed = zoomed
    End Sub
End Class
