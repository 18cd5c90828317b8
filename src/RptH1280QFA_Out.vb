''' <summary>
''' エラーリスト（帳票）
''' The error list that mFrmRptPrint previews, prints and writes to PDF: the title gHeaderTitle,
''' the column heads of gudt帳票ヘッダー項目Data(0), and one line per row of gudtSYOHN with an
''' error, laid out as fncCSV_Write_Title / fncCSV_Write_Item lay out the error CSV.
''' </summary>
Public Class RptH1280QFA_Out
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Function ReportTitle() As String
        Return gHeaderTitle
    End Function

    Protected Overrides Function ReportHeads() As String()
        Dim lstHead As New List(Of String)

        With gudt帳票ヘッダー項目Data(0)
            lstHead.Add(.mstrHeaderNm1)
            ' The same flags as the rows, so heads and columns stay in line.
            If gudt項目Data(2).intFlag = 1 Then lstHead.Add(.mstrHeaderNm2)
            If gudt項目Data(8).intFlag = 1 Then lstHead.Add(.mstrHeaderNm3)
            lstHead.Add(.mstrHeaderNm4)
            lstHead.Add(.mstrHeaderNm5)
            lstHead.Add(.mstrHeaderNm6)
        End With

        Return lstHead.ToArray()
    End Function

    Protected Overrides Function ReportRows() As IEnumerable(Of String())
        Dim lstRows As New List(Of String())
        Dim lstItem As List(Of String)

        ' Before the first CSV read there are no rows.
        If gudtSYOHN Is Nothing Then Return lstRows

        For i As Integer = 1 To gudtSYOHN.Length - 1
            With gudtSYOHN(i)
                If 0 <> .mintERR Then
                    lstItem = New List(Of String)
                    lstItem.Add(Format(i, "#0"))
                    If gudt項目Data(2).intFlag = 1 Then lstItem.Add(Format(.mintTENPO, "#0"))
                    If gudt項目Data(8).intFlag = 1 Then lstItem.Add(Format(.mintBUMON, "#0"))
                    lstItem.Add(Format(.mlngCD, "#0"))
                    lstItem.Add(.mstrNM)
                    'エラー内容
                    lstItem.Add(.mstrErr)
                    lstRows.Add(lstItem.ToArray())
                End If
            End With
        Next

        Return lstRows
    End Function

End Class
