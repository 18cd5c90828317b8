' Keeps each pair of related unit-price fields on one product row in step, rebuilding the
' unflagged member of a pair from the flagged one through FncTAX_Comp. For every pair, the intFlag
' values of two entries in gudt項目Data pick the direction: the entry flagged 1 is the source, the
' entry flagged 0 is overwritten, and when both flags are equal, or hold anything but 0 and 1, the
' pair is left untouched. Every conversion passes the shared gintTaxBumon and gintTaxUKubn,
' today's date as an eight-digit yyyyMMdd integer, and a trailing 0. When gintAutoTaxInOut_Up is
' 1, the overwritten entry's slot in gobjSyohn配列.mbln有効 is also set to True. The routine only
' reads the flag table and those globals, and writes just to row intLine of gudtSYOHN and to that
' validity array.
Option Strict Off
Option Explicit On

Imports cntFkeyPanel
Imports cntFkeyPanel.clsFkeyPanel
Imports cntHaedPanel
Imports Oracle.DataAccess.Client
Imports Oracle.DataAccess.Types
Imports cntFkeyPanel86.clsFkeyPanel
Imports cntHaedPanel86.clsHeadPanel86
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Extensibility
Imports GrapeCity.ActiveReports.Extensibility.Printing
Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form

#Region "関数名 : SubAutoTaxInOut_Main"
    '''=====================================================================
    ''' <summary>
    ''' 関数名 : SubAutoTaxInOut_Main
    ''' </summary>
    ''' <remarks>
    ''' AutoTaxInOut
    ''' </remarks>
    '''=====================================================================
    Private Sub SubAutoTaxInOut_Main(ByVal intLine As Integer)
        '税金計算
        '売上単価
        If gudt項目Data(33).intFlag = 1 And _
           gudt項目Data(34).intFlag = 0 Then

            ' Entry 33 flagged and 34 not means mdecUKINS is the source and mdecUKIN is rebuilt
            ' from it with False as the direction argument. Example: with flags 33=1, 34=0 and
            ' gintAutoTaxInOut_Up=1, mdecUKIN becomes FncTAX_Comp(mdecUKINS, False, ...) and
            ' mbln有効(34) becomes True, while the mirrored test below fails. intLine must index an
            ' existing gudtSYOHN row, but it is touched only when some pair has mismatched flags.
            gudtSYOHN(intLine).mdecUKIN = FncTAX_Comp(gudtSYOHN(intLine).mdecUKINS, _
                                                      False, _
                                                      gintTaxBumon, _
                                                      gintTaxUKubn, _
                                                      CInt(Format(Now, "yyyyMMdd")), _
                                                      0)
            ' With gintAutoTaxInOut_Up at any value other than 1, the price is still recalculated
            ' but no slot is marked.
            If gintAutoTaxInOut_Up = 1 Then
                ' The marked index is always the entry whose flag was 0, that is, the slot of the
                ' field just overwritten; every block below follows the same target-index rule.
                gobjSyohn配列.mbln有効(34) = True
            End If
        End If
        ' Both tests of a pair read only flags, never prices, so at most one branch runs even
        ' though the branch above has already changed mdecUKIN.
        If gudt項目Data(33).intFlag = 0 And _
           gudt項目Data(34).intFlag = 1 Then

            ' The direction argument is True whenever the S-suffixed field is the one being
            ' computed, and False whenever it is the source; this holds for every pair in the
            ' routine.
            gudtSYOHN(intLine).mdecUKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecUKIN, _
                                                       True, _
                                                       gintTaxBumon, _
                                                       gintTaxUKubn, _
                                                       CInt(Format(Now, "yyyyMMdd")), _
                                                       0)
            ' Marking here is one-way: this routine only ever assigns True to mbln有効, so a slot
            ' set on an earlier call stays set unless other code resets it.
            If gintAutoTaxInOut_Up = 1 Then
                ' Slot 33 goes with mdecUKINS, the field just written.
                gobjSyohn配列.mbln有効(33) = True
            End If
        End If
        '届出単価
        If gudt項目Data(35).intFlag = 1 And _
           gudt項目Data(36).intFlag = 0 Then

            ' Same pattern for entries 35 and 36: judging by which slot is marked after each
            ' write, 35 goes with mdecDKINS and 36 with mdecDKIN.
            gudtSYOHN(intLine).mdecDKIN = FncTAX_Comp(gudtSYOHN(intLine).mdecDKINS, _
                                                      False, _
                                                      gintTaxBumon, _
                                                      gintTaxUKubn, _
                                                      CInt(Format(Now, "yyyyMMdd")), _
                                                      0)
            ' Marks 36, the slot of mdecDKIN.
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(36) = True
            End If
        End If
        ' Entry 35 clear and 36 set makes mdecDKIN the source, and mdecDKINS is overwritten with
        ' True as the direction.
        If gudt項目Data(35).intFlag = 0 And _
           gudt項目Data(36).intFlag = 1 Then

            ' Each call formats Now separately, so every conversion uses the date at the moment it
            ' runs.
            gudtSYOHN(intLine).mdecDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecDKIN, _
                                                       True, _
                                                       gintTaxBumon, _
                                                       gintTaxUKubn, _
                                                       CInt(Format(Now, "yyyyMMdd")), _
                                                       0)
            ' Marks 35 for the rewritten mdecDKINS.
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(35) = True
            End If
        End If
        '特売単価
        If gudt項目Data(37).intFlag = 1 And _
           gudt項目Data(38).intFlag = 0 Then

            ' Entries 37 and 38 drive mdecTUKINS and mdecTUKIN; if both flags are 1 or both are 0,
            ' both values keep whatever the user or earlier code put there.
            gudtSYOHN(intLine).mdecTUKIN = FncTAX_Comp(gudtSYOHN(intLine).mdecTUKINS, _
                                                       False, _
                                                       gintTaxBumon, _
                                                       gintTaxUKubn, _
                                                       CInt(Format(Now, "yyyyMMdd")), _
                                                       0)
            ' Slot 38 pairs with mdecTUKIN.
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(38) = True
            End If
        End If
        ' Mirror case: entry 38 flagged makes mdecTUKIN the source.
        If gudt項目Data(37).intFlag = 0 And _
           gudt項目Data(38).intFlag = 1 Then

            ' Rewrites mdecTUKINS with True; the trailing 0 is passed unchanged in every call.
            gudtSYOHN(intLine).mdecTUKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecTUKIN, _
                                                        True, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            ' Slot 37 pairs with mdecTUKINS.
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(37) = True
            End If
        End If
        '堂々単価
        If gudt項目Data(39).intFlag = 1 And _
           gudt項目Data(40).intFlag = 0 Then

            ' Entries 39 and 40 handle mdecTDKINS and mdecTDKIN with the same 1/0 test: the lower
            ' index is the S field.
            gudtSYOHN(intLine).mdecTDKIN = FncTAX_Comp(gudtSYOHN(intLine).mdecTDKINS, _
                                                       False, _
                                                       gintTaxBumon, _
                                                       gintTaxUKubn, _
                                                       CInt(Format(Now, "yyyyMMdd")), _
                                                       0)
            ' Marks 40 for mdecTDKIN.
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(40) = True
            End If
        End If
        ' Entry 40 flagged makes mdecTDKIN the source for mdecTDKINS.
        If gudt項目Data(39).intFlag = 0 And _
           gudt項目Data(40).intFlag = 1 Then

            gudtSYOHN(intLine).mdecTDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecTDKIN, _
                                                        True, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            ' Marks 39 for mdecTDKINS.
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(39) = True
            End If
        End If
        '売上単価１
        If gudt項目Data(42).intFlag = 1 And _
           gudt項目Data(43).intFlag = 0 Then

            ' Indexes jump from 40 to 42 here, and from 45 to 47 further down, so entries 41 and
            ' 46 are never consulted by this routine. Entry 42 goes with mdecUKINS1 and 43 with
            ' mdecUKIN1.
            gudtSYOHN(intLine).mdecUKIN1 = FncTAX_Comp(gudtSYOHN(intLine).mdecUKINS1, _
                                                       False, _
                                                       gintTaxBumon, _
                                                       gintTaxUKubn, _
                                                       CInt(Format(Now, "yyyyMMdd")), _
                                                       0)
            ' Marks 43 for mdecUKIN1.
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(43) = True
            End If
        End If
        ' Entry 43 flagged makes mdecUKIN1 the source.
        If gudt項目Data(42).intFlag = 0 And _
           gudt項目Data(43).intFlag = 1 Then

            gudtSYOHN(intLine).mdecUKINS1 = FncTAX_Comp(gudtSYOHN(intLine).mdecUKIN1, _
                                                        True, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            ' Marks 42 for mdecUKINS1.
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(42) = True
            End If
        End If
        '届出単価１
        If gudt項目Data(44).intFlag = 1 And _
           gudt項目Data(45).intFlag = 0 Then

            ' Entries 44 and 45 cover mdecDKINS1 and mdecDKIN1, again with the lower index as the
            ' S field.
            gudtSYOHN(intLine).mdecDKIN1 = FncTAX_Comp(gudtSYOHN(intLine).mdecDKINS1, _
                                                       False, _
                                                       gintTaxBumon, _
                                                       gintTaxUKubn, _
                                                       CInt(Format(Now, "yyyyMMdd")), _
                                                       0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(45) = True
            End If
        End If
        ' Entry 45 flagged makes mdecDKIN1 the source for mdecDKINS1.
        If gudt項目Data(44).intFlag = 0 And _
           gudt項目Data(45).intFlag = 1 Then

            gudtSYOHN(intLine).mdecDKINS1 = FncTAX_Comp(gudtSYOHN(intLine).mdecDKIN1, _
                                                        True, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            ' Marks 44 for mdecDKINS1.
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(44) = True
            End If
        End If
        '売上単価2
        If gudt項目Data(47).intFlag = 1 And _
           gudt項目Data(48).intFlag = 0 Then

            ' Entries 47 and 48 cover mdecUKINS2 and mdecUKIN2.
            gudtSYOHN(intLine).mdecUKIN2 = FncTAX_Comp(gudtSYOHN(intLine).mdecUKINS2, _
                                                       False, _
                                                       gintTaxBumon, _
                                                       gintTaxUKubn, _
                                                       CInt(Format(Now, "yyyyMMdd")), _
                                                       0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(48) = True
            End If
        End If
        ' Entry 48 flagged makes mdecUKIN2 the source.
        If gudt項目Data(47).intFlag = 0 And _
           gudt項目Data(48).intFlag = 1 Then

            gudtSYOHN(intLine).mdecUKINS2 = FncTAX_Comp(gudtSYOHN(intLine).mdecUKIN2, _
                                                        True, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            ' Marks 47 for mdecUKINS2.
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(47) = True
            End If
        End If
        '届出単価２
        If gudt項目Data(49).intFlag = 1 And _
           gudt項目Data(50).intFlag = 0 Then

            ' Entries 49 and 50 cover mdecDKINS2 and mdecDKIN2; this is the last pair where the
            ' lower index is the S field.
            gudtSYOHN(intLine).mdecDKIN2 = FncTAX_Comp(gudtSYOHN(intLine).mdecDKINS2, _
                                                       False, _
                                                       gintTaxBumon, _
                                                       gintTaxUKubn, _
                                                       CInt(Format(Now, "yyyyMMdd")), _
                                                       0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(50) = True
            End If
        End If
        ' Entry 50 flagged makes mdecDKIN2 the source for mdecDKINS2.
        If gudt項目Data(49).intFlag = 0 And _
           gudt項目Data(50).intFlag = 1 Then

            gudtSYOHN(intLine).mdecDKINS2 = FncTAX_Comp(gudtSYOHN(intLine).mdecDKIN2, _
                                                        True, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            ' Marks 49 for mdecDKINS2.
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(49) = True
            End If
        End If
        '発注単価１
        If gudt項目Data(76).intFlag = 0 And _
           gudt項目Data(77).intFlag = 1 Then

            ' From here on the index order flips: for the order-price pairs the lower index (76)
            ' belongs to the field without S, mdecHUkin1, and the higher (77) to mdecHUkin1S. That
            ' is why this test reads 0/1 where the blocks above read 1/0. The rule is unchanged:
            ' the flagged entry is the source, the unflagged one is rewritten and marked, and
            ' False is passed because the S field is the source.
            gudtSYOHN(intLine).mdecHUkin1 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin1S, _
                                                        False, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            ' Slot 76 is the unflagged entry, matching mdecHUkin1 just written.
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(76) = True
            End If
        End If
        ' Entry 76 flagged makes mdecHUkin1 the source, so mdecHUkin1S is rebuilt with True as the
        ' direction.
        If gudt項目Data(76).intFlag = 1 And _
           gudt項目Data(77).intFlag = 0 Then

            gudtSYOHN(intLine).mdecHUkin1S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin1, _
                                                         True, _
                                                         gintTaxBumon, _
                                                         gintTaxUKubn, _
                                                         CInt(Format(Now, "yyyyMMdd")), _
                                                         0)
            ' Marks 77 for mdecHUkin1S.
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(77) = True
            End If
        End If
        '発注単価２
        If gudt項目Data(78).intFlag = 0 And _
           gudt項目Data(79).intFlag = 1 Then

            ' Entries 78 and 79 cover mdecHUkin2 and mdecHUkin2S with the flipped order: 78 is the
            ' plain field.
            gudtSYOHN(intLine).mdecHUkin2 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin2S, _
                                                        False, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(78) = True
            End If
        End If
        ' Entry 78 flagged makes mdecHUkin2 the source for mdecHUkin2S.
        If gudt項目Data(78).intFlag = 1 And _
           gudt項目Data(79).intFlag = 0 Then

            gudtSYOHN(intLine).mdecHUkin2S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin2, _
                                                         True, _
                                                         gintTaxBumon, _
                                                         gintTaxUKubn, _
                                                         CInt(Format(Now, "yyyyMMdd")), _
                                                         0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(79) = True
            End If
        End If
        '発注単価３
        If gudt項目Data(80).intFlag = 0 And _
           gudt項目Data(81).intFlag = 1 Then

            ' Entries 80 and 81 cover mdecHUkin3 and mdecHUkin3S.
            gudtSYOHN(intLine).mdecHUkin3 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin3S, _
                                                        False, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(80) = True
            End If
        End If
        ' Entry 80 flagged rebuilds mdecHUkin3S from mdecHUkin3.
        If gudt項目Data(80).intFlag = 1 And _
           gudt項目Data(81).intFlag = 0 Then

            gudtSYOHN(intLine).mdecHUkin3S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin3, _
                                                         True, _
                                                         gintTaxBumon, _
                                                         gintTaxUKubn, _
                                                         CInt(Format(Now, "yyyyMMdd")), _
                                                         0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(81) = True
            End If
        End If
        '発注単価４
        If gudt項目Data(82).intFlag = 0 And _
           gudt項目Data(83).intFlag = 1 Then

            ' Entries 82 and 83 cover mdecHUkin4 and mdecHUkin4S.
            gudtSYOHN(intLine).mdecHUkin4 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin4S, _
                                                        False, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(82) = True
            End If
        End If
        ' Entry 82 flagged rebuilds mdecHUkin4S from mdecHUkin4.
        If gudt項目Data(82).intFlag = 1 And _
           gudt項目Data(83).intFlag = 0 Then

            gudtSYOHN(intLine).mdecHUkin4S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin4, _
                                                         True, _
                                                         gintTaxBumon, _
                                                         gintTaxUKubn, _
                                                         CInt(Format(Now, "yyyyMMdd")), _
                                                         0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(83) = True
            End If
        End If
        '発注単価５
        If gudt項目Data(84).intFlag = 0 And _
           gudt項目Data(85).intFlag = 1 Then

            ' Entries 84 and 85 cover mdecHUkin5 and mdecHUkin5S.
            gudtSYOHN(intLine).mdecHUkin5 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin5S, _
                                                        False, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(84) = True
            End If
        End If
        ' Entry 84 flagged rebuilds mdecHUkin5S from mdecHUkin5.
        If gudt項目Data(84).intFlag = 1 And _
           gudt項目Data(85).intFlag = 0 Then

            gudtSYOHN(intLine).mdecHUkin5S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin5, _
                                                         True, _
                                                         gintTaxBumon, _
                                                         gintTaxUKubn, _
                                                         CInt(Format(Now, "yyyyMMdd")), _
                                                         0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(85) = True
            End If
        End If
        '発注単価６
        If gudt項目Data(86).intFlag = 0 And _
           gudt項目Data(87).intFlag = 1 Then

            ' Entries 86 and 87 cover mdecHUkin6 and mdecHUkin6S.
            gudtSYOHN(intLine).mdecHUkin6 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin6S, _
                                                        False, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(86) = True
            End If
        End If
        ' Entry 86 flagged rebuilds mdecHUkin6S from mdecHUkin6.
        If gudt項目Data(86).intFlag = 1 And _
           gudt項目Data(87).intFlag = 0 Then

            gudtSYOHN(intLine).mdecHUkin6S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin6, _
                                                         True, _
                                                         gintTaxBumon, _
                                                         gintTaxUKubn, _
                                                         CInt(Format(Now, "yyyyMMdd")), _
                                                         0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(87) = True
            End If
        End If
        '発注単価７
        If gudt項目Data(88).intFlag = 0 And _
           gudt項目Data(89).intFlag = 1 Then

            ' Entries 88 and 89 cover mdecHUkin7 and mdecHUkin7S.
            gudtSYOHN(intLine).mdecHUkin7 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin7S, _
                                                        False, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(88) = True
            End If
        End If
        ' Entry 88 flagged rebuilds mdecHUkin7S from mdecHUkin7.
        If gudt項目Data(88).intFlag = 1 And _
           gudt項目Data(89).intFlag = 0 Then

            gudtSYOHN(intLine).mdecHUkin7S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin7, _
                                                         True, _
                                                         gintTaxBumon, _
                                                         gintTaxUKubn, _
                                                         CInt(Format(Now, "yyyyMMdd")), _
                                                         0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(89) = True
            End If
        End If
        '発注単価８
        If gudt項目Data(90).intFlag = 0 And _
           gudt項目Data(91).intFlag = 1 Then

            ' Entries 90 and 91 cover mdecHUkin8 and mdecHUkin8S.
            gudtSYOHN(intLine).mdecHUkin8 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin8S, _
                                                        False, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(90) = True
            End If
        End If
        ' Entry 90 flagged rebuilds mdecHUkin8S from mdecHUkin8.
        If gudt項目Data(90).intFlag = 1 And _
           gudt項目Data(91).intFlag = 0 Then

            gudtSYOHN(intLine).mdecHUkin8S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin8, _
                                                         True, _
                                                         gintTaxBumon, _
                                                         gintTaxUKubn, _
                                                         CInt(Format(Now, "yyyyMMdd")), _
                                                         0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(91) = True
            End If
        End If
        '発注単価９
        If gudt項目Data(92).intFlag = 0 And _
           gudt項目Data(93).intFlag = 1 Then

            ' Entries 92 and 93 cover mdecHUkin9 and mdecHUkin9S.
            gudtSYOHN(intLine).mdecHUkin9 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin9S, _
                                                        False, _
                                                        gintTaxBumon, _
                                                        gintTaxUKubn, _
                                                        CInt(Format(Now, "yyyyMMdd")), _
                                                        0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(92) = True
            End If
        End If
        ' Entry 92 flagged rebuilds mdecHUkin9S from mdecHUkin9.
        If gudt項目Data(92).intFlag = 1 And _
           gudt項目Data(93).intFlag = 0 Then

            gudtSYOHN(intLine).mdecHUkin9S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin9, _
                                                         True, _
                                                         gintTaxBumon, _
                                                         gintTaxUKubn, _
                                                         CInt(Format(Now, "yyyyMMdd")), _
                                                         0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(93) = True
            End If
        End If
        '発注単価１０
        If gudt項目Data(94).intFlag = 0 And _
           gudt項目Data(95).intFlag = 1 Then

            ' The last pair: entries 94 and 95 cover mdecHUkin10 and mdecHUkin10S. Each pair
            ' writes its own two fields and no others, so the order of the blocks does not change
            ' the outcome.
            gudtSYOHN(intLine).mdecHUkin10 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin10S, _
                                                         False, _
                                                         gintTaxBumon, _
                                                         gintTaxUKubn, _
                                                         CInt(Format(Now, "yyyyMMdd")), _
                                                         0)
            If gintAutoTaxInOut_Up = 1 Then
                gobjSyohn配列.mbln有効(94) = True
            End If
        End If
        ' Entry 94 flagged rebuilds mdecHUkin10S from mdecHUkin10.
        If gudt項目Data(94).intFlag = 1 And _
           gudt項目Data(95).intFlag = 0 Then

            gudtSYOHN(intLine).mdecHUkin10S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin10, _
                                                          True, _
                                                          gintTaxBumon, _
                                                          gintTaxUKubn, _
                                                          CInt(Format(Now, "yyyyMMdd")), _
                                                          0)
            If gintAutoTaxInOut_Up = 1 Then
                ' This is the final mark; the routine returns nothing, so its effects are visible
                ' only through gudtSYOHN(intLine) and gobjSyohn配列.mbln有効.
                gobjSyohn配列.mbln有効(95) = True
            End If
        End If

    End Sub
#End Region

End Class
