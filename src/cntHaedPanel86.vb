Namespace Global.cntHaedPanel86
    Public Class cntHeadPanel86
        Inherits System.Windows.Forms.UserControl
        Public Sub mcntHP_Disp()
        End Sub
        Public Sub mcntHP_Init()
        End Sub
        Public mcntHP_NAME(200) As String
    End Class
    Public Class clsHeadPanel86
        Public Const PC_HP_TITLE_MAIN As Integer = 1
        Public Const PC_HP_TITLE_SUB As Integer = 2
        Public Const PC_HP_VERSION As Integer = 3
        Public Const PC_HP_HEAD_COMP_TITLE_1 As Integer = 4
        Public Const PC_HP_HEAD_COMP_DATA_1 As Integer = 5
        Public Const PC_HP_HEAD_COMP_TITLE_2 As Integer = 6
        Public Const PC_HP_HEAD_COMP_DATA_2 As Integer = 7
        Public Const PC_HP_HEAD_COMP_TITLE_3 As Integer = 8
        Public Const PC_HP_HEAD_COMP_DATA_3 As Integer = 9
        Public Const PC_HP_HEAD_COMP_DATA_4 As Integer = 10
    End Class
End Namespace
