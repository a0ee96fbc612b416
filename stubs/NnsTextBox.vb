' スタブ: メーカーのライブラリ NnsTextBox（入力チェック付きテキストボックス）の代わり
' (stand-in for the maker's NnsTextBox library).
Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits TextBox

        Public Enum USE_MODE As Short
            なし = 0
            数値 = 1
            数値モード = 1
            数値のみ = 1
            半角数字 = 2
            半角英数 = 3
            入力 = 4
            年月 = 5
            日付 = 6
            日付モード = 6
            日付yyyyMMdd = 6
        End Enum

        Public Enum CHAR_MODE As Short
            なし = 0
            All = 0
            すべての文字を許す = 0
            半角 = 1
            数字のみ = 2
        End Enum

        Public Property NnsMode As USE_MODE
        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsDecimal As Byte
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean
    End Class

End Namespace
