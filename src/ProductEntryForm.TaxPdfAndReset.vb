' Handles four jobs for the product entry form: tax calculation for a line, choosing a PDF output
' file, resetting the screen, and holding one product record as strings for XML output.
' FncTAX_Comp finds the department's tax number and sales tax kind in gdtbBumon, then passes them
' to FncTaxSyori. FncTaxSyori picks a rate from gdtbTax by date and runs the shared gobj共通TAX
' calculator. SubBumonTaxkubn_Get_Update fills gintTaxBumon and gintTaxUKubn, the department and
' tax kind that a caller can hand to FncTAX_Comp. subPDFFile_Out sets the gobjCommDB dialog
' fields, runs the dialog, shows a status message and returns the status.
Option Explicit On

Imports System.Runtime.InteropServices

Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form

#Region "関数定義"

    ' ''*******************************************************************************
    ' ''     関 数 名 :  Private Function fncTAX_Comp(ByVal decSou As Decimal, _
    ' ''                                            ByVal intTaxFlag As Integer, _
    ' ''                                            ByVal intBumon As Integer) As Decimal
    ' ''     機能説明 :  仮税算出処理
    ' ''                 内税の場合:マイナス時の税を求める。
    ' ''     引    数 :  Decimal  : ByVal decSou     [I ] : 仮伝票データ 
    ' ''                 Integer  : ByVal intTaxFlag [I ] : 内税フラグ
    ' ''                 Integer  : ByVal intBumon  [I ] : 部門
    ' ''     戻 り 値 :  Decimal
    ' ''
    ' ''*******************************************************************************
    Private Function FncTAX_Comp(ByVal decSou As Decimal, _
                                        ByVal blnTAX As Boolean, _
                                        ByVal intBUMON As Integer, _
                                        ByVal inttaxkubn As Integer, _
                                        ByVal intDATE As Integer, _
                                        ByVal intKETA As Integer) As Decimal

        Dim intTaxNo As Integer
        Dim objKey(0) As Object
        Dim adrTAX As DataRow


        FncTAX_Comp = 0
        ' The digit setting goes into the shared calculator before any calculation, because
        ' FncTaxSyori never sets it. The value stays on gobj共通TAX for later calls too.
        gobj共通TAX.mintInKeta = intKETA            '// VER3.2 2013/12/16

        '//JAN税込 2014/03/05 Add Start -------------------------------
        objKey(0) = intBUMON
        ' Rows.Find needs a primary key on gdtbBumon and looks the department up by that key. If
        ' no row matches, the tax number falls back to 1 and the tax kind is forced to 0, whatever
        ' the caller passed, including 2 or 9.
        adrTAX = gdtbBumon.Rows.Find(objKey)
        If adrTAX Is Nothing Then
            intTaxNo = 1
            inttaxkubn = 0
        Else
            ' A caller tax kind of 9 means the department's own URITAX is used instead. For
            ' example, if 9 comes in and the row holds URITAX 2, FncTaxSyori returns decSou
            ' unchanged.
            intTaxNo = CInt(adrTAX("TAXNO"))

            '//部門伝票突き合せの場合
            If inttaxkubn = 9 Then
                ' //部門マスタの売上税区分をセット
                inttaxkubn = CInt(adrTAX("URITAX"))
            End If

        End If


        ' The two branches differ only in the inclusive/exclusive flag. Rounding always comes from
        ' the form field mintHasu, never from the caller.
        If blnTAX = True Then
            '// 内税
            FncTAX_Comp = FncTaxSyori(intDATE, intTaxNo, inttaxkubn, mintHasu, True, decSou)
        Else
            '// 外税
            FncTAX_Comp = FncTaxSyori(intDATE, intTaxNo, inttaxkubn, mintHasu, False, decSou)
        End If

    End Function

    ' ''*******************************************************************************
    ' ''     関 数 名 :  Private Function fncTaxSyori(ByVal intDate As Integer, _
    ' ''                                              ByVal intTaxNo As Integer, _
    ' ''                                              ByVal intTaxKubn As Integer, _
    ' ''                                              ByVal intHasu As Integer, _
    ' ''                                              ByVal blnIN As Boolean, _
    ' ''                                              ByVal decSouData As Decimal) As Decimal
    ' ''     機能説明 :  消費税計算処理
    ' ''
    ' ''     引    数 :  Integer : ByVal intDate    [I ] : 処理日付 
    ' ''                 Integer : ByVal intTaxNo   [I ] : 適用税№
    ' ''                 Integer : ByVal intTaxKubn [I ] : 税区分
    ' ''                 Integer : ByVal intHasu    [I ] : 端数処理
    ' ''                 Boolean : ByVal blnIN      [I ] : 内外税区分
    ' ''                 Decimal : ByVal decSouData [I ] : 計算対象金額
    ' ''                                                  (税抜き、又は税込み金額)
    ' ''     戻 り 値 :  Decimal 税抜き、又は、税込み金額
    ' ''
    ' ''*******************************************************************************
    Private Function FncTaxSyori(ByVal intDate As Integer, _
                                        ByVal intTaxNo As Integer, _
                                        ByVal intTaxKubn As Integer, _
                                        ByVal intHasu As Integer, _
                                        ByVal blnIN As Boolean, _
                                        ByVal decSouData As Decimal) As Decimal

        Dim decWRITU As Decimal    ' //適用税率
        Dim decRtnData As Decimal
        Dim rec税 As DataRow               '消費税マスタRecordObject

        ' The result starts as the input amount. A tax kind of 2 returns that amount before the
        ' tax master is read at all.
        decRtnData = decSouData

        ' //基本税込の場合は処理せずにリターンする
        If intTaxKubn = 2 Then Return decSouData
        ' //消費税マスタの読込み

        Dim objKey(0) As Object
        objKey(0) = intTaxNo
        ' If the tax number has no row in gdtbTax, the lookup is retried with number 1. If number
        ' 1 is also missing, decWRITU keeps its default 0 and the calculator still runs, with a
        ' zero rate.
        rec税 = gdtbTax.Rows.Find(objKey)
        If rec税 Is Nothing Then
            objKey(0) = 1
            rec税 = gdtbTax.Rows.Find(objKey)
            If rec税 IsNot Nothing Then
                ' A ZDATE of 0 means no switch date, so RITU1 applies. Otherwise RITU1 applies
                ' while the processing date is before ZDATE, and RITU2 applies on or after it. For
                ' example, with ZDATE 20191001, intDate 20190930 gives RITU1 and intDate 20191001
                ' gives RITU2.
                If (CInt(rec税("ZDATE")) = 0) Or (CInt(rec税("ZDATE")) > intDate) Then
                    '//旧税率
                    decWRITU = CInt(rec税("RITU1"))
                Else
                    '//新税率
                    decWRITU = CInt(rec税("RITU2"))
                End If
            End If
        Else
            ' The same date rule as the fallback branch, applied to the row found for the
            ' requested tax number.
            If (CInt(rec税("ZDATE")) = 0) Or (CInt(rec税("ZDATE")) > intDate) Then
                '//旧税率
                decWRITU = CInt(rec税("RITU1"))
            Else
                '//新税率
                decWRITU = CInt(rec税("RITU2"))
            End If
        End If


        ' The calculator's in/out fields swap roles by mode. Tax-inclusive loads the amount into
        ' mdecTAXOutData and reads mdecTAXInData after subTAXIN. Tax-exclusive does the reverse
        ' with subTAXOut. The amount, rounding mode and rate must all be set before the sub is
        ' called.
        If blnIN = True Then
            '//内税の場合
            With gobj共通TAX
                .mdecTAXOutData = decSouData
                .mintInType = intHasu
                .mintTAX = decWRITU
                .subTAXIN()
                decRtnData = gobj共通TAX.mdecTAXInData
            End With

        Else
            '//外税の場合
            With gobj共通TAX
                .mdecTAXInData = decSouData
                .mintInType = intHasu
                .mintTAX = decWRITU
                .subTAXOut()
                decRtnData = gobj共通TAX.mdecTAXOutData
            End With
        End If


        ' The result is the calculator's output, or the untouched input when the tax kind was 2.
        FncTaxSyori = decRtnData

    End Function

