Imports Oracle.DataAccess.Client

Namespace Global.clsHINBAN
    ''' <summary>
    ''' 品番マスタ (HINBAN): the item numbers of each maker of one company.
    ''' </summary>
    Public Class mclsHINBAN

        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mintKAISYA As Integer

        ''' <summary>
        ''' Fills the caller's table (key MAKER + HINBAN) with the company's item numbers. Every
        ''' column the caller has added is filled from the HINBAN column of the same name. True when
        ''' the query ran.
        ''' </summary>
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean

            Return mobjcommDB.pfcSQL_DataTable_Fill(mcnnMate, "SELECT MAKER, HINBAN FROM HINBAN WHERE KAISYA = :KAISYA ORDER BY MAKER, HINBAN", mintKAISYA, dtbTable, "clsHINBAN")

        End Function

    End Class
End Namespace
