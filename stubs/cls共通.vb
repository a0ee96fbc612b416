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
    End Class

End Namespace
