Imports Oracle.DataAccess.Client

Namespace Global.clsTAXMF
    Public Class mclsTAXMF
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
