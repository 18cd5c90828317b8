Imports Oracle.DataAccess.Client

Namespace Global.clsSYSTM
    ''' <summary>
    ''' システムマスタ (SYSTM): one row per company.
    ''' </summary>
    Public Class mclsSYSTM

        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB

        ''' <summary>Slot 0 holds the key (KAISYA) and, after fncシステム_get, the row.</summary>
        Public mudtSYSTM(0) As mclsSYSTMData

        Public Structure mclsSYSTMData
            Public mintKAISYA As Integer        '会社コード
            Public mintHASU As Integer          '端数処理 (0 切捨て, 1 四捨五入, 2 切上げ)
        End Structure

        ''' <summary>Clears slot 0, key included.</summary>
        Public Sub subシステム_Clear_All()
            ReDim mudtSYSTM(0)
        End Sub

        ''' <summary>
        ''' Reads the system row of company mudtSYSTM(0).mintKAISYA into slot 0. False when the
        ''' company has no row or the query failed.
        ''' </summary>
        Public Function fncシステム_get() As Boolean

            Dim strSQL As String = "SELECT NVL(HASU, 0) AS HASU FROM SYSTM WHERE KAISYA = :KAISYA"

            Try
                Using cmd As New OracleCommand(strSQL, mcnnMate)
                    cmd.Parameters.Add(New OracleParameter("KAISYA", mudtSYSTM(0).mintKAISYA))
                    Using drd As OracleDataReader = cmd.ExecuteReader()
                        If drd.Read() = False Then Return False
                        mudtSYSTM(0).mintHASU = CInt(drd("HASU"))
                    End Using
                End Using
                Return True
            Catch ex As Exception
                mobjcommDB.psbログ出力ERR("clsSYSTM", strSQL, ex)
                Return False
            End Try

        End Function

    End Class
End Namespace
