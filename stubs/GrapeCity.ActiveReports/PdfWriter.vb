' Plain stand-in for the PDF renderer of GrapeCity ActiveReports (not the vendor's library). It
' draws the text lines of each page with PDFsharp in the IPA Gothic font (Debian package
' fonts-ipafont-gothic), which PDFsharp embeds as a subset, so the PDF's text reads back.

Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace GrapeCity.ActiveReports.Export.Pdf.Section

    Friend Module PdfWriter

        Private Const FontFile As String = "/usr/share/fonts/opentype/ipafont-gothic/ipag.ttf"
        Private Const FontName As String = "IPAGothic"
        Private Const FontSize As Double = 9
        Private Const LineHeight As Double = 11.5
        Private Const Margin As Double = 36

        Private Class IpaFontResolver
            Implements IFontResolver

            Public Function ResolveTypeface(familyName As String, bold As Boolean, italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
                Return New FontResolverInfo(FontName)
            End Function

            Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
                Return System.IO.File.ReadAllBytes(FontFile)
            End Function
        End Class

        Friend Sub Write(ByVal pages As List(Of List(Of String)), ByVal filePath As String)
            If GlobalFontSettings.FontResolver Is Nothing Then
                GlobalFontSettings.FontResolver = New IpaFontResolver
            End If

            Using doc As New PdfDocument
                Dim font As New XFont(FontName, FontSize)
                For Each lines As List(Of String) In pages
                    Dim page As PdfPage = doc.AddPage()
                    page.Size = PdfSharp.PageSize.A4
                    page.Orientation = PdfSharp.PageOrientation.Landscape
                    Using g As XGraphics = XGraphics.FromPdfPage(page)
                        Dim y As Double = Margin + FontSize
                        For Each s As String In lines
                            If s <> "" Then g.DrawString(s, font, XBrushes.Black, New XPoint(Margin, y))
                            y += LineHeight
                        Next
                    End Using
                Next
                doc.Save(filePath)
            End Using
        End Sub

    End Module

End Namespace
