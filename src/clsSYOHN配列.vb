Imports Oracle.DataAccess.Client

Namespace Global.clsSYOHN配列

    ''' <summary>
    ''' 商品配列更新: the product writer of F12. The program fills the per-row arrays slot by slot
    ''' (rows 0 to gintMax - 1) and calls one step at a time; every step runs its statements, one
    ''' per row, in the caller's transaction mtrnOracle and returns True, or logs the failed
    ''' statement and returns False so that the caller does not commit.
    ''' </summary>
    Public Class mclsSYOHN配列

        ''' <summary>
        ''' The connection every command of this class is built on, through FncCommand. No method
        ''' here opens or closes it.
        ''' </summary>
        Public mcnnMate As OracleConnection
        ''' <summary>
        ''' The caller's transaction, which FncCommand sets on every command, the TANAKAN deletes
        ''' and reads included. No method here commits or rolls it back. When a step returns False,
        ''' the rows it already wrote stay pending in the transaction until the caller decides.
        ''' </summary>
        Public mtrnOracle As OracleTransaction
        ''' <summary>
        ''' Used only to log a failed statement through psbログ出力ERR, with the step name and the SQL
        ''' text.
        ''' </summary>
        Public mobjcommDB As clsCommDB.mclsCommDB

        '作業行のキー（会社・店舗・端末）
        Public gintKAISYA As Integer
        ''' <summary>
        ''' Bound as TENPO by FncWorkCommand. It picks the store whose work rows FncTanakan_Delete
        ''' removes and the F1280MTA reads match. It is separate from mintTENPO, the store of each
        ''' array row.
        ''' </summary>
        Public gintTENPO As Integer
        ''' <summary>
        ''' Terminal number of the work rows, bound as TNMTNO by FncWorkCommand, so that each
        ''' terminal deletes and reads only its own TANAKAN rows.
        ''' </summary>
        Public gintTNMTNO As Integer
        '配列の有効行数
        Public gintMax As Integer

        ''' <summary>
        ''' Column flags of the update: index = item number of the definition for the product
        ''' master (2 to 102; 108 免税区分, 121 付与ポイント), and 4 to 9 for the ordering data.
        ''' </summary>
        Public mbln有効(200) As Boolean

        '履歴
        Public mintPR_MODE As Integer
        ''' <summary>
        ''' The history stamp. FncSyohnPR_InsertSelect配列 binds these single values rather than
        ''' per-row ones, so every history row of one call carries the same mode, terminal, staff,
        ''' program, date and time.
        ''' </summary>
        Public mintPR_TNMTNO As Integer
        Public mlngPR_TANTO As Long
        Public mstrPR_PGMID As String
        Public mintPR_DATE As Integer
        Public mintPR_TIME As Integer

        '作業行（TANAKAN）
        Public mintTTENPO() As Integer
        ''' <summary>
        ''' The TANAKAN arrays (TTENPO to TANA) are read only by FncTanakan_Insert配列 through
        ''' mcolTanakan. No clear or ReDim routine of this class touches them, so the caller sizes
        ''' them itself, with at least gintMax slots. The same insert also reads mintKAISYA,
        ''' mintTENPO and mintTNMTNO.
        ''' </summary>
        Public mintTBUMON() As Integer
        ''' <summary>
        ''' TJAN is the product code that the F1280MTA reads compare with CD, and TTENPO is the
        ''' store they compare with TENPO.
        ''' </summary>
        Public mlngTJAN() As Long
        Public mintTYOU() As Integer
        Public mintTANA() As Integer

        '商品
        Public mintKAISYA() As Integer
        ''' <summary>
        ''' Store of each row, bound as TENPO in the SYOHN, SYOHN_H, SSYOHN and LASTSIIRE
        ''' statements. With mintKAISYA and mlngCD it forms the key of every per-product UPDATE,
        ''' DELETE and INSERT SELECT.
        ''' </summary>
        Public mintTENPO() As Integer
        ''' <summary>
        ''' Product code of each row. The key arrays are shared by the SYOHN, SYOHN_H and LASTSIIRE
        ''' sets, so clearing any one of those sets erases them.
        ''' </summary>
        Public mlngCD() As Long
        Public mlngSCD() As Long
        ''' <summary>
        ''' The NM column of both SYOHN and HINBAN reads this array, so the HINBAN clear and ReDim
        ''' routines replace it too.
        ''' </summary>
        Public mstrNM() As String
        Public mstrKANA() As String
        Public mstrKIKAKU() As String
        Public mintBUMON() As Integer
        Public mintMAKER() As Integer
        Public mintCLASS() As Integer
        Public mintREPOT() As Integer
        ''' <summary>
        ''' Read as the HINBAN column of SYOHN and as part of the key (with MAKER) of HINBAN.
        ''' </summary>
        Public mstrHINBAN() As String
        Public mstrCOLOR() As String
        Public mstrSSIZE() As String
        Public mintURITAX() As Integer
        Public mintSIRTAX() As Integer
        Public mintITAK() As Integer
        Public mintSETKUB() As Integer
        Public mintNKUBN1() As Integer
        Public mintNKUBN2() As Integer
        Public mintPBAISU() As Integer
        Public mintMIX() As Integer
        Public mintTANABAN() As Integer
        Public mlngTANTO() As Long
        Public mintSYUKYU() As Integer
        Public mdecDOSUU() As Decimal
        Public mdecYOURYOU() As Decimal
        Public mdecIRISUU() As Decimal
        Public mintTANI() As Integer
        Public mdecTEIKA() As Decimal
        Public mdecIDKIN() As Decimal
        ''' <summary>
        ''' Supplier code, read by the SYOHN column SIIRE and by LASTSIIRE. The LASTSIIRE clear and
        ''' ReDim reset it along with UKINS, UKIN, DKINS and DKIN.
        ''' </summary>
        Public mintSIIRE() As Integer
        Public mdecUKINS() As Decimal
        ''' <summary>
        ''' Read by SYOHN, LASTSIIRE and HINBAN, so each of the three clear routines erases it.
        ''' </summary>
        Public mdecUKIN() As Decimal
        Public mdecDKINS() As Decimal
        Public mdecDKIN() As Decimal
        Public mdecTUKINS() As Decimal
        Public mdecTUKIN() As Decimal
        Public mdecTDKINS() As Decimal
        Public mdecTDKIN() As Decimal
        Public mintSIIRE1() As Integer
        Public mdecUKINS1() As Decimal
        Public mdecUKIN1() As Decimal
        Public mdecDKINS1() As Decimal
        Public mdecDKIN1() As Decimal
        Public mintSIIRE2() As Integer
        Public mdecUKINS2() As Decimal
        Public mdecUKIN2() As Decimal
        Public mdecDKINS2() As Decimal
        Public mdecDKIN2() As Decimal
        Public mdecKUKIN1() As Decimal
        Public mdecKUKIN2() As Decimal
        Public mdecKUKIN3() As Decimal
        Public mintUDATE() As Integer
        Public mintSSDATE() As Integer
        Public mintESDATE() As Integer
        Public mintCOLONO() As Integer
        Public mintSIZENO() As Integer
        ''' <summary>
        ''' Also the KISETU column of HINBAN.
        ''' </summary>
        Public mintKISETU() As Integer
        Public mintGENKA() As Integer
        Public mintPRES() As Integer
        Public mintKIKAKCD1() As Integer
        Public mintKIKAKCD2() As Integer
        Public mintKIKAKCD3() As Integer
        Public mintKIKAKCD4() As Integer
        Public mintKIKAKCD5() As Integer
        Public mintKIKAKCD6() As Integer
        Public mintHINKUBN1() As Integer
        Public mintHINKUBN2() As Integer
        Public mdecZKOSU() As Decimal
        Public mdecZDKEI() As Decimal
        Public mdecZUKEI() As Decimal
        Public mstrOPEN1() As String
        Public mintKINKYU() As Integer
        Public mintKDATE() As Integer
        Public mdecHUkin1() As Decimal
        Public mdecHUkin1S() As Decimal
        Public mdecHUkin2() As Decimal
        Public mdecHUkin2S() As Decimal
        Public mdecHUkin3() As Decimal
        Public mdecHUkin3S() As Decimal
        Public mdecHUkin4() As Decimal
        Public mdecHUkin4S() As Decimal
        Public mdecHUkin5() As Decimal
        Public mdecHUkin5S() As Decimal
        Public mdecHUkin6() As Decimal
        Public mdecHUkin6S() As Decimal
        Public mdecHUkin7() As Decimal
        Public mdecHUkin7S() As Decimal
        Public mdecHUkin8() As Decimal
        Public mdecHUkin8S() As Decimal
        Public mdecHUkin9() As Decimal
        Public mdecHUkin9S() As Decimal
        Public mdecHUkin10() As Decimal
        Public mdecHUkin10S() As Decimal
        Public mintHTDATE() As Integer
        Public mintSMDATE() As Integer
        Public mstrMEMO() As String
        Public mintNBRitu() As Integer
        Public mintHMINSUU() As Integer
        Public mintHMAXSUU() As Integer
        Public mstrGAZOU() As String
        ''' <summary>
        ''' Written by an update only when mbln有効(108) is on.
        ''' </summary>
        Public mintMenKubn() As Integer
        ''' <summary>
        ''' Written by an update only when mbln有効(121) is on.
        ''' </summary>
        Public mintFPOINT() As Integer
        ''' <summary>
        ''' HINBAN_N to DELDATE have flag 0 in mcolSyohn: FncSyohn_InSert配列 writes them and
        ''' FncSyohn_UpDate配列 leaves them as they are.
        ''' </summary>
        Public mintHINBAN_N() As Integer
        Public mintCOLOR_N() As Integer
        Public mintHKOSU() As Integer
        Public mintHCDATE() As Integer
        Public mintBHDATE() As Integer
        ''' <summary>
        ''' SETDATE is a flag-0 column of SYOHN, SYOHN_H and HINBAN, so inserts write it and updates
        ''' never change it.
        ''' </summary>
        Public mintSETDATE() As Integer
        ''' <summary>
        ''' Updates never take HENDATE from this array. FncUpdate sets that column from the KOSDATE
        ''' value of the row.
        ''' </summary>
        Public mintHENDATE() As Integer
        Public mintDELDATE() As Integer
        ''' <summary>
        ''' KOSDATE, KOSTIME, TNMTNO and PGMID have flag -1 in the SYOHN and SYOHN_H lists, so every
        ''' update of those tables writes them whatever mbln有効 holds.
        ''' </summary>
        Public mintKOSDATE() As Integer
        Public mintKOSTIME() As Integer
        Public mintTNMTNO() As Integer
        Public mstrPGMID() As String
        ''' <summary>
        ''' Read only by the DATE column of LASTSIIRE. SubSyohn配列_ReDim sizes it along with the
        ''' product arrays.
        ''' </summary>
        Public mintDATE() As Integer

        '発注
        Public mintHKUBN() As Integer
        ''' <summary>
        ''' The ordering arrays (HKUBN to ZHADATE) are read only by mcolSyohnH and sized only by
        ''' SubSyohn配列_RedimSyohnH.
        ''' </summary>
        Public mintHATEN() As Integer
        Public mdecHALOT() As Decimal
        Public mdecTZAIKO() As Decimal
        Public mintHATDATE() As Integer
        Public mintZHADATE() As Integer

        ''' <summary>
        ''' One column of a table: its name, the mbln有効 flag that lets an update write it (0: new
        ''' rows only, -1: every write) and the value of row i.
        ''' </summary>
        Private Class Col
            ''' <summary>
            ''' The column name is also the parameter name. FncNames builds both the column list and
            ''' the ":" placeholder list from it.
            ''' </summary>
            Public Name As String
            ''' <summary>
            ''' 0 means the column is written by inserts only. A positive n means FncUpdate writes
            ''' it only when mbln有効(n) is on. -1 means every update writes it. FncInsert ignores the
            ''' flag.
            ''' </summary>
            Public Flag As Integer
            ''' <summary>
            ''' Maps a row index to the value to bind. The lambdas read the class fields when they
            ''' are called, so arrays that ReDim replaces after construction are the ones read.
            ''' </summary>
            Public Value As Func(Of Integer, Object)
            Public Sub New(ByVal strName As String, ByVal intFlag As Integer, ByVal fncValue As Func(Of Integer, Object))
                Name = strName
                Flag = intFlag
                Value = fncValue
            End Sub
        End Class

        ''' <summary>
        ''' Product master list: the key, items 4 to 102, 108 and 121 with their flag numbers, the
        ''' insert-only columns, and the four stamp columns. The same list names the columns copied
        ''' into SSYOHN and SYOHNPR.
        ''' </summary>
        Private ReadOnly mcolSyohn() As Col
        ''' <summary>
        ''' Ordering data list. Its flags 4 to 9 index the same mbln有効 slots as product items 4 to
        ''' 9, so the flags must be set for the table being updated before that table's update step
        ''' runs.
        ''' </summary>
        Private ReadOnly mcolSyohnH() As Col
        ''' <summary>
        ''' The LASTSIIRE, HINBAN and TANAKAN lists are written only through FncInsert, so their
        ''' flags, all 0, play no part.
        ''' </summary>
        Private ReadOnly mcolLastSiire() As Col
        Private ReadOnly mcolHinban() As Col
        Private ReadOnly mcolTanakan() As Col
        ''' <summary>
        ''' KAISYA, TENPO and CD: the WHERE binds of each per-product DELETE and INSERT SELECT, and
        ''' the head of the SYOHN, SYOHN_H and LASTSIIRE lists.
        ''' </summary>
        Private ReadOnly mcolKey() As Col

        ''' <summary>
        ''' Builds each column list once. A list's order becomes the order of its INSERT columns and
        ''' values and, in FncUpdate, the order of its SET items.
        ''' </summary>
        Public Sub New()
            ' The key comes first, so Concat puts these three Col objects at the start of each
            ' list that extends it.
            mcolKey = {New Col("KAISYA", 0, Function(i) mintKAISYA(i)),
                       New Col("TENPO", 0, Function(i) mintTENPO(i)),
                       New Col("CD", 0, Function(i) mlngCD(i))}
            ' The same three key Col instances head this list, followed by the items in flag
            ' order. FncUpdate keeps them out of its SET part because their flag is 0.
            mcolSyohn = mcolKey.Concat({
                New Col("SCD", 4, Function(i) mlngSCD(i)),
                New Col("NM", 5, Function(i) FncStr(mstrNM(i))),
                New Col("KANA", 6, Function(i) FncStr(mstrKANA(i))),
                New Col("KIKAKU", 7, Function(i) FncStr(mstrKIKAKU(i))),
                New Col("BUMON", 8, Function(i) mintBUMON(i)),
                New Col("MAKER", 9, Function(i) mintMAKER(i)),
                New Col("CLASS", 10, Function(i) mintCLASS(i)),
                New Col("REPOT", 11, Function(i) mintREPOT(i)),
                New Col("HINBAN", 12, Function(i) FncStr(mstrHINBAN(i))),
                New Col("COLOR", 13, Function(i) FncStr(mstrCOLOR(i))),
                New Col("SSIZE", 14, Function(i) FncStr(mstrSSIZE(i))),
                New Col("URITAX", 15, Function(i) mintURITAX(i)),
                New Col("SIRTAX", 16, Function(i) mintSIRTAX(i)),
                New Col("ITAK", 17, Function(i) mintITAK(i)),
                New Col("SETKUB", 18, Function(i) mintSETKUB(i)),
                New Col("NKUBN1", 19, Function(i) mintNKUBN1(i)),
                New Col("NKUBN2", 20, Function(i) mintNKUBN2(i)),
                New Col("PBAISU", 21, Function(i) mintPBAISU(i)),
                New Col("MIX", 22, Function(i) mintMIX(i)),
                New Col("TANABAN", 23, Function(i) mintTANABAN(i)),
                New Col("TANTO", 24, Function(i) mlngTANTO(i)),
                New Col("SYUKYU", 25, Function(i) mintSYUKYU(i)),
                New Col("DOSUU", 26, Function(i) mdecDOSUU(i)),
                New Col("YOURYOU", 27, Function(i) mdecYOURYOU(i)),
                New Col("IRISUU", 28, Function(i) mdecIRISUU(i)),
                New Col("TANI", 29, Function(i) mintTANI(i)),
                New Col("TEIKA", 30, Function(i) mdecTEIKA(i)),
                New Col("IDKIN", 31, Function(i) mdecIDKIN(i)),
                New Col("SIIRE", 32, Function(i) mintSIIRE(i)),
                New Col("UKINS", 33, Function(i) mdecUKINS(i)),
                New Col("UKIN", 34, Function(i) mdecUKIN(i)),
                New Col("DKINS", 35, Function(i) mdecDKINS(i)),
                New Col("DKIN", 36, Function(i) mdecDKIN(i)),
                New Col("TUKINS", 37, Function(i) mdecTUKINS(i)),
                New Col("TUKIN", 38, Function(i) mdecTUKIN(i)),
                New Col("TDKINS", 39, Function(i) mdecTDKINS(i)),
                New Col("TDKIN", 40, Function(i) mdecTDKIN(i)),
                New Col("SIIRE1", 41, Function(i) mintSIIRE1(i)),
                New Col("UKINS1", 42, Function(i) mdecUKINS1(i)),
                New Col("UKIN1", 43, Function(i) mdecUKIN1(i)),
                New Col("DKINS1", 44, Function(i) mdecDKINS1(i)),
                New Col("DKIN1", 45, Function(i) mdecDKIN1(i)),
                New Col("SIIRE2", 46, Function(i) mintSIIRE2(i)),
                New Col("UKINS2", 47, Function(i) mdecUKINS2(i)),
                New Col("UKIN2", 48, Function(i) mdecUKIN2(i)),
                New Col("DKINS2", 49, Function(i) mdecDKINS2(i)),
                New Col("DKIN2", 50, Function(i) mdecDKIN2(i)),
                New Col("KUKIN1", 51, Function(i) mdecKUKIN1(i)),
                New Col("KUKIN2", 52, Function(i) mdecKUKIN2(i)),
                New Col("KUKIN3", 53, Function(i) mdecKUKIN3(i)),
                New Col("UDATE", 54, Function(i) mintUDATE(i)),
                New Col("SSDATE", 55, Function(i) mintSSDATE(i)),
                New Col("ESDATE", 56, Function(i) mintESDATE(i)),
                New Col("COLONO", 57, Function(i) mintCOLONO(i)),
                New Col("SIZENO", 58, Function(i) mintSIZENO(i)),
                New Col("KISETU", 59, Function(i) mintKISETU(i)),
                New Col("GENKA", 60, Function(i) mintGENKA(i)),
                New Col("PRES", 61, Function(i) mintPRES(i)),
                New Col("KIKAKCD1", 62, Function(i) mintKIKAKCD1(i)),
                New Col("KIKAKCD2", 63, Function(i) mintKIKAKCD2(i)),
                New Col("KIKAKCD3", 64, Function(i) mintKIKAKCD3(i)),
                New Col("KIKAKCD4", 65, Function(i) mintKIKAKCD4(i)),
                New Col("KIKAKCD5", 66, Function(i) mintKIKAKCD5(i)),
                New Col("KIKAKCD6", 67, Function(i) mintKIKAKCD6(i)),
                New Col("HINKUBN1", 68, Function(i) mintHINKUBN1(i)),
                New Col("HINKUBN2", 69, Function(i) mintHINKUBN2(i)),
                New Col("ZKOSU", 70, Function(i) mdecZKOSU(i)),
                New Col("ZDKEI", 71, Function(i) mdecZDKEI(i)),
                New Col("ZUKEI", 72, Function(i) mdecZUKEI(i)),
                New Col("OPEN1", 73, Function(i) FncStr(mstrOPEN1(i))),
                New Col("KINKYU", 74, Function(i) mintKINKYU(i)),
                New Col("KDATE", 75, Function(i) mintKDATE(i)),
                New Col("HUKIN1", 76, Function(i) mdecHUkin1(i)),
                New Col("HUKIN1S", 77, Function(i) mdecHUkin1S(i)),
                New Col("HUKIN2", 78, Function(i) mdecHUkin2(i)),
                New Col("HUKIN2S", 79, Function(i) mdecHUkin2S(i)),
                New Col("HUKIN3", 80, Function(i) mdecHUkin3(i)),
                New Col("HUKIN3S", 81, Function(i) mdecHUkin3S(i)),
                New Col("HUKIN4", 82, Function(i) mdecHUkin4(i)),
                New Col("HUKIN4S", 83, Function(i) mdecHUkin4S(i)),
                New Col("HUKIN5", 84, Function(i) mdecHUkin5(i)),
                New Col("HUKIN5S", 85, Function(i) mdecHUkin5S(i)),
                New Col("HUKIN6", 86, Function(i) mdecHUkin6(i)),
                New Col("HUKIN6S", 87, Function(i) mdecHUkin6S(i)),
                New Col("HUKIN7", 88, Function(i) mdecHUkin7(i)),
                New Col("HUKIN7S", 89, Function(i) mdecHUkin7S(i)),
                New Col("HUKIN8", 90, Function(i) mdecHUkin8(i)),
                New Col("HUKIN8S", 91, Function(i) mdecHUkin8S(i)),
                New Col("HUKIN9", 92, Function(i) mdecHUkin9(i)),
                New Col("HUKIN9S", 93, Function(i) mdecHUkin9S(i)),
                New Col("HUKIN10", 94, Function(i) mdecHUkin10(i)),
                New Col("HUKIN10S", 95, Function(i) mdecHUkin10S(i)),
                New Col("HTDATE", 96, Function(i) mintHTDATE(i)),
                New Col("SMDATE", 97, Function(i) mintSMDATE(i)),
                New Col("MEMO", 98, Function(i) FncStr(mstrMEMO(i))),
                New Col("NBRITU", 99, Function(i) mintNBRitu(i)),
                New Col("HMINSUU", 100, Function(i) mintHMINSUU(i)),
                New Col("HMAXSUU", 101, Function(i) mintHMAXSUU(i)),
                New Col("GAZOU", 102, Function(i) FncStr(mstrGAZOU(i))),
                New Col("MENKUBN", 108, Function(i) mintMenKubn(i)),
                New Col("FPOINT", 121, Function(i) mintFPOINT(i)),
                New Col("HINBAN_N", 0, Function(i) mintHINBAN_N(i)),
                New Col("COLOR_N", 0, Function(i) mintCOLOR_N(i)),
                New Col("HKOSU", 0, Function(i) mintHKOSU(i)),
                New Col("HCDATE", 0, Function(i) mintHCDATE(i)),
                New Col("BHDATE", 0, Function(i) mintBHDATE(i)),
                New Col("SETDATE", 0, Function(i) mintSETDATE(i)),
                New Col("HENDATE", 0, Function(i) mintHENDATE(i)),
                New Col("DELDATE", 0, Function(i) mintDELDATE(i)),
                New Col("KOSDATE", -1, Function(i) mintKOSDATE(i)),
                New Col("KOSTIME", -1, Function(i) mintKOSTIME(i)),
                New Col("TNMTNO", -1, Function(i) mintTNMTNO(i)),
                New Col("PGMID", -1, Function(i) FncStr(mstrPGMID(i)))}).ToArray()
            ' Ordering data. For example, with only mbln有効(6) on, FncSyohnH_Update配列 sets HALOT,
            ' KOSDATE, KOSTIME, TNMTNO, PGMID and then HENDATE.
            mcolSyohnH = mcolKey.Concat({
                New Col("HKUBN", 4, Function(i) mintHKUBN(i)),
                New Col("HATEN", 5, Function(i) mintHATEN(i)),
                New Col("HALOT", 6, Function(i) mdecHALOT(i)),
                New Col("TZAIKO", 7, Function(i) mdecTZAIKO(i)),
                New Col("HATDATE", 8, Function(i) mintHATDATE(i)),
                New Col("ZHADATE", 9, Function(i) mintZHADATE(i)),
                New Col("SETDATE", 0, Function(i) mintSETDATE(i)),
                New Col("HENDATE", 0, Function(i) mintHENDATE(i)),
                New Col("KOSDATE", -1, Function(i) mintKOSDATE(i)),
                New Col("KOSTIME", -1, Function(i) mintKOSTIME(i)),
                New Col("TNMTNO", -1, Function(i) mintTNMTNO(i)),
                New Col("PGMID", -1, Function(i) FncStr(mstrPGMID(i)))}).ToArray()
            ' DATE comes from mintDATE. The supplier and the four prices come from the same arrays
            ' as the SYOHN columns SIIRE, UKINS, UKIN, DKINS and DKIN.
            mcolLastSiire = mcolKey.Concat({
                New Col("DATE", 0, Function(i) mintDATE(i)),
                New Col("SIIRE", 0, Function(i) mintSIIRE(i)),
                New Col("UKINS", 0, Function(i) mdecUKINS(i)),
                New Col("UKIN", 0, Function(i) mdecUKIN(i)),
                New Col("DKINS", 0, Function(i) mdecDKINS(i)),
                New Col("DKIN", 0, Function(i) mdecDKIN(i)),
                New Col("KOSDATE", 0, Function(i) mintKOSDATE(i)),
                New Col("KOSTIME", 0, Function(i) mintKOSTIME(i)),
                New Col("TNMTNO", 0, Function(i) mintTNMTNO(i)),
                New Col("PGMID", 0, Function(i) FncStr(mstrPGMID(i)))}).ToArray()
            ' Has no TENPO or CD. Its rows are identified by KAISYA, MAKER and HINBAN, and so it
            ' uses mintKAISYA but not the store or product code arrays.
            mcolHinban = {
                New Col("KAISYA", 0, Function(i) mintKAISYA(i)),
                New Col("MAKER", 0, Function(i) mintMAKER(i)),
                New Col("HINBAN", 0, Function(i) FncStr(mstrHINBAN(i))),
                New Col("NM", 0, Function(i) FncStr(mstrNM(i))),
                New Col("KISETU", 0, Function(i) mintKISETU(i)),
                New Col("UKIN", 0, Function(i) mdecUKIN(i)),
                New Col("ITAK", 0, Function(i) mintITAK(i)),
                New Col("SETDATE", 0, Function(i) mintSETDATE(i)),
                New Col("HENDATE", 0, Function(i) mintHENDATE(i)),
                New Col("KOSDATE", 0, Function(i) mintKOSDATE(i)),
                New Col("KOSTIME", 0, Function(i) mintKOSTIME(i)),
                New Col("TNMTNO", 0, Function(i) mintTNMTNO(i)),
                New Col("PGMID", 0, Function(i) FncStr(mstrPGMID(i)))}
            ' TNMTNO comes from mintTNMTNO(i), not from gintTNMTNO. The rows are found later
            ' through the gint* binds of FncWorkCommand only when each row's KAISYA, TENPO and
            ' TNMTNO equal those fields.
            mcolTanakan = {
                New Col("KAISYA", 0, Function(i) mintKAISYA(i)),
                New Col("TENPO", 0, Function(i) mintTENPO(i)),
                New Col("TNMTNO", 0, Function(i) mintTNMTNO(i)),
                New Col("TTENPO", 0, Function(i) mintTTENPO(i)),
                New Col("TBUMON", 0, Function(i) mintTBUMON(i)),
                New Col("TJAN", 0, Function(i) mlngTJAN(i)),
                New Col("TYOU", 0, Function(i) mintTYOU(i)),
                New Col("TANA", 0, Function(i) mintTANA(i))}
        End Sub

        ''' <summary>
        ''' Every string column goes through this. ReDim leaves String slots as Nothing, and this
        ''' turns each unset slot into "" before it is bound.
        ''' </summary>
        Private Shared Function FncStr(ByVal strData As String) As String
            If strData Is Nothing Then Return ""
            Return strData
        End Function

