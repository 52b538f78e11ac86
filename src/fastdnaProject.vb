' Holds the state behind plot jobs and the canvas they draw on, mostly as plain fields. Building a
' PlotSession hands a genome array to its PlotCanvas, whose FitGenome keeps the array and derives
' ZoomLevel from the total length and the display width. The session then adopts that ZoomLevel as
' its StepSize, so the canvas and its display must exist before a session is made for it.
' PlotCanvas allocates its bitmaps at the display's size and prepares fade attributes. ColorSeries
' turns its colours half-transparent when not opaque, and JobRequest pairs a title and path with
' status flags and a ProgressForm.
Imports System.Threading
Imports System.Drawing.Imaging

''' <summary>
''' A new job starts with all status flags False and Duration 0; the constructor sets only Title and
''' Path.
''' </summary>
Friend Class JobRequest

    'contents
    Friend Duration As Long
    Friend IsQueued As Boolean
    Friend IsRunning As Boolean
    Friend IsCancelled As Boolean
    Friend IsFinished As Boolean
    Friend Label As String
    Friend Title As String
    Friend Path As String
    ''' <summary>
    ''' The field initializer creates a ProgressForm for each JobRequest before the constructor body
    ''' runs.
    ''' </summary>
    Friend Token As New ProgressForm(True)

    Friend Sub New(ByVal titleText As String, ByVal pathText As String)

        Title = titleText
        Path = pathText

    End Sub

End Class

