Imports Oracle.DataAccess.Client

Namespace Global.clsTENPO
    ''' <summary>
    ''' 店舗マスタ (TENPO) of one company.
    ''' </summary>
    Public Class mclsTENPO

        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mintKAISYA As Integer

        ''' <summary>
        ''' Fills the caller's table with the company's stores. Every column the caller has added is
        ''' filled from the TENPO column of the same name. True when the query ran.
        ''' </summary>
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean

            Return mobjcommDB.pfcSQL_DataTable_Fill(mcnnMate, "SELECT CD, NM FROM TENPO WHERE KAISYA = :KAISYA ORDER BY CD", mintKAISYA, dtbTable, "clsTENPO")

        End Function

    End Class
End Namespace
