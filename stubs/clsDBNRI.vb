' スタブ: メーカーのライブラリ clsDBNRI（大分類マスタ）の代わり (stand-in for the maker's clsDBNRI library).
Namespace clsDBNRI

    Public Class mclsDBNRI
        Public mintKAISYA As Integer

        Private mobjCommDB As clsCommDB.mclsCommDB     '共通ＤＢ

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
            mobjCommDB = objCommDB
        End Sub

        '会社の大分類（CD, NM）をコード順に表へ取得する
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
            mobjCommDB.FncSQL_Fill(dtbTable, "SELECT cd AS ""CD"", nm AS ""NM"" FROM dbnri WHERE kaisya = @p0 ORDER BY cd", mintKAISYA)
            Return True
        End Function
    End Class

End Namespace
