Imports Oracle.DataAccess.Client

Namespace Global.clsSIIRE
    ''' <summary>
    ''' 仕入先マスタ (SIIRE) of one company.
    ''' </summary>
    Public Class mclsSIIRE

        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mintKAISYA As Integer

        ''' <summary>
        ''' Fills the caller's table with the company's suppliers. Every column the caller has added is
        ''' filled from the SIIRE column of the same name. True when the query ran.
        ''' </summary>
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean

            Return mobjcommDB.pfcSQL_DataTable_Fill(mcnnMate, "SELECT CD, NM FROM SIIRE WHERE KAISYA = :KAISYA ORDER BY CD", mintKAISYA, dtbTable, "clsSIIRE")

        End Function

    End Class
End Namespace
