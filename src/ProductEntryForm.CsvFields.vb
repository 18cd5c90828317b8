' Maps one CSV cell onto one field of the product record array gudtSYOHN. The caller passes the
' record index, the column number and the raw text, and the text is trimmed, converted and stored
' in the field chosen by that column number. Columns below 190 take a display name and a check
' switch from ModH1280QFA_Main.gudt項目Data. When the switch is 1, the value is validated by a
' lookup function, and a failure sets the record's mintERR and appends a ',name(value)' entry to
' mstrErr. Some columns also set shared state: the tax and multiplier columns set global markers
' to 99, and the color and size code columns can overwrite the color and size text and mark it
' active in gobjSyohn. Several cases read fields filled by other columns, so the order in which
' one record's cells arrive changes the outcome.
Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form
    '-----------------------------------------------------------------------------------------------
    'メソッド名 : FncFncCSV_Data_Set
    '
    'CSV データセット
    '-----------------------------------------------------------------------------------------------
    Private Function FncFncCSV_Data_Set(ByVal intLine As Integer, ByVal intXml As Integer, ByVal strData As String) As Boolean

        Dim blnRet As Boolean

        Dim strNm As String
        Dim intCheck As Integer

        ' Used only by columns 57 and 58. Each flag is True unless the code failed its lookup, and
        ' it decides whether the color (blnHanFlg) or size (blnSizeFlg) text is refreshed from the
        ' code.
        Dim blnHanFlg As Boolean
        Dim blnSizeFlg As Boolean

        blnRet = True

        ' These defaults stay in effect for columns 190 and above, which have no entry in
        ' gudt項目Data, so strNm is empty and no switched validation runs for them. intXml must not
        ' be negative, because a negative index into gudt項目Data throws.
        strNm = ""
        intCheck = 0
        If intXml < 190 Then
            ' Trimming the configured name keeps padding out of the error entries built below.
            strNm = Trim(ModH1280QFA_Main.gudt項目Data(intXml).strName)
            ' A value of 1 turns on the lookup validation in the cases below, and any other value
            ' skips it. The fixed code-list checks in columns 15, 16, 18, 74 and 106 ignore this
            ' switch and always run.
            intCheck = ModH1280QFA_Main.gudt項目Data(intXml).intCheck
        End If

        ' All assignments target the record at intLine, which must be a valid index of gudtSYOHN.
        ' CInt, CLng and CDec throw InvalidCastException on empty or non-numeric text after Trim.
        ' CInt also rounds halves to even, so '2.5' is stored as 2.
        With gudtSYOHN(intLine)
            ' A column number with no case here (for example 1, 105, or 111 to 189) leaves the
            ' record untouched, and the call still returns True.
            Select Case intXml
                Case 2
                    ' The value is stored before it is validated, so a failing value is still kept
                    ' in the record; every checked column below follows this rule.
                    .mintTENPO = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncTenpo_Check(.mintTENPO) Then
                            .mintERR = 1
                            ' Each failure adds one ',name(value)' entry. With mstrErr empty,
                            ' strNm 'ABC' and a store value of 12, mstrErr becomes ',ABC(12)', so
                            ' a non-empty error string always starts with a comma.
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintTENPO & ")"
                        End If
                    End If

                Case 3
                    .mlngCD = CLng(Trim(strData))

                Case 4
                    '商品NO
                    .mlngSCD = CLng(Trim(strData))

                Case 5
                    .mstrNM = Trim(strData)

                Case 6
                    .mstrKANA = Trim(strData)

                Case 7
                    .mstrKIKAKU = Trim(strData)

                Case 8
                    .mintBUMON = CInt(Trim(strData))

                    If intCheck = 1 Then
                        ' Department, maker and class codes follow the same pattern: the value is
                        ' checked only when intCheck is 1, and the failing value is shown in
                        ' brackets.
                        If Not FncBumon_Check(.mintBUMON) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintBUMON & ")"
                        End If
                    End If

                Case 9
                    .mintMAKER = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncMaker_Check(.mintMAKER) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintMAKER & ")"
                        End If
                    End If

                Case 10
                    .mintCLASS = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncClass_Check(.mintCLASS) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintCLASS & ")"
                        End If
                    End If

                Case 11
                    .mintREPOT = CInt(Trim(strData))

                Case 12
                    .mstrHINBAN = Trim(strData)

                    If intCheck = 1 Then
                        ' The part number is validated together with mintMAKER, so column 9 must
                        ' already have been read for this record. Otherwise the check sees
                        ' whatever maker value the record held before.
                        If Not FncHinban_Check(.mintMAKER, .mstrHINBAN) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mstrHINBAN & ")"
                        End If
                    End If

                Case 13
                    .mstrCOLOR = Trim(strData)

                Case 14
                    .mstrSSIZE = Trim(strData)

                Case 15
                    .mintURITAX = CInt(Trim(strData))
                    ' Only 0, 1, 2 or 9 pass. Any other code flags the record, and the entry shows
                    ' '(C)' instead of the value.
                    If .mintURITAX = 0 Or _
                       .mintURITAX = 1 Or _
                       .mintURITAX = 2 Or _
                       .mintURITAX = 9 Then
                    Else
                        .mintERR = 1
                        .mstrErr = .mstrErr & "," & strNm & "(C)"
                    End If
                    ' The marker is set to 99 whenever this column is present, whether or not the
                    ' code was valid. gintSIRTAX in column 16 and gintPBAISU in column 21 behave
                    ' the same way.
                    gintURITAX = 99

                Case 16
                    .mintSIRTAX = CInt(Trim(strData))
                    If .mintSIRTAX = 0 Or _
                       .mintSIRTAX = 1 Or _
                       .mintSIRTAX = 2 Or _
                       .mintSIRTAX = 9 Then
                    Else
                        .mintERR = 1
                        .mstrErr = .mstrErr & "," & strNm & "(C)"
                    End If
                    gintSIRTAX = 99

                Case 17
                    .mintITAK = CInt(Trim(strData))

                Case 18
                    .mintSETKUB = CInt(Trim(strData))
                    ' Only 0 or 1 pass, and this check ignores intCheck.
                    If .mintSETKUB = 0 Or _
                       .mintSETKUB = 1 Then
                    Else
                        .mintERR = 1
                        .mstrErr = .mstrErr & "," & strNm & "(C)"
                    End If

                Case 19
                    .mintNKUBN1 = CInt(Trim(strData))

                Case 20
                    .mintNKUBN2 = CInt(Trim(strData))

                Case 21
                    .mintPBAISU = CInt(Trim(strData))
                    gintPBAISU = 99

                Case 22
                    .mintMIX = CInt(Trim(strData))

                Case 23
                    .mintTANABAN = CInt(Trim(strData))

                Case 24
                    .mlngTANTO = CLng(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncTanto_Check(.mlngTANTO) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mlngTANTO & ")"
                        End If
                    End If

                Case 25
                    .mintSYUKYU = CInt(Trim(strData))

                    If intCheck = 1 Then
                        ' FncSName_Check gets a fixed first argument for each column (21 here,
                        ' with other constants in the cases below) and the code read from the
                        ' cell.
                        If Not FncSName_Check(21, .mintSYUKYU) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintSYUKYU & ")"
                        End If
                    End If

                Case 26
                    .mdecDOSUU = CDec(Trim(strData))

                Case 27
                    .mdecYOURYOU = CDec(Trim(strData))
                    If intCheck = 1 Then
                        If Not FncSName_Check(17, .mdecYOURYOU) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mdecYOURYOU & ")"
                        End If
                    End If

                Case 28
                    .mdecIRISUU = CDec(Trim(strData))

                Case 29
                    .mintTANI = CInt(Trim(strData))

                Case 30
                    .mdecTEIKA = CDec(Trim(strData))

                Case 31
                    .mdecIDKIN = CDec(Trim(strData))

                Case 32
                    .mintSIIRE = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncSiire_Check(.mintSIIRE) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintSIIRE & ")"
                        End If
                    End If

                Case 33
                    .mdecUKINS = CDec(Trim(strData))

                Case 34
                    .mdecUKIN = CDec(Trim(strData))

                Case 35
                    .mdecDKINS = CDec(Trim(strData))

                Case 36
                    .mdecDKIN = CDec(Trim(strData))

                Case 37
                    .mdecTUKINS = CDec(Trim(strData))

                Case 38
                    .mdecTUKIN = CDec(Trim(strData))

                Case 39
                    .mdecTDKINS = CDec(Trim(strData))

                Case 40
                    .mdecTDKIN = CDec(Trim(strData))

                Case 41
                    .mintSIIRE1 = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncSiire_Check(.mintSIIRE1) Then
                            ' Columns 32, 41 and 46 all validate through FncSiire_Check, and each
                            ' adds its own entry. A bad supplier code repeated in two of these
                            ' columns therefore produces two entries.
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintSIIRE1 & ")"
                        End If
                    End If

                Case 42
                    .mdecUKINS1 = CDec(Trim(strData))

                Case 43
                    .mdecUKIN1 = CDec(Trim(strData))

                Case 44
                    .mdecDKINS1 = CDec(Trim(strData))

                Case 45
                    .mdecDKIN1 = CDec(Trim(strData))

                Case 46
                    .mintSIIRE2 = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncSiire_Check(.mintSIIRE2) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintSIIRE2 & ")"
                        End If
                    End If

                Case 47
                    .mdecUKINS2 = CDec(Trim(strData))

                Case 48
                    .mdecUKIN2 = CDec(Trim(strData))

                Case 49
                    .mdecDKINS2 = CDec(Trim(strData))

                Case 50
                    .mdecDKIN2 = CDec(Trim(strData))

                Case 51
                    .mdecKUKIN1 = CDec(Trim(strData))

                Case 52
                    .mdecKUKIN2 = CDec(Trim(strData))

                Case 53
                    .mdecKUKIN3 = CDec(Trim(strData))

                Case 54
                    .mintUDATE = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncDate_Check(.mintUDATE) Then
                            .mintERR = 1
                            ' Date failures write '(DATE)' in place of the number. The date itself
                            ' is kept as the integer read by CInt.
                            .mstrErr = .mstrErr & "," & strNm & "(DATE)"
                        End If
                    End If

                Case 55
                    .mintSSDATE = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncDate_Check(.mintSSDATE) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(DATE)"
                        End If
                    End If

                Case 56
                    .mintESDATE = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncDate_Check(.mintESDATE) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(DATE)"
                        End If
                    End If

                Case 57
                    .mintCOLONO = CInt(Trim(strData))           'CSV - 色
                    ' blnHanFlg starts True, so a code that is not checked (intCheck not 1) still
                    ' refreshes the color text. Only a failed lookup clears it.
                    blnHanFlg = True
                    If intCheck = 1 Then
                        If Not FncSName_Check(8, .mintCOLONO) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintCOLONO & ")"
                            blnHanFlg = False
                        End If
                    End If
                    If blnHanFlg = True Then
                        ' When column 13 is enabled in gudt項目Data (intFlag 0), the name for this
                        ' color code replaces mstrCOLOR, after being trimmed and passed through
                        ' gFncバイトカット with 10. Whichever of columns 13 and 57 is processed last
                        ' decides the stored text. gobjSyohn.mbln有効(13) is also set True, so
                        ' column 13 counts as active even if it was never read.
                        If gudt項目Data(13).intFlag = 0 Then        'CSV - 色が有効
                            gobjSyohn.mbln有効(13) = True
                            .mstrCOLOR = GetSNameNm(8, .mintCOLONO).Trim()
                            .mstrCOLOR = gFncバイトカット(.mstrCOLOR, 10)
                        End If
                    End If

                Case 58
                    .mintSIZENO = CInt(Trim(strData))           'CSV - サイズ
                    ' The size code mirrors the color code: FncSName_Check is called with 6, and a
                    ' passing or unchecked code can replace mstrSSIZE.
                    blnSizeFlg = True
                    If intCheck = 1 Then
                        If Not FncSName_Check(6, .mintSIZENO) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintSIZENO & ")"
                            blnSizeFlg = False
                        End If
                    End If
                    If blnSizeFlg = True Then
                        ' This uses column 14's intFlag and sets mbln有効(14), so whichever of
                        ' columns 14 and 58 comes last wins the stored size text.
                        If gudt項目Data(14).intFlag = 0 Then        'CSV - サイズが有効
                            gobjSyohn.mbln有効(14) = True
                            .mstrSSIZE = GetSNameNm(6, .mintSIZENO).Trim()
                            .mstrSSIZE = gFncバイトカット(.mstrSSIZE, 10)
                        End If
                    End If

                Case 59
                    .mintKISETU = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncSName_Check(3, .mintKISETU) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintKISETU & ")"
                        End If
                    End If

                Case 60
                    .mintGENKA = CInt(Trim(strData))

                Case 61
                    .mintPRES = CInt(Trim(strData))

                Case 62
                    .mintKIKAKCD1 = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncSName_Check(61, .mintKIKAKCD1) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintKIKAKCD1 & ")"
                        End If
                    End If

                Case 63
                    .mintKIKAKCD2 = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncSName_Check(62, .mintKIKAKCD2) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintKIKAKCD2 & ")"
                        End If
                    End If

                Case 64
                    .mintKIKAKCD3 = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncSName_Check(63, .mintKIKAKCD3) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintKIKAKCD3 & ")"
                        End If
                    End If

                Case 65
                    .mintKIKAKCD4 = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncSName_Check(64, .mintKIKAKCD4) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintKIKAKCD4 & ")"
                        End If
                    End If

                Case 66
                    .mintKIKAKCD5 = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncSName_Check(65, .mintKIKAKCD5) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintKIKAKCD5 & ")"
                        End If
                    End If

                Case 67
                    .mintKIKAKCD6 = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncSName_Check(66, .mintKIKAKCD6) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintKIKAKCD6 & ")"
                        End If
                    End If

                Case 68
                    .mintHINKUBN1 = CInt(Trim(strData))

                Case 69
                    .mintHINKUBN2 = CInt(Trim(strData))

                    If intCheck = 1 Then
                        ' The value from column 68 is the first argument here, so column 68 must
                        ' be read before column 69 for the same record. Otherwise the check uses a
                        ' stale or default mintHINKUBN1.
                        If Not FncSName_Check(.mintHINKUBN1, .mintHINKUBN2) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintHINKUBN2 & ")"
                        End If
                    End If

                Case 70
                    .mdecZKOSU = CDec(Trim(strData))

                Case 71
                    .mdecZDKEI = CDec(Trim(strData))

                Case 72
                    .mdecZUKEI = CDec(Trim(strData))

                Case 73
                    .mstrOPEN1 = Trim(strData)

                Case 74
                    .mintKINKYU = CInt(Trim(strData))
                    ' Only 0 to 4 pass, and this check ignores intCheck.
                    If .mintKINKYU = 0 Or _
                       .mintKINKYU = 1 Or _
                       .mintKINKYU = 2 Or _
                       .mintKINKYU = 3 Or _
                       .mintKINKYU = 4 Then
                    Else
                        .mintERR = 1
                        .mstrErr = .mstrErr & "," & strNm & "(C)"
                    End If

                Case 75
                    .mintKDATE = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncDate_Check(.mintKDATE) Then
                            ' Failed dates in columns 75, 96, 97 and 108 set mintERR to 9 instead
                            ' of 1. Each failure assigns the code rather than combining it, so the
                            ' last failing column decides the final value. A failure in column 54
                            ' followed by one in column 75 leaves 9, and the reverse order leaves
                            ' 1.
                            .mintERR = 9
                            .mstrErr = .mstrErr & "," & strNm & "(DATE)"
                        End If
                    End If

                Case 76
                    .mdecHUkin1 = CDec(Trim(strData))

                Case 77
                    .mdecHUkin1S = CDec(Trim(strData))

                Case 78
                    .mdecHUkin2 = CDec(Trim(strData))

                Case 79
                    .mdecHUkin2S = CDec(Trim(strData))

                Case 80
                    .mdecHUkin3 = CDec(Trim(strData))

                Case 81
                    .mdecHUkin3S = CDec(Trim(strData))

                Case 82
                    .mdecHUkin4 = CDec(Trim(strData))

                Case 83
                    .mdecHUkin4S = CDec(Trim(strData))

                Case 84
                    .mdecHUkin5 = CDec(Trim(strData))

                Case 85
                    .mdecHUkin5S = CDec(Trim(strData))

                Case 86
                    .mdecHUkin6 = CDec(Trim(strData))

                Case 87
                    .mdecHUkin6S = CDec(Trim(strData))

                Case 88
                    .mdecHUkin7 = CDec(Trim(strData))

                Case 89
                    .mdecHUkin7S = CDec(Trim(strData))

                Case 90
                    .mdecHUkin8 = CDec(Trim(strData))

                Case 91
                    .mdecHUkin8S = CDec(Trim(strData))

                Case 92
                    .mdecHUkin9 = CDec(Trim(strData))

                Case 93
                    .mdecHUkin9S = CDec(Trim(strData))

                Case 94
                    .mdecHUkin10 = CDec(Trim(strData))

                Case 95
                    .mdecHUkin10S = CDec(Trim(strData))

                Case 96
                    .mintHTDATE = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncDate_Check(.mintHTDATE) Then
                            .mintERR = 9
                            .mstrErr = .mstrErr & "," & strNm & "(DATE)"
                        End If
                    End If

                Case 97
                    .mintSMDATE = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncDate_Check(.mintSMDATE) Then
                            .mintERR = 9
                            .mstrErr = .mstrErr & "," & strNm & "(DATE)"
                        End If
                    End If

                Case 98
                    .mstrMEMO = Trim(strData)

                Case 99
                    .mintNBRITU = CInt(Trim(strData))

                Case 100
                    '発注最小数
                    .mintHMINSUU = CInt(Trim(strData))

                Case 101
                    '発注最大数
                    .mintHMAXSUU = CInt(Trim(strData))

                Case 102
                    .mstrGAZOU = Trim(strData)

                Case 103
                    '面区分
                    .mintMenKubn = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncSName_Check(60, .mintMenKubn) Then
                            .mintERR = 1
                            .mstrErr = .mstrErr & "," & strNm & "(" & .mintMenKubn & ")"
                        End If
                    End If
                Case 104
                    .mintFPOINT = CInt(Trim(strData))

                Case 106
                    '発注区分
                    .mintHKUBN = CInt(Trim(strData))
                    ' Only 0 or 1 pass, and the entry shows '(C)' on failure.
                    If .mintHKUBN = 0 Or _
                       .mintHKUBN = 1 Then
                    Else
                        .mintERR = 1
                        .mstrErr = .mstrErr & "," & strNm & "(C)"
                    End If

                Case 107
                    '発注ロット
                    .mdecHALOT = CDec(Trim(strData))

                Case 108
                    .mintHATDATE = CInt(Trim(strData))

                    If intCheck = 1 Then
                        If Not FncDate_Check(.mintHATDATE) Then
                            ' This is the last date check in the table, and it also sets 9.
                            .mintERR = 9
                            .mstrErr = .mstrErr & "," & strNm & "(DATE)"
                        End If
                    End If

                Case 109
                    '発注点
                    .mintHATEN = CInt(Trim(strData))

                Case 110
                    .mdecTZAIKO = CDec(Trim(strData))

                Case 190
                    ' Column 190 is a control column: any call with it marks the record as an
                    ' error without reading strData.
                    .mintERR = 1

                Case 191
                    ' Column 191 appends strData as-is after a comma, so the caller can add its
                    ' own message in the same ',entry' form. strNm is empty here because 191 is
                    ' not below 190.
                    .mstrErr = .mstrErr & "," & strData

            End Select
        End With

        ' blnRet is True on every path that reaches this line. Bad numeric text leaves through a
        ' conversion exception instead, and validation failures are reported only through mintERR
        ' and mstrErr.
        Return blnRet

    End Function


End Class
