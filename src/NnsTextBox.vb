Namespace Global.NnsTextBox

    ''' <summary>
    ''' 入力テキストボックス
    ''' A TextBox with the Nns* settings the designers give it. It honours NnsMaxByte (length in
    ''' Shift_JIS bytes), a numeric NnsMode (digits only; "-" with Nnsﾏｲﾅｽ, "." with NnsDecimal) and
    ''' NnsSelAll (the text is selected when the box is entered). The other settings are kept.
    ''' </summary>
    Public Class NnsTextBox
        Inherits System.Windows.Forms.TextBox

        ''' <summary>文字種（0 = 全角も可）</summary>
        Public Enum CHAR_MODE
            半角 = 1
            All_ASCII = 2
            エラーチェック無し = 3
        End Enum

        ''' <summary>入力モード（0 = 文字、それ以外は数値）</summary>
        Public Enum USE_MODE
            数値 = 1
            NUMERIC_ONLY = 2
            数値入力モード = 3
        End Enum

        Private Shared ReadOnly mencSJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsDecimal As Short
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Short
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll Then Me.SelectAll()
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled Or Char.IsControl(e.KeyChar) Then Exit Sub
            If NnsMode <> 0 Then
                If Not (Char.IsDigit(e.KeyChar) And AscW(e.KeyChar) < 128) _
                   And Not (e.KeyChar = "-"c And Nnsﾏｲﾅｽ) _
                   And Not (e.KeyChar = "."c And NnsDecimal > 0) Then
                    e.Handled = True
                    Exit Sub
                End If
            End If
            If NnsMaxByte > 0 Then
                Dim strNew As String = Me.Text.Remove(Me.SelectionStart, Me.SelectionLength).Insert(Me.SelectionStart, e.KeyChar)
                If mencSJIS.GetByteCount(strNew) > NnsMaxByte Then e.Handled = True
            End If
        End Sub

    End Class

End Namespace
