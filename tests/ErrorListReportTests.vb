Imports System.Reflection
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' F5 エラー表示, F6 エラー印字 and F7 エラーＰＤＦ: the rows F10 found in error, shown,
''' printed and written to PDF by mFrmRptPrint through the error list RptH1280QFA_Out.
''' </summary>
Public Class ErrorListReportTests

    Private Shared ReadOnly SJIS As Encoding = Encoding.GetEncoding("Shift_JIS")

    ''' <summary>Starts the program and checks (F11, F10) a CSV whose second row names department 99, which is not in the master.</summary>
    Private Shared Function ReadCsvWithAnError() As ProductEntryForm
        Dim frm As ProductEntryForm = StartProgram(Sub() Sql("INSERT INTO BUMON (KAISYA, CD, NM) VALUES (1, 10, '食品')"))
        WhenFileDialog(StartTests.CsvFile("種別", "商品,部門", "1001,,商品Ａ,,,,10", "1002,,商品Ｂ,,,,99"))
        PressKey(frm, Keys.F11)
        PressKey(frm, Keys.F10)
        Assert.NotEqual("0", frm.lblNG_Co.Text)
        Return frm
    End Function

    ''' <summary>
    ''' The list: its title, its heads, the error line of row 2 (product 1002 with the department
    ''' error) and one line for each row F10 counted in error.
    ''' </summary>
    Private Shared Sub AssertErrorList(frm As ProductEntryForm, text As String)
        ' Title and heads are compared without their spaces, which a PDF's text may widen.
        Dim strFlat As String = Regex.Replace(text, "[ 　]", "")
        Assert.Contains(Regex.Replace(gHeaderTitle, "[ 　]", ""), strFlat)
        Assert.Contains(Regex.Replace(gudt帳票ヘッダー項目Data(0).mstrHeaderNm1, "[ 　]", ""), strFlat)
        Assert.Contains(Regex.Replace(gudt帳票ヘッダー項目Data(0).mstrHeaderNm6, "[ 　]", ""), strFlat)
        Assert.Matches("(?m)^2 .*1002 +商品Ｂ +.*\(99\)", text)
        Assert.Equal(CInt(frm.lblNG_Co.Text), Regex.Matches(text, "(?m)^[0-9]+ +[0-9]").Count)
    End Sub

    ''' <summary>Today's log of the program so far.</summary>
    Private Shared Function LogText() As String
        Dim strPath As String = Application.StartupPath & "/LOG/" & Format(Now, "yyyyMMdd") & ".log"
        Return If(IO.File.Exists(strPath), IO.File.ReadAllText(strPath, SJIS), "")
    End Function

    <Fact>
    Public Sub F5_PreviewShowsTheErrorLines_F1Closes()
        Dim frm As ProductEntryForm = ReadCsvWithAnError()
        Try
            Dim strLog As String = LogText()
            Dim shown As String = Nothing
            Dim preview As mFrmRptPrint = Nothing
            ' The preview is built after the window opens, so it is answered once the lines are there.
            WhenOpen(Function(f) TypeOf f Is mFrmRptPrint AndAlso DirectCast(f, mFrmRptPrint).Viewer1.Text.Contains("1002"),
                     Sub(f)
                         preview = DirectCast(f, mFrmRptPrint)
                         shown = preview.Viewer1.Text
                         GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(preview.Viewer1, {New KeyEventArgs(Keys.F1)})
                     End Sub)
            PressKey(frm, Keys.F5)
            AssertErrorList(frm, shown)
            Assert.False(preview.Visible)
            Assert.Contains("プレビュー ,文書管理連番", LogText().Substring(strLog.Length))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub F6_PrintsTheErrorLinesAfterThePrintDialog()
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Environment.SetEnvironmentVariable("H1280QFA_PRINT_DIR", folder)
        Dim frm As ProductEntryForm = ReadCsvWithAnError()
        Try
            Dim strLog As String = LogText()
            ' The settings name no printer (NON), so the print dialog asks for one.
            WhenPrintDialog()
            PressKey(frm, Keys.F6)
            AssertErrorList(frm, IO.File.ReadAllText(Assert.Single(IO.Directory.GetFiles(folder))))
            Assert.Contains("即印字 ,文書管理連番", LogText().Substring(strLog.Length))
        Finally
            frm.Close()
            Environment.SetEnvironmentVariable("H1280QFA_PRINT_DIR", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub F7_WritesTheErrorLinesToTheChosenPdf()
        Dim frm As ProductEntryForm = ReadCsvWithAnError()
        Try
            Dim strLog As String = LogText()
            Dim pdf As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".PDF")
            WhenFileDialog(pdf)
            PressKey(frm, Keys.F7)

            Dim psi As New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Encoding.UTF8}
            Using p As Process = Process.Start(psi)
                Dim text As String = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                Assert.Equal(0, p.ExitCode)
                AssertErrorList(frm, text)
            End Using
            Assert.Contains("ＰＤＦ ,文書管理連番", LogText().Substring(strLog.Length))
        Finally
            frm.Close()
        End Try
    End Sub

End Class