#Region "配列の確保・クリア"

        ''' <summary>
        ''' Empties the product set. gintMax goes to 0 first, so any step run afterwards executes no
        ''' statement until rows are sized and counted again.
        ''' </summary>
        Public Sub SubSyohn配列_Clear()
            gintMax = 0
            ' Erase sets each array to Nothing. The key, NM, UKIN, SIIRE, date and stamp arrays
            ' are shared with the SYOHN_H, LASTSIIRE and HINBAN sets, so their values go too.
            Erase mintKAISYA, mintTENPO, mlngCD, mlngSCD, mstrNM, mstrKANA, mstrKIKAKU, mintBUMON, mintMAKER,
                mintCLASS, mintREPOT, mstrHINBAN, mstrCOLOR, mstrSSIZE, mintURITAX, mintSIRTAX, mintITAK,
                mintSETKUB, mintNKUBN1, mintNKUBN2, mintPBAISU, mintMIX, mintTANABAN, mlngTANTO, mintSYUKYU,
                mdecDOSUU, mdecYOURYOU, mdecIRISUU, mintTANI, mdecTEIKA, mdecIDKIN, mintSIIRE, mdecUKINS,
                mdecUKIN, mdecDKINS, mdecDKIN, mdecTUKINS, mdecTUKIN, mdecTDKINS, mdecTDKIN, mintSIIRE1,
                mdecUKINS1, mdecUKIN1, mdecDKINS1, mdecDKIN1, mintSIIRE2, mdecUKINS2, mdecUKIN2, mdecDKINS2,
                mdecDKIN2, mdecKUKIN1, mdecKUKIN2, mdecKUKIN3, mintUDATE, mintSSDATE, mintESDATE, mintCOLONO,
                mintSIZENO, mintKISETU, mintGENKA, mintPRES, mintKIKAKCD1, mintKIKAKCD2, mintKIKAKCD3,
                mintKIKAKCD4, mintKIKAKCD5, mintKIKAKCD6, mintHINKUBN1, mintHINKUBN2, mdecZKOSU, mdecZDKEI,
                mdecZUKEI, mstrOPEN1, mintKINKYU, mintKDATE, mdecHUkin1, mdecHUkin1S, mdecHUkin2, mdecHUkin2S,
                mdecHUkin3, mdecHUkin3S, mdecHUkin4, mdecHUkin4S, mdecHUkin5, mdecHUkin5S, mdecHUkin6,
                mdecHUkin6S, mdecHUkin7, mdecHUkin7S, mdecHUkin8, mdecHUkin8S, mdecHUkin9, mdecHUkin9S,
                mdecHUkin10, mdecHUkin10S, mintHTDATE, mintSMDATE, mstrMEMO, mintNBRitu, mintHMINSUU,
                mintHMAXSUU, mstrGAZOU, mintMenKubn, mintFPOINT, mintHINBAN_N, mintCOLOR_N, mintHKOSU,
                mintHCDATE, mintBHDATE, mintSETDATE, mintHENDATE, mintDELDATE, mintKOSDATE, mintKOSTIME,
                mintTNMTNO, mstrPGMID, mintDATE
        End Sub

        ''' <summary>
        ''' Gives every product array intMax + 1 slots (0 to intMax), all zero or Nothing, and drops
        ''' the old values because there is no Preserve. It does not set gintMax. For ten rows a
        ''' caller would use ReDim(9) and then gintMax = 10.
        ''' </summary>
        Public Sub SubSyohn配列_ReDim(ByVal intMax As Integer)
            ReDim mintKAISYA(intMax), mintTENPO(intMax), mlngCD(intMax), mlngSCD(intMax), mstrNM(intMax),
                mstrKANA(intMax), mstrKIKAKU(intMax), mintBUMON(intMax), mintMAKER(intMax), mintCLASS(intMax),
                mintREPOT(intMax), mstrHINBAN(intMax), mstrCOLOR(intMax), mstrSSIZE(intMax), mintURITAX(intMax),
                mintSIRTAX(intMax), mintITAK(intMax), mintSETKUB(intMax), mintNKUBN1(intMax), mintNKUBN2(intMax),
                mintPBAISU(intMax), mintMIX(intMax), mintTANABAN(intMax), mlngTANTO(intMax), mintSYUKYU(intMax),
                mdecDOSUU(intMax), mdecYOURYOU(intMax), mdecIRISUU(intMax), mintTANI(intMax), mdecTEIKA(intMax),
                mdecIDKIN(intMax), mintSIIRE(intMax), mdecUKINS(intMax), mdecUKIN(intMax), mdecDKINS(intMax),
                mdecDKIN(intMax), mdecTUKINS(intMax), mdecTUKIN(intMax), mdecTDKINS(intMax), mdecTDKIN(intMax),
                mintSIIRE1(intMax), mdecUKINS1(intMax), mdecUKIN1(intMax), mdecDKINS1(intMax), mdecDKIN1(intMax),
                mintSIIRE2(intMax), mdecUKINS2(intMax), mdecUKIN2(intMax), mdecDKINS2(intMax), mdecDKIN2(intMax),
                mdecKUKIN1(intMax), mdecKUKIN2(intMax), mdecKUKIN3(intMax), mintUDATE(intMax), mintSSDATE(intMax),
                mintESDATE(intMax), mintCOLONO(intMax), mintSIZENO(intMax), mintKISETU(intMax), mintGENKA(intMax),
                mintPRES(intMax), mintKIKAKCD1(intMax), mintKIKAKCD2(intMax), mintKIKAKCD3(intMax),
                mintKIKAKCD4(intMax), mintKIKAKCD5(intMax), mintKIKAKCD6(intMax), mintHINKUBN1(intMax),
                mintHINKUBN2(intMax), mdecZKOSU(intMax), mdecZDKEI(intMax), mdecZUKEI(intMax), mstrOPEN1(intMax),
                mintKINKYU(intMax), mintKDATE(intMax), mdecHUkin1(intMax), mdecHUkin1S(intMax), mdecHUkin2(intMax),
                mdecHUkin2S(intMax), mdecHUkin3(intMax), mdecHUkin3S(intMax), mdecHUkin4(intMax),
                mdecHUkin4S(intMax), mdecHUkin5(intMax), mdecHUkin5S(intMax), mdecHUkin6(intMax),
                mdecHUkin6S(intMax), mdecHUkin7(intMax), mdecHUkin7S(intMax), mdecHUkin8(intMax),
                mdecHUkin8S(intMax), mdecHUkin9(intMax), mdecHUkin9S(intMax), mdecHUkin10(intMax),
                mdecHUkin10S(intMax), mintHTDATE(intMax), mintSMDATE(intMax), mstrMEMO(intMax), mintNBRitu(intMax),
                mintHMINSUU(intMax), mintHMAXSUU(intMax), mstrGAZOU(intMax), mintMenKubn(intMax),
                mintFPOINT(intMax), mintHINBAN_N(intMax), mintCOLOR_N(intMax), mintHKOSU(intMax),
                mintHCDATE(intMax), mintBHDATE(intMax), mintSETDATE(intMax), mintHENDATE(intMax),
                mintDELDATE(intMax), mintKOSDATE(intMax), mintKOSTIME(intMax), mintTNMTNO(intMax),
                mstrPGMID(intMax), mintDATE(intMax)
        End Sub

        ''' <summary>
        ''' Clears the ordering set. This also erases the key, SETDATE, HENDATE and stamp arrays
        ''' that the product set reads.
        ''' </summary>
        Public Sub SubSyohn配列_ClearSyohnH()
            gintMax = 0
            Erase mintKAISYA, mintTENPO, mlngCD, mintHKUBN, mintHATEN, mdecHALOT, mdecTZAIKO, mintHATDATE,
                mintZHADATE, mintSETDATE, mintHENDATE, mintKOSDATE, mintKOSTIME, mintTNMTNO, mstrPGMID
        End Sub

        ''' <summary>
        ''' Sizes only the arrays the SYOHN_H list reads. The product-only arrays keep whatever they
        ''' held.
        ''' </summary>
        Public Sub SubSyohn配列_RedimSyohnH(ByVal intMax As Integer)
            ReDim mintKAISYA(intMax), mintTENPO(intMax), mlngCD(intMax), mintHKUBN(intMax), mintHATEN(intMax),
                mdecHALOT(intMax), mdecTZAIKO(intMax), mintHATDATE(intMax), mintZHADATE(intMax),
                mintSETDATE(intMax), mintHENDATE(intMax), mintKOSDATE(intMax), mintKOSTIME(intMax),
                mintTNMTNO(intMax), mstrPGMID(intMax)
        End Sub

        ''' <summary>
        ''' Clears the LASTSIIRE set. The key, supplier, price and stamp arrays it erases are shared
        ''' with the product set.
        ''' </summary>
        Public Sub SubSyohn配列_ClearLastSiire()
            gintMax = 0
            Erase mintKAISYA, mintTENPO, mlngCD, mintDATE, mintSIIRE, mdecUKINS, mdecUKIN, mdecDKINS, mdecDKIN,
                mintKOSDATE, mintKOSTIME, mintTNMTNO, mstrPGMID
        End Sub

        ''' <summary>
        ''' Sizes only the arrays the LASTSIIRE list reads, DATE included.
        ''' </summary>
        Public Sub SubSyohn配列_ReDimLastSiire(ByVal intMax As Integer)
            ReDim mintKAISYA(intMax), mintTENPO(intMax), mlngCD(intMax), mintDATE(intMax), mintSIIRE(intMax),
                mdecUKINS(intMax), mdecUKIN(intMax), mdecDKINS(intMax), mdecDKIN(intMax), mintKOSDATE(intMax),
                mintKOSTIME(intMax), mintTNMTNO(intMax), mstrPGMID(intMax)
        End Sub

        ''' <summary>
        ''' Clears the HINBAN set. It erases NM, UKIN, KISETU and ITAK, which the product list reads
        ''' as well.
        ''' </summary>
        Public Sub SubSyohn配列_ClearHinban()
            gintMax = 0
            Erase mintKAISYA, mintMAKER, mstrHINBAN, mstrNM, mintKISETU, mdecUKIN, mintITAK, mintSETDATE,
                mintHENDATE, mintKOSDATE, mintKOSTIME, mintTNMTNO, mstrPGMID
        End Sub

        ''' <summary>
        ''' Sizes only the arrays the HINBAN list reads. mintTENPO and mlngCD are not among them.
        ''' </summary>
        Public Sub SubSyohn配列_ReDimHinban(ByVal intMax As Integer)
            ReDim mintKAISYA(intMax), mintMAKER(intMax), mstrHINBAN(intMax), mstrNM(intMax), mintKISETU(intMax),
                mdecUKIN(intMax), mintITAK(intMax), mintSETDATE(intMax), mintHENDATE(intMax),
                mintKOSDATE(intMax), mintKOSTIME(intMax), mintTNMTNO(intMax), mstrPGMID(intMax)
        End Sub

#End Region

#Region "作業行（TANAKAN）と商品の取り込み"

        ''' <summary>Deletes the work rows of this company, store and terminal.</summary>
        Public Function FncTanakan_Delete() As Boolean
            ' The three keys come from gint*. When this terminal has no rows, nothing is deleted
            ' and the result is still True.
            Dim strSQL As String = "DELETE FROM TANAKAN WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND TNMTNO = :TNMTNO"
            Try
                Using cmd As OracleCommand = FncWorkCommand(strSQL)
                    cmd.ExecuteNonQuery()
                End Using
                Return True
            Catch ex As Exception
                ' Logged under this method's name. False tells the caller not to go on to the
                ' insert.
                mobjcommDB.psbログ出力ERR("FncTanakan_Delete", strSQL, ex)
                Return False
            End Try
        End Function

        ''' <summary>Inserts rows 0 to gintMax - 1 of the work arrays (target store, product code).</summary>
        Public Function FncTanakan_Insert配列() As Boolean
            ' Runs after FncTanakan_Delete, so the EXISTS filter of the F1280MTA reads sees only
            ' this terminal's current rows.
            Return FncInsert("FncTanakan_Insert配列", "TANAKAN", mcolTanakan)
        End Function

        ''' <summary>
        ''' Loads the products of the work rows (store, code and the columns the checks read) into
        ''' the caller's table keyed by TENPO and CD.
        ''' </summary>
        Public Function FncSyohn_Select_F1280MTA(ByVal dtbSyohn As DataTable) As Boolean
            ' NVL turns an empty BUMON, SIIRE, URITAX or price into 0, so these columns load as
            ' numbers rather than DBNull.
            Return FncSelect_F1280MTA("FncSyohn_Select_F1280MTA",
                "SELECT S.TENPO AS TENPO, S.CD AS CD, NVL(S.BUMON, 0) AS BUMON, NVL(S.SIIRE, 0) AS SIIRE," &
                " NVL(S.URITAX, 0) AS URITAX, NVL(S.DKIN, 0) AS DKIN, NVL(S.DKINS, 0) AS DKINS," &
                " NVL(S.UKIN, 0) AS UKIN, NVL(S.UKINS, 0) AS UKINS FROM SYOHN S", dtbSyohn)
        End Function

        ''' <summary>Loads the ordering rows (store, code) of the work rows' products.</summary>
        Public Function FncSyohnH_Select_F1280MTA(ByVal dtbSyohnH As DataTable) As Boolean
            ' Only the key comes back: the table shows which work products already have ordering
            ' data.
            Return FncSelect_F1280MTA("FncSyohnH_Select_F1280MTA",
                "SELECT S.TENPO AS TENPO, S.CD AS CD FROM SYOHN_H S", dtbSyohnH)
        End Function

        ''' <summary>
        ''' Appends the work-row filter to strSelect, whose table must carry the alias S.
        ''' </summary>
        Private Function FncSelect_F1280MTA(ByVal strFnc As String, ByVal strSelect As String, ByVal dtb As DataTable) As Boolean
            ' A row matches when any work row of this company, store and terminal names its store
            ' (TTENPO) and code (TJAN). For example, a work row with TTENPO 3 and TJAN
            ' 4901234567894 brings back the SYOHN row (KAISYA, 3, 4901234567894). EXISTS returns
            ' each product once, even if several work rows name it.
            Dim strSQL As String = strSelect &
                " WHERE S.KAISYA = :KAISYA AND EXISTS (SELECT 1 FROM TANAKAN T" &
                " WHERE T.KAISYA = :KAISYA AND T.TENPO = :TENPO AND T.TNMTNO = :TNMTNO" &
                " AND T.TTENPO = S.TENPO AND T.TJAN = S.CD)"
            Try
                Using cmd As OracleCommand = FncWorkCommand(strSQL)
                    Using drd As OracleDataReader = cmd.ExecuteReader()
                        ' DataTable.Load with OverwriteChanges replaces rows of dtb that have the
                        ' same primary key and adds the rest. dtb is not cleared first.
                        dtb.Load(drd, LoadOption.OverwriteChanges)
                    End Using
                End Using
                Return True
            Catch ex As Exception
                mobjcommDB.psbログ出力ERR(strFnc, strSQL, ex)
                Return False
            End Try
        End Function

#End Region

#Region "商品マスター"

        ''' <summary>Inserts the new products, every column.</summary>
        Public Function FncSyohn_InSert配列() As Boolean
            ' Writes every column of mcolSyohn. The mbln有効 flags are ignored here.
            Return FncInsert("FncSyohn_InSert配列", "SYOHN", mcolSyohn)
        End Function

        ''' <summary>
        ''' Updates the existing products: only the columns whose mbln有効 flag is on, and the
        ''' change date and the stamp of this write.
        ''' </summary>
        Public Function FncSyohn_UpDate配列() As Boolean
            ' For example, with mbln有効(5) and (30) on, the statement is UPDATE SYOHN SET NM = :NM,
            ' TEIKA = :TEIKA, KOSDATE = :KOSDATE, KOSTIME = :KOSTIME, TNMTNO = :TNMTNO, PGMID =
            ' :PGMID, HENDATE = :KOSDATE WHERE the key.
            Return FncUpdate("FncSyohn_UpDate配列", "SYOHN", mcolSyohn)
        End Function

        ''' <summary>Deletes the per-store rows of the products.</summary>
        Public Function FncSSyohn_Delete配列() As Boolean
            ' Runs before the SSYOHN insert-select, so the copy does not add to rows left by an
            ' earlier write of the same products.
            Return FncExec("FncSSyohn_Delete配列",
                "DELETE FROM SSYOHN WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND CD = :CD", mcolKey)
        End Function

        ''' <summary>Writes the per-store rows of the products from the product master.</summary>
        Public Function FncSSyohn_InsertSelect配列() As Boolean
            ' One list serves both the target and the source, so SSYOHN must have every column of
            ' mcolSyohn.
            Dim strCols As String = FncNames(mcolSyohn, "")
            ' Copies the SYOHN row of the same key as it stands in the transaction, so it belongs
            ' after the SYOHN insert or update of that sequence.
            Return FncExec("FncSSyohn_InsertSelect配列",
                "INSERT INTO SSYOHN (" & strCols & ") SELECT " & strCols &
                " FROM SYOHN WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND CD = :CD", mcolKey)
        End Function

        ''' <summary>
        ''' Writes the per-store rows of the products (store of each row) from the product master of
        ''' store 0, which holds the products when stores are fixed.
        ''' </summary>
        Public Function FncSSyohn_InsertSelect配列_Ten0() As Boolean
            ' Same column list as the plain copy. Only the source store and the TENPO value
            ' differ.
            Dim strCols As String = FncNames(mcolSyohn, "")
            ' The select list has :TENPO in place of TENPO. For example, with mintTENPO(i) = 5,
            ' SYOHN (KAISYA, 0, CD) is copied into SSYOHN as (KAISYA, 5, CD).
            Return FncExec("FncSSyohn_InsertSelect配列_Ten0",
                "INSERT INTO SSYOHN (" & strCols & ") SELECT " &
                String.Join(", ", mcolSyohn.Select(Function(c) If(c.Name = "TENPO", ":TENPO", c.Name))) &
                " FROM SYOHN WHERE KAISYA = :KAISYA AND TENPO = 0 AND CD = :CD", mcolKey)
        End Function

        ''' <summary>
        ''' Writes a history row of each product as it now stands in the product master, with the
        ''' mode (1 new, 2 changed), terminal, staff, program, date and time of mintPR_*.
        ''' </summary>
        Public Function FncSyohnPR_InsertSelect配列() As Boolean
            ' History rows take every product column, after the six PR_ columns.
            Dim strCols As String = FncNames(mcolSyohn, "")
            ' The stamp Cols ignore the row index and return the class's PR fields. mcolKey still
            ' supplies KAISYA, TENPO and CD per row.
            Dim colPR() As Col = mcolKey.Concat({
                New Col("PR_DATE", 0, Function(i) mintPR_DATE),
                New Col("PR_TIME", 0, Function(i) mintPR_TIME),
                New Col("PR_MODE", 0, Function(i) mintPR_MODE),
                New Col("PR_TNMTNO", 0, Function(i) mintPR_TNMTNO),
                New Col("PR_TANTO", 0, Function(i) mlngPR_TANTO),
                New Col("PR_PGMID", 0, Function(i) FncStr(mstrPR_PGMID))}).ToArray()
            ' Reads SYOHN inside the transaction. Called after the SYOHN insert or update, it
            ' records the values just written.
            Return FncExec("FncSyohnPR_InsertSelect配列",
                "INSERT INTO SYOHNPR (PR_DATE, PR_TIME, PR_MODE, PR_TNMTNO, PR_TANTO, PR_PGMID, " & strCols & ")" &
                " SELECT :PR_DATE, :PR_TIME, :PR_MODE, :PR_TNMTNO, :PR_TANTO, :PR_PGMID, " & strCols &
                " FROM SYOHN WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND CD = :CD", colPR)
        End Function

