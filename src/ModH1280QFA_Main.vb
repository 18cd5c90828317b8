' Holds the shared state of program H1280QFA and one text helper. It provides the Oracle
' connection, the helper objects, cached DataTables, screen colours and mode captions, and an
' array of product records. It also keeps report header data, per-item input metadata with
' parallel control arrays, settings values, run counters and command codes. Every field is Public
' in a Module, so any form reads and writes the same instance. The report form picks its path from
' gintPrintType, gstrPrinterNm, gstrIniプリンター, gintIniTotalPage, gHeaderTitle and glngIni担当者.
' Callers must fill these in before opening that form.
Option Strict Off
Option Explicit On

Imports Oracle.DataAccess.Client
Imports System.Data
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports System.Text
Imports GrapeCity.ActiveReports.SectionReportModel

Module ModH1280QFA_Main

#Region "クラス宣言 "
    '共通クラス
    Public gobjCommDB As New clsCommDB.mclsCommDB 'DB関連

    ''' <summary>
    ''' Created with no connection string, so a ConnectionString has to be assigned before Open
    ''' succeeds; every module member that talks to Oracle shares this one object.
    ''' </summary>
    Public mcnnMate As New OracleConnection               'DB接続

    ''' <summary>
    ''' gstrPGMID carries the same program code as this module's name, and gstrVER starts empty.
    ''' </summary>
    Public gstrName As String = "NNS_MATE"
    Public gstrVER As String = ""
    Public gstrPGMID As String = "H1280QFA"

#End Region

#Region "クラス宣言 "
    '共通クラス
    Public gobjTenpo As New clsTENPO.mclsTENPO
    Public gobjBumon As New clsBUMON.mclsBUMON
    Public gobjTanto As New clsTANTO.mclsTANTO
    Public gobjSystm As New clsSYSTM.mclsSYSTM
    Public gobjMaker As New clsMAKER.mclsMAKER
    Public gobjClass As New clsCLASS.mclsCLASS
    Public gobjHinban As New clsHINBAN.mclsHINBAN
    Public gobjSname As New clsSNAME.mclsSNAME
    Public gobjSiire As New clsSIIRE.mclsSIIRE
    Public gobjSyohn As New clsSYOHN.ProductDb
    Public gobjSyohnpr As New clsSYOHNPR.mclsSYOHNPR
    Public gobjLastSiire As New ClsLASTSIIRE.mclsLastSiire
    Public gobjSyohn_H As New clsSYOHN_H.mclsSYOHN_H

    Public gobjTaxMF As New clsTAXMF.mclsTAXMF


    Public gobj共通TAX As New cls共通.mclsTAX
    Public gobjPassWord As New cls共通.mFrmPassWord

    Public gobjJan As New cls共通.mClsＪＡＮ管理
    Public gFrm店舗選択 As New Frm店舗選択.mFrm店舗選択

    Public gobjSyohn配列 As New clsSYOHN配列.mclsSYOHN配列

    Public gobj画面 As New cls画面.mcls画面
#End Region

#Region "共通変数宣言 "

    '共通関数用 *
    Public gintSyohn_Max As Integer = 110

    ''' <summary>
    ''' These tables start empty with no columns, and each is filled only when code assigns or loads
    ''' it.
    ''' </summary>
    Public gdtbTenpo As New DataTable
    Public gdtbBumon As New DataTable
    Public gdtbMaker As New DataTable
    Public gdtbClass As New DataTable
    Public gdtbSiire As New DataTable
    Public gdtbHinban As New DataTable
    Public gdtbTanto As New DataTable
    Public gdtbSname As New DataTable
    Public gdtbTax As New DataTable
    Public gdtbSyohn As New DataTable
    Public gdtbSyohnH As New DataTable

    '画面カラー
    Public gcolFフリー As System.Drawing.Color = System.Drawing.Color.Black                         'F フリー
    Public gcolF新規 As System.Drawing.Color = System.Drawing.Color.FromArgb(40, 255, 40)             'F 新規
    Public gcolF変更 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 130, 0)              'F 変更
    Public gcolF削除 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 0, 130)              'F 削除
    Public gcolF印字 As System.Drawing.Color = System.Drawing.Color.FromArgb(0, 130, 255)              'F 印字

    Public gcolBフリー As System.Drawing.Color = System.Drawing.Color.FromArgb(235, 235, 235)           'B フリー
    Public gcolB新規 As System.Drawing.Color = System.Drawing.Color.FromArgb(190, 255, 190)            'B 新規
    Public gcolB変更 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 255, 190)            'B 変更
    Public gcolB削除 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 190, 255)            'B 削除
    Public gcolB印字 As System.Drawing.Color = System.Drawing.Color.FromArgb(190, 255, 255)            'B 印字
    Public gstrフリー処理 As String = ""
    Public gstr新規処理 As String = "[ 新規処理 ]"
    Public gstr変更処理 As String = "[ 変更処理 ]"
    Public gstr削除処理 As String = "[ 削除処理 ]"
    Public gstr印字処理 As String = "[ 出力処理 ]"

    ''' <summary>
    ''' Value-type record for one product row, combining SYOHN and SYOHN_H columns with per-row
    ''' working fields such as mintERR, mstrErr and mblnTaisyou; assigning an element of gudtSYOHN
    ''' copies the whole record, so changes must be written back by index.
    ''' </summary>
    Public Structure Data   'H1280QFA_syohn
        Public mintKAISYA As Integer                   'As Long)		'会社コード
        Public mintTENPO As Integer                    'As Long)		'店舗コード
        Public mlngCD As Long                          'As Long)		'商品コード
        Public mlngSCD As Long                          'As Long)		'商品コード
        Public mstrNM As String                        'As String)		'商品名
        Public mstrKANA As String                      'As String)		'商品名カナ
        Public mstrKIKAKU As String                    'As String)	12	'規格
        Public mintBUMON As Integer                    'As Long)		'部門コード
        Public mintMAKER As Integer                    'As Long)		'仕入先コード2
        Public mintCLASS As Integer                    'As Long)		'クラスコード2
        Public mintREPOT As Integer                    'As Long)		'レポート
        Public mstrHINBAN As String                    'As String)	12	'標準品番
        Public mstrCOLOR As String                     'As String)	4	'標準色
        Public mstrSSIZE As String                     'As String)	20	'標準サイズ
        Public mintURITAX As Integer
        Public mintSIRTAX As Integer
        Public mintITAK As Integer                     'As Integer)		'ItemAccessKey
        Public mintSETKUB As Integer                   'As Integer)		'設定区分
        Public mintNKUBN1 As Integer                   'As Long)		'値入れ率変更区分１
        Public mintNKUBN2 As Integer                   'As Long)		'値入れ率変更区分２
        Public mintPBAISU As Integer                   'As Long)		'変更先売価倍数
        Public mintMIX As Integer                      'As Integer)		'ミックス
        Public mintTANABAN As Integer                  'As Integer)		'棚番
        Public mlngTANTO As Long                       'As Long)		'委託担当者コード
        Public mintSYUKYU As Integer                   'As Integer)		'週休
        Public mdecDOSUU As Decimal                    'As Decimal)		'度数
        Public mdecYOURYOU As Decimal                  'As Decimal)		'容量
        Public mdecIRISUU As Decimal                   'As Decimal)		'入数
        Public mintTANI As Integer                     'As Integer)		'単位
        Public mdecTEIKA As Decimal                    'As Decimal)		'定価
        Public mdecIDKIN As Decimal
        Public mintSIIRE As Integer                    'As Long)		'仕入先コード1
        Public mdecUKINS As Decimal                    'As Decimal)		'売原単価 1S
        Public mdecUKIN As Decimal                     'As Decimal)		'売原単価 1
        Public mdecDKINS As Decimal                    'As Decimal)		'通常値引単価 1S
        Public mdecDKIN As Decimal                     'As Decimal)		'通常値引単価 1
        Public mdecTUKINS As Decimal
        Public mdecTUKIN As Decimal
        Public mdecTDKINS As Decimal
        Public mdecTDKIN As Decimal
        Public mintSIIRE1 As Integer                   'As Long)		'仕入先コード1
        Public mdecUKINS1 As Decimal                   'As Decimal)		'売原単価 1S
        Public mdecUKIN1 As Decimal                    'As Decimal)		'売原単価 1
        Public mdecDKINS1 As Decimal                   'As Decimal)		'通常値引単価 1S
        Public mdecDKIN1 As Decimal                    'As Decimal)		'通常値引単価 1
        Public mintSIIRE2 As Integer                   'As Long)		'仕入先コード2
        Public mdecUKINS2 As Decimal                   'As Decimal)		'売原単価 2S
        Public mdecUKIN2 As Decimal                    'As Decimal)		'売原単価 2
        Public mdecDKINS2 As Decimal                   'As Decimal)		'通常値引単価 2S
        Public mdecDKIN2 As Decimal                    'As Decimal)		'通常値引単価 2
        Public mdecKUKIN1 As Decimal                   'As Decimal)		'原価単価 1
        Public mdecKUKIN2 As Decimal                   'As Decimal)		'原価単価 2
        Public mdecKUKIN3 As Decimal                   'As Decimal)		'原価単価 3
        Public mintUDATE As Integer                    'As Long)		'更新日
        Public mintSETDATE As Integer                  'As Long)		'設定年月日
        Public mintHENDATE As Integer                  'As Long)		'変更年月日
        Public mintDELDATE As Integer                  'As Long)		'削除年月日
        Public mintKOSDATE As Integer                  'As Long)		'更新年月日
        Public mintKOSTIME As Integer                  'As Long)		'更新時刻
        Public mintTNMTNO As Integer                   'As Long)		'端末NO
        Public mstrPGMID As String                     'As String)	10	'PGMID
        Public mintSSDATE As Integer
        Public mintESDATE As Integer
        Public mintCOLONO As Integer                   'As Long)		'標準品番色コード
        Public mintSIZENO As Integer                   'As Long)		'標準品番サイズコード
        Public mintKISETU As Integer                   'As Long)		'移動時の季節指定
        Public mintGENKA As Integer
        Public mintPRES As Integer
        Public mintKIKAKCD1 As Integer                 'As Long)		'規格コード1（SYOHN_H)
        Public mintKIKAKCD2 As Integer                 'As Long)		'規格コード2（SYOHN_H)
        Public mintKIKAKCD3 As Integer                 'As Long)		'規格コード3（SYOHN_H)
        Public mintKIKAKCD4 As Integer                 'As Long)		'規格コード4（SYOHN_H)
        Public mintKIKAKCD5 As Integer                 'As Long)		'規格コード5（SYOHN_H)
        Public mintKIKAKCD6 As Integer                 'As Long)		'規格コード6（SYOHN_H)
        Public mintHINKUBN1 As Integer                 'As Long)		'品区分（SYOHN_H)
        Public mintHINKUBN2 As Integer                 'As Long)		'伝票品区分（SYOHN_H)
        Public mdecZKOSU As Decimal                    'As Decimal)		'在庫数前日
        Public mdecZDKEI As Decimal                    'As Decimal)		'在庫売上前日
        Public mdecZUKEI As Decimal                    'As Decimal)		'在庫仕入前日
        Public mstrOPEN1 As String                     'As String)	8	'オープンフラグ(1:値入)
        Public mintKINKYU As Integer
        Public mintKDATE As Integer
        Public mdecHUkin1 As Decimal
        Public mdecHUkin1S As Decimal
        Public mdecHUkin2 As Decimal
        Public mdecHUkin2S As Decimal
        Public mdecHUkin3 As Decimal
        Public mdecHUkin3S As Decimal
        Public mdecHUkin4 As Decimal
        Public mdecHUkin4S As Decimal
        Public mdecHUkin5 As Decimal
        Public mdecHUkin5S As Decimal
        Public mdecHUkin6 As Decimal
        Public mdecHUkin6S As Decimal
        Public mdecHUkin7 As Decimal
        Public mdecHUkin7S As Decimal
        Public mdecHUkin8 As Decimal
        Public mdecHUkin8S As Decimal
        Public mdecHUkin9 As Decimal
        Public mdecHUkin9S As Decimal
        Public mdecHUkin10 As Decimal
        Public mdecHUkin10S As Decimal
        Public mintHTDATE As Integer
        Public mintSMDATE As Integer
        Public mstrMEMO As String
        Public mintNBRITU As Integer
        Public mintHMINSUU As Integer
        Public mintHMAXSUU As Integer
        Public mstrGAZOU As String
        Public mintHATEN As Integer
        Public mdecTZAIKO As Decimal
        Public mintHinban_Flag As Integer
        Public mintERR As Integer
        Public mstrErr As String
        Public mblnTaisyou As Boolean
        Public mintHinban_N As Integer
        Public mintColor_N As Integer
        Public mintHKosu As Integer
        Public mintHCDate As Integer
        Public mintBHDate As Integer

        Public mintMenKubn As Integer
        Public mintFPOINT As Integer
        Public mintHKUBN As Integer
        Public mdecHALOT As Decimal
        Public mintHATDATE As Integer
    End Structure
    ''' <summary>
    ''' Stays Nothing until code ReDims it, so any index access before that throws.
    ''' </summary>
    Public gudtSYOHN() As Data
    Public gintYukouMax As Integer


    ''' <summary>
    ''' Thirty fixed header name slots for a report line; unused slots stay Nothing.
    ''' </summary>
    Public Structure 帳票ヘッダー項目
        Public mstrHeaderNm1 As String
        Public mstrHeaderNm2 As String
        Public mstrHeaderNm3 As String
        Public mstrHeaderNm4 As String
        Public mstrHeaderNm5 As String
        Public mstrHeaderNm6 As String
        Public mstrHeaderNm7 As String
        Public mstrHeaderNm8 As String
        Public mstrHeaderNm9 As String
        Public mstrHeaderNm10 As String
        Public mstrHeaderNm11 As String
        Public mstrHeaderNm12 As String
        Public mstrHeaderNm13 As String
        Public mstrHeaderNm14 As String
        Public mstrHeaderNm15 As String
        Public mstrHeaderNm16 As String
        Public mstrHeaderNm17 As String
        Public mstrHeaderNm18 As String
        Public mstrHeaderNm19 As String
        Public mstrHeaderNm20 As String
        Public mstrHeaderNm21 As String
        Public mstrHeaderNm22 As String
        Public mstrHeaderNm23 As String
        Public mstrHeaderNm24 As String
        Public mstrHeaderNm25 As String
        Public mstrHeaderNm26 As String
        Public mstrHeaderNm27 As String
        Public mstrHeaderNm28 As String
        Public mstrHeaderNm29 As String
        Public mstrHeaderNm30 As String

    End Structure
    ''' <summary>
    ''' Bound 4 gives five header rows, indexes 0 to 4.
    ''' </summary>
    Public gudt帳票ヘッダー項目Data(4) As 帳票ヘッダー項目
    Public gHeaderTitle As String           '帳票タイトル
    Public gstrH1280QFATitle As String         '帳票メインタイトル
    Public gint1LineFlag As Integer          '１行目のフラグ
    Public gstr種別 As String                 '種別
    Public gint2LineFlag As Integer          '２行目のフラグ

    Public gintMax_colam As Integer

    ''' <summary>
    ''' Working counters for a CSV read/register run; they are plain globals, so each run must reset
    ''' them itself.
    ''' </summary>
    Public gstrCSV_File_Name As String

    Public gstrCSV_File_Co As Integer
    Public gintOK_Co As Integer
    Public gintNG_Co As Integer
    Public gintWrite_Co As Integer
    Public gintTouroku_ICo As Integer
    Public gintTouroku_UCo As Integer
    Public gintLastSiire_Co As Integer
    Public gintHinban_Co As Integer
    Public gblnInsert As Boolean
    Public gblnUpdate As Boolean
    ''' <summary>
    ''' Unallocated until ReDim; gintTenpo_max is kept separately from the array.
    ''' </summary>
    Public gintTenpo() As Integer
    Public gintTenpo_max As Integer
    ''' <summary>
    ''' mFrmRptPrint picks its action from this value on Load: 1 previews, 2 prints at once, 3
    ''' exports PDF, and any other value only loads the empty viewer.
    ''' </summary>
    Public gintPrintType As Integer
    ''' <summary>
    ''' When not blank on form load, this name overwrites gstrIniプリンター for the rest of the session,
    ''' not just one print.
    ''' </summary>
    Public gstrPrinterNm As String

    ''' <summary>
    ''' Holds a reference to a checkbox owned by some form; it is Nothing until assigned.
    ''' </summary>
    Public gchkSyohnAuto As CheckBox
    Public gintJAN_Head As Integer
    Public gint店舗固定 As Integer
    Public gintInI商品変更履歴 As Integer
    Public gintSIIRE_Old As Integer
    Public gdecDkin_Old As Decimal
    Public gdecDkins_Old As Decimal
    Public gdecUkin_Old As Decimal
    Public gdecUkins_Old As Decimal

    Public gintAutoTaxInOut_In As Integer
    Public gintAutoTaxInOut_Up As Integer

    Public gintTaxBumon As Integer
    Public gintTaxUKubn As Integer
    Public gintUpCommaSyori As Integer

    Public gintHinban_Syori As Integer
    Public gintHinban_Update As Integer
    Public gintBUMON_TAX As Integer
    Public gintBUMON_PBAISU As Integer

    Public gintURITAX As Integer
    Public gintSIRTAX As Integer
    Public gintPBAISU As Integer

    Public gblnBUMON_See As Boolean
#End Region

    ''' <summary>
    ''' Metadata for one input item on the screen; the codes in intFlag, intColam and intCheck are
    ''' fixed values the screen logic branches on, so new items must use the listed codes.
    ''' </summary>
    Public Structure 項目Data
        Public strDummy As String               '関連ラベル
        Public strName As String                '項目名
        Public intFlag As Integer               '未入力項目のFlag 0:入力項目 1:必須項目 3:入力不要項目 4:フリーボタン項目
        Public intColam As Integer              '表示カラム  0:１〜５カラム 1:1〜３カラム 2:1-2カラム
        Public intCheck As Integer              '対象チェック 0:なし 1:文字 2:数字
        '                    900:LostFocus
        Public intNumeric As Integer            '数字 整数部 ※　数字でない時には必ず"0"を入れる。
        Public intZero As Integer               '小数点以下
        '                        ※　整数のみの時には必ず"0"を入れる。
        Public intByte As Integer               'Byte数 
        ' 数字:文字数/文字:フィールドのByte数
        Public intSyohnAuto As Integer          '自動値入設定

    End Structure


    Public gstrAPL_PATH As String

    Public gintSTART_Date As Integer
    Public gintSTART_Time As Integer

    Public Gint処理区分 As Integer

    '******************************処理モード/End**************************

    '******************************定数定義/Star**************************
    Public Const C_終了 As Integer = 1
    Public Const C_中止 As Integer = 3
    Public Const C_表示 As Integer = 5
    Public Const C_印字 As Integer = 6
    Public Const C_ＰＤＦ As Integer = 7
    Public Const C_ＣＳＶ As Integer = 8
    Public Const C_確認 As Integer = 9

    Public Const C_読込 As Integer = 10
    Public Const C_検索 As Integer = 11
    Public Const C_実行 As Integer = 12


    Public Const C_担当 As Integer = 13


    Public Const C_変更 As Integer = 21
    Public Const C_設定 As Integer = 17

    ''' <summary>
    ''' The function-key panel is created once and shared by every screen that uses it.
    ''' </summary>
    Public gcntFP As New cntFkeyPanel.cntFkeyPanel

    ''' <summary>
    ''' The bound is read from gintSyohn_Max when the module initializes, giving 111 elements (0 to
    ''' 110). Because field initializers run in declaration order, gintSyohn_Max must stay declared
    ''' above this line, or the bound would read 0. Changing gintSyohn_Max later does not resize
    ''' these arrays. The label, checkbox and text box arrays share this bound, so one index can
    ''' address an item's metadata and its controls together.
    ''' </summary>
    Public gudt項目Data(gintSyohn_Max) As 項目Data                   '項目Dataの全体配列を確保する。
    Public glblM(gintSyohn_Max) As System.Windows.Forms.Label
    Public gChkT(gintSyohn_Max) As System.Windows.Forms.CheckBox
    Public gtxtC(gintSyohn_Max) As NnsTextBox.NnsTextBox
    Public gchkM(gintSyohn_Max) As System.Windows.Forms.CheckBox


    ''' <summary>
    ''' File dialogs stay Nothing until a form creates and assigns them.
    ''' </summary>
    Public gobjReadFD As OpenFileDialog
    Public gobjWriteFD As SaveFileDialog

    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gstrIni名称 As String
    Public gintIni端末 As Integer
    Public gstrIni端末名称 As String
    Public glngIni担当者 As Long
    Public gintInt複数起動 As Integer

    ''' <summary>
    ''' Settings values; each one keeps its type default until the settings loader assigns it.
    ''' </summary>
    Public gstrIniオラクル As String                 'オラクルプロジェクト（試験の時、ORAに'T'）
    Public gstrIniCSV_READ_PATH As String
    Public gstrIniCSV_READ_PATHLast As String
    Public gintIniCSV_READ_Last As Integer
    Public gstrIniCSV_WRITE_PATH As String
    Public gstrIniCSV_WRITE_PATHLast As String
    Public gintIniCSV_WRITE_Last As Integer
    Public gstrIniEXCEL_PATH As String
    Public gstrIniPDF_PATH As String
    Public gstrIniLOG_PATH As String              'ログのパス
    Public gstrIniLOG As String              'ログを取るか取らないか フラグ

    Public gintIni端末Level As Integer                       '端末Level 10:警報クリアー
    Public gintIni担当Level As Integer                       '担当マスタのLevel 10:警報クリアー
    Public gintIniメンテMode As Integer  '0：通常 １：開発
    Public gblnIni実行chk As Boolean    ＇メーリンク実行後、チェック

    Public gintIniSuperPassWord As Integer
    Public gintIniPrintNo As Integer
    Public gintIni検索 As Integer
    Public gintIni処理店舗 As Integer
    ''' <summary>
    ''' mFrmRptPrint treats an empty value or "NON" here as no fixed printer and shows the print
    ''' dialog instead.
    ''' </summary>
    Public gstrIniプリンター As String
    Public gintIni週開始曜日 As Integer
    Public gintIni下代表示 As Integer
    ''' <summary>
    ''' A value of 1 makes the preview call Run(True) on the report; any other value calls Run()
    ''' with no argument.
    ''' </summary>
    Public gintIniTotalPage As Integer
    Public gintIni最終仕入Set As Integer

    ''' <summary>
    ''' Cuts a string to at most intBYTE bytes in Shift_JIS. Nothing, or an empty string (which VB's
    ''' = treats as equal to Nothing), returns "". A string already within the limit returns
    ''' unchanged. Otherwise the first intBYTE bytes are decoded. If that decode ends in "・", one
    ''' byte fewer is decoded, which drops half of a double-byte character. Example: "ABCあ" is 5
    ''' bytes; with intBYTE 4 the first decode gives "ABC" plus "・", so the result is "ABC". With
    ''' intBYTE 0 the result is "".
    ''' </summary>
    Function gFncバイトカット(ByVal strDATA As String, ByVal intBYTE As Integer) As String
        Dim intCHR As Integer
        Dim strCHR As String = ""
        Dim encShift_JIS = System.Text.Encoding.GetEncoding("Shift_JIS")
        If strDATA = Nothing Then : Return strCHR : End If
        intCHR = encShift_JIS.GetByteCount(strDATA)
        If intCHR <= intBYTE Then : strCHR = strDATA : Return strCHR : End If
        Dim bytDATA() As Byte
        bytDATA = encShift_JIS.GetBytes(strDATA)
        strCHR = encShift_JIS.GetString(bytDATA, 0, intBYTE)
        If strCHR.EndsWith("・") = True Then : strCHR = encShift_JIS.GetString(bytDATA, 0, intBYTE - 1) : End If
        Return strCHR
    End Function


End Module
