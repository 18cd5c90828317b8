Imports Oracle.DataAccess.Client

Namespace Global.clsCLASS
    ''' <summary>
    ''' クラスマスタ (CLASS) of one company.
    ''' </summary>
    Public Class mclsCLASS

        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mintKaisya As Integer

        ''' <summary>
        ''' Fills the caller's table with the company's classes. Every column the caller has added is
        ''' filled from the CLASS column of the same name. True when the query ran.
        ''' </summary>
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean

            Return mobjcommDB.pfcSQL_DataTable_Fill(mcnnMate, "SELECT CD, NM FROM CLASS WHERE KAISYA = :KAISYA ORDER BY CD", mintKaisya, dtbTable, "clsCLASS")

        End Function

    End Class
End Namespace
