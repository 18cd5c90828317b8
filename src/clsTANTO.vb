Imports Oracle.DataAccess.Client

Namespace Global.clsTANTO
    ''' <summary>
    ''' 担当者マスタ (TANTO): the staff of one company, with their password and level.
    ''' </summary>
    Public Class mclsTANTO

        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mintKAISYA As Integer

        '担当者コード (key of fncTANTO_Check)
        Public mlngCD As Long
        '担当者名, パスワード (0 = none), レベル (results of fncTANTO_Check)
        Public mstrTANTO_Name As String = ""
        Public mintPassWord As Integer
        Public mintLevel As Integer

        ''' <summary>
        ''' Fills the caller's table (key CD) with the company's staff. Every column the caller has
        ''' added is filled from the TANTO column of the same name. True when the query ran.
        ''' </summary>
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean

            Return mobjcommDB.pfcSQL_DataTable_Fill(mcnnMate, "SELECT CD, NM FROM TANTO WHERE KAISYA = :KAISYA ORDER BY CD", mintKAISYA, dtbTable, "clsTANTO")

        End Function

        ''' <summary>
        ''' Looks up staff member mlngCD of company mintKAISYA. True when found, with the name,
        ''' password and level set; False when not found (name empty, password and level 0).
        ''' </summary>
        Public Function fncTANTO_Check() As Boolean

            Dim strSQL As String = "SELECT NVL(NM, ' ') AS NM, NVL(PASSWORD, 0) AS PASSWORD, NVL(LEVEL, 0) AS LVL" &
                                   " FROM TANTO WHERE KAISYA = :KAISYA AND CD = :CD"

            mstrTANTO_Name = ""
            mintPassWord = 0
            mintLevel = 0

            Try
                Using cmd As New OracleCommand(strSQL, mcnnMate)
                    cmd.Parameters.Add(New OracleParameter("KAISYA", mintKAISYA))
                    cmd.Parameters.Add(New OracleParameter("CD", mlngCD))
                    Using drd As OracleDataReader = cmd.ExecuteReader()
                        If drd.Read() = False Then Return False
                        mstrTANTO_Name = Trim(CStr(drd("NM")))
                        mintPassWord = CInt(drd("PASSWORD"))
                        mintLevel = CInt(drd("LVL"))
                    End Using
                End Using
                Return True
            Catch ex As Exception
                mobjcommDB.psbログ出力ERR("clsTANTO", strSQL, ex)
                Return False
            End Try

        End Function

    End Class
End Namespace
