Namespace Global.cntHaedPanel
    Public Class cntHeadPanel
        Inherits System.Windows.Forms.UserControl
        Public Sub mcntHP_Disp()
        End Sub
        Public Sub mcntHP_Init()
        End Sub
        Public mcntHP_NAME(200) As String
    End Class
End Namespace
