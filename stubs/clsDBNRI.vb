' スタブ: メーカーのライブラリ clsDBNRI（大分類マスタ）の代わり (stand-in for the maker's clsDBNRI library).
Namespace clsDBNRI

    Public Class mclsDBNRI
        Public mintKAISYA As Integer

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub

        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        End Function
    End Class

End Namespace
