Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' The master classes through the program: the staff in the header, the F10 check of a CSV against
''' the masters, the automatic product code and the tax in/out prices.
''' </summary>
Public Class MasterCheckTests

    Private Shared ReadOnly SJIS As Encoding = Encoding.GetEncoding("Shift_JIS")
    Private Shared mstrDefinition As String

    ''' <summary>The item definition the program writes on its first start, as text.</summary>
    Private Shared Function DefaultDefinition() As String
        If mstrDefinition Is Nothing Then
            StartProgram().Close()
            mstrDefinition = IO.File.ReadAllText(IniDir & "/H1280QFA_商品CSV取込.xml", SJIS)
        End If
        Return mstrDefinition
    End Function

    ''' <summary>Writes the item definition <paramref name="xml"/> with the given items (element, row) changed.</summary>
    Private Shared Sub WriteDefinition(xml As String, ParamArray items As String())
        For i As Integer = 0 To items.Length - 1 Step 2
            xml = Regex.Replace(xml, "<" & items(i) & ">[^<]*</", "<" & items(i) & ">" & items(i + 1) & "</")
        Next
        IO.File.WriteAllText(IniDir & "/H1280QFA_商品CSV取込.xml", xml, SJIS)
    End Sub

    ''' <summary>Sets one value of the settings file beside the program.</summary>
    Private Shared Sub Setting(name As String, value As String)
        Dim path As String = IniDir & "/初期設定.xml"
        IO.File.WriteAllText(path, Regex.Replace(IO.File.ReadAllText(path), "<" & name & ">[^<]*</", "<" & name & ">" & value & "</"))
    End Sub

    ''' <summary>
    ''' A CSV in the default layout (a kind line and a header line, then one product a line, 120
    ''' columns); each row gives its values by column number (1 = product code).
    ''' </summary>
    Private Shared Function Csv(ParamArray rows As Dictionary(Of Integer, String)()) As String
        Dim lines As New List(Of String) From {"商品", "ヘッダー"}
        For Each row As Dictionary(Of Integer, String) In rows
            lines.Add(String.Join(",", Enumerable.Range(1, 120).Select(Function(c) If(row.ContainsKey(c), row(c), ""))))
        Next
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "h1280qfa_" & Guid.NewGuid().ToString("N") & ".csv")
        IO.File.WriteAllLines(path, lines, Encoding.Default)
        Return path
    End Function

    ''' <summary>
    ''' A good product row: code, name, class 20, department 10, maker 100, staff 1, supplier 300,
    ''' store 1, price 100 and tax-free class 1; changes by column number.
    ''' </summary>
    Private Shared Function Row(code As String, ParamArray changes As Object()) As Dictionary(Of Integer, String)
        Dim r As New Dictionary(Of Integer, String) From {
            {1, code}, {3, "商品" & code}, {6, "20"}, {7, "10"}, {8, "100"}, {22, "1"}, {24, "300"},
            {25, "1"}, {28, "100"}, {104, "1"}}
        For i As Integer = 0 To changes.Length - 1 Step 2
            r(CInt(changes(i))) = CStr(changes(i + 1))
        Next
        Return r
    End Function

    ''' <summary>The masters the rows of Row name, and what the default definition checks.</summary>
    Private Shared Sub Masters()
        Sql("INSERT INTO TENPO (KAISYA, CD, NM) VALUES (1, 2, '二号店')")
        Sql("INSERT INTO BUMON (KAISYA, CD, NM, TAXNO) VALUES (1, 10, '食品', 1)")
        Sql("INSERT INTO MAKER (KAISYA, CD, NM) VALUES (1, 100, 'メーカーＡ')")
        Sql("INSERT INTO CLASS (KAISYA, CD, NM) VALUES (1, 20, 'クラスＡ')")
        Sql("INSERT INTO SIIRE (KAISYA, CD, NM) VALUES (1, 300, '仕入先Ａ')")
        Sql("INSERT INTO HINBAN (KAISYA, MAKER, HINBAN) VALUES (1, 100, 'A-1')")
        Sql("INSERT INTO SNAME (KAISYA, MAIN, SUB, NM) VALUES (1, 60, 1, '免税')")
        Sql("INSERT INTO TAXMF (KAISYA, CD, RITU1, ZDATE, RITU2) VALUES (1, 1, 8, 20191001, 10)")
    End Sub

    ''' <summary>Chooses the CSV with F11 and reads it with F10.</summary>
    Private Shared Sub ReadCsv(frm As ProductEntryForm, path As String)
        WhenFileDialog(path)
        PressKey(frm, Keys.F11)
        PressKey(frm, Keys.F10)
    End Sub

    <Fact>
    Public Sub Header_ShowsTheStaffName_UnknownStaffOpensThePicker()
        Dim frm As ProductEntryForm = StartProgram(Sub()
                                                       Sql("INSERT INTO TANTO (KAISYA, CD, NM, PASSWORD, LEVEL) VALUES (1, 7, '山田', 0, 3)")
                                                       Setting("Xml担当者", "00007")
                                                   End Sub)
        Try
            Assert.Equal("7", frm.CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_3))
            Assert.Equal("山田", frm.CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_4))
            Assert.Equal(3, gintIni担当Level)
        Finally
            frm.Close()
        End Try

        Dim shownName As String = Nothing
        frm = StartProgram(Sub()
                               Sql("INSERT INTO TANTO (KAISYA, CD, NM, PASSWORD, LEVEL) VALUES (1, 7, '山田', 0, 3)")
                               Setting("Xml担当者", "00077")
                               ' The user sees the message in the header and picks 山田 in the picker.
                               WhenShown(Of frmMASTER_GET.mfrmMASTER_GET)(
                                   Sub(picker)
                                       Dim main As ProductEntryForm = Application.OpenForms.OfType(Of ProductEntryForm)().First()
                                       shownName = main.CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_4)
                                       Dim list As ListView = DirectCast(picker.Controls.Find("lvwList", True).First(), ListView)
                                       list.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "7").Selected = True
                                       DirectCast(picker.Controls.Find("btnOK", True).First(), Button).PerformClick()
                                   End Sub)
                           End Sub)
        Try
            Assert.Equal("担当者未登録", shownName)
            Assert.Equal("7", frm.CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_3))
            Assert.Equal("山田", frm.CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_4))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub F10_CountsGoodAndBadRows_EachBadRowWithItsError()
        Dim xml As String = DefaultDefinition()
        Dim frm As ProductEntryForm = StartProgram(Sub()
                                                       Masters()
                                                       ' The store (column 25) and the supplier are checked against their masters.
                                                       WriteDefinition(xml, "Xml店舗", "Dummy,                       店舗,0001,025,00001,001,0001,0005,,",
                                                                       "Xml仕入先", "Dummy,                   仕入先,0001,024,00001,001,0000,0006,,")
                                                   End Sub)
        Try
            ReadCsv(frm, Csv(Row("1001", 49, "A-1"),
                             Row("1002", 25, "2"),
                             Row("1003", 25, "9"),
                             Row("1004", 7, "99"),
                             Row("1005", 8, "999"),
                             Row("1006", 6, "99"),
                             Row("1007", 24, "999"),
                             Row("1008", 49, "ZZZ"),
                             Row("1009", 22, "99"),
                             Row("1010", 28, "abc"),
                             Row("1011", 3, New String("あ"c, 26))))

            Assert.Equal("2", frm.lblOK_Co.Text)
            Assert.Equal("9", frm.lblNG_Co.Text)
            Assert.Equal({0, 0, 1, 1, 1, 1, 1, 1, 1, 1, 1}, Enumerable.Range(1, 11).Select(Function(i) gudtSYOHN(i).mintERR))
            Assert.Equal({" ,店舗(9)", " ,部門(99)", " ,メーカー(999)", " ,クラス(99)", " ,仕入先(999)", " ,品番(ZZZ)",
                          " ,担当者(99)", " ,売価(税抜)(N)", " ,商品名漢字(B)"},
                         Enumerable.Range(3, 9).Select(Function(i) gudtSYOHN(i).mstrErr))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub F10_GivesAutomaticProductCodes_AfterTheHighestInTheMaster()
        Dim xml As String = DefaultDefinition()
        Dim frm As ProductEntryForm = StartProgram(Sub()
                                                       Masters()
                                                       ' JAN head 20; product 20 0000000005 3 is in the master already.
                                                       Sql("INSERT INTO SNAME (KAISYA, MAIN, SUB, NM, VALUE1) VALUES (1, 999, 48, 'JANヘッド', 20)")
                                                       Sql("INSERT INTO SYOHN (KAISYA, TENPO, CD, NM) VALUES (1, 1, 2000000000053, '既存')")
                                                       ' 商品自動発番: the code column is 0 and the ninth field is 0001.
                                                       WriteDefinition(xml, "Xml商品", "Dummy,                       商品,0001,000,00001,001,0001,0014,0001,")
                                                   End Sub)
        Try
            ReadCsv(frm, Csv(Row(""), Row("")))

            Assert.Equal("2", frm.lblOK_Co.Text)
            Assert.Equal(2000000000060L, gudtSYOHN(1).mlngCD)
            Assert.Equal(2000000000077L, gudtSYOHN(2).mlngCD)

            ' A cancelled choice of file leaves nothing to read.
            PressKey(frm, Keys.F3)
            WhenFileDialog(Nothing)
            PressKey(frm, Keys.F11)
            Assert.False(frm.CntFP.mcntFPintF_FUNC(PC_FP_F10))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub F12_WorksOutTheTaxInAndOutPrices_RoundedAsTheSystemSays()
        Dim xml As String = DefaultDefinition()
        Dim frm As ProductEntryForm = StartProgram(Sub()
                                                       Masters()
                                                       ' Prices are completed with tax (option 227) at 10 %, rounding half up (HASU 1).
                                                       Sql("INSERT INTO SNAME (KAISYA, MAIN, SUB, NM, VALUE1) VALUES (1, 999, 227, '自動税計算', 1)")
                                                       Sql("UPDATE SYSTM SET HASU = 1 WHERE KAISYA = 1")
                                                       ' The CSV gives the store, the sale price without tax and the cost with tax only.
                                                       WriteDefinition(xml, "Xml店舗", "Dummy,                       店舗,0001,025,00001,001,0001,0005,,",
                                                                       "Xml売価込", "Dummy,               売価(税込),0000,027,00000,001,0000,0011,,",
                                                                       "Xml原価", "Dummy,                 原価(税抜),0000,030,00000,001,0000,0011,,")
                                                   End Sub)
        Try
            ReadCsv(frm, Csv(Row("1001", 28, "105", 29, "108")))
            Assert.Equal("1", frm.lblOK_Co.Text)

            Dim shown As New List(Of String)
            WhenMessage(shown)
            PressKey(frm, Keys.F12)
            Assert.Equal({"実行処理を終了しました。"}, shown)

            ' 105 + 10.5 → 116; 108 - 108 * 10 / 110 (9.8 → 10) → 98
            Assert.Equal(116D, CDec(Sql("SELECT UKINS FROM SYOHN WHERE KAISYA = 1 AND TENPO = 1 AND CD = 1001")))
            Assert.Equal(98D, CDec(Sql("SELECT DKIN FROM SYOHN WHERE KAISYA = 1 AND TENPO = 1 AND CD = 1001")))
        Finally
            frm.Close()
        End Try
    End Sub

End Class
