' Checks a product line's supplier and prices against the row stored for its store and JAN in
' gdtbSyohn, and sets the department and sales-tax values for the line. The check saves the stored
' values in shared globals and copies them into the line wherever the item flag is not 1. It
' returns True only when a value differs and the supplier is above zero. The tax routine fills
' gintTaxBumon and gintTaxUKubn from the line, or with 0 and 9.
Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form

#Region "メソッド"
    '最終仕入チェック処理
    Private Function FncLastSiire_Check(ByVal intLine As Integer, ByVal intTenpo As Integer, _
                                       ByVal lngJAN As Long) As Boolean
        Dim blnReturn As Boolean = True
        Dim Key(1) As Object

        Dim FindRow As DataRow

        Key(0) = intTenpo
        Key(1) = lngJAN

        ' Find requires gdtbSyohn's primary key to be store then JAN; a missing row returns True,
        ' leaving the globals and the line unchanged.
        FindRow = gdtbSyohn.Rows.Find(Key)
        If FindRow Is Nothing Then
            Return blnReturn
        End If

        gintSIIRE_Old = CInt(FindRow.Item("SIIRE"))

        gdecDkin_Old = CDec(FindRow.Item("DKIN"))
        gdecDkins_Old = CDec(FindRow.Item("DKINS"))

        'VER 4.9追加↓--------------------------------------------------
        '仕入先
        If (gudt項目Data(32).intFlag <> 1) Then
            gudtSYOHN(intLine).mintSIIRE = gintSIIRE_Old
        End If

        '掛単価
        If (gudt項目Data(35).intFlag <> 1) Then
            ' Unit prices are only overwritten when the array also marks the item as not valid.
            If gobjSyohn配列.mbln有効(35) = False Then
                gudtSYOHN(intLine).mdecDKINS = gdecDkins_Old
            End If
        End If
        '売単価
        If (gudt項目Data(36).intFlag <> 1) Then
            If gobjSyohn配列.mbln有効(36) = False Then
                gudtSYOHN(intLine).mdecDKIN = gdecDkin_Old
            End If
        End If
        'VER 4.9追加↑--------------------------------------------------

        '価格１，掛価(標準)，売単価の最終仕入時の値を保持
        '価格１，掛価、売単価自動計算でGETした内容も比較する
        If (gudtSYOHN(intLine).mintSIIRE = gintSIIRE_Old And
            gudtSYOHN(intLine).mdecDKINS = gdecDkins_Old And
            gudtSYOHN(intLine).mdecDKIN = gdecDkin_Old) Then

            ' Example: stored supplier 5, prices 80 and 120, line copied from them, so all match
            ' and the result is False.
            blnReturn = False

        ElseIf gudtSYOHN(intLine).mintSIIRE > 0 Then
            blnReturn = True

        Else
            '価格１，掛価、売単価＆セットデータ以外の場合は最終仕入時の値を戻す
            blnReturn = False

        End If


        Return blnReturn


    End Function

    '課税区分,部門の設定処理
    Private Sub SubBumonTaxkubn_Get_Insert(ByVal intLine As Integer)
        '画面にデータがあればそれを採用する

        '部門コード
        If gudt項目Data(8).intFlag = 1 Then
            gintTaxBumon = gudtSYOHN(intLine).mintBUMON
        Else
            gintTaxBumon = 0
        End If

        '売上課税区分
        If gudt項目Data(15).intFlag = 1 Then
            gintTaxUKubn = gudtSYOHN(intLine).mintURITAX
        Else
            ' Without a screen value the tax class falls back to 9.
            gintTaxUKubn = 9
        End If

    End Sub


#End Region

End Class
