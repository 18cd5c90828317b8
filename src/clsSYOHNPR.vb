Imports Oracle.DataAccess.Client

Namespace Global.clsSYOHNPR
    ''' <summary>
    ''' 商品変更履歴 (SYOHNPR). The program hands this class only the connection and the common object;
    ''' the history rows are written by clsSYOHN配列.
    ''' </summary>
    Public Class mclsSYOHNPR
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
