Imports Oracle.DataAccess.Client

Namespace Global.clsSYOHN_H
    ''' <summary>
    ''' 商品発注情報 (SYOHN_H: the ordering data of a product in a store). The program hands this class
    ''' only the connection and the common object.
    ''' </summary>
    Public Class mclsSYOHN_H
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
