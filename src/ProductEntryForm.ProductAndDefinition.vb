' Holds the product-record helpers and the screen-definition loading used by the product entry
' form. A record slot in the shared gudtSYOHN array is cleared to defaults by SubGobjSyohn_New,
' and SubSYOHN_TAXPBAISU_Set then overlays sales tax, purchase tax and point multiple from the
' matching row of the department table gdtbBumon. Separately, subXml_画面定義_Read picks a definition
' file path, deserializes it into mXml画面定義 and hands it to subXml_to_項目Data. When no file exists,
' subXML_NoFile first fills mXml画面定義 with built-in defaults and writes them out, so the same
' transfer step runs either way.
Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form

    '003/************************************************************************************************
    Private Sub SubGobjSyohn_New(ByVal intLine As Integer)

        ' Resets the fields of slot intLine in the shared gudtSYOHN array, so values from a
        ' previously loaded product do not carry over into any field listed here. intLine must be
        ' a valid index or the array access throws. Codes, dates and counts go to 0, text to an
        ' empty string, and the update target flag to False.
        With gudtSYOHN(intLine)
            .mintKAISYA = 0      '会社コード 
            .mintTENPO = 0      '店舗コード 
            .mlngCD = 0      '商品コード 
            .mlngSCD = 0      'サブ商品コード 
            .mstrNM = ""      '商品名漢字 
            .mstrKANA = ""      '商品名カナ 
            .mstrKIKAKU = ""      '商品名規格 
            .mintBUMON = 0      '部門コード 
            .mintMAKER = 0      'メーカーコード 
            .mintCLASS = 0      'クラスコード 
            .mintREPOT = 0      'レポート 
            .mstrHINBAN = ""      '品番 
            .mstrCOLOR = ""      'カラー名 
            .mstrSSIZE = ""      'サイズ名 
            .mintURITAX = 0      '売上税率区分 
            .mintSIRTAX = 0      '仕入税率区分 
            .mintITAK = 0      '委託区分 
            .mintSETKUB = 0      'セット区分 
            .mintNKUBN1 = 0      '値引区分１ 
            .mintNKUBN2 = 0      '値引区分2 
            .mintPBAISU = 0      'ポイント倍数 
            .mintMIX = 0      'ミックス区分 
            .mintTANABAN = 0      '棚番 
            .mlngTANTO = 0      '担当者 
            .mintSYUKYU = 0      '酒級 
            ' Amount and quantity fields like this one are set with Nothing rather than 0. For a
            ' plain Decimal that is the same as 0, and for a nullable field it leaves the value
            ' empty.
            .mdecDOSUU = Nothing      '度数 
            .mdecYOURYOU = Nothing      '容量 
            .mdecIRISUU = Nothing      '入数 
            .mintTANI = 0      '単位 
            .mdecTEIKA = 0      '定価 
            .mdecIDKIN = 0      '移動平均原価金額 
            .mintSIIRE = 0      '主仕入先 
            .mdecUKINS = Nothing      '売上 (税込 下一桁)
            .mdecUKIN = Nothing      '売上(税抜き) 
            .mdecDKINS = Nothing      '原価 (税込 下一桁)
            .mdecDKIN = Nothing      '原価 (税抜き) 
            .mdecTUKINS = Nothing      '特売売上 (税込 下一桁)
            .mdecTUKIN = Nothing      '特売売上 (税抜き) 
            .mdecTDKINS = Nothing      '特売原価 (税込 下一桁)
            .mdecTDKIN = Nothing      '特売原価 (税抜き) 
            .mintSIIRE1 = 0      '仕入先１ 
            .mdecUKINS1 = Nothing      '売上１ (税込 下一桁)
            .mdecUKIN1 = Nothing      '売上１ (税抜き) 
            .mdecDKINS1 = Nothing      '原単価 (税込 下一桁)
            .mdecDKIN1 = Nothing      '原単価 (税抜き) 
            .mintSIIRE2 = 0      '仕入先2 
            .mdecUKINS2 = Nothing      '売上2 (税込 下一桁)
            .mdecUKIN2 = Nothing      '売上2 (税抜き) 
            .mdecDKINS2 = Nothing      '原単価2 (税込 下一桁)
            .mdecDKIN2 = Nothing      '原単価2 (税抜き) 
            .mdecKUKIN1 = Nothing      '客注単価 (税込 下一桁)
            .mdecKUKIN2 = Nothing      '客注単価2 (税込 下一桁)
            .mdecKUKIN3 = Nothing      '客注単価3 (税込 下一桁)
            .mintUDATE = 0      '最終売上日 
            .mintSETDATE = 0      '最初仕入日 
            .mintHENDATE = 0      '最終仕入日 
            .mintDELDATE = 0      '削除日 
            .mintKOSDATE = 0      '更新日 
            .mintKOSTIME = 0      '更新時刻 
            .mintTNMTNO = 0      '更新担当者 
            .mstrPGMID = ""      '更新ＰＧＭＩＤ 
            .mintSSDATE = 0      '開始日 
            .mintESDATE = 0      '終了日 
            .mintCOLONO = 0      'カラーＮｏ 
            .mintSIZENO = 0      'サイズＮｏ 
            .mintKISETU = 0      '季節 
            .mintGENKA = 0      '原価金額 
            .mintPRES = 0      'プレス 
            .mintKIKAKCD1 = 0      '企画1 
            .mintKIKAKCD2 = 0      '企画2 
            .mintKIKAKCD3 = 0      '企画3 
            .mintKIKAKCD4 = 0      '企画4 
            .mintKIKAKCD5 = 0      '企画5 
            .mintKIKAKCD6 = 0      '企画6 
            .mintHINKUBN1 = 0      '品番区分１ 
            .mintHINKUBN2 = 0      '品番区分２ 
            .mdecZKOSU = Nothing      '在庫数 
            .mdecZDKEI = Nothing      '在庫額（下代） 
            .mdecZUKEI = Nothing      '在庫額（上代） 
            .mstrOPEN1 = " "      '自由１ 
            .mintKINKYU = 0      '緊急登録 
            .mintKDATE = 0      '決済日付$$ 
            .mdecHUkin1 = Nothing      '顧客売価１$$ 
            .mdecHUkin1S = Nothing      '顧客売価１込$$ 
            .mdecHUkin2 = Nothing      '顧客売価２$$ 
            .mdecHUkin2S = Nothing      '顧客売価２込$$ 
            .mdecHUkin3 = Nothing      '顧客売価３$$ 
            .mdecHUkin3S = Nothing      '顧客売価３込$$ 
            .mdecHUkin4 = Nothing      '顧客売価４$$ 
            .mdecHUkin4S = Nothing      '顧客売価４込$$ 
            .mdecHUkin5 = Nothing      '顧客売価５$$ 
            .mdecHUkin5S = Nothing      '顧客売価５込$$ 
            .mdecHUkin6 = Nothing      '顧客売価６$$ 
            .mdecHUkin6S = Nothing      '顧客売価６込$$ 
            .mdecHUkin7 = Nothing      '顧客売価７$$ 
            .mdecHUkin7S = Nothing      '顧客売価７込$$ 
            .mdecHUkin8 = Nothing      '顧客売価８$$ 
            .mdecHUkin8S = Nothing      '顧客売価８込$$ 
            .mdecHUkin9 = Nothing      '顧客売価９$$ 
            .mdecHUkin9S = Nothing      '顧客売価９込$$ 
            .mdecHUkin10 = Nothing      '顧客売価10$$ 
            .mdecHUkin10S = Nothing      '顧客売価10込$$ 
            .mintHTDATE = 0      '発売日$$ 
            .mintSMDATE = 0      '締切日$$ 
            .mstrMEMO = ""      'メモ 
            .mintNBRITU = 0      '売上値引率 
            .mintHMINSUU = 0      '発注最小数 
            .mintHMAXSUU = 0      '発注最大数 
            .mstrGAZOU = ""      '画像ファイル名 
            .mintHATEN = 0      '付与ポイント$$ 
            .mdecTZAIKO = 0       '適正在庫 

            .mintMenKubn = 0             '免税区分 
            .mintFPOINT = 0             '付与ポイント数 
            .mintHKUBN = 0              '発注区分 
            .mdecHALOT = Nothing        '発注単位数 
            .mintHATDATE = 0            '発注停止日 
            .mintHinban_Flag = 0        '品番フラグ 
            ' The update target flag, error kind and error text are cleared here too, so a slot
            ' starts out unmarked and without an error until later processing sets them.
            .mblnTaisyou = False      '更新対象フラグ 
            .mintERR = 0             '更新エラー種類 
            .mstrErr = " "      'エラー内容 

            .mintHinban_N = 0           '品番有無フラグ 
            .mintColor_N = 0            'カラー有無フラグ 
            .mintHKosu = 0              '発注点s 

            .mintHCDate = 0             '発注停止解除日 
            .mintBHDate = 0             '発注停止前発注区分 

            .mintHATEN = 0            '付与ポイント率 
            .mdecTZAIKO = 0             '適正在庫 

        End With

    End Sub

    ''' <summary>
    ''' Copies tax and point defaults from the department master onto slot intLine, using the
    ''' department code already in the slot as the lookup key, so it has to run after mintBUMON is
    ''' filled. Each copy is gated twice: the department-level switch (gintBUMON_TAX or
    ''' gintBUMON_PBAISU) must be 1, and the matching global setting must not be 99. For example,
    ''' with mintBUMON 12, gintBUMON_TAX 1, gintURITAX 99 and gintSIRTAX 0, only mintSIRTAX is taken
    ''' from department row 12, while mintURITAX keeps its current value.
    ''' </summary>
    Private Sub SubSYOHN_TAXPBAISU_Set(ByVal intLine As Integer)

        Dim intINDEXkey As Integer
        Dim dataRow As DataRow

        With gudtSYOHN(intLine)

            intINDEXkey = .mintBUMON

            Dim objParams(0) As Object

            ' Department 0 is treated as unset: the method returns before touching the table,
            ' leaving the tax and point values as they are.
            If intINDEXkey = 0 Then Exit Sub

            objParams(0) = intINDEXkey
            ' Rows.Find searches by primary key, so gdtbBumon must have a single-column primary
            ' key on the department code or Find throws. A code with no row returns Nothing, and
            ' the slot is left untouched.
            dataRow = gdtbBumon.Rows.Find(objParams)

            If dataRow IsNot Nothing Then
                If gintBUMON_TAX = 1 Then
                    ' A global setting of 99 suppresses the overwrite, so the value already in the
                    ' slot survives. CInt throws if the row's column holds DBNull.
                    If gintURITAX <> 99 Then
                        .mintURITAX = CInt(dataRow("URITAX"))
                    End If
                    If gintSIRTAX <> 99 Then
                        .mintSIRTAX = CInt(dataRow("SIRTAX"))
                    End If
                End If
                ' The point multiple follows the same two-level gate independently of the tax
                ' block, so either can be applied without the other.
                If gintBUMON_PBAISU = 1 Then
                    If gintPBAISU <> 99 Then
                        .mintPBAISU = CInt(dataRow("PBAISU"))
                    End If
                End If
            End If
        End With

    End Sub

    '*********************************************************************************
    '処理概要：カスタマイズXML読込み
    '引数　　：なし
    '戻り値　：なし
    '*********************************************************************************
    Private Sub subXml_画面定義_Read()

        ' System type 1 prefers a definition file under the CSV read folder and falls back to the
        ' application folder when that file is absent. Other system types always use the
        ' application folder. The chosen path is kept in mstrXml画面定義_File, which subXML_NoFile
        ' later writes to.
        If gobjCommDB.gintSYS_TYPE = 1 Then

            mstrXml画面定義_File = gstrIniCSV_READ_PATH & "\H1280QFA_商品CSV取込.Xml"  'ローカル


            If System.IO.File.Exists(mstrXml画面定義_File) = False Then
                mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
            End If

        Else
            mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File

        End If


        Dim sr As System.IO.StreamReader


        ' If neither location has the file, the else branch builds defaults and writes them to the
        ' path chosen above. In every case that reaches it, that is the application folder path,
        ' so the next run loads the written file.
        If System.IO.File.Exists(mstrXml画面定義_File) Then

            ' Shift_JIS is used both here and when subXML_NoFile writes the file, so a file
            ' produced by one path reads back with the same encoding.
            sr = New System.IO.StreamReader(mstrXml画面定義_File, Shift_JIS)

            Try

                ' Deserialize replaces the whole mXml画面定義 object. The reader is closed before the
                ' transfer to the form items, so the file is released even though subXml_to_項目Data
                ' runs inside the same Try.
                mXml画面定義 = CType(serializer.Deserialize(sr), XmlData)
                sr.Close()

                'ロードしたXMLから各項目へ転送
                subXml_to_項目Data()

            Catch ex As Exception

                ' Any failure in deserializing or in the transfer lands here. Message 90/90 is
                ' shown only if FncGET_MSG finds it, the reader is closed again, and the form is
                ' closed.
                With gobjCommDB
                    If .FncGET_MSG(90, 90) Then
                        MsgBox(.mstrMsg_1)
                    End If
                End With

                sr.Close()
                ' The form is closed rather than left open with whatever part of the definition
                ' was loaded. Control still returns to the caller of this method afterwards.
                Me.Close()
            End Try

        Else
            ' This call sits outside the Try above, so exceptions from writing the default file
            ' are not caught here and propagate to the caller.
            Call subXML_NoFile()
            subXml_to_項目Data()

        End If

    End Sub
    '***************************************************************************
    '機能　　：XMLファイル無しの場合
    '***************************************************************************
    Private Sub subXML_NoFile()

        'フォームデータ

        With mXml画面定義

            'Xml項目：入力・表示項目属性
            .Xml名称 = "Dummy,   商品ＣＳＶ取込オリジナル,Flag,col,Check,Num,Zero,Byte,,"
            ' Each definition string is comma separated in the column order named by Xml名称 just
            ' above: a placeholder, the label, then Flag, col, Check, Num, Zero and Byte, followed
            ' by empty trailing fields. For example, Xml商品 gives label 商品, Flag 0001, col 001,
            ' Check 00001, Num 001, Zero 0001 and Byte 0014. The labels are padded with leading
            ' spaces.
            .Xmlタイトル = "Dummy,   商品ＣＳＶ取込  処理,0001,014,00000,000,0000,0000,,"
            .Xml種別 = "Dummy,                           ,0001,000,00000,000,0000,0000,,"
            .Xmlヘダー = "Dummy,                     商品,0001,000,00000,000,0000,0000,,"
            .Xml店舗 = "Dummy,                       店舗,0000,000,00001,001,0001,0005,,"
            .Xml商品 = "Dummy,                       商品,0001,001,00001,001,0001,0014,,"
            .Xmlサブ = "Dummy,                   サブ商品,0001,002,00000,001,0000,0014,,"
            .Xml漢字 = "Dummy,                 商品名漢字,0001,003,00000,000,0000,0050,,"
            .Xmlカナ = "Dummy,                 商品名カナ,0001,004,00000,000,0000,0032,,"
            .Xml規格 = "Dummy,                 商品名規格,0001,005,00000,000,0000,0016,,"

            .Xml部門 = "Dummy,                       部門,0001,007,00001,001,0001,0004,,"
            .Xmlメーカー = "Dummy,               メーカー,0001,008,00001,001,0000,0009,,"

            .Xmlクラス = "Dummy,                   クラス,0001,006,00001,001,0000,0004,,"
            .Xmlレポ = "Dummy,                   レポート,0001,023,00000,001,0000,0004,,"

            .Xml品番 = "Dummy,                       品番,0001,049,00001,000,0000,0015,,"

            .Xmlカラー = "Dummy,                 カラー名,0001,050,00000,000,0000,0010,,"
            .Xmlサイズ = "Dummy,                 ザイズ名,0001,051,00000,000,0000,0010,,"

            .Xml税売上 = "Dummy,                 税(売上),0001,011,00000,001,0000,0001,,"
            .Xml税仕入 = "Dummy,                 税(仕入),0001,012,00000,001,0000,0001,,"

            .Xml委託 = "Dummy,                   委託区分,0001,013,00000,001,0000,0001,,"
            .Xmlセット = "Dummy,                 セット物,0001,014,00000,001,0000,0001,,"
            .Xml値引1 = "Dummy,                    値引１,0001,057,00000,001,0000,0001,,"
            .Xml値引2 = "Dummy,                    値引２,0001,058,00000,001,0000,0001,,"

            .Xmlポイント = "Dummy,           ポイント倍数,0001,059,00000,001,0000,0002,,"
            .Xmlミックス = "Dummy,           ミックマッチ,0001,015,00000,001,0000,0003,,"

            .Xml棚番 = "Dummy,                     棚番号,0001,016,00000,001,0000,0008,,"
            .Xml担当者 = "Dummy,                   担当者,0001,022,00001,001,0000,0005,,"

            .Xml酒級 = "Dummy,                       酒級,0001,017,00001,001,0000,0002,,"
            .Xml度数 = "Dummy,                       度数,0001,018,00001,001,0000,0002,,"
            .Xml容量 = "Dummy,                       容量,0001,019,00000,001,0000,0008,,"
            .Xml入り数 = "Dummy,                   入り数,0001,020,00000,001,0000,0011,,"
            .Xml単位 = "Dummy,                       単位,0001,021,00000,001,0000,0002,,"

            .Xml定価 = "Dummy,                       定価,0001,009,00000,001,0000,0011,,"
            .Xml移動平均 = "Dummy,           移動平均原価,0001,010,00000,001,0000,0011,,"

            .Xml仕入先 = "Dummy,                   仕入先,0001,024,00000,001,0000,0006,,"
            .Xml売価込 = "Dummy,               売価(税込),0001,027,00000,001,0000,0011,,"
            .Xml売価 = "Dummy,                 売価(税抜),0001,028,00000,001,0000,0011,,"
            .Xml原価込 = "Dummy,               原価(税込),0001,029,00000,001,0000,0011,,"
            .Xml原価 = "Dummy,                 原価(税抜),0001,030,00000,001,0000,0011,,"

            .Xml特売価込 = "Dummy,         特売売価(税込),0001,031,00000,001,0000,0011,,"
            .Xml特売価 = "Dummy,           特売売価(税抜),0001,032,00000,001,0000,0011,,"
            .Xml特原価込 = "Dummy,         特売原価(税込),0001,033,00000,001,0000,0011,,"
            .Xml特原価 = "Dummy,           特売原価(税抜),0001,034,00000,001,0000,0011,,"

            .Xml仕入先1 = "Dummy,                 仕入先1,0001,035,00000,001,0000,0006,,"
            .Xml売価1込 = "Dummy,             売価1(税込),0001,038,00000,001,0000,0011,,"
            .Xml売価1 = "Dummy,               売価1(税抜),0001,039,00000,001,0000,0011,,"
            .Xml原価1込 = "Dummy,             原価1(税込),0001,040,00000,001,0000,0011,,"
            .Xml原価1 = "Dummy,               原価1(税抜),0001,041,00000,001,0000,0011,,"

            .Xml仕入先2 = "Dummy,                 仕入先2,0001,042,00000,001,0000,0006,,"
            .Xml売価2込 = "Dummy,             売価2(税込),0001,045,00000,001,0000,0011,,"
            .Xml売価2 = "Dummy,               売価2(税抜),0001,046,00000,001,0000,0011,,"
            .Xml原価2込 = "Dummy,             原価2(税込),0001,047,00000,001,0000,0011,,"
            .Xml原価2 = "Dummy,               原価2(税抜),0001,048,00000,001,0000,0011,,"

            .Xml顧客単価1 = "Dummy,             顧客単価1,0001,066,00000,001,0000,0011,,"
            .Xml顧客単価2 = "Dummy,             顧客単価2,0001,067,00000,001,0000,0011,,"
            .Xml顧客単価3 = "Dummy,  　         顧客単価3,0001,068,00000,001,0000,0011,,"

            .Xml最終売上 = "Dummy,               最終売上,0001,071,00000,001,0000,0008,,"
            .Xml最初仕入 = "Dummy,               最初仕入,0001,072,00000,001,0000,0008,,"
            .Xml最終仕入 = "Dummy,               最終仕入,0001,073,00000,001,0000,0008,,"

            .Xmlカラー番 = "Dummy,               カラー番,0001,052,00001,001,0000,0004,,"
            .Xmlサイズ番 = "Dummy,               サイズ番,0001,053,00001,001,0000,0004,,"
            .Xml季節 = "Dummy,                       季節,0001,054,00001,001,0000,0002,,"
            .Xml原価金額 = "Dummy,               原価金額,0001,055,00000,001,0000,0009,,"
            .Xmlプレス = "Dummy,                   プレス,0001,056,00000,001,0000,0009,,"

            .Xml企画1 = "Dummy,                     企画1,0001,060,00001,001,0000,0003,,"
            .Xml企画2 = "Dummy,                     企画2,0001,061,00001,001,0000,0003,,"
            .Xml企画3 = "Dummy,                     企画3,0001,062,00001,001,0000,0003,,"
            .Xml企画4 = "Dummy,                     企画4,0001,063,00001,001,0000,0003,,"
            .Xml企画5 = "Dummy,                     企画5,0001,064,00001,001,0000,0003,,"
            .Xml企画6 = "Dummy,                     企画6,0001,065,00001,001,0000,0003,,"

            .Xml品番1 = "Dummy,                     品番1,0001,069,00001,001,0000,0003,,"
            .Xml品番2 = "Dummy,                     品番2,0001,070,00001,001,0000,0003,,"

            ' The three stock entries carry col 000, the same value as the title, kind and header
            ' rows. The item rows above them each have their own col number.
            .Xml在庫数量 = "Dummy,               在庫数量,0001,000,00000,001,0000,0011,,"
            .Xml在庫下代 = "Dummy,               在庫下代,0001,000,00000,001,0000,0011,,"
            .Xml在庫上代 = "Dummy,               在庫上代,0001,000,00000,001,0000,0011,,"

            .Xml自由1 = "Dummy,                     自由1,0001,074,00000,000,0000,0010,,"
            .Xml緊急登録 = "Dummy,               緊急登録,0001,075,00000,001,0000,0001,,"

            ' From here through the release and deadline dates the Flag field is 0000, as it is
            ' for 店舗 earlier, while most other items carry 0001.
            .Xml決済日付 = "Dummy,               決済日付,0000,076,00000,001,0000,0008,,"

            .Xml顧客売価1 = "Dummy,      顧客売価1(抜き),0000,077,00000,001,0000,0008,,"
            .Xml顧客売価1S = "Dummy,     顧客売価1(込み),0000,078,00000,001,0000,0008,,"

            .Xml顧客売価2 = "Dummy,      顧客売価2(抜き),0000,079,00000,001,0000,0008,,"
            .Xml顧客売価2S = "Dummy,     顧客売価2(込み),0000,080,00000,001,0000,0008,,"

            .Xml顧客売価3 = "Dummy,      顧客売価3(抜き),0000,081,00000,001,0000,0008,,"
            .Xml顧客売価3S = "Dummy,     顧客売価3(込み),0000,082,00000,001,0000,0008,,"

            .Xml顧客売価4 = "Dummy,      顧客売価4(抜き),0000,083,00000,001,0000,0008,,"
            .Xml顧客売価4S = "Dummy,     顧客売価4(込み),0000,084,00000,001,0000,0008,,"

            .Xml顧客売価5 = "Dummy,      顧客売価5(抜き),0000,085,00000,001,0000,0008,,"
            .Xml顧客売価5S = "Dummy,     顧客売価5(込み),0000,086,00000,001,0000,0008,,"

            .Xml顧客売価6 = "Dummy,      顧客売価6(抜き),0000,087,00000,001,0000,0008,,"
            .Xml顧客売価6S = "Dummy,     顧客売価6(込み),0000,088,00000,001,0000,0008,,"

            .Xml顧客売価7 = "Dummy,      顧客売価7(抜き),0000,089,00000,001,0000,0008,,"
            .Xml顧客売価7S = "Dummy,     顧客売価7(込み),0000,090,00000,001,0000,0008,,"

            .Xml顧客売価8 = "Dummy,      顧客売価8(抜き),0000,091,00000,001,0000,0008,,"
            .Xml顧客売価8S = "Dummy,     顧客売価8(込み),0000,092,00000,001,0000,0008,,"

            .Xml顧客売価9 = "Dummy,      顧客売価9(抜き),0000,093,00000,001,0000,0008,,"
            .Xml顧客売価9S = "Dummy,     顧客売価9(込み),0000,094,00000,001,0000,0008,,"

            .Xml顧客売価10 = "Dummy,    顧客売価10(抜き),0000,095,00000,001,0000,0008,,"
            .Xml顧客売価10S = "Dummy,   顧客売価10(込み),0000,096,00000,001,0000,0008,,"

            .Xml発売日 = "Dummy,      　           発売日,0000,097,00000,001,0000,0008,,"
            .Xml締切日 = "Dummy,               　　締切日,0000,098,00000,001,0000,0008,,"

            .Xmlメモ = "Dummy,                       メモ,0001,099,00000,000,0000,0050,,"

            .Xml売上値引率 = "Dummy,          売上値引率,0001,100,00000,001,0000,0003,,"
            .Xml最小発注数 = "Dummy,          最小発注数,0001,101,00000,001,0000,0006,,"
            .Xml最大発注数 = "Dummy,          最大発注数,0001,102,00000,001,0000,0006,,"
            .Xml画像ファイル名 = "Dummy,   画像ファイル名,0001,103,00000,000,0000,0030,,"

            .Xml免税区分 = "Dummy,   免税区分,0001,104,00001,001,0001,0001,"

            .Xml付与ポイント = "Dummy,      付与ポイント,0001,105,00000,001,0000,0003,,"

            .Xml発注区分 = "Dummy,              発注区分,0001,107,00000,001,0000,0001,,"
            .Xml発注単位 = "Dummy,            発注単位数,0001,108,00000,001,0000,0008,,"
            .Xml発注停止 = "Dummy,            発注停止日,0001,109,00001,001,0000,0008,,"
            .Xml発注点 = "Dummy,                   発注点,0001,110,00000,001,0000,0006,,"

            .Xml適正在庫 = "Dummy,               適正在庫,0001,111,00000,001,0000,0008,,"

            ' The report header is one comma-joined row: placeholder, line, store, department,
            ' product and product name. These are followed by the error-content column, whose
            ' legend lists the error letters, and a run of empty fields.
            .Xml帳票ヘッダーA = "Dummy" & "," & "ライン" & "," & "店舗" & "," & "部門" & "," & "商品" & "," & "商品名称" & "," & "エラー内容 (No)=NULL(N)=Numeric(Z)=Zero(B)=Byte(C)=MFCheck" & ",,,,,,,,,,,,,,,,,,,,,,,,,,"

            'Xmlプリンター：プリンター選択
            .Xmlプリンター = ""
        End With

        '定義をXMLファイルに追加書込み
        Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(mstrXml画面定義_File, False, Shift_JIS)
        ' The writer was opened with append set to False, so the file is created or overwritten
        ' rather than added to. The whole mXml画面定義 object is written as one XML document.
        serializer.Serialize(sw, mXml画面定義)
        sw.Close()
    End Sub


End Class
