' Fills the screen's per-row item layout from the loaded layout definition. Each definition entry
' is a comma-separated string; it is split and handed, with a fixed row index, to the conversion
' routine on FrmH1280QFA_変更, which works on that row. Header values such as the name, the title
' and the two kind flags are read straight into globals before any row is converted. Entries from
' 決済日付 onward are optional. When one of them is blank, either a fallback routine in this class is
' called for a block of rows, or a built-in definition string is converted in its place, or the
' row is not touched at all. The report header entry and the printer name are read last.
Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form

    '************************************************************************************************
    '********        初期表示モジュール
    '************************************************************************************************
    'Xmlレイアウト定義から表示項目読込み
    'Xmlレイアウト定義の値を 変数に入れていく
    Public Sub subXml_to_項目Data()
        ' Reused for every entry, so it only ever holds the fields of the entry being handled at
        ' that moment. After Split the fields are zero-based: the header lines above take the
        ' display text from index 1 (trimmed) and a flag from index 2. An entry with fewer commas
        ' makes that indexing throw IndexOutOfRangeException.
        Dim strTemp() As String    'XML項目の分解
        '***********************************
        '   Xmlから 項目タイトル、属性読込み
        '***********************************

        gudt項目Data(0).intColam = 14
        'Xmlファイル 名称
        strTemp = Split(mXml画面定義.Xml名称, ",")
        ' 名称
        gstrH1280QFATitle = Trim(strTemp(1))

        'Xmlファイル タイトル
        strTemp = Split(mXml画面定義.Xmlタイトル, ",")
        'ﾀｲﾄﾙ設定 
        gHeaderTitle = Trim(strTemp(1))
        'Xmlファイル 種別
        strTemp = Split(mXml画面定義.Xml種別, ",")
        '一覧種別（1行または2行）の設定
        gint1LineFlag = strTemp(2)
        '種別のタイトルの設定
        gstr種別 = Trim(strTemp(1))

        'Xmlファイル ヘダー
        strTemp = Split(mXml画面定義.Xmlヘダー, ",")
        'ヘダー部 種別の設定
        gint2LineFlag = strTemp(2)

        '   項目データ読込み
        '               パラメータ：(Xmlファイルタイトル分解値（全て）, 対象行)

        'タイトル
        strTemp = Split(mXml画面定義.Xmlタイトル, ",")
        ' The whole title entry, not just its trimmed text, is converted into row 0. The second
        ' argument is always the target row, and the same routine is used for every item row
        ' below.
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 0)


        ' Reset to 0 between the title row and the item rows, so any value left in it after the
        ' calls below reflects rows from 2 on and not row 0. No entry is converted into row 1 by
        ' this method.
        gintMax_colam = 0
        ' Rows 2 to 74 are read unconditionally, so every one of these entries must exist in the
        ' layout. The fixed row index is the only link between a definition entry and a screen
        ' row: changing an index or swapping two pairs moves the item to another row.
        strTemp = Split(mXml画面定義.Xml店舗, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 2)
        strTemp = Split(mXml画面定義.Xml商品, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 3)
        strTemp = Split(mXml画面定義.Xmlサブ, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 4)
        strTemp = Split(mXml画面定義.Xml漢字, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 5)
        strTemp = Split(mXml画面定義.Xmlカナ, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 6)
        strTemp = Split(mXml画面定義.Xml規格, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 7)
        strTemp = Split(mXml画面定義.Xml部門, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 8)
        strTemp = Split(mXml画面定義.Xmlメーカー, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 9)
        strTemp = Split(mXml画面定義.Xmlクラス, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 10)
        strTemp = Split(mXml画面定義.Xmlレポ, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 11)
        strTemp = Split(mXml画面定義.Xml品番, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 12)
        strTemp = Split(mXml画面定義.Xmlカラー, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 13)
        strTemp = Split(mXml画面定義.Xmlサイズ, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 14)
        strTemp = Split(mXml画面定義.Xml税売上, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 15)
        strTemp = Split(mXml画面定義.Xml税仕入, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 16)
        strTemp = Split(mXml画面定義.Xml委託, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 17)
        strTemp = Split(mXml画面定義.Xmlセット, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 18)
        strTemp = Split(mXml画面定義.Xml値引1, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 19)
        strTemp = Split(mXml画面定義.Xml値引2, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 20)
        strTemp = Split(mXml画面定義.Xmlポイント, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 21)
        strTemp = Split(mXml画面定義.Xmlミックス, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 22)
        strTemp = Split(mXml画面定義.Xml棚番, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 23)
        strTemp = Split(mXml画面定義.Xml担当者, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 24)
        strTemp = Split(mXml画面定義.Xml酒級, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 25)
        strTemp = Split(mXml画面定義.Xml度数, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 26)
        strTemp = Split(mXml画面定義.Xml容量, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 27)
        strTemp = Split(mXml画面定義.Xml入り数, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 28)
        strTemp = Split(mXml画面定義.Xml単位, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 29)
        strTemp = Split(mXml画面定義.Xml定価, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 30)
        strTemp = Split(mXml画面定義.Xml移動平均, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 31)

        ' The supplier 1 and supplier 2 blocks (41-45 and 46-50) repeat the five-entry order of
        ' rows 32 to 36. Their rows therefore sit at fixed offsets of 9 and 14 from that block;
        ' for example, 売価込 is row 33, 売価1込 is row 42 and 売価2込 is row 47.
        strTemp = Split(mXml画面定義.Xml仕入先, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 32)
        strTemp = Split(mXml画面定義.Xml売価込, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 33)
        strTemp = Split(mXml画面定義.Xml売価, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 34)
        strTemp = Split(mXml画面定義.Xml原価込, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 35)
        strTemp = Split(mXml画面定義.Xml原価, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 36)
        strTemp = Split(mXml画面定義.Xml特売価込, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 37)
        strTemp = Split(mXml画面定義.Xml特売価, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 38)
        strTemp = Split(mXml画面定義.Xml特原価込, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 39)
        strTemp = Split(mXml画面定義.Xml特原価, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 40)
        strTemp = Split(mXml画面定義.Xml仕入先1, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 41)
        strTemp = Split(mXml画面定義.Xml売価1込, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 42)
        strTemp = Split(mXml画面定義.Xml売価1, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 43)
        strTemp = Split(mXml画面定義.Xml原価1込, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 44)
        strTemp = Split(mXml画面定義.Xml原価1, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 45)
        strTemp = Split(mXml画面定義.Xml仕入先2, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 46)
        strTemp = Split(mXml画面定義.Xml売価2込, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 47)
        strTemp = Split(mXml画面定義.Xml売価2, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 48)
        strTemp = Split(mXml画面定義.Xml原価2込, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 49)
        strTemp = Split(mXml画面定義.Xml原価2, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 50)
        strTemp = Split(mXml画面定義.Xml顧客単価1, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 51)
        strTemp = Split(mXml画面定義.Xml顧客単価2, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 52)
        strTemp = Split(mXml画面定義.Xml顧客単価3, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 53)
        strTemp = Split(mXml画面定義.Xml最終売上, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 54)

        strTemp = Split(mXml画面定義.Xml最初仕入, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 55)
        strTemp = Split(mXml画面定義.Xml最終仕入, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 56)
        strTemp = Split(mXml画面定義.Xmlカラー番, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 57)
        strTemp = Split(mXml画面定義.Xmlサイズ番, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 58)
        strTemp = Split(mXml画面定義.Xml季節, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 59)
        strTemp = Split(mXml画面定義.Xml原価金額, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 60)
        strTemp = Split(mXml画面定義.Xmlプレス, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 61)
        strTemp = Split(mXml画面定義.Xml企画1, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 62)
        strTemp = Split(mXml画面定義.Xml企画2, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 63)
        strTemp = Split(mXml画面定義.Xml企画3, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 64)
        strTemp = Split(mXml画面定義.Xml企画4, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 65)
        strTemp = Split(mXml画面定義.Xml企画5, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 66)
        strTemp = Split(mXml画面定義.Xml企画6, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 67)
        strTemp = Split(mXml画面定義.Xml品番1, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 68)
        strTemp = Split(mXml画面定義.Xml品番2, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 69)
        strTemp = Split(mXml画面定義.Xml在庫数量, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 70)

        strTemp = Split(mXml画面定義.Xml在庫下代, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 71)

        strTemp = Split(mXml画面定義.Xml在庫上代, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 72)

        ' Row 74 is the last entry that is required to exist. From 決済日付 on, a blank entry changes
        ' which path is taken.
        strTemp = Split(mXml画面定義.Xml自由1, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 73)
        strTemp = Split(mXml画面定義.Xml緊急登録, ",")
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 74)
        ' In VB, comparing a String with = Nothing is a string comparison, so the test is true
        ' both for Nothing and for an empty string. A blank 決済日付 entry therefore counts as absent.
        If mXml画面定義.Xml決済日付 = Nothing Then
            ' When 決済日付 is blank, subXml75_To_97_SET is called and the jump skips every entry up
            ' to 締切日. This happens even if some of those entries are present in the layout.
            Call subXml75_To_97_SET()
            GoTo NextLine
        End If

        strTemp = Split(mXml画面定義.Xml決済日付, ",")
        ' Row 75 is converted only on this path. The customer price, 発売日 and 締切日 entries below are
        ' reached only when 決済日付 is present.
        Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 75)
        ' Each entry from here to 締切日 is optional and has no fallback: when it is blank, its row
        ' is not touched by this method.
        If mXml画面定義.Xml顧客売価1 = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価1, ",")
            ' The plain customer prices take the even rows 74 + 2n, so price 1 goes to row 76,
            ' price 3 to row 80 and price 10 to row 94.
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 76)
        End If
        If mXml画面定義.Xml顧客売価2 = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価2, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 78)
        End If
        If mXml画面定義.Xml顧客売価3 = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価3, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 80)
        End If
        If mXml画面定義.Xml顧客売価4 = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価4, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 82)
        End If
        If mXml画面定義.Xml顧客売価5 = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価5, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 84)
        End If
        If mXml画面定義.Xml顧客売価6 = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価6, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 86)
        End If
        If mXml画面定義.Xml顧客売価7 = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価7, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 88)
        End If
        If mXml画面定義.Xml顧客売価8 = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価8, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 90)
        End If
        If mXml画面定義.Xml顧客売価9 = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価9, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 92)
        End If
        If mXml画面定義.Xml顧客売価10 = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価10, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 94)
        End If

        ' The S entries are converted after all ten plain prices, but into the odd rows 75 + 2n
        ' (1S goes to row 77, 10S to row 95). The row numbers, not the call order, put each S
        ' entry directly after its plain price.
        If mXml画面定義.Xml顧客売価1S = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価1S, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 77)
        End If
        If mXml画面定義.Xml顧客売価2S = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価2S, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 79)
        End If
        If mXml画面定義.Xml顧客売価3S = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価3S, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 81)
        End If
        If mXml画面定義.Xml顧客売価4S = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価4S, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 83)
        End If
        If mXml画面定義.Xml顧客売価5S = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価5S, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 85)
        End If
        If mXml画面定義.Xml顧客売価6S = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価6S, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 87)
        End If
        If mXml画面定義.Xml顧客売価7S = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価7S, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 89)
        End If
        If mXml画面定義.Xml顧客売価8S = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価8S, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 91)
        End If
        If mXml画面定義.Xml顧客売価9S = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価9S, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 93)
        End If
        If mXml画面定義.Xml顧客売価10S = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml顧客売価10S, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 95)
        End If

        If mXml画面定義.Xml発売日 = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml発売日, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 96)
        End If
        If mXml画面定義.Xml締切日 = Nothing Then
            GoTo NextLine
        Else
            strTemp = Split(mXml画面定義.Xml締切日, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 97)
        End If
