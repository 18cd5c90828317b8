Namespace Global.cls画面

    ''' <summary>
    ''' 画面サイズ
    ''' sub画面Check turns the screen resolution setting Pint画面解像度 (the screen width in pixels,
    ''' e.g. 1024, 1280, 1920; 0 = the size the forms were designed for) into the size and start
    ''' position of a form and the size and zoom of its report viewer.
    ''' </summary>
    Public Class mcls画面
        Public Pint画面解像度 As Integer
        Public PintStartPosition As Integer     '0 = 画面中央, 1 = 左上隅
        Public PintFrmWidth As Integer
        Public PintFrmHeight As Integer
        Public PintVewWidth As Integer
        Public PintVewHeight As Integer
        Public PdecZoom As Decimal

        Public Sub sub画面Check()
            Select Case Pint画面解像度
                Case Is <= 0                    '設計時の大きさ
                    PintStartPosition = 0
                    PintFrmWidth = 1008
                    PintFrmHeight = 755
                    PdecZoom = 1D
                Case Is <= 1024                 '1024×768：画面いっぱい
                    PintStartPosition = 1
                    PintFrmWidth = 1024
                    PintFrmHeight = 738
                    PdecZoom = 1D
                Case Is <= 1366                 '1280×1024 など
                    PintStartPosition = 1
                    PintFrmWidth = 1280
                    PintFrmHeight = 738
                    PdecZoom = 1.25D
                Case Else                       '1920×1080 など
                    PintStartPosition = 0
                    PintFrmWidth = 1600
                    PintFrmHeight = 1000
                    PdecZoom = 1.5D
            End Select
            '枠とタイトルバーを除いた大きさ
            PintVewWidth = PintFrmWidth - 16
            PintVewHeight = PintFrmHeight - 39
        End Sub
    End Class

End Namespace
