Namespace Global.cls共通
    Public Class mclsTAX
        Public mdecTAXInData As Decimal
        Public mdecTAXOutData As Decimal
        Public mintInKeta As Integer
        Public mintInType As Integer
        Public mintTAX As Integer
        Public Sub subTAXIN()
        End Sub
        Public Sub subTAXOut()
        End Sub
    End Class
    Public Class mFrmPassWord
        Inherits System.Windows.Forms.Form
        Public mintPassWord As Integer
    End Class
    Public Class mClsＪＡＮ管理
    End Class
End Namespace
