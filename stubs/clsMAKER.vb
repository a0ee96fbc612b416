' スタブ: メーカーのライブラリ clsMAKER（メーカーマスタ）の代わり (stand-in for the maker's clsMAKER library).
Namespace clsMAKER

    Public Class mclsMAKER
        Public mintKaisya As Integer

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub

        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        End Function
    End Class

End Namespace
