' スタブ: メーカーのライブラリ cntFkeyPanel（Ｆキーパネル）の代わり (stand-in for the maker's cntFkeyPanel library).
' 上にメッセージ行、その下に F1～F12 のボタン、最下段に Shift+F1～F12 のボタンを並べる。
' キーボードのＦキーはフォームが受ける。ボタンのクリックで cntFkey_Down を起こす。
Namespace cntFkeyPanel

    Public Class cntFkeyPanel
        Inherits UserControl

        Public mcntFPstrMsg As String = ""                  'メッセージ行の文字（cntsubFP_Disp(5) で表示）
        Public mcntFPblnFkey() As Boolean                   'キー使用（0～24、True＝使用）
        Public mcntFPstrFkey(24) As String                  'キー名称（0～24）

        Public Event cntFkey_Down(ByVal intKey As Integer)

        Private mlblMsg As New Label                        'メッセージ行
        Private mbtnFkey(24) As Button                      '1～12：F1～F12、13～24：Shift+F1～F12

        Public Sub New()
            Dim intKey As Integer

            mlblMsg.SetBounds(4, 2, 996, 22)
            Controls.Add(mlblMsg)
            For intKey = 1 To 24
                mbtnFkey(intKey) = New Button
                mbtnFkey(intKey).TabStop = False
                mbtnFkey(intKey).Tag = intKey
                If intKey <= 12 Then
                    mbtnFkey(intKey).SetBounds(4 + (intKey - 1) * 83, 26, 81, 42)
                Else
                    mbtnFkey(intKey).SetBounds(4 + (intKey - 13) * 83, 70, 81, 28)
                End If
                AddHandler mbtnFkey(intKey).Click, AddressOf btnFkey_Click
                Controls.Add(mbtnFkey(intKey))
            Next
            cntsubFP_Disp(1)
        End Sub

        '表示：1＝キー（使わないキーは名称なしで使用不可）、5＝メッセージ行
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            Dim intKey As Integer

            Select Case intMode
                Case 1
                    For intKey = 1 To 24
                        mbtnFkey(intKey).Enabled = mcntFPblnFkey IsNot Nothing AndAlso intKey <= UBound(mcntFPblnFkey) AndAlso mcntFPblnFkey(intKey)
                        If intKey <= 12 Then
                            mbtnFkey(intKey).Text = "F" & intKey
                        Else
                            mbtnFkey(intKey).Text = "SF" & (intKey - 12)
                        End If
                        If mbtnFkey(intKey).Enabled Then
                            mbtnFkey(intKey).Text &= If(intKey <= 12, vbCrLf, " ") & mcntFPstrFkey(intKey)
                        End If
                    Next
                Case 5
                    mlblMsg.Text = mcntFPstrMsg
            End Select
        End Sub

        'ボタン：F1～F12＝1～12、Shift+F1～F12＝13～24
        Private Sub btnFkey_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent cntFkey_Down(CInt(CType(sender, Button).Tag))
        End Sub
    End Class

End Namespace
