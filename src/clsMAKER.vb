Imports Oracle.DataAccess.Client

Namespace Global.clsMAKER
    ''' <summary>
    ''' メーカーマスタ (MAKER) of one company.
    ''' </summary>
    Public Class mclsMAKER

        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mintKaisya As Integer

        ''' <summary>
        ''' Fills the caller's table with the company's makers. Every column the caller has added is
        ''' filled from the MAKER column of the same name. True when the query ran.
        ''' </summary>
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean

            Return mobjcommDB.pfcSQL_DataTable_Fill(mcnnMate, "SELECT CD, NM FROM MAKER WHERE KAISYA = :KAISYA ORDER BY CD", mintKaisya, dtbTable, "clsMAKER")

        End Function

    End Class
End Namespace
