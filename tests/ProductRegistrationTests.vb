Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' F12 実行: the rows checked by F10 registered in the product master through
''' clsSYOHN配列, with the counts on the screen and the rows in the database.
''' </summary>
Public Class ProductRegistrationTests

    ''' <summary>
    ''' The definition file is read and written in Shift_JIS, matching the program's own encoding
    ''' for it.
    ''' </summary>
    Private Shared ReadOnly SJIS As Encoding = Encoding.GetEncoding("Shift_JIS")

    ''' <summary>
    ''' Writes the item definition: the default one the program writes (subXML_NoFile), with only
    ''' the given items (element name, CSV column) read and no master checks.
    ''' </summary>
    Private Shared Sub WriteDefinition(ParamArray items As (Name As String, Col As Integer)())
        Dim strPath As String = IniDir & "/H1280QFA_商品CSV取込.xml"
        ' A form that is never shown is used only to run the private subXML_NoFile. The file path
        ' field must be set before the call, because that is where the default definition is
        ' written. Using disposes the form afterwards.
        Using frm As New ProductEntryForm
            frm.mstrXml画面定義_File = strPath
            GetType(ProductEntryForm).GetMethod("subXML_NoFile", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(frm, Nothing)
        End Using
        ' The backreference \1 makes each match one whole element whose text begins with "Dummy,".
        ' Group 1 holds the element name and group 2 holds its comma-separated fields.
        Dim strXml As String = Regex.Replace(IO.File.ReadAllText(strPath, SJIS), "<(Xml[^>]+)>(Dummy,[^<]*)</\1>",
            Function(m As Match)
                Dim f() As String = m.Groups(2).Value.Split(","c)
                ' These elements are not CSV items, so they are kept exactly as written.
                If {"Xml名称", "Xmlタイトル", "Xml種別", "Xmlヘダー", "Xml帳票ヘッダーA"}.Contains(m.Groups(1).Value) Then Return m.Value
                ' When the name is not found, FirstOrDefault returns the default tuple (Nothing,
                ' 0). This turns the item off at column "000". For duplicate names, the first one
                ' wins.
                Dim item = items.FirstOrDefault(Function(t) t.Name = m.Groups(1).Value)
                ' For example, ("Xml商品", 2) gives fields 2 to 4 as "0001", "002" and "00000": read
                ' at column 2, with no master check.
                f(2) = If(item.Name Is Nothing, "0000", "0001")
                f(3) = Format(item.Col, "000")
                f(4) = "00000"
                Return "<" & m.Groups(1).Value & ">" & String.Join(",", f) & "</" & m.Groups(1).Value & ">"
            End Function)
        IO.File.WriteAllText(strPath, strXml, SJIS)
    End Sub

    ''' <summary>F11 (choosing the file), F10 and, with 新規/変更 ticked as asked, F12; returns the
    ''' message and the counts shown when it ends.</summary>
    Private Shared Function Register(frm As ProductEntryForm, csv As String, insert As Boolean, update As Boolean) As String()
        WhenFileDialog(csv)
        PressKey(frm, Keys.F11)
        PressKey(frm, Keys.F10)
        ' The new and change ticks are set after F10 and before F12, which is when they take
        ' effect.
        frm.chkNEW.Checked = insert
        frm.chkUPDATE.Checked = update
        Dim shown As String() = Nothing
        ' The counts are read while the completion message is open, so they show the final
        ' figures. The order is: text, processed, inserted, updated, last supplier, item numbers.
        ' If no message appears, Nothing is returned.
        WhenMessage(Function(text)
                        shown = {text, frm.lblSyori_Co.Text, frm.lblTouroku_ICo.Text, frm.lblTouroku_UCo.Text,
                                 frm.lblLastSiireCo.Text, frm.lblHinbanCo.Text}
                        Return DialogResult.OK
                    End Function)
        PressKey(frm, Keys.F12)
        Return shown
    End Function

    Private Shared Function Csv(ParamArray rows As String()) As String
        ' The kind line and header line come before the product rows, as the reader expects.
        Return StartTests.CsvFile({"種別", "ヘッダー"}.Concat(rows).ToArray())
    End Function

    ''' <summary>The rows of a table (with its condition) as text: columns joined by /, rows by ;.</summary>
    Private Shared Function Row(where As String, Optional cols As String = "NM", Optional order As String = "TENPO, CD") As String
        ' STRING_AGG with ORDER BY inside the call joins the rows in a fixed order. For example,
        ' two SSYOHN rows give "1/1001/新名;1/1002/新商品". The where argument is the table, optionally
        ' followed by its WHERE clause.
        Return CStr(Sql("SELECT STRING_AGG(CONCAT_WS('/', " & cols & "), ';' ORDER BY " & order & ") FROM " & where))
    End Function

    ''' <summary>Clicks the store label and ticks the first two stores in the store selection.</summary>
    Private Shared Sub ChooseTwoStores(frm As ProductEntryForm)
        ' The dialog handler is registered before the click that opens it. It ticks the first two
        ' list entries and confirms with OK.
        WhenShown(Of Frm店舗選択.mFrm店舗選択)(
            Sub(dlg)
                Dim clb As CheckedListBox = DirectCast(dlg.Controls.Find("clbTenpo", True)(0), CheckedListBox)
                clb.SetItemChecked(0, True)
                clb.SetItemChecked(1, True)
                DirectCast(dlg.Controls.Find("btnOK", True)(0), Button).PerformClick()
            End Sub)
        ' OnClick is protected, so reflection raises the label's Click as a user's click would.
        ' DoEvents then lets the dialog's result settle on the main form.
        frm.lblTenpo.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(frm.lblTenpo, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Private Shared Sub Existing(tenpo As Integer, cd As Long)
        ' The old product carries distinct kana, department, supplier and prices. Later assertions
        ' use these values to show that columns missing from the definition stay unchanged.
        Sql("INSERT INTO SYOHN (KAISYA, TENPO, CD, NM, KANA, BUMON, SIIRE, UKIN, DKIN, SETDATE) VALUES (1, " & tenpo & ", " & cd & ", '旧名', 'ｷｭｳﾒｲ', 5, 7, 100, 60, 20200101)")
    End Sub

    <Fact>
    Public Sub NewAndExisting_OneStore_InsertsNewAndChangesOnlyDefinedColumns()
        Dim frm As ProductEntryForm = StartProgram(
            Sub()
                Existing(1, 1001)
                Sql("INSERT INTO SYOHN_H (KAISYA, TENPO, CD, HKUBN, HATEN, TZAIKO) VALUES (1, 1, 1001, 0, 5, 30)")
                WriteDefinition(("Xml店舗", 1), ("Xml商品", 2), ("Xml漢字", 3), ("Xml売価", 4), ("Xml発注区分", 5), ("Xml発注点", 6))
            End Sub)
        Try
            Dim shown As String() = Register(frm, Csv("1,1001,新名,150,1,12", "1,1002,新商品,200,1,8"), True, True)
            ' 1001 exists and 1002 does not, so 2 rows are processed, 1 is inserted and 1 is
            ' updated.
            Assert.Equal({"実行処理を終了しました。", "2", "1", "1"}, shown.Take(4))
            ' Only the defined columns changed (name and price). Kana, department, supplier, cost
            ' and setting date keep the old values.
            Assert.Equal("新名/ｷｭｳﾒｲ/5/7/150.000/60.000/20200101", Row("SYOHN WHERE CD = 1001", "NM, KANA, BUMON, SIIRE, UKIN, DKIN, SETDATE"))
            Assert.Equal("新商品/200.000/" & Format(Now, "yyyyMMdd") & "/H1280QFA", Row("SYOHN WHERE CD = 1002", "NM, UKIN, SETDATE, PGMID"))
            Assert.Equal("1/1001/新名;1/1002/新商品", Row("SSYOHN", "TENPO, CD, NM"))
            ' The order record of 1001 takes the new 発注点 of 12 but keeps its stock of 30. The new
            ' 1002 starts at 0.
            Assert.Equal("1001/1/12/30.000;1002/1/8/0.000", Row("SYOHN_H", "CD, HKUBN, HATEN, TZAIKO"))
            ' Without the history option, no SYOHNPR rows are written.
            Assert.Equal(0L, Sql("SELECT COUNT(*) FROM SYOHNPR"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TwoChosenStores_RegisterInEachStore()
        Dim frm As ProductEntryForm = StartProgram(
            Sub()
                Sql("INSERT INTO TENPO (KAISYA, CD, NM) VALUES (1, 2, '二号店')")
                Existing(1, 1001)
                WriteDefinition(("Xml商品", 1), ("Xml漢字", 2))
            End Sub)
        Try
            ChooseTwoStores(frm)

            Dim shown As String() = Register(frm, Csv("1001,名Ａ", "1002,名Ｂ"), True, True)
            ' 1001 exists only in store 1. Store 1 therefore updates 1001 and inserts 1002, while
            ' store 2 inserts both: 3 inserts and 1 update from 2 CSV rows.
            Assert.Equal({"実行処理を終了しました。", "2", "3", "1"}, shown.Take(4))
            Assert.Equal("1/1001/名Ａ;1/1002/名Ｂ;2/1001/名Ａ;2/1002/名Ｂ", Row("SYOHN", "TENPO, CD, NM"))
            Assert.Equal(4L, Sql("SELECT COUNT(*) FROM SSYOHN"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FixedStore_TwoChosenStores_KeepProductsInStore0_AndWriteEachStoresRecords()
        Dim frm As ProductEntryForm = StartProgram(
            Sub()
                Sql("INSERT INTO SNAME (KAISYA, MAIN, SUB, VALUE1) VALUES (1, 999, 40, 1)")
                Sql("INSERT INTO TENPO (KAISYA, CD, NM) VALUES (1, 2, '二号店')")
                Existing(0, 1001)
                WriteDefinition(("Xml商品", 1), ("Xml漢字", 2))
            End Sub)
        Try
            ChooseTwoStores(frm)

            Dim shown As String() = Register(frm, Csv("1001,名Ａ", "1002,名Ｂ"), True, True)
            ' With this option row, SYOHN holds products only under store 0. 1001 is updated and
            ' 1002 inserted once, while SSYOHN receives a row for each chosen store.
            Assert.Equal({"実行処理を終了しました。", "2", "1", "1"}, shown.Take(4))
            Assert.Equal("0/1001/名Ａ;0/1002/名Ｂ", Row("SYOHN", "TENPO, CD, NM"))
            Assert.Equal("1/1001/名Ａ;1/1002/名Ｂ;2/1001/名Ａ;2/1002/名Ｂ", Row("SSYOHN", "TENPO, CD, NM"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NewOnly_LeavesExistingProductsUnchanged()
        Dim frm As ProductEntryForm = StartProgram(
            Sub()
                Existing(1, 1001)
                WriteDefinition(("Xml店舗", 1), ("Xml商品", 2), ("Xml漢字", 3))
            End Sub)
        Try
            Dim shown As String() = Register(frm, Csv("1,1001,新名", "1,1002,新商品"), True, False)
            ' With change unticked, the update count stays empty and 1001 keeps 旧名.
            Assert.Equal({"実行処理を終了しました。", "2", "1", ""}, shown.Take(4))
            Assert.Equal("旧名;新商品", Row("SYOHN"))
            Assert.Equal("新商品", Row("SSYOHN"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub OptionsOn_WriteLastSupplierItemNumberAndHistoryRows()
        Dim frm As ProductEntryForm = StartProgram(
            Sub()
                Sql("INSERT INTO SNAME (KAISYA, MAIN, SUB, VALUE1) VALUES (1, 999, 32, 1)")
                Sql("INSERT INTO SNAME (KAISYA, MAIN, SUB, VALUE1) VALUES (1, 999, 275, 1)")
                Sql("INSERT INTO HINBAN (KAISYA, MAKER, HINBAN) VALUES (1, 3, 'A-1')")
                ' The settings text is edited in place, which works only if the file holds exactly
                ' "<Xml最終仕入Set>0<".
                IO.File.WriteAllText(IniDir & "/初期設定.xml", IO.File.ReadAllText(IniDir & "/初期設定.xml").Replace("<Xml最終仕入Set>0<", "<Xml最終仕入Set>1<"))
                Existing(1, 1001)
                Existing(1, 1003)
                WriteDefinition(("Xml店舗", 1), ("Xml商品", 2), ("Xml漢字", 3), ("Xmlメーカー", 4), ("Xml品番", 5),
                                ("Xml仕入先", 6), ("Xml売価", 7), ("Xml原価", 8))
            End Sub)
        Try
            Dim shown As String() = Register(frm,
                Csv("1,1001,変更品,3,A-1,8,150,60", "1,1002,新商品,3,B-2,8,200,90", "1,1003,同値品,3,A-1,7,100,60"), True, True)
            ' 1003 matches its stored supplier, price and cost but not its name. Across 3 rows
            ' this gives 1 insert, 2 updates, last-supplier rows for 1001 and 1002 only, and one
            ' new item number, B-2, since A-1 already exists for maker 3.
            Assert.Equal({"実行処理を終了しました。", "3", "1", "2", "2", "1"}, shown)
            Assert.Equal("1001/8/150.000/60.000;1002/8/200.000/90.000", Row("LASTSIIRE", "CD, SIIRE, UKIN, DKIN"))
            Assert.Equal("3/B-2/新商品/200.000/H1280QFA", Row("HINBAN WHERE HINBAN = 'B-2'", "MAKER, HINBAN, NM, UKIN, PGMID", "MAKER"))
            ' History rows carry mode 1 for the insert and mode 2 for both updates, including
            ' 1003, whose name changed.
            Assert.Equal("1/1002/新商品/1/H1280QFA;2/1001/変更品/1/H1280QFA;2/1003/同値品/1/H1280QFA",
                         Row("SYOHNPR", "PR_MODE, CD, NM, PR_TANTO, PR_PGMID", "PR_MODE, CD"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FailingStep_CommitsNothing_AndTheNextRunWorks()
        Dim frm As ProductEntryForm = StartProgram(
            Sub()
                Existing(1, 1001)
                ' With SSYOHN renamed, the SSYOHN delete step has no table to act on.
                Sql("ALTER TABLE SSYOHN RENAME TO SSYOHN_X")
                WriteDefinition(("Xml店舗", 1), ("Xml商品", 2), ("Xml漢字", 3))
            End Sub)
        Try
            Dim shown As String() = Register(frm, Csv("1,1001,新名", "1,1002,新商品"), True, True)
            Assert.Equal("実行中にエラーが発生しました。", shown(0))
            ' The SYOHN change made before that step was not kept: 1001 still has 旧名.
            Assert.Equal("旧名", Row("SYOHN"))
            Dim log As String = IO.File.ReadAllText(Application.StartupPath & "/LOG/" & Format(Now, "yyyyMMdd") & ".log", SJIS)
            Assert.Contains("ERR,FncSSyohn_Delete配列,DELETE FROM SSYOHN", log)

            ' After the table is restored, F3 resets the screen, and the same CSV then registers
            ' normally.
            Sql("ALTER TABLE SSYOHN_X RENAME TO SSYOHN")
            PressKey(frm, Keys.F3)
            shown = Register(frm, Csv("1,1001,新名", "1,1002,新商品"), True, True)
            Assert.Equal({"実行処理を終了しました。", "2", "1", "1"}, shown.Take(4))
            Assert.Equal("新名;新商品", Row("SYOHN"))
        Finally
            frm.Close()
        End Try
    End Sub

End Class
