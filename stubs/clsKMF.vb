' スタブ: メーカーのライブラリ clsKMF（顧客マスタ）の代わり (stand-in for the maker's clsKMF library).
Namespace clsKMF

    Public Class mclsKMF
        Public mintKaisya As Integer

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub

        Public Function fncSQL_DataTable_Index_Get_1(ByVal dtbTable As DataTable) As Boolean
        End Function
    End Class

End Namespace
