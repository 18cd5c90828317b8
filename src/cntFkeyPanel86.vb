Namespace Global.cntFkeyPanel86

    ''' <summary>ファンクションキーパネル（86 版）: the same panel as cntFkeyPanel.cntFkeyPanel.</summary>
    Public Class cntFkeyPanel86
        Inherits Global.cntFkeyPanel.cntFkeyPanel
    End Class

    ''' <summary>The same key numbers as cntFkeyPanel.clsFkeyPanel.</summary>
    Public Class clsFkeyPanel
        Inherits Global.cntFkeyPanel.clsFkeyPanel
    End Class

End Namespace
