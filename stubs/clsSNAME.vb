' スタブ: メーカーのライブラリ clsSNAME（名称マスタ）の代わり (stand-in for the maker's clsSNAME library).
Namespace clsSNAME

    Public Class mclsSNAME
        Public mintKaisya As Integer
        Public mintMain As Integer          '名称区分（カラー 8、サイズ 6、季節 3、テンダー 7）

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub

        Public Function fncSNAME_DataTable_Get_NM(ByVal dtbTable As DataTable) As Boolean
        End Function
    End Class

End Namespace
