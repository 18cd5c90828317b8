' Turns rows of gudtSYOHN into new records. Each row's product code is looked up in gdtbSyohn, the
' rows that are not found are buffered into the shared gobjSyohn配列, and that object is then asked
' to write them. Fnc商品MF_処理_Insert drives the work: for each batch it clears and resizes the
' buffer, fills it slot by slot through subSyohn配列_Data_In_set, sets gintMax and calls the
' buffer's write methods in a fixed chain. gint店舗固定 and gudt項目Data(2).intFlag choose between three
' layouts: one batch keyed by each row's own mintTENPO, one batch per gintTenpo entry, or a batch
' with i店舗 fixed at 0 followed by per-entry batches. FncSyhon_Check and FncSyhonH_Check do
' two-part key lookups, and subSyohnH配列_Data_In_set fills a smaller field set of the same buffer.
Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form

#Region "関数定義"

    ''' <summary>
    ''' Returns True unless a write call in some batch returns False. A failure only stops the rest
    ''' of its own chain, so later batches still run and the result stays False. When gblnInsert is
    ''' not True, nothing is read or written, True is returned and gintTouroku_ICo stays at 0.
    ''' </summary>
    Private Function Fnc商品MF_処理_Insert() As Boolean

        Fnc商品MF_処理_Insert = True

        Dim i店舗No As Integer
        Dim i店舗 As Integer
        Dim j件数 As Integer
        Dim intMAX As Integer

        Dim intline As Integer
        ' Relies on implicit String to Integer conversion of the label text, and text that does
        ' not convert raises an exception before anything is written. Rows 1 to intMAX of
        ' gudtSYOHN are then read, so the array must have at least that many entries.
        intMAX = Me.lblRead_Co.Text

        ' Both counters are reset here, but only gintTouroku_ICo is changed later in this
        ' function.
        gintTouroku_ICo = 0
        gintTouroku_UCo = 0

        If gblnInsert = True Then

            ' Zero leads to the branches keyed by the row's mintTENPO or by gintTenpo entries. Any
            ' other value takes the Else branch, which first works with i店舗 fixed at 0 and then
            ' loops over gintTenpo.
            If gint店舗固定 = 0 Then

                ' With intFlag 1, each row supplies its own i店舗 through mintTENPO, so everything
                ' goes into a single batch. Otherwise every row is tried once for each gintTenpo
                ' entry.
                If gudt項目Data(2).intFlag = 1 Then
                    ' This branch has a single batch, so the CntFP index is set to 3 once, while
                    ' the per-entry loops use 1 + i店舗No.
                    CntFP.mcntFPintPbar(1) = 3
                    CntFP.cntsubFP_Disp(6)
                    CntFP.Refresh()
                    ' The buffer is reused for every batch, and this Clear then ReDim pair runs at
                    ' the start of each batch before any slot is filled.
                    gobjSyohn配列.SubSyohn配列_Clear()
                    gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)

                    ' j件数 is the last filled 0-based slot index, and -1 means the batch is empty.
                    ' After three new rows it is 2, and the batch size is 3.
                    j件数 = -1
                    For intline = 1 To intMAX
                        With gudtSYOHN(intline)
                            ' Only rows with mintERR 0 are considered, and rows with any other
                            ' value are skipped in every branch.
                            If .mintERR = 0 Then
                                i店舗 = .mintTENPO
                                ' False from the lookup means the (i店舗, product code) pair is not
                                ' in gdtbSyohn, which makes the row a candidate. Pairs that
                                ' already exist are skipped silently.
                                If FncSyhon_Check(i店舗, .mlngCD) = False Then
                                    gudtSYOHN(intline).mblnTaisyou = True
                                    j件数 = j件数 + 1
                                    ' The two tax routines run on gudtSYOHN(intline) before the
                                    ' copy, so whatever they leave in that row is what gets
                                    ' buffered.
                                    If gintAutoTaxInOut_In = 1 Then
                                        SubBumonTaxkubn_Get_Insert(intline)
                                        SubAutoTaxInOut_Main(intline)
                                    End If
                                    ' The slot receives i店舗 from this loop rather than from the
                                    ' row itself, which is how one row can be buffered under
                                    ' several i店舗 values.
                                    Call subSyohn配列_Data_In_set(i店舗, intline, j件数)
                                End If
                            End If
                        End With
                    Next intline
                    With gobjSyohn配列
                        ' A batch with no new rows makes none of the write calls and leaves the
                        ' result unchanged.
                        If j件数 > -1 Then
                            ' gintMax is a count, one more than the last slot index: j件数 2 gives
                            ' 3.
                            .gintMax = j件数 + 1
                            ' The order is fixed: FncSyohn_InSert配列, then FncSSyohn_Delete配列, then
                            ' FncSSyohn_InsertSelect配列, each called only after the previous one
                            ' returned True. The first False sets the result to False and skips
                            ' the rest of the chain, including the history call.
                            If .FncSyohn_InSert配列() = True Then
                                If .FncSSyohn_Delete配列() = True Then
                                    If .FncSSyohn_InsertSelect配列() = True Then
                                        ' The history write happens only when gintInI商品変更履歴 is 1
                                        ' and the three writes above succeeded. The PR fields are
                                        ' set on the buffer just before the call, which takes no
                                        ' arguments.
                                        If gintInI商品変更履歴 = 1 Then
                                            .mintPR_MODE = 1
                                            .mintPR_TNMTNO = gintIni端末
                                            .mlngPR_TANTO = glngIni担当者
                                            .mstrPR_PGMID = gstrPGMID
                                            ' Date and time come from separate Now calls, and the
                                            ' yyyyMMdd and HHmmss text is assigned to the fields.
                                            .mintPR_DATE = Format(Now, "yyyyMMdd")
                                            .mintPR_TIME = Format(Now, "HHmmss")
                                            If .FncSyohnPR_InsertSelect配列() = True Then
                                            Else
                                                Fnc商品MF_処理_Insert = False
                                            End If
                                        End If
                                    Else
                                        Fnc商品MF_処理_Insert = False
                                    End If
                                Else
                                    Fnc商品MF_処理_Insert = False
                                End If
                            Else
                                Fnc商品MF_処理_Insert = False
                            End If
                        End If
                        ' Counts the rows buffered, whether or not the writes succeeded. For
                        ' example, j件数 -1 gives 0.
                        gintTouroku_ICo = j件数 + 1
                        Me.lblTouroku_ICo.Text = Format(gintTouroku_ICo, "#,##0")
                        Me.lblTouroku_ICo.Refresh()
                    End With
                Else
                    ' gintTenpo is read from 1 to gintTenpo_max. With gintTenpo_max 0 the body
                    ' never runs and no rows are written.
                    For i店舗No = 1 To gintTenpo_max
                        ' Entry 1 gives index 2, entry 2 gives 3, and so on.
                        CntFP.mcntFPintPbar(1) = 1 + i店舗No
                        CntFP.cntsubFP_Disp(6)
                        CntFP.Refresh()
                        gobjSyohn配列.SubSyohn配列_Clear()
                        gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)

                        j件数 = -1
                        For intline = 1 To intMAX
                            With gudtSYOHN(intline)
                                If .mintERR = 0 Then
                                    ' Each row is tried against the current entry's i店舗, ignoring
                                    ' its own mintTENPO. A mblnTaisyou set in one pass stays True
                                    ' in the later passes.
                                    i店舗 = gintTenpo(i店舗No)
                                    If FncSyhon_Check(i店舗, .mlngCD) = False Then
                                        gudtSYOHN(intline).mblnTaisyou = True
                                        j件数 = j件数 + 1
                                        ' The tax routines run again on the same row in every pass
                                        ' in which it is not found.
                                        If gintAutoTaxInOut_In = 1 Then
                                            SubBumonTaxkubn_Get_Insert(intline)
                                            SubAutoTaxInOut_Main(intline)
                                        End If
                                        Call subSyohn配列_Data_In_set(i店舗, intline, j件数)
                                    End If
                                End If
                            End With
                        Next intline
                        With gobjSyohn配列
                            If j件数 > -1 Then
                                .gintMax = j件数 + 1
                                If .FncSyohn_InSert配列() = True Then
                                    If .FncSSyohn_Delete配列() = True Then
                                        If .FncSSyohn_InsertSelect配列() = True Then
                                            If gintInI商品変更履歴 = 1 Then
                                                .mintPR_MODE = 1
                                                .mintPR_TNMTNO = gintIni端末
                                                .mlngPR_TANTO = glngIni担当者
                                                .mstrPR_PGMID = gstrPGMID
                                                .mintPR_DATE = Format(Now, "yyyyMMdd")
                                                .mintPR_TIME = Format(Now, "HHmmss")
                                                If .FncSyohnPR_InsertSelect配列() = True Then
                                                Else
                                                    Fnc商品MF_処理_Insert = False
                                                End If
                                            End If
                                        Else
                                            Fnc商品MF_処理_Insert = False
                                        End If

                                    Else
                                        Fnc商品MF_処理_Insert = False
                                    End If

                                Else
                                    Fnc商品MF_処理_Insert = False
                                End If


                            End If
                            ' The count is added rather than assigned, so the label shows a
                            ' running total across entries. For example, 3 new rows for the first
                            ' entry and 4 for the second shows 7.
                            gintTouroku_ICo = gintTouroku_ICo + (j件数 + 1)
                            Me.lblTouroku_ICo.Text = Format(gintTouroku_ICo, "#,##0")
                            Me.lblTouroku_ICo.Refresh()
                        End With
                    Next i店舗No
                    ' Repeated after the loop so the label is also set when gintTenpo_max is 0 and
                    ' the loop never ran, in which case it shows 0.
                    Me.lblTouroku_ICo.Text = Format(gintTouroku_ICo, "#,##0")
                    Me.lblTouroku_ICo.Refresh()
                End If
            Else
                ' First pass of this branch: every row is looked up and buffered with i店舗 0, and
                ' CntFP is not updated for this pass.
                gobjSyohn配列.SubSyohn配列_Clear()
                gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)

                j件数 = -1
                For intline = 1 To intMAX
                    With gudtSYOHN(intline)
                        If .mintERR = 0 Then
                            i店舗 = 0
                            If FncSyhon_Check(i店舗, .mlngCD) = False Then
                                gudtSYOHN(intline).mblnTaisyou = True
                                j件数 = j件数 + 1
                                If gintAutoTaxInOut_In = 1 Then
                                    SubBumonTaxkubn_Get_Insert(intline)
                                    SubAutoTaxInOut_Main(intline)
                                End If
                                Call subSyohn配列_Data_In_set(i店舗, intline, j件数)
                            End If
                        End If
                    End With
                Next intline
                With gobjSyohn配列
                    If j件数 > -1 Then
                        .gintMax = j件数 + 1
                        ' Only FncSyohn_InSert配列 and the optional history write run for the i店舗 0
                        ' batch. The delete and insert-select calls come later, once per entry.
                        If .FncSyohn_InSert配列() = True Then
                            If gintInI商品変更履歴 = 1 Then
                                .mintPR_MODE = 1
                                .mintPR_TNMTNO = gintIni端末
                                .mlngPR_TANTO = glngIni担当者
                                .mstrPR_PGMID = gstrPGMID
                                .mintPR_DATE = Format(Now, "yyyyMMdd")
                                .mintPR_TIME = Format(Now, "HHmmss")
                                If .FncSyohnPR_InsertSelect配列() = True Then
                                Else
                                    Fnc商品MF_処理_Insert = False
                                End If
                            End If
                        Else
                            Fnc商品MF_処理_Insert = False
                        End If
                    End If
                End With
                ' Only the i店舗 0 batch is counted, and the per-entry passes that follow change
                ' neither gintTouroku_ICo nor the label.
                gintTouroku_ICo = j件数 + 1
                Me.lblTouroku_ICo.Text = Format(gintTouroku_ICo, "#,##0")
                Me.lblTouroku_ICo.Refresh()

                ' Runs after the i店舗 0 batch, even if that batch's write returned False, and
                ' refills the buffer once per gintTenpo entry.
                For i店舗No = 1 To gintTenpo_max
                    CntFP.mcntFPintPbar(1) = 1 + i店舗No
                    CntFP.cntsubFP_Disp(6)
                    CntFP.Refresh()
                    gobjSyohn配列.SubSyohn配列_Clear()
                    gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)

                    j件数 = -1
                    For intline = 1 To intMAX
                        With gudtSYOHN(intline)
                            If .mintERR = 0 Then
                                ' The same store-0 check is repeated for every store, the row is
                                ' buffered for the chosen store (store 0 when the CSV gives the
                                ' store and none is chosen), and mblnTaisyou is not set in this
                                ' pass.
                                i店舗 = If(gudt項目Data(2).intFlag = 1, 0, gintTenpo(i店舗No))
                                If FncSyhon_Check(0, .mlngCD) = False Then
                                    j件数 = j件数 + 1
                                    ' The tax routines were already applied to this row in the i店舗
                                    ' 0 pass and run again here for each entry.
                                    If gintAutoTaxInOut_In = 1 Then
                                        SubBumonTaxkubn_Get_Insert(intline)
                                        SubAutoTaxInOut_Main(intline)
                                    End If
                                    Call subSyohn配列_Data_In_set(i店舗, intline, j件数)
                                End If
                            End If
                        End With
                    Next intline
                    With gobjSyohn配列
                        If j件数 > -1 Then
                            .gintMax = j件数 + 1
                            ' This pass calls only FncSSyohn_Delete配列 and then
                            ' FncSSyohn_InsertSelect配列_Ten0, the second only when the first
                            ' returned True. There is no FncSyohn_InSert配列 or history write here.
                            If .FncSSyohn_Delete配列() = True Then
                                If .FncSSyohn_InsertSelect配列_Ten0() = True Then
                                Else
                                    Fnc商品MF_処理_Insert = False
                                End If
                            Else
                                Fnc商品MF_処理_Insert = False
                            End If

                        End If

                    End With

                Next i店舗No
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns True when gdtbSyohn holds a row with the key (intTenpo, lngJAN).
    ''' DataRowCollection.Find matches the key array against the table's primary key columns in
    ''' order, so gdtbSyohn must have a two-column primary key with i店舗 first and the code second.
    ''' Without a primary key, Find throws.
    ''' </summary>
    Private Function FncSyhon_Check(ByVal intTenpo As Integer, ByVal lngJAN As Long) As Boolean
        Dim drwFind As DataRow
        Dim objKey(1) As Object
        FncSyhon_Check = False

        '-------------------------------------------------------------
        ' キーセット"　単項目でも必ず"
        '-------------------------------------------------------------
        objKey(0) = intTenpo                              '//キー１
        objKey(1) = lngJAN              '//キー2
        '-------------------------------------------------------------
        ' 検索開始
        '-------------------------------------------------------------
        drwFind = gdtbSyohn.Rows.Find(objKey)
        '-------------------------------------------------------------
        If drwFind Is Nothing Then
            FncSyhon_Check = False    'データなし
        Else
            FncSyhon_Check = True    'データあり
        End If

    End Function
    ''' <summary>
    ''' The same two-part lookup as FncSyhon_Check, but against gdtbSyohnH, with the same
    ''' primary-key requirement. True means a matching row exists.
    ''' </summary>
    Private Function FncSyhonH_Check(ByVal intTenpo As Integer, ByVal lngJAN As Long) As Boolean
        Dim drwFind As DataRow
        Dim objKey(1) As Object
        FncSyhonH_Check = False

        '-------------------------------------------------------------
        ' キーセット"　単項目でも必ず"
        '-------------------------------------------------------------
        objKey(0) = intTenpo                              '//キー１
        objKey(1) = lngJAN              '//キー2
        '-------------------------------------------------------------
        ' 検索開始
        '-------------------------------------------------------------
        drwFind = gdtbSyohnH.Rows.Find(objKey)
        '-------------------------------------------------------------
        If drwFind Is Nothing Then
            FncSyhonH_Check = False    'データなし
        Else
            FncSyhonH_Check = True    'データあり
        End If

    End Function

    ''' <summary>
    ''' Copies one gudtSYOHN row into slot intJ of each per-field array of gobjSyohn配列. intJ must
    ''' lie within the size set by SubSyohn配列_ReDim, and callers advance it by one for each buffered
    ''' row.
    ''' </summary>
    Private Sub subSyohn配列_Data_In_set(ByVal intTenpo As Integer, ByVal intLine As Integer, ByVal intJ As Integer)

        '//配　　列

        With gobjSyohn配列
            ' mintKAISYA and mintTENPO come from gintIni会社 and the caller's intTenpo, not from the
            ' row, so the same row can be copied under different i店舗 values.
            .mintKAISYA(intJ) = gintIni会社
            .mintTENPO(intJ) = intTenpo
            .mlngCD(intJ) = gudtSYOHN(intLine).mlngCD
            .mlngSCD(intJ) = gudtSYOHN(intLine).mlngSCD
            .mstrNM(intJ) = gudtSYOHN(intLine).mstrNM
            .mstrKANA(intJ) = gudtSYOHN(intLine).mstrKANA
            .mstrKIKAKU(intJ) = gudtSYOHN(intLine).mstrKIKAKU
            .mintBUMON(intJ) = gudtSYOHN(intLine).mintBUMON
            .mintMAKER(intJ) = gudtSYOHN(intLine).mintMAKER
            .mintCLASS(intJ) = gudtSYOHN(intLine).mintCLASS
            .mintREPOT(intJ) = gudtSYOHN(intLine).mintREPOT
            .mstrHINBAN(intJ) = gudtSYOHN(intLine).mstrHINBAN
            .mstrCOLOR(intJ) = gudtSYOHN(intLine).mstrCOLOR
            .mstrSSIZE(intJ) = gudtSYOHN(intLine).mstrSSIZE
            .mintURITAX(intJ) = gudtSYOHN(intLine).mintURITAX
            .mintSIRTAX(intJ) = gudtSYOHN(intLine).mintSIRTAX
            .mintITAK(intJ) = gudtSYOHN(intLine).mintITAK
            .mintSETKUB(intJ) = gudtSYOHN(intLine).mintSETKUB
            .mintNKUBN1(intJ) = gudtSYOHN(intLine).mintNKUBN1
            .mintNKUBN2(intJ) = gudtSYOHN(intLine).mintNKUBN2
            .mintPBAISU(intJ) = gudtSYOHN(intLine).mintPBAISU
            .mintMIX(intJ) = gudtSYOHN(intLine).mintMIX
            .mintTANABAN(intJ) = gudtSYOHN(intLine).mintTANABAN
            .mlngTANTO(intJ) = gudtSYOHN(intLine).mlngTANTO
            .mintSYUKYU(intJ) = gudtSYOHN(intLine).mintSYUKYU
            .mdecDOSUU(intJ) = gudtSYOHN(intLine).mdecDOSUU
            .mdecYOURYOU(intJ) = gudtSYOHN(intLine).mdecYOURYOU
            .mdecIRISUU(intJ) = gudtSYOHN(intLine).mdecIRISUU
            .mintTANI(intJ) = gudtSYOHN(intLine).mintTANI
            .mdecTEIKA(intJ) = gudtSYOHN(intLine).mdecTEIKA
            .mdecIDKIN(intJ) = gudtSYOHN(intLine).mdecIDKIN
            .mintSIIRE(intJ) = gudtSYOHN(intLine).mintSIIRE
            .mdecUKINS(intJ) = gudtSYOHN(intLine).mdecUKINS
            .mdecUKIN(intJ) = gudtSYOHN(intLine).mdecUKIN
            .mdecDKINS(intJ) = gudtSYOHN(intLine).mdecDKINS
            .mdecDKIN(intJ) = gudtSYOHN(intLine).mdecDKIN
            .mdecTUKINS(intJ) = gudtSYOHN(intLine).mdecTUKINS
            .mdecTUKIN(intJ) = gudtSYOHN(intLine).mdecTUKIN
            .mdecTDKINS(intJ) = gudtSYOHN(intLine).mdecTDKINS
            .mdecTDKIN(intJ) = gudtSYOHN(intLine).mdecTDKIN
            .mintSIIRE1(intJ) = gudtSYOHN(intLine).mintSIIRE1
            .mdecUKINS1(intJ) = gudtSYOHN(intLine).mdecUKINS1
            .mdecUKIN1(intJ) = gudtSYOHN(intLine).mdecUKIN1
            .mdecDKINS1(intJ) = gudtSYOHN(intLine).mdecDKINS1
            .mdecDKIN1(intJ) = gudtSYOHN(intLine).mdecDKIN1
            .mintSIIRE2(intJ) = gudtSYOHN(intLine).mintSIIRE2
            .mdecUKINS2(intJ) = gudtSYOHN(intLine).mdecUKINS2
            .mdecUKIN2(intJ) = gudtSYOHN(intLine).mdecUKIN2
            .mdecDKINS2(intJ) = gudtSYOHN(intLine).mdecDKINS2
            .mdecDKIN2(intJ) = gudtSYOHN(intLine).mdecDKIN2
            .mdecKUKIN1(intJ) = gudtSYOHN(intLine).mdecKUKIN1
            .mdecKUKIN2(intJ) = gudtSYOHN(intLine).mdecKUKIN2
            .mdecKUKIN3(intJ) = gudtSYOHN(intLine).mdecKUKIN3
            .mintUDATE(intJ) = gudtSYOHN(intLine).mintUDATE
            .mintSSDATE(intJ) = gudtSYOHN(intLine).mintSSDATE
            .mintESDATE(intJ) = gudtSYOHN(intLine).mintESDATE
            .mintCOLONO(intJ) = gudtSYOHN(intLine).mintCOLONO
            .mintSIZENO(intJ) = gudtSYOHN(intLine).mintSIZENO
            .mintKISETU(intJ) = gudtSYOHN(intLine).mintKISETU
            .mintGENKA(intJ) = gudtSYOHN(intLine).mintGENKA
            .mintPRES(intJ) = gudtSYOHN(intLine).mintPRES
            .mintKIKAKCD1(intJ) = gudtSYOHN(intLine).mintKIKAKCD1
            .mintKIKAKCD2(intJ) = gudtSYOHN(intLine).mintKIKAKCD2
            .mintKIKAKCD3(intJ) = gudtSYOHN(intLine).mintKIKAKCD3
            .mintKIKAKCD4(intJ) = gudtSYOHN(intLine).mintKIKAKCD4
            .mintKIKAKCD5(intJ) = gudtSYOHN(intLine).mintKIKAKCD5
            .mintKIKAKCD6(intJ) = gudtSYOHN(intLine).mintKIKAKCD6
            .mintHINKUBN1(intJ) = gudtSYOHN(intLine).mintHINKUBN1
            .mintHINKUBN2(intJ) = gudtSYOHN(intLine).mintHINKUBN2
            .mdecZKOSU(intJ) = gudtSYOHN(intLine).mdecZKOSU
            .mdecZDKEI(intJ) = gudtSYOHN(intLine).mdecZDKEI
            .mdecZUKEI(intJ) = gudtSYOHN(intLine).mdecZUKEI
            .mstrOPEN1(intJ) = gudtSYOHN(intLine).mstrOPEN1
            .mintKINKYU(intJ) = gudtSYOHN(intLine).mintKINKYU
            .mintKDATE(intJ) = gudtSYOHN(intLine).mintKDATE
            .mdecHUkin1(intJ) = gudtSYOHN(intLine).mdecHUkin1
            .mdecHUkin1S(intJ) = gudtSYOHN(intLine).mdecHUkin1S
            .mdecHUkin2(intJ) = gudtSYOHN(intLine).mdecHUkin2
            .mdecHUkin2S(intJ) = gudtSYOHN(intLine).mdecHUkin2S
            .mdecHUkin3(intJ) = gudtSYOHN(intLine).mdecHUkin3
            .mdecHUkin3S(intJ) = gudtSYOHN(intLine).mdecHUkin3S
            .mdecHUkin4(intJ) = gudtSYOHN(intLine).mdecHUkin4
            .mdecHUkin4S(intJ) = gudtSYOHN(intLine).mdecHUkin4S
            .mdecHUkin5(intJ) = gudtSYOHN(intLine).mdecHUkin5
            .mdecHUkin5S(intJ) = gudtSYOHN(intLine).mdecHUkin5S
            .mdecHUkin6(intJ) = gudtSYOHN(intLine).mdecHUkin6
            .mdecHUkin6S(intJ) = gudtSYOHN(intLine).mdecHUkin6S
            .mdecHUkin7(intJ) = gudtSYOHN(intLine).mdecHUkin7
            .mdecHUkin7S(intJ) = gudtSYOHN(intLine).mdecHUkin7S
            .mdecHUkin8(intJ) = gudtSYOHN(intLine).mdecHUkin8
            .mdecHUkin8S(intJ) = gudtSYOHN(intLine).mdecHUkin8S
            .mdecHUkin9(intJ) = gudtSYOHN(intLine).mdecHUkin9
            .mdecHUkin9S(intJ) = gudtSYOHN(intLine).mdecHUkin9S
            .mdecHUkin10(intJ) = gudtSYOHN(intLine).mdecHUkin10
            .mdecHUkin10S(intJ) = gudtSYOHN(intLine).mdecHUkin10S
            .mintHTDATE(intJ) = gudtSYOHN(intLine).mintHTDATE
            .mintSMDATE(intJ) = gudtSYOHN(intLine).mintSMDATE
            .mstrMEMO(intJ) = gudtSYOHN(intLine).mstrMEMO
            .mintNBRitu(intJ) = gudtSYOHN(intLine).mintNBRITU
            .mintHMINSUU(intJ) = gudtSYOHN(intLine).mintHMINSUU
            .mintHMAXSUU(intJ) = gudtSYOHN(intLine).mintHMAXSUU
            .mstrGAZOU(intJ) = gudtSYOHN(intLine).mstrGAZOU
            .mintHINBAN_N(intJ) = gudtSYOHN(intLine).mintHinban_N
            .mintCOLOR_N(intJ) = gudtSYOHN(intLine).mintColor_N
            .mintHKOSU(intJ) = gudtSYOHN(intLine).mintHKosu
            .mintHCDATE(intJ) = gudtSYOHN(intLine).mintHCDate
            .mintBHDATE(intJ) = gudtSYOHN(intLine).mintBHDate
            .mintMenKubn(intJ) = gudtSYOHN(intLine).mintMenKubn
            .mintFPOINT(intJ) = gudtSYOHN(intLine).mintFPOINT


            ' The remaining fields are stamps for a new record. mintSETDATE and mintDATE are
            ' today, mintHENDATE and mintDELDATE are 0, and mintKOSDATE and mintKOSTIME are the
            ' current date and time, each taken from its own Now call.
            .mintSETDATE(intJ) = Format(Now, "yyyyMMdd")
            .mintHENDATE(intJ) = 0
            .mintDELDATE(intJ) = 0
            .mintKOSDATE(intJ) = Format(Now, "yyyyMMdd")
            .mintKOSTIME(intJ) = Format(Now, "HHmmss")
            .mintTNMTNO(intJ) = gintIni端末
            .mstrPGMID(intJ) = gstrPGMID
            .mintDATE(intJ) = Format(Now, "yyyyMMdd")
        End With
    End Sub

    ''' <summary>
    ''' Fills a smaller set of slots in the same gobjSyohn配列 arrays. Company, intTenpo and code are
    ''' set as in subSyohn配列_Data_In_set, the H-prefixed fields are taken from the row, and the date
    ''' and terminal fields are stamped.
    ''' </summary>
    Private Sub subSyohnH配列_Data_In_set(ByVal intTenpo As Integer, ByVal intLine As Integer, ByVal intJ As Integer)

        '//配　　列

        With gobjSyohn配列
            .mintKAISYA(intJ) = gintIni会社
            .mintTENPO(intJ) = intTenpo
            .mlngCD(intJ) = gudtSYOHN(intLine).mlngCD
            .mintHKUBN(intJ) = gudtSYOHN(intLine).mintHKUBN
            .mintHATEN(intJ) = gudtSYOHN(intLine).mintHATEN
            .mdecHALOT(intJ) = gudtSYOHN(intLine).mdecHALOT
            .mdecTZAIKO(intJ) = gudtSYOHN(intLine).mdecTZAIKO
            ' mintZHADATE and mintHENDATE start at 0 while mintHATDATE comes from the row.
            ' mintDATE and mintDELDATE are not set here.
            .mintZHADATE(intJ) = 0
            .mintHATDATE(intJ) = gudtSYOHN(intLine).mintHATDATE
            .mintSETDATE(intJ) = Format(Now, "yyyyMMdd")
            .mintHENDATE(intJ) = 0
            .mintKOSDATE(intJ) = Format(Now, "yyyyMMdd")
            .mintKOSTIME(intJ) = Format(Now, "HHmmss")
            .mintTNMTNO(intJ) = gintIni端末
            .mstrPGMID(intJ) = gstrPGMID
        End With
    End Sub
#End Region
End Class
