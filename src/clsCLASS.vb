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

            Dim strSQL As String = "SELECT CD, NM FROM CLASS WHERE KAISYA = :KAISYA ORDER BY CD"
            Dim drw As DataRow

            Try
                Using cmd As New OracleCommand(strSQL, mcnnMate)
                    cmd.Parameters.Add(New OracleParameter("KAISYA", mintKaisya))
                    Using drd As OracleDataReader = cmd.ExecuteReader()
                        dtbTable.Clear()
                        Do While drd.Read()
                            drw = dtbTable.NewRow()
                            For Each col As DataColumn In dtbTable.Columns
                                drw(col) = drd(col.ColumnName)
                            Next
                            dtbTable.Rows.Add(drw)
                        Loop
                    End Using
                End Using
                Return True
            Catch ex As Exception
                mobjcommDB.psbログ出力ERR("clsCLASS", strSQL, ex)
                Return False
            End Try

        End Function

    End Class
End Namespace
