Imports Oracle.DataAccess.Client

Namespace Global.clsTAXMF
    ''' <summary>
    ''' 消費税マスタ (TAXMF). The program reads its rows itself (SubDataTable_Tax); it hands this class
    ''' only the connection and the common object.
    ''' </summary>
    Public Class mclsTAXMF
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
