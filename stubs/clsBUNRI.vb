' スタブ: メーカーのライブラリ clsBUNRI（分類マスタ）の代わり (stand-in for the maker's clsBUNRI library).
Namespace clsBUNRI

    Public Class mclsBUNRI
        Public mintKAISYA As Integer

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub

        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        End Function

        Public Function FncDBNRI_From_Get(ByVal intKaisya As Integer, ByVal intDbnri As Integer) As Integer
        End Function

        Public Function FncDBNRI_To_Get(ByVal intKaisya As Integer, ByVal intDbnri As Integer) As Integer
        End Function
    End Class

End Namespace
