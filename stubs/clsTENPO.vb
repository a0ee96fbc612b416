' スタブ: メーカーのライブラリ clsTENPO（店舗マスタ）の代わり (stand-in for the maker's clsTENPO library).
Namespace clsTENPO

    Public Class mclsTENPO
        Public mintKAISYA As Integer

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub

        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        End Function
    End Class

End Namespace
