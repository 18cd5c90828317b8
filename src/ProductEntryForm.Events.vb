' Runs a function-key driven screen that picks a CSV file, reads it into OK and NG row counts,
' offers error display, print, PDF and CSV output, and then runs the import. The Shown handler
' loads the screen definition, fills the header and footer key bar, and keeps asking for a staff
' code until a positive one is in place. Each key's enabled state is saved in the Fkey array. Each
' stage edits Fkey and then calls subFkey_Function, so the footer only offers the keys that are
' valid next. Staff selection goes through subHome_Key_Down, subTANTO_Get and subTANTO_OK, which
' share the flags mblnChk_Cancel and mblnERR_On. Closing the form writes the staff code and CSV
' paths back to the settings, then releases the common objects.
Imports Oracle.DataAccess.Client

Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form

#Region " Shown "

    ''' <summary>
    ''' Startup sequence. Definition flags are cleared, the XML is read, and the header and keys are
    ''' set up. The screen is initialised before the staff check, and the data table is set last,
    ''' after a staff code has been accepted.
    ''' </summary>
    Private Sub FrmH1280QFA_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Dim ii As Integer               'インデックス

        ' Clears all 81 flags (indexes 0 to 80) of gobjSyohn.mbln有効 before the screen definition
        ' is read.
        For ii = 0 To 80
            gobjSyohn.mbln有効(ii) = False
        Next

        'パラメータＸＭＬ読込処理
        subXml_画面定義_Read()

        ' The store number and name labels are hidden only when definition item 2 has intFlag 1
        ' and a column above 0. This test runs after the XML read so it sees the loaded values,
        ' and it is repeated after a definition change.
        If gudt項目Data(2).intFlag = 1 And gudt項目Data(2).intColam > 0 Then
            lblTenpo.Visible = False
            lblTenpoNM.Visible = False
        Else
            lblTenpo.Visible = True
            lblTenpoNM.Visible = True
        End If


        'ヘッダーコントロール初期化		
        CntHP.mcntHP_Init()
        CntFP.mcntFP_Init()

        'ヘッダーコントロール設定		
        CntHP.mcntHP_NAME(PC_HP_TITLE_MAIN) = gHeaderTitle
        CntHP.mcntHP_NAME(PC_HP_TITLE_SUB) = gstrPGMID
        CntHP.mcntHP_NAME(PC_HP_VERSION) = gstrVER

        CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_TITLE_1) = "店舗番号:"
        ' The "####0" format always shows at least one digit. For example, 0 shows as "0" and 123
        ' shows as "123".
        CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_1) = Format(gintIni店舗, "####0")
        CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_TITLE_2) = "端末番号:"
        CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_2) = Format(gintIni端末, "####0")
        CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_TITLE_3) = "担当者:"
        CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_3) = Format(glngIni担当者, "####0")

        ' Header values assigned above appear only after this call.
        CntHP.mcntHP_Disp()

        'ファンクションキー初期化
        CntFP.mcntFPintF_FUNC(0) = True
        ' Index 0 is enabled along with F1. Only indexes 1 to 24 are copied into Fkey below, so
        ' index 0 is never saved or restored.
        CntFP.mcntFPintF_FUNC(PC_FP_F1) = True

        'ファンクションキー設定
        CntFP.mcntFPstrL_NAME(PC_FP_F1) = "F1"
        CntFP.mcntFPstrB_NAME(PC_FP_F1) = "終了"
        CntFP.mcntFPcolBColor(PC_FP_F1) = Color.LightCoral
        CntFP.mcntFPcolFColor(PC_FP_F1) = Color.Black

        'ファンクションキー設定
        CntFP.mcntFPintF_FUNC(PC_FP_F3) = True
        CntFP.mcntFPstrL_NAME(PC_FP_F3) = "F3"
        CntFP.mcntFPstrB_NAME(PC_FP_F3) = "中止"
        CntFP.mcntFPcolBColor(PC_FP_F3) = Color.LightPink
        CntFP.mcntFPcolFColor(PC_FP_F3) = Color.Red

        CntFP.mcntFPintF_FUNC(PC_FP_F5) = True
        CntFP.mcntFPstrL_NAME(PC_FP_F5) = "F5"
        CntFP.mcntFPstrB_NAME(PC_FP_F5) = "ｴﾗｰ表示"
        CntFP.mcntFPcolBColor(PC_FP_F5) = gcolBフリー
        CntFP.mcntFPcolFColor(PC_FP_F5) = gcolFフリー

        CntFP.mcntFPintF_FUNC(PC_FP_F6) = True
        CntFP.mcntFPstrL_NAME(PC_FP_F6) = "F6"
        CntFP.mcntFPstrB_NAME(PC_FP_F6) = "ｴﾗｰ印字"
        CntFP.mcntFPcolBColor(PC_FP_F6) = gcolB新規
        CntFP.mcntFPcolFColor(PC_FP_F6) = gcolF新規

        CntFP.mcntFPintF_FUNC(PC_FP_F7) = True
        CntFP.mcntFPstrL_NAME(PC_FP_F7) = "F7"
        CntFP.mcntFPstrB_NAME(PC_FP_F7) = "ｴﾗｰＰＤＦ"
        CntFP.mcntFPcolBColor(PC_FP_F7) = gcolB変更
        CntFP.mcntFPcolFColor(PC_FP_F7) = gcolF変更

        CntFP.mcntFPintF_FUNC(PC_FP_F8) = True
        CntFP.mcntFPstrL_NAME(PC_FP_F8) = "F8"
        CntFP.mcntFPstrB_NAME(PC_FP_F8) = "ｴﾗｰＣＳＶ"
        CntFP.mcntFPcolBColor(PC_FP_F8) = gcolB削除
        CntFP.mcntFPcolFColor(PC_FP_F8) = gcolF削除

        CntFP.mcntFPintF_FUNC(PC_FP_F9) = True
        CntFP.mcntFPstrL_NAME(PC_FP_F9) = "F9"
        CntFP.mcntFPstrB_NAME(PC_FP_F9) = "定義確認"
        CntFP.mcntFPcolBColor(PC_FP_F9) = gcolB印字
        CntFP.mcntFPcolFColor(PC_FP_F9) = gcolF印字

        CntFP.mcntFPintF_FUNC(PC_FP_F10) = True
        CntFP.mcntFPstrL_NAME(PC_FP_F10) = "F10"
        CntFP.mcntFPstrB_NAME(PC_FP_F10) = "読込"
        CntFP.mcntFPcolBColor(PC_FP_F10) = Color.LightGray
        CntFP.mcntFPcolFColor(PC_FP_F10) = Color.Black

        CntFP.mcntFPintF_FUNC(PC_FP_F11) = True
        CntFP.mcntFPstrL_NAME(PC_FP_F11) = "F11"
        CntFP.mcntFPstrB_NAME(PC_FP_F11) = "検索"
        CntFP.mcntFPcolBColor(PC_FP_F11) = Color.LightGray
        CntFP.mcntFPcolFColor(PC_FP_F11) = Color.Black

        CntFP.mcntFPintF_FUNC(PC_FP_F12) = True
        CntFP.mcntFPstrL_NAME(PC_FP_F12) = "F12"
        CntFP.mcntFPstrB_NAME(PC_FP_F12) = "実行"
        CntFP.mcntFPcolBColor(PC_FP_F12) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(PC_FP_F12) = Color.DarkGreen

        CntFP.mcntFPintF_FUNC(PC_FP_F13) = True
        ' This entry and the two shift entries below use labels ending in a space, unlike the
        ' plain F-key entries.
        CntFP.mcntFPstrL_NAME(PC_FP_F13) = "F1 "
        CntFP.mcntFPstrB_NAME(PC_FP_F13) = "担当者"
        CntFP.mcntFPcolBColor(PC_FP_F13) = Color.LightGray
        CntFP.mcntFPcolFColor(PC_FP_F13) = Color.Black

        CntFP.mcntFPintF_FUNC(PC_FP_F9_SHIFT) = True
        CntFP.mcntFPstrL_NAME(PC_FP_F9_SHIFT) = "F9 "
        CntFP.mcntFPstrB_NAME(PC_FP_F9_SHIFT) = "定義変更"
        CntFP.mcntFPcolBColor(PC_FP_F9_SHIFT) = Color.LightPink
        CntFP.mcntFPcolFColor(PC_FP_F9_SHIFT) = Color.Red

        CntFP.mcntFPintF_FUNC(PC_FP_F5_SHIFT) = True
        CntFP.mcntFPstrL_NAME(PC_FP_F5_SHIFT) = "F5 "
        CntFP.mcntFPstrB_NAME(PC_FP_F5_SHIFT) = "設定"
        CntFP.mcntFPcolBColor(PC_FP_F5_SHIFT) = Color.LightGray
        CntFP.mcntFPcolFColor(PC_FP_F5_SHIFT) = Color.Black

        ' Saves the enabled state of keys 1 to 24 into Fkey. subFkey_Function later copies Fkey
        ' back, so this array is the master record of which keys are active.
        For ii = 1 To 24
            Fkey(ii) = CntFP.mcntFPintF_FUNC(ii)
        Next ii

        ' Display mode 1 is the normal key layer. KeyDown switches to mode 2 while Shift is held,
        ' and KeyUp returns to mode 1.
        CntFP.cntsubFP_Disp(1)

        '画面初期化
        sub画面初期化()


        ' subTANTO_Get does nothing unless mblnChk_Cancel is False, so this must be cleared before
        ' the staff check.
        mblnChk_Cancel = False

        '担当者表示
        subTANTO_Get(False)
        CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_3) = Format(glngIni担当者, "####0")
        ' Repeats the check until the header holds a staff code above 0. A code of 0 makes
        ' subTANTO_Get open the master picker, and the loop continues until a positive code is
        ' accepted. CLng needs the header text to be numeric.
        Do While CLng(CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_3)) <= 0
            subTANTO_Get(False)
        Loop
        CntHP.mcntHP_Disp()

        ' Both checkboxes start ticked on every start of the screen.
        chkNEW.Checked = True
        chkUPDATE.Checked = True

        SubDataTable_set()

    End Sub

    ''' <summary>
    ''' Copies the Fkey snapshot for keys 1 to 24 back into the footer control and redraws the
    ''' normal layer. Stage handlers call this after editing Fkey.
    ''' </summary>
    Private Sub subFkey_Function()
        Dim ii As Integer               'インデックス
        For ii = 1 To 24
            CntFP.mcntFPintF_FUNC(ii) = Fkey(ii)
        Next ii
        CntFP.cntsubFP_Disp(1)
    End Sub

#End Region


    ''' <summary>
    ''' Records the control that is active during Leave. There is no Handles clause, so it runs only
    ''' for controls it is attached to at run time.
    ''' </summary>
    Private Sub subTextBox_Leave(sender As System.Object, e As System.EventArgs)
        mconCONTROL = Me.ActiveControl
    End Sub

#Region " Keyイベント "

    Private Sub FrmH1280QFA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


        ' Shift alone switches the footer to layer 2 and returns before the function-key test.
        If e.KeyCode = Keys.ShiftKey Then
            CntFP.cntsubFP_Disp(2)
            Exit Sub
        End If

        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F24 Then
            ' Maps Keys.F1 to Keys.F24 onto 1 to 24. For example, F5 is key code 116, and 116 -
            ' 112 + 1 gives 5.
            CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
        End If

        If e.KeyCode = Keys.Home Then
            Exit Sub
        End If

    End Sub

    Private Sub subForcus実行(ByVal intTabIndex As Integer)

    End Sub

    Private Sub FrmH1280QFA_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Releasing Shift restores layer 1. Every key-up is marked handled.
        If e.KeyCode = Keys.ShiftKey Then
            CntFP.cntsubFP_Disp(1)
        End If
        e.Handled = True

    End Sub

#End Region

#Region " ファンクションキークリック処理 "

    Private Sub CntFP_cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer) Handles CntFP.cntFkey_Mouse

    End Sub

    ''' <summary>
    ''' Runs the action for the function number raised by the footer control. The normal stage order
    ''' is F11 (choose a file), then F10 (read it), then F12 (execute). F3 resets to the start, and
    ''' F5 to F8 output the NG rows.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down

        Dim hRptPrint As mFrmRptPrint
        Dim hFrmH1280QFA_確認 As FrmH1280QFA_変更
        Dim hFrmH1280QFA_設定 As FrmH1280QFA_設定
        Dim hFrmH1280QFA_変更 As FrmH1280QFA_変更
        Dim intP As Integer

        Select Case e
            Case PC_FP_F1
                Me.Close()
            Case PC_FP_F3

                'キャンセル処理
                sub画面初期化()
            Case PC_FP_F5
                'エラー表示
                hRptPrint = New mFrmRptPrint

                ' The print form is created fresh for each key. gintPrintType is set before
                ' ShowDialog, with 1 for display, 2 for printing and 3 for PDF.
                gintPrintType = 1

                hRptPrint.ShowDialog()
                hRptPrint = Nothing

            Case PC_FP_F6                           'ｴﾗｰ印字処理

                'データセット
                hRptPrint = New mFrmRptPrint

                gintPrintType = 2               'エラー印字

                'メッセージ

                With gobjCommDB

                    ' Message 24 is shown in the footer only when FncGET_MSG returns True.
                    ' Otherwise the previous footer text stays.
                    If .FncGET_MSG(24, 24) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With

                CntFP.cntsubFP_Disp(5)
                ' Forces a repaint so the message is visible before the modal dialog blocks the UI
                ' thread.
                CntFP.Refresh()


                'エラー
                hRptPrint.ShowDialog()
                hRptPrint = Nothing

                '解除
                With gobjCommDB
                    ' After the dialog closes, message 25 replaces the printing message in the
                    ' same way.
                    If .FncGET_MSG(25, 25) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With

                CntFP.cntsubFP_Disp(5)

            Case PC_FP_F7                           'PDF作成
                hRptPrint = New mFrmRptPrint

                'PDF作成中メッセージ表示
                With gobjCommDB

                    If .FncGET_MSG(28, 28) Then
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Me.CntFP.cntsubFP_Disp(5)


                ' The PDF is produced first. The preview dialog with type 3 opens only when
                ' subPDFFile_Out returns 0. On any other result the form created above is never
                ' shown, and the in-progress message stays in the footer.
                intP = subPDFFile_Out()
                If intP = 0 Then

                    gintPrintType = 3               'エラーＰＤＦ
                    'プレビュー用フォーム
                    hRptPrint.ShowDialog()
                    hRptPrint = Nothing
                End If
            Case PC_FP_F8
                'エラーＣＳＶ処理
                ExportCsv()

            Case PC_FP_F9                             '定義確認

                ' Uses the same definition form as Shift+F9 but read-only, and without copying
                ' mXml画面定義 into it.
                hFrmH1280QFA_確認 = New FrmH1280QFA_変更

                hFrmH1280QFA_確認.gblnRead_only = True

                hFrmH1280QFA_確認.ShowDialog()
                hFrmH1280QFA_確認 = Nothing

                ' Redraws layer 1, since Shift may have changed the layer while the dialog was
                ' open.
                CntFP.cntsubFP_Disp(1)


            Case PC_FP_F11                          '検索
                ' On failure the whole screen is reinitialised. On success the chosen file name
                ' and row count are shown.
                If Not FncCSV検索処理() Then
                    '失敗したとき
                    sub画面初期化()
                Else
                    txtCSV_File.Text = gstrCSV_File_Name
                    lblRead_Co.Text = Format(gstrCSV_File_Co, "#,##0")
                    ' After a file is chosen, only F1 (end), F3 (cancel) and F10 (read) remain
                    ' enabled, and focus moves to key 10.
                    Fkey(PC_FP_F1) = True
                    Fkey(PC_FP_F3) = True
                    Fkey(PC_FP_F5) = False
                    Fkey(PC_FP_F6) = False
                    Fkey(PC_FP_F7) = False
                    Fkey(PC_FP_F8) = False
                    Fkey(PC_FP_F9) = False
                    Fkey(PC_FP_F10) = True
                    Fkey(PC_FP_F9) = False
                    Fkey(PC_FP_F11) = False
                    Fkey(PC_FP_F12) = False
                    Fkey(PC_FP_F13) = False
                    Fkey(PC_FP_F9_SHIFT) = False
                    Fkey(PC_FP_F5_SHIFT) = False
                    subFkey_Function()
                    CntFP.cntsubFP_Focus(10)
                End If
            Case PC_FP_F10                          '読込
                ' Reads the file chosen by F11. On failure the screen resets.
                If Not FncCSV読込処理(gstrCSV_File_Name) Then
                    '失敗したとき
                    sub画面初期化()
                Else
                    ' The "#0" format shows a bare integer, for example 7 shows as "7".
                    lblOK_Co.Text = Format(gintOK_Co, "#0")
                    lblNG_Co.Text = Format(gintNG_Co, "#0")
                    Fkey(PC_FP_F1) = True
                    Fkey(PC_FP_F3) = True

                    ' The NG outputs F5 to F8 are enabled only when NG rows exist, and F12 is
                    ' enabled only when OK rows exist. For example, 10 OK and 0 NG rows give F12
                    ' on and F5 to F8 off. With 0 OK rows, F12 stays off, so only end and cancel
                    ' are possible.
                    If gintNG_Co = 0 Then
                        Fkey(PC_FP_F5) = False
                        Fkey(PC_FP_F6) = False
                        Fkey(PC_FP_F7) = False
                        Fkey(PC_FP_F8) = False
                    Else
                        Fkey(PC_FP_F5) = True
                        Fkey(PC_FP_F6) = True
                        Fkey(PC_FP_F7) = True
                        Fkey(PC_FP_F8) = True
                    End If
                    Fkey(PC_FP_F10) = False
                    Fkey(PC_FP_F9) = False
                    Fkey(PC_FP_F11) = False
                    If gintOK_Co = 0 Then
                        Fkey(PC_FP_F12) = False
                    Else
                        Fkey(PC_FP_F12) = True
                    End If
                    Fkey(PC_FP_F13) = False
                    Fkey(PC_FP_F9_SHIFT) = False
                    Fkey(PC_FP_F5_SHIFT) = False
                    subFkey_Function()
                    ' Focus moves to key 12, whether or not F12 is enabled.
                    CntFP.cntsubFP_Focus(12)
                End If
            Case PC_FP_F12                          '実行
                sub実行処理()
            Case PC_FP_F13
                ' The cancel flag is set before the picker opens for definition item 0, the staff
                ' entry. subHome_Key_Down sets it again itself.
                mblnChk_Cancel = True
                subHome_Key_Down(0)


            Case PC_FP_F5_SHIFT

                ' The settings dialog is modal, and the layer 1 redraw afterwards covers any Shift
                ' state left from opening it.
                hFrmH1280QFA_設定 = New FrmH1280QFA_設定

                hFrmH1280QFA_設定.ShowDialog()
                hFrmH1280QFA_設定 = Nothing

                CntFP.cntsubFP_Disp(1)
            Case PC_FP_F9_SHIFT                             '定義変更

                ' Copies every definition field one by one into the dialog's own definition
                ' object. A field added to the definition reaches the dialog only if a line is
                ' added here.
                hFrmH1280QFA_変更 = New FrmH1280QFA_変更

                hFrmH1280QFA_変更.hXml画面定義.Xml名称 = mXml画面定義.Xml名称
                hFrmH1280QFA_変更.hXml画面定義.Xmlタイトル = mXml画面定義.Xmlタイトル
                hFrmH1280QFA_変更.hXml画面定義.Xml種別 = mXml画面定義.Xml種別
                hFrmH1280QFA_変更.hXml画面定義.Xmlヘダー = mXml画面定義.Xmlヘダー
                hFrmH1280QFA_変更.hXml画面定義.Xml店舗 = mXml画面定義.Xml店舗
                hFrmH1280QFA_変更.hXml画面定義.Xml商品 = mXml画面定義.Xml商品
                hFrmH1280QFA_変更.hXml画面定義.Xmlサブ = mXml画面定義.Xmlサブ
                hFrmH1280QFA_変更.hXml画面定義.Xml漢字 = mXml画面定義.Xml漢字
                hFrmH1280QFA_変更.hXml画面定義.Xmlカナ = mXml画面定義.Xmlカナ
                hFrmH1280QFA_変更.hXml画面定義.Xml規格 = mXml画面定義.Xml規格
                hFrmH1280QFA_変更.hXml画面定義.Xml部門 = mXml画面定義.Xml部門
                hFrmH1280QFA_変更.hXml画面定義.Xmlメーカー = mXml画面定義.Xmlメーカー
                hFrmH1280QFA_変更.hXml画面定義.Xmlクラス = mXml画面定義.Xmlクラス
                hFrmH1280QFA_変更.hXml画面定義.Xmlレポ = mXml画面定義.Xmlレポ
                hFrmH1280QFA_変更.hXml画面定義.Xml品番 = mXml画面定義.Xml品番
                hFrmH1280QFA_変更.hXml画面定義.Xmlカラー = mXml画面定義.Xmlカラー
                hFrmH1280QFA_変更.hXml画面定義.Xmlサイズ = mXml画面定義.Xmlサイズ
                hFrmH1280QFA_変更.hXml画面定義.Xml税売上 = mXml画面定義.Xml税売上
                hFrmH1280QFA_変更.hXml画面定義.Xml税仕入 = mXml画面定義.Xml税仕入
                hFrmH1280QFA_変更.hXml画面定義.Xml委託 = mXml画面定義.Xml委託
                hFrmH1280QFA_変更.hXml画面定義.Xmlセット = mXml画面定義.Xmlセット
                hFrmH1280QFA_変更.hXml画面定義.Xml値引1 = mXml画面定義.Xml値引1
                hFrmH1280QFA_変更.hXml画面定義.Xml値引2 = mXml画面定義.Xml値引2
                hFrmH1280QFA_変更.hXml画面定義.Xmlポイント = mXml画面定義.Xmlポイント
                hFrmH1280QFA_変更.hXml画面定義.Xmlミックス = mXml画面定義.Xmlミックス
                hFrmH1280QFA_変更.hXml画面定義.Xml棚番 = mXml画面定義.Xml棚番
                hFrmH1280QFA_変更.hXml画面定義.Xml担当者 = mXml画面定義.Xml担当者
                hFrmH1280QFA_変更.hXml画面定義.Xml酒級 = mXml画面定義.Xml酒級
                hFrmH1280QFA_変更.hXml画面定義.Xml度数 = mXml画面定義.Xml度数
                hFrmH1280QFA_変更.hXml画面定義.Xml容量 = mXml画面定義.Xml容量
                hFrmH1280QFA_変更.hXml画面定義.Xml入り数 = mXml画面定義.Xml入り数
                hFrmH1280QFA_変更.hXml画面定義.Xml単位 = mXml画面定義.Xml単位
                hFrmH1280QFA_変更.hXml画面定義.Xml定価 = mXml画面定義.Xml定価
                hFrmH1280QFA_変更.hXml画面定義.Xml移動平均 = mXml画面定義.Xml移動平均
                hFrmH1280QFA_変更.hXml画面定義.Xml仕入先 = mXml画面定義.Xml仕入先
                hFrmH1280QFA_変更.hXml画面定義.Xml売価込 = mXml画面定義.Xml売価込
                hFrmH1280QFA_変更.hXml画面定義.Xml売価 = mXml画面定義.Xml売価
                hFrmH1280QFA_変更.hXml画面定義.Xml原価込 = mXml画面定義.Xml原価込
                hFrmH1280QFA_変更.hXml画面定義.Xml原価 = mXml画面定義.Xml原価
                hFrmH1280QFA_変更.hXml画面定義.Xml特売価込 = mXml画面定義.Xml特売価込
                hFrmH1280QFA_変更.hXml画面定義.Xml特売価 = mXml画面定義.Xml特売価
                hFrmH1280QFA_変更.hXml画面定義.Xml特原価込 = mXml画面定義.Xml特原価込
                hFrmH1280QFA_変更.hXml画面定義.Xml特原価 = mXml画面定義.Xml特原価
                hFrmH1280QFA_変更.hXml画面定義.Xml仕入先1 = mXml画面定義.Xml仕入先1
                hFrmH1280QFA_変更.hXml画面定義.Xml売価1込 = mXml画面定義.Xml売価1込
                hFrmH1280QFA_変更.hXml画面定義.Xml売価1 = mXml画面定義.Xml売価1
                hFrmH1280QFA_変更.hXml画面定義.Xml原価1込 = mXml画面定義.Xml原価1込
                hFrmH1280QFA_変更.hXml画面定義.Xml原価1 = mXml画面定義.Xml原価1
                hFrmH1280QFA_変更.hXml画面定義.Xml仕入先2 = mXml画面定義.Xml仕入先2
                hFrmH1280QFA_変更.hXml画面定義.Xml売価2込 = mXml画面定義.Xml売価2込
                hFrmH1280QFA_変更.hXml画面定義.Xml売価2 = mXml画面定義.Xml売価2
                hFrmH1280QFA_変更.hXml画面定義.Xml原価2込 = mXml画面定義.Xml原価2込
                hFrmH1280QFA_変更.hXml画面定義.Xml原価2 = mXml画面定義.Xml原価2
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客単価1 = mXml画面定義.Xml顧客単価1
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客単価2 = mXml画面定義.Xml顧客単価2
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客単価3 = mXml画面定義.Xml顧客単価3
                hFrmH1280QFA_変更.hXml画面定義.Xml最終売上 = mXml画面定義.Xml最終売上
                hFrmH1280QFA_変更.hXml画面定義.Xml最初仕入 = mXml画面定義.Xml最初仕入
                hFrmH1280QFA_変更.hXml画面定義.Xml最終仕入 = mXml画面定義.Xml最終仕入
                hFrmH1280QFA_変更.hXml画面定義.Xmlカラー番 = mXml画面定義.Xmlカラー番
                hFrmH1280QFA_変更.hXml画面定義.Xmlサイズ番 = mXml画面定義.Xmlサイズ番
                hFrmH1280QFA_変更.hXml画面定義.Xml季節 = mXml画面定義.Xml季節
                hFrmH1280QFA_変更.hXml画面定義.Xml原価金額 = mXml画面定義.Xml原価金額
                hFrmH1280QFA_変更.hXml画面定義.Xmlプレス = mXml画面定義.Xmlプレス
                hFrmH1280QFA_変更.hXml画面定義.Xml企画1 = mXml画面定義.Xml企画1
                hFrmH1280QFA_変更.hXml画面定義.Xml企画2 = mXml画面定義.Xml企画2
                hFrmH1280QFA_変更.hXml画面定義.Xml企画3 = mXml画面定義.Xml企画3
                hFrmH1280QFA_変更.hXml画面定義.Xml企画4 = mXml画面定義.Xml企画4
                hFrmH1280QFA_変更.hXml画面定義.Xml企画5 = mXml画面定義.Xml企画5
                hFrmH1280QFA_変更.hXml画面定義.Xml企画6 = mXml画面定義.Xml企画6
                hFrmH1280QFA_変更.hXml画面定義.Xml品番1 = mXml画面定義.Xml品番1
                hFrmH1280QFA_変更.hXml画面定義.Xml品番2 = mXml画面定義.Xml品番2
                hFrmH1280QFA_変更.hXml画面定義.Xml在庫数量 = mXml画面定義.Xml在庫数量
                hFrmH1280QFA_変更.hXml画面定義.Xml在庫下代 = mXml画面定義.Xml在庫下代
                hFrmH1280QFA_変更.hXml画面定義.Xml在庫上代 = mXml画面定義.Xml在庫上代
                hFrmH1280QFA_変更.hXml画面定義.Xml自由1 = mXml画面定義.Xml自由1
                hFrmH1280QFA_変更.hXml画面定義.Xml緊急登録 = mXml画面定義.Xml緊急登録
                hFrmH1280QFA_変更.hXml画面定義.Xml決済日付 = mXml画面定義.Xml決済日付
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価1 = mXml画面定義.Xml顧客売価1
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価2 = mXml画面定義.Xml顧客売価2
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価3 = mXml画面定義.Xml顧客売価3
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価4 = mXml画面定義.Xml顧客売価4
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価5 = mXml画面定義.Xml顧客売価5
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価6 = mXml画面定義.Xml顧客売価6
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価7 = mXml画面定義.Xml顧客売価7
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価8 = mXml画面定義.Xml顧客売価8
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価9 = mXml画面定義.Xml顧客売価9
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価10 = mXml画面定義.Xml顧客売価10
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価1S = mXml画面定義.Xml顧客売価1S
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価2S = mXml画面定義.Xml顧客売価2S
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価3S = mXml画面定義.Xml顧客売価3S
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価4S = mXml画面定義.Xml顧客売価4S
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価5S = mXml画面定義.Xml顧客売価5S
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価6S = mXml画面定義.Xml顧客売価6S
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価7S = mXml画面定義.Xml顧客売価7S
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価8S = mXml画面定義.Xml顧客売価8S
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価9S = mXml画面定義.Xml顧客売価9S
                hFrmH1280QFA_変更.hXml画面定義.Xml顧客売価10S = mXml画面定義.Xml顧客売価10S
                hFrmH1280QFA_変更.hXml画面定義.Xml発売日 = mXml画面定義.Xml発売日
                hFrmH1280QFA_変更.hXml画面定義.Xml締切日 = mXml画面定義.Xml締切日
                hFrmH1280QFA_変更.hXml画面定義.Xmlメモ = mXml画面定義.Xmlメモ
                hFrmH1280QFA_変更.hXml画面定義.Xml売上値引率 = mXml画面定義.Xml売上値引率
                hFrmH1280QFA_変更.hXml画面定義.Xml最小発注数 = mXml画面定義.Xml最小発注数
                hFrmH1280QFA_変更.hXml画面定義.Xml最大発注数 = mXml画面定義.Xml最大発注数
                hFrmH1280QFA_変更.hXml画面定義.Xml画像ファイル名 = mXml画面定義.Xml画像ファイル名
                hFrmH1280QFA_変更.hXml画面定義.Xml免税区分 = mXml画面定義.Xml免税区分
                hFrmH1280QFA_変更.hXml画面定義.Xml付与ポイント = mXml画面定義.Xml付与ポイント
                hFrmH1280QFA_変更.hXml画面定義.Xml発注区分 = mXml画面定義.Xml発注区分
                hFrmH1280QFA_変更.hXml画面定義.Xml発注単位 = mXml画面定義.Xml発注単位
                hFrmH1280QFA_変更.hXml画面定義.Xml発注停止 = mXml画面定義.Xml発注停止
                hFrmH1280QFA_変更.hXml画面定義.Xml発注点 = mXml画面定義.Xml発注点
                hFrmH1280QFA_変更.hXml画面定義.Xml適正在庫 = mXml画面定義.Xml適正在庫
                hFrmH1280QFA_変更.hXml画面定義.Xml帳票ヘッダーA = mXml画面定義.Xml帳票ヘッダーA
                hFrmH1280QFA_変更.hXml画面定義.Xmlプリンター = mXml画面定義.Xmlプリンター

                ' False makes the dialog editable, unlike the F9 path.
                hFrmH1280QFA_変更.gblnRead_only = False

                hFrmH1280QFA_変更.ShowDialog()

                ' The screen is reinitialised only when the dialog reports a saved change through
                ' gblnSetFlag. The store label visibility below is re-evaluated in either case.
                If hFrmH1280QFA_変更.gblnSetFlag = True Then
                    sub画面初期化()

                End If


                If gudt項目Data(2).intFlag = 1 And gudt項目Data(2).intColam > 0 Then
                    lblTenpo.Visible = False
                    lblTenpoNM.Visible = False
                Else
                    lblTenpo.Visible = True
                    lblTenpoNM.Visible = True
                End If

                hFrmH1280QFA_変更 = Nothing

                CntFP.cntsubFP_Disp(1)

        End Select

        e = 0

    End Sub

    Private Sub sub処理区分画面設定()
    End Sub
#End Region

#Region " ホームキー処理 "

    ''' <summary>
    ''' Opens the master picker for definition item intTag. The item's intColam gives the master
    ''' number passed in mintInMaster, and both extra conditions are cleared. The result is handled
    ''' here only for master 14, staff.
    ''' </summary>
    Private Sub subHome_Key_Down(ByVal intTag As Integer)

        Dim hMaster As frmMASTER_GET.mfrmMASTER_GET
        Dim intMaster As Integer

        'マスターの選択
        intMaster = gudt項目Data(intTag).intColam

        hMaster = New frmMASTER_GET.mfrmMASTER_GET

        With hMaster
            .mobjCmn = gobjCommDB
            'オラクル
            .mcnnMate = gobjCommDB.mcnnMate
            '条件なし
            .mblnInCond1_Flag = False
            .mstrInCond1_Name = ""
            .mlngInCond1_From = 0
            .mlngInCond1_To = 0
            '条件なし
            .mblnInCond2_Flag = False
            .mstrInCond2_Name = ""
            .mlngInCond2_From = 0
            .mlngInCond2_To = 0

            '条件セット
            .mintInMaster = intMaster
            .mintInKaisya = gintIni会社

            ' Keeps staff checks suppressed while the picker is open. It is cleared again only
            ' when a staff code is picked, or at the end of subTANTO_Get.
            mblnChk_Cancel = True

            intMaster = .mintInMaster

            If .mblnInCond1_Flag = True Then
                .Height = 500


                If .mblnInCond2_Flag = True Then
                    .Height = 525

                End If

            End If

            ' Modal, so the code below runs after the user closes the picker.
            .ShowDialog()

            If (.mblnOutFlag) Then
                Select Case .mintInMaster

                    Case 14                                                       '担当者

                        'ＣＤセット
                        CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_3) = Format(.mlngOutCD, "0000")
                        mblnChk_Cancel = False
                        ' Passing True means a staff entry with a non-zero password must pass the
                        ' password dialog before it is accepted.
                        subTANTO_Get(True)
                        '
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                        subFkey_Function()

                    Case 25                       'メーカーマスター

                End Select
            Else
                ' When the picker is closed without a choice for item 0, the saved key states are
                ' restored.
                If intTag = 0 Then
                    subFkey_Function()

                End If
            End If

        End With

        hMaster = Nothing


    End Sub

    ''' <summary>
    ''' Validates the staff code shown in the header only when mblnChk_Cancel is False. Found codes
    ''' are accepted directly when blnCheck is False. When blnCheck is True, a password is asked for
    ''' if the entry has a non-zero one. Unknown codes and wrong passwords reopen the picker, which
    ''' can call back into here. mblnERR_On stays True unless subTANTO_OK runs.
    ''' </summary>
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)

        Dim lngTANTO As Long
        Dim blnFound As Boolean

        mblnERR_On = True

        If mblnChk_Cancel = False Then

            ' Header text must convert to a number here, or CLng fails.
            lngTANTO = CLng(CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_3))

            '共通クラスへコピー
            gobjTanto.mintKAISYA = gintIni会社
            '取得したコードをセット
            gobjTanto.mlngCD = lngTANTO

            blnFound = gobjTanto.fncTANTO_Check()
            If blnFound = True Then

                If blnCheck = False Then

                    Call subTANTO_OK(lngTANTO)

                Else
                    'パスワード確認
                    If gobjTanto.mintPassWord = 0 Then
                        'パスワード無し
                        Call subTANTO_OK(lngTANTO)

                    Else
                        'パスワード取り出し
                        gobjPassWord.ShowDialog()
                        ' Compares the stored password number with the one entered in the shared
                        ' password dialog.
                        If gobjTanto.mintPassWord = gobjPassWord.mintPassWord Then
                            Call subTANTO_OK(lngTANTO)
                        Else
                            Call MsgBox("パスワードが違います。担当者入力できません")
                            mblnERR_On = True
                            Call subHome_Key_Down(0)
                        End If
                    End If
                End If
            Else
                ' Shows the not-registered message in the name field of the header and sends the
                ' user to the picker.
                CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_4) = "担当者未登録"
                mblnERR_On = True
                subHome_Key_Down(0)
            End If

        End If
        ' Always redraws the header and clears the cancel flag, including after a nested picker
        ' call.
        CntHP.mcntHP_Disp()
        mblnChk_Cancel = False

    End Sub

    ''' <summary>
    ''' Accepts a staff code. The code is shown as five digits, for example 42 becomes "00042". The
    ''' name, the global staff code and the level are updated, and the error flag is cleared.
    ''' </summary>
    Private Sub subTANTO_OK(ByVal lngTANTO As Long)

        CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_3) = Format(lngTANTO, "00000")
        CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_4) = gobjTanto.mstrTANTO_Name
        glngIni担当者 = lngTANTO
        gintIni担当Level = gobjTanto.mintLevel

        mblnERR_On = False
    End Sub

