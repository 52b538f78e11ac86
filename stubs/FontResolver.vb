''' <summary>
''' Stand-in for the Windows font access PDFsharp's GDI build expects, which Mono lacks: every
''' family is served from the DejaVu TrueType files of Debian's fonts-dejavu-core.
''' </summary>
Friend Class FontResolver
    Implements PdfSharp.Fonts.IFontResolver

    Private Const Folder As String = "/usr/share/fonts/truetype/dejavu/"

    Public Function ResolveTypeface(ByVal familyName As String, ByVal isBold As Boolean, ByVal isItalic As Boolean) As PdfSharp.Fonts.FontResolverInfo Implements PdfSharp.Fonts.IFontResolver.ResolveTypeface
        Dim face As String = "DejaVuSans" & If(isBold OrElse isItalic, "-", "") & If(isBold, "Bold", "") & If(isItalic, "Oblique", "")
        Return New PdfSharp.Fonts.FontResolverInfo(face)
    End Function

    Public Function GetFont(ByVal faceName As String) As Byte() Implements PdfSharp.Fonts.IFontResolver.GetFont
        Return File.ReadAllBytes(Folder & faceName & ".ttf")
    End Function
End Class
