Namespace Global.NnsTextBox
    Public Class NnsTextBox
        Inherits System.Windows.Forms.TextBox
        Public NnsCharMode As CHAR_MODE
        Public NnsDecimal As Short
        Public NnsDefault As String
        Public NnsErrValue As Boolean
        Public NnsExitCheck As Boolean
        Public NnsFormat As String
        Public NnsMaxByte As Short
        Public NnsMaxValue As Decimal
        Public NnsMinValue As Decimal
        Public NnsMode As USE_MODE
        Public NnsMsg As String
        Public NnsNextFocus As Boolean
        Public NnsOnlyChar As String
        Public NnsSelAll As Boolean
        Public Nnsﾏｲﾅｽ As Boolean
        Public Enum CHAR_MODE
            半角
            All_ASCII
            エラーチェック無し
        End Enum
        Public Enum USE_MODE
            数値
            NUMERIC_ONLY
            数値入力モード
        End Enum
    End Class
End Namespace