#End Region

#Region "プロシージャー定義"

    ' ''*******************************************************************************
    ' ''     関 数 名 :  Private Sub SubBumonTaxkubn_Get_Update(ByVal intLine As Integer)
    ' ''     機能説明 :  部門、売上税区分の更新・取得処理
    '' '
    ' ''     引    数 : Integer : ByVal intLine        [I ] : 処理対象のデータ行
    ' ''
    ' ''     備    考 : 商品マスタの税区分登録 1
    ' ''       :        gintTaxBumon:サーバからおくられてきた伝票の部門が更新されている
    ' ''       :                    :場合その部門をグローバル変数に格納する。
    ' ''       :                    :ただし空行の場合は商品マスタに登録されている
    ' ''       :                    :部門データをグローバル変数に格納する。										
    ' ''       :        gintTaxUkubn :サーバからおくられてきた伝票の売上税区分が
    ' ''       :                    :更新されている場合その売上税区分をグローバル変数に格納する。
    ' ''       :                    :ただし空行の場合は商品マスタに登録されている
    ' ''       :                    :売上税区分データをグローバル変数に格納する。										
    ' ''*******************************************************************************
    Private Sub SubBumonTaxkubn_Get_Update(ByVal intline As Integer)

        '// 商品マスタにあるリアルタイムの部門・売上税区分をセットする
        With gobjSyohn
            ' The shared product buffer is cleared first, so no key or result from an earlier call
            ' carries over. Then slot 0 gets company, store and code from line intline of
            ' gudtSYOHN.
            Call .sub商品_Clear_All()
            .mudtSYOHN(0).mintKAISYA = gintIni会社
            .mudtSYOHN(0).mintTENPO = gudtSYOHN(intline).mintTENPO
            .mudtSYOHN(0).mlngCD = gudtSYOHN(intline).mlngCD

            ' When the product master record is found, its values land in .mudtSYOHN(0). Item
            ' flags 8 and 15 decide whether the slip's value or the master's value wins.
            If .fnc商品_get = True Then    '//データがある場合

                'INI部門更新チェック
                If gudt項目Data(8).intFlag = 1 Then    '部門が伝票の値に更新されるorShift+F4
                    '//商品マスタの部門ではなく、サーバからおくられてきた値をセットする。
                    gintTaxBumon = gudtSYOHN(intline).mintBUMON
                Else
                    '//空の場合はマスタをセットする
                    gintTaxBumon = .mudtSYOHN(0).mintBUMON
                End If

                'INI売上税区分更新チェック
                If gudt項目Data(15).intFlag = 1 Then    '借方科目が伝票の値に更新されるorShift+F4
                    '//商品マスタの値ではなく、サーバからおくられてきた値をセットする。
                    gintTaxUKubn = gudtSYOHN(intline).mintURITAX
                Else
                    '//空の場合はマスタをセットする
                    gintTaxUKubn = .mudtSYOHN(0).mintURITAX
                End If

            Else    '// データがない場合

                'INI部門更新チェック
                If gudt項目Data(8).intFlag = 1 Then    '部門が伝票の値に更新されるorShift+F4
                    '//サーバからおくられてきた伝票の部門をセットする。
                    gintTaxBumon = gudtSYOHN(intline).mintBUMON
                Else
                    ' If the product is not in the master and flag 8 is not 1, the department
                    ' becomes 0. Unless gdtbBumon has a row keyed 0, FncTAX_Comp would then use
                    ' tax number 1 and tax kind 0.
                    gintTaxBumon = 0
                End If

                'INI売上税区分更新チェック
                If gudt項目Data(15).intFlag = 1 Then    '借方科目が伝票の値に更新されるorShift+F4
                    '//サーバからおくられてきた伝票の売上税区分をセットする
                    gintTaxUKubn = gudtSYOHN(intline).mintURITAX
                Else
                    ' The same rule for the sales tax kind: with no master record and flag 15 not
                    ' 1, it becomes 0.
                    gintTaxUKubn = 0
                End If

            End If
        End With

    End Sub

    ' ''*******************************************************************************
    ' ''     機 能 名 : Private Function subPDFFile_Out() As Integer
    ' ''     機能説明 : PDFファイル出力処理
    ' ''                 (帳票ファイル作成処理)
    ' ''                 帳票はデータベースからのデータ作成（日別単位）
    ' ''     引    数 : なし
    ' ''     備    考 : 
    ' ''  
    ' ''*******************************************************************************
    Private Function subPDFFile_Out() As Integer

        '/***** ＣＳＶファイル出力のパスを取得する (START) *****/
        ''・ タイトル設定
        gobjCommDB.mstrCSV_Write_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "ＰＤＦ書出し"

        ''・ パス設定
        gobjCommDB.mstrCSV_Write_Path = gstrIniPDF_PATH

        ''・ デフォルトファイル名をセット
        gobjCommDB.mstrCSV_Write_Name = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & ".PDF"

        ''・ ファイルフィルタセット
        gobjCommDB.mstrCSV_Write_Filter = "PDFファイル(*.pdf)|*.PDF"
        ' The title and default file name are built from gHeaderTitle with full-width and
        ' half-width spaces removed. For example, "商品 登録" becomes "商品登録ＰＤＦ書出し" as the title and
        ' "商品登録_" plus gstrPGMID plus ".PDF" as the name. The check extension ".PDF" goes to the
        ' common dialog.
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".PDF"

        ''・ 共通メイン処理関数よりパス取得（CSV）
        gobjCommDB.pfcCSV_Write_Main()
        Dim strFileName As String
        strFileName = gobjCommDB.mstrCSV_Write_File_Name

        '/************************************************/
        Select Case gobjCommDB.mintCSV_Write_Status

            ' Each status maps to one message ID. The message text is replaced only when
            ' FncGET_MSG succeeds; otherwise the previous text in CntFP is shown again. Display
            ' slot 5 is the message area.
            Case 0 ' 取消・バツ
                If gobjCommDB.FncGET_MSG(29, 29) = True Then
                    CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                End If
                CntFP.cntsubFP_Disp(5)

            Case 1 ' チェックエラー
                If gobjCommDB.FncGET_MSG(21, 21) = True Then
                    CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                End If
                CntFP.cntsubFP_Disp(5)

            Case 2 ' 上書き確認エラー
                If gobjCommDB.FncGET_MSG(22, 22) = True Then
                    CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                End If
                CntFP.cntsubFP_Disp(5)

            ' Any status other than 0, 1 or 2 falls here, so any other value gets message 20.
            Case Else ' 返却
                If gobjCommDB.FncGET_MSG(20, 20) = True Then
                    CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                End If
                CntFP.cntsubFP_Disp(5)

        End Select
        ' The raw dialog status is returned, so the caller decides whether to go on and write the
        ' PDF.
        Return gobjCommDB.mintCSV_Write_Status

    End Function

