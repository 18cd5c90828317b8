' Turns the loaded screen definition hXml画面定義 into the form's global item table and a few global
' title and flag values. Each property of hXml画面定義 holds one comma-separated definition line.
' subXml_to_項目Data splits each line with Split and passes the fields, together with a fixed slot
' number, to sub各項目定義変換処理. Slots 0 and 2 through 74 are always passed, while later slots are
' passed only when their line is present. Missing groups fall back to subXml75_To_97_SET,
' subXml98_SET and subXml99_To_101_SET, or to built-in default lines for slots 102 to 110. The
' title and flag globals are read first, gintMax_colam is cleared before the item slots, and the
' report header and printer name are taken last.
Partial Public Class FrmH1280QFA_変更
    Inherits Form

    ''' <summary>
    ''' Must run after hXml画面定義 has been loaded; fields are picked by zero-based position in each
    ''' split line, so a definition line whose field order differs feeds the wrong values into every
    ''' global and slot below.
    ''' </summary>
    Sub subXml_to_項目Data()
        Dim strData As String()
        ' Holds the built-in default line for whichever of slots 102 to 110 has no definition; it
        ' is reassigned before every use, so its empty starting value is never split.
        Dim strFKEY As String = ""

        ' Slot 0's intColam is set before the title line is converted into slot 0 further down.
        gudt項目Data(0).intColam = 14

        ' Index 1 is the second field, so a name line with fewer than two comma-separated fields
        ' raises IndexOutOfRangeException before any global is set.
        strData = Split(hXml画面定義.Xml名称, ",")
        gstrH1280QFATitle = Trim(strData(1))

        ' The title line is read here for gHeaderTitle and split again below for slot 0.
        strData = Split(hXml画面定義.Xmlタイトル, ",")
        gHeaderTitle = Trim(strData(1))

        strData = Split(hXml画面定義.Xml種別, ",")
        ' CInt throws InvalidCastException on a non-numeric third field, e.g. "1" gives 1 but an
        ' empty field fails; the same position is read from the header line into gint2LineFlag.
        gint1LineFlag = CInt(strData(2))
        gstr種別 = Trim(strData(1))

        ' Only the third field of the header line is used here; its other fields are not read.
        strData = Split(hXml画面定義.Xmlヘダー, ",")
        gint2LineFlag = CInt(strData(2))


        '項目定義情報設定
        strData = Split(hXml画面定義.Xmlタイトル, ",")
        ' The title line becomes slot 0; slot 1 is never passed by this method.
        Call sub各項目定義変換処理(strData, 0)

        ' Zeroed after slot 0 and before slot 2, so whatever gintMax_colam held when the title
        ' slot was converted does not carry into the item slots.
        gintMax_colam = 0

        ' Slots 2 to 74 take one property each in a fixed order with no Nothing check, so each
        ' line is split and passed whatever it contains, including an empty line.
        strData = Split(hXml画面定義.Xml店舗, ",")
        Call sub各項目定義変換処理(strData, 2)
        strData = Split(hXml画面定義.Xml商品, ",")
        Call sub各項目定義変換処理(strData, 3)
        strData = Split(hXml画面定義.Xmlサブ, ",")
        Call sub各項目定義変換処理(strData, 4)
        strData = Split(hXml画面定義.Xml漢字, ",")
        Call sub各項目定義変換処理(strData, 5)
        strData = Split(hXml画面定義.Xmlカナ, ",")
        Call sub各項目定義変換処理(strData, 6)
        strData = Split(hXml画面定義.Xml規格, ",")
        Call sub各項目定義変換処理(strData, 7)
        strData = Split(hXml画面定義.Xml部門, ",")
        Call sub各項目定義変換処理(strData, 8)
        strData = Split(hXml画面定義.Xmlメーカー, ",")
        Call sub各項目定義変換処理(strData, 9)
        strData = Split(hXml画面定義.Xmlクラス, ",")
        Call sub各項目定義変換処理(strData, 10)
        strData = Split(hXml画面定義.Xmlレポ, ",")
        Call sub各項目定義変換処理(strData, 11)
        strData = Split(hXml画面定義.Xml品番, ",")
        Call sub各項目定義変換処理(strData, 12)
        strData = Split(hXml画面定義.Xmlカラー, ",")
        Call sub各項目定義変換処理(strData, 13)
        strData = Split(hXml画面定義.Xmlサイズ, ",")
        Call sub各項目定義変換処理(strData, 14)
        strData = Split(hXml画面定義.Xml税売上, ",")
        Call sub各項目定義変換処理(strData, 15)
        strData = Split(hXml画面定義.Xml税仕入, ",")
        Call sub各項目定義変換処理(strData, 16)
        strData = Split(hXml画面定義.Xml委託, ",")
        Call sub各項目定義変換処理(strData, 17)
        strData = Split(hXml画面定義.Xmlセット, ",")
        Call sub各項目定義変換処理(strData, 18)
        strData = Split(hXml画面定義.Xml値引1, ",")
        Call sub各項目定義変換処理(strData, 19)
        strData = Split(hXml画面定義.Xml値引2, ",")
        Call sub各項目定義変換処理(strData, 20)
        strData = Split(hXml画面定義.Xmlポイント, ",")
        Call sub各項目定義変換処理(strData, 21)
        strData = Split(hXml画面定義.Xmlミックス, ",")
        Call sub各項目定義変換処理(strData, 22)
        strData = Split(hXml画面定義.Xml棚番, ",")
        Call sub各項目定義変換処理(strData, 23)
        strData = Split(hXml画面定義.Xml担当者, ",")
        Call sub各項目定義変換処理(strData, 24)
        strData = Split(hXml画面定義.Xml酒級, ",")
        Call sub各項目定義変換処理(strData, 25)
        strData = Split(hXml画面定義.Xml度数, ",")
        Call sub各項目定義変換処理(strData, 26)
        strData = Split(hXml画面定義.Xml容量, ",")
        Call sub各項目定義変換処理(strData, 27)
        strData = Split(hXml画面定義.Xml入り数, ",")
        Call sub各項目定義変換処理(strData, 28)
        strData = Split(hXml画面定義.Xml単位, ",")
        Call sub各項目定義変換処理(strData, 29)
        strData = Split(hXml画面定義.Xml定価, ",")
        Call sub各項目定義変換処理(strData, 30)
        strData = Split(hXml画面定義.Xml移動平均, ",")
        Call sub各項目定義変換処理(strData, 31)
        strData = Split(hXml画面定義.Xml仕入先, ",")
        Call sub各項目定義変換処理(strData, 32)
        strData = Split(hXml画面定義.Xml売価込, ",")
        Call sub各項目定義変換処理(strData, 33)
        strData = Split(hXml画面定義.Xml売価, ",")
        Call sub各項目定義変換処理(strData, 34)
        strData = Split(hXml画面定義.Xml原価込, ",")
        Call sub各項目定義変換処理(strData, 35)
        strData = Split(hXml画面定義.Xml原価, ",")
        Call sub各項目定義変換処理(strData, 36)
        strData = Split(hXml画面定義.Xml特売価込, ",")
        Call sub各項目定義変換処理(strData, 37)
        strData = Split(hXml画面定義.Xml特売価, ",")
        Call sub各項目定義変換処理(strData, 38)
        strData = Split(hXml画面定義.Xml特原価込, ",")
        Call sub各項目定義変換処理(strData, 39)
        strData = Split(hXml画面定義.Xml特原価, ",")
        Call sub各項目定義変換処理(strData, 40)
        strData = Split(hXml画面定義.Xml仕入先1, ",")
        Call sub各項目定義変換処理(strData, 41)
        strData = Split(hXml画面定義.Xml売価1込, ",")
        Call sub各項目定義変換処理(strData, 42)
        strData = Split(hXml画面定義.Xml売価1, ",")
        Call sub各項目定義変換処理(strData, 43)
        strData = Split(hXml画面定義.Xml原価1込, ",")
        Call sub各項目定義変換処理(strData, 44)
        strData = Split(hXml画面定義.Xml原価1, ",")
        Call sub各項目定義変換処理(strData, 45)
        strData = Split(hXml画面定義.Xml仕入先2, ",")
        Call sub各項目定義変換処理(strData, 46)
        strData = Split(hXml画面定義.Xml売価2込, ",")
        Call sub各項目定義変換処理(strData, 47)
        strData = Split(hXml画面定義.Xml売価2, ",")
        Call sub各項目定義変換処理(strData, 48)
        strData = Split(hXml画面定義.Xml原価2込, ",")
        Call sub各項目定義変換処理(strData, 49)
        strData = Split(hXml画面定義.Xml原価2, ",")
        Call sub各項目定義変換処理(strData, 50)
        strData = Split(hXml画面定義.Xml顧客単価1, ",")
        Call sub各項目定義変換処理(strData, 51)
        strData = Split(hXml画面定義.Xml顧客単価2, ",")
        Call sub各項目定義変換処理(strData, 52)
        strData = Split(hXml画面定義.Xml顧客単価3, ",")
        Call sub各項目定義変換処理(strData, 53)
        strData = Split(hXml画面定義.Xml最終売上, ",")
        Call sub各項目定義変換処理(strData, 54)
        strData = Split(hXml画面定義.Xml最初仕入, ",")
        Call sub各項目定義変換処理(strData, 55)
        strData = Split(hXml画面定義.Xml最終仕入, ",")
        Call sub各項目定義変換処理(strData, 56)
        strData = Split(hXml画面定義.Xmlカラー番, ",")
        Call sub各項目定義変換処理(strData, 57)
        strData = Split(hXml画面定義.Xmlサイズ番, ",")
        Call sub各項目定義変換処理(strData, 58)
        strData = Split(hXml画面定義.Xml季節, ",")
        Call sub各項目定義変換処理(strData, 59)
        strData = Split(hXml画面定義.Xml原価金額, ",")
        Call sub各項目定義変換処理(strData, 60)
        strData = Split(hXml画面定義.Xmlプレス, ",")
        Call sub各項目定義変換処理(strData, 61)
        strData = Split(hXml画面定義.Xml企画1, ",")
        Call sub各項目定義変換処理(strData, 62)
        strData = Split(hXml画面定義.Xml企画2, ",")
        Call sub各項目定義変換処理(strData, 63)
        strData = Split(hXml画面定義.Xml企画3, ",")
        Call sub各項目定義変換処理(strData, 64)
        strData = Split(hXml画面定義.Xml企画4, ",")
        Call sub各項目定義変換処理(strData, 65)
        strData = Split(hXml画面定義.Xml企画5, ",")
        Call sub各項目定義変換処理(strData, 66)
        strData = Split(hXml画面定義.Xml企画6, ",")
        Call sub各項目定義変換処理(strData, 67)
        strData = Split(hXml画面定義.Xml品番1, ",")
        Call sub各項目定義変換処理(strData, 68)
        strData = Split(hXml画面定義.Xml品番2, ",")
        Call sub各項目定義変換処理(strData, 69)
        strData = Split(hXml画面定義.Xml在庫数量, ",")
        Call sub各項目定義変換処理(strData, 70)
        strData = Split(hXml画面定義.Xml在庫下代, ",")
        Call sub各項目定義変換処理(strData, 71)
        strData = Split(hXml画面定義.Xml在庫上代, ",")
        Call sub各項目定義変換処理(strData, 72)
        strData = Split(hXml画面定義.Xml自由1, ",")
        Call sub各項目定義変換処理(strData, 73)
        strData = Split(hXml画面定義.Xml緊急登録, ",")
        Call sub各項目定義変換処理(strData, 74)
        ' In VB, comparing a String with = Nothing is also True for an empty string, so an absent
        ' or empty settlement-date line sends slots 75 to 97 to subXml75_To_97_SET instead of the
        ' conversions below.
        If hXml画面定義.Xml決済日付 = Nothing Then
            subXml75_To_97_SET()
        Else
            strData = Split(hXml画面定義.Xml決済日付, ",")
            Call sub各項目定義変換処理(strData, 75)
            ' Inside this branch each customer price line is optional; when it is absent its slot
            ' is skipped rather than defaulted.
            If hXml画面定義.Xml顧客売価1 = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価1, ",")
                Call sub各項目定義変換処理(strData, 76)
            End If
            If hXml画面定義.Xml顧客売価2 = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価2, ",")
                ' Plain customer prices take even slots and their S variants the following odd
                ' slot: 顧客売価n goes to 74+2n and 顧客売価nS to 75+2n, so for n=3 that is 80 and 81.
                Call sub各項目定義変換処理(strData, 78)
            End If
            If hXml画面定義.Xml顧客売価3 = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価3, ",")
                Call sub各項目定義変換処理(strData, 80)
            End If
            If hXml画面定義.Xml顧客売価4 = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価4, ",")
                Call sub各項目定義変換処理(strData, 82)
            End If
            If hXml画面定義.Xml顧客売価5 = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価5, ",")
                Call sub各項目定義変換処理(strData, 84)
            End If
            If hXml画面定義.Xml顧客売価6 = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価6, ",")
                Call sub各項目定義変換処理(strData, 86)
            End If
            If hXml画面定義.Xml顧客売価7 = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価7, ",")
                Call sub各項目定義変換処理(strData, 88)
            End If
            If hXml画面定義.Xml顧客売価8 = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価8, ",")
                Call sub各項目定義変換処理(strData, 90)
            End If
            If hXml画面定義.Xml顧客売価9 = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価9, ",")
                Call sub各項目定義変換処理(strData, 92)
            End If
            If hXml画面定義.Xml顧客売価10 = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価10, ",")
                Call sub各項目定義変換処理(strData, 94)
            End If

            ' The S variants are passed only after all ten plain prices, so the call order is 76,
            ' 78 through 94, then 77, 79 through 95.
            If hXml画面定義.Xml顧客売価1S = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価1S, ",")
                Call sub各項目定義変換処理(strData, 77)
            End If
            If hXml画面定義.Xml顧客売価2S = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価2S, ",")
                Call sub各項目定義変換処理(strData, 79)
            End If
            If hXml画面定義.Xml顧客売価3S = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価3S, ",")
                Call sub各項目定義変換処理(strData, 81)
            End If
            If hXml画面定義.Xml顧客売価4S = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価4S, ",")
                Call sub各項目定義変換処理(strData, 83)
            End If
            If hXml画面定義.Xml顧客売価5S = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価5S, ",")
                Call sub各項目定義変換処理(strData, 85)
            End If
            If hXml画面定義.Xml顧客売価6S = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価6S, ",")
                Call sub各項目定義変換処理(strData, 87)
            End If
            If hXml画面定義.Xml顧客売価7S = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価7S, ",")
                Call sub各項目定義変換処理(strData, 89)
            End If
            If hXml画面定義.Xml顧客売価8S = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価8S, ",")
                Call sub各項目定義変換処理(strData, 91)
            End If
            If hXml画面定義.Xml顧客売価9S = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価9S, ",")
                Call sub各項目定義変換処理(strData, 93)
            End If
            If hXml画面定義.Xml顧客売価10S = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml顧客売価10S, ",")
                Call sub各項目定義変換処理(strData, 95)

            End If

            ' Release and closing dates are optional here too and land in slots 96 and 97.
            If hXml画面定義.Xml発売日 = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml発売日, ",")
                Call sub各項目定義変換処理(strData, 96)
            End If

            If hXml画面定義.Xml締切日 = Nothing Then
            Else
                strData = Split(hXml画面定義.Xml締切日, ",")
                Call sub各項目定義変換処理(strData, 97)
            End If
        End If

        ' An absent or empty memo line is handled by subXml98_SET instead of a conversion into
        ' slot 98.
        If hXml画面定義.Xmlメモ = Nothing Then
            subXml98_SET()
        Else
            strData = Split(hXml画面定義.Xmlメモ, ",")
            Call sub各項目定義変換処理(strData, 98)
        End If

        ' subXml99_To_101_SET runs only when the discount-rate line is missing; the two
        ' order-quantity checks below run either way, so a present 最小発注数 or 最大発注数 is converted
        ' into slot 100 or 101 after that fallback has run.
        If hXml画面定義.Xml売上値引率 = Nothing Then
            subXml99_To_101_SET()
        Else
            strData = Split(hXml画面定義.Xml売上値引率, ",")
            Call sub各項目定義変換処理(strData, 99)
        End If


        ' Both order-quantity lines are independently optional and, unlike the lines from slot 102
        ' on, get no default when absent.
        If hXml画面定義.Xml最小発注数 = Nothing Then
        Else
            strData = Split(hXml画面定義.Xml最小発注数, ",")
            Call sub各項目定義変換処理(strData, 100)
        End If

        If hXml画面定義.Xml最大発注数 = Nothing Then
        Else
            strData = Split(hXml画面定義.Xml最大発注数, ",")
            Call sub各項目定義変換処理(strData, 101)

        End If
        ' From here on, each of slots 102, 103, 104 and 106 to 110 is always passed. A missing
        ' line is replaced by a built-in default with the same comma layout, whose first field is
        ' Dummy and whose second is a padded label. Slot 105 is never passed.
        If hXml画面定義.Xml画像ファイル名 = Nothing Then
            strFKEY = "Dummy,          画像ファイル名,0001,102,00000,001,0000,0030,,"
            strData = Split(strFKEY, ",")
            Call sub各項目定義変換処理(strData, 102)
        Else
            strData = Split(hXml画面定義.Xml画像ファイル名, ",")
            Call sub各項目定義変換処理(strData, 102)
        End If

        If hXml画面定義.Xml免税区分 = Nothing Then
            strFKEY = "Dummy,          　　　免税区分,0000,000,00000,001,0000,0001,,"
            strData = Split(strFKEY, ",")
            Call sub各項目定義変換処理(strData, 103)
        Else
            strData = Split(hXml画面定義.Xml免税区分, ",")
            Call sub各項目定義変換処理(strData, 103)
        End If

        ' The default for slot 104 goes through the same conversion as a line read from the
        ' definition, so changing its fields changes what the slot receives when the definition
        ' lacks this line.
        If hXml画面定義.Xml付与ポイント = Nothing Then
            strFKEY = "Dummy,      付与ポイント,0000,105,00000,001,0000,0003,,"
            strData = Split(strFKEY, ",")
            Call sub各項目定義変換処理(strData, 104)
        Else
            strData = Split(hXml画面定義.Xml付与ポイント, ",")
            Call sub各項目定義変換処理(strData, 104)
        End If

        If hXml画面定義.Xml発注区分 = Nothing Then
            strFKEY = "Dummy,                  発注区分,0001,107,00000,001,0000,0001,,"
            strData = Split(strFKEY, ",")
            Call sub各項目定義変換処理(strData, 106)
        Else
            strData = Split(hXml画面定義.Xml発注区分, ",")
            Call sub各項目定義変換処理(strData, 106)
        End If

        If hXml画面定義.Xml発注単位 = Nothing Then
            strFKEY = "Dummy,                  発注単位,0001,108,00000,001,0000,0006,,"
            strData = Split(strFKEY, ",")
            Call sub各項目定義変換処理(strData, 107)
        Else
            strData = Split(hXml画面定義.Xml発注単位, ",")
            Call sub各項目定義変換処理(strData, 107)
        End If

        ' The remaining order-related slots 108 to 110 follow the same pattern: split the
        ' definition line if present, otherwise split the default held in strFKEY.
        If hXml画面定義.Xml発注停止 = Nothing Then
            strFKEY = "Dummy,                  発注停止,0001,109,00000,001,0000,0008,,"
            strData = Split(strFKEY, ",")
            Call sub各項目定義変換処理(strData, 108)
        Else
            strData = Split(hXml画面定義.Xml発注停止, ",")
            Call sub各項目定義変換処理(strData, 108)
        End If

        If hXml画面定義.Xml発注点 = Nothing Then
            strFKEY = "Dummy,                  発注点,0001,110,00000,001,0000,0006,,"
            strData = Split(strFKEY, ",")
            Call sub各項目定義変換処理(strData, 109)
        Else
            strData = Split(hXml画面定義.Xml発注点, ",")
            Call sub各項目定義変換処理(strData, 109)
        End If

        If hXml画面定義.Xml適正在庫 = Nothing Then
            strFKEY = "Dummy,                適正在庫,0001,111,00000,001,0000,0008,,"
            strData = Split(strFKEY, ",")
            Call sub各項目定義変換処理(strData, 110)
        Else
            strData = Split(hXml画面定義.Xml適正在庫, ",")
            Call sub各項目定義変換処理(strData, 110)
        End If

        ' The report header line goes through sub帳票ヘッダー項目定義変換処理, a different routine from the item
        ' slot conversions, also with index 0. The printer name that follows is copied as-is
        ' without Split, so any commas in it stay part of the name.
        strData = Split(hXml画面定義.Xml帳票ヘッダーA, ",")
        Call sub帳票ヘッダー項目定義変換処理(strData, 0)

        'プリンター取得
        gstrPrinterNm = hXml画面定義.Xmlプリンター

    End Sub

End Class
