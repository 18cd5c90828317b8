Imports Oracle.DataAccess.Client

Namespace Global.clsCLASS
    Public Class mclsCLASS
        Public Sub fncSQL_DataTable_Index_Get(ByVal p0 As DataTable)
        End Sub
        Public mcnnMate As OracleConnection
        Public mintKaisya As Integer
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
