' Converts comma-separated item definition strings into entries of the shared tables gudt項目Data
' and gudt帳票ヘッダー項目Data. Each of the three XML setup routines builds fixed literals for items 75 to
' 101. Each literal is split on commas and passed with its item number to sub各項目定義変換処理. That
' routine stores the name, flag, column, check, numeric, zero and byte values, copies the flag
' into gobjSyohn.mbln有効 and raises gintMax_colam. Field 0 of every record is a placeholder and is
' never read. The XmlData structure holds one string per item setting.
Partial Public Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

#Region "Function宣言"
    '------------------------------------------------------------------------------------
    '機能：配列へ格納 
    '------------------------------------------------------------------------------------
    '引数：strデータ   : 設定内容
    '   ：intI         : 対象テーブル
    '------------------------------------------------------------------------------------
    '戻値：  なし
    '------------------------------------------------------------------------------------
    '備考：
    '------------------------------------------------------------------------------------
    Friend Shared Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)
        '  商品情報
        With gudt項目Data(intI)
            ' Only the name is trimmed, so the padding spaces in the literals below are dropped;
            ' for example "    顧客売価1(抜き)" becomes "顧客売価1(抜き)". The array needs at least eight
            ' elements, or nine when intI is 3.
            .strName = Trim(strData(1))
            .intFlag = strData(2)

            '商品項目設定で使用しない項目を無効にする
            Select Case intI
                '掛け率1  
                Case 103
                    ' Items 103 and 104 do not switch their own slot: their flags drive slots 108
                    ' and 121 instead.
                    gobjSyohn.mbln有効(108) = CBool(.intFlag)
                    '掛け率2
                Case 104
                    gobjSyohn.mbln有効(121) = CBool(.intFlag)
                    '原価金額
                Case 106
                ' Items 106 to 110 leave mbln有効 untouched, so slot 108 changes only through item
                ' 103 and never through its own definition.
                Case 107
                    '発注機能 
                Case 108
                Case 109
                Case 110
                Case Else
                    ' Every other item switches its own slot. A flag of "0000" converts to 0 and
                    ' gives False; any nonzero flag gives True.
                    gobjSyohn.mbln有効(intI) = CBool(.intFlag)
            End Select

            .intColam = strData(3)
            .intCheck = strData(4)
            .intNumeric = strData(5)
            .intZero = strData(6)
            .intByte = strData(7)
            ' gintMax_colam only grows and is never lowered here. Disabled items do not count even
            ' when their column is larger. For example, flag 1 with column 12 against a maximum of
            ' 10 sets it to 12, while flag 0 with column 12 leaves it at 10.
            If (.intFlag > 0) AndAlso (.intColam > gintMax_colam) Then
                gintMax_colam = .intColam
            End If
            ' Only item 3 reads the ninth field. A blank or all-space value is written back into
            ' the caller's array as "0", so intSyohnAuto receives 0 instead of an empty string; a
            ' nonblank value is stored untrimmed.
            If intI = 3 Then
                If Trim(strData(8)) = vbNullString Then
                    strData(8) = "0"
                End If

                .intSyohnAuto = strData(8)
            End If
        End With
    End Sub


    '------------------------------------------------------------------------------------
    '機能：配列へ格納 
    '------------------------------------------------------------------------------------
    '引数：strデータ   : 設定内容
    '------------------------------------------------------------------------------------
    '戻値：  なし
    '------------------------------------------------------------------------------------
    '備考：
    '------------------------------------------------------------------------------------
    Private Sub subＣｏｍｍａｎｄ項目定義変換処理(ByVal strData() As String)
        '  Ｃｏｍｍａｎｄ項目定義変換処理
    End Sub


    '------------------------------------------------------------------------------------
    '機能：配列へ格納 
    '------------------------------------------------------------------------------------
    '引数：strデータ   : 設定内容
    '   ：intI         : 対象テーブル
    '------------------------------------------------------------------------------------
    '戻値：  なし
    '------------------------------------------------------------------------------------
    '備考：
    '------------------------------------------------------------------------------------
    Private Sub sub帳票ヘッダー項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)
        '  商品情報
        With gudt帳票ヘッダー項目Data(intI)
            ' Fields 1 to 30 are copied verbatim, without trimming, into the thirty header name
            ' slots. The array needs at least 31 elements; a shorter one raises
            ' IndexOutOfRangeException partway, after the earlier slots have already been
            ' overwritten.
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
#End Region


#Region "XMLの作成"
    '----------------------------------------------------------------------------------------------------------
    '機能      : 細目 安全仕入価格（単価）～決済日付パラメタＸＭＬテーブル
    '----------------------------------------------------------------------------------------------------------
    '引数      : なし
    '戻り値    : なし
    '----------------------------------------------------------------------------------------------------------
