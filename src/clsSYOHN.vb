Imports Oracle.DataAccess.Client

Namespace Global.clsSYOHN
    ''' <summary>
    ''' 商品マスタ (SYOHN): one product of one store, and the automatic product code.
    ''' </summary>
    Public Class ProductDb

        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mintKaisya As Integer

        ''' <summary>
        ''' 有効項目: one flag per item number of the definition (indexes up to 121), True when the
        ''' item takes part in the product master.
        ''' </summary>
        Public mbln有効(200) As Boolean

        ''' <summary>Slot 0 holds the key (KAISYA, TENPO, CD) and, after fnc商品_get, the row.</summary>
        Public mudtSYOHN(0) As ProductDbData

        Public Structure ProductDbData
            Public mintKAISYA As Integer        '会社コード
            Public mintTENPO As Integer         '店舗コード
            Public mlngCD As Long               '商品コード
            Public mintBUMON As Integer         '部門コード
            Public mintURITAX As Integer        '売上税区分
        End Structure

        '自動発番の商品コードは JAN (13桁): ヘッド + 連番 + チェックデジット
        Private Const JAN_KETA As Integer = 13

        ''' <summary>Clears slot 0, key included.</summary>
        Public Sub sub商品_Clear_All()
            ReDim mudtSYOHN(0)
        End Sub

        ''' <summary>
        ''' Reads the product of mudtSYOHN(0) (KAISYA, TENPO, CD) into slot 0. False when the store
        ''' has no such product or the query failed.
        ''' </summary>
        Public Function fnc商品_get() As Boolean

            Dim strSQL As String = "SELECT NVL(BUMON, 0) AS BUMON, NVL(URITAX, 0) AS URITAX FROM SYOHN" &
                                   " WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND CD = :CD"

            Try
                Using cmd As New OracleCommand(strSQL, mcnnMate)
                    cmd.Parameters.Add(New OracleParameter("KAISYA", mudtSYOHN(0).mintKAISYA))
                    cmd.Parameters.Add(New OracleParameter("TENPO", mudtSYOHN(0).mintTENPO))
                    cmd.Parameters.Add(New OracleParameter("CD", mudtSYOHN(0).mlngCD))
                    Using drd As OracleDataReader = cmd.ExecuteReader()
                        If drd.Read() = False Then Return False
                        mudtSYOHN(0).mintBUMON = CInt(drd("BUMON"))
                        mudtSYOHN(0).mintURITAX = CInt(drd("URITAX"))
                    End Using
                End Using
                Return True
            Catch ex As Exception
                mobjcommDB.psbログ出力ERR("clsSYOHN", strSQL, ex)
                Return False
            End Try

        End Function

        ''' <summary>
        ''' Next automatic product code of company mintKaisya: a 13-digit JAN made of the head
        ''' digits (intHead, none when 0), a serial number filling the first 12 digits and the check
        ''' digit. The serial goes on from the last one given (JANKANRI) and from the highest code of
        ''' the head already in the product master. 0 when no code can be given.
        ''' </summary>
        Public Function FncAuto_JAN_Get(ByVal intHead As Integer) As Long

            Dim intRenKeta As Integer           '連番の桁数
            Dim lngBase As Long                 'ヘッド部 (12桁の先頭)
            Dim lngRenMax As Long               '連番の上限
            Dim lngRen As Long                  '連番
            Dim lngLast As Long
            Dim strSQL As String = ""

            If intHead < 0 Then Return 0
            If intHead = 0 Then
                intRenKeta = JAN_KETA - 1
            Else
                intRenKeta = JAN_KETA - 1 - CStr(intHead).Length
            End If
            If intRenKeta < 1 Then Return 0
            lngRenMax = CLng(10 ^ intRenKeta) - 1
            lngBase = CLng(intHead) * (lngRenMax + 1)

            Try
                '払出し済みの最終連番
                strSQL = "SELECT NVL(MAX(SEQ), 0) FROM JANKANRI WHERE KAISYA = :KAISYA AND HEAD = :HEAD"
                Using cmd As New OracleCommand(strSQL, mcnnMate)
                    cmd.Parameters.Add(New OracleParameter("KAISYA", mintKaisya))
                    cmd.Parameters.Add(New OracleParameter("HEAD", intHead))
                    lngRen = CLng(cmd.ExecuteScalar())
                End Using

                '商品マスタにあるこのヘッドの最大コード
                strSQL = "SELECT NVL(MAX(CD), 0) FROM SYOHN WHERE KAISYA = :KAISYA AND CD BETWEEN :CD_FROM AND :CD_TO"
                Using cmd As New OracleCommand(strSQL, mcnnMate)
                    cmd.Parameters.Add(New OracleParameter("KAISYA", mintKaisya))
                    cmd.Parameters.Add(New OracleParameter("CD_FROM", lngBase * 10))
                    cmd.Parameters.Add(New OracleParameter("CD_TO", (lngBase + lngRenMax) * 10 + 9))
                    lngLast = CLng(cmd.ExecuteScalar())
                End Using
                If lngLast > 0 AndAlso (lngLast \ 10) - lngBase > lngRen Then lngRen = (lngLast \ 10) - lngBase

                lngRen = lngRen + 1
                If lngRen > lngRenMax Then Return 0

                strSQL = "UPDATE JANKANRI SET SEQ = :SEQ WHERE KAISYA = :KAISYA AND HEAD = :HEAD"
                Using cmd As New OracleCommand(strSQL, mcnnMate)
                    cmd.Parameters.Add(New OracleParameter("SEQ", lngRen))
                    cmd.Parameters.Add(New OracleParameter("KAISYA", mintKaisya))
                    cmd.Parameters.Add(New OracleParameter("HEAD", intHead))
                    If cmd.ExecuteNonQuery() = 0 Then
                        cmd.CommandText = "INSERT INTO JANKANRI (KAISYA, HEAD, SEQ) VALUES (:KAISYA, :HEAD, :SEQ)"
                        strSQL = cmd.CommandText
                        cmd.ExecuteNonQuery()
                    End If
                End Using
            Catch ex As Exception
                mobjcommDB.psbログ出力ERR("clsSYOHN", strSQL, ex)
                Return 0
            End Try

            Return (lngBase + lngRen) * 10 + FncCheckDigit(lngBase + lngRen)

        End Function

        ''' <summary>JAN check digit (modulus 10, weights 3 and 1 from the right) of a 12-digit body.</summary>
        Private Function FncCheckDigit(ByVal lngBody As Long) As Integer

            Dim intSum As Integer = 0
            Dim intI As Integer

            For intI = 1 To JAN_KETA - 1
                If intI Mod 2 = 1 Then
                    intSum = intSum + CInt(lngBody Mod 10) * 3
                Else
                    intSum = intSum + CInt(lngBody Mod 10)
                End If
                lngBody = lngBody \ 10
            Next

            Return (10 - intSum Mod 10) Mod 10

        End Function

    End Class
End Namespace
