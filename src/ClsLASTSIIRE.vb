Imports Oracle.DataAccess.Client

Namespace Global.ClsLASTSIIRE
    Public Class mclsLastSiire
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