Friend Class PlotSession

    'Declerations and materials
    Friend WorkerThread As Thread
    Friend OverlayThread As Thread
    ''' <summary>
    ''' Declared WithEvents so that handlers with Handles clauses can attach; OverlayTask exposes
    ''' ImageReady and ProgressChanged.
    ''' </summary>
    Private WithEvents plottingTask As New PlotTask
    Private WithEvents overlayRunner As New OverlayTask

    Friend ClipBounds As Rectangle
    Friend DrawBounds As Rectangle
    Friend FrontBitmap As Bitmap
    Friend BackBitmap As Bitmap
    ''' <summary>
    ''' Both times take the moment the session is constructed.
    ''' </summary>
    Friend StartTime As Date = Now
    Friend EndTime As Date = Now
    Friend OutputName As String
    Friend LabelList() As String
    Friend LabelGrid(,) As String
    Friend TitleText As String
    Friend SubtitleText As String
    Friend XAxisLabel As String
    Friend YAxisLabel As String
    Friend LegendText As String
    Friend FooterText As String
    Friend HeaderText As String
    Friend NoteText As String
    Friend SourceText As String
    Friend SessionId As String

    Friend XValues() As Long
    Friend YValues() As Long
    Friend ZValues() As Long
    Friend MinX As Long
    Friend MaxX As Long
    Friend MinY As Long
    Friend MaxY As Long
    Friend MinZ As Long
    Friend MaxZ As Long
    Friend RowCount As Long
    Friend ColumnCount As Long
    Friend SampleCount As Long
    Friend StepSize As Long
    Friend Offset As Long

    Friend XFormat As String = ""
    Friend YFormat As String = ""
    Friend ZFormat As String = ""
    Friend ColorFormat As String = ""

    Friend PixelWidth As Integer
    Friend PixelHeight As Integer
    Friend LeftMargin As Integer
    Friend RightMargin As Integer
    Friend TopMargin As Integer
    Friend BottomMargin As Integer
    Friend FontSize As Integer
    Friend TickCount As Integer
    Friend TickSpacing As Integer
    Friend LineWidth As Integer
    Friend MarkerSize As Integer
    Friend Indexes() As Integer
    Friend Ranks() As Integer
    Friend Buckets() As Integer
    Friend Weights() As Integer
    Friend Matrix(,) As Integer
    Friend Left As Integer
    Friend Top As Integer
    Friend Right As Integer
    Friend Bottom As Integer
    Friend Priority As Integer = 1
    Friend Quality As Integer = 2
    Friend Density As Integer = 100
    Friend Resolution As Integer = 100
    Friend Timeout As Long = 20000
    Friend Flags() As Boolean

    Friend IsGridVisible As Boolean
    Friend IsLegendVisible As Boolean
    Friend ShowTitle As Boolean
    Friend ShowAxes As Boolean
    Friend ShowLabels As Boolean
    Friend ShowGrid As Boolean
    Friend ShowTicks As Boolean
    Friend ShowMarkers As Boolean
    Friend ShowBorder As Boolean
    Friend UseAntialias As Boolean
    Friend UseShadow As Boolean
    Friend IsLogScale As Boolean
    Friend IsInverted As Boolean
    Friend IsSmooth As Boolean
    Friend IsStacked As Boolean
    Friend IsNormalized As Boolean
    Friend AutoScale As Boolean
    Friend AutoRange As Boolean
    Friend IsDirty As Boolean
    Friend IsPaused As Boolean
    Friend IsSaved As Boolean
    Friend IsPrinting As Boolean
    Friend IsPreview As Boolean
    Friend IsExporting As Boolean
    Friend IsZoomed As Boolean
    Friend IsPanned As Boolean
    Friend IsRotated As Boolean
    Friend IsSelected As Boolean
    Friend IsHighlighted As Boolean
    Friend IsHidden As Boolean
    Friend IsLocked As Boolean
    Friend UseColorLookup As Boolean
    Friend UseCustomFont As Boolean
    Friend UseBold As Boolean
    Friend UseItalic As Boolean
    Friend UseUnderline As Boolean
    Friend IsEnabled As Boolean = True
    Friend IsActive As Boolean = True

    Friend ScaleX As Double
    Friend ScaleY As Double
    Friend ScaleZ As Double
    Friend OffsetX As Double
    Friend OffsetY As Double
    Friend OffsetZ As Double
    Friend RotationX As Double
    Friend RotationY As Double
    Friend RotationZ As Double
    Friend Opacity As Double
    Friend Gamma As Double
    Friend Contrast As Double
    Friend Brightness As Double
    Friend Saturation As Double
    Friend Threshold As Double
    Friend LeftPadding As Double = 25
    Friend TopPadding As Double = 10
    Friend RightPadding As Double = 10
    Friend BottomPadding As Double = 10
    Friend GapSize As Double = 10
    Friend MaxWidth As Double = 1000
    Friend MaxHeight As Double = 1000
    Friend MaxDepth As Double = 1000
    Friend LineThickness As Single = 4

    Friend PrimaryColor As Color = Color.Black
    Friend SecondaryColor As Color = Color.White
    Friend HighlightColor As Color = Color.Orange
    Friend GradeLetter As Char = "A"c

    Friend Canvas As PlotCanvas
    Friend HostPanel As Panel
    Friend ParentSession As PlotSession
    Friend ReportDocument As PdfSharp.Pdf.PdfDocument
    Friend ReportGraphics As PdfSharp.Drawing.XGraphics
    Friend Timer As New Stopwatch

    ''' <summary>
    ''' Gives the session a fresh SessionId, then lets the canvas fit the genome. Canvas is the same
    ''' object as extra, so the ZoomLevel read right after is the one FitGenome just set. Because
    ''' FitGenome never sets it below 1, the check passes after a successful fit, and StepSize ends
    ''' equal to ZoomLevel.
    ''' </summary>
    Friend Sub New(ByRef Genomex As Array, ByRef extra As PlotCanvas)

        SessionId = RandomHelpers.NewId()
        StepSize = 1

        'extra information on thread
        Canvas = extra
        extra.FitGenome(Genomex)
        If Canvas.ZoomLevel > 0 Then
            StepSize = Canvas.ZoomLevel
        End If

    End Sub

End Class

''' <summary>
''' Carries an overlay's session and sample state. It declares two events for reporting: a finished
''' image, and a progress update made of a text and two integers.
''' </summary>
Friend Class OverlayTask

    Friend Delegate Sub ImageCallback(ByVal im As Image)
    Friend Delegate Sub ProgressCallback(ByVal sText As String, ByVal svalue As Integer, ByVal progress As Integer)

    Friend Event ImageReady As ImageCallback
    Friend Event ProgressChanged As ProgressCallback

    Friend Session As PlotSession
    Friend LastTick As Long
    Friend Samples() As Long

End Class

Friend Class PlotCanvas

    'contents
    Friend BaseBitmap As Bitmap
    Friend GridBitmap As Bitmap
    Friend OverlayBitmap As Bitmap
    Friend ResultBitmap As Bitmap
    Friend ScratchBitmap As Bitmap

    'drawing area
    Friend BaseGraphics As Graphics
    Friend GridGraphics As Graphics
    Friend OverlayGraphics As Graphics
    Friend ResultGraphics As Graphics
    Friend Display As PictureBox
    Friend Series() As ColorSeries

    Friend ColumnIndex As Integer
    Friend RowIndex As Integer
    Friend HoverIndex As Integer
    Friend SelectedIndex As Integer
    Friend FirstVisible As Integer
    Friend LastVisible As Integer
    Friend Zoom As Integer
    Friend PanX As Integer
    Friend PanY As Integer
    Friend LegendWidth As Integer
    Friend LegendHeight As Integer
    ''' <summary>
    ''' Twenty slots, indexes 0 to 19.
    ''' </summary>
    Friend ColorIndexes(19) As Integer
    ''' <summary>
    ''' Starts at 1 and is recomputed by FitGenome.
    ''' </summary>
    Friend ZoomLevel As Integer = 1

    Friend IsReady As Boolean
    Friend IsBusy As Boolean
    Friend IsInitialized As Boolean
    Friend IsDragging As Boolean
    Friend IsResizing As Boolean
    Friend IsHovering As Boolean
    Friend IsRedrawNeeded As Boolean
    Friend IsCaptured As Boolean
    Friend UseFastRender As Boolean = True

    Friend PlotArea As Rectangle
    Friend LegendArea As Rectangle
    Friend TitleArea As Rectangle
    Friend FooterArea As Rectangle
    Friend Origin As Point

    Friend PrimarySession As PlotSession
    Friend SecondarySession As PlotSession
    Friend TertiarySession As PlotSession
    Friend Sessions() As PlotSession
    Friend ActiveSession As PlotSession
    Friend CaptionText As String
    Friend BackgroundBrush As Brush

    Private fadeMatrix As New ColorMatrix
    Private overlayFadeMatrix As New ColorMatrix
    Private fadeAttributes As New ImageAttributes
    Private overlayFadeAttributes As New ImageAttributes
    Private regionList As List(Of Rectangle)
    Private overlayRegionList As List(Of Rectangle)

    ''' <summary>
    ''' All three bitmaps take the display's size at construction, so a display with zero width or
    ''' height makes the Bitmap constructor throw. IsInitialized is set only after every step below
    ''' has succeeded.
    ''' </summary>
    Friend Sub New(ByRef relayp As PictureBox, ByRef sessionArray As PlotSession(), ByVal background As Brush)

        BackgroundBrush = background
        Display = relayp
        Sessions = sessionArray

        BaseBitmap = New Bitmap(Display.Width, Display.Height)
        BaseGraphics = Graphics.FromImage(BaseBitmap)
        BaseGraphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit

        GridBitmap = New Bitmap(Display.Width, Display.Height)
        GridGraphics = Graphics.FromImage(GridBitmap)
        ' Grid lines are drawn without antialiasing.
        GridGraphics.SmoothingMode = Drawing2D.SmoothingMode.None
        GridGraphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

        ResultBitmap = New Bitmap(Display.Width, Display.Height)
        ResultGraphics = Graphics.FromImage(ResultBitmap)

        ' A new ColorMatrix starts as the identity. These lines keep colour unchanged and set the
        ' alpha scale to 0.8, so a pixel of alpha 255 drawn with fadeAttributes comes out at about
        ' 204.
        fadeMatrix.Matrix00 = 1.0F
        fadeMatrix.Matrix11 = 1.0F
        fadeMatrix.Matrix22 = 1.0F
        fadeMatrix.Matrix33 = 0.8F
        ' ColorAdjustType.Bitmap limits the fade to bitmaps drawn with these attributes.
        fadeAttributes.SetColorMatrix(fadeMatrix, ColorMatrixFlag.Default, ColorAdjustType.Bitmap)

        ' The overlay fade has identical values but is held in a separate matrix and attribute
        ' object, so either can be changed without the other.
        overlayFadeMatrix.Matrix00 = 1.0F
        overlayFadeMatrix.Matrix11 = 1.0F
        overlayFadeMatrix.Matrix22 = 1.0F
        overlayFadeMatrix.Matrix33 = 0.8F
        overlayFadeAttributes.SetColorMatrix(overlayFadeMatrix, ColorMatrixFlag.Default, ColorAdjustType.Bitmap)

        IsInitialized = True

    End Sub

    ''' <summary>
    ''' The genome PlotSession hands on: its chromosome lengths.
    ''' </summary>
    Friend Genome As Array

    ''' <summary>
    ''' Keeps the genome and zooms so that it spans the display: ZoomLevel base pairs a pixel.
    ''' </summary>
    Friend Sub FitGenome(ByVal genomeArray As Array)
        Genome = genomeArray
        ' Each element must convert to Double. Lengths of 3,000,000 and 2,000,000 on a 1000-pixel
        ' display give 5,000,000 / 1000 = 5000, so ZoomLevel becomes 5000.
        Dim total As Double = genomeArray.Cast(Of Object).Sum(Function(length) CDbl(length))
        ' Max(1, Width) avoids dividing by zero on a zero-width display, and the outer Max keeps
        ' ZoomLevel at least 1 for an empty array. Ceiling rounds up so the whole genome fits, and
        ' CInt overflows if the quotient exceeds Integer.MaxValue.
        ZoomLevel = CInt(Math.Max(1, Math.Ceiling(total / Math.Max(1, Display.Width))))
    End Sub

