Imports System.Text

''' <summary>The start, the settings file, the CSV dialogs and the log (clsCommDB through the program).</summary>
Public Class StartTests

    ''' <summary>A CSV of the given rows, each padded with empty columns to 150 columns.</summary>
    Friend Shared Function CsvFile(ParamArray rows As String()) As String
        ' The GUID in "N" format gives each call its own file name in the temp folder, so tests
        ' never share a CSV.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "h1280qfa_" & Guid.NewGuid().ToString("N") & ".csv")
        ' Each row gets enough commas to reach 150 fields. For example, "商品,部門" splits into 2
        ' fields and gets 148 commas. A row already past 150 fields makes the count negative, and
        ' New String throws.
        IO.File.WriteAllLines(path, rows.Select(Function(r) r & New String(","c, 150 - r.Split(","c).Length)))
        Return path
    End Function

    <Fact>
    Public Sub Start_ShowsHeaderAndKeysFromSettingsAndDatabase()
        Dim frm As ProductEntryForm = StartProgram()
        Try
            ' The first header values come from the settings and the database prepared by
            ' StartProgram.
            Assert.Equal("1", frm.CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_1))
            Assert.Equal("1", frm.CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_2))
            Assert.Equal("管理者", frm.CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_4))
            Assert.Equal("終了", frm.CntFP.mcntFPstrB_NAME(PC_FP_F1))
            Assert.True(frm.CntFP.mcntFPintF_FUNC(PC_FP_F11))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub F11_CountsTheChosenCsvAndRefusesTooFewColumns()
        Dim frm As ProductEntryForm = StartProgram()
        Try
            ' Five lines go in, but only the three rows after the two heading lines are expected
            ' in the read count.
            WhenFileDialog(CsvFile("種別", "商品,部門", "1001,,商品Ａ", "1002,,商品Ｂ", "1003,,商品Ｃ"))
            PressKey(frm, Keys.F11)
            Assert.Equal("3", frm.lblRead_Co.Text)
            Assert.True(frm.CntFP.mcntFPintF_FUNC(PC_FP_F10))

            PressKey(frm, Keys.F3)
            Dim shown As New List(Of String)
            Dim narrow As String = IO.Path.GetTempFileName()
            ' This file is written unpadded, so its widest row has three columns and the load
            ' should be refused.
            IO.File.WriteAllLines(narrow, {"種別", "商品,部門", "1001,,商品Ａ"})
            WhenFileDialog(narrow)
            WhenMessage(shown)
            PressKey(frm, Keys.F11)
            ' Assert.Single also checks that exactly one message was shown.
            Assert.Contains("カラムしかありません", Assert.Single(shown))
            Assert.False(frm.CntFP.mcntFPintF_FUNC(PC_FP_F10))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub F8_WritesTheErrorRows_F1KeepsTheFolderInTheSettings()
        Dim frm As ProductEntryForm = StartProgram(Sub() Sql("INSERT INTO BUMON (KAISYA, CD, NM) VALUES (1, 10, '食品')"))
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        ' Only department 10 exists in BUMON, so the row with department 99 is the one expected in
        ' the error file.
        WhenFileDialog(CsvFile("種別", "商品,部門", "1001,,商品Ａ,,,,10", "1002,,商品Ｂ,,,,99"))
        PressKey(frm, Keys.F11)
        PressKey(frm, Keys.F10)

        WhenFileDialog(folder & "/errors.csv")
        PressKey(frm, Keys.F8)
        Dim lines As String() = IO.File.ReadAllLines(folder & "/errors.csv", Text.Encoding.GetEncoding("Shift_JIS"))
        ' The error line is expected to begin with the failing data row's number, 2.
        Assert.StartsWith("2,", lines.Last())
        Assert.Contains("1002,商品Ｂ", lines.Last())
        Assert.Contains("(99)", lines.Last())

        ' F1 is labelled 終了 at start. Closing through it is what writes the last CSV folder and
        ' the staff code into 初期設定.xml.
        PressKey(frm, Keys.F1)
        Dim settings As String = IO.File.ReadAllText(IniDir & "/初期設定.xml")
        Assert.Contains("<XmlCSV_WRITE_PATHLast>" & folder & "</XmlCSV_WRITE_PATHLast>", settings)
        Assert.Contains("<Xml担当者>00001</Xml担当者>", settings)
    End Sub

    <Fact>
    Public Sub DatabaseError_IsLogged()
        ' BUMON is the first table the start reads itself, so no reader stands yet when it fails.
        Dim frm As ProductEntryForm = StartProgram(Sub() Sql("DROP TABLE BUMON; DROP TABLE TAXMF"))
        frm.Close()
        ' The log is named by today's date and read as Shift_JIS, the same encoding used for the
        ' error CSV.
        Dim log As String = IO.File.ReadAllText(Application.StartupPath & "/LOG/" & Format(Now, "yyyyMMdd") & ".log", Text.Encoding.GetEncoding("Shift_JIS"))
        Assert.Matches("ERR,H1280QFA, SELECT .* FROM BUMON", log)
        Assert.Matches("ERR,H1280QFA, SELECT .* FROM TAXMF", log)
    End Sub

End Class
