' スタブ: メーカーのライブラリ clsBUMON（部門マスタ）の代わり (stand-in for the maker's clsBUMON library).
Namespace clsBUMON

    Public Class mclsBUMON
        Public mintKaisya As Integer

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub

        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        End Function

        Public Function FncBUNRI_From_Get(ByVal intKaisya As Integer, ByVal intBunri As Integer) As Integer
        End Function

        Public Function FncBUNRI_To_Get(ByVal intKaisya As Integer, ByVal intBunri As Integer) As Integer
        End Function
    End Class

End Namespace