' Reached both from the normal path and from the 決済日付 jump, so everything below runs in either
' case.
NextLine:
        If mXml画面定義.Xmlメモ = Nothing Then
            ' A blank メモ entry calls subXml98_SET instead of converting row 98.
            Call subXml98_SET()
        Else
            strTemp = Split(mXml画面定義.Xmlメモ, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 98)
        End If

        If mXml画面定義.Xml売上値引率 = Nothing Then
            ' The fallback is called when 売上値引率 is blank, but 最小発注数 and 最大発注数 are still checked
            ' afterwards. A present entry for either of them is then converted into row 100 or 101
            ' after the fallback has run, making it the last conversion applied to that row in
            ' this method.
            Call subXml99_To_101_SET()
        Else
            strTemp = Split(mXml画面定義.Xml売上値引率, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 99)
        End If

        If mXml画面定義.Xml最小発注数 = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml最小発注数, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 100)
        End If
        If mXml画面定義.Xml最大発注数 = Nothing Then
        Else
            strTemp = Split(mXml画面定義.Xml最大発注数, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 101)
        End If
        If mXml画面定義.Xml画像ファイル名 = Nothing Then
            ' 画像ファイル名 follows the same pattern, with its own fallback routine for row 102.
            Call subXml102_To_102_SET()
        Else
            strTemp = Split(mXml画面定義.Xml画像ファイル名, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 102)
        End If
        If mXml画面定義.Xml免税区分 = Nothing Then
            Dim strXml免税区分 As String
            ' Without a 免税区分 entry, a built-in definition string in the same comma layout is
            ' converted instead. Its first field is a placeholder, its second is a padded label,
            ' and its remaining fields go to the conversion routine unchanged. The string variable
            ' is declared inside the If block, so it exists only for this branch.
            strXml免税区分 = "Dummy,          　　　免税区分,0000,104,00000,001,0000,0001,,"
            strTemp = Split(strXml免税区分, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 103)
        Else
            strTemp = Split(mXml画面定義.Xml免税区分, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 103)
        End If
        ' Same default pattern for 付与ポイント, converted into row 104. The next entry goes to row 106,
        ' so row 105 is not filled by this method.
        If mXml画面定義.Xml付与ポイント = Nothing Then
            Dim strXml付与ポイント As String
            strXml付与ポイント = "Dummy,      付与ポイント,0000,105,00000,001,0000,0003,,"
            strTemp = Split(strXml付与ポイント, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 104)
        Else
            strTemp = Split(mXml画面定義.Xml付与ポイント, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 104)
        End If
        ' 発注区分 through 適正在庫 fill rows 106 to 110 in order, each with its own built-in default
        ' string when the layout lacks the entry. An added entry needs a row index not already
        ' used above; otherwise two definitions would be converted into the same row.
        If mXml画面定義.Xml発注区分 = Nothing Then
            Dim strXml発注区分 As String
            strXml発注区分 = "Dummy,                  発注区分,0001,107,00000,001,0000,0001,,"
            strTemp = Split(strXml発注区分, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 106)
        Else
            strTemp = Split(mXml画面定義.Xml発注区分, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 106)
        End If
        If mXml画面定義.Xml発注単位 = Nothing Then
            Dim strXml発注単位 As String
            strXml発注単位 = "Dummy,                  発注単位,0001,108,00000,001,0000,0006,,"
            strTemp = Split(strXml発注単位, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 107)
        Else
            strTemp = Split(mXml画面定義.Xml発注単位, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 107)
        End If
        If mXml画面定義.Xml発注停止 = Nothing Then
            Dim strXml発注停止 As String
            strXml発注停止 = "Dummy,                  発注停止,0001,109,00000,001,0000,0008,,"
            strTemp = Split(strXml発注停止, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 108)
        Else
            strTemp = Split(mXml画面定義.Xml発注停止, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 108)
        End If
        If mXml画面定義.Xml発注点 = Nothing Then
            Dim strXml発注点 As String
            strXml発注点 = "Dummy,                  発注点,0001,110,00000,001,0000,0006,,"
            strTemp = Split(strXml発注点, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 109)
        Else
            strTemp = Split(mXml画面定義.Xml発注点, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 109)
        End If
        If mXml画面定義.Xml適正在庫 = Nothing Then
            Dim strXml適正在庫 As String
            strXml適正在庫 = "Dummy,                適正在庫,0001,111,00000,001,0000,0008,,"
            strTemp = Split(strXml適正在庫, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 110)
        Else
            strTemp = Split(mXml画面定義.Xml適正在庫, ",")
            Call FrmH1280QFA_変更.sub各項目定義変換処理(strTemp, 110)
        End If
        strTemp = Split(mXml画面定義.Xml帳票ヘッダーA, ",")
        ' The report header entry goes to sub帳票ヘッダー項目定義変換処理 with index 0, a separate routine
        ' called without the FrmH1280QFA_変更 qualifier. Like rows 2 to 74, it is read without a
        ' blank check, so at least this entry must be in the layout.
        Call sub帳票ヘッダー項目定義変換処理(strTemp, 0)
        ' The printer name is copied as the raw entry text. Unlike every other entry it is neither
        ' split nor trimmed, so any surrounding spaces or commas stay in the value.
        gstrPrinterNm = mXml画面定義.Xmlプリンター
    End Sub

End Class
