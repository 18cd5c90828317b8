Imports Oracle.DataAccess.Client

Namespace Global.clsSNAME
    Public Class mclsSNAME
        Public Sub fncSQL_DataTable_Index_Get(ByVal p0 As DataTable)
        End Sub
        Public Function fncその他名_get() As Boolean
        End Function
        Public mcnnMate As OracleConnection
        Public mintKaisya As Integer
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtSNAME(0) As mclsSNAMEData
        Public Structure mclsSNAMEData
            Public mintKAISYA As Integer
            Public mintMAIN As Integer
            Public mlngSUB As Long
            Public mdecVALUE1 As Decimal
            Public mdecVALUE2 As Decimal
        End Structure
    End Class
End Namespace
