Imports Oracle.DataAccess.Client

Namespace Global.Frm店舗選択
    Public Class mFrm店舗選択
        Inherits System.Windows.Forms.Form
        Public gobjcommDB As clsCommDB.mclsCommDB
        Public mblnOutFlag As Boolean
        Public mcnnMate As OracleConnection
        Public mintGroup_S As Integer
        Public mintTenpo_E As Integer
        Public mintTenpo_Max As Integer
        Public mint店舗選択 As Integer
        Public mstr名称 As String
        Public mudtTENPO_SET(0) As mFrm店舗選択Data
        Public Sub subProc_Ｇ全解除()
        End Sub
        Public Structure mFrm店舗選択Data
            Public blnTSEL As Boolean
            Public strTNM As String
            Public intCd As Integer
        End Structure
    End Class
End Namespace