#End Region


    Public Sub sub画面初期化()

        ' When item 2's flag is 1, the store labels are hidden. Nothing here makes them visible
        ' again, so they stay hidden for the life of the form.
        If gudt項目Data(2).intFlag = 1 Then

            lblTenpo.Visible = False
            lblTenpoNM.Visible = False
        End If

        ''//タイトル
        lblTiTle.Text = Trim(gstrH1280QFATitle)

        ' The line-type and header notes reflect gint1LineFlag and gint2LineFlag. The type name is
        ' appended only when gstr種別 is not empty.
        If gint1LineFlag = 1 Then
            If gstr種別 = "" Then
                lbl種別.Text = "種別の行があります。"
            Else
                lbl種別.Text = "種別の行があります。種別は : " & gstr種別 & " です。 "
            End If
        Else
            lbl種別.Text = "種別の行はありません。"
        End If

        If gint2LineFlag = 1 Then
            lblヘッド.Text = "ヘッドの行があります。"
        Else
            lblヘッド.Text = "ヘッドの行はありません。"
        End If

        ' The file path and every count label are blanked, so a reset screen never shows totals
        ' from an earlier import.
        txtCSV_File.Text = ""

        lblRead_Co.Text = ""
        lblOK_Co.Text = ""
        lblNG_Co.Text = ""
        lblTenpoNM.Text = ""
        lblSyori_Co.Text = ""
        lblTouroku_ICo.Text = ""
        lblTouroku_UCo.Text = ""
        '2016/10 インストア項目追加
        lblLastSiireCo.Text = ""
        lblHinbanCo.Text = ""

        ' The store selector gets its caption, and subProc_Ｇ全解除 is called on it.
        gFrm店舗選択.mstr名称 = "対象店舗自由"
        gFrm店舗選択.subProc_Ｇ全解除()

        ' Entries in Fkey are set to True or False and only take effect once subFkey_Function runs
        ' below. Any index not listed keeps its earlier value.
        Fkey(1) = True         '商品リストFJ '2013/08/27
        Fkey(3) = True         'CSV取り込み
        Fkey(5) = False
        Fkey(6) = False
        Fkey(7) = False
        Fkey(8) = False
        Fkey(10) = False
        Fkey(9) = True      '終了
        Fkey(11) = True
        Fkey(12) = False
        Fkey(13) = True
        Fkey(17) = True
        Fkey(21) = True

        '//Fkeyセット Fkey()

        Call subFkey_Function()

        ' The message is cleared with display slot 5, and both progress values are zeroed with
        ' slot 6.
        CntFP.mcntFPstrMsg = ""
        CntFP.cntsubFP_Disp(5)

        CntFP.mcntFPintPbar(0) = 0
        CntFP.mcntFPintPbar(1) = 0
        CntFP.cntsubFP_Disp(6)

        ''' 最終仕入日の表示　2012.12.05
        ''' 品番表示追加　2013.04.17
        If gintIni最終仕入Set = 1 Then
            ' The last-purchase and item-number labels are only ever switched on here, driven by
            ' their settings. Turning a setting off does not hide labels that are already visible.
            lblLastSiire.Visible = True
            lblLastSiireCo.Visible = True
        End If
        If gintHinban_Syori = 1 Then
            lblHinban.Visible = True
            lblHinbanCo.Visible = True
        End If

    End Sub

