Imports Oracle.DataAccess.Client

Namespace Global.clsSYOHN配列
    Public Class mclsSYOHN配列
        Public Function FncHinban_Insert配列() As Boolean
        End Function
        Public Function FncLasrSiire_Insert配列() As Boolean
        End Function
        Public Function FncLastSiire_Delete配列() As Boolean
        End Function
        Public Function FncSSyohn_Delete配列() As Boolean
        End Function
        Public Function FncSSyohn_InsertSelect配列() As Boolean
        End Function
        Public Function FncSSyohn_InsertSelect配列_Ten0() As Boolean
        End Function
        Public Function FncSyohnH_Insert配列() As Boolean
        End Function
        Public Function FncSyohnH_Select_F1280MTA(ByVal p0 As DataTable) As Boolean
        End Function
        Public Function FncSyohnH_Update配列() As Boolean
        End Function
        Public Function FncSyohnPR_InsertSelect配列() As Boolean
        End Function
        Public Function FncSyohn_InSert配列() As Boolean
        End Function
        Public Function FncSyohn_Select_F1280MTA(ByVal p0 As DataTable) As Boolean
        End Function
        Public Function FncSyohn_UpDate配列() As Boolean
        End Function
        Public Function FncTanakan_Delete() As Boolean
        End Function
        Public Function FncTanakan_Insert配列() As Boolean
        End Function
        Public Sub SubSyohn配列_Clear()
        End Sub
        Public Sub SubSyohn配列_ClearHinban()
        End Sub
        Public Sub SubSyohn配列_ClearLastSiire()
        End Sub
        Public Sub SubSyohn配列_ClearSyohnH()
        End Sub
        Public Sub SubSyohn配列_ReDim(ByVal p0 As Integer)
        End Sub
        Public Sub SubSyohn配列_ReDimHinban(ByVal p0 As Integer)
        End Sub
        Public Sub SubSyohn配列_ReDimLastSiire(ByVal p0 As Integer)
        End Sub
        Public Sub SubSyohn配列_RedimSyohnH(ByVal p0 As Integer)
        End Sub
        Public gintKAISYA As Integer
        Public gintMax As Integer
        Public gintTENPO As Integer
        Public gintTNMTNO As Integer
        Public mbln有効(200) As Boolean
        Public mcnnMate As OracleConnection
        Public mdecDKIN(200) As Decimal
        Public mdecDKIN1(200) As Decimal
        Public mdecDKIN2(200) As Decimal
        Public mdecDKINS(200) As Decimal
        Public mdecDKINS1(200) As Decimal
        Public mdecDKINS2(200) As Decimal
        Public mdecDOSUU(200) As Decimal
        Public mdecHALOT(200) As Decimal
        Public mdecHUkin1(200) As Decimal
        Public mdecHUkin10(200) As Decimal
        Public mdecHUkin10S(200) As Decimal
        Public mdecHUkin1S(200) As Decimal
        Public mdecHUkin2(200) As Decimal
        Public mdecHUkin2S(200) As Decimal
        Public mdecHUkin3(200) As Decimal
        Public mdecHUkin3S(200) As Decimal
        Public mdecHUkin4(200) As Decimal
        Public mdecHUkin4S(200) As Decimal
        Public mdecHUkin5(200) As Decimal
        Public mdecHUkin5S(200) As Decimal
        Public mdecHUkin6(200) As Decimal
        Public mdecHUkin6S(200) As Decimal
        Public mdecHUkin7(200) As Decimal
        Public mdecHUkin7S(200) As Decimal
        Public mdecHUkin8(200) As Decimal
        Public mdecHUkin8S(200) As Decimal
        Public mdecHUkin9(200) As Decimal
        Public mdecHUkin9S(200) As Decimal
        Public mdecIDKIN(200) As Decimal
        Public mdecIRISUU(200) As Decimal
        Public mdecKUKIN1(200) As Decimal
        Public mdecKUKIN2(200) As Decimal
        Public mdecKUKIN3(200) As Decimal
        Public mdecTDKIN(200) As Decimal
        Public mdecTDKINS(200) As Decimal
        Public mdecTEIKA(200) As Decimal
        Public mdecTUKIN(200) As Decimal
        Public mdecTUKINS(200) As Decimal
        Public mdecTZAIKO(200) As Decimal
        Public mdecUKIN(200) As Decimal
        Public mdecUKIN1(200) As Decimal
        Public mdecUKIN2(200) As Decimal
        Public mdecUKINS(200) As Decimal
        Public mdecUKINS1(200) As Decimal
        Public mdecUKINS2(200) As Decimal
        Public mdecYOURYOU(200) As Decimal
        Public mdecZDKEI(200) As Decimal
        Public mdecZKOSU(200) As Decimal
        Public mdecZUKEI(200) As Decimal
        Public mintBHDATE(200) As Integer
        Public mintBUMON(200) As Integer
        Public mintCLASS(200) As Integer
        Public mintCOLONO(200) As Integer
        Public mintCOLOR_N(200) As Integer
        Public mintDATE(200) As Integer
        Public mintDELDATE(200) As Integer
        Public mintESDATE(200) As Integer
        Public mintFPOINT(200) As Integer
        Public mintGENKA(200) As Integer
        Public mintHATDATE(200) As Integer
        Public mintHATEN(200) As Integer
        Public mintHCDATE(200) As Integer
        Public mintHENDATE(200) As Integer
        Public mintHINBAN_N(200) As Integer
        Public mintHINKUBN1(200) As Integer
        Public mintHINKUBN2(200) As Integer
        Public mintHKOSU(200) As Integer
        Public mintHKUBN(200) As Integer
        Public mintHMAXSUU(200) As Integer
        Public mintHMINSUU(200) As Integer
        Public mintHTDATE(200) As Integer
        Public mintITAK(200) As Integer
        Public mintKAISYA(200) As Integer
        Public mintKDATE(200) As Integer
        Public mintKIKAKCD1(200) As Integer
        Public mintKIKAKCD2(200) As Integer
        Public mintKIKAKCD3(200) As Integer
        Public mintKIKAKCD4(200) As Integer
        Public mintKIKAKCD5(200) As Integer
        Public mintKIKAKCD6(200) As Integer
        Public mintKINKYU(200) As Integer
        Public mintKISETU(200) As Integer
        Public mintKOSDATE(200) As Integer
        Public mintKOSTIME(200) As Integer
        Public mintMAKER(200) As Integer
        Public mintMIX(200) As Integer
        Public mintMenKubn(200) As Integer
        Public mintNBRitu(200) As Integer
        Public mintNKUBN1(200) As Integer
        Public mintNKUBN2(200) As Integer
        Public mintPBAISU(200) As Integer
        Public mintPRES(200) As Integer
        Public mintPR_DATE As Integer
        Public mintPR_MODE As Integer
        Public mintPR_TIME As Integer
        Public mintPR_TNMTNO As Integer
        Public mintREPOT(200) As Integer
        Public mintSETDATE(200) As Integer
        Public mintSETKUB(200) As Integer
        Public mintSIIRE(200) As Integer
        Public mintSIIRE1(200) As Integer
        Public mintSIIRE2(200) As Integer
        Public mintSIRTAX(200) As Integer
        Public mintSIZENO(200) As Integer
        Public mintSMDATE(200) As Integer
        Public mintSSDATE(200) As Integer
        Public mintSYUKYU(200) As Integer
        Public mintTANA(200) As Integer
        Public mintTANABAN(200) As Integer
        Public mintTANI(200) As Integer
        Public mintTBUMON(200) As Integer
        Public mintTENPO(200) As Integer
        Public mintTNMTNO(200) As Integer
        Public mintTTENPO(200) As Integer
        Public mintTYOU(200) As Integer
        Public mintUDATE(200) As Integer
        Public mintURITAX(200) As Integer
        Public mintZHADATE(200) As Integer
        Public mlngCD(200) As Long
        Public mlngPR_TANTO As Long
        Public mlngSCD(200) As Long
        Public mlngTANTO(200) As Long
        Public mlngTJAN(200) As Long
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mstrCOLOR(200) As String
        Public mstrGAZOU(200) As String
        Public mstrHINBAN(200) As String
        Public mstrKANA(200) As String
        Public mstrKIKAKU(200) As String
        Public mstrMEMO(200) As String
        Public mstrNM(200) As String
        Public mstrOPEN1(200) As String
        Public mstrPGMID(200) As String
        Public mstrPR_PGMID As String
        Public mstrSSIZE(200) As String
        Public mtrnOracle As OracleTransaction
    End Class
End Namespace
