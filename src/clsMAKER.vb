Imports Oracle.DataAccess.Client

Namespace Global.clsMAKER
    Public Class mclsMAKER
        Public Sub fncSQL_DataTable_Index_Get(ByVal p0 As DataTable)
        End Sub
        Public mcnnMate As OracleConnection
        Public mintKaisya As Integer
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
