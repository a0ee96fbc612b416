' スタブ: メーカーのライブラリ clsREGMF（レジマスタ）の代わり (stand-in for the maker's clsREGMF library).
Namespace clsREGMF

    Public Class mclsREGMF
        Public mintKaisya As Integer
        Public mintTenpo As Integer

        Private mobjCommDB As clsCommDB.mclsCommDB     '共通ＤＢ

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
            mobjCommDB = objCommDB
        End Sub

        '会社のレジ（CD, NM）をコード順に取得する（mintTenpo > 0 ならその店舗だけ、CD は一意）
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
            mobjCommDB.FncSQL_Fill(dtbTable, "SELECT DISTINCT ON (cd) cd AS ""CD"", nm AS ""NM"" FROM regmf WHERE kaisya = @p0 AND (@p1 <= 0 OR tenpo = @p1) ORDER BY cd, tenpo", mintKaisya, mintTenpo)
            Return True
        End Function
    End Class

End Namespace