#Region " [ 構造体   ]============================================================================"

    ''' (オフライン時に使用)XMLへの書き込み用構造体
    Structure XmlData
        ''' <summary>
        ''' Every field is a String, so numbers, dates and codes are held as text. Converting them
        ''' is up to whoever fills or reads the structure.
        ''' </summary>
        Dim Xml名称 As String
        Dim Xmlタイトル As String
        Dim Xml種別 As String
        Dim Xmlヘダー As String

        Dim Xml店舗 As String
        Dim Xml商品 As String
        Dim Xmlサブ As String
        Dim Xml漢字 As String
        Dim Xmlカナ As String
        Dim Xml規格 As String
        Dim Xml部門 As String
        Dim Xmlメーカー As String
        Dim Xmlクラス As String
        Dim Xmlレポ As String
        Dim Xml品番 As String
        Dim Xmlカラー As String
        Dim Xmlサイズ As String
        Dim Xml税売上 As String
        Dim Xml税仕入 As String
        Dim Xml委託 As String
        Dim Xmlセット As String
        Dim Xml値引1 As String
        Dim Xml値引2 As String
        Dim Xmlポイント As String
        Dim Xmlミックス As String
        Dim Xml棚番 As String
        Dim Xml担当者 As String

        Dim Xml酒級 As String
        Dim Xml度数 As String
        Dim Xml容量 As String
        Dim Xml入り数 As String
        Dim Xml単位 As String

        ''' <summary>
        ''' The price fields come in pairs: a name ending in 込 holds the tax-included value next to
        ''' its plain counterpart, for the main price, the sale price and supplier slots 1 and 2.
        ''' </summary>
        Dim Xml定価 As String
        Dim Xml移動平均 As String
        Dim Xml仕入先 As String
        Dim Xml売価込 As String
        Dim Xml売価 As String
        Dim Xml原価込 As String
        Dim Xml原価 As String
        Dim Xml特売価込 As String
        Dim Xml特売価 As String
        Dim Xml特原価込 As String
        Dim Xml特原価 As String
        Dim Xml仕入先1 As String
        Dim Xml売価1込 As String
        Dim Xml売価1 As String
        Dim Xml原価1込 As String
        Dim Xml原価1 As String
        Dim Xml仕入先2 As String
        Dim Xml売価2込 As String
        Dim Xml売価2 As String
        Dim Xml原価2込 As String
        Dim Xml原価2 As String

        'オプション項目追加
        Dim Xml顧客単価1 As String
        Dim Xml顧客単価2 As String
        Dim Xml顧客単価3 As String
        Dim Xml最終売上 As String
        Dim Xml最初仕入 As String
        Dim Xml最終仕入 As String
        Dim Xmlカラー番 As String
        Dim Xmlサイズ番 As String
        Dim Xml季節 As String
        Dim Xml原価金額 As String
        Dim Xmlプレス As String
        Dim Xml企画1 As String
        Dim Xml企画2 As String
        Dim Xml企画3 As String
        Dim Xml企画4 As String
        Dim Xml企画5 As String
        Dim Xml企画6 As String
        Dim Xml品番1 As String
        Dim Xml品番2 As String
        Dim Xml在庫数量 As String
        Dim Xml在庫下代 As String
        Dim Xml在庫上代 As String
        Dim Xml自由1 As String
        Dim Xml緊急登録 As String
        Dim Xml決済日付 As String
        ''' <summary>
        ''' Customer prices 1 to 10 each have a matching S field alongside.
        ''' </summary>
        Dim Xml顧客売価1 As String
        Dim Xml顧客売価1S As String
        Dim Xml顧客売価2 As String
        Dim Xml顧客売価2S As String
        Dim Xml顧客売価3 As String
        Dim Xml顧客売価3S As String
        Dim Xml顧客売価4 As String
        Dim Xml顧客売価4S As String
        Dim Xml顧客売価5 As String
        Dim Xml顧客売価5S As String
        Dim Xml顧客売価6 As String
        Dim Xml顧客売価6S As String
        Dim Xml顧客売価7 As String
        Dim Xml顧客売価7S As String
        Dim Xml顧客売価8 As String
        Dim Xml顧客売価8S As String
        Dim Xml顧客売価9 As String
        Dim Xml顧客売価9S As String
        Dim Xml顧客売価10 As String
        Dim Xml顧客売価10S As String
        Dim Xml発売日 As String
        Dim Xml締切日 As String
        Dim Xmlメモ As String
        Dim Xml売上値引率 As String
        Dim Xml最小発注数 As String
        Dim Xml最大発注数 As String
        Dim Xml画像ファイル名 As String
        Dim Xml免税区分 As String
        Dim Xml付与ポイント As String
        Dim Xml発注区分 As String
        Dim Xml発注単位 As String
        Dim Xml発注停止 As String
        Dim Xml発注点 As String
        Dim Xml適正在庫 As String
        Dim Xml帳票ヘッダーA As String
        Dim Xmlプリンター As String

    End Structure

#End Region


End Class
