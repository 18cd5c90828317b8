' Handles CSV export and import for the form, using gobjCommDB for the file dialogs, messages and
' line writing, and CntFP for the status message and progress bar. Export writes a heading line
' and a column-title line, then one line for each gudtSYOHN entry whose mintERR is nonzero. Import
' runs in order: FncCSV検索処理 picks a file through FncCSV検索処理_Go; FncCSV_File_Cheak checks it and
' stores gstrCSV_File_Name and gstrCSV_File_Co; FncCSV読込処理 then rebuilds gudtSYOHN from the rows.
' Each row goes through FncCSV_Data_処理 and the three Fnc*_check functions, and gintOK_Co and
' gintNG_Co are updated along the way.
Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form

    '文字コード【SJIS】

#Region "ＣＳＶ書出し処理"
    Private Sub ExportCsv()

        Dim intRes As Integer
        Dim strFileName As String

        'ファンクションキー設定
        If gobjCommDB.FncGET_MSG(26, 26) = True Then CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
        ' Shows the message in CntFP before the save dialog opens; each later branch replaces it
        ' with a message for the outcome.
        CntFP.cntsubFP_Disp(5)

        'タイトル設定
        gobjCommDB.mstrCSV_Write_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "ＣＳＶ書出し"
        ' Uses the folder from the last successful export when gintIniCSV_WRITE_Last is 1, and the
        ' configured folder otherwise.
        If gintIniCSV_WRITE_Last = 1 Then
            gobjCommDB.mstrCSV_Write_Path = gstrIniCSV_WRITE_PATHLast
        Else
            gobjCommDB.mstrCSV_Write_Path = gstrIniCSV_WRITE_PATH
        End If
        gobjCommDB.mstrCSV_Write_Name = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & ".csv"
        gobjCommDB.mstrCSV_Write_Filter = "CSVファイル(*.csv)|*.CSV"
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".CSV"

        'ファイル保存ダイアログのパスの設定メソッド
        gobjCommDB.pfcCSV_Write_Main()
        strFileName = gobjCommDB.mstrCSV_Write_File_Name
        intRes = gobjCommDB.mintCSV_Write_Status

        '0:OK 1:NOT 2:中断
        Select Case intRes
            ' Writes the heading and title lines first and the data lines only if they succeed;
            ' any write failure has already shown its message box.
            Case 0
                If fncCSV_Write_Head() = True Then

                    If fncCSV_Write_Item() = True Then
                        'Msg出力
                        If gobjCommDB.FncGET_MSG(27, 27) = True Then CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                        CntFP.cntsubFP_Disp(5)

                        ' Saves the folder for next time only after every line was written, so a
                        ' failed export leaves the last path as it was.
                        gstrIniCSV_WRITE_PATHLast = gobjCommDB.mstrCSV_Write_Path
                    End If
                End If
            Case 1
                'Msg出力
                If gobjCommDB.FncGET_MSG(21, 21) = True Then CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                CntFP.cntsubFP_Disp(5)
            Case 2
                'Msg出力
                If gobjCommDB.FncGET_MSG(23, 23) = True Then CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                CntFP.cntsubFP_Disp(5)
            ' Any status other than 0, 1 or 2 gets its own message and writes nothing.
            Case Else
                'Msg出力
                If gobjCommDB.FncGET_MSG(20, 20) = True Then CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                CntFP.cntsubFP_Disp(5)
        End Select


    End Sub

    ''' <summary>
    ''' ＣＳＶ書出し　項目名出力
    ''' </summary>
    Private Function fncCSV_Write_Head() As Boolean

        Dim strDATA As String

        ' The first line holds the cleaned title followed by the program id in brackets, e.g.
        ' "AB(" & gstrPGMID & ")".
        strDATA = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "(" & gstrPGMID & ")" & vbCrLf

        ' Only this first write passes False; every later line in the export passes True.
        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, False, strDATA) = True Then
            ' The result stays False unless the title line also writes, so the caller stops before
            ' any data lines.
            If fncCSV_Write_Title() = True Then fncCSV_Write_Head = True
        Else
            If gobjCommDB.FncGET_MSG(20, 20) = True Then MsgBox(gobjCommDB.mstrMsg_1)
            fncCSV_Write_Head = False
        End If

    End Function
    ''' <summary>
    ''' ＣＳＶ書出し　タイトル出力
    ''' </summary>
    Private Function fncCSV_Write_Title() As Boolean

        Dim strDataKOMOKU(7) As String
        Dim strDATA As String

        strDataKOMOKU(1) = gudt帳票ヘッダー項目Data(1).mstrHeaderNm1
        strDataKOMOKU(2) = gudt帳票ヘッダー項目Data(1).mstrHeaderNm2
        strDataKOMOKU(3) = gudt帳票ヘッダー項目Data(1).mstrHeaderNm3
        strDataKOMOKU(4) = gudt帳票ヘッダー項目Data(1).mstrHeaderNm4
        strDataKOMOKU(5) = gudt帳票ヘッダー項目Data(1).mstrHeaderNm5
        strDataKOMOKU(6) = gudt帳票ヘッダー項目Data(1).mstrHeaderNm6
        strDataKOMOKU(7) = gudt帳票ヘッダー項目Data(1).mstrHeaderNm7

        strDATA = ""
        ' The two optional columns depend on the flags in gudt項目Data(2) and (8), and
        ' fncCSV_Write_Item tests the same flags, so titles and values stay aligned.
        strDATA = strDATA & gudt帳票ヘッダー項目Data(0).mstrHeaderNm1 & ","
        If gudt項目Data(2).intFlag = 1 Then strDATA = strDATA & gudt帳票ヘッダー項目Data(0).mstrHeaderNm2 & ","
        If gudt項目Data(8).intFlag = 1 Then strDATA = strDATA & gudt帳票ヘッダー項目Data(0).mstrHeaderNm3 & ","
        strDATA = strDATA & gudt帳票ヘッダー項目Data(0).mstrHeaderNm4 & ","
        strDATA = strDATA & gudt帳票ヘッダー項目Data(0).mstrHeaderNm5 & ","
        strDATA = strDATA & "," & gudt帳票ヘッダー項目Data(0).mstrHeaderNm6 & ","

        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, True, strDATA) = True Then
            fncCSV_Write_Title = True
        Else
            If gobjCommDB.FncGET_MSG(20, 20) = True Then MsgBox(gobjCommDB.mstrMsg_1)
            fncCSV_Write_Title = False
        End If

    End Function
    ''' <summary>
    ''' CSV書出し　照会データ出力
    ''' </summary>
    Private Function fncCSV_Write_Item() As Boolean
        ' blnOK is True unless a write fails, and in that case the function exits early with its
        ' default False.
        Dim i As Integer = 0, blnOK As Boolean
        Dim strDATA As String

        blnOK = True
        ' The bar maximum is the last usable index, since entry 0 of gudtSYOHN is never filled by
        ' the reader.
        CntFP.mcntFPintPbar(0) = gudtSYOHN.Length - 1
        CntFP.mcntFPintPbar(1) = 0
        CntFP.cntsubFP_Disp(6)

        For i = 1 To gudtSYOHN.Length - 1
            '連想配列インデックスセット
            With gudtSYOHN(i)
                strDATA = ""
                ' Only entries with a nonzero mintERR are written, so the file lists the rejected
                ' rows with their error text.
                If 0 <> .mintERR Then
                    ' The first column is the entry index i, which is the data row number given
                    ' when the file was read.
                    strDATA = strDATA & Format(i, "#0") & ","
                    If gudt項目Data(2).intFlag = 1 Then strDATA = strDATA & Format(.mintTENPO, "#0") & ","
                    If gudt項目Data(8).intFlag = 1 Then strDATA = strDATA & Format(.mintBUMON, "#0") & ","
                    strDATA = strDATA & Format(.mlngCD, "#0") & ","
                    strDATA = strDATA & .mstrNM & ","
                    'エラー内容
                    strDATA = strDATA & .mstrErr & ","

                    ' Stops at the first failed line; lines already written stay in the file.
                    If FncCSV_Write(strDATA) = False Then
                        blnOK = False
                        Exit Function
                    End If
                    CntFP.mcntFPintPbar(1) = i
                    CntFP.cntsubFP_Disp(6)
                End If
            End With
        Next

        ' After the For loop, i is one past the bound; with Length 5 the loop runs 1 to 4, i ends
        ' at 5 and the bar is set to 4, its maximum.
        CntFP.mcntFPintPbar(1) = i - 1
        CntFP.cntsubFP_Disp(6)
        CntFP.Refresh()

        Return blnOK

    End Function
    ''' <summary>
    ''' データ出力
    ''' </summary>
    Private Function FncCSV_Write(strData As String) As Boolean

        FncCSV_Write = True

        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, True, strData) = True Then
        Else
            If gobjCommDB.FncGET_MSG(20, 20) = True Then MsgBox(gobjCommDB.mstrMsg_1)
            FncCSV_Write = False
        End If

    End Function

    '具対象(商品）
    Private Function FncCSV検索処理() As Boolean

        ' The result starts as True and is returned as is only when the auto-code branch runs and
        ' FncCSV検索処理_Go succeeds.
        FncCSV検索処理 = True

        ' When intSyohnAuto is 1 the file is read without needing a code column, and the result of
        ' the read is returned directly.
        If gudt項目Data(3).intSyohnAuto = 1 Then
            FncCSV検索処理 = FncCSV検索処理_Go()
            Exit Function
        End If
        ' A positive intColam means a code column is mapped, so the file can be read; without
        ' either setting the message below is shown and nothing is read.
        If gudt項目Data(3).intColam > 0 Then
            If FncCSV検索処理_Go() = True Then
                Exit Function
            End If
            FncCSV検索処理 = False
            Exit Function
        End If

        MsgBox("商品コードが設定できません。定義を確認してください。")
        FncCSV検索処理 = False

    End Function

    Private Function FncCSV検索処理_Go() As Boolean

        '変数定義宣言文
        Dim intRes As Integer                   '関数戻り値の取得

        FncCSV検索処理_Go = True

        '商品台帳のＣＳＶ読込み
        With gobjCommDB
            'タイトル設定
            .mstrCSV_Read_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "ＣＳＶ書出し"
            ' The read folder follows the same rule as the export folder, using
            ' gintIniCSV_READ_Last and the read path settings.
            If gintIniCSV_READ_Last = 1 Then
                .mstrCSV_Read_Path = gstrIniCSV_READ_PATHLast
            Else
                .mstrCSV_Read_Path = gstrIniCSV_READ_PATH
            End If
            .mstrCSV_Read_File_Name = "*.CSV"
            .mstrCSV_Raed_Name = "*.CSV"
            '単品の時
            If .gintSYS_TYPE = 1 Then
                .mstrCSV_Raed_Name = "商品CSV取込_H1280QFA.csv"
            End If
            .mstrCSV_Read_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & ".csv"

            'CSVファイルデータ取込ダイアログのパスの設定メソッド
            .pfcCSV_READ_Main()

            ' Statuses 1 and 2 show a message, 3 fails silently, and any other value not handled
            ' here leaves the result True.
            intRes = .mintCSV_Read_Status
            '0:OK 1:NOT 2:中断
            If intRes = 0 Then
                ' A chosen file counts as found only once FncCSV_File_Cheak accepts its contents.
                FncCSV検索処理_Go = FncCSV_File_Cheak(.mstrCSV_Read_File_Name)
            ElseIf intRes = 1 Then
                'Msg出力
                If gobjCommDB.FncGET_MSG(21, 21) = True Then CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                CntFP.cntsubFP_Disp(5)
                FncCSV検索処理_Go = False
            ElseIf intRes = 2 Then
                'Msg出力
                If gobjCommDB.FncGET_MSG(22, 22) = True Then CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                CntFP.cntsubFP_Disp(5)
                FncCSV検索処理_Go = False
            ElseIf intRes = 3 Then
                FncCSV検索処理_Go = False
            End If

        End With

    End Function

    Private Function FncCSV_File_Cheak(strFile As String) As Boolean

        Dim sr As System.IO.StreamReader
        Dim strWork As String
        Dim strSYUBETU() As String
        Dim intRecordCount As Integer

        ' Reads with the system default ANSI encoding, which matches the SJIS note above on a
        ' Japanese system.
        sr = New System.IO.StreamReader(strFile, System.Text.Encoding.Default)

        FncCSV_File_Cheak = True
        intRecordCount = 0

        ' Checks each line in order and stops at the first problem; intRecordCount then holds the
        ' number of the line that failed.
        While sr.Peek() <> -1
            intRecordCount = intRecordCount + 1
            strWork = sr.ReadLine()
            strSYUBETU = Split(strWork, ",")

            '種別を見る
            If gint1LineFlag > 0 And intRecordCount = 1 Then

                If gstr種別 <> "" Then
                    If Trim(strSYUBETU(0)) = Trim(gstr種別) Then
                    Else
                        MsgBox("ファイルの種別が違います。")
                        FncCSV_File_Cheak = False
                        Exit While
                    End If
                End If

            End If

            '最初のレコードの最大値と比べる
            If intRecordCount = 1 Then
                If gint1LineFlag > 0 Or gint2LineFlag > 0 Then
                Else
                    If strSYUBETU.Length < gintMax_colam Then
                        MsgBox("ファイルフォーマットエラーがありました" & vbCrLf & vbCrLf _
                               & "行番号 : " & Format(intRecordCount, "#0") & vbCrLf _
                               & "カラムが : " & Format(strSYUBETU.Length, "#0") & " カラムしかありません。")
                        FncCSV_File_Cheak = False
                        Exit While
                    End If
                End If
            End If

            '2行目の最大値と比べる
            If intRecordCount = 2 Then
                If gint1LineFlag > 0 And gint2LineFlag > 0 Then
                Else
                    If strSYUBETU.Length < gintMax_colam Then
                        MsgBox("ファイルフォーマットエラーがありました" & vbCrLf & vbCrLf _
                               & "行番号 : " & Format(intRecordCount, "#0") & vbCrLf _
                               & "カラムが : " & Format(strSYUBETU.Length, "#0") & " カラムしかありません。")
                        FncCSV_File_Cheak = False
                        Exit While
                    End If
                End If
            End If

            '全部の最大値と比べる
            If intRecordCount > 2 Then
                ' Every line after the second must have at least gintMax_colam fields; extra
                ' fields are allowed.
                If strSYUBETU.Length < gintMax_colam Then
                    MsgBox("ファイルフォーマットエラーがありました" & vbCrLf & vbCrLf _
                           & "行番号 : " & Format(intRecordCount, "#0") & vbCrLf _
                           & "カラムが : " & Format(strSYUBETU.Length, "#0") & " カラムしかありません。")
                    FncCSV_File_Cheak = False
                    Exit While
                End If
            End If

        End While

        sr.Close()

        If FncCSV_File_Cheak = True Then
            gstrCSV_File_Name = strFile
            ' Header lines are removed from the count: a 10-line file with both flags set gives 8
            ' data rows.
            If gint1LineFlag > 0 Then intRecordCount = intRecordCount - 1
            If gint2LineFlag > 0 Then intRecordCount = intRecordCount - 1

            ' A file that holds only headers, or nothing, is rejected even though its format
            ' passed.
            If intRecordCount < 1 Then
                MsgBox("有効なデーターがありません。")
                FncCSV_File_Cheak = False
            Else
                ' This count later sizes gudtSYOHN in FncCSV読込処理, so that function must run after
                ' this one succeeds.
                gstrCSV_File_Co = intRecordCount
            End If

        End If

    End Function
    Private Function FncCSV読込処理(strFile As String) As Boolean

        Dim sr As System.IO.StreamReader
        Dim strWork As String
        Dim strSYUBETU() As String
        Dim intRecordCount As Integer
        Dim intR As Integer

        ' Must read the same file FncCSV_File_Cheak accepted, because the array is sized from that
        ' check's count.
        sr = New System.IO.StreamReader(strFile, System.Text.Encoding.Default)
        Try

            FncCSV読込処理 = True
            gintOK_Co = 0
            gintNG_Co = 0

            intRecordCount = 0
            intR = 0

            ' Clears the array before sizing it to gstrCSV_File_Co, so any old entries are
            ' dropped. Index 0 stays unused and data rows take 1 to the count.
            ReDim gudtSYOHN(0)
            ReDim gudtSYOHN(gstrCSV_File_Co)

            ' The progress maximum comes from the text of lblRead_Co, so that label must already
            ' hold a number.
            CntFP.mcntFPintPbar(0) = CInt(Trim(lblRead_Co.Text))
            CntFP.mcntFPintPbar(1) = 0
            CntFP.cntsubFP_Disp(6)

            While sr.Peek() <> -1

                strWork = sr.ReadLine()
                strSYUBETU = Split(strWork, ",")
                intRecordCount = intRecordCount + 1

                If intRecordCount = 1 Then
                    If gint1LineFlag > 0 Or gint2LineFlag > 0 Then
                    Else
                        intR = intR + 1

                        ' Stops at the first row whose processing fails; rows read so far stay in
                        ' gudtSYOHN.
                        If FncCSV_Data_処理(strWork, intR) = False Then
                            FncCSV読込処理 = False
                            Exit While
                        End If

                    End If
                End If

                If intRecordCount = 2 Then
                    If gint1LineFlag > 0 And gint2LineFlag > 0 Then
                    Else
                        intR = intR + 1

                        If FncCSV_Data_処理(strWork, intR) = False Then
                            FncCSV読込処理 = False
                            Exit While
                        End If

                    End If
                End If

                If intRecordCount > 2 Then
                    intR = intR + 1

                    If FncCSV_Data_処理(strWork, intR) = False Then
                        FncCSV読込処理 = False
                        Exit While
                    End If

                End If

                ' The OK and NG labels are redrawn once per 100 file lines, not on every line.
                If intRecordCount Mod 100 = 0 Then
                    lblOK_Co.Text = Format(gintOK_Co, "#,##0")
                    lblNG_Co.Text = Format(gintNG_Co, "#,##0")
                    lblOK_Co.Refresh()
                    lblNG_Co.Refresh()
                End If

                CntFP.mcntFPintPbar(1) = intR
                CntFP.cntsubFP_Disp(6)

            End While

        Finally
            ' Closes the file on every exit from the Try block, including an exception thrown
            ' during the read.
            sr.Close()
        End Try

    End Function
    Private Function FncCSV_Data_処理(strData As String, intLine As Integer) As Boolean

        Dim strSYUBETU() As String
        Dim i As Integer, j As Integer
        Dim TENPO As Integer
        Dim lngCD As Long

        FncCSV_Data_処理 = True

        ' SubGobjSyohn_New runs before any field is set, so each entry starts from its initial
        ' state.
        SubGobjSyohn_New(intLine)

        strSYUBETU = Split(strData, ",")

        '商品自動
        If gudt項目Data(3).intSyohnAuto = 1 Then
            ' In auto mode the code is taken from FncAuto_JAN_Get with the company and
            ' gintJAN_Head, not from the file.
            gudtSYOHN(intLine).mlngCD = 0
            With gobjSyohn
                .mintKaisya = gintIni会社
                gudtSYOHN(intLine).mlngCD = .FncAuto_JAN_Get(gintJAN_Head)
            End With
        End If

        ' The three globals are set to 99 before the fields are read; SubSYOHN_TAXPBAISU_Set then
        ' runs after all the fields.
        gintURITAX = 99
        gintSIRTAX = 99
        gintPBAISU = 99

        For i = 0 To gintMax_colam - 1
            ' Checks each item definition from 2 to gintSyohn_Max for every column. An enabled
            ' item whose intColam is 3 takes field index 2, with double quotes removed and spaces
            ' trimmed.
            For j = 2 To gintSyohn_Max
                If gudt項目Data(j).intFlag = 1 Then
                    If gudt項目Data(j).intColam = i + 1 Then

                        '値チェック
                        If FncCSV_Data_Check_Main(intLine, j, strSYUBETU(i).Replace(Chr(34), "").Trim()) = False Then
                            FncCSV_Data_処理 = False
                            Exit For
                        End If

                    End If
                End If
            Next

            ' Leaves the outer loop too once a check fails, so the rest of the row's columns are
            ' not read.
            If FncCSV_Data_処理 = False Then
                Exit For
            End If

        Next

        SubSYOHN_TAXPBAISU_Set(intLine)

        '同一商品重複チェック
        '配列メンバーは主キーのみ=全単体データのため
        If gudtSYOHN(intLine).mintERR = 0 Then
            ' Looks back only at earlier rows not yet marked 1. The first one with the same
            ' mintTENPO and mlngCD is marked instead of the new row.
            For i = 1 To intLine - 1
                If gudtSYOHN(i).mintERR <> 1 Then

                    TENPO = gudtSYOHN(i).mintTENPO
                    lngCD = gudtSYOHN(i).mlngCD

                    If TENPO = gudtSYOHN(intLine).mintTENPO And lngCD = gudtSYOHN(intLine).mlngCD Then
                        gudtSYOHN(i).mintERR = 1
                        ' If rows 3 and 7 clash, row 3 gets ",(重複:7)" and moves from the OK count
                        ' to the NG count, and row 7 stays valid as the later copy.
                        gudtSYOHN(i).mstrErr = gudtSYOHN(i).mstrErr & ",(" & "重複" & ":" & Format(intLine, "0") & ")"
                        gintOK_Co = gintOK_Co - 1
                        gintNG_Co = gintNG_Co + 1
                        Exit For
                    End If

                End If
            Next
        End If

        ' Each row adds one to exactly one of gintOK_Co or gintNG_Co.
        If gudtSYOHN(intLine).mintERR = 0 Then
            gintOK_Co = gintOK_Co + 1
        Else
            gintNG_Co = gintNG_Co + 1
        End If

    End Function
    Private Function FncCSV_Data_Check_Main(intLine As Integer, intXml As Integer, strData As String) As Boolean

        Dim intByte As Integer
        Dim intNumeric As Integer
        Dim intZERO As Integer
        Dim strItem As String

        FncCSV_Data_Check_Main = True

        strItem = Trim(gudt項目Data(intXml).strName)
        intNumeric = gudt項目Data(intXml).intNumeric    '数値型
        intZERO = gudt項目Data(intXml).intZero          '未入力時値なし(0)
        intByte = gudt項目Data(intXml).intByte          '最大バイト数

        ' In VB an empty string equals Nothing, so an empty field becomes " " for a text item or
        ' "0" for a number item before it is checked.
        If strData = Nothing Then
            If intNumeric = 0 Then
                strData = " "
            Else
                strData = "0"
            End If
        End If

        ' The checks run in order (number, then zero, then size), so later checks may assume
        ' earlier ones passed; CLng in the later two needs a numeric string.
        If FncNumeric_check(strData, intNumeric) = True Then
            If FncZero_check(strData, intZERO, intNumeric) = True Then
                If FncByte_check(strData, intByte, intNumeric) = True Then
                    FncFncCSV_Data_Set(intLine, intXml, strData)
                Else
                    ' On failure the value is not stored; instead "1" and the item name with a
                    ' letter for the failed check ((B), (Z) or (N)) are passed to
                    ' FncFncCSV_Data_Set.
                    FncFncCSV_Data_Set(intLine, 190, "1")
                    FncFncCSV_Data_Set(intLine, 191, strItem & "(B)")
                End If
            Else
                FncFncCSV_Data_Set(intLine, 190, "1")
                FncFncCSV_Data_Set(intLine, 191, strItem & "(Z)")
            End If
        Else
            FncFncCSV_Data_Set(intLine, 190, "1")
            FncFncCSV_Data_Set(intLine, 191, strItem & "(N)")
        End If

    End Function
    ''' <summary>
    ''' 数値チェック
    ''' </summary>
    ''' <param name="strData"></param>
    ''' <param name="intNumeric"></param>
    ''' <returns></returns>
    Private Function FncNumeric_check(strData As String, intNumeric As Integer) As Boolean

        FncNumeric_check = True

        ' Only items with intNumeric 1 are tested, and any text passes for other items.
        If intNumeric = 1 Then
            If IsNumeric(strData) = True Then
            Else
                FncNumeric_check = False
            End If
        End If

    End Function
    ''' <summary>
    ''' ゼロサプレッチェック
    ''' </summary>
    ''' <param name="strData"></param>
    ''' <param name="intZero"></param>
    ''' <param name="intNumeric"></param>
    ''' <returns></returns>
    Private Function FncZero_check(strData As String, intZero As Integer, intNumeric As Integer) As Boolean

        FncZero_check = True

        If intNumeric = 1 Then
            If intZero = 1 Then
                ' CLng rounds, so with intZero 1 both "0" and "0.4" fail, while "1" passes.
                If CLng(strData) = 0 Then
                    FncZero_check = False
                End If
            End If
        End If

    End Function
    ''' <summary>
    ''' 最大バイトチェック
    ''' </summary>
    ''' <param name="strData"></param>
    ''' <param name="intByte"></param>
    ''' <param name="intnumeric"></param>
    ''' <returns></returns>
    Private Function FncByte_check(ByRef strData As String, intByte As Integer, intnumeric As Integer) As Boolean

        Dim intCount As Integer
        Dim lngMaxSize As Long

        FncByte_check = True

        If intnumeric = 0 Then
            'get number of byte
            intCount = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(strData)

            'check whether number of byte is overflow or not
            'it is overflow
            If intCount > intByte Then
                FncByte_check = False
            Else
                ' Single quotes are rejected when gintUpCommaSyori is 0, replaced with spaces when
                ' it is 1, and left as they are for any other value.
                Select Case gintUpCommaSyori
                    Case 0
                        'もしデータの中にシングルクォートが存在したら
                        If strData.Contains("'") Then
                            FncByte_check = False
                        End If
                    Case 1
                        'シングルクォートを半角スペースに変える
                        strData = Replace(strData, "'", " ")
                    Case Else

                End Select
            End If
        Else
            '最大バイト数チェック
            lngMaxSize = CLng(Math.Pow(10, intByte) - 1)

            ' Only the upper bound is tested, so negative values pass this check.
            If CLng(strData) > lngMaxSize Then
                FncByte_check = False
            End If

        End If

    End Function

#End Region

End Class
