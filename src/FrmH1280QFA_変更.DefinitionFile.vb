' Moves a product-import definition between this form and the hXml画面定義 object in both directions.
' SubXml書出し_Set rebuilds each comma-delimited definition line from the form's controls, using
' mstrdata as a scratch array shared with SubXML_1line_Head, and SubXML_1line_Item for the
' per-field rows. Loading starts in Fnc定義検索処理_Main, which on the server side asks for a file
' through fnc定義_Read_File_Get; Fnc定義_File_Read then deserializes that XML file into hXml画面定義 and
' refreshes the form. Paths, names and the read status pass between these steps through properties
' of gobjCommDB.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System.IO
Imports System.Text

Partial Public Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    Private Const C_F確定 As Integer = 12

    ''' <summary>
    ''' Each header line is edited in place: the current string is split on commas into mstrdata,
    ''' chosen fields are replaced, and SubXML_1line_Head joins mstrdata back into the same member,
    ''' so untouched fields keep their loaded values.
    ''' </summary>
    Private Sub SubXml書出し_Set()

        Dim intI As Integer

        Dim str名前 As String
        Dim str種別 As String

        intI = 74

        '//　名称
        str名前 = Trim(txtName.Text) & Space(50)
        '//　種別名称
        str種別 = Trim(txtSyubetu_Nm.Text) & Space(27)

        ' After this split mstrdata needs at least eight items, because SubXML_1line_Head reads
        ' indexes 0 through 7.
        mstrdata = Split(hXml画面定義.Xml名称, ",")
        ' Padding with 50 spaces and then cutting to 50 Shift_JIS bytes gives a fixed width: a
        ' name of 商品 (4 bytes) keeps its 4 bytes plus 46 spaces.
        mstrdata(1) = Fnc文字列(str名前, 50)
        SubXML_1line_Head(hXml画面定義.Xml名称)
        '//　項目データ
        mstrdata = Split(hXml画面定義.Xml種別, ",")
        ' A checked box converts to -1, so multiplying by -1 writes 0001; an unchecked box writes
        ' 0000.
        mstrdata(2) = Format(CInt(ChkSyobetu.Checked) * -1, "0000")
        mstrdata(1) = Fnc文字列(str種別, 27)
        SubXML_1line_Head(hXml画面定義.Xml種別)


        '//　項目データ
        mstrdata = Split(hXml画面定義.Xmlヘダー, ",")
        mstrdata(2) = Format(CInt(ChkHeder.Checked) * -1, "0000")
        SubXML_1line_Head(hXml画面定義.Xmlヘダー)

        '//　項目データセットServ_Data
        SubXML_1line_Item(hXml画面定義.Xml店舗, 2)
        ' Each call rebuilds one item line from slot intI of gudt項目Data, gChkT, gtxtC and gchkM,
        ' so the number passed decides which controls feed which member.
        SubXML_1line_Item(hXml画面定義.Xml商品, 3)
        SubXML_1line_Item(hXml画面定義.Xmlサブ, 4)
        SubXML_1line_Item(hXml画面定義.Xml漢字, 5)
        SubXML_1line_Item(hXml画面定義.Xmlカナ, 6)
        SubXML_1line_Item(hXml画面定義.Xml規格, 7)
        SubXML_1line_Item(hXml画面定義.Xml部門, 8)
        SubXML_1line_Item(hXml画面定義.Xmlメーカー, 9)
        SubXML_1line_Item(hXml画面定義.Xmlクラス, 10)
        SubXML_1line_Item(hXml画面定義.Xmlレポ, 11)
        SubXML_1line_Item(hXml画面定義.Xml品番, 12)
        SubXML_1line_Item(hXml画面定義.Xmlカラー, 13)
        SubXML_1line_Item(hXml画面定義.Xmlサイズ, 14)
        SubXML_1line_Item(hXml画面定義.Xml税売上, 15)
        SubXML_1line_Item(hXml画面定義.Xml税仕入, 16)
        SubXML_1line_Item(hXml画面定義.Xml委託, 17)
        SubXML_1line_Item(hXml画面定義.Xmlセット, 18)
        SubXML_1line_Item(hXml画面定義.Xml値引1, 19)
        SubXML_1line_Item(hXml画面定義.Xml値引2, 20)
        SubXML_1line_Item(hXml画面定義.Xmlポイント, 21)
        SubXML_1line_Item(hXml画面定義.Xmlミックス, 22)
        SubXML_1line_Item(hXml画面定義.Xml棚番, 23)
        SubXML_1line_Item(hXml画面定義.Xml担当者, 24)
        SubXML_1line_Item(hXml画面定義.Xml酒級, 25)
        SubXML_1line_Item(hXml画面定義.Xml度数, 26)
        SubXML_1line_Item(hXml画面定義.Xml容量, 27)
        SubXML_1line_Item(hXml画面定義.Xml入り数, 28)
        SubXML_1line_Item(hXml画面定義.Xml単位, 29)
        SubXML_1line_Item(hXml画面定義.Xml定価, 30)
        SubXML_1line_Item(hXml画面定義.Xml移動平均, 31)
        SubXML_1line_Item(hXml画面定義.Xml仕入先, 32)
        SubXML_1line_Item(hXml画面定義.Xml売価込, 33)
        SubXML_1line_Item(hXml画面定義.Xml売価, 34)
        SubXML_1line_Item(hXml画面定義.Xml原価込, 35)
        SubXML_1line_Item(hXml画面定義.Xml原価, 36)
        SubXML_1line_Item(hXml画面定義.Xml特売価込, 37)
        SubXML_1line_Item(hXml画面定義.Xml特売価, 38)
        SubXML_1line_Item(hXml画面定義.Xml特原価込, 39)
        SubXML_1line_Item(hXml画面定義.Xml特原価, 40)
        SubXML_1line_Item(hXml画面定義.Xml仕入先1, 41)
        SubXML_1line_Item(hXml画面定義.Xml売価1込, 42)
        SubXML_1line_Item(hXml画面定義.Xml売価1, 43)
        SubXML_1line_Item(hXml画面定義.Xml原価1込, 44)
        SubXML_1line_Item(hXml画面定義.Xml原価1, 45)
        SubXML_1line_Item(hXml画面定義.Xml仕入先2, 46)
        SubXML_1line_Item(hXml画面定義.Xml売価2込, 47)
        SubXML_1line_Item(hXml画面定義.Xml売価2, 48)
        SubXML_1line_Item(hXml画面定義.Xml原価2込, 49)
        SubXML_1line_Item(hXml画面定義.Xml原価2, 50)
        SubXML_1line_Item(hXml画面定義.Xml顧客単価1, 51)
        SubXML_1line_Item(hXml画面定義.Xml顧客単価2, 52)
        SubXML_1line_Item(hXml画面定義.Xml顧客単価3, 53)
        SubXML_1line_Item(hXml画面定義.Xml最終売上, 54)
        SubXML_1line_Item(hXml画面定義.Xml最初仕入, 55)
        SubXML_1line_Item(hXml画面定義.Xml最終仕入, 56)
        SubXML_1line_Item(hXml画面定義.Xmlカラー番, 57)
        SubXML_1line_Item(hXml画面定義.Xmlサイズ番, 58)
        SubXML_1line_Item(hXml画面定義.Xml季節, 59)
        SubXML_1line_Item(hXml画面定義.Xml原価金額, 60)
        SubXML_1line_Item(hXml画面定義.Xmlプレス, 61)
        SubXML_1line_Item(hXml画面定義.Xml企画1, 62)
        SubXML_1line_Item(hXml画面定義.Xml企画2, 63)
        SubXML_1line_Item(hXml画面定義.Xml企画3, 64)
        SubXML_1line_Item(hXml画面定義.Xml企画4, 65)
        SubXML_1line_Item(hXml画面定義.Xml企画5, 66)
        SubXML_1line_Item(hXml画面定義.Xml企画6, 67)
        SubXML_1line_Item(hXml画面定義.Xml品番1, 68)
        SubXML_1line_Item(hXml画面定義.Xml品番2, 69)
        SubXML_1line_Item(hXml画面定義.Xml在庫数量, 70)
        SubXML_1line_Item(hXml画面定義.Xml在庫下代, 71)
        SubXML_1line_Item(hXml画面定義.Xml在庫上代, 72)
        SubXML_1line_Item(hXml画面定義.Xml自由1, 73)
        SubXML_1line_Item(hXml画面定義.Xml緊急登録, 74)
        SubXML_1line_Item(hXml画面定義.Xml決済日付, 75)

        SubXML_1line_Item(hXml画面定義.Xml顧客売価1, 76)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価1S, 77)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価2, 78)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価2S, 79)

        SubXML_1line_Item(hXml画面定義.Xml顧客売価3, 80)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価3S, 81)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価4, 82)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価4S, 83)

        SubXML_1line_Item(hXml画面定義.Xml顧客売価5, 84)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価5S, 85)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価6, 86)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価6S, 87)

        SubXML_1line_Item(hXml画面定義.Xml顧客売価7, 88)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価7S, 89)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価8, 90)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価8S, 91)

        SubXML_1line_Item(hXml画面定義.Xml顧客売価9, 92)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価9S, 93)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価10, 94)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価10S, 95)

        SubXML_1line_Item(hXml画面定義.Xml発売日, 96)
        SubXML_1line_Item(hXml画面定義.Xml締切日, 97)
        SubXML_1line_Item(hXml画面定義.Xmlメモ, 98)
        SubXML_1line_Item(hXml画面定義.Xml売上値引率, 99)
        SubXML_1line_Item(hXml画面定義.Xml最小発注数, 100)
        SubXML_1line_Item(hXml画面定義.Xml最大発注数, 101)

        SubXML_1line_Item(hXml画面定義.Xml画像ファイル名, 102)
        SubXML_1line_Item(hXml画面定義.Xml免税区分, 103)
        SubXML_1line_Item(hXml画面定義.Xml付与ポイント, 104)
        SubXML_1line_Item(hXml画面定義.Xml発注区分, 106)
        SubXML_1line_Item(hXml画面定義.Xml発注単位, 107)
        SubXML_1line_Item(hXml画面定義.Xml発注停止, 108)
        SubXML_1line_Item(hXml画面定義.Xml発注点, 109)
        SubXML_1line_Item(hXml画面定義.Xml適正在庫, 110)

    End Sub

    ''' <summary>
    ''' Returns the first intI bytes of strdata as measured in Shift_JIS, where full-width
    ''' characters take two bytes, so widths here are byte widths rather than character counts. The
    ''' source must encode to at least intI bytes, which callers ensure by padding with intI
    ''' one-byte spaces.
    ''' </summary>
    Private Function Fnc文字列(ByVal strdata As String, ByVal intI As Integer) As String

        Dim bytReadData As Byte() = Shift_JIS.GetBytes(strdata)
        ' If the cut falls between the two bytes of a double-byte character, that character does
        ' not decode back intact.
        Fnc文字列 = Shift_JIS.GetString(bytReadData, 0, intI)


    End Function

    ''' <summary>
    ''' Joins mstrdata(0) to mstrdata(7), each followed by a comma, and writes the result into the
    ''' member passed ByRef; items past index 7 are dropped.
    ''' </summary>
    Private Sub SubXML_1line_Head(ByRef strName As String)

        Dim strWk As String = ""

        strWk = mstrdata(0) & ","
        strWk = strWk & mstrdata(1) & ","
        strWk = strWk & mstrdata(2) & ","
        strWk = strWk & mstrdata(3) & ","
        strWk = strWk & mstrdata(4) & ","
        strWk = strWk & mstrdata(5) & ","
        strWk = strWk & mstrdata(6) & ","
        strWk = strWk & mstrdata(7) & ","
        ' The extra comma makes every header line end in two commas, e.g. items a to h give
        ' a,b,c,d,e,f,g,h,, .
        strName = strWk & ","

    End Sub

    ''' <summary>
    ''' Builds one item line from slot intI. For intI 3 with gChkT and gchkSyohnAuto checked, gtxtC
    ''' holding 5, gchkM clear and intNumeric 1, intZero 0, intByte 13, the line is
    ''' dummy,name,0001,005,0000,0001,0000,0013,0001,, .
    ''' </summary>
    Private Sub SubXML_1line_Item(ByRef strName As String, ByVal intI As Integer)

        Dim strWk As String = ""

        strWk = gudt項目Data(intI).strDummy & ","
        strWk = strWk & gudt項目Data(intI).strName & ","
        strWk = strWk & Format(CInt(gChkT(intI).Checked) * -1, "0000") & ","
        ' CInt throws when the text box is empty or not numeric, and the exception leaves
        ' SubXml書出し_Set with later lines not rebuilt.
        strWk = strWk & Format(CInt(gtxtC(intI).Text), "000") & ","
        strWk = strWk & Format(CInt(gchkM(intI).Checked) * -1, "0000") & ","
        strWk = strWk & Format(gudt項目Data(intI).intNumeric, "0000") & ","
        strWk = strWk & Format(gudt項目Data(intI).intZero, "0000") & ","
        strWk = strWk & Format(gudt項目Data(intI).intByte, "0000") & ","

        ' Only slot 3 carries the gchkSyohnAuto flag in its ninth field; every other slot leaves
        ' that field empty, so all item lines keep the same field count.
        If intI = 3 Then
            strWk = strWk & Format(CInt(gchkSyohnAuto.Checked) * -1, "0000") & ","
        Else
            strWk = strWk & "" & ","
        End If
        strName = strWk & ","

    End Sub
    ''' <summary>
    ''' Picks where the definition comes from, gets a read status, and turns it into a file read or
    ''' a message. A status outside 0 to 3 matches no case and the function returns its default
    ''' False.
    ''' </summary>
    Private Function Fnc定義検索処理_Main() As Boolean

        CntFP.mcntFPstrMsg = ""
        CntFP.cntsubFP_Disp(5)

        With gobjCommDB
            ' The dialog title is the header title with full-width and half-width spaces removed,
            ' then the program ID and a fixed suffix.
            .mstrCSV_Read_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & "_定義読込み"
            ' With gintSYS_TYPE 1 the read goes to pfcCSV_READ_Main with a fixed file name; any
            ' other value takes the dialog path.
            If .gintSYS_TYPE = 1 Then                 'クライアント側
                .mstrCSV_Read_Path = gstrIniCSV_READ_PATH      'CSV取込ファイルパス
                .mstrCSV_Raed_Name = "H1280QFA_商品CSV取込.Xml"

                .pfcCSV_READ_Main()
            Else    'サーバー側
                .mstrCSV_Read_Path = gstrAPL_PATH & "\INI"      'CSV取込ファイルパス（アプリケーション）'H28.02.01 Corei5対応
                .mstrCSV_Read_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & "_定義読込み"
                ' Both names start as the pattern; the file name is replaced by the chosen full
                ' path only when the pattern check in fnc定義_Read_File_Get passes.
                .mstrCSV_Read_File_Name = "H1280QFA_*.XML"          'CSVファイル名（初期セット）
                .mstrCSV_Raed_Name = "H1280QFA_*.XML"               'CSVファイル名（生成）
                .mstrCSV_Raed_File_DateTime = Nothing               'CSV取込ファイル年月日時間

                ' fnc定義_Read_File_Get works on gobjReadFD, so the dialog has to exist before the
                ' call.
                gobjReadFD = New OpenFileDialog
                .mintCSV_Read_Status = fnc定義_Read_File_Get() 'CSVファイル取得
                gobjReadFD = Nothing
            End If

            ' fnc定義_Read_File_Get yields 0 for an accepted file, 1 for a cancelled dialog and 3
            ' for a name that fails the pattern.
            Select Case .mintCSV_Read_Status
                Case 0      '正常取得
                    Fnc定義検索処理_Main = Fnc定義_File_Read(.mstrCSV_Read_File_Name)
                Case 1
                    If .FncGET_MSG(21, 21) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    CntFP.cntsubFP_Disp(5)
                    Return False
                Case 2      'メッセージ出力後 終了
                    If .FncGET_MSG(22, 22) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    CntFP.cntsubFP_Disp(5)
                    Return False

                ' A message box naming the file has already been shown; this adds a fixed message
                ' to the message area.
                Case 3  ' 定義ファイル以外選択
                    CntFP.mcntFPstrMsg = "商品ＣＳＶ取込定義ファイル以外が、選択されました。"
                    CntFP.cntsubFP_Disp(5)
                    Return False
            End Select

        End With

    End Function

    ''' <summary>
    ''' In Visual Basic, comparing a String with = Nothing is also true for an empty string, so an
    ''' empty mstrCSV_Raed_Name takes the same branch as an unset one.
    ''' </summary>
    Private Function fnc定義_Read_File_Get() As Integer

        Dim intRtn As Integer = 0
        Dim strfileName As String
        Dim intWk As Integer
        Dim strFile As String

        With gobjReadFD

            .Title = gobjCommDB.mstrCSV_Read_Title
            .InitialDirectory = gobjCommDB.mstrCSV_Read_Path
            .CheckFileExists = True
            .FilterIndex = 2

            If gobjCommDB.mstrCSV_Raed_Name = Nothing Then                 'クライアント側
                .Filter = "定義ファイル(H1280QFA_*.xml)|H1280QFA_*.Xml"
                .FileName = ""
            Else
                .Filter = "ファイル(" & gobjCommDB.mstrCSV_Raed_Name & ")|" & gobjCommDB.mstrCSV_Raed_Name
                .FileName = gobjCommDB.mstrCSV_Raed_Name
            End If
            .ShowReadOnly = True
            .ReadOnlyChecked = True

            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                strfileName = System.IO.Path.GetFileNameWithoutExtension(.FileName)

                If gobjCommDB.mstrCSV_Raed_Name = Nothing Then                 'クライアント側
                Else
                    ' Only the text after the last backslash or slash is matched, upper-cased on
                    ' both sides, with Like, where * matches any run of characters:
                    ' h1280qfa_01.xml becomes H1280QFA_01.XML and matches H1280QFA_*.XML.
                    intWk = .FileName.LastIndexOfAny({"\"c, "/"c})
                    strFile = .FileName.Substring(intWk + 1)
                    '商品CSV取込ファイル指定時
                    If strFile.ToUpper Like gobjCommDB.mstrCSV_Raed_Name.ToUpper Then
                        ' On a match the full path and creation time are stored on gobjCommDB and
                        ' the status stays 0.
                        gobjCommDB.mstrCSV_Read_File_Name = .FileName
                        gobjCommDB.mstrCSV_Raed_File_DateTime = System.IO.File.GetCreationTime(.FileName)
                    Else
                        MsgBox("商品ＣＳＶ取込定義ファイル以外 : " & strFile & " が選択されました。")
                        intRtn = 3
                    End If

                End If

            Else
                ' Cancelling the dialog gives status 1, which the caller reports with message 21.
                intRtn = 1
            End If

        End With

        Return intRtn

    End Function

    '------------------------------------------------------------------------------------------------------------
    'XMLファイルデータ読込み
    '------------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' XMLファイルデータ読込み
    ''' </summary>
    ''' <param name="strFile">XMLファイル</param>
    ''' <returns>実行結果(True/False)</returns>
    Private Function Fnc定義_File_Read(ByVal strFile As String) As Boolean

        ' No later step changes this True, so the caller gets True even when the file is absent or
        ' the read fails; failure shows only as the message box and the closed form.
        Fnc定義_File_Read = True

        mstrXml画面定義_File = strFile


        ' A missing file skips every step below, leaving hXml画面定義 and the form unchanged.
        If File.Exists(mstrXml画面定義_File) = True Then

            Dim sr As New StreamReader(mstrXml画面定義_File, Shift_JIS)

            '逆シリアル化
            Try
                'XMLファイルから読み込み、逆シリアル化する
                hXml画面定義 = CType( _
                                serializer.Deserialize(sr), _
                                XmlData _
                             )
                '閉じる

                sr.Close()
                ' These calls run only after hXml画面定義 holds the new definition, and an exception
                ' in either is caught below too.
                subXml_to_項目Data()

                Call sub定義_Disp()

            Catch ex As Exception

                ' Any failure in parsing or in the follow-up calls shows message 90 and closes the
                ' form; closing an already closed reader again has no effect.
                With gobjCommDB
                    If .FncGET_MSG(90, 90) = True Then MsgBox(.mstrMsg_1)

                End With
                '閉じる
                sr.Close()

                Me.Close()
            End Try

        End If

    End Function


End Class
