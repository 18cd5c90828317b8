Namespace Global.cls画面
    Public Class mcls画面
        Public PdecZoom As Decimal
        Public PintFrmHeight As Integer
        Public PintFrmWidth As Integer
        Public PintStartPosition As Integer
        Public PintVewHeight As Integer
        Public PintVewWidth As Integer
        Public Pint画面解像度 As Integer
        Public Sub sub画面Check()
        End Sub
    End Class
End Namespace
