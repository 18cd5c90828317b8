Imports System.Text

''' <summary>
''' The item definition through the program: viewed with F9, edited with Shift+F9 (F12 確定,
''' F8 読込, F9 書出, F5 初期化, F3 中止, F1 戻る), and the CSV read that follows it.
''' </summary>
Public Class DefinitionTests

    ''' <summary>
    ''' The definition file is read and written in Shift_JIS because its element names and texts are
    ''' Japanese; every read and write of it in this class uses this encoding, so the text stays
    ''' comparable.
    ''' </summary>
    Private Shared ReadOnly SJIS As Encoding = Encoding.GetEncoding("Shift_JIS")

    ''' <summary>A CSV row: the code, a name, 免税区分 1 (column 104, checked by default) and 部門 at <paramref name="column"/>.</summary>
    Private Shared Function Row(code As String, column As Integer, bumon As String) As String
        ' Columns are one-based and the array is zero-based, so column N lands at index N - 1. For
        ' example, Row("1001", 120, "10") puts "10" at index 119, the last of the 120 cells. A
        ' column of 104 would overwrite the 免税区分 value, and a column of 1 would overwrite the
        ' code.
        Dim cols As String() = Enumerable.Repeat("", 120).ToArray()
        cols(0) = code
        ' Index 2 is CSV column 3, the product name, so each row's name is unique through its
        ' code.
        cols(2) = "商品" & code
        cols(103) = "1"
        cols(column - 1) = bumon
        Return String.Join(",", cols)
    End Function

    Private Shared ReadOnly Property DefinitionFile As String
        Get
            Return IniDir & "/H1280QFA_商品CSV取込.xml"
        End Get
    End Property

    ''' <summary>Opens the editor with Shift+F9 (or F9 when <paramref name="edit"/> is False), runs <paramref name="act"/> in it.</summary>
    Private Shared Sub InEditor(frm As ProductEntryForm, act As Action(Of FrmH1280QFA_変更), Optional edit As Boolean = True)
        ' The callback runs inside the UI's Shown handling, so its outcome is handed back through
        ' these two captured locals instead of throwing there.
        Dim done As Boolean = False
        Dim failure As Exception = Nothing
        WhenShown(Of FrmH1280QFA_変更)(Sub(ed)
                                          Try
                                              act(ed)
                                          Catch ex As Exception
                                              failure = ex
                                          Finally
                                              ' F1 is pressed only if the editor is still visible.
                                              ' A successful F12 has already hidden it, and
                                              ' pressing again would act on a closed form. done is
                                              ' set in Finally so that WaitFor cannot hang when
                                              ' act throws.
                                              If ed.Visible Then PressKey(ed, Keys.F1)
                                              done = True
                                          End Try
                                      End Sub)
        ' The Shown handler is registered before the key is pressed, because the press opens the
        ' editor and the handler must already be waiting for it.
        PressKey(frm, Keys.F9, edit)
        WaitFor(Function() done)
        ' The exception from the editor is rethrown on the test's own thread, with the original
        ' kept as the inner exception so its stack survives.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Sets row <paramref name="row"/>'s column in the editor, the row checked.</summary>
    Private Shared Sub SetColumn(row As Integer, column As Integer)
        ' The row index is shared by the global arrays gChkT, gtxtC, glblM and gudt項目Data, so row
        ' 8 here is the same item as gudt項目Data(8). The column is stored as text, as a user would
        ' type it.
        gChkT(row).Checked = True
        gtxtC(row).Text = CStr(column)
    End Sub

    ''' <summary>Answers the next <paramref name="count"/> message boxes with OK, keeping their texts.</summary>
    Private Shared Sub WhenMessages(shown As List(Of String), count As Integer)
        ' Each handler registers the next one before returning OK, so the following message box is
        ' already covered when it appears. A count of 1 registers no follower, and a count of 0
        ' still answers one box.
        WhenMessage(Function(text)
                        shown.Add(text)
                        If count > 1 Then WhenMessages(shown, count - 1)
                        Return DialogResult.OK
                    End Function)
    End Sub

    <Fact>
    Public Sub F9_ShowsEveryRowReadOnly_OnlyF1Active()
        Dim frm As ProductEntryForm = StartProgram()
        Try
            InEditor(frm, Sub(ed)
                              ' mcntFPintF_FUNC is indexed by function-key number. In view mode
                              ' only F1 (return) is enabled.
                              Assert.True(ed.CntFP.mcntFPintF_FUNC(1))
                              For Each k As Integer In {3, 5, 8, 9, 10, 12}
                                  Assert.False(ed.CntFP.mcntFPintF_FUNC(k), "key " & k)
                              Next
                              ' Rows run from 2 to gintSyohn_Max, and each one shows its stored
                              ' name with " :", its stored column, and disabled inputs.
                              For i As Integer = 2 To gintSyohn_Max
                                  Assert.Equal(Trim(gudt項目Data(i).strName) & " :", glblM(i).Text)
                                  Assert.Equal(CStr(gudt項目Data(i).intColam), gtxtC(i).Text)
                                  Assert.False(gtxtC(i).Enabled)
                                  Assert.False(gChkT(i).Enabled)
                              Next
                              ' These values come from the default definition: 部門 (row 8) at
                              ' column 7, row 110 labelled 適正在庫, and row 3 checked.
                              Assert.Equal("7", gtxtC(8).Text)
                              Assert.Equal("適正在庫 :", glblM(110).Text)
                              Assert.True(gChkT(3).Checked)
                          End Sub, edit:=False)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub F12_SavesAChangedColumn_TheCsvReadFollows_AndAfterARestart()
        ' The same setup is run again for the restart below, so the second program sees the same
        ' masters as the first.
        Dim data As Action = Sub()
                                 ' Department 10 exists and 99 does not, which gives the CSV below
                                 ' one good row and one error row.
                                 Sql("INSERT INTO BUMON (KAISYA, CD, NM) VALUES (1, 10, '食品')")
                                 Sql("INSERT INTO SNAME (KAISYA, MAIN, SUB, NM) VALUES (1, 60, 1, '免税')")
                             End Sub
        Dim frm As ProductEntryForm = StartProgram(data)
        Dim saved As String
        Try
            Dim shown As New List(Of String)
            InEditor(frm, Sub(ed)
                              ' 部門 from column 7 to column 120.
                              SetColumn(8, 120)
                              ' Three rows checked at column 0 are reported as ignored, then the save.
                              WhenMessages(shown, 4)
                              PressKey(ed, Keys.F12)
                              ' A successful save hides the editor, so InEditor's Finally does not
                              ' press F1.
                              Assert.False(ed.Visible)
                          End Sub)
            Assert.Contains("列 ０ は、無視されます", shown(0))
            Assert.Contains("を登録しました", shown.Last())
            saved = IO.File.ReadAllText(DefinitionFile, SJIS)
            ' Columns are written as three digits after the 0001 read flag. Column 120 appears as
            ' ",0001,120,", and column 7 would appear as "007".
            Assert.Matches("<Xml部門>[^<]*,0001,120,", saved)
            ' The in-memory definition takes the new column at once, without a restart.
            Assert.Equal(120, gudt項目Data(8).intColam)

            ' 部門 is now read from column 120. Row 1001 gives 10, which is in the master, and row
            ' 1002 gives 99, which is not, so the counts are 1 good and 1 in error.
            WhenFileDialog(StartTests.CsvFile("種別", "商品,部門", Row("1001", 120, "10"), Row("1002", 120, "99")))
            PressKey(frm, Keys.F11)
            PressKey(frm, Keys.F10)
            Assert.Equal("1", frm.lblOK_Co.Text)
            Assert.Equal("1", frm.lblNG_Co.Text)
        Finally
            frm.Close()
        End Try

        ' Writing the saved text back before start-up means the restarted program reads the
        ' definition from the first run.
        frm = StartProgram(Sub()
                               data()
                               IO.File.WriteAllText(DefinitionFile, saved, SJIS)
                           End Sub)
        Try
            Assert.Equal(120, gudt項目Data(8).intColam)
            InEditor(frm, Sub(ed) Assert.Equal("120", gtxtC(8).Text), edit:=False)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub F12_ReportsADuplicateColumn_CancelKeepsTheEditorOpen()
        Dim frm As ProductEntryForm = StartProgram()
        Try
            Dim shown As New List(Of String)
            InEditor(frm, Sub(ed)
                              ' 部門 onto the column of 漢字 (3).
                              SetColumn(8, 3)
                              ' The duplicate-column warning is answered with Cancel. The second
                              ' handler then records the refusal message that follows it.
                              WhenMessage(Function(text)
                                              shown.Add(text)
                                              Return DialogResult.Cancel
                                          End Function)
                              WhenMessage(shown)
                              PressKey(ed, Keys.F12)
                              ' After Cancel the editor stays open, and InEditor's Finally closes
                              ' it with F1.
                              Assert.True(ed.Visible)
                          End Sub)
            Assert.Contains("同一列を参照しています", shown(0))
            Assert.Contains("部門", shown(0))
            Assert.Equal("定義エラーの為、確定できません。", shown(1))
            ' Neither the in-memory definition (still column 7) nor the file shows 部門 moved to
            ' column 3.
            Assert.Equal(7, gudt項目Data(8).intColam)
            Assert.False(IO.File.ReadAllText(DefinitionFile, SJIS).Contains(",0001,003,00001"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub F9WritesADefinitionFile_F8ReadsItBack()
        Dim frm As ProductEntryForm = StartProgram()
        ' A fresh GUID-named temporary folder keeps the written file apart from other runs.
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Try
            Dim shown As New List(Of String)
            InEditor(frm, Sub(ed)
                              ' Column 130 lies beyond the 120 CSV columns, yet the editor still
                              ' writes it out.
                              SetColumn(8, 130)
                              gChkT(5).Checked = False
                              WhenFileDialog(folder & "/H1280QFA_test.xml")
                              ' The save dialog asks before it creates the file, then the program reports it.
                              WhenMessages(shown, 2)
                              PressKey(ed, Keys.F9)
                              Assert.True(IO.File.Exists(folder & "/H1280QFA_test.xml"))

                              ' F3 shows the stored definition again, then F8 reads the file back.
                              PressKey(ed, Keys.F3)
                              Assert.Equal("7", gtxtC(8).Text)
                              WhenFileDialog(folder & "/H1280QFA_test.xml")
                              ' F8 replaces every row from the file: row 8's column, row 5's
                              ' cleared check, and row 6's check are all restored from what F9
                              ' wrote.
                              PressKey(ed, Keys.F8)
                              Assert.Equal("130", gtxtC(8).Text)
                              Assert.False(gChkT(5).Checked)
                              Assert.True(gChkT(6).Checked)
                          End Sub)
            ' The registration message comes from the F9 export; it is the last of the two
            ' recorded.
            Assert.Contains("を登録しました", shown.Last())
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub F5ClearsTheRows_F3ShowsTheDefinitionAgain()
        Dim frm As ProductEntryForm = StartProgram()
        Try
            InEditor(frm, Sub(ed)
                              ' F5 sets every column to 0, leaves only row 3 checked in both check
                              ' arrays, and clears the automatic-code option.
                              PressKey(ed, Keys.F5)
                              For i As Integer = 2 To gintSyohn_Max
                                  Assert.Equal("0", gtxtC(i).Text)
                                  Assert.Equal(i = 3, gChkT(i).Checked)
                                  Assert.Equal(i = 3, gchkM(i).Checked)
                              Next
                              Assert.False(ed.chkSyohnAuto.Checked)

                              ' F3 discards the cleared screen and shows the stored definition
                              ' again.
                              PressKey(ed, Keys.F3)
                              Assert.Equal("7", gtxtC(8).Text)
                              Assert.True(gChkT(8).Checked)
                              Assert.True(gchkM(8).Checked)
                          End Sub)
            ' F1 returns without a change.
            Assert.Equal(7, gudt項目Data(8).intColam)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AutomaticProductCodes_GiveCodesToRowsWithoutOne_AfterARestart()
        Dim data As Action = Sub()
                                 Sql("INSERT INTO BUMON (KAISYA, CD, NM) VALUES (1, 10, '食品')")
                                 Sql("INSERT INTO SNAME (KAISYA, MAIN, SUB, NM) VALUES (1, 60, 1, '免税')")
                                 ' A JAN head of 20 is stored, and the automatic codes below are
                                 ' expected to start with these digits.
                                 Sql("INSERT INTO SNAME (KAISYA, MAIN, SUB, NM, VALUE1) VALUES (1, 999, 48, 'JANヘッド', 20)")
                             End Sub
        Dim frm As ProductEntryForm = StartProgram(data)
        Dim saved As String
        Try
            Dim shown As New List(Of String)
            InEditor(frm, Sub(ed)
                              ' With automatic codes on, the 商品 row's column becomes 0, which adds
                              ' a fourth ignored-row warning.
                              ed.chkSyohnAuto.Checked = True
                              ' 商品 now at column 0 too: four rows are reported as ignored, then the save.
                              WhenMessages(shown, 5)
                              PressKey(ed, Keys.F12)
                          End Sub)
            saved = IO.File.ReadAllText(DefinitionFile, SJIS)
            ' 商品 (JAN) stays checked, at column 0 without the master check, the ninth field 0001.
            Assert.Matches("<Xml商品>[^<]*,0001,000,0000,[^<]*,0001,,</", saved)
        Finally
            frm.Close()
        End Try

        frm = StartProgram(Sub()
                               data()
                               IO.File.WriteAllText(DefinitionFile, saved, SJIS)
                           End Sub)
        Try
            ' Row 3 is the 商品 row. Its automatic flag survives the restart because it is read from
            ' the saved file.
            Assert.Equal(1, gudt項目Data(3).intSyohnAuto)
            ' Both rows leave the code empty and give department 10 at the default column 7. Each
            ' row is then expected to receive a distinct 13-digit code starting with 20.
            WhenFileDialog(StartTests.CsvFile("種別", "商品,部門", Row("", 7, "10"), Row("", 7, "10")))
            PressKey(frm, Keys.F11)
            Assert.Equal("2", frm.lblRead_Co.Text)
            PressKey(frm, Keys.F10)
            Assert.Equal("2", frm.lblOK_Co.Text)
            Assert.StartsWith("20", CStr(gudtSYOHN(1).mlngCD))
            Assert.Equal(13, CStr(gudtSYOHN(2).mlngCD).Length)
            Assert.NotEqual(gudtSYOHN(1).mlngCD, gudtSYOHN(2).mlngCD)
        Finally
            frm.Close()
        End Try
    End Sub

End Class
