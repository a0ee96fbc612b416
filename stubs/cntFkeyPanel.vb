' スタブ: メーカーのライブラリ cntFkeyPanel（Ｆキーパネル）の代わり (stand-in for the maker's cntFkeyPanel library).
Namespace cntFkeyPanel

    Public Class cntFkeyPanel
        Inherits UserControl

        Public mcntFPstrMsg As String = ""

        Public Event cntFkey_Down(ByVal intKey As Integer)

        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
        End Sub
    End Class

End Namespace
