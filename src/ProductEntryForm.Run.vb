' Runs the import execution for this form. sub実行処理 checks the new/update options and builds the
' 1-based store list gintTenpo, then sub実行処理_Main drives the steps and the progress display.
' Fnc商品MF_Get writes the error-free rows of gudtSYOHN into a work table through gobjSyohn配列 and
' reads the matching product data into gdtbSyohn, and also into gdtbSyohnH when any of items
' 106–110 is on. That first stage is committed on its own transaction; the insert, update,
' last-purchase, part-number and order steps then share a second transaction that is committed
' only if each of them returns True. The steps share globals such as gintYukouMax, gintTenpo_max
' and gobjSyohn配列.mtrnOracle, so Fnc商品MF_Get must run before Fnc品番_処理, which sizes its arrays from
' gintYukouMax.
Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------------------
    '   DBコネクション
    '-----------------------------------------------------------------------------------

    Private Function Fnc商品MF_Get() As Boolean

        ' Returns True only when the delete, every insert and each select it reaches succeed; any
        ' False from gobjSyohn配列 turns the result False, and the caller then rolls back.
        Dim blnRtn As Boolean = True
        Dim w_Read_Co As Integer
        Dim i As Integer
        Dim w_J As Integer
        Dim w_Tenpo_Point As Integer
        Dim dtb As New DataTable

        ' The row count is taken from the label text, so lblRead_Co must hold a number that CInt
        ' can convert.
        w_Read_Co = CInt(lblRead_Co.Text)

        ' Counts the rows with no error flag. Rows 1..w_Read_Co are scanned, so gudtSYOHN is
        ' 1-based. Example: 5 rows read with errors on rows 2 and 4 give gintYukouMax = 3.
        gintYukouMax = 0
        For i = 1 To w_Read_Co
            If gudtSYOHN(i).mintERR = 0 Then
                gintYukouMax = gintYukouMax + 1
            End If
        Next

        ' Both result tables are emptied up front so that a failed or skipped select never leaves
        ' rows from an earlier run; gdtbSyohnH stays empty when items 106–110 are all off.
        gdtbSyohn.Clear()
        gdtbSyohnH.Clear()
        ' A gint店舗固定 other than 0 takes precedence over the single/all-store choice and falls to
        ' the last branch, where the store column is written as 0.
        If gint店舗固定 = 0 Then
            ' Single-store mode: each work row keeps the store of its own source row.
            If gudt項目Data(2).intFlag = 1 Then   '単一店舗の場合
                'まず削除
                With gobjSyohn配列
                    .gintKAISYA = gintIni会社
                    .gintTENPO = gintIni店舗
                    .gintTNMTNO = gintIni端末
                    ' The work rows for this company, store and terminal are deleted before the
                    ' new set is written; if the delete fails, nothing is inserted.
                    If .FncTanakan_Delete() = True Then
                        '作成へ
                        ReDim .mintKAISYA(gintYukouMax - 1)
                        ReDim .mintTENPO(gintYukouMax - 1)
                        ReDim .mintTNMTNO(gintYukouMax - 1)
                        ReDim .mintTTENPO(gintYukouMax - 1)
                        ReDim .mintTBUMON(gintYukouMax - 1)
                        ReDim .mlngTJAN(gintYukouMax - 1)
                        ReDim .mintTYOU(gintYukouMax - 1)
                        ReDim .mintTANA(gintYukouMax - 1)
                        '商品明細取得
                        w_J = -1
                        For i = 1 To w_Read_Co
                            If gudtSYOHN(i).mintERR = 0 Then
                                w_J = w_J + 1
                                .mintKAISYA(w_J) = gintIni会社
                                .mintTENPO(w_J) = gintIni店舗
                                .mintTNMTNO(w_J) = gintIni端末
                                .mintTTENPO(w_J) = gudtSYOHN(i).mintTENPO
                                .mintTBUMON(w_J) = 0
                                .mlngTJAN(w_J) = gudtSYOHN(i).mlngCD
                                .mintTYOU(w_J) = 0              '棚番号：初期値０
                                .mintTANA(w_J) = 0              '場所番号：初期値０
                            End If
                        Next
                        ' gintMax tells the insert how many slots are filled: w_J + 1, which is 3
                        ' in the example.
                        .gintMax = w_J + 1
                        If .FncTanakan_Insert配列() = True Then
                            '商品の取り込み
                            If .FncSyohn_Select_F1280MTA(gdtbSyohn) = True Then
                                '◆2018/04/12 画面変更チェック追加
                                If (gudt項目Data(106).intFlag = 1) _
                                    Or (gudt項目Data(107).intFlag = 1) _
                                    Or (gudt項目Data(108).intFlag = 1) _
                                    Or (gudt項目Data(109).intFlag = 1) _
                                    Or (gudt項目Data(110).intFlag = 1) _
                                    Then
                                    ' The history table is read only when one of items 106–110 is
                                    ' on; the same items later decide whether the order steps run.
                                    If .FncSyohnH_Select_F1280MTA(gdtbSyohnH) = True Then
                                        '◆2018/04/12 end
                                    Else
                                        blnRtn = False
                                    End If
                                End If
                            Else
                                blnRtn = False
                            End If
                        Else
                            blnRtn = False
                        End If
                    Else
                        blnRtn = False
                    End If
                End With
            Else              '全店舗の場合
                '全部の実行
                With gobjSyohn配列
                    .gintKAISYA = gintIni会社
                    .gintTENPO = gintIni店舗
                    .gintTNMTNO = gintIni端末
                    ' All-store mode deletes once, then writes one full batch per selected store.
                    If .FncTanakan_Delete() = True Then
                        ' gintTenpo is 1-based (filled by sub実行処理), so the loop runs
                        ' 1..gintTenpo_max; if gintTenpo_max is 0, no batch is written.
                        For w_Tenpo_Point = 1 To gintTenpo_max
                            '作成へ
                            ReDim .mintKAISYA(gintYukouMax - 1)
                            ReDim .mintTENPO(gintYukouMax - 1)
                            ReDim .mintTNMTNO(gintYukouMax - 1)
                            ReDim .mintTTENPO(gintYukouMax - 1)
                            ReDim .mintTBUMON(gintYukouMax - 1)
                            ReDim .mlngTJAN(gintYukouMax - 1)
                            ReDim .mintTYOU(gintYukouMax - 1)
                            ReDim .mintTANA(gintYukouMax - 1)
                            '商品明細取得
                            w_J = -1
                            For i = 1 To w_Read_Co
                                If gudtSYOHN(i).mintERR = 0 Then
                                    w_J = w_J + 1
                                    .mintKAISYA(w_J) = gintIni会社
                                    .mintTENPO(w_J) = gintIni店舗
                                    .mintTNMTNO(w_J) = gintIni端末
                                    ' Here the store column takes the current selected store
                                    ' instead of the row's own store.
                                    .mintTTENPO(w_J) = gintTenpo(w_Tenpo_Point)
                                    .mintTBUMON(w_J) = 0
                                    .mlngTJAN(w_J) = gudtSYOHN(i).mlngCD
                                    .mintTYOU(w_J) = 0              '棚番号：初期値０
                                    .mintTANA(w_J) = 0              '場所番号：初期値０
                                End If
                            Next
                            .gintMax = w_J + 1
                            ' A failed insert marks the result False, but the loop still runs the
                            ' remaining stores; the select below is then skipped.
                            If .FncTanakan_Insert配列() = False Then
                                blnRtn = False
                            End If
                        Next
                        If blnRtn = True Then
                            '商品の取り込み
                            If .FncSyohn_Select_F1280MTA(gdtbSyohn) = True Then
                                '◆2018/04/12 画面変更チェック追加
                                If (gudt項目Data(106).intFlag = 1) _
                                    Or (gudt項目Data(107).intFlag = 1) _
                                    Or (gudt項目Data(108).intFlag = 1) _
                                    Or (gudt項目Data(109).intFlag = 1) _
                                    Or (gudt項目Data(110).intFlag = 1) _
                                    Then
                                    If .FncSyohnH_Select_F1280MTA(gdtbSyohnH) = True Then
                                        '◆2018/04/12 end
                                    Else
                                        blnRtn = False
                                    End If
                                End If
                            Else
                                blnRtn = False
                            End If
                        End If
                    Else
                        blnRtn = False
                    End If
                End With
            End If
        Else       'マスター作成時の商品取り込み
            '全部の実行
            With gobjSyohn配列
                .gintKAISYA = gintIni会社
                .gintTENPO = gintIni店舗
                .gintTNMTNO = gintIni端末
                ' Same steps as the single-store path, but with the store column fixed at 0.
                If .FncTanakan_Delete() = True Then
                    '作成へ
                    ReDim .mintKAISYA(gintYukouMax - 1)
                    ReDim .mintTENPO(gintYukouMax - 1)
                    ReDim .mintTNMTNO(gintYukouMax - 1)
                    ReDim .mintTTENPO(gintYukouMax - 1)
                    ReDim .mintTBUMON(gintYukouMax - 1)
                    ReDim .mlngTJAN(gintYukouMax - 1)
                    ReDim .mintTYOU(gintYukouMax - 1)
                    ReDim .mintTANA(gintYukouMax - 1)
                    '商品明細取得
                    w_J = -1
                    For i = 1 To w_Read_Co
                        If gudtSYOHN(i).mintERR = 0 Then
                            w_J = w_J + 1
                            .mintKAISYA(w_J) = gintIni会社
                            .mintTENPO(w_J) = gintIni店舗
                            .mintTNMTNO(w_J) = gintIni端末
                            .mintTTENPO(w_J) = 0
                            .mintTBUMON(w_J) = 0
                            .mlngTJAN(w_J) = gudtSYOHN(i).mlngCD
                            .mintTYOU(w_J) = 0              '棚番号：初期値０
                            .mintTANA(w_J) = 0              '場所番号：初期値０
                        End If
                    Next
                    .gintMax = w_J + 1
                    If .FncTanakan_Insert配列() = True Then
                        '商品の取り込み
                        If .FncSyohn_Select_F1280MTA(gdtbSyohn) = True Then
                            '◆2018/04/12 画面変更チェック追加
                            If (gudt項目Data(106).intFlag = 1) _
                            Or (gudt項目Data(107).intFlag = 1) _
                            Or (gudt項目Data(108).intFlag = 1) _
                            Or (gudt項目Data(109).intFlag = 1) _
                            Or (gudt項目Data(110).intFlag = 1) _
                            Then
                                If .FncSyohnH_Select_F1280MTA(gdtbSyohnH) = True Then
                                    '◆2018/04/12 end
                                Else
                                    blnRtn = False
                                End If
                            End If
                        Else
                            blnRtn = False
                        End If
                    Else
                        blnRtn = False
                    End If
                Else
                    blnRtn = False
                End If
            End With
        End If

        Fnc商品MF_Get = blnRtn

    End Function

    ''' <summary>
    ''' Entry point of execution: validates the options and sets gintTenpo_max (and, in all-store
    ''' mode, the gintTenpo list) before handing off to sub実行処理_Main.
    ''' </summary>
    Private Sub sub実行処理()

        Dim i As Integer
        Dim w_Read_Co As Integer
        Dim w_Tenpo_Cd As Integer

        w_Read_Co = CInt(lblRead_Co.Text)

        gblnInsert = chkNEW.Checked
        gblnUpdate = chkUPDATE.Checked

        ' At least one of new or update must be checked; otherwise the run stops with a message
        ' before any database work.
        If gblnInsert = False And gblnUpdate = False Then
            MsgBox("データーの変更条件（新規・変更）が設定されていません。")
            Exit Sub
        End If

        ' Single-store mode needs no store list. Here gintTenpo_max = 1 is used for the
        ' progress-bar total, and Fnc商品MF_Get takes each row's own store in this mode.
        If gudt項目Data(2).intFlag = 1 Then   '単一店舗の場合
            gintTenpo_max = 1
            Call sub実行処理_Main()                   '実行処理へ
            Exit Sub
        End If

        '全店舗
        If gFrm店舗選択.mintTenpo_Max = 0 Then
            MsgBox("対象店舗が設定されていません。")
            Exit Sub
        End If

        With gFrm店舗選択
            ' Builds gintTenpo with ReDim Preserve, growing it by one per checked store. Slot 0 is
            ' never written, so codes live at 1..gintTenpo_max; checked stores at rows 0 and 2
            ' give gintTenpo(1) and gintTenpo(2). If no row is checked, gintTenpo_max stays 0 and
            ' the run goes on with an empty list.
            gintTenpo_max = 0
            For i = 0 To .mintTenpo_Max - 1
                If .mudtTENPO_SET(i).blnTSEL = True Then
                    w_Tenpo_Cd = .mudtTENPO_SET(i).intCd
                    gintTenpo_max = gintTenpo_max + 1
                    ReDim Preserve gintTenpo(gintTenpo_max)
                    gintTenpo(gintTenpo_max) = w_Tenpo_Cd
                End If
            Next
        End With

        Call sub実行処理_Main()                   '実行処理へ

    End Sub

    ''' <summary>
    ''' Performs the run under transactions and reports progress; each step is attempted only if all
    ''' earlier ones returned True.
    ''' </summary>
    Private Sub sub実行処理_Main()

        Dim blnRtn As Boolean = True
        Dim w_Read_Co As Integer
        Dim w_J As Integer

        w_Read_Co = CInt(lblRead_Co.Text)

        blnRtn = True
        ' F12 is disabled through Fkey and subFkey_Function before the work starts.
        Fkey(12) = False
        Call subFkey_Function()

        ' The progress total is 1 preparation step, two per store and five fixed steps. With 3
        ' stores it is 12, and the later positions 1+2n+1, 1+2n+2 and 1+2n+3 become 8, 9 and 10
        ' before the final jump to 12.
        CntFP.mcntFPintPbar(0) = 1 + (gintTenpo_max * 2) + 5
        CntFP.mcntFPintPbar(1) = 1
        CntFP.cntsubFP_Disp(6)
        CntFP.mcntFPstrMsg = "実行準備中です。"
        CntFP.cntsubFP_Disp(5)
        CntFP.Refresh()

        ' Every validity flag from index 2 up is reset first, so flags from an earlier run do not
        ' carry over.
        For w_J = 2 To UBound(gobjSyohn配列.mbln有効)
            gobjSyohn配列.mbln有効(w_J) = False
        Next

        '有効フラグ設定
        For w_J = 2 To gintSyohn_Max
            ' Copies each item's on/off state into mbln有効 at the same index, except that item 103
            ' drives slot 108 and item 104 drives slot 121. Items 106–110 are skipped, which also
            ' keeps w_J = 108 from overwriting the slot set by item 103; they steer the order
            ' steps instead.
            Select Case w_J
                Case 103
                    gobjSyohn配列.mbln有効(108) = (gudt項目Data(w_J).intFlag <> 0)
                Case 104
                    gobjSyohn配列.mbln有効(121) = (gudt項目Data(w_J).intFlag <> 0)
                Case 106, 107, 108, 109, 110      '◆181104
                    '何もしない
                Case Else
                    gobjSyohn配列.mbln有効(w_J) = (gudt項目Data(w_J).intFlag <> 0)
                    ' Turning on item 57 or 58 forces slot 13 or 14 on even when that item itself
                    ' is off. Because 13 and 14 come earlier in the loop, the forced value is not
                    ' overwritten.
                    If w_J = 57 Then          'r
                        If (gudt項目Data(w_J).intFlag > 0) AndAlso (gudt項目Data(13).intFlag = 0) Then
                            gobjSyohn配列.mbln有効(13) = True
                        End If
                    ElseIf w_J = 58 Then      'R
                        If (gudt項目Data(w_J).intFlag > 0) AndAlso (gudt項目Data(14).intFlag = 0) Then
                            gobjSyohn配列.mbln有効(14) = True
                        End If
                    End If
            End Select
        Next

        'トランザクション
        mtrnOracle = mcnnMate.BeginTransaction()
        ' The shared array object runs its commands on mtrnOracle, so it must be given the same
        ' transaction each time a new one is begun.
        gobjSyohn配列.mtrnOracle = mtrnOracle

        If Fnc商品MF_Get() = False Then
            blnRtn = False
        Else
            lblSyori_Co.Text = Format(gintYukouMax, "#,##0")
            lblSyori_Co.Refresh()
            ' The work-table stage is committed here, so a later failure rolls back only the
            ' second transaction and the work rows stay written.
            mtrnOracle.Commit()
            '◆2018/04/09 移動
            mtrnOracle = mcnnMate.BeginTransaction
            gobjSyohn配列.mtrnOracle = mtrnOracle

            CntFP.mcntFPintPbar(1) = 2
            CntFP.cntsubFP_Disp(6)
            CntFP.mcntFPstrMsg = "商品新規処理中です。"
            CntFP.cntsubFP_Disp(5)
            CntFP.Refresh()

            If Fnc商品MF_処理_Insert() = False Then
                blnRtn = False
            Else
                CntFP.mcntFPstrMsg = "商品変更処理中です。"
                CntFP.cntsubFP_Disp(5)
                CntFP.Refresh()
                If Fnc商品MF_処理_Update() = False Then
                    blnRtn = False
                Else
                    CntFP.mcntFPintPbar(1) = 1 + (gintTenpo_max * 2) + 1
                    CntFP.cntsubFP_Disp(6)
                    CntFP.mcntFPstrMsg = "最終仕入処理中です。"
                    CntFP.cntsubFP_Disp(5)
                    CntFP.Refresh()
                    If Fnc最終仕入_処理() = False Then
                        blnRtn = False
                    Else
                        CntFP.mcntFPintPbar(1) = 1 + (gintTenpo_max * 2) + 2
                        CntFP.cntsubFP_Disp(6)
                        CntFP.mcntFPstrMsg = "品番処理中です。"
                        CntFP.cntsubFP_Disp(5)
                        CntFP.Refresh()
                        If Fnc品番_処理() = False Then
                            blnRtn = False
                        Else

                            ' The order insert and update run only when one of items 106–110 is
                            ' on, matching the condition that loaded gdtbSyohnH.
                            If (gudt項目Data(106).intFlag = 1) _
                                        Or (gudt項目Data(107).intFlag = 1) _
                                        Or (gudt項目Data(108).intFlag = 1) _
                                        Or (gudt項目Data(109).intFlag = 1) _
                                        Or (gudt項目Data(110).intFlag = 1) _
                                        Then

                                CntFP.mcntFPintPbar(1) = 1 + (gintTenpo_max * 2) + 3
                                CntFP.cntsubFP_Disp(6)
                                CntFP.mcntFPstrMsg = "商品発注処理中です。"
                                CntFP.cntsubFP_Disp(5)
                                CntFP.Refresh()


                                If Fnc商品発注_Insert() = False Then
                                    blnRtn = False
                                Else
                                    ' The position is the same as before the order insert, so the
                                    ' bar does not move between the two order steps.
                                    CntFP.mcntFPintPbar(1) = 1 + (gintTenpo_max * 2) + 3
                                    CntFP.cntsubFP_Disp(6)
                                    CntFP.mcntFPstrMsg = "商品発注処理中です。"
                                    CntFP.cntsubFP_Disp(5)
                                    CntFP.Refresh()

                                    If Fnc商品発注_Update() = False Then
                                        blnRtn = False
                                    End If
                                End If
                            End If

                        End If
                    End If
                End If
            End If
        End If

        ' On success the bar is set to its total and sub画面初期化 resets the screen. On failure the
        ' current transaction is rolled back and sub画面初期化 is not called.
        If blnRtn = True Then
            mtrnOracle.Commit()
            CntFP.mcntFPintPbar(1) = CntFP.mcntFPintPbar(0)
            CntFP.cntsubFP_Disp(6)
            CntFP.mcntFPstrMsg = ""
            CntFP.cntsubFP_Disp(5)
            CntFP.Refresh()
            MsgBox("実行処理を終了しました。")
            Call sub画面初期化()
        Else
            mtrnOracle.Rollback()
            MsgBox("実行中にエラーが発生しました。")
        End If

    End Sub

    ''' <summary>
    ''' Queues new maker/part-number pairs from the valid, targeted rows and writes them with
    ''' FncHinban_Insert配列; returns True when the step is switched off or nothing new was found.
    ''' </summary>
    Private Function Fnc品番_処理() As Boolean

        Dim blnRtn As Boolean = True
        Dim w_Read_Co As Integer
        Dim i As Integer
        Dim j As Integer
        Dim v As Integer

        w_Read_Co = CInt(lblRead_Co.Text)

        ' Runs only when gintHinban_Syori is 1 and items 9 and 12 are both on; otherwise the count
        ' label is left unchanged.
        If gintHinban_Syori = 1 And gudt項目Data(9).intFlag = 1 And gudt項目Data(12).intFlag = 1 Then
            '対象レコードのセット＆ワークテーブル生成
            gintHinban_Co = 0
            gobjSyohn配列.SubSyohn配列_ClearHinban()
            ' A capacity of gintYukouMax is enough because only error-free rows qualify and each
            ' pair is queued at most once.
            gobjSyohn配列.SubSyohn配列_ReDimHinban(gintYukouMax)

            j = -1
            For i = 1 To w_Read_Co
                With gudtSYOHN(i)
                    If .mintERR = 0 And .mblnTaisyou = True Then
                        v = .mintMAKER
                        ' FncHinban_Check1 returns False for a pair not yet in gdtbHinban and adds
                        ' it there, so a duplicate within the run is queued only once. Example:
                        ' rows (10, A), (10, A), (10, B) fill slots 0 and 1, leaving j = 1.
                        If FncHinban_Check1(v, .mstrHINBAN) = False Then
                            j = j + 1
                            Call subSyohn配列_Data_Hinban_set(i, j)
                        End If
                    End If
                End With
            Next

            With gobjSyohn配列
                ' The insert is skipped when nothing new was found (j = -1), and gintHinban_Co
                ' then shows 0.
                If j > -1 Then
                    .gintMax = j + 1
                    If .FncHinban_Insert配列() = False Then
                        blnRtn = False
                    End If
                End If
            End With
            gintHinban_Co = j + 1
            lblHinbanCo.Text = Format(gintHinban_Co, "#,##0")
            lblHinbanCo.Refresh()
        End If

        Fnc品番_処理 = blnRtn

    End Function


    ''' <summary>
    ''' Looks up the pair in gdtbHinban with Rows.Find, which needs a primary key on MAKER and
    ''' HINBAN in that order. A missing pair is added and False is returned; a found pair returns
    ''' True, so asking twice for the same pair gives False and then True.
    ''' </summary>
    Private Function FncHinban_Check1(ByVal intMaker As Integer, ByVal strHinban As String) As Boolean

        Dim blnRtn As Boolean = True
        Dim aryobjKeys(1) As Object
        Dim dtrw As DataRow

        aryobjKeys(0) = intMaker
        aryobjKeys(1) = strHinban

        dtrw = gdtbHinban.Rows.Find(aryobjKeys)
        If dtrw Is Nothing Then
            dtrw = gdtbHinban.NewRow()
            dtrw("MAKER") = intMaker
            dtrw("HINBAN") = strHinban
            gdtbHinban.Rows.Add(dtrw)
            blnRtn = False
        Else
            blnRtn = True
        End If

        FncHinban_Check1 = blnRtn

    End Function

    '取り込み時の処理写し
    Private Sub subSyohn配列_Data_Hinban_set(ByVal intLine As Integer, ByVal intJ As Integer)

        ' Copies source row intLine into hinban slot intJ; the arrays must already be sized by
        ' SubSyohn配列_ReDimHinban. The name is trimmed and passed through gFncバイトカット with a limit
        ' of 30.
        With gobjSyohn配列
            .mintKAISYA(intJ) = gintIni会社
            .mintMAKER(intJ) = gudtSYOHN(intLine).mintMAKER
            .mstrHINBAN(intJ) = gudtSYOHN(intLine).mstrHINBAN
            .mstrNM(intJ) = gFncバイトカット(Trim(gudtSYOHN(intLine).mstrNM), 30)
            .mintKISETU(intJ) = gudtSYOHN(intLine).mintKISETU
            .mdecUKIN(intJ) = gudtSYOHN(intLine).mdecUKIN
            .mintITAK(intJ) = gudtSYOHN(intLine).mintITAK
            ' The set and update dates are stored as yyyyMMdd integers and the time as HHmmss, so
            ' a leading zero is lost: 09:05:03 becomes 90503. The change date is 0.
            .mintSETDATE(intJ) = CInt(Format(Now, "yyyyMMdd"))
            .mintHENDATE(intJ) = 0
            .mintKOSDATE(intJ) = CInt(Format(Now, "yyyyMMdd"))
            .mintKOSTIME(intJ) = CInt(Format(Now, "HHmmss"))
            .mintTNMTNO(intJ) = gintIni端末
            .mstrPGMID(intJ) = gstrPGMID
        End With

    End Sub

End Class
