Imports Oracle.DataAccess.Client

Namespace Global.clsSYOHN_H
    Public Class mclsSYOHN_H
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
