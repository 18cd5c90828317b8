Namespace Global.cntFkeyPanel86
    Public Class cntFkeyPanel86
        Inherits System.Windows.Forms.UserControl
        Public Event cntFkey_Down(ByVal p0 As Integer)
        Public Sub cntFkey_Down_Chk(ByVal p0 As Integer)
        End Sub
        Public Sub cntsubFP_Disp(ByVal p0 As Integer)
        End Sub
        Public Sub mcntFP_Init()
        End Sub
        Public mcntFPcolBColor(200) As Color
        Public mcntFPcolFColor(200) As Color
        Public mcntFPintF_FUNC(200) As Boolean
        Public mcntFPstrB_NAME(200) As String
        Public mcntFPstrL_NAME(200) As String
    End Class
    Public Class clsFkeyPanel
        Inherits Global.cntFkeyPanel.clsFkeyPanel
    End Class
End Namespace
