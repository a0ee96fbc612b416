' スタブ: メーカーのライブラリ clsCLASS（クラスマスタ）の代わり (stand-in for the maker's clsCLASS library).
Namespace clsCLASS

    Public Class mclsCLASS
        Public mintKaisya As Integer

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub

        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        End Function
    End Class

End Namespace
