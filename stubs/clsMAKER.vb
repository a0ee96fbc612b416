' スタブ: メーカーのライブラリ clsMAKER（メーカーマスタ）の代わり (stand-in for the maker's clsMAKER library).
Namespace clsMAKER

    Public Class mclsMAKER
        Public mintKaisya As Integer

        Private mobjCommDB As clsCommDB.mclsCommDB     '共通ＤＢ

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
            mobjCommDB = objCommDB
        End Sub

        '会社のメーカー（CD, NM）をコード順に表へ取得する
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
            mobjCommDB.FncSQL_Fill(dtbTable, "SELECT cd AS ""CD"", nm AS ""NM"" FROM maker WHERE kaisya = @p0 ORDER BY cd", mintKaisya)
            Return True
        End Function
    End Class

End Namespace
