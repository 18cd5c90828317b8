' Plain stand-in for the GrapeCity ActiveReports PDF export. It is not the vendor's library: it
' writes the document's text pages into a PDF file (see PdfWriter.vb).

Namespace GrapeCity.ActiveReports.Export.Pdf.Section

    <Flags()>
    Public Enum PdfPermissions
        AllowPrint = 4
        AllowModifyContents = 8
        AllowCopy = 16
        AllowModifyAnnotations = 32
        AllowFillIn = 256
        AllowAccessibleReading = 512
        AllowAssembly = 1024
    End Enum

    Public Class PdfSecurity
        Public Property Permissions As PdfPermissions
    End Class

    Public Class PdfExport
        Inherits System.ComponentModel.Component

        Public ReadOnly Property Security As New PdfSecurity

        ''' <summary>Writes the document's pages to a PDF file at filePath.</summary>
        Public Sub Export(ByVal document As Global.GrapeCity.ActiveReports.Document.SectionDocument, ByVal filePath As String)
            Dim pages As New List(Of List(Of String))
            For Each p In document.Pages
                pages.Add(p.Lines)
            Next
            PdfWriter.Write(pages, filePath)
        End Sub

    End Class

End Namespace
