' Writes the rows of an imported product list (gudtSYOHN, 1 to the count shown in lblRead_Co) to
' the database through the shared batch buffer gobjSyohn配列, covering the product master, order
' (発注) records and last-purchase (最終仕入) records, plus a sequence fetch. Every batch routine
' follows the same pattern: clear and resize the buffer, fill 0-based slots from accepted rows,
' set gintMax, then run the buffer's batch methods in a nested chain. gint店舗固定 and the flag of
' item 2 decide whether the store comes from each row, from every store in gintTenpo, or is store
' 0. Fnc商品MF_処理_Update sets mblnTaisyou, which the per-row-store branches of the later routines
' require.
Imports cntHaedPanel
Imports cntHaedPanel86
Imports cntFkeyPanel
Imports cntFkeyPanel86
Imports clsTENPO


Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gets the next value of the database sequence SYOHNSEQ_888 through the form's shared command
    ''' mcmdMate and connection mcnnMate, taking column 0 of the first row. Returns 0 when no row
    ''' comes back or when the query or conversion throws. A failure is written to the error log
    ''' with the SQL text instead of being rethrown, so the caller sees 0 in both cases.
    ''' </summary>
    Private Function FncSyohnSEQ_Get() As Integer

        Dim intRtn As Integer = 0
        Dim intBangou As Integer = 0  '商品連番

        ' Selecting from DUAL yields a single row, so only one NEXTVAL is consumed per call.
        Dim strSQLa As String = "SELECT SYOHNSEQ_888.NEXTVAL FROM DUAL "
        Try
            With mcmdMate
                .CommandText = strSQLa
                .Connection = mcnnMate
            End With

            ' The reader is held in the form-level field mdrdMate rather than a local, so it stays
            ' open until the Close below.
            mdrdMate = mcmdMate.ExecuteReader()

            With mdrdMate
                If .Read = True Then
                    ' CInt throws if the sequence value exceeds the Integer range; that lands in
                    ' the Catch, is logged, and the method returns 0.
                    intBangou = CInt(.Item(0))
                End If
            End With
        Catch ex As Exception
            gobjCommDB.psbログ出力ERR(gstrPGMID, strSQLa, Nothing)
        End Try

        ' Close sits after the Try block so it runs on both the normal and the logged-failure
        ' path.
        mdrdMate.Close()

        intRtn = intBangou

        Return intRtn

    End Function


    ''' <summary>
    ''' Updates the product master for every error-free row that passes FncSyhon_Check, marks those
    ''' rows with mblnTaisyou, and shows the count in lblTouroku_UCo. Returns True unless a batch
    ''' step fails. Does nothing and returns True when gblnUpdate is off.
    ''' </summary>
    Private Function Fnc商品MF_処理_Update() As Boolean

        ' The result starts True and is only ever lowered to False. A failed batch for one store
        ' does not stop the loops, so later stores are still written.
        Fnc商品MF_処理_Update = True

        Dim intTenpo As Integer                 '店舗
        Dim lngCD As Long                       '商品コード

        Dim intJ As Integer
        Dim intY As Integer
        Dim intX As Integer

        '更新_商品MF
        intY = CInt(lblRead_Co.Text)

        ' Reset before any branch so the label reflects only this run's master updates.
        gintTouroku_UCo = 0

        If gblnUpdate = True Then


            ' Zero means the store is chosen per row or per store in the list. Any other value
            ' writes store 0 first and then rebuilds each store from store 0 in the last branch.
            If gint店舗固定 = 0 Then
                ' When the CSV carries a store code, one pass uses each row's own mintTENPO.
                ' Otherwise the rows are repeated for every store in gintTenpo.
                If gudt項目Data(2).intFlag = 1 Then         '店舗コード(INDEX=2)が有効なら

                    ' This single-pass branch sets the progress step to a fixed 4. The multi-store
                    ' branches compute it per store instead.
                    CntFP.mcntFPintPbar(1) = 4
                    CntFP.cntsubFP_Disp(6)

                    CntFP.Refresh()

                    ' Clearing and resizing to gintYukouMax before each fill keeps slots from an
                    ' earlier batch from leaking into this one.
                    gobjSyohn配列.SubSyohn配列_Clear()
                    gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)

                    ' intJ starts at -1 and is incremented before each slot is written, so the
                    ' first accepted row goes to slot 0 and intJ + 1 is always the number of slots
                    ' filled.
                    intJ = -1
                    For intX = 1 To intY

                        With gudtSYOHN(intX)
                            ' Rows carrying an error code are skipped entirely. Only rows for
                            ' which FncSyhon_Check returns True are buffered and flagged with
                            ' mblnTaisyou. The flag is not cleared here for rows that fail the
                            ' check.
                            If .mintERR = 0 Then
                                intTenpo = .mintTENPO
                                lngCD = .mlngCD
                                If FncSyhon_Check(intTenpo, lngCD) = True Then
                                    .mblnTaisyou = True
                                    intJ = intJ + 1
                                    '自動タックス設定(入力)2019.08.21 INSERT START -----------------------------------------------
                                    If gintAutoTaxInOut_Up = 1 Then
                                        ' Runs before subSyohn配列_Data_In_set, so whatever the tax
                                        ' routines change on row intX is already in place when the
                                        ' row is copied into the buffer.
                                        Call SubBumonTaxkubn_Get_Insert(intX)
                                        Call SubAutoTaxInOut_Main(intX)
                                    End If
                                    '自動タックス設定(入力)2019.08.21 INSERT  END -----------------------------------------------
                                    Call subSyohn配列_Data_In_set(intTenpo, intX, intJ)
                                End If
                            End If
                        End With

                    Next intX

                    With gobjSyohn配列
                        ' When no row was accepted, no database call is made and the count shown
                        ' becomes 0 (intJ + 1 = 0).
                        If intJ > -1 Then

                            .gintMax = intJ + 1

                            ' Steps run in a fixed order: update the master, delete,
                            ' insert-select, then history. Each step runs only if the previous one
                            ' returned True, and the first failure returns False and skips
                            ' everything after it.
                            If .FncSyohn_UpDate配列() = True Then
                                If .FncSSyohn_Delete配列() = True Then
                                    If .FncSSyohn_InsertSelect配列() = True Then
                                        '履歴あり
                                        If gintInI商品変更履歴 = 1 Then
                                            ' History rows are stamped with mode 2, terminal,
                                            ' staff and program ID. The time is HHmmss as an
                                            ' integer, so 09:30:05 gives "093005" and then 93005,
                                            ' dropping the leading zero.
                                            .mintPR_MODE = 2
                                            .mintPR_TNMTNO = gintIni端末
                                            .mlngPR_TANTO = glngIni担当者
                                            .mstrPR_PGMID = gstrPGMID
                                            .mintPR_DATE = CInt(Format(Now, "yyyyMMdd"))
                                            .mintPR_TIME = CInt(Format(Now, "HHmmss"))
                                            If .FncSyohnPR_InsertSelect配列() = True Then
                                            Else
                                                Fnc商品MF_処理_Update = False
                                            End If
                                        End If
                                    Else
                                        Fnc商品MF_処理_Update = False
                                    End If
                                Else
                                    Fnc商品MF_処理_Update = False
                                End If
                            Else
                                Fnc商品MF_処理_Update = False
                            End If
                        End If

                        '今回登録件数表示
                        gintTouroku_UCo = intJ + 1
                        lblTouroku_UCo.Text = Format(gintTouroku_UCo, "#,##0")
                        lblTouroku_UCo.Refresh()

                    End With

                Else    '全店

                    ' Each pass buffers all rows for one store. The progress step is 1 +
                    ' gintTenpo_max + intX2, so with 3 stores, store 2 shows step 6.
                    For intX2 As Integer = 1 To gintTenpo_max

                        CntFP.mcntFPintPbar(1) = 1 + gintTenpo_max + intX2
                        CntFP.cntsubFP_Disp(6)

                        CntFP.Refresh()

                        gobjSyohn配列.SubSyohn配列_Clear()
                        gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)

                        intJ = -1
                        For intX = 1 To intY

                            With gudtSYOHN(intX)
                                If .mintERR = 0 Then
                                    ' The store comes from the store list, not the row, so the
                                    ' same row can be buffered once per store.
                                    intTenpo = gintTenpo(intX2)
                                    lngCD = .mlngCD
                                    If FncSyhon_Check(intTenpo, lngCD) = True Then
                                        .mblnTaisyou = True
                                        intJ = intJ + 1
                                        '自動タックス設定(入力)2019.08.21 INSERT START -----------------------------------------------
                                        If gintAutoTaxInOut_Up = 1 Then
                                            ' Because this sits inside the store loop, the tax
                                            ' routines run again for the same row on every store
                                            ' pass.
                                            Call SubBumonTaxkubn_Get_Insert(intX)
                                            Call SubAutoTaxInOut_Main(intX)
                                        End If
                                        '自動タックス設定(入力)2019.08.21 INSERT  END -----------------------------------------------
                                        Call subSyohn配列_Data_In_set(intTenpo, intX, intJ)
                                    End If
                                End If
                            End With

                        Next intX

                        With gobjSyohn配列
                            If intJ > -1 Then
                                .gintMax = intJ + 1
                                If .FncSyohn_UpDate配列() = True Then
                                    If .FncSSyohn_Delete配列() = True Then
                                        If .FncSSyohn_InsertSelect配列() = True Then
                                            If gintInI商品変更履歴 = 1 Then
                                                .mintPR_MODE = 2
                                                .mintPR_TNMTNO = gintIni端末
                                                .mlngPR_TANTO = glngIni担当者
                                                .mstrPR_PGMID = gstrPGMID
                                                .mintPR_DATE = CInt(Format(Now, "yyyyMMdd"))
                                                .mintPR_TIME = CInt(Format(Now, "HHmmss"))
                                                If .FncSyohnPR_InsertSelect配列() = True Then
                                                Else
                                                    Fnc商品MF_処理_Update = False
                                                End If
                                            End If
                                        Else
                                            Fnc商品MF_処理_Update = False
                                        End If
                                    Else
                                        Fnc商品MF_処理_Update = False
                                    End If
                                Else
                                    Fnc商品MF_処理_Update = False
                                End If
                            End If

                            ' Counts accumulate across stores. Passes of 5, 0 and 3 rows leave the
                            ' label at 8.
                            gintTouroku_UCo = gintTouroku_UCo + (intJ + 1)
                            lblTouroku_UCo.Text = Format(gintTouroku_UCo, "#,##0")
                            lblTouroku_UCo.Refresh()


                        End With

                    Next intX2

                    ' Shows the accumulated total once more after the last store.
                    lblTouroku_UCo.Text = Format(gintTouroku_UCo, "#,##0")
                    lblTouroku_UCo.Refresh()


                End If

            Else
                ' Fixed-store mode: store 0 is written first, and the store loop below copies it
                ' out.
                gobjSyohn配列.SubSyohn配列_Clear()
                gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)

                intJ = -1
                For intX = 1 To intY

                    With gudtSYOHN(intX)
                        If .mintERR = 0 Then
                            ' Store 0 is used for both the check and the buffered row in this
                            ' pass.
                            intTenpo = 0
                            lngCD = .mlngCD
                            If FncSyhon_Check(intTenpo, lngCD) = True Then
                                .mblnTaisyou = True
                                intJ = intJ + 1
                                '自動タックス設定(入力)2019.08.21 INSERT START -----------------------------------------------
                                If gintAutoTaxInOut_Up = 1 Then
                                    Call SubBumonTaxkubn_Get_Insert(intX)
                                    Call SubAutoTaxInOut_Main(intX)
                                End If
                                '自動タックス設定(入力)2019.08.21 INSERT  END -----------------------------------------------
                                Call subSyohn配列_Data_In_set(intTenpo, intX, intJ)
                            End If
                        End If
                    End With

                Next intX

                With gobjSyohn配列
                    If intJ > -1 Then
                        .gintMax = intJ + 1
                        ' This pass only updates the master and writes history. The delete and
                        ' insert-select steps run per store in the loop below.
                        If .FncSyohn_UpDate配列() = True Then
                            If gintInI商品変更履歴 = 1 Then
                                .mintPR_MODE = 2
                                .mintPR_TNMTNO = gintIni端末
                                .mlngPR_TANTO = glngIni担当者
                                .mstrPR_PGMID = gstrPGMID
                                .mintPR_DATE = CInt(Format(Now, "yyyyMMdd"))
                                .mintPR_TIME = CInt(Format(Now, "HHmmss"))
                                If .FncSyohnPR_InsertSelect配列() = True Then
                                Else
                                    Fnc商品MF_処理_Update = False
                                End If
                            End If
                        Else
                            Fnc商品MF_処理_Update = False
                        End If
                    End If

                    '今回登録件数表示
                    gintTouroku_UCo = intJ + 1
                    lblTouroku_UCo.Text = Format(gintTouroku_UCo, "#,##0")
                    lblTouroku_UCo.Refresh()

                End With

                '全店へ
                For intX2 As Integer = 1 To gintTenpo_max

                    CntFP.mcntFPintPbar(1) = 1 + gintTenpo_max + intX2
                    CntFP.cntsubFP_Disp(6)

                    CntFP.Refresh()
                    gobjSyohn配列.SubSyohn配列_Clear()
                    gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)

                    intJ = -1
                    For intX = 1 To intY

                        With gudtSYOHN(intX)
                            If .mintERR = 0 Then
                                ' Each pass checks the product in store 0 and buffers the chosen
                                ' store intX2 (store 0 when the CSV gives the store and none is
                                ' chosen), whose records are rebuilt from store 0.
                                intTenpo = If(gudt項目Data(2).intFlag = 1, 0, gintTenpo(intX2))
                                lngCD = .mlngCD
                                ' The check is always against store 0, whatever store is being
                                ' buffered.
                                If FncSyhon_Check(0, lngCD) = True Then
                                    .mblnTaisyou = True
                                    intJ = intJ + 1
                                    '自動タックス設定(入力)2019.08.21 INSERT START -----------------------------------------------
                                    If gintAutoTaxInOut_Up = 1 Then
                                        Call SubBumonTaxkubn_Get_Insert(intX)
                                        Call SubAutoTaxInOut_Main(intX)
                                    End If
                                    '自動タックス設定(入力)2019.08.21 INSERT  END -----------------------------------------------
                                    Call subSyohn配列_Data_In_set(intTenpo, intX, intJ)
                                End If
                            End If
                        End With

                    Next intX

                    With gobjSyohn配列
                        If intJ > -1 Then

                            .gintMax = intJ + 1

                            ' Delete, then the store-0-based insert-select, which runs only if the
                            ' delete succeeded. A failure returns False but the loop moves on to
                            ' the next store.
                            If .FncSSyohn_Delete配列() = True Then
                                If .FncSSyohn_InsertSelect配列_Ten0() = True Then
                                Else
                                    Fnc商品MF_処理_Update = False
                                End If
                            Else
                                Fnc商品MF_処理_Update = False
                            End If

                        End If
                    End With

                Next intX2

            End If
        End If

    End Function

    ''' <summary>
    ''' Inserts order (発注) records for rows that have none yet, according to FncSyhonH_Check,
    ''' through the separate H buffer. Returns False if any batch insert fails. Does nothing and
    ''' returns True when gblnInsert is off.
    ''' </summary>
    Private Function Fnc商品発注_Insert() As Boolean

        Fnc商品発注_Insert = True

        Dim intTenpo As Integer                 '店舗
        Dim lngCD As Long                       '商品コード

        Dim intJ As Integer
        Dim intY As Integer
        Dim intX As Integer

        intY = CInt(lblRead_Co.Text)

        ' Both counters are zeroed here, including gintTouroku_UCo, which Fnc商品MF_処理_Update set
        ' earlier.
        gintTouroku_ICo = 0
        gintTouroku_UCo = 0

        ' Everything below runs only in insert mode, so any later test of gblnInsert inside this
        ' block is always True.
        If gblnInsert = True Then

            '店舗固定なし
            If gint店舗固定 = 0 Then

                If gudt項目Data(2).intFlag = 1 Then         '店舗コード(INDEX=2)が有効なら

                    '全店の要素をクリア
                    CntFP.Refresh()
                    ' Uses the H buffer, which is cleared and resized separately from the master
                    ' buffer.
                    gobjSyohn配列.SubSyohn配列_ClearSyohnH()
                    gobjSyohn配列.SubSyohn配列_RedimSyohnH(gintYukouMax)

                    intJ = -1
                    For intX = 1 To intY

                        With gudtSYOHN(intX)
                            ' Besides having no error, a row must carry mblnTaisyou from the
                            ' master update and must have no order record yet.
                            If .mintERR = 0 And .mblnTaisyou = True Then
                                intTenpo = .mintTENPO
                                lngCD = .mlngCD
                                If FncSyhonH_Check(intTenpo, lngCD) = False Then
                                    intJ = intJ + 1
                                    Call subSyohnH配列_Data_In_set(intTenpo, intX, intJ)
                                End If
                            End If
                        End With

                    Next intX

                    With gobjSyohn配列
                        If intJ > -1 Then

                            .gintMax = intJ + 1

                            If .FncSyohnH_Insert配列() = True Then
                            Else
                                Fnc商品発注_Insert = False
                            End If

                        End If
                    End With

                Else    '全店

                    ' The all-store branch does not require mblnTaisyou. It filters by the product
                    ' and order checks for each store instead.
                    For intX2 As Integer = 1 To gintTenpo_max

                        gobjSyohn配列.SubSyohn配列_ClearSyohnH()
                        gobjSyohn配列.SubSyohn配列_RedimSyohnH(gintYukouMax)

                        intJ = -1
                        For intX = 1 To intY

                            With gudtSYOHN(intX)
                                If .mintERR = 0 Then
                                    intTenpo = gintTenpo(intX2)
                                    lngCD = .mlngCD
                                    If FncSyhonH_Check(intTenpo, lngCD) = False Then
                                        ' Both blocks call FncSyhon_Check. If it gives the same
                                        ' answer both times, at most one block fires, so a row
                                        ' never fills two slots. With both modes on, every row
                                        ' lacking an order record is added.
                                        If gblnUpdate = True And FncSyhon_Check(intTenpo, lngCD) = True Then
                                            intJ = intJ + 1
                                            Call subSyohnH配列_Data_In_set(intTenpo, intX, intJ)
                                        End If
                                        If gblnInsert = True And FncSyhon_Check(intTenpo, lngCD) = False Then
                                            intJ = intJ + 1
                                            Call subSyohnH配列_Data_In_set(intTenpo, intX, intJ)
                                        End If
                                    End If
                                End If
                            End With

                        Next intX
                        With gobjSyohn配列
                            If intJ > -1 Then
                                .gintMax = intJ + 1
                                If .FncSyohnH_Insert配列() = True Then
                                Else
                                    Fnc商品発注_Insert = False
                                End If
                            End If
                        End With

                    Next intX2

                End If

            Else    '店舗固定あり
                ' Fixed-store mode writes order records for store 0 only.
                gobjSyohn配列.SubSyohn配列_ClearSyohnH()
                gobjSyohn配列.SubSyohn配列_RedimSyohnH(gintYukouMax)

                intJ = -1
                For intX = 1 To intY

                    With gudtSYOHN(intX)
                        If .mintERR = 0 Then
                            intTenpo = 0
                            lngCD = .mlngCD
                            ' Same two-block rule as the all-store branch, applied to store 0.
                            If FncSyhonH_Check(intTenpo, lngCD) = False Then
                                If gblnUpdate = True And FncSyhon_Check(intTenpo, lngCD) = True Then
                                    intJ = intJ + 1
                                    Call subSyohnH配列_Data_In_set(intTenpo, intX, intJ)
                                End If
                                If gblnInsert = True And FncSyhon_Check(intTenpo, lngCD) = False Then
                                    intJ = intJ + 1
                                    Call subSyohnH配列_Data_In_set(intTenpo, intX, intJ)
                                End If
                            End If
                        End If
                    End With

                Next intX

                With gobjSyohn配列
                    If intJ > -1 Then
                        .gintMax = intJ + 1
                        ' A single batch insert covers all accepted rows for store 0.
                        If .FncSyohnH_Insert配列() = True Then
                        Else
                            Fnc商品発注_Insert = False
                        End If
                    End If
                End With

            End If
        End If
    End Function


    ''' <summary>
    ''' Updates existing order records, those for which FncSyhonH_Check is True, through the H
    ''' buffer. Before that it decides which order fields the batch update writes. Returns False if
    ''' a batch update fails. Does nothing further and returns True when gblnUpdate is off.
    ''' </summary>
    Private Function Fnc商品発注_Update() As Boolean

        Fnc商品発注_Update = True

        Dim intTenpo As Integer                 '店舗
        Dim lngCD As Long                       '商品コード

        Dim intJ As Integer
        Dim intY As Integer
        Dim intX As Integer

        intY = CInt(lblRead_Co.Text)

        With gobjSyohn配列
            ' Enable flags are mapped out of numeric order: 4 from item 106, 5 from 109, 6 from
            ' 107, 7 from 110, 8 from 108, and 9 is always off. CBool makes any nonzero flag True.
            ' These are set even when update mode is off.
            .mbln有効(4) = CBool(gudt項目Data(106).intFlag)
            .mbln有効(5) = CBool(gudt項目Data(109).intFlag)
            .mbln有効(6) = CBool(gudt項目Data(107).intFlag)
            .mbln有効(7) = CBool(gudt項目Data(110).intFlag)
            .mbln有効(8) = CBool(gudt項目Data(108).intFlag)
            .mbln有効(9) = False
        End With

        ' Inside this block gblnUpdate is always True, so the update-mode tests below reduce to
        ' FncSyhon_Check alone.
        If gblnUpdate = True Then

            '店舗固定なし
            If gint店舗固定 = 0 Then

                If gudt項目Data(2).intFlag = 1 Then         '店舗コード(INDEX=2)が有効なら
                    '全店の要素をクリア
                    gobjSyohn配列.SubSyohn配列_ClearSyohnH()
                    gobjSyohn配列.SubSyohn配列_RedimSyohnH(gintYukouMax)

                    intJ = -1
                    For intX = 1 To intY

                        With gudtSYOHN(intX)
                            ' As in the insert routine, the per-row-store branch requires
                            ' mblnTaisyou from the master update. Here it also requires an order
                            ' record to already exist.
                            If .mintERR = 0 And .mblnTaisyou = True Then
                                intTenpo = .mintTENPO
                                lngCD = .mlngCD
                                If FncSyhonH_Check(intTenpo, lngCD) = True Then
                                    intJ = intJ + 1
                                    Call subSyohnH配列_Data_In_set(intTenpo, intX, intJ)
                                End If
                            End If
                        End With

                    Next intX

                    With gobjSyohn配列
                        If intJ > -1 Then

                            .gintMax = intJ + 1

                            If .FncSyohnH_Update配列() = True Then
                            Else
                                Fnc商品発注_Update = False
                            End If

                        End If
                    End With


                Else    '全店

                    ' One H batch per store, each built only from rows that already have an order
                    ' record in that store.
                    For intX2 As Integer = 1 To gintTenpo_max
                        gobjSyohn配列.SubSyohn配列_ClearSyohnH()
                        gobjSyohn配列.SubSyohn配列_RedimSyohnH(gintYukouMax)

                        intJ = -1
                        For intX = 1 To intY

                            With gudtSYOHN(intX)
                                If .mintERR = 0 Then
                                    intTenpo = gintTenpo(intX2)
                                    lngCD = .mlngCD
                                    If FncSyhonH_Check(intTenpo, lngCD) = True Then
                                        ' Same two-block rule as the insert routine. Rows are kept
                                        ' when the product check agrees with the enabled mode.
                                        If gblnUpdate = True And FncSyhon_Check(intTenpo, lngCD) = True Then
                                            intJ = intJ + 1
                                            Call subSyohnH配列_Data_In_set(intTenpo, intX, intJ)
                                        End If
                                        If gblnInsert = True And FncSyhon_Check(intTenpo, lngCD) = False Then
                                            intJ = intJ + 1
                                            Call subSyohnH配列_Data_In_set(intTenpo, intX, intJ)
                                        End If
                                    End If
                                End If
                            End With

                        Next intX

                        With gobjSyohn配列
                            If intJ > -1 Then

                                .gintMax = intJ + 1

                                If .FncSyohnH_Update配列() = True Then
                                Else
                                    Fnc商品発注_Update = False
                                End If

                            End If
                        End With

                    Next intX2

                End If

            Else    '店舗固定あり
                ' Fixed-store mode updates order records for store 0 only.
                gobjSyohn配列.SubSyohn配列_ClearSyohnH()
                gobjSyohn配列.SubSyohn配列_RedimSyohnH(gintYukouMax)

                intJ = -1
                For intX = 1 To intY

                    With gudtSYOHN(intX)
                        If .mintERR = 0 Then
                            intTenpo = 0
                            lngCD = .mlngCD
                            If FncSyhonH_Check(intTenpo, lngCD) = True Then
                                If gblnUpdate = True And FncSyhon_Check(intTenpo, lngCD) = True Then
                                    intJ = intJ + 1
                                    Call subSyohnH配列_Data_In_set(intTenpo, intX, intJ)
                                End If
                                If gblnInsert = True And FncSyhon_Check(intTenpo, lngCD) = False Then
                                    intJ = intJ + 1
                                    Call subSyohnH配列_Data_In_set(intTenpo, intX, intJ)
                                End If
                            End If
                        End If
                    End With

                Next intX

                With gobjSyohn配列
                    If intJ > -1 Then
                        .gintMax = intJ + 1
                        ' A failed batch update returns False. No later step depends on it here.
                        If .FncSyohnH_Update配列() = True Then
                        Else
                            Fnc商品発注_Update = False
                        End If
                    End If
                End With

            End If
        End If


    End Function


    ''' <summary>
    ''' Writes last-purchase (最終仕入) records when gintIni最終仕入Set is 1, using delete-then-insert
    ''' batches, and shows the count in lblLastSiireCo. Returns False if either batch step fails,
    ''' and True otherwise, including when the feature is off.
    ''' </summary>
    Private Function Fnc最終仕入_処理() As Boolean

        Fnc最終仕入_処理 = True

        Dim intTenpo As Integer                 '店舗
        Dim lngCD As Long                       '商品コード

        Dim intJ As Integer
        Dim intY As Integer
        Dim intX As Integer

        intY = CInt(lblRead_Co.Text)

        '最終仕入セット
        If gintIni最終仕入Set = 1 Then


            gintLastSiire_Co = 0

            ' This routine does not test gint店舗固定. Only the item-2 flag chooses between each row's
            ' store and every store in the list.
            If gudt項目Data(2).intFlag = 1 Then         '店舗コード(INDEX=2)が有効なら
                gobjSyohn配列.SubSyohn配列_ClearLastSiire()
                gobjSyohn配列.SubSyohn配列_ReDimLastSiire(gintYukouMax)
                intJ = -1

                For intX = 1 To intY
                    With gudtSYOHN(intX)
                        ' Rows need mblnTaisyou from the master update, so that update must run
                        ' first for this branch to select anything.
                        If .mintERR = 0 And .mblnTaisyou = True Then
                            intTenpo = .mintTENPO
                            lngCD = .mlngCD
                            '自動タックス設定(入力)2019.08.21 INSERT START -----------------------------------------------
                            If gintAutoTaxInOut_In = 1 Then
                                Call SubBumonTaxkubn_Get_Insert(intX)
                                Call SubAutoTaxInOut_Main(intX)
                            End If
                            '自動タックス設定(入力)2019.08.21 INSERT  END -----------------------------------------------
                            If FncSyhon_Check(intTenpo, lngCD) = False Then
                                If .mintSIIRE > 0 Then
                                    intJ = intJ + 1
                                    Call subSyohn配列_Data_LastSiire_set(intTenpo, intX, intJ)
                                End If

                            Else
                                If FncLastSiire_Check(intX, intTenpo, lngCD) = True Then
                                    intJ = intJ + 1
                                    Call subSyohn配列_Data_LastSiire_set(intTenpo, intX, intJ)
                                End If
                            End If
                        End If
                    End With
                Next intX

                With gobjSyohn配列
                    If intJ > -1 Then
                        .gintMax = intJ + 1
                        ' Delete runs before insert for the whole buffer. Insert is attempted only
                        ' after a successful delete, and either failure returns False.
                        If .FncLastSiire_Delete配列() = True Then
                            If .FncLasrSiire_Insert配列 = True Then
                            Else
                                Fnc最終仕入_処理 = False
                            End If
                        Else
                            Fnc最終仕入_処理 = False
                        End If
                    End If

                    ' With nothing accepted, intJ is -1, so the label shows 0.
                    gintLastSiire_Co = intJ + 1
                    lblLastSiireCo.Text = Format(gintLastSiire_Co, "#,##0")
                    lblLastSiireCo.Refresh()
                End With

            Else    '全店
                For intX2 As Integer = 1 To gintTenpo_max

                    gobjSyohn配列.SubSyohn配列_ClearLastSiire()
                    gobjSyohn配列.SubSyohn配列_ReDimLastSiire(gintYukouMax)
                    intJ = -1


                    For intX = 1 To intY
                        With gudtSYOHN(intX)
                            ' The all-store filter requires mintSIIRE above zero for every row,
                            ' but it does not require mblnTaisyou, unlike the single-pass branch.
                            If .mintERR = 0 And .mintSIIRE > 0 Then
                                intTenpo = gintTenpo(intX2)
                                lngCD = .mlngCD
                                '自動タックス設定(入力)2019.08.21 INSERT START -----------------------------------------------
                                If gintAutoTaxInOut_In = 1 Then
                                    Call SubBumonTaxkubn_Get_Insert(intX)
                                    Call SubAutoTaxInOut_Main(intX)
                                End If
                                '自動タックス設定(入力)2019.08.21 INSERT  END -----------------------------------------------
                                If gblnInsert = True And FncSyhon_Check(intTenpo, lngCD) = False Then
                                    intJ = intJ + 1
                                    Call subSyohn配列_Data_LastSiire_set(intTenpo, intX, intJ)
                                End If
                                If gblnUpdate = True And FncSyhon_Check(intTenpo, lngCD) = True Then
                                    If FncLastSiire_Check(intX, intTenpo, lngCD) = True Then
                                        intJ = intJ + 1
                                        Call subSyohn配列_Data_LastSiire_set(intTenpo, intX, intJ)
                                    End If
                                End If

                            End If
                        End With
                    Next intX

                    With gobjSyohn配列
                        If intJ > -1 Then
                            .gintMax = intJ + 1
                            If .FncLastSiire_Delete配列() = True Then
                                If .FncLasrSiire_Insert配列() = True Then
                                Else
                                    Fnc最終仕入_処理 = False
                                End If
                            Else
                                Fnc最終仕入_処理 = False
                            End If

                        End If

                        ' Counts accumulate over stores, as in the master update.
                        gintLastSiire_Co = gintLastSiire_Co + (intJ + 1)
                        lblLastSiireCo.Text = Format(gintLastSiire_Co, "#,##0")
                        lblLastSiireCo.Refresh()

                    End With

                Next intX2

                ' Shows the final total once the store loop ends.
                lblLastSiireCo.Text = Format(gintLastSiire_Co, "#,##0")
                lblLastSiireCo.Refresh()

            End If

        End If


    End Function

    ''' <summary>
    ''' Copies row intLine of gudtSYOHN into slot intJ of the last-purchase buffer. intJ must lie
    ''' within the size set by SubSyohn配列_ReDimLastSiire. Stamps the slot with company, terminal,
    ''' program ID and the current date and time.
    ''' </summary>
    Private Sub subSyohn配列_Data_LastSiire_set(ByVal intTenpo As Integer, ByVal intLine As Integer, ByVal intJ As Integer)
        With gobjSyohn配列
            .mintKAISYA(intJ) = gintIni会社
            ' The store is taken from the caller, not the row, so the all-store loop can write one
            ' row under each store.
            .mintTENPO(intJ) = intTenpo
            .mlngCD(intJ) = gudtSYOHN(intLine).mlngCD
            ' The purchase date is today as an 8-digit yyyyMMdd integer, not a value read from the
            ' row.
            .mintDATE(intJ) = CInt(Format(Now, "yyyyMMdd"))
            .mintSIIRE(intJ) = gudtSYOHN(intLine).mintSIIRE
            .mdecUKINS(intJ) = gudtSYOHN(intLine).mdecUKINS
            .mdecUKIN(intJ) = gudtSYOHN(intLine).mdecUKIN
            .mdecDKINS(intJ) = gudtSYOHN(intLine).mdecDKINS
            .mdecDKIN(intJ) = gudtSYOHN(intLine).mdecDKIN
            .mintKOSDATE(intJ) = CInt(Format(Now, "yyyyMMdd"))
            ' HHmmss as an integer drops leading zeros, so 08:05:09 is stored as 80509.
            .mintKOSTIME(intJ) = CInt(Format(Now, "HHmmss"))
            .mintTNMTNO(intJ) = gintIni端末
            .mstrPGMID(intJ) = gstrPGMID
        End With

    End Sub


End Class