#End Region

    Private Sub mFrmH1280QFA_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The staff code, level and last CSV paths are stored in Xml初期設定 before psb共通終了 runs and
        ' before gobjCommDB is released. Moving these lines below the release would leave
        ' gobjCommDB as Nothing.
        gobjCommDB.Xml初期設定.Xml担当者 = Format(glngIni担当者, "00000")
        gobjCommDB.Xml初期設定.Xml担当Level = Format(gintIni担当Level, "0")
        gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast
        gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast = gstrIniCSV_READ_PATHLast

        '共通クラス解放
        gobjCommDB.psb共通終了()

        ' The connection is closed only when mblnDBOpen is True.
        If mblnDBOpen = True Then gobjCommDB.mcnnMate.Close()

        ' Every shared global object is set to Nothing. Code that runs after this form closes must
        ' not rely on these objects.
        gobjCommDB = Nothing
        gobjTenpo = Nothing
        gobjBumon = Nothing
        gobjTanto = Nothing
        gobjSiire = Nothing
        gobjSystm = Nothing
        gobjMaker = Nothing
        gobjClass = Nothing
        gobjHinban = Nothing
        gobjSname = Nothing
        gobjSyohn = Nothing
        gobjTaxMF = Nothing
        gobjSyohn_H = Nothing
        gobjPassWord = Nothing
        gobjJan = Nothing
        gFrm店舗選択 = Nothing

    End Sub

End Class
