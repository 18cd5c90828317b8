Imports Oracle.DataAccess.Client

Namespace Global.clsSYSTM
    Public Class mclsSYSTM
        Public Function fncシステム_get() As Boolean
        End Function
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtSYSTM(0) As mclsSYSTMData
        Public Sub subシステム_Clear_All()
        End Sub
        Public Structure mclsSYSTMData
            Public mintKAISYA As Integer
            Public mintHASU As Integer
        End Structure
    End Class
End Namespace
