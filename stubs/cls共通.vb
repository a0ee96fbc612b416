' スタブ: メーカーのライブラリ cls共通（日付管理・ＪＡＮ管理・パスワード入力）の代わり
' (stand-in for the maker's cls共通 library).
Namespace cls共通

    Public Class mCls日付管理
        Public mint週開始 As Integer
        Public mint期首 As Integer
        Public mint締日 As Integer
        Public mintStartDate As Integer
        Public mintEndDate As Integer
        Public mintStart年月度 As Integer
        Public mintEnd年月度 As Integer
        Public mintStart月日付 As Integer
        Public mintEnd月日付 As Integer

        Public Function Fnc日付範囲取得() As Boolean
        End Function

        Public Function Fnc年月範囲取得() As Boolean
        End Function
    End Class

    Public Class mClsＪＡＮ管理
        Public mlngInJAN As Long
    End Class

    Public Class mFrmPassWord
        Inherits Form
        Public mintPassWord As Integer

        Private mtxtPassWord As New TextBox

        Public Sub New()
            Dim btnOK As New Button
            Dim btnキャンセル As New Button

            Text = "パスワード入力"
            ClientSize = New Size(260, 80)
            StartPosition = FormStartPosition.CenterParent
            mtxtPassWord.PasswordChar = "*"c
            mtxtPassWord.SetBounds(10, 10, 240, 24)
            btnOK.Text = "ＯＫ"
            btnOK.SetBounds(80, 44, 80, 26)
            btnキャンセル.Text = "キャンセル"
            btnキャンセル.SetBounds(170, 44, 80, 26)
            btnキャンセル.DialogResult = DialogResult.Cancel
            Controls.Add(mtxtPassWord)
            Controls.Add(btnOK)
            Controls.Add(btnキャンセル)
            AcceptButton = btnOK
            CancelButton = btnキャンセル
            AddHandler btnOK.Click, AddressOf SubOK_Click
        End Sub

        '表示のたびに入力を消す（キャンセル時は 0 のまま）
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then
                mintPassWord = 0
                mtxtPassWord.Text = ""
                ActiveControl = mtxtPassWord
            End If
        End Sub

        'Enter／ＯＫ：入力した数値（数値でなければ 0）
        Private Sub SubOK_Click(ByVal sender As Object, ByVal e As EventArgs)
            Integer.TryParse(mtxtPassWord.Text, mintPassWord)
            DialogResult = DialogResult.OK
        End Sub
    End Class

End Namespace
