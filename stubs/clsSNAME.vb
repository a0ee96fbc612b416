' スタブ: メーカーのライブラリ clsSNAME（名称マスタ）の代わり (stand-in for the maker's clsSNAME library).
Namespace clsSNAME

    Public Class mclsSNAME
        Public mintKaisya As Integer
        Public mintMain As Integer          '名称区分（カラー 8、サイズ 6、季節 3、テンダー 7）

        Private mobjCommDB As clsCommDB.mclsCommDB     '共通ＤＢ

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
            mobjCommDB = objCommDB
        End Sub

        '会社・名称区分の名称（CD, NM）をコード順に表へ取得する
        Public Function fncSNAME_DataTable_Get_NM(ByVal dtbTable As DataTable) As Boolean
            mobjCommDB.FncSQL_Fill(dtbTable, "SELECT cd AS ""CD"", nm AS ""NM"" FROM sname WHERE kaisya = @p0 AND main = @p1 ORDER BY cd", mintKaisya, mintMain)
            Return True
        End Function
    End Class

End Namespace
