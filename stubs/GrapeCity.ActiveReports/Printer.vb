' Plain stand-in for the GrapeCity ActiveReports printer and its Print extension. It is not the
' vendor's library: there is no printing device here, so "printing" writes the document's pages
' as a text file into the folder named by the environment variable H1280QFA_PRINT_DIR (when it is
' unset, the folder PRINT beside the program).

Imports System.Runtime.CompilerServices

Namespace GrapeCity.ActiveReports.Extensibility.Printing

    ''' <summary>The stand-in printer of a document.</summary>
    Public Class Printer
        Inherits System.Drawing.Printing.PrintDocument

        Public Property PrinterName As String = ""

        ''' <summary>The folder the stand-in printer writes to.</summary>
        Friend Shared Function OutputFolder() As String
            Dim strDir As String = Environment.GetEnvironmentVariable("H1280QFA_PRINT_DIR")
            If String.IsNullOrEmpty(strDir) Then
                strDir = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PRINT")
            End If
            Return strDir
        End Function

        ''' <summary>Writes the pages (all, or the range the print dialog set) to a new text file.</summary>
        Friend Function PrintPages(ByVal doc As Global.GrapeCity.ActiveReports.Document.SectionDocument) As String
            Dim intFrom As Integer = 1
            Dim intTo As Integer = doc.Pages.Count
            If PrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.SomePages Then
                intFrom = Math.Max(1, PrinterSettings.FromPage)
                intTo = Math.Min(intTo, PrinterSettings.ToPage)
            End If

            Dim sb As New System.Text.StringBuilder
            For i As Integer = intFrom To intTo
                If i > intFrom Then sb.Append(vbFormFeed)
                For Each s As String In doc.Pages(i - 1).Lines
                    sb.Append(s).Append(vbCrLf)
                Next
            Next

            Dim strDir As String = OutputFolder()
            System.IO.Directory.CreateDirectory(strDir)
            Dim strBase As String = System.IO.Path.Combine(strDir, DocumentName & "_" & Now.ToString("yyyyMMddHHmmssfff"))
            Dim strFile As String = strBase & ".txt"
            Dim n As Integer = 1
            Do While System.IO.File.Exists(strFile)
                n += 1
                strFile = strBase & "_" & n & ".txt"
            Loop
            System.IO.File.WriteAllText(strFile, sb.ToString(), New System.Text.UTF8Encoding(False))
            Return strFile
        End Function

    End Class

End Namespace

Namespace GrapeCity.ActiveReports

    Public Module PrintExtension

        ''' <summary>
        ''' Prints the document on its stand-in printer. With showPrintDialog the print dialog is
        ''' shown first and only OK prints. Progress dialog and printing thread are not stood in.
        ''' </summary>
        <Extension()>
        Public Function Print(ByVal document As Global.GrapeCity.ActiveReports.Document.SectionDocument,
                              ByVal showPrintDialog As Boolean,
                              ByVal showPrintProgressDialog As Boolean,
                              ByVal usePrintingThread As Boolean) As Boolean
            If showPrintDialog Then
                Using dlg As New System.Windows.Forms.PrintDialog
                    dlg.Document = document.Printer
                    If dlg.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return False
                End Using
            End If
            document.Printer.PrintPages(document)
            Return True
        End Function

    End Module

End Namespace
