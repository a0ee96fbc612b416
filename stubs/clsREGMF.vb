' スタブ: メーカーのライブラリ clsREGMF（レジマスタ）の代わり (stand-in for the maker's clsREGMF library).
Namespace clsREGMF

    Public Class mclsREGMF
        Public mintKaisya As Integer
        Public mintTenpo As Integer

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub

        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        End Function
    End Class

End Namespace
