' スタブ: メーカーのライブラリ clsSIIRE（仕入先マスタ）の代わり (stand-in for the maker's clsSIIRE library).
Namespace clsSIIRE

    Public Class mclsSIIRE
        Public mintKAISYA As Integer

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub

        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        End Function

        Public Function fncSQL_DataTable_DataGridIndex_Get帳合(ByVal dtbTable As DataTable) As Boolean
        End Function
    End Class

End Namespace
