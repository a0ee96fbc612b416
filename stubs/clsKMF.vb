' スタブ: メーカーのライブラリ clsKMF（顧客マスタ）の代わり (stand-in for the maker's clsKMF library).
Namespace clsKMF

    Public Class mclsKMF
        Public mintKaisya As Integer

        Private mobjCommDB As clsCommDB.mclsCommDB     '共通ＤＢ

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
            mobjCommDB = objCommDB
        End Sub

        '会社の顧客（CD, NM）をコード順に表へ取得する
        Public Function fncSQL_DataTable_Index_Get_1(ByVal dtbTable As DataTable) As Boolean
            mobjCommDB.FncSQL_Fill(dtbTable, "SELECT cd AS ""CD"", nm AS ""NM"" FROM kmf WHERE kaisya = @p0 ORDER BY cd", mintKaisya)
            Return True
        End Function
    End Class

End Namespace
