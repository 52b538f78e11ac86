' Lets the user arrange the virtual species, samples and replicates held in AppState by drawing
' them as labelled boxes on one bitmap in PreviewBox and by dragging boxes onto one another.
' drawCanvas lays out three stacked sections and keeps hit-test rectangles in the vspecies,
' vsamples and vreplicates arrays. The mouse handlers set flags on those ItemBox objects and
' redraw with drawCanvas(False), so the flags survive the redraw. Hovering a box makes it lastDrag
' and draws an action menu beside it, whose entries MouseDown dispatches by caption. Releasing
' over another sample or replicate calls moveSamples, which adds the dragged item's names to that
' target and rebuilds the layout.
Imports App
Imports System.Drawing.Drawing2D

Namespace Global.EaSeq
''' <summary>
''' Works as a form: Load, FormClosing, the buttons and the mouse handlers on PreviewBox drive it,
''' and all drawing goes through the shared fields bmp and g.
''' </summary>
Public Class DatasetOrganizer
    ''' <summary>
    ''' Set to True by Load when there are no series, by the OK button and on FormClosing; nothing
    ''' in this class sets it back to False.
    ''' </summary>
    Public organizationFinished As Boolean
    'Interface elements
    Private bmp As Bitmap
    ''' <summary>
    ''' Bound to bmp; drawCanvas replaces both together, so the drawing helpers may only use this
    ''' field after drawCanvas has run at least once.
    ''' </summary>
    Private g As System.Drawing.Graphics
    Private infXY As Point

    ''' <summary>
    ''' Regular font for box labels, tab words and menu captions; the italic subtitle and weight
    ''' fonts are built from its name and size.
    ''' </summary>
    Private fntItemNoBold As Font = New Font("Microsoft Sans Serif", 9)
    ''' <summary>
    ''' Bold font used only for the three section headings.
    ''' </summary>
    Private fntItemBold As Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)

    ''' <summary>
    ''' Offset from a grabbed box's top-left corner to the press point, set in MouseDown; MouseMove
    ''' subtracts it so the dragged copy keeps the same grab point under the pointer, and
    ''' auto-scroll uses the Y part to find the box's top edge.
    ''' </summary>
    Dim dragOffX, dragOffY As Integer
    ''' <summary>
    ''' True from a press on PreviewBox until its release or the pointer leaving, so the release
    ''' logic runs once per press.
    ''' </summary>
    Dim mouseIsDown As Boolean

    ''' <summary>
    ''' Starts True so MouseMove ignores the pointer until Load has drawn the first canvas and
    ''' created the hit-test boxes.
    ''' </summary>
    Private drawBusy As Boolean = True
    ''' <summary>
    ''' Species boxes in display order: slot i is drawn for RandomHelpers.SeriesIdAt(i), and
    ''' moveSamples uses the same mapping to turn a slot back into an AppState index. After a
    ''' rebuild a hidden species leaves its slot empty.
    ''' </summary>
    Dim vspecies() As ItemBox
    ''' <summary>
    ''' Sample boxes, slot i drawn for RandomHelpers.SampleIdAt(i).
    ''' </summary>
    Dim vsamples(-1) As ItemBox
    ''' <summary>
    ''' Replicate boxes, slot i drawn for RandomHelpers.ReplicateIdAt(i).
    ''' </summary>
    Dim vreplicates(-1) As ItemBox
    ''' <summary>
    ''' Small boxes for the names listed inside sample and replicate boxes; DrawSeriesBox appends
    ''' one per drawn name, and drawCanvas empties the array only when rebuilding.
    ''' </summary>
    Dim vitems(-1) As ItemBox
    ''' <summary>
    ''' Box most recently found under the pointer by MouseMove; it is not cleared when the pointer
    ''' moves off, so the action menu stays with the last box hovered.
    ''' </summary>
    Dim lastDrag As ItemBox
    ''' <summary>
    ''' Entries of the action menu drawn beside lastDrag; an empty array means no menu is shown,
    ''' which MouseDown sets when a press hits nothing.
    ''' </summary>
    Dim repeateMenuItems(-1) As ContextMenuEntry

    Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub DatasetOrganizer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        organizationFinished = True
    End Sub
    Private Sub DatasetOrganizer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' With no series there is nothing to organize, so the form reports itself finished and
            ' closes.
            If AppState.nrVseries < 1 Then
                organizationFinished = True
                Me.Close()
            End If

            ' The first draw must rebuild so that the hit-test arrays exist before drawBusy is
            ' cleared and MouseMove starts reading them.
            drawCanvas(True)
            drawBusy = False

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Redraws the whole canvas into a new bitmap. With rebuildElements True the hit-test arrays
    ''' are reallocated to the current counts and every box is recreated, dropping hover and drag
    ''' flags. With False the existing boxes keep their rectangles and flags, which lets the mouse
    ''' handlers redraw mid-drag without losing state. Layout is a species band on top, then
    ''' samples, then replicates, each a grey panel under a dark header.
    ''' </summary>
    Private Sub drawCanvas(rebuildElements As Boolean)
        Try
            Dim i As Long


            If rebuildElements Then
                ReDim vspecies(AppState.nrVseries - 1)
                ReDim vsamples(AppState.nrVsamples - 1)
                ReDim vreplicates(AppState.nrVreplicates - 1)
                ' Name boxes are rebuilt by DrawSeriesBox during this draw, so the list starts
                ' empty on a rebuild.
                ReDim vitems(-1)
            End If

            'Set regions for species
            Dim sspecies As Long
            ' Height of the species band: 25 px per row of up to ten boxes plus 30 px, e.g. 23
            ' species give 3 rows and 3*25+30 = 105.
            sspecies = Math.Ceiling(AppState.nrVseries / 10) * 25 + 30

            '
            Dim imHeight As Integer = 805

            'Scan for largest series
            Dim maxSer As Long = 0
            ' The sample with the most names sets the row height of every sample box, since each
            ' listed name takes a 25 px line.
            For i = 0 To AppState.nrVsamples - 1
                If maxSer < UBound(AppState.vsamps(i).Names) + 1 Then
                    maxSer = UBound(AppState.vsamps(i).Names) + 1
                End If
            Next

            'Scan for largest replicate
            Dim maxRep As Long = 0
            For i = 0 To AppState.nrVreplicates - 1
                If maxRep < UBound(AppState.vreps(i).Names) + 1 Then
                    maxRep = UBound(AppState.vreps(i).Names) + 1
                End If
            Next

            'Determine image height
            If Math.Ceiling(AppState.nrVseries / 10) * 25 + Math.Ceiling(AppState.nrVsamples / 5) * (maxSer * 25 + 25) + Math.Ceiling(AppState.nrVreplicates / 5) * (maxRep * 25 + 25) + 250 > imHeight Then
                ' The bitmap grows past its 805 px minimum only when the three sections plus 250
                ' px of margin need it; e.g. 12 series, 7 samples of at most 3 names and 4
                ' replicates of at most 2 names need 2*25 + 2*100 + 1*75 + 250 = 575, so the
                ' height stays 805.
                imHeight = Math.Ceiling(AppState.nrVseries / 10) * 25 + Math.Ceiling(AppState.nrVsamples / 5) * (maxSer * 25 + 25) + Math.Ceiling(AppState.nrVreplicates / 5) * (maxRep * 25 + 25) + 250
            End If

            ' The width is fixed at 1315 px. Five 260 px columns starting at x = 25 end at 1295.
            ' The picture shown until now is released once the new one is shown.
            Dim shown As Bitmap = bmp
            ' The old Graphics draws on the old bitmap, so it is released before a new one is
            ' bound to the new bitmap.
            If Not IsNothing(g) Then g.Dispose()
            bmp = New Bitmap(1315, imHeight)
            g = Graphics.FromImage(bmp)

            g.Clear(Color.DarkGray)

            g.SmoothingMode = SmoothingMode.None

            ' Dark header strip and lighter panel for the species band; the panel ends at sspecies
            ' + 9, above the samples header that starts at sspecies + 30.
            g.FillRectangle(New SolidBrush(Color.FromArgb(255, 64, 64, 64)), 8, 3, bmp.Width - 12, 24)
            g.FillRectangle(New SolidBrush(Color.FromArgb(255, 120, 120, 120)), 8, 23, bmp.Width - 12, sspecies - 14)
            g.DrawString("Virtual species", fntItemBold, Brushes.White, 10, 7)

            '-----------Draw species-----------
            Dim svCols As Long = Math.Ceiling(AppState.nrVseries / 10)

            For i = 0 To AppState.nrVseries - 1
                Dim vID As Long = RandomHelpers.SeriesIdAt(i)

                If Not IsNothing(AppState.vspecs(vID)) Then
                    If Not AppState.vspecs(vID).IsHidden Then

                        ' svCols is the number of rows, so boxes fill each column top to bottom
                        ' first: with 23 species svCols is 3 and slot 22 lands in column 7, row 1,
                        ' at x = 7*130+25 = 935. At most ten 130 px columns fit inside the fixed
                        ' width.
                        Dim sty = i Mod svCols
                        Dim stx = i \ svCols

                        ' Boxes are created only when missing or when rebuilding, so a redraw
                        ' without rebuilding reuses the rectangle and flags a mouse handler has
                        ' set; vtype 0 marks a species.
                        If IsNothing(vspecies(i)) Or rebuildElements Then vspecies(i) = New ItemBox(stx * 130 + 25, sty * 25 + 33, 100, 18, vID, 0)

                        'Draw box here
                        drawMarifier(RandomHelpers.ShortenText(AppState.vspecs(vID).Name, 13), vspecies(i).rect, Color.FromArgb(41, 161, 244), Color.Black, Color.White, Color.FromArgb(41, 161, 244), g, vspecies(i).vtype)

                        ' The outline also covers the 12 px tab left of the box and marks the box
                        ' last pressed in MouseDown, which moveSamples treats as the drag source.
                        If vspecies(i).draggedOverState Then g.DrawRectangle(New Pen(Brushes.White, 2), vspecies(i).rect.X - 12, vspecies(i).rect.Y, vspecies(i).rect.Width + 12, vspecies(i).rect.Height)

                        ' Translucent white overlay for the box MouseMove found under the pointer.
                        If vspecies(i).pointedState Then g.FillRectangle(New SolidBrush(Color.FromArgb(64, Color.White)), vspecies(i).rect)

                    End If
                End If
            Next
            '----------------------------------

            '-----------Draw samples-----------
            Dim rowHeight As Long = 42
            ' Sample rows are 42 px unless some sample lists two or more names, then 25 px per
            ' name plus 17; e.g. 3 names give 92 px, room for name lines at offsets 17, 42 and 67
            ' that are 18 px high.
            If maxSer > 1 Then rowHeight = maxSer * 25 + 17

            'Draw header
            g.FillRectangle(New SolidBrush(Color.FromArgb(255, 64, 64, 64)), 8, sspecies + 30, bmp.Width - 12, 24)
            ' Panel height covers ceil(count/5) rows of rowHeight plus a 10 px gap each, matching
            ' the y step of the boxes placed below.
            g.FillRectangle(New SolidBrush(Color.FromArgb(255, 120, 120, 120)), 8, sspecies + 50, bmp.Width - 12, CInt(Math.Ceiling(AppState.nrVsamples / 5) * (rowHeight + 10) + 10))
            g.DrawString("Virtual samples", fntItemBold, Brushes.White, 10, sspecies + 35)

            ' Samples use at most five 260 px columns, again filled top to bottom: 7 samples give
            ' 2 rows, so slot 6 sits in column 3, row 0.
            Dim svCols2 As Long = Math.Ceiling(AppState.nrVsamples / 5)

            For i = 0 To AppState.nrVsamples - 1
                Dim vID As Long = RandomHelpers.SampleIdAt(i)

                If Not IsNothing(AppState.vsamps(vID)) Then

                    Dim sty = i Mod svCols2
                    Dim stx = i \ svCols2

                    ' vtype 1 marks a sample; boxes start 10 px below the top of the samples
                    ' panel.
                    If IsNothing(vsamples(i)) Or rebuildElements Then vsamples(i) = New ItemBox(stx * 260 + 25, sty * (rowHeight + 10) + 60 + sspecies, 230, rowHeight, vID, 1)

                    'Draw box here
                    drawMarifier(RandomHelpers.ShortenText(AppState.vsamps(vID).Title, 33), vsamples(i).rect, Color.FromArgb(20, 80, 122), Color.Black, Color.White, Color.FromArgb(20, 80, 122), g, vsamples(i).vtype)

                    ' Draws one small box per listed name in the right part of this sample box and
                    ' records each in vitems.
                    DrawSeriesBox(AppState.vsamps(vID), vsamples(i))

                    If vsamples(i).draggedOverState Then g.DrawRectangle(New Pen(Brushes.White, 2), vsamples(i).rect.X - 12, vsamples(i).rect.Y, vsamples(i).rect.Width + 12, vsamples(i).rect.Height)

                    If vsamples(i).pointedState Then g.FillRectangle(New SolidBrush(Color.FromArgb(64, Color.White)), vsamples(i).rect)

                End If
            Next
            '----------------------------------

            '----------Draw replicates---------
            sspecies = sspecies + (Math.Ceiling(AppState.nrVsamples / 5) * (rowHeight + 10) + 50)

            ' The replicate section reuses rowHeight with its own largest entry; sspecies has just
            ' been moved down to the top of this section.
            rowHeight = 42
            If maxRep > 1 Then rowHeight = maxRep * 25 + 17

            'Draw header
            g.FillRectangle(New SolidBrush(Color.FromArgb(255, 64, 64, 64)), 8, sspecies + 30, bmp.Width - 12, 24)
            g.FillRectangle(New SolidBrush(Color.FromArgb(255, 120, 120, 120)), 8, sspecies + 50, bmp.Width - 12, CInt(Math.Ceiling(AppState.nrVreplicates / 5) * (rowHeight + 10) + 10))
            g.DrawString("Virtual replicates", fntItemBold, Brushes.White, 10, sspecies + 35)

            Dim svCols3 As Long = Math.Ceiling(AppState.nrVreplicates / 5)

            For i = 0 To AppState.nrVreplicates - 1
                Dim vID As Long = RandomHelpers.ReplicateIdAt(i)

                If Not IsNothing(AppState.vreps(vID)) Then

                    Dim sty = i Mod svCols3
                    Dim stx = i \ svCols3

                    ' vtype 2 marks a replicate; the same value selects the replicate-only menu
                    ' entries and the label and weight edits.
                    If IsNothing(vreplicates(i)) Or rebuildElements Then vreplicates(i) = New ItemBox(stx * 260 + 25, sty * (rowHeight + 10) + 60 + sspecies, 230, rowHeight, vID, 2)

                    'Draw box here
                    drawMarifier(RandomHelpers.ShortenText(AppState.vreps(vID).Title, 33), vreplicates(i).rect, Color.FromArgb(10, 40, 61), Color.Black, Color.White, Color.FromArgb(10, 40, 61), g, vreplicates(i).vtype, 255, AppState.vreps(vID).Label & " channel")

                    ' Passing Weights makes DrawSeriesBox print each name's scaling factor to its
                    ' left; Weights is read with the same index as Names.
                    DrawSeriesBox(AppState.vreps(vID), vreplicates(i), AppState.vreps(vID).Weights)

                    If vreplicates(i).draggedOverState Then g.DrawRectangle(New Pen(Brushes.White, 2), vreplicates(i).rect.X - 12, vreplicates(i).rect.Y, vreplicates(i).rect.Width + 12, vreplicates(i).rect.Height)

                    If vreplicates(i).pointedState Then g.FillRectangle(New SolidBrush(Color.FromArgb(64, Color.White)), vreplicates(i).rect)
                End If
            Next
            '----------------------------------

            Me.PreviewBox.Image = bmp
            ' The PictureBox takes the bitmap's size so the surrounding panel can scroll over the
            ' whole canvas.
            Me.PreviewBox.Size = bmp.Size
            If Not IsNothing(shown) Then shown.Dispose()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Resolves each name of selSampl to a series, or failing that to a sample, and draws it as a
    ''' small box at x + 120 on line v2 of selCont. A name matching neither is skipped, leaving its
    ''' line blank. When vOffs is given, one shared number format is built first so all weights in
    ''' the box line up.
    ''' </summary>
    Friend Sub DrawSeriesBox(ByRef selSampl As SequenceBase, ByRef selCont As ItemBox, Optional vOffs() As Double = Nothing)
        Try
            Dim totItems As Long = UBound(selSampl.Names) + 1

            Dim tmpSTR As String = ""
            Dim fntScaleFont = New Font(fntItemNoBold.Name, fntItemNoBold.Size, FontStyle.Italic)
            Dim preceeldingZeros, preceeldingZeros2 As Long
            If Not vOffs Is Nothing Then

                For eei = 0 To UBound(vOffs)
                    ' Each weight is written with 75 integer and 75 fractional digits, so indices
                    ' 0 to 74 hold integer digits, 75 the separator and 76 to 150 fractional
                    ' digits.
                    Dim fcmpStr As String = Format(vOffs(eei), New String("0"c, 75) & "." & New String("0"c, 75))

                    Dim zzz = 0
                    Do
                        Dim bchar As Char = fcmpStr(zzz)
                        ' The widest integer part is 75 - zzz at a nonzero digit counted from the
                        ' left; the longest fractional part is found the same way reading back
                        ' from index 150.
                        If (Not bchar = "0") And (75 - zzz > preceeldingZeros) Then preceeldingZeros = 75 - zzz

                        bchar = fcmpStr(150 - zzz)
                        If (Not bchar = "0") And (75 - zzz > preceeldingZeros2) Then preceeldingZeros2 = 75 - zzz
                        zzz += 1
                    Loop While zzz < 75
                Next

                ' E.g. weights 12.5 and 0.25 need 2 integer and 2 fractional digits, giving 00.00,
                ' so they print as 12.50 and 00.25.
                tmpSTR = New String("0", preceeldingZeros) + "." + New String("0", preceeldingZeros2)
            End If

            For v2 = 0 To totItems - 1
                Dim showHiddenSymbol As Boolean = False
                ' A name is first looked up as a series; only on a miss is it looked up as a
                ' sample, and then it is drawn in sample colours with vtype 1.
                Dim tID As Long = RandomHelpers.FindSeriesIndex(selSampl.Names(v2))

                If tID = -1 Then
                    showHiddenSymbol = True
                    tID = RandomHelpers.FindSampleIndex(selSampl.Names(v2))
                End If

                If tID > -1 Then

                    ' vitems grows by one per drawn name, and arLength is the new last index.
                    Dim arLength = UBound(vitems) + 1
                    ReDim Preserve vitems(arLength)

                    If showHiddenSymbol Then
                        ' Line v2 sits 17 + v2*25 px below the container's top, the same pitch
                        ' drawCanvas uses for rowHeight.
                        vitems(arLength) = New ItemBox(selCont.rect.X + 120, selCont.rect.Y + 17 + v2 * 25, 100, 18, tID, 1)
                        drawMarifier(RandomHelpers.ShortenText(AppState.vsamps(tID).Title, 13), vitems(arLength).rect, Color.FromArgb(20, 80, 122), Color.Black, Color.White, Color.FromArgb(20, 80, 122), g, vitems(arLength).vtype)
                    Else
                        vitems(arLength) = New ItemBox(selCont.rect.X + 120, selCont.rect.Y + 17 + v2 * 25, 100, 18, tID, 0)
                        drawMarifier(RandomHelpers.ShortenText(AppState.vspecs(tID).Name, 13), vitems(arLength).rect, Color.FromArgb(41, 161, 244), Color.Black, Color.White, Color.FromArgb(41, 161, 244), g, vitems(arLength).vtype)
                    End If


                    ' The weight is printed 70 px left of its name box in the shared format built
                    ' above.
                    If Not IsNothing(vOffs) Then g.DrawString(Format(vOffs(v2), tmpSTR), fntScaleFont, New SolidBrush(Color.White), vitems(arLength).rect.X - 70, vitems(arLength).rect.Y + 1)
                End If
            Next


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Draws one labelled box: the body in Col and a 12 px tab on its left in frCol, both at the
    ''' given alpha, a frame around each, the label inside the body, an optional italic subtitle 18
    ''' px lower and a type word in the tab. MouseMove passes alpha 127 for the half-transparent
    ''' copy that follows the pointer in a drag.
    ''' </summary>
    Private Sub drawMarifier(ByVal labelText As String, ByVal thrct As Rectangle, ByVal Col As Color, ByVal frCol As Color, ByVal textCol As Color, ByVal bulCol As Color, ByRef graph As Graphics, ByVal itID As Long, Optional ByVal alpha As Byte = 255, Optional ByVal subtitle As String = "")
        Try
            Dim pdLft As New SolidBrush(Color.FromArgb(alpha, Col))
            Dim pdLfB As New SolidBrush(Color.FromArgb(alpha, frCol))
            Dim pdLf As New Pen(pdLfB, 1)
            Dim pdLft2 As New SolidBrush(textCol)

            Dim pdLft3 As New SolidBrush(Color.White)
            Dim whiteness As Long = CInt(bulCol.R) + bulCol.G + bulCol.B
            If whiteness > 384 Then
                pdLft3 = New SolidBrush(Color.Black)
            End If

            ' The tab word follows itID: 1 gives replicate, 2 gives channel and any other value, 0
            ' included, gives sample.
            Dim buID As String = "sample"
            If itID = 1 Then buID = "replicate"
            If itID = 2 Then buID = "channel"

            graph.FillRectangle(pdLft, thrct)
            graph.FillRectangle(pdLfB, thrct.X - 12, thrct.Y, 12, thrct.Height)

            graph.DrawRectangle(pdLf, thrct)
            graph.DrawRectangle(pdLf, thrct.X - 12, thrct.Y, 12, thrct.Height)

            ' Text is drawn into rectangles, so long labels wrap or clip inside the box instead of
            ' spilling over neighbours.
            graph.DrawString(labelText, fntItemNoBold, pdLft2, New Rectangle(thrct.X + 2, thrct.Y + 1, thrct.Width - 4, thrct.Height - 2))
            graph.DrawString(subtitle, New Font(fntItemNoBold.Name, fntItemNoBold.Size, FontStyle.Italic), pdLft2, New Rectangle(thrct.X + 2, thrct.Y + 18, thrct.Width - 4, thrct.Height - 2))
            graph.DrawString(buID, fntItemNoBold, pdLft2, New Rectangle(thrct.X - 12, thrct.Y + 1, 10, thrct.Height - 2))


        Catch
        End Try
    End Sub
    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click
        organizationFinished = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Handles hover, the drag preview, auto-scroll and menu refresh on each move. While the
    ''' pointer is over an action-menu entry only the menu is redrawn, so moving onto the menu does
    ''' not change lastDrag or the hover flags.
    ''' </summary>
    Private Sub PreviewBox_MouseMove(sender As Object, e As MouseEventArgs) Handles PreviewBox.MouseMove
        Try
            If drawBusy Then Exit Sub


            Dim somePointState As Boolean = False
            ' Kept so the end of the handler can tell whether the hovered box changed during this
            ' move.
            Dim prevMr = lastDrag

            '--------------------Check sub-menu elements for point---------------------
            Dim repeateMenuGraphicalsPointed As Boolean
            ' Every entry is redrawn on each move so only the one under the pointer carries the
            ' highlight.
            For Each ami In repeateMenuItems
                If e.X >= ami.r.X And e.X <= ami.r.X + ami.r.Width And e.Y >= ami.r.Y And e.Y <= ami.r.Y + ami.r.Height Then
                    drawRepeatDropItem(ami, 255, True)
                    repeateMenuGraphicalsPointed = True
                Else
                    drawRepeatDropItem(ami, 255)
                End If
            Next
            '----------------------------------------------------------------------------

            If Not repeateMenuGraphicalsPointed Then
                'Check for marifier touchups on main dataset containers
                For i = 0 To UBound(vspecies)
                    ' Hit tests include the right and bottom edges; if several boxes match, the
                    ' last one checked in species, samples, replicates order becomes lastDrag.
                    If e.X >= vspecies(i).rect.X And e.X <= vspecies(i).rect.X + vspecies(i).rect.Width And e.Y >= vspecies(i).rect.Y And e.Y <= vspecies(i).rect.Y + vspecies(i).rect.Height Then
                        somePointState = True
                        vspecies(i).pointedState = True
                        lastDrag = vspecies(i)
                    Else
                        vspecies(i).pointedState = False
                    End If
                Next
                For i = 0 To UBound(vsamples)
                    If e.X >= vsamples(i).rect.X And e.X <= vsamples(i).rect.X + vsamples(i).rect.Width And e.Y >= vsamples(i).rect.Y And e.Y <= vsamples(i).rect.Y + vsamples(i).rect.Height Then
                        vsamples(i).pointedState = True
                        lastDrag = vsamples(i)
                        somePointState = True
                    Else
                        vsamples(i).pointedState = False
                    End If
                Next
                For i = 0 To UBound(vreplicates)
                    If e.X >= vreplicates(i).rect.X And e.X <= vreplicates(i).rect.X + vreplicates(i).rect.Width And e.Y >= vreplicates(i).rect.Y And e.Y <= vreplicates(i).rect.Y + vreplicates(i).rect.Height Then
                        vreplicates(i).pointedState = True
                        lastDrag = vreplicates(i)
                        somePointState = True
                    Else
                        vreplicates(i).pointedState = False
                    End If
                Next
                'Check for touchups on dragged marifiers
                For i = 0 To UBound(vspecies)
                    ' A box pressed in MouseDown stays dragDrawn until release; the canvas is
                    ' redrawn without rebuilding so flags survive, then a half-transparent copy is
                    ' drawn at the pointer minus the grab offset.
                    If vspecies(i).dragDrawn Then
                        somePointState = True
                        drawCanvas(False)
                        drawMarifier(RandomHelpers.ShortenText(AppState.vspecs(vspecies(i).rrectID).Name, 13), New Rectangle(e.X - dragOffX, e.Y - dragOffY, vspecies(i).rect.Width, vspecies(i).rect.Height), Color.FromArgb(41, 161, 244), Color.Black, Color.White, Color.FromArgb(41, 161, 244), g, vspecies(i).vtype, 127)
                        ' Repaints straight away so the copy follows the pointer without waiting
                        ' for an idle paint.
                        PreviewBox.Refresh()
                    End If
                Next
                For i = 0 To UBound(vsamples)
                    If vsamples(i).dragDrawn Then
                        somePointState = True
                        drawCanvas(False)
                        drawMarifier(RandomHelpers.ShortenText(AppState.vsamps(vsamples(i).rrectID).Title, 33), New Rectangle(e.X - dragOffX, e.Y - dragOffY, vsamples(i).rect.Width, vsamples(i).rect.Height), Color.FromArgb(20, 80, 122), Color.Black, Color.White, Color.FromArgb(20, 80, 122), g, vsamples(i).vtype, 127)
                        PreviewBox.Refresh()
                    End If
                Next
                For i = 0 To UBound(vreplicates)
                    If vreplicates(i).dragDrawn Then
                        somePointState = True
                        drawCanvas(False)
                        drawMarifier(RandomHelpers.ShortenText(AppState.vreps(vreplicates(i).rrectID).Title, 33), New Rectangle(e.X - dragOffX, e.Y - dragOffY, vreplicates(i).rect.Width, vreplicates(i).rect.Height), Color.FromArgb(20, 80, 122), Color.Black, Color.White, Color.FromArgb(20, 80, 122), g, vreplicates(i).vtype, 127)
                        PreviewBox.Refresh()
                    End If
                Next
            End If

            If somePointState Or repeateMenuGraphicalsPointed Then
                Cursor = Cursors.Hand
            Else
                Cursor = Cursors.Default
            End If

            'Automatic scrolling
            Dim tmpSVpos As Long = PreviewPanel.VerticalScroll.Value
            ' When the top of the dragged box comes within 100 px of the visible top, the panel
            ' scrolls up by a quarter of that depth; e.g. scroll 400, e.Y 450 and dragOffY 10 put
            ' the top at 440, 60 px into the margin, so the new value is 400 - 60/4 = 385.
            If e.Y - dragOffY < PreviewPanel.VerticalScroll.Value + 100 Then
                tmpSVpos = PreviewPanel.VerticalScroll.Value - ((PreviewPanel.VerticalScroll.Value + 100 - e.Y + dragOffY) / 4)
            End If
            ' The lower margin works the same way against the visible bottom of the panel.
            If e.Y - dragOffY > PreviewPanel.VerticalScroll.Value + PreviewPanel.Height - 100 Then
                tmpSVpos = PreviewPanel.VerticalScroll.Value + ((e.Y - PreviewPanel.VerticalScroll.Value - PreviewPanel.Height + 100) / 4)
            End If

            ' Kept inside Minimum..Maximum because VerticalScroll.Value throws for values outside
            ' that range.
            If tmpSVpos > PreviewPanel.VerticalScroll.Maximum Then tmpSVpos = PreviewPanel.VerticalScroll.Maximum
            If tmpSVpos < PreviewPanel.VerticalScroll.Minimum Then tmpSVpos = PreviewPanel.VerticalScroll.Minimum
            PreviewPanel.VerticalScroll.Value = tmpSVpos

            PreviewBox.Image = bmp
            PreviewBox.Size = bmp.Size

            'Do graphical stuff when moving from one field to another
            If Not lastDrag Is prevMr Then
                ' The hovered box changed during this move, so the canvas is redrawn and the
                ' action menu is rebuilt beside the new lastDrag.
                drawCanvas(False)
                drawMarifier(lastDrag, 255)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds and draws the action menu for repL: Rename and Hide selection for every box, and
    ''' for replicates also Attach to series plus one small button per weight, stacked 25 px apart
    ''' like the name lines. MouseDown matches these entries by caption, so the captions here and
    ''' there must agree.
    ''' </summary>
    Private Sub drawMarifier(ByRef repL As ItemBox, Optional ByVal alpha As Long = 255)
        Try
            'Define control structure for radioselect
            ReDim repeateMenuItems(1)
            ' Clamped so it fits the Byte parameter of drawRepeatDropItem; the entry colours built
            ' below use a quarter of it, e.g. 255/4 = 63.75 rounds to 64.
            If alpha > 255 Then alpha = 255
            If alpha < 0 Then alpha = 0

            repeateMenuItems(1) = New ContextMenuEntry(repL, 3, 18, 80, 18, Color.FromArgb(alpha / 4, 200, 60, 0), Color.FromArgb(alpha, 200, 60, 0), "Rename", 2)
            repeateMenuItems(0) = New ContextMenuEntry(repL, 3, 36, 80, 18, Color.FromArgb(alpha / 4, 200, 60, 0), Color.FromArgb(alpha, 200, 60, 0), "Hide selection", 1)
            If repL.vtype = 2 Then 'Attach repeats
                ' Upper bound 3 + UBound(Weights) keeps slots 0 to 2 for the fixed entries and one
                ' slot per weight, e.g. two weights give five entries.
                ReDim Preserve repeateMenuItems(2 + UBound(AppState.vreps(repL.rrectID).Weights) + 1)
                repeateMenuItems(2) = New ContextMenuEntry(repL, 3, 54, 80, 18, Color.FromArgb(alpha / 4, 200, 60, 0), Color.FromArgb(alpha, 200, 60, 0), "Attach to series", 0)
                For i = 0 To UBound(AppState.vreps(repL.rrectID).Weights)
                    ' ID 1000 + i carries the weight index, which MouseDown gets back by
                    ' subtracting 1000.
                    repeateMenuItems(3 + i) = New ContextMenuEntry(repL, 84, 18 + i * 25, 18, 18, Color.FromArgb(alpha / 4, 200, 60, 0), Color.FromArgb(alpha, 200, 60, 0), "", 1000 + i)
                Next
            End If

            For Each ami In repeateMenuItems
                drawRepeatDropItem(ami, alpha)
            Next
        Catch
        End Try
    End Sub
    '----------------------------------------------------------------------------------------------------------------
    Private Sub drawRepeatDropItem(ByRef selItem As ContextMenuEntry, Optional ByVal alpha As Byte = 255, Optional ByVal pointedState As Boolean = False)
        ' Draws one menu entry with both colours forced to the given alpha, and the caption black
        ' when the background's R+G+B exceeds 384, white otherwise; the 200, 60, 0 colour used by
        ' the menu sums to 260, so captions are white. pointedState adds the same white overlay as
        ' a hovered box.
        Try
            Dim pdLft As New SolidBrush(Color.FromArgb(alpha, selItem.colBg))
            Dim pdLfB As New SolidBrush(Color.FromArgb(alpha, selItem.colFr))
            Dim pdLf As New Pen(pdLfB, 1)
            Dim pdLft3 As New SolidBrush(Color.White)

            Dim whiteness As Long = CInt(selItem.colBg.R) + selItem.colBg.G + selItem.colBg.B
            If whiteness > 384 Then
                pdLft3 = New SolidBrush(Color.Black)
            End If

            ' Only rectinner is filled, while the caption uses the outer rectangle r, which is
            ' also the area hit-tested in MouseMove and MouseDown.
            g.FillRectangle(pdLft, selItem.rectinner)
            g.DrawString(selItem.caption, fntItemNoBold, pdLft3, New Rectangle(selItem.r.X + 2, selItem.r.Y, selItem.r.Width, selItem.r.Height))

            If pointedState Then g.FillRectangle(New SolidBrush(Color.FromArgb(64, Color.White)), selItem.rectinner)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A press first goes to the action menu. Otherwise it marks the box under the pointer as the
    ''' drag source with dragDrawn and draggedOverState, clears draggedOverState on all others and
    ''' records the grab offset. A press on empty canvas hides the menu.
    ''' </summary>
    Private Sub DatasetOrganizer_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PreviewBox.MouseDown
        Try
            mouseIsDown = True
            'Check if we got a hit in the dataset-dropmenu
            Dim gotHit As Boolean
            For Each dsel In repeateMenuItems
                If e.X >= dsel.r.X And e.X <= dsel.r.X + dsel.r.Width And e.Y >= dsel.r.Y And e.Y <= dsel.r.Y + dsel.r.Height Then

                    If dsel.caption = "Hide selection" Then
                        ' vchRef is the box the menu was built for, so each action applies to the
                        ' last hovered box.
                        RemoveItem(dsel.vchRef)
                    ElseIf dsel.caption = "Rename" Then
                        RenameItem(dsel.vchRef)
                    ElseIf dsel.caption = "Attach to series" Then
                        EditReplicateLabel(dsel.vchRef)
                    ElseIf dsel.caption = "" Then
                        ' The empty caption belongs only to the per-weight buttons, whose ID minus
                        ' 1000 is the weight index.
                        EditReplicateWeight(dsel.vchRef, dsel.ID - 1000)
                    End If

                    gotHit = True
                End If
            Next

            'Check dataset structure for draggables
            If Not gotHit Then
                'Check if we got a hit in the species-structure (so that we don't cause a movement related quick-grab effect)
                For i = 0 To UBound(vspecies)
                    ' Resetting every box first leaves draggedOverState set only on the box just
                    ' pressed, which moveSamples later reads as the source.
                    vspecies(i).draggedOverState = False
                    If e.X >= vspecies(i).rect.X And e.X <= vspecies(i).rect.X + vspecies(i).rect.Width And e.Y >= vspecies(i).rect.Y And e.Y <= vspecies(i).rect.Y + vspecies(i).rect.Height Then
                        vspecies(i).dragDrawn = True
                        vspecies(i).draggedOverState = True
                        dragOffX = e.X - vspecies(i).rect.X
                        dragOffY = e.Y - vspecies(i).rect.Y

                        gotHit = True
                    End If
                Next
                'Check if we got a hit in the sample-structure (so that we don't cause a movement related quick-grab effect)
                For i = 0 To UBound(vsamples)
                    vsamples(i).draggedOverState = False
                    If e.X >= vsamples(i).rect.X And e.X <= vsamples(i).rect.X + vsamples(i).rect.Width And e.Y >= vsamples(i).rect.Y And e.Y <= vsamples(i).rect.Y + vsamples(i).rect.Height Then
                        vsamples(i).dragDrawn = True
                        vsamples(i).draggedOverState = True
                        dragOffX = e.X - vsamples(i).rect.X
                        dragOffY = e.Y - vsamples(i).rect.Y
                        gotHit = True
                    End If
                Next

                'Check if we got a hit in the replicates-structure (so that we don't cause a movement related quick-grab effect)
                For i = 0 To UBound(vreplicates)
                    vreplicates(i).draggedOverState = False
                    If e.X >= vreplicates(i).rect.X And e.X <= vreplicates(i).rect.X + vreplicates(i).rect.Width And e.Y >= vreplicates(i).rect.Y And e.Y <= vreplicates(i).rect.Y + vreplicates(i).rect.Height Then
                        vreplicates(i).dragDrawn = True
                        vreplicates(i).draggedOverState = True
                        dragOffX = e.X - vreplicates(i).rect.X
                        dragOffY = e.Y - vreplicates(i).rect.Y

                        gotHit = True
                    End If
                Next

            End If

            ' Emptying the menu array before redrawing leaves the menu off the new canvas.
            If Not gotHit Then
                ReDim repeateMenuItems(-1)
                drawCanvas(False)
            End If

        Catch
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------
    '    These functions activates when we drop elements that are currently focused on a receptor
    '----------------------------------------------------------------------------------------------
    Private Sub DatasetOrganizer_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PreviewBox.MouseUp
        ' Release logic runs only when the press started on PreviewBox.
        If mouseIsDown Then DatasetOrganizer_MouseRelease()
    End Sub
    ''' <summary>
    ''' Ends a press: clears drag and hover flags on every box, and treats each sample or replicate
    ''' that is hovered but not being dragged as the drop target for moveSamples. Species boxes are
    ''' never targets. draggedOverState is left set so moveSamples can still find the source.
    ''' </summary>
    Private Sub DatasetOrganizer_MouseRelease()
        Try
            mouseIsDown = False
            If IsNothing(vspecies) Then Exit Sub

            For i = 0 To UBound(vspecies)
                If Not IsNothing(vspecies(i)) Then
                    vspecies(i).dragDrawn = False
                    vspecies(i).pointedState = False
                End If
            Next
            If IsNothing(vsamples) Then Exit Sub
            For i = 0 To UBound(vsamples)
                If Not IsNothing(vsamples(i)) Then
                    ' The dragDrawn test keeps the dragged box from being its own target, so a
                    ' plain click on a sample adds nothing.
                    If (Not vsamples(i).dragDrawn) And vsamples(i).pointedState Then moveSamples(i, "Sample")
                    vsamples(i).dragDrawn = False
                    vsamples(i).pointedState = False
                End If
            Next
            If IsNothing(vreplicates) Then Exit Sub
            For i = 0 To UBound(vreplicates)
                If Not IsNothing(vreplicates(i)) Then
                    If (Not vreplicates(i).dragDrawn) And vreplicates(i).pointedState Then moveSamples(i, "Replicate")
                    vreplicates(i).dragDrawn = False
                    vreplicates(i).pointedState = False
                End If
            Next
            drawCanvas(False)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' repeat is the target's display slot and contType its kind. The source is the first box with
    ''' draggedOverState, searched in species, samples, replicates order; Exit For leaves i at its
    ''' slot, which is mapped to an AppState index with the same SeriesIdAt, SampleIdAt or
    ''' ReplicateIdAt used in drawCanvas. With no flagged source nothing is added, but the canvas is
    ''' still rebuilt.
    ''' </summary>
    Private Sub moveSamples(ByVal repeat As Long, ByVal contType As String)
        Try
            Dim trueDrag As String = ""
            Dim i As Long
            'Look for hits in vspecs
            For i = 0 To UBound(vspecies)
                If vspecies(i).draggedOverState Then
                    trueDrag = "Series"
                    Exit For
                End If
            Next
            'Look for hits in vsamps
            If trueDrag = "" Then
                For i = 0 To UBound(vsamples)
                    If vsamples(i).draggedOverState Then
                        trueDrag = "Sample"
                        Exit For
                    End If
                Next
            End If
            'Look for hits in vreps
            If trueDrag = "" Then
                For i = 0 To UBound(vreplicates)
                    If vreplicates(i).draggedOverState Then
                        trueDrag = "Replicate"
                        Exit For
                    End If
                Next
            End If

            ' A species adds its itemID, sample and replicate sources add each of their Names, and
            ' a sample dropped on a replicate adds its Source instead.
            If contType = "Sample" And trueDrag = "Series" Then
                AppState.vsamps(CInt(RandomHelpers.SampleIdAt(repeat))).Add(AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(i))).itemID)
            ElseIf contType = "Replicate" And trueDrag = "Series" Then
                AppState.vreps(CInt(RandomHelpers.ReplicateIdAt(repeat))).Add(AppState.vspecs(CInt(RandomHelpers.SeriesIdAt(i))).itemID)
            ElseIf contType = "Sample" And trueDrag = "Sample" Then
                For Each ess In AppState.vsamps(CInt(RandomHelpers.SampleIdAt(i))).Names
                    AppState.vsamps(CInt(RandomHelpers.SampleIdAt(repeat))).Add(ess)
                Next
            ElseIf contType = "Replicate" And trueDrag = "Sample" Then
                AppState.vreps(CInt(RandomHelpers.ReplicateIdAt(repeat))).Add(AppState.vsamps(CInt(RandomHelpers.SampleIdAt(i))).Source)
            ElseIf contType = "Sample" And trueDrag = "Replicate" Then
                For Each ess In AppState.vreps(CInt(RandomHelpers.ReplicateIdAt(i))).Names
                    AppState.vsamps(CInt(RandomHelpers.SampleIdAt(repeat))).Add(ess)
                Next
            ElseIf contType = "Replicate" And trueDrag = "Replicate" Then
                For Each ess In AppState.vreps(CInt(RandomHelpers.ReplicateIdAt(i))).Names
                    AppState.vreps(CInt(RandomHelpers.ReplicateIdAt(repeat))).Add(ess)
                Next
            End If

            ' Rebuilding recreates every box, which also clears the draggedOverState the release
            ' left set.
            drawCanvas(True)

        Catch
        End Try
    End Sub

    Private Sub PreviewBox_MouseLeave(sender As Object, e As EventArgs) Handles PreviewBox.MouseLeave
        ' Leaving the picture with the button held runs the same release logic, so the box hovered
        ' last can still receive the drop.
        If mouseIsDown Then DatasetOrganizer_MouseRelease()
    End Sub

    '----------------------------------------------------------------------------------------------
    '                                  Add a set of replicates
    '----------------------------------------------------------------------------------------------
    Private Sub AddReplicatesButton_Click(sender As Object, e As EventArgs) Handles AddReplicatesButton.Click
        ' Adds a virtual sample through RandomHelpers.AddSample and titles it with nrVsamples as
        ' read after that call.
        Try
            Dim rID As Long = RandomHelpers.AddSample()
            AppState.vsamps(CType(rID, Integer)).Title = "New sample " + CType(AppState.nrVsamples, String)
            drawCanvas(True)

        Catch ex As Exception
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------
    '                                  Rename marifiers
    '----------------------------------------------------------------------------------------------
    Private Sub EditReplicateLabel(ByRef selec As ItemBox)
        ' Only replicate boxes (vtype 2) have a label; other types return without redrawing.
        ' drawCanvas shows the label under the title followed by the word channel.
        Dim rID As Long = selec.rrectID
        Try
            If selec.vtype = 2 Then
                If Not IsNothing(AppState.vreps) Then
                    If Not IsNothing(AppState.vreps(rID)) Then
                        AppState.vreps(rID).Label = RandomHelpers.ShowInputBox("New label:", "Attach to series", AppState.vreps(rID).Label, -1, -1)
                    End If
                End If
            Else
                Exit Sub
            End If
            drawCanvas(True)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' weightIdx indexes Names and Weights together, so it names the series shown in the prompt.
    ''' CDbl throws on text that is not a number; the Catch then skips both the assignment and the
    ''' redraw, so the weight keeps its old value.
    ''' </summary>
    Private Sub EditReplicateWeight(ByRef selec As ItemBox, ByVal weightIdx As Long)
        Dim rID As Long = selec.rrectID
        Try
            If selec.vtype = 2 Then
                If Not IsNothing(AppState.vreps) Then
                    If Not IsNothing(AppState.vreps(rID)) Then
                        Dim itemName As String = AppState.vspecs(CInt(RandomHelpers.FindSeriesIndex(AppState.vreps(rID).Names(weightIdx)))).Name
                        AppState.vreps(rID).Weights(weightIdx) = CDbl(RandomHelpers.ShowInputBox("Scaling factor for " + itemName + " in " + AppState.vreps(rID).Title + ":", "Scaling factor", CStr(AppState.vreps(rID).Weights(weightIdx)), -1, -1))
                    End If
                End If
            Else
                Exit Sub
            End If
            drawCanvas(True)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Dispatches on vtype: 0 renames the species Name, 1 the sample Title and 2 the replicate
    ''' Title, each prompt prefilled with the current text; the rebuild afterwards updates labels
    ''' and menu.
    ''' </summary>
    Private Sub RenameItem(ByRef selec As ItemBox)
        Dim rID As Long = selec.rrectID
        Try
            If selec.vtype = 0 Then
                If Not IsNothing(AppState.vspecs) Then
                    If Not IsNothing(AppState.vspecs(rID)) Then
                        AppState.vspecs(rID).Name = RandomHelpers.ShowInputBox("Rename virtual species:", "Rename virtual species", AppState.vspecs(rID).Name, -1, -1)
                    End If
                End If
            ElseIf selec.vtype = 1 Then
                If Not IsNothing(AppState.vsamps) Then
                    If Not IsNothing(AppState.vsamps(rID)) Then
                        AppState.vsamps(rID).Title = RandomHelpers.ShowInputBox("Rename virtual sample:", "Rename virtual sample", AppState.vsamps(rID).Title, -1, -1)
                    End If
                End If
            ElseIf selec.vtype = 2 Then
                If Not IsNothing(AppState.vreps) Then
                    If Not IsNothing(AppState.vreps(rID)) Then
                        AppState.vreps(rID).Title = RandomHelpers.ShowInputBox("Rename virtual replicate:", "Rename virtual replicate", AppState.vreps(rID).Title, -1, -1)
                    End If
                End If
            End If
            drawCanvas(True)
        Catch ex As Exception
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------
    '                                  Remove some marifiers
    '----------------------------------------------------------------------------------------------
    Private Sub RemoveItem(ByRef selec As ItemBox)
        ' After a Yes answer the item's state is set to False through the RandomHelpers call
        ' matching its vtype; the rebuild then leaves out species marked hidden.
        Dim rID As Long = selec.rrectID
        Try
            If selec.vtype = 0 Then
                If Not IsNothing(AppState.vspecs) Then
                    If Not IsNothing(AppState.vspecs(rID)) Then
                        If MsgBox("Are you sure you want to remove """ + AppState.vspecs(rID).Name + """?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            RandomHelpers.SetSeriesState(rID, False)
                        End If
                    End If
                End If
            ElseIf selec.vtype = 1 Then
                If Not IsNothing(AppState.vsamps) Then
                    If Not IsNothing(AppState.vsamps(rID)) Then
                        If MsgBox("Are you sure you want to remove """ + AppState.vsamps(rID).Title + """?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            RandomHelpers.SetSampleState(rID, False)
                        End If
                    End If
                End If
            ElseIf selec.vtype = 2 Then
                If Not IsNothing(AppState.vreps) Then
                    If Not IsNothing(AppState.vreps(rID)) Then
                        If MsgBox("Are you sure you want to remove """ + AppState.vreps(rID).Title + """?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            RandomHelpers.SetReplicateState(rID, False)
                        End If
                    End If
                End If
            End If

            drawCanvas(True)
        Catch ex As Exception
        End Try
    End Sub


    '----------------------------------------------------------------------------------------------
    '                                  Add a dataset
    '----------------------------------------------------------------------------------------------
    Private Sub AddSeriesButton_Click(sender As Object, e As EventArgs) Handles AddSeriesButton.Click
        ' Adds a virtual replicate, listed under Virtual replicates, titled with nrVreplicates as
        ' read after RandomHelpers.AddReplicate returns.
        Try
            Dim rID As Long = RandomHelpers.AddReplicate()
            AppState.vreps(CType(rID, Integer)).Title = "New dataset " + CType(AppState.nrVreplicates, String)
            drawCanvas(True)
        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