#End Region

#Region "発注・最終仕入・品番"

        ''' <summary>Inserts the ordering data of the products, every column.</summary>
        Public Function FncSyohnH_Insert配列() As Boolean
            ' Writes every column of mcolSyohnH, whatever the flags hold.
            Return FncInsert("FncSyohnH_Insert配列", "SYOHN_H", mcolSyohnH)
        End Function

        ''' <summary>Updates the ordering data: the columns whose mbln有効 flag (4 to 9) is on.</summary>
        Public Function FncSyohnH_Update配列() As Boolean
            ' Uses the same mbln有効 as the product update. Only slots 4 to 9 matter for this table.
            Return FncUpdate("FncSyohnH_Update配列", "SYOHN_H", mcolSyohnH)
        End Function

        ''' <summary>Deletes the last-supplier rows of the products.</summary>
        Public Function FncLastSiire_Delete配列() As Boolean
            ' Runs before FncLasrSiire_Insert配列, so the insert does not add to rows left by an
            ' earlier write of the same products.
            Return FncExec("FncLastSiire_Delete配列",
                "DELETE FROM LASTSIIRE WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND CD = :CD", mcolKey)
        End Function

        ''' <summary>Inserts the last supplier and prices of the products.</summary>
        Public Function FncLasrSiire_Insert配列() As Boolean
            ' Writes one row per array slot, from DATE and the supplier and price arrays, with no
            ' flags.
            Return FncInsert("FncLasrSiire_Insert配列", "LASTSIIRE", mcolLastSiire)
        End Function

        ''' <summary>Inserts the new maker item numbers.</summary>
        Public Function FncHinban_Insert配列() As Boolean
            ' Writes one row per array slot of the HINBAN set. gintMax must count those rows.
            Return FncInsert("FncHinban_Insert配列", "HINBAN", mcolHinban)
        End Function

#End Region

#Region "実行"

        ''' <summary>
        ''' Every statement of this class is built here, so each one runs on mcnnMate inside
        ''' mtrnOracle.
        ''' </summary>
        Private Function FncCommand(ByVal strSQL As String) As OracleCommand
            Dim cmd As New OracleCommand(strSQL, mcnnMate)
            cmd.Transaction = mtrnOracle
            Return cmd
        End Function

        ''' <summary>A command of the work rows: binds KAISYA, TENPO and TNMTNO from gint*.</summary>
        Private Function FncWorkCommand(ByVal strSQL As String) As OracleCommand
            ' Used only by the TANAKAN statements. The three keys come from the gint* fields, not
            ' from the row arrays.
            Dim cmd As OracleCommand = FncCommand(strSQL)
            cmd.Parameters.Add(New OracleParameter("KAISYA", gintKAISYA))
            cmd.Parameters.Add(New OracleParameter("TENPO", gintTENPO))
            cmd.Parameters.Add(New OracleParameter("TNMTNO", gintTNMTNO))
            Return cmd
        End Function

        ''' <summary>
        ''' For example, the key list with prefix ":" gives ":KAISYA, :TENPO, :CD", and with "" it
        ''' gives "KAISYA, TENPO, CD".
        ''' </summary>
        Private Shared Function FncNames(ByVal cols() As Col, ByVal strPrefix As String) As String
            Return String.Join(", ", cols.Select(Function(c) strPrefix & c.Name))
        End Function

        Private Function FncInsert(ByVal strFnc As String, ByVal strTable As String, ByVal cols() As Col) As Boolean
            ' Builds INSERT INTO table (names) VALUES (:names) from every Col, whatever its flag,
            ' and binds each column from row i.
            Return FncExec(strFnc, "INSERT INTO " & strTable & " (" & FncNames(cols, "") & ") VALUES (" & FncNames(cols, ":") & ")", cols)
        End Function

        ''' <summary>
        ''' UPDATE of the rows keyed by KAISYA, TENPO and CD: the columns whose flag is on, those
        ''' written on every change (flag -1), and HENDATE, the change date, set to today (KOSDATE).
        ''' </summary>
        Private Function FncUpdate(ByVal strFnc As String, ByVal strTable As String, ByVal cols() As Col) As Boolean
            ' colSet collects the Cols whose values are bound, and strSet collects the matching
            ' "NAME = :NAME" text, in list order.
            Dim colSet As New List(Of Col)
            Dim strSet As New List(Of String)
            For Each c As Col In cols
                ' Flag -1 always qualifies. Flag 0, which covers the key, SETDATE and HENDATE,
                ' never does. A positive flag qualifies when its mbln有効 slot is on.
                If c.Flag = -1 OrElse (c.Flag > 0 AndAlso mbln有効(c.Flag)) Then
                    colSet.Add(c)
                    strSet.Add(c.Name & " = :" & c.Name)
                End If
            Next
            ' HENDATE is appended last and uses the KOSDATE value. Example: with KOSDATE 20240105
            ' in row i, both KOSDATE and HENDATE of that row become 20240105. The KOSDATE value is
            ' present because KOSDATE has flag -1 in both the SYOHN and SYOHN_H lists.
            strSet.Add("HENDATE = :KOSDATE")
            ' The bound values are the key followed by the SET columns. The WHERE part uses the
            ' key, so a row is only ever changed in place and never re-keyed.
            Return FncExec(strFnc, "UPDATE " & strTable & " SET " & String.Join(", ", strSet) &
                " WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND CD = :CD", mcolKey.Concat(colSet).ToArray())
        End Function

        ''' <summary>Runs the statement once for each row 0 to gintMax - 1, its binds taken from cols.</summary>
        Private Function FncExec(ByVal strFnc As String, ByVal strSQL As String, ByVal cols() As Col) As Boolean
            ' Any failure stops the loop at that row, including an array index past the end when
            ' gintMax exceeds the sized slots. The earlier rows of this call stay written in the
            ' transaction, and the later rows are not run.
            Try
                ' With gintMax 0 no statement runs and the result is True.
                For i As Integer = 0 To gintMax - 1
                    ' A new command for each row, so the parameters of one row never carry over to
                    ' the next.
                    Using cmd As OracleCommand = FncCommand(strSQL)
                        For Each c As Col In cols
                            cmd.Parameters.Add(New OracleParameter(c.Name, c.Value(i)))
                        Next
                        ' The row count is not checked, so an UPDATE or DELETE that finds no row
                        ' still counts as done.
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                Return True
            Catch ex As Exception
                ' Only the first failing statement is logged, under the name of the public step
                ' that called this.
                mobjcommDB.psbログ出力ERR(strFnc, strSQL, ex)
                Return False
            End Try
        End Function

#End Region

    End Class

End Namespace
