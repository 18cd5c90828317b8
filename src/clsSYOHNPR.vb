Imports Oracle.DataAccess.Client

Namespace Global.clsSYOHNPR
    Public Class mclsSYOHNPR
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
