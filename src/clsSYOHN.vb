Imports Oracle.DataAccess.Client

Namespace Global.clsSYOHN
    Public Class ProductDb
        Public Function FncAuto_JAN_Get(ByVal p0 As Integer) As Long
        End Function
        Public Function fnc商品_get() As Boolean
        End Function
        Public mbln有効(200) As Boolean
        Public mcnnMate As OracleConnection
        Public mintKaisya As Integer
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtSYOHN(0) As ProductDbData
        Public Sub sub商品_Clear_All()
        End Sub
        Public Structure ProductDbData
            Public mintKAISYA As Integer
            Public mintTENPO As Integer
            Public mlngCD As Long
            Public mintBUMON As Integer
            Public mintURITAX As Integer
        End Structure
    End Class
End Namespace
