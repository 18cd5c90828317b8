Imports Oracle.DataAccess.Client

Namespace Global.clsTANTO
    Public Class mclsTANTO
        Public Sub fncSQL_DataTable_Index_Get(ByVal p0 As DataTable)
        End Sub
        Public Function fncTANTO_Check() As Boolean
        End Function
        Public mcnnMate As OracleConnection
        Public mintKAISYA As Integer
        Public mintLevel As Integer
        Public mintPassWord As Integer
        Public mlngCD As Long
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mstrTANTO_Name As String
    End Class
End Namespace
