' Runs when the form loads and prepares the shared state the rest of the program reads. It fixes
' the form's frame, runs the common start routine, and opens or reuses a database connection,
' ending the process with a message if either step fails. The one connection and the gobjCommDB
' object are then handed to each helper object and to the store-selection form. The helpers must
' be wired before the lookups further down can use them. Next it records the start date and time
' and copies the XML initial settings into globals. Finally it reads flags from name-master
' records keyed by company, main code 999 and a sub code, leaving each flag at 0 when its record
' is not found.
Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

#End Region

    '*******************************************************************************
    ' 関数名 : Load
    ' 機能   : フォームロード時処理（初期データ取得）
    '
    ' 返り値 : なし
    '
    ' 機能説明 : フォームロード時処理（初期データ取得）
    ' 　CommBDクラス初期設定
    ' 　初期設定取得:XML⇒ModMainの変数に代入
    ' 　システム情報取得
    ' 　画面情報取得
    '　 変数初期設定
    ' 引数 : sender As System.Object
    ' --- : e As System.EventArgs
    '
    ' 備考 :
    '*******************************************************************************
    Private Sub mFrmH1280QFA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        gstrVER = "Ver " & Me.ProductVersion

        ' Hides the control box, blanks the title and fixes the border, so the user cannot close
        ' or resize the window from its frame.
        ControlBox = False
        Text = " "
        SizeGripStyle = Windows.Forms.SizeGripStyle.Hide
        FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D

        gstrAPL_PATH = Application.StartupPath
        ' The path is set before the start routine is called, so it is in place when that routine
        ' runs.
        gobjCommDB.mstrPATH = gstrAPL_PATH


        '//////////////
        ' 共通変数設定 '
        '//////////////

        ' 開始処理
        If gobjCommDB.pfc共通開始() = False Then
            ' End stops the whole process at once, so nothing below runs and no cleanup handlers
            ' are raised.
            MsgBox("プログラム開始できませんでした。強制終了いたします。")
            End
        End If

        ' データベース接続
        If mcnnMate.State = ConnectionState.Closed Then
            ' A connection is opened only when the form's own one is closed.
            If gobjCommDB.pfcDBOpen() = False Then
                MsgBox("データベースに接続できませんでした。強制終了いたします。")
                End
            End If

            'コネクションオープン
            mcnnMate = gobjCommDB.mcnnMate
            ' True marks that this form opened the connection itself.
            mblnDBOpen = True
        Else
            ' An already open connection is pushed into gobjCommDB instead, and the flag records
            ' that this form did not open it.
            gobjCommDB.mcnnMate = Me.mcnnMate
            Me.mblnDBOpen = False
        End If

        'commDB初期設定
        gobjTenpo.mcnnMate = gobjCommDB.mcnnMate
        gobjBumon.mcnnMate = gobjCommDB.mcnnMate
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate
        gobjSiire.mcnnMate = gobjCommDB.mcnnMate
        gobjSystm.mcnnMate = gobjCommDB.mcnnMate
        gobjMaker.mcnnMate = gobjCommDB.mcnnMate
        gobjClass.mcnnMate = gobjCommDB.mcnnMate
        gobjHinban.mcnnMate = gobjCommDB.mcnnMate
        gobjSname.mcnnMate = gobjCommDB.mcnnMate
        gobjSyohn.mcnnMate = gobjCommDB.mcnnMate
        gobjSyohnpr.mcnnMate = gobjCommDB.mcnnMate
        gobjLastSiire.mcnnMate = gobjCommDB.mcnnMate
        gobjSyohn_H.mcnnMate = gobjCommDB.mcnnMate
        gobjTaxMF.mcnnMate = gobjCommDB.mcnnMate
        gFrm店舗選択.mcnnMate = gobjCommDB.mcnnMate

        ' Every helper gets the same connection object, so they all work through one session.
        gobjSyohn配列.mcnnMate = gobjCommDB.mcnnMate

        ' The helpers also share the one gobjCommDB instance, so state it holds, such as the XML
        ' settings and system date, is the same for all of them.
        gobjTenpo.mobjcommDB = gobjCommDB
        gobjBumon.mobjcommDB = gobjCommDB
        gobjTanto.mobjcommDB = gobjCommDB
        gobjSiire.mobjcommDB = gobjCommDB
        gobjSystm.mobjcommDB = gobjCommDB
        gobjMaker.mobjcommDB = gobjCommDB
        gobjClass.mobjcommDB = gobjCommDB
        gobjHinban.mobjcommDB = gobjCommDB
        gobjSname.mobjcommDB = gobjCommDB
        gobjSyohn.mobjcommDB = gobjCommDB
        gobjSyohnpr.mobjcommDB = gobjCommDB
        gobjLastSiire.mobjcommDB = gobjCommDB
        gobjTaxMF.mobjcommDB = gobjCommDB
        gobjSyohn_H.mobjcommDB = gobjCommDB

        gFrm店舗選択.gobjcommDB = gobjCommDB
        gobjSyohn配列.mobjcommDB = gobjCommDB

        'システム日付取得
        gobjCommDB.pfcGetSysdate()
        ' The date and time are captured once at load, from the values pfcGetSysdate stores on
        ' gobjCommDB.
        gintSTART_Date = gobjCommDB.mintSYSDATE
        gintSTART_Time = gobjCommDB.mintSYSDATE_Time

        'ユーザーが設定した情報として取得
        gintIni会社 = CInt(gobjCommDB.Xml初期設定.Xml会社)
        ' CInt, CLng and CBool throw on text they cannot convert, and nothing here catches that,
        ' so a malformed XML setting stops the load.
        gintIni店舗 = CInt(gobjCommDB.Xml初期設定.Xml店舗)
        gstrIni名称 = gobjCommDB.Xml初期設定.Xml名称
        gintIni端末 = CInt(gobjCommDB.Xml初期設定.Xml端末)
        gstrIni端末名称 = gobjCommDB.Xml初期設定.Xml端末名称
        glngIni担当者 = CLng(gobjCommDB.Xml初期設定.Xml担当者)
        gintInt複数起動 = CInt(gobjCommDB.Xml初期設定.Xml複数起動)
        gstrIniオラクル = gobjCommDB.Xml初期設定.Xmlオラクル
        gstrIniCSV_READ_PATH = gobjCommDB.Xml初期設定.XmlCSV_READ_PATH
        gstrIniCSV_READ_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast
        gintIniCSV_READ_Last = CInt(gobjCommDB.Xml初期設定.XmlCSV_READ_Last)
        gstrIniCSV_WRITE_PATH = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH
        gstrIniCSV_WRITE_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast
        gintIniCSV_WRITE_Last = CInt(gobjCommDB.Xml初期設定.XmlCSV_WRITE_Last)
        gstrIniEXCEL_PATH = gobjCommDB.Xml初期設定.XmlEXCEL_PATH
        gstrIniPDF_PATH = gobjCommDB.Xml初期設定.XmlPDF_PATH
        gstrIniLOG_PATH = gobjCommDB.Xml初期設定.XmlLOG_PATH
        gstrIniLOG = gobjCommDB.Xml初期設定.XmlLOG
        gintIni端末Level = CInt(gobjCommDB.Xml初期設定.Xml端末Level)
        gintIni担当Level = CInt(gobjCommDB.Xml初期設定.Xml担当Level)
        gintIniメンテMode = CInt(gobjCommDB.Xml初期設定.XmlメンテMode)
        gblnIni実行chk = CBool(gobjCommDB.Xml初期設定.Xml実行チェック)
        gintIniSuperPassWord = CInt(gobjCommDB.Xml初期設定.XmlSuperPassWord)
        gintIniPrintNo = CInt(gobjCommDB.Xml初期設定.XmlPrintNo)

        gintIni検索 = CInt(gobjCommDB.Xml初期設定.Xml検索)
        gintIni処理店舗 = CInt(gobjCommDB.Xml初期設定.Xml処理店舗)
        gstrIniプリンター = gobjCommDB.Xml初期設定.Xmlプリンター
        gintIni週開始曜日 = CInt(gobjCommDB.Xml初期設定.Xml週開始曜日)
        gintIni下代表示 = CInt(gobjCommDB.Xml初期設定.Xml下代表示)
        gintIniTotalPage = CInt(gobjCommDB.Xml初期設定.XmlTotalPage)
        gintIni最終仕入Set = CInt(gobjCommDB.Xml初期設定.Xml最終仕入Set)

        '商品名称・変更履歴使用確認'
        gintInI商品変更履歴 = 0

        ' Each lookup below fills slot 0 with company, main 999 and a sub code, then calls
        ' fncその他名_get. Only a True result overwrites the default that was set just before.
        With gobjSname

            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 32

            If .fncその他名_get = True Then
                ' The flag comes from VALUE1 of the record with sub 32, truncated to an integer.
                gintInI商品変更履歴 = CInt(.mudtSNAME(0).mdecVALUE1)
            End If

        End With

        'JANヘッド'
        gintJAN_Head = 0

        With gobjSname

            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 83

            .mudtSNAME(0).mlngSUB = 48

            ' The lookup runs with the sub code last assigned, which is 48.
            If .fncその他名_get = True Then
                gintJAN_Head = CInt(.mudtSNAME(0).mdecVALUE1)
            End If

        End With

        '自動計算処理'
        gintAutoTaxInOut_In = 0      'オートが行分で内外税対応('1-YES 0-NO
        gintAutoTaxInOut_Up = 0      'オートで売単価の値上げ対応してるか
        With gobjSname

            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 227

            If .fncその他名_get = True Then
                ' One record supplies two flags: VALUE1 for tax in/out handling and VALUE2 for the
                ' unit-price raise.
                gintAutoTaxInOut_In = CInt(.mudtSNAME(0).mdecVALUE1)
                gintAutoTaxInOut_Up = CInt(.mudtSNAME(0).mdecVALUE2)
            End If

        End With

        'システムマスター取得'
        mintHasu = 0            '表示端数'

        With gobjSystm

            .subシステム_Clear_All()

            .mudtSYSTM(0).mintKAISYA = gintIni会社

            ' The system master is keyed by company only.
            If .fncシステム_get = True Then

                ' mintHasu is a form field, not a global, and stays 0 when no system record is
                ' found.
                mintHasu = .mudtSYSTM(0).mintHASU

            End If
        End With

        'マスター売単価の値上げ／値下げ計算 対応'
        gintUpCommaSyori = 0

        With gobjSname

            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 228

            If .fncその他名_get = True Then
                ' Sub 228 supplies the raise/lower price calculation setting.
                gintUpCommaSyori = CInt(.mudtSNAME(0).mdecVALUE1)
            End If

        End With

        '商品マスター登録・更新モード'
        gintHinban_Syori = 0
        gintHinban_Update = 0

        With gobjSname

            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 275

            If .fncその他名_get = True Then
                ' Sub 275 gives both the registration mode (VALUE1) and the update mode (VALUE2).
                gintHinban_Syori = CInt(.mudtSNAME(0).mdecVALUE1)
                gintHinban_Update = CInt(.mudtSNAME(0).mdecVALUE2)
            End If

        End With

        '売変対応'
        gintBUMON_TAX = 0
        gintBUMON_PBAISU = 0

        With gobjSname

            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 284

            If .fncその他名_get = True Then
                ' Sub 284 supplies two settings: VALUE1 into gintBUMON_TAX and VALUE2 into
                ' gintBUMON_PBAISU.
                gintBUMON_TAX = CInt(.mudtSNAME(0).mdecVALUE1)
                gintBUMON_PBAISU = CInt(.mudtSNAME(0).mdecVALUE2)
            End If

        End With

        '店舗固定使用フラグ'
        gint店舗固定 = 0

        With gobjSname

            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 40

            If .fncその他名_get = True Then
                ' The fixed-store flag comes from sub 40 and is the last value set before the form
                ' is shown.
                gint店舗固定 = CInt(.mudtSNAME(0).mdecVALUE1)
            End If

        End With

    End Sub

End Class
