' スタブ: メーカーのライブラリ cntHaedPanel（ヘッダーパネル）の代わり (stand-in for the maker's cntHaedPanel library).
Namespace cntHaedPanel

    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(9) As String

        Public Sub mcntHP_Disp()
        End Sub
    End Class

End Namespace
