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

        '開始・終了日付（yyyyMMdd）が属する年月度（yyyyMM）を求める（締日 1～28 以外は月末締め）
        Public Function Fnc日付範囲取得() As Boolean
            Try
                mintStart年月度 = Fnc年月度(mintStartDate)
                mintEnd年月度 = Fnc年月度(mintEndDate)
            Catch ex As ArgumentOutOfRangeException
                Return False
            End Try
            Return True
        End Function

        '開始年月度の初日と終了年月度の締日（yyyyMMdd）を求める
        Public Function Fnc年月範囲取得() As Boolean
            Dim dteStart As Date
            Dim dteEnd As Date

            Try
                dteStart = New Date(mintStart年月度 \ 100, mintStart年月度 Mod 100, 1)
                dteEnd = New Date(mintEnd年月度 \ 100, mintEnd年月度 Mod 100, 1).AddMonths(1).AddDays(-1)
                If mint締日 >= 1 And mint締日 <= 28 Then
                    '前月締日の翌日から当月締日まで
                    dteStart = dteStart.AddMonths(-1).AddDays(mint締日)
                    dteEnd = New Date(dteEnd.Year, dteEnd.Month, mint締日)
                End If
            Catch ex As ArgumentOutOfRangeException
                Return False
            End Try
            mintStart月日付 = dteStart.Year * 10000 + dteStart.Month * 100 + dteStart.Day
            mintEnd月日付 = dteEnd.Year * 10000 + dteEnd.Month * 100 + dteEnd.Day
            Return True
        End Function

        '日付（yyyyMMdd）の年月度：締日を過ぎた日は翌月度
        Private Function Fnc年月度(ByVal intDate As Integer) As Integer
            Dim dteDate As New Date(intDate \ 10000, (intDate \ 100) Mod 100, intDate Mod 100)

            If mint締日 >= 1 And mint締日 <= 28 And dteDate.Day > mint締日 Then
                dteDate = dteDate.AddMonths(1)
            End If
            Return dteDate.Year * 100 + dteDate.Month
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
