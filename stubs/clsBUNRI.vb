' スタブ: メーカーのライブラリ clsBUNRI（分類マスタ）の代わり (stand-in for the maker's clsBUNRI library).
Namespace clsBUNRI

    Public Class mclsBUNRI
        Public mintKAISYA As Integer

        Private mobjCommDB As clsCommDB.mclsCommDB     '共通ＤＢ

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
            mobjCommDB = objCommDB
        End Sub

        '会社の分類（CD, NM）をコード順に表へ取得する
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
            mobjCommDB.FncSQL_Fill(dtbTable, "SELECT cd AS ""CD"", nm AS ""NM"" FROM bunri WHERE kaisya = @p0 ORDER BY cd", mintKAISYA)
            Return True
        End Function

        '大分類に属する最小の分類コード（無ければ -1）
        Public Function FncDBNRI_From_Get(ByVal intKaisya As Integer, ByVal intDbnri As Integer) As Integer
            Return CInt(mobjCommDB.FncSQL_Value("SELECT COALESCE(MIN(cd), -1) FROM bunri WHERE kaisya = @p0 AND dbnri = @p1", intKaisya, intDbnri))
        End Function

        '大分類に属する最大の分類コード（無ければ -1）
        Public Function FncDBNRI_To_Get(ByVal intKaisya As Integer, ByVal intDbnri As Integer) As Integer
            Return CInt(mobjCommDB.FncSQL_Value("SELECT COALESCE(MAX(cd), -1) FROM bunri WHERE kaisya = @p0 AND dbnri = @p1", intKaisya, intDbnri))
        End Function
    End Class

End Namespace
