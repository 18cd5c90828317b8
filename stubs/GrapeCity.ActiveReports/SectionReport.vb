' Plain stand-in for the GrapeCity ActiveReports report engine (SectionReport, its document and
' pages). It is not the vendor's library: Run lays the rows that the report class gives out as
' pages of text lines, which the stand-in Viewer shows, the stand-in printer writes to a text file
' and PdfExport writes to a PDF file.

Namespace GrapeCity.ActiveReports

    ''' <summary>
    ''' Base of a report. The report class overrides ReportTitle, ReportHeads and ReportRows; Run
    ''' lays them out as pages of text lines in Document.
    ''' </summary>
    Public Class SectionReport

        Private ReadOnly mDocument As New Global.GrapeCity.ActiveReports.Document.SectionDocument

        ''' <summary>Detail rows on one page.</summary>
        Private Const LinesPerPage As Integer = 40

        Public Sub New()
            mDocument.Name = Me.GetType().Name
        End Sub

        Public ReadOnly Property Document As Global.GrapeCity.ActiveReports.Document.SectionDocument
            Get
                Return mDocument
            End Get
        End Property

        ''' <summary>The title line at the top of every page.</summary>
        Protected Overridable Function ReportTitle() As String
            Return ""
        End Function

        ''' <summary>The column heads.</summary>
        Protected Overridable Function ReportHeads() As String()
            Return New String() {}
        End Function

        ''' <summary>The detail rows, one array of cells per row.</summary>
        Protected Overridable Function ReportRows() As IEnumerable(Of String())
            Return New List(Of String())
        End Function

        Public Sub Run()
            Run(False)
        End Sub

        ''' <summary>
        ''' Lays the report out. With syncDocument True every page is known before the pages are
        ''' numbered, so each page shows "page / total pages"; otherwise only its own number.
        ''' </summary>
        Public Sub Run(ByVal syncDocument As Boolean)
            Dim strTitle As String = ReportTitle()
            Dim strHeads() As String = ReportHeads()
            Dim rows As New List(Of String())(ReportRows())

            ' Column widths in display cells (a full-width character takes two).
            Dim intCols As Integer = strHeads.Length
            For Each r As String() In rows
                intCols = Math.Max(intCols, r.Length)
            Next
            Dim intWidth(intCols - 1) As Integer
            For i As Integer = 0 To intCols - 1
                intWidth(i) = TextWidth(Cell(strHeads, i))
                For Each r As String() In rows
                    intWidth(i) = Math.Max(intWidth(i), TextWidth(Cell(r, i)))
                Next
            Next

            Dim strHeadLine As String = Line(strHeads, intWidth)
            Dim intPages As Integer = Math.Max(1, CInt(Math.Ceiling(rows.Count / LinesPerPage)))
            Dim pages As New List(Of Global.GrapeCity.ActiveReports.Document.Section.Page)

            For p As Integer = 1 To intPages
                Dim page As New Global.GrapeCity.ActiveReports.Document.Section.Page
                Dim strNo As String = If(syncDocument, p & " / " & intPages, CStr(p))
                page.Lines.Add(strTitle & "    P." & strNo)
                page.Lines.Add("")
                page.Lines.Add(strHeadLine)
                page.Lines.Add(New String("-"c, Math.Max(1, TextWidth(strHeadLine))))
                For k As Integer = (p - 1) * LinesPerPage To Math.Min(rows.Count, p * LinesPerPage) - 1
                    page.Lines.Add(Line(rows(k), intWidth))
                Next
                pages.Add(page)
            Next

            mDocument.SetPages(pages)
        End Sub

        Private Shared Function Cell(ByVal cells() As String, ByVal i As Integer) As String
            If cells Is Nothing OrElse i >= cells.Length OrElse cells(i) Is Nothing Then Return ""
            Return cells(i)
        End Function

        Private Shared Function Line(ByVal cells() As String, ByVal intWidth() As Integer) As String
            Dim sb As New System.Text.StringBuilder
            For i As Integer = 0 To intWidth.Length - 1
                Dim s As String = Cell(cells, i)
                If i > 0 Then sb.Append("  ")
                sb.Append(s)
                If i < intWidth.Length - 1 Then sb.Append(" "c, intWidth(i) - TextWidth(s))
            Next
            Return sb.ToString().TrimEnd()
        End Function

        ''' <summary>Width in display cells: half-width characters take one, others two.</summary>
        Friend Shared Function TextWidth(ByVal s As String) As Integer
            Dim n As Integer = 0
            For Each c As Char In s
                If AscW(c) < &H1100 OrElse (AscW(c) >= &HFF61 AndAlso AscW(c) <= &HFF9F) Then
                    n += 1
                Else
                    n += 2
                End If
            Next
            Return n
        End Function

    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Document

    ''' <summary>The pages a report's Run produced.</summary>
    Public Class SectionDocument

        Private ReadOnly mPages As New Global.GrapeCity.ActiveReports.Document.Section.PagesCollection
        Private mPrinter As Global.GrapeCity.ActiveReports.Extensibility.Printing.Printer

        Friend Property Name As String = "Document"

        ''' <summary>Raised when Run has laid out new pages (the viewer redraws).</summary>
        Friend Event PagesChanged As EventHandler

        Public ReadOnly Property Pages As Global.GrapeCity.ActiveReports.Document.Section.PagesCollection
            Get
                Return mPages
            End Get
        End Property

        Public ReadOnly Property Printer As Global.GrapeCity.ActiveReports.Extensibility.Printing.Printer
            Get
                If mPrinter Is Nothing Then
                    mPrinter = New Global.GrapeCity.ActiveReports.Extensibility.Printing.Printer
                    mPrinter.DocumentName = Name
                End If
                Return mPrinter
            End Get
        End Property

        Friend Sub SetPages(ByVal pages As IEnumerable(Of Global.GrapeCity.ActiveReports.Document.Section.Page))
            mPages.Clear()
            For Each p In pages
                mPages.Add(p)
            Next
            RaiseEvent PagesChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>All pages as text, pages parted by a form feed.</summary>
        Friend Function ToText() As String
            Dim sb As New System.Text.StringBuilder
            For i As Integer = 0 To mPages.Count - 1
                If i > 0 Then sb.Append(vbFormFeed)
                For Each s As String In mPages(i).Lines
                    sb.Append(s).Append(vbCrLf)
                Next
            Next
            Return sb.ToString()
        End Function

    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Document.Section

    ''' <summary>One page: its text lines.</summary>
    Public Class Page
        Public ReadOnly Property Lines As New List(Of String)
    End Class

    Public Class PagesCollection
        Inherits System.Collections.ObjectModel.Collection(Of Page)
    End Class

End Namespace
