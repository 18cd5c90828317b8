Namespace Global.cls共通
    ''' <summary>
    ''' 消費税計算: a price without tax (mdecTAXOutData) and the same price with tax (mdecTAXInData) at
    ''' mintTAX percent. The tax is rounded at mintInKeta decimal places as mintInType (the system's
    ''' 端数処理) says: 0 切捨て, 1 四捨五入, 2 切上げ (towards or away from zero; any other value
    ''' truncates). The price with tax is the price without tax plus that tax, so one price goes to
    ''' the other and back.
    ''' </summary>
    Public Class mclsTAX

        Public mdecTAXInData As Decimal         '税込金額
        Public mdecTAXOutData As Decimal        '税抜金額
        Public mintInKeta As Integer            '小数桁数
        Public mintInType As Integer            '端数処理 0:切捨て 1:四捨五入 2:切上げ
        Public mintTAX As Integer               '税率 (%)

        ''' <summary>税込計算: mdecTAXInData from mdecTAXOutData.</summary>
        Public Sub subTAXIN()
            mdecTAXInData = mdecTAXOutData + FncHasu(mdecTAXOutData * mintTAX / 100D)
        End Sub

        ''' <summary>税抜計算: mdecTAXOutData from mdecTAXInData.</summary>
        Public Sub subTAXOut()
            mdecTAXOutData = mdecTAXInData - FncHasu(mdecTAXInData * mintTAX / (100D + mintTAX))
        End Sub

        Private Function FncHasu(ByVal decTax As Decimal) As Decimal

            Dim decKeta As Decimal = 1D
            Dim intI As Integer

            For intI = 1 To mintInKeta
                decKeta = decKeta * 10D
            Next

            Select Case mintInType
                Case 1
                    Return Math.Round(decTax, Math.Max(mintInKeta, 0), MidpointRounding.AwayFromZero)
                Case 2
                    Return Math.Sign(decTax) * Math.Ceiling(Math.Abs(decTax) * decKeta) / decKeta
                Case Else
                    Return Math.Truncate(decTax * decKeta) / decKeta
            End Select

        End Function

    End Class
    Public Class mFrmPassWord
        Inherits System.Windows.Forms.Form

        Public mintPassWord As Integer

        Private ReadOnly mlblMsg As New Label
        Private ReadOnly mtxtPassWord As New TextBox
        Private ReadOnly mbtnOK As New Button
        Private ReadOnly mbtnCancel As New Button

        Public Sub New()
            Me.Text = "パスワード入力"
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ShowInTaskbar = False
            Me.ClientSize = New Size(300, 120)
            Me.Font = New Font("MS UI Gothic", 11.25!)

            mlblMsg.Text = "パスワードを入力してください。"
            mlblMsg.SetBounds(16, 12, 270, 22)
            mtxtPassWord.Name = "txtPassWord"
            mtxtPassWord.PasswordChar = "*"c
            mtxtPassWord.MaxLength = 9
            mtxtPassWord.SetBounds(16, 40, 268, 24)
            mbtnOK.Name = "btnOK"
            mbtnOK.Text = "OK"
            mbtnOK.SetBounds(110, 78, 84, 30)
            mbtnCancel.Name = "btnCancel"
            mbtnCancel.Text = "キャンセル"
            mbtnCancel.SetBounds(200, 78, 84, 30)
            Me.Controls.AddRange(New Control() {mlblMsg, mtxtPassWord, mbtnOK, mbtnCancel})
            Me.AcceptButton = mbtnOK
            Me.CancelButton = mbtnCancel
            AddHandler mtxtPassWord.KeyPress, AddressOf subPassWord_KeyPress
            AddHandler mbtnOK.Click, AddressOf subOK_Click
            AddHandler mbtnCancel.Click, AddressOf subCancel_Click
        End Sub

        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Me.Visible Then
                mintPassWord = 0
                mtxtPassWord.Text = ""
                Me.ActiveControl = mtxtPassWord
            End If
        End Sub

        '数字だけを受け付ける
        Private Sub subPassWord_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) And Not (e.KeyChar >= "0"c And e.KeyChar <= "9"c) Then e.Handled = True
        End Sub

        Private Sub subOK_Click(ByVal sender As Object, ByVal e As EventArgs)
            mintPassWord = CInt(Val(mtxtPassWord.Text))
            Me.DialogResult = DialogResult.OK
        End Sub

        Private Sub subCancel_Click(ByVal sender As Object, ByVal e As EventArgs)
            mintPassWord = 0
            Me.DialogResult = DialogResult.Cancel
        End Sub

    End Class
    ''' <summary>
    ''' ＪＡＮ管理: the program holds one (gobjJan) and uses none of its members; the automatic product
    ''' code comes from clsSYOHN.ProductDb.FncAuto_JAN_Get.
    ''' </summary>
    Public Class mClsＪＡＮ管理
    End Class
End Namespace
