Imports Oracle.DataAccess.Client

Namespace Global.clsSNAME
    ''' <summary>
    ''' その他名称マスタ (SNAME): named codes of one company, by kind (MAIN) and code (SUB), each
    ''' with a name and two values. Kind 999 holds the program options.
    ''' </summary>
    Public Class mclsSNAME

        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mintKaisya As Integer

        ''' <summary>Slot 0 holds the key (KAISYA, MAIN, SUB) and, after fncその他名_get, the values.</summary>
        Public mudtSNAME(0) As mclsSNAMEData

        Public Structure mclsSNAMEData
            Public mintKAISYA As Integer        '会社コード
            Public mintMAIN As Integer          '種別
            Public mlngSUB As Long              'コード
            Public mdecVALUE1 As Decimal        '値１
            Public mdecVALUE2 As Decimal        '値２
        End Structure

        ''' <summary>
        ''' Fills the caller's table (key Main + Sub) with the company's names. Every column the
        ''' caller has added is filled from the SNAME column of the same name; the name column NM is
        ''' added when the caller has not. True when the query ran.
        ''' </summary>
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean

            If dtbTable.Columns.Contains("NM") = False Then dtbTable.Columns.Add("NM", GetType(String))

            Return mobjcommDB.pfcSQL_DataTable_Fill(mcnnMate, "SELECT MAIN, SUB, NM FROM SNAME WHERE KAISYA = :KAISYA ORDER BY MAIN, SUB", mintKaisya, dtbTable, "clsSNAME")

        End Function

        ''' <summary>
        ''' Reads the row of mudtSNAME(0) (KAISYA, MAIN, SUB) and sets its VALUE1 and VALUE2. False
        ''' when there is no such row (the values are then 0) or the query failed.
        ''' </summary>
        Public Function fncその他名_get() As Boolean

            Dim strSQL As String = "SELECT NVL(VALUE1, 0) AS VALUE1, NVL(VALUE2, 0) AS VALUE2 FROM SNAME" &
                                   " WHERE KAISYA = :KAISYA AND MAIN = :MAIN AND SUB = :SUB"

            mudtSNAME(0).mdecVALUE1 = 0
            mudtSNAME(0).mdecVALUE2 = 0

            Try
                Using cmd As New OracleCommand(strSQL, mcnnMate)
                    cmd.Parameters.Add(New OracleParameter("KAISYA", mudtSNAME(0).mintKAISYA))
                    cmd.Parameters.Add(New OracleParameter("MAIN", mudtSNAME(0).mintMAIN))
                    cmd.Parameters.Add(New OracleParameter("SUB", mudtSNAME(0).mlngSUB))
                    Using drd As OracleDataReader = cmd.ExecuteReader()
                        If drd.Read() = False Then Return False
                        mudtSNAME(0).mdecVALUE1 = CDec(drd("VALUE1"))
                        mudtSNAME(0).mdecVALUE2 = CDec(drd("VALUE2"))
                    End Using
                End Using
                Return True
            Catch ex As Exception
                mobjcommDB.psbログ出力ERR("clsSNAME", strSQL, ex)
                Return False
            End Try

        End Function

    End Class
End Namespace
