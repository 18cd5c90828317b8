' Part of the ProductEntryForm class: it sets up item definitions, master lookup tables, existence
' checks, shared Oracle command helpers and a few UI handlers. Item definitions 75 to 102 are
' built from fixed comma-separated strings, split and passed one index at a time to
' FrmH1280QFA_変更.sub各項目定義変換処理. SubDataTable_set gives each global DataTable its key columns and
' then fills it, either through the matching gobj loader or through FncSQL_Read_Exec_Table. The
' Fnc…_Check functions and GetSNameNm then use Rows.Find on those keys, so they depend on
' SubDataTable_set having run first. All SQL helpers share mcmdMate, mcnnMate and mdrdMate, so
' each call overwrites the command text and the reader left by the previous one.
Option Strict Off
Option Explicit On

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document.Section
Imports Oracle.DataAccess.Client


Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Transaction enlisted by FncSQL_write_Exec on every write; nothing in this part begins,
    ''' commits or rolls it back, so whoever owns it must set it before writes run.
    ''' </summary>
    Public mtrnOracle As OracleTransaction
    ''' <summary>
    ''' Reader shared by fncSQL_Read_EXEC and FncSQL_Read_Exec_Table; each call replaces it, and
    ''' only the table loader closes it.
    ''' </summary>
    Public mdrdMate As OracleDataReader

    Friend WithEvents lblTenpoNM As System.Windows.Forms.Label
    Friend WithEvents chkUPDATE As System.Windows.Forms.CheckBox
    Friend WithEvents chkNEW As System.Windows.Forms.CheckBox
    Friend WithEvents lblTouroku_ICo As System.Windows.Forms.Label
    Friend WithEvents lblTouroku_i As System.Windows.Forms.Label
    Friend WithEvents lblTouroku_UCo As System.Windows.Forms.Label
    Friend WithEvents lblTouroku_u As System.Windows.Forms.Label

    Private Sub sub各項目定義変換処理(ByVal strData() As String, _
                                           ByVal intI As Integer)

        ' Fields come from a split definition line: index 0 is a placeholder, 1 is the display
        ' name with its padding kept, and 2 to 7 are numeric codes that are converted late because
        ' Option Strict is Off, so non-numeric text there raises a cast error.
        With gudt項目Data(intI)

            .strDummy = strData(0)                                  'ダミー名
            .strName = strData(1)                                   '項目名

            .intFlag = strData(2)                                   '項目フラグ
            ' Copies the enable flag into gobjSyohn.mbln有効, where a non-zero flag becomes True.
            ' Item 103 writes to slot 108 and item 104 to slot 121. Items 106 to 110 leave the
            ' array untouched, and every other index, including 105, writes to its own slot.
            Select Case intI
                Case 103
                    gobjSyohn.mbln有効(108) = CType(.intFlag, Boolean)
                Case 104
                    gobjSyohn.mbln有効(121) = CType(.intFlag, Boolean)
                Case 106 To 110
                Case Else
                    gobjSyohn.mbln有効(intI) = CType(.intFlag, Boolean)
            End Select

            .intColam = strData(3)                                  '項目出力文字数
            .intCheck = strData(4)                                  '項目チェック
            .intNumeric = strData(5)                                '項目数値判定
            .intZero = strData(6)                                   '項目ゼロサプレス判定
            .intByte = strData(7)                                   '項目Byte数チェックフラグ

            ' Only enabled items widen the layout: with a flag of 1, a width of 12 and a current
            ' maximum of 10, the maximum becomes 12. A disabled item never changes it.
            If .intFlag > 0 Then
                If .intColam > gintMax_colam Then gintMax_colam = .intColam 'バイト単位の文字数取得（レイアウト用）
            End If

        End With

    End Sub

    Private Sub subＣｏｍｍａｎｄ項目定義変換処理(ByVal strData() As String)
    End Sub
    Private Sub sub帳票ヘッダー項目定義変換処理(ByVal strData() As String, _
                                                ByVal intI As Integer)

        ' Element 0 of the split line is skipped and elements 1 to 30 fill the thirty header
        ' names, so the array must hold at least 31 entries or the indexing fails.
        With gudt帳票ヘッダー項目Data(intI)

            .mstrHeaderNm1 = strData(1)
            .mstrHeaderNm2 = strData(2)
            .mstrHeaderNm3 = strData(3)
            .mstrHeaderNm4 = strData(4)
            .mstrHeaderNm5 = strData(5)
            .mstrHeaderNm6 = strData(6)
            .mstrHeaderNm7 = strData(7)
            .mstrHeaderNm8 = strData(8)
            .mstrHeaderNm9 = strData(9)
            .mstrHeaderNm10 = strData(10)
            .mstrHeaderNm11 = strData(11)
            .mstrHeaderNm12 = strData(12)
            .mstrHeaderNm13 = strData(13)
            .mstrHeaderNm14 = strData(14)
            .mstrHeaderNm15 = strData(15)
            .mstrHeaderNm16 = strData(16)
            .mstrHeaderNm17 = strData(17)
            .mstrHeaderNm18 = strData(18)
            .mstrHeaderNm19 = strData(19)
            .mstrHeaderNm20 = strData(20)
            .mstrHeaderNm21 = strData(21)
            .mstrHeaderNm22 = strData(22)
            .mstrHeaderNm23 = strData(23)
            .mstrHeaderNm24 = strData(24)
            .mstrHeaderNm25 = strData(25)
            .mstrHeaderNm26 = strData(26)
            .mstrHeaderNm27 = strData(27)
            .mstrHeaderNm28 = strData(28)
            .mstrHeaderNm29 = strData(29)
            .mstrHeaderNm30 = strData(30)


        End With

    End Sub

    Private Sub subXml75_To_97_SET()

        Dim strData() As String
        Dim strWork As String
        Dim intI As Integer

        strWork = ""
        ' Each pass selects a fixed definition line for the current index and converts it at that
        ' same index, so the loop bounds and the Case values must stay in step.
        For intI = 75 To 97
            Select Case intI
                Case Is = 75                '決済日付
                    ' For example, this line splits into Dummy, the padded name, 0000, 000, 00000,
                    ' 001, 0000, 0008 and two empty entries. That gives flag 0, width 0, check 0,
                    ' numeric 1, zero-suppress 0 and byte limit 8, so the item stays disabled and
                    ' the layout width is unchanged.
                    strWork = "Dummy,               決済日付,0000,000,00000,001,0000,0008,,"
                Case Is = 76
                    strWork = "Dummy,       顧客売価1(抜き),0000,000,00000,001,0000,0008,,"
                Case Is = 77
                    strWork = "Dummy,      顧客売価1(込み),0000,000,00000,001,0000,0008,,"
                Case Is = 78
                    strWork = "Dummy,       顧客売価2(抜き),0000,000,00000,001,0000,0008,,"
                Case Is = 79
                    strWork = "Dummy,      顧客売価2(込み),0000,000,00000,001,0000,0008,,"
                Case Is = 80
                    strWork = "Dummy,       顧客売価3(抜き),0000,000,00000,001,0000,0008,,"
                Case Is = 81
                    strWork = "Dummy,      顧客売価3(込み),0000,000,00000,001,0000,0008,,"
                Case Is = 82
                    strWork = "Dummy,       顧客売価4(抜き),0000,000,00000,001,0000,0008,,"
                Case Is = 83
                    strWork = "Dummy,      顧客売価4(込み),0000,000,00000,001,0000,0008,,"
                Case Is = 84
                    strWork = "Dummy,       顧客売価5(抜き),0000,000,00000,001,0000,0008,,"
                Case Is = 85
                    strWork = "Dummy,      顧客売価5(込み),0000,000,00000,001,0000,0008,,"
                Case Is = 86
                    strWork = "Dummy,       顧客売価6(抜き),0000,000,00000,001,0000,0008,,"
                Case Is = 87
                    strWork = "Dummy,      顧客売価6(込み),0000,000,00000,001,0000,0008,,"
                Case Is = 88
                    strWork = "Dummy,       顧客売価7(抜き),0000,000,00000,001,0000,0008,,"
                Case Is = 89
                    strWork = "Dummy,      顧客売価7(込み),0000,000,00000,001,0000,0008,,"
                Case Is = 90
                    strWork = "Dummy,       顧客売価8(抜き),0000,000,00000,001,0000,0008,,"
                Case Is = 91
                    strWork = "Dummy,      顧客売価8(込み),0000,000,00000,001,0000,0008,,"
                Case Is = 92
                    strWork = "Dummy,       顧客売価9(抜き),0000,000,00000,001,0000,0008,,"
                Case Is = 93
                    strWork = "Dummy,      顧客売価9(込み),0000,000,00000,001,0000,0008,,"
                Case Is = 94
                    strWork = "Dummy,     顧客売価10(抜き),0000,000,00000,001,0000,0008,,"
                Case Is = 95
                    strWork = "Dummy,    顧客売価10(込み),0000,000,00000,001,0000,0008,,"
                Case Is = 96
                    strWork = "Dummy,                   発売日,0000,000,00000,001,0000,0008,,"
                Case Is = 97
                    strWork = "Dummy,               　　締切日,0000,000,00000,001,0000,0008,,"
            End Select
            strData = Split(strWork, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strData, intI)

        Next

    End Sub


    Private Sub subXml98_SET()
        Dim strData() As String
        Dim strWork As String = ""

        ' Same layout as the 75 to 97 lines, but with numeric set to 0 and a byte limit of 50,
        ' converted at index 98.
        strWork = "Dummy,                       メモ,0000,000,00000,000,0000,0050,,"
        strData = Split(strWork, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strData, 98)

    End Sub

    Private Sub subXml99_To_101_SET()

        Dim strData() As String
        Dim intI As Integer
        Dim strWork As String

        strWork = ""
        For intI = 99 To 101
            Select Case intI
                Case Is = 99
                    ' These three items are numeric with byte limits of 3, 6 and 6, and all have
                    ' flag 0.
                    strWork = "Dummy,          売上値引率,0000,000,00000,001,0000,0003,,"
                Case Is = 100
                    strWork = "Dummy,          最小発注数,0000,000,00000,001,0000,0006,,"
                Case Is = 101
                    strWork = "Dummy,          最大発注数,0000,000,00000,001,0000,0006,,"
            End Select
            strData = Split(strWork, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strData, intI)

        Next

    End Sub


    Private Sub subXml102_To_102_SET()

        Dim strData() As String
        Dim intI As Integer
        Dim strWork As String

        strWork = ""
        ' A one-pass loop kept in the same shape as the other setters; index 102 gets a
        ' non-numeric definition with a byte limit of 30.
        For intI = 102 To 102
            Select Case intI
                Case Is = 102
                    strWork = "Dummy,          画像ファイル名,0000,000,00000,000,0000,0030,,"
            End Select
            strData = Split(strWork, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strData, intI)

        Next

    End Sub

    Private Sub SubDataTable_set()

        ' Each table is defined and loaded in turn. Key columns must exist before loading so that
        ' Rows.Find works afterwards, and since Columns.Add throws on a duplicate name, this runs
        ' once per set of table instances.
        Call SubDataTable_Tenpo()
        Call SubDataTable_bumon()
        Call SubDataTable_maker()
        Call SubDataTable_Class()
        Call SubDataTable_Siire()

        Call SubDataTable_Hinban()

        Call SubDataTable_Tanto()

        Call SubDataTable_Sname()

        Call SubDataTable_Tax()

        Call SubDataTable_Syohn()
        Call SubDataTable_SyohnH()

    End Sub
    Private Sub SubDataTable_Tenpo()

        Dim cols(0) As DataColumn

        ' Only the key column is declared here; DataTable.Load adds the other columns from the
        ' reader's schema when the loader fills the table.
        cols(0) = gdtbTenpo.Columns.Add("CD", GetType(Integer))
        gdtbTenpo.PrimaryKey = cols

        With gobjTenpo
            .mintKAISYA = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbTenpo)
        End With

    End Sub
    Private Sub SubDataTable_bumon()

        Dim cols(0) As DataColumn
        Dim strSQL As String = ""

        cols(0) = gdtbBumon.Columns.Add("CD", GetType(Integer))
        gdtbBumon.PrimaryKey = cols

        ' Declaring the non-key columns as Integer fixes their types before loading. NVL in the
        ' query turns database nulls into 0, so every loaded row has numeric values in these
        ' columns.
        gdtbBumon.Columns.Add("URITAX", GetType(Integer))
        gdtbBumon.Columns.Add("SIRTAX", GetType(Integer))
        gdtbBumon.Columns.Add("PBAISU", GetType(Integer))
        gdtbBumon.Columns.Add("TAXNO", GetType(Integer))


        strSQL = ""
        strSQL = " SELECT "
        strSQL = strSQL & "  NVL(CD    ,0)  AS CD "
        strSQL = strSQL & " ,NVL(URITAX,0)  AS URITAX "
        strSQL = strSQL & " ,NVL(SIRTAX,0)  AS SIRTAX "
        strSQL = strSQL & " ,NVL(PBAISU,0)  AS PBAISU "
        strSQL = strSQL & " ,NVL(TAXNO ,0)  AS TAXNO "
        strSQL = strSQL & " FROM BUMON "
        ' Rows are limited to the company code from gintIni会社, which is concatenated into the SQL
        ' text. The Boolean result of the load is not checked, so a failed read leaves the table
        ' empty or partly filled.
        strSQL = strSQL & " WHERE KAISYA = " & gintIni会社

        Call FncSQL_Read_Exec_Table(strSQL, gdtbBumon)

    End Sub
    Private Sub SubDataTable_maker()

        Dim cols(0) As DataColumn

        cols(0) = gdtbMaker.Columns.Add("CD", GetType(Integer))
        gdtbMaker.PrimaryKey = cols

        With gobjMaker
            .mintKaisya = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbMaker)
        End With

    End Sub
    Private Sub SubDataTable_Class()

        Dim cols(0) As DataColumn

        cols(0) = gdtbClass.Columns.Add("CD", GetType(Integer))
        gdtbClass.PrimaryKey = cols


        With gobjClass
            .mintKaisya = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbClass)
        End With

    End Sub
    Private Sub SubDataTable_Siire()

        Dim cols(0) As DataColumn

        cols(0) = gdtbSiire.Columns.Add("CD", GetType(Integer))
        gdtbSiire.PrimaryKey = cols

        With gobjSiire
            .mintKAISYA = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbSiire)
        End With

    End Sub

    Private Sub SubDataTable_Hinban()

        Dim cols(1) As DataColumn

        ' Composite key of maker and part number, so FncHinban_Check must supply both values, the
        ' second as a trimmed string.
        cols(0) = gdtbHinban.Columns.Add("MAKER", GetType(Integer))
        cols(1) = gdtbHinban.Columns.Add("HINBAN", GetType(String))
        gdtbHinban.PrimaryKey = cols

        With gobjHinban
            .mintKAISYA = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbHinban)
        End With

    End Sub
    Private Sub SubDataTable_Tanto()

        Dim cols(0) As DataColumn

        ' The key is Long, matching the Long value FncTanto_Check passes to Find.
        cols(0) = gdtbTanto.Columns.Add("CD", GetType(Long))
        gdtbTanto.PrimaryKey = cols

        With gobjTanto
            .mintKAISYA = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbTanto)
        End With

    End Sub
    Private Sub SubDataTable_Sname()

        Dim cols(1) As DataColumn

        ' Composite key of Main and Sub used by FncSName_Check and GetSNameNm.
        cols(0) = gdtbSname.Columns.Add("Main", GetType(Integer))
        cols(1) = gdtbSname.Columns.Add("Sub", GetType(Integer))


        gdtbSname.PrimaryKey = cols

        With gobjSname
            .mintKaisya = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbSname)
        End With

    End Sub

    Private Function FncTenpo_Check(ByVal intCD As Integer) As Boolean
        Dim blnIsCheck As Boolean = True    'チェック結果
        Dim aryKey(0) As Object
        Dim drwSelect As DataRow
        ' A code of 0 means nothing was entered and passes as True. Any other code passes only if
        ' the store table holds that key, so 0 gives True and an unknown code gives False.
        If intCD = 0 Then
        Else
            aryKey(0) = intCD
            drwSelect = gdtbTenpo.Rows.Find(aryKey)
            If drwSelect Is Nothing Then
                blnIsCheck = False
            End If
        End If
        FncTenpo_Check = blnIsCheck
    End Function
    Private Function FncBumon_Check(ByVal intCD As Integer) As Boolean
        Dim blnIsCheck As Boolean = True    'チェック結果
        Dim aryKey(0) As Object
        Dim drwSelect As DataRow
        If intCD = 0 Then
        Else
            aryKey(0) = intCD
            drwSelect = gdtbBumon.Rows.Find(aryKey)
            If drwSelect Is Nothing Then
                blnIsCheck = False
            End If
        End If
        FncBumon_Check = blnIsCheck
    End Function

    Private Function FncMaker_Check(ByVal intCD As Integer) As Boolean
        Dim blnIsCheck As Boolean = True    'チェック結果
        Dim aryKey(0) As Object
        Dim drwSelect As DataRow
        If intCD = 0 Then
        Else
            aryKey(0) = intCD
            drwSelect = gdtbMaker.Rows.Find(aryKey)
            If drwSelect Is Nothing Then
                blnIsCheck = False
            End If
        End If
        FncMaker_Check = blnIsCheck
    End Function
    Private Function FncClass_Check(ByVal intCD As Integer) As Boolean
        Dim blnIsCheck As Boolean = True    'チェック結果
        Dim aryKey(0) As Object
        Dim drwSelect As DataRow
        If intCD = 0 Then
        Else
            aryKey(0) = intCD
            drwSelect = gdtbClass.Rows.Find(aryKey)
            If drwSelect Is Nothing Then
                blnIsCheck = False
            End If
        End If
        FncClass_Check = blnIsCheck
    End Function

    Private Function FncSiire_Check(ByVal intCD As Integer) As Boolean
        Dim blnIsCheck As Boolean = True    'チェック結果
        Dim aryKey(0) As Object
        Dim drwSelect As DataRow
        If intCD = 0 Then
        Else
            aryKey(0) = intCD
            drwSelect = gdtbSiire.Rows.Find(aryKey)
            If drwSelect Is Nothing Then
                blnIsCheck = False
            End If
        End If
        FncSiire_Check = blnIsCheck
    End Function

    Private Function FncHinban_Check(ByVal intMaker As Integer, ByVal strHinban As String) As Boolean
        Dim blnIsCheck As Boolean = True    'チェック結果
        Dim aryKey(1) As Object
        Dim drwSelect As DataRow

        ' A blank or space-only part number passes whatever the maker is. Otherwise the trimmed
        ' number and the maker together must match a row.
        If Trim(strHinban) = "" Then
        Else
            aryKey(0) = intMaker
            aryKey(1) = Trim(strHinban)
            drwSelect = gdtbHinban.Rows.Find(aryKey)
            If drwSelect Is Nothing Then
                blnIsCheck = False
            End If
        End If
        FncHinban_Check = blnIsCheck
    End Function

    Private Function FncTanto_Check(ByVal lngCD As Long) As Boolean
        Dim blnIsCheck As Boolean = True    'チェック結果
        Dim aryKey(0) As Object
        Dim drwSelect As DataRow
        If lngCD = 0 Then
        Else
            aryKey(0) = lngCD
            drwSelect = gdtbTanto.Rows.Find(aryKey)
            If drwSelect Is Nothing Then
                blnIsCheck = False
            End If
        End If
        FncTanto_Check = blnIsCheck
    End Function

    Private Function FncSName_Check(ByVal intMain As Integer, _
                                    ByVal intSub As Integer) As Boolean
        Dim blnIsCheck As Boolean = True    'チェック結果
        Dim aryKey(1) As Object
        Dim drwSelect As DataRow
        ' Only the Sub code decides whether the entry is empty: a Sub of 0 passes even when Main
        ' is non-zero and has no rows.
        If intSub = 0 Then
        Else
            aryKey(0) = intMain
            aryKey(1) = intSub
            drwSelect = gdtbSname.Rows.Find(aryKey)
            If drwSelect Is Nothing Then
                blnIsCheck = False
            End If
        End If
        FncSName_Check = blnIsCheck
    End Function
    Private Function GetSNameNm(ByVal intMain As Integer, _
                                ByVal intSub As Integer) As String

        Dim aryKey(1) As Object
        Dim drwSelect As DataRow

        ' Returns an empty string for an empty Sub code or an unknown pair. Otherwise it returns
        ' the row's NM column, which the table must contain or the indexer throws.
        If intSub = 0 Then
            Return String.Empty
        End If

        aryKey(0) = intMain
        aryKey(1) = intSub
        drwSelect = gdtbSname.Rows.Find(aryKey)
        If drwSelect Is Nothing Then
            Return String.Empty
        End If

        Return drwSelect("NM").ToString

    End Function

    Private Function FncDate_Check(ByVal intdate As Integer) As Boolean
        Dim blnIsCheck As Boolean = True    'チェック結果

        If intdate = 0 Then
        Else
            ' The integer is treated as year, month and day digits. The custom format inserts
            ' separators after the fourth and sixth digits from the right, and IsDate then rejects
            ' impossible months or days; 0 means no date and passes.
            If IsDate(Format(intdate, "0000/00/00")) = True Then
            Else
                blnIsCheck = False
            End If
        End If


        FncDate_Check = blnIsCheck
    End Function


    Private Sub lblTenpo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTenpo.Click
        ' Reuses the shared dialog instance in gFrm店舗選択, so settings made here stay on that object
        ' after the dialog closes.
        Dim frmTen As Frm店舗選択.mFrm店舗選択 = gFrm店舗選択
        Dim strWK As String
        Dim intI As Integer

        frmTen.gobjcommDB = gobjCommDB
        frmTen.mint店舗選択 = 10
        frmTen.mintGroup_S = 0
        frmTen.mintTenpo_E = 99999
        frmTen.gobjcommDB.mbln起動終了No_Log = True
        Call frmTen.ShowDialog()
        ' The label is rewritten only when the dialog reports output. Each selected store name is
        ' trimmed and followed by a comma, so picking two stores gives "A,B," with a trailing
        ' comma, and cancelling leaves the previous text in place.
        If frmTen.mblnOutFlag = True Then

            strWK = ""
            For intI = 0 To frmTen.mintTenpo_Max - 1
                If frmTen.mudtTENPO_SET(intI).blnTSEL Then
                    strWK = strWK & Trim(frmTen.mudtTENPO_SET(intI).strTNM) & ","
                End If
            Next
            lblTenpoNM.Text = strWK
        End If
        ' This only clears the local variable; the global reference to the dialog is left as it
        ' is.
        frmTen = Nothing
    End Sub

    Private Sub SubDataTable_Tax()

        Dim cols(0) As DataColumn
        Dim strSQL As String = ""

        cols(0) = gdtbTax.Columns.Add("CD", GetType(Integer))
        gdtbTax.PrimaryKey = cols

        ' Same pattern as the department table: typed columns first, then a company-filtered query
        ' with NVL so nulls load as 0.
        gdtbTax.Columns.Add("RITU1", GetType(Integer))
        gdtbTax.Columns.Add("ZDATE", GetType(Integer))
        gdtbTax.Columns.Add("RITU2", GetType(Integer))

        strSQL = ""
        strSQL = " SELECT "
        strSQL = strSQL & "  NVL(CD    ,0)  AS CD "
        strSQL = strSQL & " ,NVL(RITU1 ,0)  AS RITU1 "
        strSQL = strSQL & " ,NVL(ZDATE ,0)  AS ZDATE "
        strSQL = strSQL & " ,NVL(RITU2 ,0)  AS RITU2 "
        strSQL = strSQL & " FROM TAXMF "
        strSQL = strSQL & " WHERE KAISYA = " & gintIni会社

        Call FncSQL_Read_Exec_Table(strSQL, gdtbTax)

    End Sub

    Private Sub SubDataTable_Syohn()

        Dim cols(1) As DataColumn

        ' Only the schema is created here, with no rows loaded. The key is store plus code, and
        ' the Decimal and Integer columns default to 0, so rows added without those values read
        ' back as 0 instead of DBNull.
        cols(0) = gdtbSyohn.Columns.Add("TENPO", GetType(Integer))
        cols(1) = gdtbSyohn.Columns.Add("CD", GetType(Long))

        gdtbSyohn.PrimaryKey = cols

        gdtbSyohn.Columns.Add("BUMON", GetType(Integer))
        gdtbSyohn.Columns("BUMON").DefaultValue = 0
        gdtbSyohn.Columns.Add("SIIRE", GetType(Integer))
        gdtbSyohn.Columns("SIIRE").DefaultValue = 0
        gdtbSyohn.Columns.Add("URITAX", GetType(Integer))
        gdtbSyohn.Columns("URITAX").DefaultValue = 0

        gdtbSyohn.Columns.Add("DKIN", GetType(Decimal))
        gdtbSyohn.Columns("DKIN").DefaultValue = 0
        gdtbSyohn.Columns.Add("DKINS", GetType(Decimal))
        gdtbSyohn.Columns("DKINS").DefaultValue = 0
        gdtbSyohn.Columns.Add("UKIN", GetType(Decimal))
        gdtbSyohn.Columns("UKIN").DefaultValue = 0
        gdtbSyohn.Columns.Add("UKINS", GetType(Decimal))
        gdtbSyohn.Columns("UKINS").DefaultValue = 0

    End Sub

    Private Sub SubDataTable_SyohnH()

        Dim cols(1) As DataColumn

        ' Same store-plus-code key as gdtbSyohn, with no other columns declared and no rows
        ' loaded.
        cols(0) = gdtbSyohnH.Columns.Add("TENPO", GetType(Integer))
        cols(1) = gdtbSyohnH.Columns.Add("CD", GetType(Long))

        gdtbSyohnH.PrimaryKey = cols

    End Sub


    ''' <summary>
    ''' データセットを指定してSQL文実行　戻り値あり
    ''' </summary>
    ''' <param name="strSQL">SQL文</param>
    ''' <returns>True:成功  False:失敗</returns>
    ''' <remarks></remarks>
    Private Function fncSQL_Read_EXEC(ByVal strSQL As String) As Boolean

        ' The reader is left open in mdrdMate so the caller can read it, and the caller must close
        ' it before the shared command runs again.
        Try
            With mcmdMate
                .CommandText = strSQL
                .Connection = mcnnMate
            End With

            mdrdMate = mcmdMate.ExecuteReader

            ' True means the query returned at least one row. False covers both an empty result
            ' and a failure, which is logged with the SQL text.
            If mdrdMate.HasRows = True Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            gobjCommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
            Return False
        End Try

    End Function


    Private Function FncSQL_Read_Exec_Table(ByVal strSQL As String, ByRef dtbTable As DataTable) As Boolean

        FncSQL_Read_Exec_Table = True

        Try
            With mcmdMate
                .CommandText = strSQL
                .Connection = mcnnMate
            End With

            mdrdMate = mcmdMate.ExecuteReader
            ' Clearing before Load makes the table hold only this query's rows. With a primary key
            ' present, Load merges rows by key, and OverwriteChanges replaces any duplicate key
            ' from the reader.
            dtbTable.Clear()
            dtbTable.Load(mdrdMate, LoadOption.OverwriteChanges)
            FncSQL_Read_Exec_Table = True


        Catch ex As Exception
            gobjCommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
            FncSQL_Read_Exec_Table = False
        End Try

        ' The reader is closed whether or not loading succeeded, which frees the shared command
        ' and connection for the next query.
        If mdrdMate IsNot Nothing Then mdrdMate.Close()


    End Function

    Private Function FncSQL_write_Exec(ByVal strSQL As String) As Integer

        FncSQL_write_Exec = 0
        Try
            With mcmdMate
                ' Forces text mode on the shared command; that setting stays in place for later
                ' reads through mcmdMate.
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = mcnnMate
            End With

            mcmdMate.Transaction = mtrnOracle

            ' Returns the count of affected rows, so 0 means no row matched. The catch returns -1,
            ' which lets callers tell a failure apart from a write that changed nothing.
            FncSQL_write_Exec = mcmdMate.ExecuteNonQuery

        Catch ex As Exception
            gobjCommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
            FncSQL_write_Exec = -1

        End Try

    End Function
    ''' <summary>
    ''' Has no Handles clause, so it must be attached with AddHandler, and only to TextBox controls
    ''' because the sender is cast directly.
    ''' </summary>
    Private Sub subTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        CType(sender, TextBox).SelectAll()
    End Sub
    Private Sub chkNEW_CheckedChanged(sender As Object, e As EventArgs) Handles chkNEW.CheckedChanged

        ' The two labels always match the checkbox state: they show while it is checked and hide
        ' when it is cleared.
        If chkNEW.Checked = False Then
            lblTouroku_i.Visible = False
            lblTouroku_ICo.Visible = False
        Else
            lblTouroku_i.Visible = True
            lblTouroku_ICo.Visible = True
        End If

    End Sub

    Private Sub chkUPDATE_CheckedChanged(sender As Object, e As EventArgs) Handles chkUPDATE.CheckedChanged

        ' Does the same as the new-entry checkbox, but for the update labels.
        If chkUPDATE.Checked = False Then
            lblTouroku_u.Visible = False
            lblTouroku_UCo.Visible = False
        Else
            lblTouroku_u.Visible = True
            lblTouroku_UCo.Visible = True
        End If

    End Sub
End Class
