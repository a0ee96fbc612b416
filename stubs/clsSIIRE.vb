' スタブ: メーカーのライブラリ clsSIIRE（仕入先マスタ）の代わり (stand-in for the maker's clsSIIRE library).
Namespace clsSIIRE

    Public Class mclsSIIRE
        Public mintKAISYA As Integer

        Private mobjCommDB As clsCommDB.mclsCommDB     '共通ＤＢ

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
            mobjCommDB = objCommDB
        End Sub

        '会社の仕入先（CD, NM）をコード順に表へ取得する
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
            mobjCommDB.FncSQL_Fill(dtbTable, "SELECT cd AS ""CD"", nm AS ""NM"" FROM siire WHERE kaisya = @p0 ORDER BY cd", mintKAISYA)
            Return True
        End Function

        '帳合先（tyoai = 1）の仕入先だけを取得する
        Public Function fncSQL_DataTable_DataGridIndex_Get帳合(ByVal dtbTable As DataTable) As Boolean
            mobjCommDB.FncSQL_Fill(dtbTable, "SELECT cd AS ""CD"", nm AS ""NM"" FROM siire WHERE kaisya = @p0 AND tyoai = 1 ORDER BY cd", mintKAISYA)
            Return True
        End Function
    End Class

End Namespace
