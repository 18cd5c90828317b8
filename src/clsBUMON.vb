Imports Oracle.DataAccess.Client

Namespace Global.clsBUMON
    ''' <summary>
    ''' 部門マスタ (BUMON). The program reads its rows itself (SubDataTable_bumon); it hands this class
    ''' only the connection and the common object.
    ''' </summary>
    Public Class mclsBUMON
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
