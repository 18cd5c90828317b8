Namespace Global.cntHaedPanel86

    ''' <summary>ヘッダーパネル（86 版）: the same panel as cntHaedPanel.cntHeadPanel.</summary>
    Public Class cntHeadPanel86
        Inherits Global.cntHaedPanel.cntHeadPanel
    End Class

    ''' <summary>
    ''' Indexes of cntHeadPanel.mcntHP_NAME. Index 0 is the main title, which is how the forms
    ''' without these names (FrmH1280QFA_変更, FrmH1280QFA_設定) set it.
    ''' </summary>
    Public Class clsHeadPanel86
        Public Const PC_HP_TITLE_MAIN As Integer = 0            'タイトル
        Public Const PC_HP_TITLE_SUB As Integer = 1             'サブタイトル（プログラムID）
        Public Const PC_HP_VERSION As Integer = 2               'バージョン
        Public Const PC_HP_HEAD_COMP_TITLE_1 As Integer = 3
        Public Const PC_HP_HEAD_COMP_DATA_1 As Integer = 4
        Public Const PC_HP_HEAD_COMP_TITLE_2 As Integer = 5
        Public Const PC_HP_HEAD_COMP_DATA_2 As Integer = 6
        Public Const PC_HP_HEAD_COMP_TITLE_3 As Integer = 7
        Public Const PC_HP_HEAD_COMP_DATA_3 As Integer = 8
        Public Const PC_HP_HEAD_COMP_DATA_4 As Integer = 9
    End Class

End Namespace
