' Draws every figure twice: once into a GDI+ bitmap and once onto a single PDFsharp page, so one
' plot can be shown as pixels and exported as PDF. The constructor sizes both surfaces from the
' same width, height and scale factor. Each drawing method then passes raster coordinates to GDI+
' as they are and to PDFsharp multiplied by 0.1, so the page is one tenth of the bitmap in each
' dimension. Images, lookup-coloured bitmaps and rotated text reach the PDF as PNG-encoded bitmaps
' through PngStream. Transforms set through RotateTransform and TranslateTransform reach both
' surfaces; changing one surface's transform directly leaves the two out of step.
Imports App
Imports System.Drawing.Drawing2D

Namespace Global.EaSeq
Public Class DoubleGraphics

    ''' <summary>
    ''' The PDF output; the constructor adds one page, and every drawing call in this class targets
    ''' that page.
    ''' </summary>
    Friend Document As PdfSharp.Pdf.PdfDocument
    Friend CurrentPage As PdfSharp.Pdf.PdfPage
    ''' <summary>
    ''' The pixel surface, width*SF by height*SF pixels; RasterGraphics draws into it.
    ''' </summary>
    Friend RasterImage As Bitmap
    Friend RasterGraphics As Graphics
    ''' <summary>
    ''' Created from CurrentPage, so all PDF output lands on that one page, in units one tenth of
    ''' the raster pixels.
    ''' </summary>
    Friend PdfGraphics As PdfSharp.Drawing.XGraphics
    ''' <summary>
    ''' The scale factor given to the constructor; in this class it only sizes the PDF text offsets
    ''' in DrawTextAt.
    ''' </summary>
    Friend Scale As Double


    ''' <summary>
    ''' Sizes both surfaces from the same numbers: width 800, height 600 and SF 1.5 give a 1200 by
    ''' 900 pixel bitmap and a 120 by 90 PDF page, so a raster coordinate times 0.1 lands at the
    ''' same relative place on the page.
    ''' </summary>
    Friend Sub New(ByVal width As Long, ByVal height As Long, ByVal SF As Double)

        'document
        Document = New PdfSharp.Pdf.PdfDocument
        ' The title is a resource string looked up by number.
        Document.Info.Title = ResourceLoader.qy(30292)
        CurrentPage = Document.AddPage
        CurrentPage.Width = width * SF * 0.1
        CurrentPage.Height = height * SF * 0.1
        PdfGraphics = PdfSharp.Drawing.XGraphics.FromPdfPage(CurrentPage)
        Scale = SF

        'bitmap
        RasterImage = New Bitmap(CInt(width * SF), CInt(height * SF))
        RasterGraphics = Graphics.FromImage(RasterImage)
        ' These quality settings govern only the bitmap; SetInterpolation can change the
        ' interpolation mode later, and ApplyColorLookup copies it for its own resampling.
        RasterGraphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        RasterGraphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        RasterGraphics.PixelOffsetMode = PixelOffsetMode.HighQuality
        RasterGraphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit

    End Sub


    ''' <summary>
    ''' Applies the same rotation to both surfaces; the angle needs no scaling because it has no
    ''' length unit.
    ''' </summary>
    Public Sub RotateTransform(ByVal angle As Single, ByVal mode As MatrixOrder)

        RasterGraphics.RotateTransform(angle, mode)
        ' The cast converts MatrixOrder by numeric value, so it relies on the two enums giving
        ' Prepend and Append the same numbers.
        PdfGraphics.RotateTransform(angle, CType(mode, PdfSharp.Drawing.XMatrixOrder))

    End Sub


    ''' <summary>
    ''' Shifts both surfaces by the same visual amount: the PDF offset is scaled by 0.1 like every
    ''' other coordinate, so a shift of 50 pixels becomes 5 page units.
    ''' </summary>
    Public Sub TranslateTransform(ByVal x As Single, ByVal y As Single)

        RasterGraphics.TranslateTransform(x, y)
        PdfGraphics.TranslateTransform(x * 0.1, y * 0.1)

    End Sub

    ''' <summary>
    ''' Chooses how the bitmap resamples scaled images: 1 gives bilinear, 2 bicubic, and any other
    ''' value, including 0 or a negative number, nearest neighbour. The PDF surface is not affected.
    ''' </summary>
    Friend Sub SetInterpolation(ByVal quality As Integer)

        If quality = 1 Then
            RasterGraphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBilinear
        ElseIf quality = 2 Then
            RasterGraphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        Else
            RasterGraphics.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor
        End If
        ' Smoothing is reset to high quality whatever the quality value.
        RasterGraphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

    End Sub

    ''' <summary>
    ''' Fills both surfaces with the same colour; ToArgb carries the brush's alpha into the PDF
    ''' brush, so a half-transparent fill stays half-transparent in the PDF.
    ''' </summary>
    Friend Sub FillRect(ByVal brush As SolidBrush, ByVal X As Single, ByVal Y As Single, ByVal width As Single, ByVal height As Single)

        PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted
        PdfGraphics.DrawRectangle(New PdfSharp.Drawing.XSolidBrush(PdfSharp.Drawing.XColor.FromArgb(brush.Color.ToArgb())), X * 0.1, Y * 0.1, width * 0.1, height * 0.1)
        RasterGraphics.FillRectangle(brush, X, Y, width, height)

    End Sub

    ''' <summary>
    ''' Outlines take integer coordinates; the pen width is scaled with the geometry, so a 5-pixel
    ''' pen becomes 0.5 page units wide.
    ''' </summary>
    Friend Sub DrawRectOutline(ByVal brush As Pen, ByVal X As Integer, ByVal Y As Integer, ByVal width As Integer, ByVal height As Integer)

        PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted
        Dim thisPen As New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(brush.Color.ToArgb()), brush.Width * 0.1)
        PdfGraphics.DrawRectangle(thisPen, X * 0.1, Y * 0.1, width * 0.1, height * 0.1)
        RasterGraphics.DrawRectangle(brush, X, Y, width, height)

    End Sub

    ''' <summary>
    ''' Same pattern as FillRect, with the ellipse inscribed in the given bounds on both surfaces.
    ''' </summary>
    Friend Sub FillEllipse(ByVal brush As SolidBrush, ByVal X As Single, ByVal Y As Single, ByVal width As Single, ByVal height As Single)

        PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted
        PdfGraphics.DrawEllipse(New PdfSharp.Drawing.XSolidBrush(PdfSharp.Drawing.XColor.FromArgb(brush.Color.ToArgb())), X * 0.1, Y * 0.1, width * 0.1, height * 0.1)
        RasterGraphics.FillEllipse(brush, X, Y, width, height)

    End Sub

    ''' <summary>
    ''' The PDF pen keeps the GDI+ pen's colour and alpha, and its width is scaled by 0.1, as in
    ''' DrawRectOutline.
    ''' </summary>
    Friend Sub DrawEllipseOutline(ByVal brush As Pen, ByVal X As Single, ByVal Y As Single, ByVal width As Single, ByVal height As Single)

        PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted
        Dim thisPen As New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(brush.Color.ToArgb()), brush.Width * 0.1)
        PdfGraphics.DrawEllipse(thisPen, X * 0.1, Y * 0.1, width * 0.1, height * 0.1)
        RasterGraphics.DrawEllipse(brush, X, Y, width, height)

    End Sub

    ''' <summary>
    ''' Both end points are scaled by 0.1 for the PDF; the GDI+ pen is used unchanged on the bitmap.
    ''' </summary>
    Friend Sub DrawLineSegment(ByVal brush As Pen, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)

        PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted
        Dim thisPen As New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(brush.Color.ToArgb()), brush.Width * 0.1)
        PdfGraphics.DrawLine(thisPen, x1 * 0.1, y1 * 0.1, x2 * 0.1, y2 * 0.1)
        RasterGraphics.DrawLine(brush, x1, y1, x2, y2)

    End Sub

    ''' <summary>
    ''' Draws text anchored at a point. The PDF brush always gets alpha 255 from the brush's R, G
    ''' and B, while the bitmap uses the brush as given, so translucent text shows opaque in the
    ''' PDF.
    ''' </summary>
    Friend Sub DrawTextAt(ByVal rText As String, ByVal rFont As Font, ByVal rBrush As SolidBrush, ByVal x As Single, ByVal y As Single, Optional ByVal format As StringFormat = Nothing)

        ' enforce XStringAlignments to Near because incoming formats are always set to Near
        Dim rXFontStyle As PdfSharp.Drawing.XFontStyle
        ' Only an exact single style maps; a combined style such as Bold Or Italic matches none of
        ' these tests, and the variable keeps its default value.
        If rFont.Style = FontStyle.Regular Then rXFontStyle = PdfSharp.Drawing.XFontStyle.Regular
        If rFont.Style = FontStyle.Bold Then rXFontStyle = PdfSharp.Drawing.XFontStyle.Bold
        If rFont.Style = FontStyle.Italic Then rXFontStyle = PdfSharp.Drawing.XFontStyle.Italic
        If rFont.Style = FontStyle.Strikeout Then rXFontStyle = PdfSharp.Drawing.XFontStyle.Strikeout
        If rFont.Style = FontStyle.Underline Then rXFontStyle = PdfSharp.Drawing.XFontStyle.Underline
        ' The PDF font size is the GDI+ size times 0.12, slightly more than the 0.1 used for
        ' coordinates: a font of size 10 becomes 1.2 page units.
        Dim rXFont As New PdfSharp.Drawing.XFont(rFont.Name, rFont.Size * 0.12, rXFontStyle)
        ' The PDF text is nudged by 0.2 times Scale on each axis; with Scale 2, a Near-aligned
        ' string moves 0.4 page units right and down.
        Dim xOffset As Double = 0.2 * Me.Scale
        Dim yOffset As Double = 0.2 * Me.Scale
        ' Null text is drawn as an empty string instead of being passed on.
        If IsNothing(rText) Then rText = ""

        If IsNothing(format) Then
            Dim Xformat As New PdfSharp.Drawing.XStringFormat
            Xformat.Alignment = PdfSharp.Drawing.XStringAlignment.Near
            Xformat.LineAlignment = PdfSharp.Drawing.XLineAlignment.Near
            PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted
            Dim xBrush As New PdfSharp.Drawing.XSolidBrush(PdfSharp.Drawing.XColor.FromArgb(255, rBrush.Color.R, rBrush.Color.G, rBrush.Color.B))
            PdfGraphics.DrawString(rText, rXFont, xBrush, x * 0.1 + xOffset, y * 0.1 + yOffset, Xformat)
            ' Without a format, GDI+ lays the text out from the point with its default near
            ' alignment, matching the Near alignment given to the PDF.
            RasterGraphics.DrawString(rText, rFont, rBrush, x, y)
        Else
            Dim Xformat As New PdfSharp.Drawing.XStringFormat
            ' These casts rely on StringAlignment and its PdfSharp counterparts sharing
            ' numeric values.
            Xformat.Alignment = CType(format.Alignment, PdfSharp.Drawing.XStringAlignment)
            Xformat.LineAlignment = CType(format.LineAlignment, PdfSharp.Drawing.XLineAlignment)
            PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted
            Dim xBrush As New PdfSharp.Drawing.XSolidBrush(PdfSharp.Drawing.XColor.FromArgb(255, rBrush.Color.R, rBrush.Color.G, rBrush.Color.B))
            ' The nudge follows the alignment: Far flips it to -0.2 times Scale, Center drops it
            ' to zero, and Near keeps the positive value set above. With Scale 2 and a Far, Center
            ' format, the string is drawn 0.4 units left of x times 0.1, at y times 0.1.
            If Xformat.Alignment = PdfSharp.Drawing.XStringAlignment.Far Then
                xOffset = -0.2 * Me.Scale
            ElseIf Xformat.Alignment = PdfSharp.Drawing.XStringAlignment.Center Then
                xOffset = 0
            End If
            If Xformat.LineAlignment = PdfSharp.Drawing.XLineAlignment.Far Then
                yOffset = -0.2 * Me.Scale
            ElseIf Xformat.LineAlignment = PdfSharp.Drawing.XLineAlignment.Center Then
                yOffset = 0
            End If
            PdfGraphics.DrawString(rText, rXFont, xBrush, x * 0.1 + xOffset, y * 0.1 + yOffset, Xformat)
            ' The bitmap receives the caller's format unchanged.
            RasterGraphics.DrawString(rText, rFont, rBrush, x, y, format)
        End If

    End Sub

    ''' <summary>
    ''' Draws text laid out inside a rectangle. Here the style is cast by numeric value, so combined
    ''' GDI+ style flags carry into the PDF font, and the PDF size uses the plain 0.1 factor. The
    ''' PDF brush is made opaque as in DrawTextAt.
    ''' </summary>
    Friend Sub DrawTextInBounds(ByVal rText As String, ByVal rFont As Font, ByVal rBrush As SolidBrush, ByVal Rectangle As Rectangle, Optional ByVal format As StringFormat = Nothing)

        Dim rXFont As New PdfSharp.Drawing.XFont(rFont.Name, rFont.Size * 0.1, CType(rFont.Style, PdfSharp.Drawing.XFontStyle))
        Dim rSolidBrush As PdfSharp.Drawing.XSolidBrush = New PdfSharp.Drawing.XSolidBrush(PdfSharp.Drawing.XColor.FromArgb(255, rBrush.Color.R, rBrush.Color.G, rBrush.Color.B))
        If IsNothing(rText) Then rText = ""

        If IsNothing(format) Then
            Dim Xformat As New PdfSharp.Drawing.XStringFormat
            Xformat.Alignment = PdfSharp.Drawing.XStringAlignment.Near
            Xformat.LineAlignment = PdfSharp.Drawing.XLineAlignment.Near
            PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted
            ' The scaled rectangle is rounded to whole page units by CInt, which rounds halves to
            ' even: X 1234 becomes 123, and a width of 55 becomes 6.
            Dim tRec As New Rectangle(CInt(Rectangle.X * 0.1), CInt(Rectangle.Y * 0.1), CInt(Rectangle.Width * 0.1), CInt(Rectangle.Height * 0.1))
            PdfGraphics.DrawString(rText, rXFont, rSolidBrush, New PdfSharp.Drawing.XRect(tRec.X, tRec.Y, tRec.Width, tRec.Height), Xformat)
            ' The bitmap keeps the unrounded pixel rectangle.
            RasterGraphics.DrawString(rText, rFont, rBrush, Rectangle, format)
        Else
            Dim Xformat As New PdfSharp.Drawing.XStringFormat
            Xformat.Alignment = CType(format.Alignment, PdfSharp.Drawing.XStringAlignment)
            Xformat.LineAlignment = CType(format.LineAlignment, PdfSharp.Drawing.XLineAlignment)
            PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted
            Dim tRec As New Rectangle(CInt(Rectangle.X * 0.1), CInt(Rectangle.Y * 0.1), CInt(Rectangle.Width * 0.1), CInt(Rectangle.Height * 0.1))
            PdfGraphics.DrawString(rText, rXFont, rSolidBrush, New PdfSharp.Drawing.XRect(tRec.X, tRec.Y, tRec.Width, tRec.Height), Xformat)
            RasterGraphics.DrawString(rText, rFont, rBrush, Rectangle, format)
        End If

    End Sub

    ''' <summary>
    ''' A width of -1 selects drawing at the image's own size; any other width selects the scaled
    ''' draw. Height is read only in the scaled draw.
    ''' </summary>
    Friend Sub DrawBitmapAt(ByVal image As Bitmap, ByVal x As Single, ByVal y As Single, Optional ByVal width As Single = -1, Optional ByVal height As Single = -1)

        PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted
        ' The image is encoded as PNG on each call, so its alpha channel reaches the PDF intact.
        Dim tImg As PdfSharp.Drawing.XImage = PdfSharp.Drawing.XImage.FromStream(PngStream(image))
        If width = -1 Then
            'normal draw
            PdfGraphics.DrawImage(tImg, x * 0.1, y * 0.1)
            RasterGraphics.DrawImage(image, x, y)
        Else
            'scaled draw
            PdfGraphics.DrawImage(tImg, x * 0.1, y * 0.1, width * 0.1, height * 0.1)
            RasterGraphics.DrawImage(image, x, y, width, height)
        End If

    End Sub


    ''' <summary>
    ''' Recolours a bitmap through a lookup table and draws the result on both surfaces at the given
    ''' place and size. The source's red byte is the intensity index. With alphaPresent, the green
    ''' byte becomes the output alpha; with greyPresent, the blue byte pulls the colour toward
    ''' gcolor. The bitmap argument is read, not replaced.
    ''' </summary>
    Friend Sub ApplyColorLookup(ByRef bitmap As Bitmap, _
                                ByVal tX As Single, ByVal tY As Single, _
                                ByVal tWidth As Single, ByVal tHeigth As Single, _
                                ByVal alphaPresent As Boolean, ByVal greyPresent As Boolean, _
                                ByVal gcolor As Color, ByVal cTable As ColorLookup)

        Dim Red As Integer = gcolor.R
        Dim Green As Integer = gcolor.G
        Dim Blue As Integer = gcolor.B

        'check location is page
        If tX < 0 Then tX = 0
        If tY < 0 Then tY = 0

        'create large bitmap
        Dim tBmp32 As New Bitmap(CInt(tWidth), CInt(tHeigth), Imaging.PixelFormat.Format32bppArgb)
        Dim tG32 As Graphics = Graphics.FromImage(tBmp32)
        tG32.InterpolationMode = Me.RasterGraphics.InterpolationMode
        tG32.PixelOffsetMode = PixelOffsetMode.HighQuality

        'copy data into larger bitmap
        tG32.DrawImage(bitmap, 0, 0, tWidth, tHeigth)
        tG32.Dispose()

        'bitmap data
        Dim tBmp32Rectangle As New Rectangle(0, 0, tBmp32.Width, tBmp32.Height)
        ' The bytes are copied out, edited in managed memory and copied back before UnlockBits,
        ' because Scan0 is only valid while the bits are locked.
        Dim tBmp32Data As System.Drawing.Imaging.BitmapData = tBmp32.LockBits(tBmp32Rectangle, System.Drawing.Imaging.ImageLockMode.ReadWrite, tBmp32.PixelFormat)
        Dim tBmp32Ptr As IntPtr = tBmp32Data.Scan0
        ' Abs guards against a negative stride. For this 32-bit bitmap the stride is the width
        ' times four, so the array covers every pixel with no row padding.
        Dim tBmp32Bytes(Math.Abs(tBmp32Data.Stride) * tBmp32.Height - 1) As Byte
        System.Runtime.InteropServices.Marshal.Copy(tBmp32Ptr, tBmp32Bytes, 0, tBmp32Bytes.Length)

        'greyscale color and alpha local variables
        Dim sR, sG, sB, sA, sI, sZ, iRed, iGreen, iBlue As Integer

        'change color of input bitmap
        For i As Long = 0 To tBmp32Bytes.Length - 4 Step 4
            ' Reads one pixel; i advances four bytes at a time and stops at Length - 4, so no
            ' group runs past the array.
            sR = tBmp32Bytes(i + 2)
            sG = tBmp32Bytes(i + 1)
            sB = tBmp32Bytes(i + 0)
            sA = tBmp32Bytes(i + 3)
            'assume greuscale and use only sR for sI and reassign sG and sB later
            sI = sR
            'assign original alpha to sI if alpha present
            If alphaPresent Then sA = sG
            'keep grey from sB if grey present
            If greyPresent Then sZ = sB
            'assign colors based on sI
            iRed = cTable.Red(sI)
            iGreen = cTable.Green(sI)
            iBlue = cTable.Blue(sI)
            'assign premultiplied grey if grey present
            If greyPresent Then
                'calculate differences to assign colors proportionally to greyscale
                Dim CRed As Integer = Red - iRed
                Dim CGreen As Integer = Green - iGreen
                Dim CBlue As Integer = Blue - iBlue
                ' Blends from the table colour toward gcolor by sZ/127. Table red 200, gcolor red
                ' 100 and sZ 64 give 200 - 100*64/127 = 149.6, rounded to 150. An sZ of 0 keeps
                ' the table colour, 127 gives gcolor exactly, and larger values overshoot and are
                ' clamped below.
                iRed = CInt(iRed + CRed * sZ / 127)
                iGreen = CInt(iGreen + CGreen * sZ / 127)
                iBlue = CInt(iBlue + CBlue * sZ / 127)
                If iRed < 0 Then iRed = 0
                If iRed > 255 Then iRed = 255
                If iGreen < 0 Then iGreen = 0
                If iGreen > 255 Then iGreen = 255
                If iBlue < 0 Then iBlue = 0
                If iBlue > 255 Then iBlue = 255
            End If
            'as we are using Format32bppArgb the ordering is Blue, Green, Red, Alpha
            tBmp32Bytes(i + 2) = CByte(iRed)
            tBmp32Bytes(i + 1) = CByte(iGreen)
            tBmp32Bytes(i + 0) = CByte(iBlue)
            ' Without greyPresent the table values are written unclamped, so the table must return
            ' values from 0 to 255 or CByte throws an OverflowException. The alpha is the source
            ' alpha or, with alphaPresent, the source's green byte.
            tBmp32Bytes(i + 3) = CByte(sA)
        Next

        'copy located bitmap data
        System.Runtime.InteropServices.Marshal.Copy(tBmp32Bytes, 0, tBmp32Ptr, tBmp32Bytes.Length)

        'unlock bits
        tBmp32.UnlockBits(tBmp32Data)

        'draw color bmp to document
        PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted

        ' The PDF gets a PNG of the recoloured bitmap at the same place and size, scaled by 0.1.
        Dim tImg As PdfSharp.Drawing.XImage = PdfSharp.Drawing.XImage.FromStream(PngStream(tBmp32))
        PdfGraphics.DrawImage(tImg, tX * 0.1, tY * 0.1, tWidth * 0.1, tHeigth * 0.1)
        RasterGraphics.DrawImage(tBmp32, tX, tY, tWidth, tHeigth)
        ' Disposed only after both surfaces have drawn it.
        tBmp32.Dispose()

    End Sub


    ''' <summary>
    ''' Angles pass to both surfaces unchanged; only the bounding box is scaled by 0.1, and the fill
    ''' colour keeps its alpha.
    ''' </summary>
    Friend Sub FillPieSlice(ByVal brush As SolidBrush, ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single, ByVal startAngle As Single, ByVal sweepAngle As Single)

        PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted
        PdfGraphics.DrawPie(New PdfSharp.Drawing.XSolidBrush(PdfSharp.Drawing.XColor.FromArgb(brush.Color.ToArgb())), x * 0.1, y * 0.1, width * 0.1, height * 0.1, startAngle, sweepAngle)
        RasterGraphics.FillPie(brush, x, y, width, height, startAngle, sweepAngle)

    End Sub

    ''' <summary>
    ''' Same as FillPieSlice, but stroked, with the pen width scaled by 0.1.
    ''' </summary>
    Friend Sub DrawArcOutline(ByVal brush As Pen, ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single, ByVal startAngle As Single, ByVal sweepAngle As Single)

        PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted
        Dim thisPen As New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(brush.Color.ToArgb()), brush.Width * 0.1)
        PdfGraphics.DrawArc(thisPen, x * 0.1, y * 0.1, width * 0.1, height * 0.1, startAngle, sweepAngle)
        RasterGraphics.DrawArc(brush, x, y, width, height, startAngle, sweepAngle)

    End Sub

    ''' <summary>
    ''' Draws text reading upward by rendering it into a bitmap rotated by 270 degrees and placing
    ''' that bitmap on both surfaces, so in the PDF this text is an image. It overwrites Alignment
    ''' and LineAlignment of the caller's sformat, and they stay changed after the call.
    ''' </summary>
    Public Sub draw270dgRotatedText(ByVal rText As String, ByVal rFont As Font, ByVal xpos As Single, ByVal ypos As Single, ByVal xAlignment As String, ByVal yAlignment As String, ByVal sformat As StringFormat, ByVal fill As SolidBrush)

        'rotates text 270 degrees for reading upwards. xpos dan ypos defined from lower left corner (not precisely)
        If IsNothing(rText) Then rText = ""

        'use temporary graphics for stringsize measure
        Dim tempbmp As New Bitmap(10, 10)
        ' The 10 by 10 bitmap only supplies a Graphics for MeasureString.
        Dim tempg As Graphics = Graphics.FromImage(tempbmp)

        'set text width and heigth for dimension calculation
        If IsNothing(rText) Then rText = ResourceLoader.qy(6226)
        ' Empty text is replaced by a resource string, which is then measured and drawn in its
        ' place.
        If rText = "" Then rText = ResourceLoader.qy(6226)
        Dim textWidth As Integer = CInt(tempg.MeasureString(rText, rFont).Width)
        Dim textHeigth As Integer = CInt(tempg.MeasureString(rText, rFont).Height)

        'adjust text alignment (to account for +90 degree rotation)
        sformat.Alignment = StringAlignment.Far
        sformat.LineAlignment = StringAlignment.Near

        'update bitmap and graphics size
        tempg.Dispose()
        tempbmp.Dispose()
        ' Width and height are swapped because the text runs vertically.
        tempbmp = New Bitmap(textHeigth, textWidth)
        tempg = Graphics.FromImage(tempbmp)

        're-oriented to x and y location (does not do precisely well)
        tempg.TranslateTransform(0, 0)
        tempg.RotateTransform(270, MatrixOrder.Append)
        tempg.DrawString(rText, rFont, fill, 0, 0, sformat)

        'draw on plot location: adjust for nominal text height and based on aligment
        If xAlignment = ResourceLoader.qy(30252) Then

        ElseIf xAlignment = ResourceLoader.qy(7581) Then
            ' The alignment is compared with resource strings. The first match leaves xpos as it
            ' is, the second moves it left by half the text height (a text 20 pixels high moves
            ' 10), and the third by the full height; any other value leaves xpos unchanged.
            xpos = xpos - textHeigth / 2
        ElseIf xAlignment = ResourceLoader.qy(30261) Then
            xpos = xpos - textHeigth * 1
        End If

        If yAlignment = ResourceLoader.qy(30272) Then

        ElseIf yAlignment = ResourceLoader.qy(7581) Then
            ' The vertical shift uses the text width, since that is the rotated bitmap's height:
            ' for the second match, a string 120 pixels wide moves up 60.
            ypos = ypos - textWidth / 2
        ElseIf yAlignment = ResourceLoader.qy(30279) Then
            ypos = ypos - textWidth * 1
        End If

        'draw angled text
        PdfGraphics.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 0, 0, 0.1, 0.1) 'quick fix to make sure transparency is transmitted
        RasterGraphics.DrawImage(tempbmp, xpos, ypos)
        Dim tImg As PdfSharp.Drawing.XImage
        tImg = PdfSharp.Drawing.XImage.FromStream(PngStream(tempbmp))
        ' The PDF image is drawn at the bitmap's pixel size times 0.1, matching the raster copy.
        PdfGraphics.DrawImage(tImg, xpos * 0.1, ypos * 0.1, tempbmp.Width * 0.1, tempbmp.Height * 0.1)
        tempg.Dispose()
        tempbmp.Dispose()

    End Sub

    ''' <summary>
    ''' PDFsharp reads a bitmap as PNG from a stream.
    ''' </summary>
    Private Shared Function PngStream(ByVal image As Image) As MemoryStream
        ' The stream is returned without being disposed; each caller passes it straight to
        ' XImage.FromStream.
        Dim stream As New MemoryStream
        image.Save(stream, Imaging.ImageFormat.Png)
        Return stream
    End Function

End Class
End Namespace