End Class

Friend Class ColorSeries

    Friend FillColor As Color
    Friend LineColor As Color
    Friend TextColor As Color
    Friend Weight As Long
    Friend X As Integer
    Friend Y As Integer
    Friend Width As Integer
    Friend Height As Integer
    Friend Alpha As Integer
    Friend Key As String
    Friend Caption As String
    Friend Icon As Bitmap
    Friend IsHighlighted As Boolean
    Friend IsOpaque As Boolean
    Friend Owner As PlotCanvas

    ''' <summary>
    ''' Stores its arguments: x1T, x2T, y1T and y2T go to X, Y, Width and Height in that order, each
    ''' through CInt, which throws for values beyond Integer range. With ninfoT False, the three
    ''' colours get alpha 127 and keep their RGB, so Color.Red becomes (127, 255, 0, 0).
    ''' </summary>
    Friend Sub New(ByVal nameT As String, ByVal x1T As Long, ByVal x2T As Long, ByVal y1T As Long, ByVal y2T As Long, ByVal color1T As Color, ByVal color1hT As Color, ByVal color2T As Color, Optional ByVal weightT As Long = 100, Optional ByVal bmpT As Bitmap = Nothing, Optional ByVal baseN As String = "", Optional ByVal ninfoT As Boolean = True)
        X = CInt(x1T)
        Y = CInt(x2T)
        Width = CInt(y1T)
        Height = CInt(y2T)
        FillColor = color1T
        LineColor = color1hT
        TextColor = color2T
        ' Weight defaults to 100 when the caller omits it.
        Weight = weightT
        Icon = bmpT
        Caption = baseN
        Key = nameT
        Alpha = 255
        IsOpaque = ninfoT

        If Not IsOpaque Then
            Alpha = 127
            FillColor = Color.FromArgb(Alpha, FillColor)
            LineColor = Color.FromArgb(Alpha, LineColor)
            TextColor = Color.FromArgb(Alpha, TextColor)
        End If

    End Sub

End Class

Friend Class PlaceholderType

End Class

''' <summary>
''' Types that JobRequest, StreamSession and PlotSession create and nothing else names: kept in
''' their plainest form.
''' </summary>
Friend Class PlotTask
End Class

Friend Class ProgressForm
    Friend Sub New(ByVal modal As Boolean)
    End Sub
End Class
