' スタブ: メーカーのライブラリ clsBUMON（部門マスタ）の代わり (stand-in for the maker's clsBUMON library).
Namespace clsBUMON

    Public Class mclsBUMON
        Public mintKaisya As Integer

        Private mobjCommDB As clsCommDB.mclsCommDB     '共通ＤＢ

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
            mobjCommDB = objCommDB
        End Sub

        '会社の部門（CD, NM）をコード順に表へ取得する
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
            mobjCommDB.FncSQL_Fill(dtbTable, "SELECT cd AS ""CD"", nm AS ""NM"" FROM bumon WHERE kaisya = @p0 ORDER BY cd", mintKaisya)
            Return True
        End Function

        '分類に属する最小の部門コード（無ければ -1）
        Public Function FncBUNRI_From_Get(ByVal intKaisya As Integer, ByVal intBunri As Integer) As Integer
            Return CInt(mobjCommDB.FncSQL_Value("SELECT COALESCE(MIN(cd), -1) FROM bumon WHERE kaisya = @p0 AND bunri = @p1", intKaisya, intBunri))
        End Function

        '分類に属する最大の部門コード（無ければ -1）
        Public Function FncBUNRI_To_Get(ByVal intKaisya As Integer, ByVal intBunri As Integer) As Integer
            Return CInt(mobjCommDB.FncSQL_Value("SELECT COALESCE(MAX(cd), -1) FROM bumon WHERE kaisya = @p0 AND bunri = @p1", intKaisya, intBunri))
        End Function
    End Class

End Namespace
