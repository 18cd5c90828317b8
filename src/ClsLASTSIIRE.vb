Imports Oracle.DataAccess.Client

Namespace Global.ClsLASTSIIRE
    ''' <summary>
    ''' 最終仕入 (LASTSIIRE). The program hands this class only the connection and the common object;
    ''' the rows are written by clsSYOHN配列.
    ''' </summary>
    Public Class mclsLastSiire
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
