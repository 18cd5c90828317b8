Namespace Global.cntFkeyPanel

    ''' <summary>
    ''' ファンクションキーパネル
    ''' 12 keys on two pages: key numbers 1 to 12 are the first page, 13 to 24 (F1 to F12 with
    ''' Shift) the second. The form fills the mcntFP* arrays by key number and calls cntsubFP_Disp:
    ''' 1 shows page 1, 2 page 2, 5 the message line (mcntFPstrMsg), 6 the progress bar
    ''' (mcntFPintPbar(0) = maximum, (1) = value). mcntFPintF_FUNC(0) switches the whole panel on.
    ''' </summary>
    Public Class cntFkeyPanel
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Key numbers run from 1 to 24, so each per-key array below has 25 slots. Slot 0 of
        ''' mcntFPintF_FUNC is the panel-wide switch, and slot 0 of the other arrays is never shown.
        ''' </summary>
        Private Const PC_KEY_MAX As Integer = 24
        ''' <summary>
        ''' Twelve buttons serve both pages. A button's key number is its position, plus 12 while
        ''' page 2 is shown.
        ''' </summary>
        Private Const PC_PAGE_KEYS As Integer = 12

        ''' <summary>A key was clicked or cntFkey_Down_Chk passed an enabled key (1 to 24).</summary>
        Public Event cntFkey_Down(ByVal intKey As Integer)
        ''' <summary>The mouse entered (True) or left (False) the key intKey.</summary>
        Public Event cntFkey_Mouse(ByVal blnIn As Boolean, ByVal intKey As Integer)

        ''' <summary>
        ''' A key works only while both this slot and slot 0 are True. subKey_Disp also needs a
        ''' function name in mcntFPstrB_NAME before it enables the button.
        ''' </summary>
        Public mcntFPintF_FUNC(PC_KEY_MAX) As Boolean    'キー有効
        Public mcntFPstrL_NAME(PC_KEY_MAX) As String     'キー名（F1…）
        Public mcntFPstrB_NAME(PC_KEY_MAX) As String     '機能名
        Public mcntFPcolBColor(PC_KEY_MAX) As Color      '背景色
        Public mcntFPcolFColor(PC_KEY_MAX) As Color      '文字色
        ''' <summary>
        ''' Nothing here reaches the bar until cntsubFP_Disp(6) is called, and that call clamps both
        ''' values.
        ''' </summary>
        Public mcntFPintPbar(1) As Integer               '(0)最大値 (1)現在値
        Public mcntFPstrMsg As String = ""               'メッセージ

        ''' <summary>
        ''' Index 0 is never filled. The buttons are 1 to 12, and each keeps its position in Tag,
        ''' which fncKeyNo reads.
        ''' </summary>
        Private ReadOnly mbtnKey(PC_PAGE_KEYS) As Button
        Private ReadOnly mlblMsg As New Label
        Private ReadOnly mpgbBar As New ProgressBar
        ''' <summary>
        ''' Only cntsubFP_Disp modes 1 and 2 change this. It decides which half of the arrays the
        ''' buttons show and which key numbers clicks and F-keys report.
        ''' </summary>
        Private mintPage As Integer = 1

        Public Sub New()
            Dim ii As Integer
            mlblMsg.Name = "lblMsg"
            mlblMsg.AutoSize = False
            mlblMsg.TextAlign = ContentAlignment.MiddleLeft
            mlblMsg.ForeColor = Color.Blue
            mlblMsg.BorderStyle = BorderStyle.Fixed3D
            mlblMsg.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Bold)
            Me.Controls.Add(mlblMsg)
            mpgbBar.Name = "pgbBar"
            Me.Controls.Add(mpgbBar)
            ' All twelve buttons must exist before mcntFP_Init runs, because it calls subKey_Disp,
            ' which writes to every button.
            For ii = 1 To PC_PAGE_KEYS
                mbtnKey(ii) = New Button
                mbtnKey(ii).Name = "btnKey" & ii
                mbtnKey(ii).Tag = ii
                mbtnKey(ii).TabStop = False
                mbtnKey(ii).UseVisualStyleBackColor = False
                mbtnKey(ii).Font = New Font("MS UI Gothic", 9.75!, FontStyle.Bold)
                AddHandler mbtnKey(ii).Click, AddressOf subKey_Click
                AddHandler mbtnKey(ii).MouseEnter, AddressOf subKey_MouseEnter
                AddHandler mbtnKey(ii).MouseLeave, AddressOf subKey_MouseLeave
                Me.Controls.Add(mbtnKey(ii))
            Next
            Me.Size = New Size(1012, 100)
            ' Every new panel starts switched off, with empty keys, an empty message and bar, and
            ' page 1 shown.
            mcntFP_Init()
        End Sub

        ''' <summary>Clears every key, the message and the bar, and shows page 1.</summary>
        Public Sub mcntFP_Init()
            Dim ii As Integer
            For ii = 0 To PC_KEY_MAX
                mcntFPintF_FUNC(ii) = False
                mcntFPstrL_NAME(ii) = ""
                mcntFPstrB_NAME(ii) = ""
                mcntFPcolBColor(ii) = SystemColors.Control
                mcntFPcolFColor(ii) = Color.Black
            Next
            mcntFPintPbar(0) = 0
            mcntFPintPbar(1) = 0
            mcntFPstrMsg = ""
            ' Mode 1 also resets the page, so after init F1 to F12 report keys 1 to 12 unless
            ' Shift is held.
            cntsubFP_Disp(1)
            cntsubFP_Disp(5)
            cntsubFP_Disp(6)
        End Sub

        ''' <summary>
        ''' Modes other than 1, 2, 5 and 6 do nothing. The arrays reach the screen only through this
        ''' call, so a form must call it again after changing them.
        ''' </summary>
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            Select Case intMode
                Case 1, 2
                    mintPage = intMode
                    subKey_Disp()
                Case 5
                    mlblMsg.Text = mcntFPstrMsg
                Case 6
                    ' ProgressBar rejects a Value outside Minimum..Maximum, so both values are
                    ' clamped. With (0) = 100 and (1) = 150 the bar shows 100 of 100, and a
                    ' negative maximum becomes 0 with value 0.
                    Dim intMax As Integer = Math.Max(mcntFPintPbar(0), 0)
                    mpgbBar.Minimum = 0
                    mpgbBar.Maximum = intMax
                    mpgbBar.Value = Math.Min(Math.Max(mcntFPintPbar(1), 0), intMax)
            End Select
        End Sub

        ''' <summary>
        ''' Takes a key number from the form's KeyDown (F1 = 1). With Shift held, or while the
        ''' second page is shown, keys 1 to 12 become 13 to 24. An enabled key raises cntFkey_Down.
        ''' </summary>
        Public Sub cntFkey_Down_Chk(ByVal intKey As Integer)
            If intKey >= 1 And intKey <= PC_PAGE_KEYS Then
                ' Shift held on page 2 still adds 12 only once, so the result never passes 24.
                ' Numbers outside 1 to 12 pass on unchanged, and subKey_Raise drops any outside 1
                ' to 24.
                If mintPage = 2 Or (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
                    intKey = intKey + PC_PAGE_KEYS
                End If
            End If
            subKey_Raise(intKey)
        End Sub

        ''' <summary>Gives the focus to key intKey, showing its page.</summary>
        Public Sub cntsubFP_Focus(ByVal intKey As Integer)
            If intKey < 1 Or intKey > PC_KEY_MAX Then Exit Sub
            If intKey > PC_PAGE_KEYS Then
                cntsubFP_Disp(2)
            Else
                cntsubFP_Disp(1)
            End If
            ' Maps keys 13 to 24 onto buttons 1 to 12: key 17 gives (16 Mod 12) + 1 = 5, and key
            ' 12 gives 12.
            mbtnKey((intKey - 1) Mod PC_PAGE_KEYS + 1).Focus()
        End Sub

        Private Function fncKeyNo(ByVal btn As Button) As Integer
            ' Button 5 reports key 5 on page 1 and key 17 on page 2.
            Return CInt(btn.Tag) + (mintPage - 1) * PC_PAGE_KEYS
        End Function

        Private Sub subKey_Raise(ByVal intKey As Integer)
            If intKey < 1 Or intKey > PC_KEY_MAX Then Exit Sub
            ' This check ignores the function name that subKey_Disp requires, so a key switched on
            ' with an empty name still raises cntFkey_Down from the keyboard.
            If mcntFPintF_FUNC(0) And mcntFPintF_FUNC(intKey) Then
                RaiseEvent cntFkey_Down(intKey)
            End If
        End Sub

        Private Sub subKey_Click(ByVal sender As Object, ByVal e As EventArgs)
            subKey_Raise(fncKeyNo(DirectCast(sender, Button)))
        End Sub

        Private Sub subKey_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent cntFkey_Mouse(True, fncKeyNo(DirectCast(sender, Button)))
        End Sub

        Private Sub subKey_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent cntFkey_Mouse(False, fncKeyNo(DirectCast(sender, Button)))
        End Sub

        Private Sub subKey_Disp()
            Dim ii As Integer
            Dim intKey As Integer
            Dim blnOn As Boolean
            For ii = 1 To PC_PAGE_KEYS
                intKey = ii + (mintPage - 1) * PC_PAGE_KEYS
                ' A disabled button raises no Click, so this also gates mouse presses. A disabled
                ' button still shows its text when a name is set.
                blnOn = mcntFPintF_FUNC(0) And mcntFPintF_FUNC(intKey) And mcntFPstrB_NAME(intKey) <> ""
                With mbtnKey(ii)
                    If mcntFPstrB_NAME(intKey) = "" Then
                        .Text = ""
                    Else
                        ' Only the key label is trimmed, and the label and the name go on two
                        ' lines of the button.
                        .Text = Trim(mcntFPstrL_NAME(intKey)) & vbCrLf & mcntFPstrB_NAME(intKey)
                    End If
                    .Enabled = blnOn
                    If blnOn Then
                        .BackColor = mcntFPcolBColor(intKey)
                        .ForeColor = mcntFPcolFColor(intKey)
                    Else
                        .BackColor = SystemColors.Control
                        .ForeColor = SystemColors.GrayText
                    End If
                End With
            Next
        End Sub

        ''' <summary>Message line and bar on top, the keys below in three groups of four.</summary>
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            ' Controls.Add in the constructor can trigger layout before every button exists.
            ' Button 12 is created last, so once it exists all the buttons are ready.
            If mbtnKey(PC_PAGE_KEYS) Is Nothing Then Exit Sub
            Dim intW As Integer = Me.ClientSize.Width
            Dim intH As Integer = Me.ClientSize.Height
            Dim intTop As Integer = 26
            Dim intGap As Integer = 10
            ' Two 10-pixel gaps split the keys into groups of four. At the default width of 1012
            ' each key cell is (1012 - 24) \ 12 = 82 pixels, and key 5 starts at 2 + 4*82 + 10 =
            ' 340.
            Dim intKeyW As Integer = Math.Max((intW - 4 - intGap * 2) \ PC_PAGE_KEYS, 10)
            Dim ii As Integer
            ' The message takes the left two thirds and the bar the right third. At width 1012 the
            ' label is 670 wide and the bar starts at 674 with a width of 333.
            mlblMsg.SetBounds(2, 2, intW * 2 \ 3 - 4, 22)
            mpgbBar.SetBounds(intW * 2 \ 3, 4, intW \ 3 - 4, 18)
            For ii = 1 To PC_PAGE_KEYS
                ' Each button is 2 pixels narrower than its cell, which leaves a gap between
                ' buttons. The height runs from top 26 to 2 pixels above the bottom: 72 at the
                ' default height of 100, and never under 10.
                mbtnKey(ii).SetBounds(2 + (ii - 1) * intKeyW + ((ii - 1) \ 4) * intGap, intTop, intKeyW - 2, Math.Max(intH - intTop - 2, 10))
            Next
        End Sub

    End Class

    ''' <summary>ファンクションキー番号（Shift 付きは 12 を加えた番号）</summary>
    Public Class clsFkeyPanel
        ''' <summary>
        ''' These are key numbers as cntFkey_Down reports them, so they compare directly with its
        ''' intKey.
        ''' </summary>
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
        ''' <summary>
        ''' 13 is F1 with Shift, and PC_FP_F5_SHIFT 17 and PC_FP_F9_SHIFT 21 follow the same offset
        ''' of 12.
        ''' </summary>
        Public Const PC_FP_F13 As Integer = 13
        Public Const PC_FP_F5_SHIFT As Integer = 17
        Public Const PC_FP_F9_SHIFT As Integer = 21
    End Class

End Namespace
