' スタブ: メーカーのライブラリ clsSYSTM（システムマスタ）の代わり (stand-in for the maker's clsSYSTM library).
' フォームは型を宣言するだけで、メンバーは使わない。
Namespace clsSYSTM

    Public Class mclsSYSTM
    End Class

End Namespace
