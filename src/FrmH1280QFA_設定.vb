' Provides the settings screen for the product CSV import. When shown, it sets up the header and
' function-key panels, then requires the super password and closes on a mismatch. F1 to F12
' presses are forwarded to the function panel by key number. The panel's cntFkey_Down event is
' handled here, where only F1 acts, by closing the form.
Partial Public Class FrmH1280QFA_設定
    ''' <summary>
    ''' Filled once in Shown from each key's enabled flag; key presses in this form do not update
    ''' it.
    ''' </summary>
    Private Fkey(24) As Boolean     'F1～F24キーの押下を示す

    ''' <summary>
    ''' These numbers match the key offsets computed in KeyDown; for example, F12 gives 12.
    ''' </summary>
    Const F終了 As Integer = 1
    Const F中止 As Integer = 3
    Const F実行 As Integer = 12

    ''' <summary>
    ''' 処 理 名　：  初期処理サブルーチン
    ''' </summary>
    ''' <param name="sender">イベント発生源</param>
    ''' <param name="e">イベント発生原因</param>
    ''' <remarks></remarks>
    Private Sub FrmH1280QFA_設定_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Dim i As Integer

        'ファンクションキー
        Call CntHP.mcntHP_Init()
        Call CntFP.mcntFP_Init()

        CntHP.mcntHP_NAME(0) = "商品ＣＳＶ取込　設定"
        CntHP.mcntHP_Disp()

        CntFP.mcntFPintF_FUNC(0) = True

        CntFP.mcntFPintF_FUNC(F終了) = True
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(F終了) = Color.Black

        CntFP.mcntFPintF_FUNC(F中止) = True
        CntFP.mcntFPstrL_NAME(F中止) = "F3"
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPcolBColor(F中止) = Color.LightPink
        CntFP.mcntFPcolFColor(F中止) = Color.Red

        CntFP.mcntFPintF_FUNC(F実行) = True
        CntFP.mcntFPstrL_NAME(F実行) = "F12"
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F実行) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F実行) = Color.DarkGreen
        ' The snapshot is taken after F1, F3 and F12 are enabled, so Fkey(1), Fkey(3) and Fkey(12)
        ' reflect those settings.
        For i = 1 To 24
            Fkey(i) = CntFP.mcntFPintF_FUNC(i)
        Next
        CntFP.cntsubFP_Disp(1)

        'パスワードチェック
        sub処理開始()

    End Sub

    ''' <summary>
    ''' 機能 :キー押下処理
    ''' </summary>
    ''' <param name="sender">イベント発生源</param>
    ''' <param name="e">イベント発生原因</param>
    ''' <remarks></remarks>
    Private Sub FrmH1280QFA_設定_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F12 Then
            ' Keys.F1 to Keys.F12 are consecutive values, so subtracting Keys.F1 and adding 1
            ' yields 1 to 12. For example, F3 (114) gives 114 - 112 + 1 = 3, which is F中止.
            CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
        End If
    End Sub

    ''' <summary>
    ''' 機能 : キーアップ処理
    ''' </summary>
    ''' <param name="sender">イベント発生源</param>
    ''' <param name="e">イベント発生原因</param>
    ''' <remarks></remarks>
    Private Sub FrmH1280QFA_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

    End Sub

    ''' <summary>
    ''' 処 理 名　：キーダウンイベント
    '''              F1,F3,F12キーが押されたときに呼ばれます
    ''' </summary>
    ''' <param name="e">キーイベントパラメタ</param>
    ''' <remarks></remarks>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down

        Select Case e
            Case F終了
                Me.Close()
            Case F中止
            Case F実行

        End Select

    End Sub

    '----------------------------------------------------------------------------------------------------------
    '機能      : スタートアップ処理
    '----------------------------------------------------------------------------------------------------------
    '引数      : なし
    '戻り値    : なし
    '----------------------------------------------------------------------------------------------------------
    '備考      : なし
    '----------------------------------------------------------------------------------------------------------
    Private Sub sub処理開始()
        'パスワード入力画面起動
        gobjPassWord.ShowDialog()
        ' The password is compared only after the modal dialog closes. On a mismatch the form
        ' closes from inside its own Shown handler, after the function keys have already been
        ' displayed.
        If Not gobjPassWord.mintPassWord = gintIniSuperPassWord Then
            MsgBox("パスワードが違います。処理を終了します。")
            Me.Close()
        End If
    End Sub

End Class
