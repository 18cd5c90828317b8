Imports Oracle.DataAccess.Client

Namespace Global.clsTENPO
    Public Class mclsTENPO
        Public Sub fncSQL_DataTable_Index_Get(ByVal p0 As DataTable)
        End Sub
        Public mcnnMate As OracleConnection
        Public mintKAISYA As Integer
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
