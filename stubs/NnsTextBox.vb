' スタブ: メーカーのライブラリ NnsTextBox（入力チェック付きテキストボックス）の代わり
' (stand-in for the maker's NnsTextBox library).
' モードに合わない文字キーを捨て、Shift_JIS のバイト数を抑え、入ったとき全選択し、Enter で次へ進み、
' 離れるとき（LostFocus の前）に値をチェックして書式を整える。
Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits TextBox

        Public Enum USE_MODE As Short
            なし = 0
            数値 = 1
            半角数字 = 2
            半角英数 = 3
            入力 = 4
            年月 = 5
            日付 = 6
        End Enum

        Public Enum CHAR_MODE As Short
            なし = 0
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

        Private Shared ReadOnly mencSJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("shift_jis")
        Private mtipMsg As ToolTip                          'エラー時に NnsMsg を出す

        '入ったとき：全選択
        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll Then
                SelectAll()
            End If
        End Sub

        'Enter：フォームの KeyDown を先に通してから、タブ順で次のコントロールへ
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If NnsNextFocus AndAlso e.KeyCode = Keys.Enter AndAlso FindForm() IsNot Nothing Then
                e.SuppressKeyPress = True
                FindForm().SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        '文字キー：モードに合わない文字と、NnsMaxByte を超える文字を捨てる（制御キーは通す）
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Char.IsControl(e.KeyChar) Then
                Exit Sub
            End If
            If Not fnc文字可(e.KeyChar) Then
                e.Handled = True
            ElseIf NnsMaxByte > 0 AndAlso mencSJIS.GetByteCount(Text.Remove(SelectionStart, SelectionLength) & e.KeyChar) > NnsMaxByte Then
                e.Handled = True
            End If
        End Sub

        '離れるとき：フォームの LostFocus が NnsErrValue を読む前にチェックする
        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            If NnsExitCheck Then
                sub値チェック()
            End If
            MyBase.OnLostFocus(e)
        End Sub

        '文字がモード・文字モード・NnsOnlyChar に合うか
        Private Function fnc文字可(ByVal chrKey As Char) As Boolean
            Dim bln数字 As Boolean = (chrKey >= "0"c AndAlso chrKey <= "9"c)
            Dim bln半角 As Boolean = (mencSJIS.GetByteCount(CStr(chrKey)) = 1)

            If NnsOnlyChar <> "" AndAlso NnsOnlyChar.IndexOf(chrKey) < 0 Then
                Return False
            End If
            If (NnsCharMode = CHAR_MODE.半角 AndAlso Not bln半角) OrElse (NnsCharMode = CHAR_MODE.数字のみ AndAlso Not bln数字) Then
                Return False
            End If
            Select Case NnsMode
                Case USE_MODE.数値, USE_MODE.半角数字
                    Return bln数字 OrElse (chrKey = "-"c AndAlso Nnsﾏｲﾅｽ) OrElse (chrKey = "."c AndAlso NnsDecimal > 0)
                Case USE_MODE.年月, USE_MODE.日付
                    Return bln数字 OrElse chrKey = "/"c
                Case USE_MODE.半角英数
                    Return bln半角
            End Select
            Return True
        End Function

        '値チェック：数値は NnsMinValue～NnsMaxValue、年月・日付は実在するか。空欄は正しい値とする。
        '正しければ NnsFormat で整え、誤りなら NnsErrValue を立てて NnsMsg を出す。
        Private Sub sub値チェック()
            Dim strVal As String = Replace(Text, "/", "")
            Dim decVal As Decimal
            Dim dtmVal As Date
            Dim blnOK As Boolean

            If Text = "" Then
                NnsErrValue = False
                Exit Sub
            End If
            Select Case NnsMode
                Case USE_MODE.数値, USE_MODE.半角数字
                    blnOK = Decimal.TryParse(Text, decVal) AndAlso decVal >= NnsMinValue AndAlso decVal <= NnsMaxValue
                Case USE_MODE.年月
                    blnOK = (Text Like "######" OrElse Text Like "####/##") AndAlso
                        Date.TryParseExact(strVal & "01", "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dtmVal)
                    decVal = Val(strVal)
                Case USE_MODE.日付
                    blnOK = (Text Like "########" OrElse Text Like "####/##/##") AndAlso
                        Date.TryParseExact(strVal, "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dtmVal)
                    decVal = Val(strVal)
                Case Else
                    NnsErrValue = False
                    Exit Sub
            End Select

            NnsErrValue = Not blnOK
            If blnOK Then
                If NnsFormat <> "" Then
                    Text = Format(decVal, NnsFormat)
                End If
            ElseIf NnsMsg <> "" Then
                If mtipMsg Is Nothing Then
                    mtipMsg = New ToolTip
                End If
                mtipMsg.Show(NnsMsg, Me, 0, Height, 3000)
            End If
        End Sub
    End Class

End Namespace
