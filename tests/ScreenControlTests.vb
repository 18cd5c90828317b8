Imports System.Reflection

''' <summary>
''' The screen controls and dialogs as the program uses them: the header and F-key
''' panels, the keyboard and mouse on the keys, Shift's second page, the staff picker with its
''' password, the store selection, the settings screen's administrator password, and the
''' definition editor's text boxes.
''' </summary>
Public Class ScreenControlTests

    ''' <summary>
    ''' The search goes through the whole control tree below parent, not just its direct children,
    ''' and takes the first control of that name. If no control has that name, indexing the empty
    ''' result throws, and a control of another type fails the DirectCast, so a renamed or retyped
    ''' control stops the test at this point.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Return DirectCast(parent.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Line breaks in a key's caption become spaces, so a two-line caption can be compared as one
    ''' string such as "F1 終了".
    ''' </summary>
    Private Shared Function KeyText(frm As ProductEntryForm, n As Integer) As String
        Return Find(Of Button)(frm.CntFP, "btnKey" & n).Text.Replace(vbCrLf, " ")
    End Function

    ''' <summary>Raises a control's event as the user's mouse or keyboard does.</summary>
    Private Shared Sub Raise(ctl As Control, method As String, e As EventArgs)
        ' The On methods are protected, so they are reached by reflection. The MethodInfo is taken
        ' from Control, but invoking it on the instance still runs any override in the control's
        ' own class. DoEvents then lets the messages the handler posted run before the caller
        ' checks the result.
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, {e})
        Application.DoEvents()
    End Sub

    ''' <summary>Types text into a box key by key; the box may refuse a key, as a real one does.</summary>
    Private Shared Sub TypeText(box As TextBox, text As String)
        ' The box is focused first so that it is the active control when the keys arrive, as it
        ' would be when a user types.
        box.Focus()
        For Each c As Char In text
            Dim e As New KeyPressEventArgs(c)
            ' The box's KeyPress handlers run first, and only a character they leave unhandled is
            ' inserted at the caret, replacing any selection. This is how "1x2345" becomes "123"
            ' in the editor test: the letter and the digits past the limit are refused.
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {e})
            If Not e.Handled Then box.SelectedText = c
        Next
    End Sub

    ''' <summary>Picks the row with this code in the master picker and presses its OK.</summary>
    Private Shared Sub PickCode(picker As frmMASTER_GET.mfrmMASTER_GET, code As String)
        ' Every row's Selected is set, so any earlier selection is cleared and only rows whose
        ' text equals code stay selected when OK reads the selection.
        Dim lvw As ListView = Find(Of ListView)(picker, "lvwList")
        For Each itm As ListViewItem In lvw.Items
            itm.Selected = (itm.Text = code)
        Next
        Find(Of Button)(picker, "btnOK").PerformClick()
    End Sub

    ''' <summary>Types a password into the password dialog and presses its OK.</summary>
    Private Shared Sub EnterPassword(dlg As cls共通.mFrmPassWord, pass As String)
        TypeText(Find(Of TextBox)(dlg, "txtPassWord"), pass)
        Find(Of Button)(dlg, "btnOK").PerformClick()
    End Sub

    <Fact>
    Public Sub MainScreen_ShowsHeaderAndKeyPanel()
        ' Each test closes its form in Finally, so the main form never outlives the test, even
        ' when an assertion fails.
        Dim frm As ProductEntryForm = StartProgram()
        Try
            ' Only the header panel's direct children are read here, not its whole tree.
            Dim texts As List(Of String) = frm.CntHP.Controls.Cast(Of Control).Select(Function(c) c.Text).ToList()
            Assert.Contains(gHeaderTitle, texts)
            Assert.Contains(gstrPGMID, texts)
            Assert.Contains("担当者:", texts)
            Assert.Contains("管理者", texts)
            Dim f1 As Button = Find(Of Button)(frm.CntFP, "btnKey1")
            Assert.Equal("F1 終了", KeyText(frm, 1))
            Assert.Equal(Color.LightCoral, f1.BackColor)
            Assert.True(f1.Enabled)
            Assert.Equal("F11 検索", KeyText(frm, 11))
            Assert.True(Find(Of Button)(frm.CntFP, "btnKey11").Enabled)
            ' On a fresh start F11 is enabled and F12 is not.
            Assert.False(Find(Of Button)(frm.CntFP, "btnKey12").Enabled)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FunctionKey_PressedOrClicked_RunsItsHandler()
        ' The same key is driven both ways: once through the keyboard path and once through the
        ' button's click. Each way must open the editor exactly once.
        Dim frm As ProductEntryForm = StartProgram()
        Try
            Dim opened As Integer = 0
            ' The answer must be registered before F9 is pressed. The editor opens modally, and
            ' the answer's timer only gets to run inside that modal loop, where F1 closes the
            ' editor.
            WhenShown(Of FrmH1280QFA_変更)(Sub(f)
                                               opened += 1
                                               PressKey(f, Keys.F1)
                                           End Sub)
            ' PressKey returns only after the modal editor has closed, so opened is already 1 when
            ' it is checked.
            PressKey(frm, Keys.F9)
            Assert.Equal(1, opened)
            ' A fresh answer is needed because the first one was removed from the waiting list
            ' once it acted.
            WhenShown(Of FrmH1280QFA_変更)(Sub(f)
                                               opened += 1
                                               Find(Of Button)(f.CntFP, "btnKey1").PerformClick()
                                           End Sub)
            Find(Of Button)(frm.CntFP, "btnKey9").PerformClick()
            Assert.Equal(2, opened)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Shift_ShowsSecondPage()
        Dim frm As ProductEntryForm = StartProgram()
        Try
            ' Raise is used instead of PressKey because PressKey releases Shift straight away.
            ' Raise holds Shift down, so the second page can be read before the key-up.
            Raise(frm, "OnKeyDown", New KeyEventArgs(Keys.ShiftKey Or Keys.Shift))
            Assert.Equal("F1 担当者", KeyText(frm, 1))
            Assert.Equal("F5 設定", KeyText(frm, 5))
            Assert.Equal("F9 定義変更", KeyText(frm, 9))
            Raise(frm, "OnKeyUp", New KeyEventArgs(Keys.ShiftKey))
            Assert.Equal("F1 終了", KeyText(frm, 1))
            Assert.Equal("F9 定義確認", KeyText(frm, 9))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ShiftF1_StaffPicker_AcceptsStaffOnlyWithTheirPassword()
        ' Staff member 2, with password 1234, is inserted during setup, before the form exists.
        Dim frm As ProductEntryForm = StartProgram(Sub() Sql("INSERT INTO TANTO (KAISYA, CD, NM, PASSWORD, LEVEL) VALUES (1, 2, '田中', 1234, 3)"))
        Try
            Dim shown As New List(Of String)
            Dim staffAtRefusal As Long = -1
            ' Each answer is registered inside the handler of the dialog before it, so it is
            ' already waiting when its own dialog opens. The chain runs: picker, password, refusal
            ' message, picker again, password.
            WhenShown(Of frmMASTER_GET.mfrmMASTER_GET)(
                Sub(picker)
                    WhenShown(Of cls共通.mFrmPassWord)(
                        Sub(dlg)
                            WhenMessage(Function(text)
                                            shown.Add(text)
                                            ' The staff value is captured at the moment of the
                                            ' refusal, to show that the wrong password left the
                                            ' starting staff (1) in place.
                                            staffAtRefusal = glngIni担当者
                                            ' The refusal opens the picker again: the right password this time.
                                            WhenShown(Of frmMASTER_GET.mfrmMASTER_GET)(
                                                Sub(picker2)
                                                    WhenShown(Of cls共通.mFrmPassWord)(Sub(dlg2) EnterPassword(dlg2, "1234"))
                                                    ' The password answer is registered before OK is
                                                    ' pressed, because the picker's OK opens the
                                                    ' password dialog within that same click.
                                                    PickCode(picker2, "2")
                                                End Sub)
                                            Return DialogResult.OK
                                        End Function)
                            ' 9999 is not staff 2's password (1234), so this attempt is refused.
                            EnterPassword(dlg, "9999")
                        End Sub)
                    PickCode(picker, "2")
                End Sub)
            ' The whole nested exchange above runs inside this one call, so the assertions below
            ' see only its final state.
            PressKey(frm, Keys.F1, shift:=True)

            Assert.Equal({"パスワードが違います。担当者入力できません"}, shown)
            Assert.Equal(1L, staffAtRefusal)
            Assert.Equal(2L, glngIni担当者)
            Assert.Equal("田中", frm.CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_4))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub StoreLabel_OpensStoreSelection()
        Dim frm As ProductEntryForm = StartProgram(Sub()
                                                       ' The company 2 store must not be listed. The three
                                                       ' listed items are store 1, which the test does not
                                                       ' insert, and the two company 1 stores added here.
                                                       Sql("INSERT INTO TENPO (KAISYA, CD, NM) VALUES (1, 2, '二号店')")
                                                       Sql("INSERT INTO TENPO (KAISYA, CD, NM) VALUES (1, 3, '三号店')")
                                                       Sql("INSERT INTO TENPO (KAISYA, CD, NM) VALUES (2, 4, '他社店')")
                                                   End Sub)
        Try
            Dim listed As Integer = 0
            WhenShown(Of Frm店舗選択.mFrm店舗選択)(
                Sub(dlg)
                    Dim clb As CheckedListBox = Find(Of CheckedListBox)(dlg, "clbTenpo")
                    listed = clb.Items.Count
                    ' Items 0 and 2 turn out to be codes 1 and 3 in the final assertion, so the
                    ' list follows code order.
                    clb.SetItemChecked(0, True)
                    clb.SetItemChecked(2, True)
                    Find(Of Button)(dlg, "btnOK").PerformClick()
                End Sub)
            Raise(frm.lblTenpo, "OnClick", EventArgs.Empty)

            Assert.Equal(3, listed)
            ' Every chosen name is followed by a comma, including the last one.
            Assert.Equal("本店,三号店,", frm.lblTenpoNM.Text)
            ' mintTenpo_Max counts the listed stores, not the checked ones: it is 3 here with 2
            ' checked.
            Assert.Equal(3, gFrm店舗選択.mintTenpo_Max)
            Assert.Equal({1, 3}, gFrm店舗選択.mudtTENPO_SET.Where(Function(t) t.blnTSEL).Select(Function(t) t.intCd))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EditedDefinition_ChosenStore_F10AndF12_MoveMessageLineAndProgressBar()
        Dim frm As ProductEntryForm = StartProgram(Sub() Sql("INSERT INTO TENPO (KAISYA, CD, NM) VALUES (1, 2, '二号店')"))
        Try
            ' Shift+F9: the definition cleared (F5), then product code in column 1 and name in 2 (F12).
            Dim saved As New List(Of String)
            WhenShown(Of FrmH1280QFA_変更)(
                Sub(f)
                    PressKey(f, Keys.F5)
                    f.ChkM03.Checked = False
                    gtxtC(3).SelectAll()
                    TypeText(gtxtC(3), "1")
                    gChkT(5).Checked = True
                    gtxtC(5).SelectAll()
                    TypeText(gtxtC(5), "2")
                    ' The save message appears during F12's call, so its answer has to be waiting
                    ' before the key is pressed. Assert.Single later confirms exactly one message
                    ' came.
                    WhenMessage(saved)
                    PressKey(f, Keys.F12)
                End Sub)
            PressKey(frm, Keys.F9, shift:=True)
            ' The store label: only the second store.
            WhenShown(Of Frm店舗選択.mFrm店舗選択)(
                Sub(dlg)
                    ' With store 1 listed first, index 1 is store 2.
                    Find(Of CheckedListBox)(dlg, "clbTenpo").SetItemChecked(1, True)
                    Find(Of Button)(dlg, "btnOK").PerformClick()
                End Sub)
            Raise(frm.lblTenpo, "OnClick", EventArgs.Empty)

            Dim lines As New List(Of String)
            Dim bar As ProgressBar = Find(Of ProgressBar)(frm.CntFP, "pgbBar")
            ' The message line is overwritten several times during F12, so every text it takes is
            ' recorded. Reading the label afterwards would show only the last one.
            AddHandler Find(Of Label)(frm.CntFP, "lblMsg").TextChanged, Sub(s, e) lines.Add(DirectCast(s, Label).Text)
            ' The open dialog that F11 shows is answered with a CSV file that has three data rows.
            WhenFileDialog(StartTests.CsvFile("種別", "ヘッダー", "1001,名Ａ", "1002,名Ｂ", "1003,名Ｃ"))
            PressKey(frm, Keys.F11)
            PressKey(frm, Keys.F10)
            Assert.Equal("3", frm.lblOK_Co.Text)
            ' After F10, all three rows are counted as OK and the bar stands at 3 of 3.
            Assert.Equal({3, 3}, {bar.Maximum, bar.Value})
            Dim shown As New List(Of String)
            WhenMessage(shown)
            PressKey(frm, Keys.F12)

            Assert.Single(saved)
            Assert.Equal({"実行処理を終了しました。"}, shown)
            Assert.Contains("実行準備中です。", lines)
            Assert.Contains("商品新規処理中です。", lines)
            Assert.Equal(bar.Maximum, bar.Value)
            ' All three products are stored under store 2, the only store chosen. Each row is
            ' rendered as TENPO/CD/NM, sorted and joined with semicolons.
            Assert.Equal("2/1001/名Ａ;2/1002/名Ｂ;2/1003/名Ｃ", Sql("SELECT STRING_AGG(CONCAT_WS('/', TENPO, CD, NM), ';' ORDER BY TENPO, CD) FROM SYOHN"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ShiftF5_SettingsScreen_ClosesOnAWrongAdministratorPassword()
        Dim frm As ProductEntryForm = StartProgram()
        Try
            Dim shown As New List(Of String)
            ' The refusal message appears during the password dialog's OK click, so its answer is
            ' registered first.
            WhenShown(Of cls共通.mFrmPassWord)(Sub(dlg)
                                                  WhenMessage(shown)
                                                  EnterPassword(dlg, "1")
                                              End Sub)
            PressKey(frm, Keys.F5, shift:=True)
            Assert.Equal({"パスワードが違います。処理を終了します。"}, shown)
            ' Only a visible settings screen fails this check.
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is FrmH1280QFA_設定 AndAlso f.Visible)

            Dim stayedOpen As Boolean = False
            WhenShown(Of cls共通.mFrmPassWord)(Sub(dlg)
                                                  ' The settings screen opens from the password OK
                                                  ' click, so its answer is registered inside the
                                                  ' password handler, before the click.
                                                  WhenShown(Of FrmH1280QFA_設定)(Sub(s)
                                                                                   stayedOpen = True
                                                                                   PressKey(s, Keys.F1)
                                                                               End Sub)
                                                  EnterPassword(dlg, "9999")
                                              End Sub)
            PressKey(frm, Keys.F5, shift:=True)
            Assert.True(stayedOpen)
            ' The correct password adds no second message.
            Assert.Single(shown)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub F5_ErrorPreview_TakesItsSizeFromTheScreenResolutionSetting()
        Dim frm As ProductEntryForm = StartProgram(
            Sub()
                Dim ini As String = IniDir & "/初期設定.xml"
                ' The resolution element in the copied settings file is rewritten during setup,
                ' before the form is created.
                IO.File.WriteAllText(ini, Text.RegularExpressions.Regex.Replace(IO.File.ReadAllText(ini), "<Xml画面解像度>[^<]*<", "<Xml画面解像度>1280<"))
                Sql("INSERT INTO BUMON (KAISYA, CD, NM) VALUES (1, 10, '食品')")
            End Sub)
        Try
            ' Department 10 exists in BUMON but 99 does not, which makes product 1002 the row the
            ' preview is expected to show.
            WhenFileDialog(StartTests.CsvFile("種別", "商品,部門", "1001,,商品Ａ,,,,10", "1002,,商品Ｂ,,,,99"))
            PressKey(frm, Keys.F11)
            PressKey(frm, Keys.F10)
            Dim sizes As Size() = Nothing
            Dim zoom As Single = 0
            ' The filter waits for the preview whose viewer text contains 1002, not just any
            ' preview.
            WhenOpen(Function(f) TypeOf f Is mFrmRptPrint AndAlso DirectCast(f, mFrmRptPrint).Viewer1.Text.Contains("1002"),
                     Sub(f)
                         Dim preview As mFrmRptPrint = DirectCast(f, mFrmRptPrint)
                         ' The preview applies the setting when it is invalidated (mFrmRptPrint_Invalidated);
                         ' nothing invalidates it by itself under Mono yet, so the test asks for a repaint.
                         preview.Invalidate()
                         Application.DoEvents()
                         sizes = {preview.Size, preview.Viewer1.Size}
                         zoom = preview.Viewer1.ReportViewer.Zoom
                         ' F1 is sent to the viewer to close the preview, so the F5 PressKey below
                         ' can return.
                         Raise(preview.Viewer1, "OnKeyDown", New KeyEventArgs(Keys.F1))
                     End Sub)
            PressKey(frm, Keys.F5)
            Assert.Equal({New Size(1280, 984), New Size(1264, 945)}, sizes)
            Assert.Equal(1.25!, zoom)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub F9AndShiftF9_OpenTheDefinitionEditorWithEveryRowsTextBox()
        Dim frm As ProductEntryForm = StartProgram()
        Try
            Dim rows As New List(Of String)
            Dim enabled As New List(Of Boolean)
            Dim typed As String = Nothing
            Dim check As Action(Of FrmH1280QFA_変更) =
                Sub(f)
                    ' Range(2, gintSyohn_Max - 1) covers rows 2 through gintSyohn_Max. For
                    ' example, a maximum of 10 gives rows 2 to 10, which is nine boxes; row 1 is
                    ' left out.
                    rows.Add(String.Join(",", Enumerable.Range(2, gintSyohn_Max - 1).Select(Function(i) gtxtC(i).Text)))
                    enabled.Add(gtxtC(5).Enabled)
                    If gtxtC(5).Enabled Then
                        gtxtC(5).SelectAll()
                        TypeText(gtxtC(5), "1x2345")
                        typed = gtxtC(5).Text
                    End If
                    PressKey(f, Keys.F1)
                End Sub
            WhenShown(Of FrmH1280QFA_変更)(check)
            PressKey(frm, Keys.F9)
            WhenShown(Of FrmH1280QFA_変更)(check)
            PressKey(frm, Keys.F9, shift:=True)

            ' The "#0" format prints a column of 0 as "0" rather than as an empty string.
            Dim expected As String = String.Join(",", Enumerable.Range(2, gintSyohn_Max - 1).Select(Function(i) Format(gudt項目Data(i).intColam, "#0")))
            Assert.Equal({expected, expected}, rows)
            ' Box 5 is disabled when opened with F9 and enabled with Shift+F9, so typed comes only
            ' from the Shift+F9 opening.
            Assert.Equal({False, True}, enabled)
            ' A column number: digits only, at most 3 bytes.
            Assert.Equal("123", typed)
        Finally
            frm.Close()
        End Try
    End Sub

End Class
