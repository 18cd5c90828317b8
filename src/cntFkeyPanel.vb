Namespace Global.cntFkeyPanel
    Public Class cntFkeyPanel
        Inherits System.Windows.Forms.UserControl
        Public Event cntFkey_Down(ByVal p0 As Integer)
        Public Event cntFkey_Mouse(ByVal p0 As Boolean, ByVal p1 As Integer)
        Public Sub cntFkey_Down_Chk(ByVal p0 As Integer)
        End Sub
        Public Sub cntsubFP_Disp(ByVal p0 As Integer)
        End Sub
        Public Sub cntsubFP_Focus(ByVal p0 As Integer)
        End Sub
        Public Sub mcntFP_Init()
        End Sub
        Public mcntFPcolBColor(200) As Color
        Public mcntFPcolFColor(200) As Color
        Public mcntFPintF_FUNC(200) As Boolean
        Public mcntFPintPbar(200) As Integer
        Public mcntFPstrB_NAME(200) As String
        Public mcntFPstrL_NAME(200) As String
        Public mcntFPstrMsg As String
    End Class
    Public Class clsFkeyPanel
        Public Const PC_FP_F1 As Integer = 1
        Public Const PC_FP_F3 As Integer = 3
        Public Const PC_FP_F5 As Integer = 5
        Public Const PC_FP_F6 As Integer = 6
        Public Const PC_FP_F7 As Integer = 7
        Public Const PC_FP_F8 As Integer = 8
        Public Const PC_FP_F9 As Integer = 9
        Public Const PC_FP_F10 As Integer = 10
        Public Const PC_FP_F11 As Integer = 11
        Public Const PC_FP_F12 As Integer = 12
        Public Const PC_FP_F13 As Integer = 13
        Public Const PC_FP_F5_SHIFT As Integer = 17
        Public Const PC_FP_F9_SHIFT As Integer = 21
    End Class
End Namespace