Private Sub subXml75_To_97_SET()
        Dim strData As String = ""
        Dim arrstrData() As String
        Dim intI As Integer

    ' Every number from 75 to 97 has a case. strData is declared outside the loop, so a number
    ' without a case would silently reuse the previous record under the new index.
    For intI = 75 To 97    '
        Select Case intI
            Case 75     ' 決済日付
                ' After Split this record gives: [1] the name, [2] flag "0000", [3] column "000",
                ' [4] check "00000", [5] numeric "001", [6] zero "0000", [7] byte "0008", and [8]
                ' and [9] empty from the two trailing commas. With flag 0, item 75 is set False in
                ' mbln有効 and leaves gintMax_colam alone.
                strData = "Dummy,              決済日付,0000,000,00000,001,0000,0008,,"
            Case 76     ' 76:顧客売価1(抜き)
                strData = "Dummy,    顧客売価1(抜き),0000,000,00000,001,0000,0008,,"
            Case 77     ' 77:顧客売価1(込み)
                strData = "Dummy,    顧客売価1(込み),0000,000,00000,001,0000,0008,,"
            Case 78     ' 78:顧客売価2(抜き)
                strData = "Dummy,    顧客売価2(抜き),0000,000,00000,001,0000,0008,,"
            Case 79     ' 79:顧客売価2(込み)
                strData = "Dummy,    顧客売価2(込み),0000,000,00000,001,0000,0008,,"
            Case 80     ' 80:顧客売価3(抜き)
                strData = "Dummy,    顧客売価3(抜き),0000,000,00000,001,0000,0008,,"
            Case 81     ' 81:顧客売価3(込み)
                strData = "Dummy,    顧客売価3(込み),0000,000,00000,001,0000,0008,,"
            Case 82     ' 82:顧客売価4(抜き)
                strData = "Dummy,    顧客売価4(抜き),0000,000,00000,001,0000,0008,,"
            Case 83     ' 83:顧客売価4(込み)
                strData = "Dummy,    顧客売価4(込み),0000,000,00000,001,0000,0008,,"
            Case 84     ' 84:顧客売価5(抜き)
                strData = "Dummy,    顧客売価5(抜き),0000,000,00000,001,0000,0008,,"
            Case 85     ' 85:顧客売価5(込み)
                strData = "Dummy,    顧客売価5(込み),0000,000,00000,001,0000,0008,,"
            Case 86     ' 86:顧客売価6(抜き)
                strData = "Dummy,    顧客売価6(抜き),0000,000,00000,001,0000,0008,,"
            Case 87     ' 87:顧客売価6(込み)
                strData = "Dummy,    顧客売価6(込み),0000,000,00000,001,0000,0008,,"
            Case 88     ' 88:顧客売価7(抜き)
                strData = "Dummy,    顧客売価7(抜き),0000,000,00000,001,0000,0008,,"
            Case 89     ' 89:顧客売価7(込み)
                strData = "Dummy,    顧客売価7(込み),0000,000,00000,001,0000,0008,,"
            Case 90     ' 90:顧客売価8(抜き)
                strData = "Dummy,    顧客売価8(抜き),0000,000,00000,001,0000,0008,,"
            Case 91     ' 91:顧客売価8(込み)
                strData = "Dummy,    顧客売価8(込み),0000,000,00000,001,0000,0008,,"
            Case 92     ' 92:顧客売価9(抜き)
                strData = "Dummy,    顧客売価9(抜き),0000,000,00000,001,0000,0008,,"
            Case 93     ' 93:顧客売価9(込み)
                strData = "Dummy,    顧客売価9(込み),0000,000,00000,001,0000,0008,,"
            Case 94     ' 94:顧客売価10(抜き)
                strData = "Dummy,   顧客売価10(抜き),0000,000,00000,001,0000,0008,,"
            Case 95     ' 95:顧客売価10(込み)
                strData = "Dummy,   顧客売価10(込み),0000,000,00000,001,0000,0008,,"
            Case 96     ' 96:発売日
                strData = "Dummy,                発売日,0000,000,00000,001,0000,0008,,"
            Case 97     ' 97:締切日
                ' Items 75 to 97 all share flag 0, numeric 1 and byte 8; only the names differ.
                strData = "Dummy,            　　締切日,0000,000,00000,001,0000,0008,,"
        End Select

        ' Split keeps empty fields, so each record yields ten elements, and element 0 holds the
        ' unused placeholder.
        arrstrData = Split(strData, ",")

        Call sub各項目定義変換処理(arrstrData, intI)

    Next intI
End Sub


    '----------------------------------------------------------------------------------------------------------
    '機能      : 98項目 メモ 
    '----------------------------------------------------------------------------------------------------------
    '引数      : なし
    '戻り値    : なし
    '----------------------------------------------------------------------------------------------------------
    Private Sub subXml98_SET()
        Dim strData As String = ""
        Dim arrstrData() As String

        ' Memo differs from items 75 to 97 only in numeric 0 and byte 50; flag 0 still makes slot
        ' 98 False.
        strData = "Dummy,                       メモ,0000,000,00000,000,0000,0050,,"

        arrstrData = Split(strData, ",")

        Call sub各項目定義変換処理(arrstrData, 98)

    End Sub


    '----------------------------------------------------------------------------------------------------------
    '機能      : 細目 売上値引率（単価）～最大発注数テーブル
    '----------------------------------------------------------------------------------------------------------
    '引数      : なし
    '戻り値    : なし
    '----------------------------------------------------------------------------------------------------------
Private Sub subXml99_To_101_SET()
        Dim strData As String = ""
        Dim arrstrData() As String
        Dim intI As Integer

    For intI = 99 To 101    '
        ' All three items have flag 0, so their slots 99 to 101 become False. Their byte fields
        ' differ: 3, 6 and 8.
        Select Case intI
            Case 99      ' 売上値引率
                strData = "Dummy,          売上値引率,0000,000,00000,001,0000,0003,,"
            Case 100      ' 最小発注数
                strData = "Dummy,          最小発注数,0000,000,00000,001,0000,0006,,"
            Case 101      ' 最大発注数
                strData = "Dummy,          最大発注数,0000,000,00000,001,0000,0008,,"
        End Select

        arrstrData = Split(strData, ",")

        Call sub各項目定義変換処理(arrstrData, intI)

    Next intI
End Sub
#End Region

#Region "Strucutre宣言"
    '商品項目変換データ
    ' Strucutreを入れ子にするときは、Public を頭に付加する
    Public Structure XmlData
        ''' <summary>
        ''' Every member is a String; the conversion routines above fill gudt項目Data and do not touch
        ''' this structure.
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
