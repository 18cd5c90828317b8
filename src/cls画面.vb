Namespace Global.cls画面

    ''' <summary>
    ''' 画面サイズ
    ''' sub画面Check turns the screen resolution setting Pint画面解像度 into the size and start
    ''' position of a form and the size and zoom of its report viewer. The setting is a class
    ''' (1 = 1024×768, 2 = 1280×1024, 3 = 1920×1080) or a screen width in pixels (1024, 1280,
    ''' 1920 ...); 0 keeps the size the forms were designed for.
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
            Dim int区分 As Integer = Pint画面解像度
            If Pint画面解像度 >= 640 Then
                Select Case Pint画面解像度
                    Case Is <= 1024 : int区分 = 1
                    Case Is <= 1366 : int区分 = 2
                    Case Else : int区分 = 3
                End Select
            End If
            Select Case int区分
                Case 1                          '1024×768：画面いっぱい
                    PintStartPosition = 1
                    PintFrmWidth = 1024
                    PintFrmHeight = 738
                    PdecZoom = 1D
                Case 2                          '1280×1024
                    PintStartPosition = 1
                    PintFrmWidth = 1280
                    PintFrmHeight = 984
                    PdecZoom = 1.25D
                Case 3                          '1920×1080
                    PintStartPosition = 0
                    PintFrmWidth = 1600
                    PintFrmHeight = 1000
                    PdecZoom = 1.5D
                Case Else                       '設計時の大きさ
                    PintStartPosition = 0
                    PintFrmWidth = 1008
                    PintFrmHeight = 755
                    PdecZoom = 1D
            End Select
            '枠とタイトルバーを除いた大きさ
            PintVewWidth = PintFrmWidth - 16
            PintVewHeight = PintFrmHeight - 39
        End Sub
    End Class

End Namespace
