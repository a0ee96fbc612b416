' スタブ: メーカーのライブラリ Frm季節選択（季節自由選択画面）の代わり (stand-in for the maker's Frm季節選択 library).
Namespace Frm季節選択

    Public Structure KISETU_SET
        Public blnSEL As Boolean
        Public intCd As Integer
        Public strNM As String
    End Structure

    Public Class mFrm季節選択
        Inherits Frm店舗選択.mFrm自由選択

        Public gobjcommDB As clsCommDB.mclsCommDB
        Public mint季節選択 As Integer
        Public mstr名称 As String
        Public mintKisetu_S As Integer
        Public mintKisetu_E As Integer
        Public mblnOutFlag As Boolean
        Public mintKisetu_Max As Integer
        Public mudtKISETU_SET() As KISETU_SET

        Protected Overrides Sub Sub一覧読込()
            mblnOutFlag = False
            '季節は名称マスタの区分 3
            Sub一覧作成(gobjcommDB, mstr名称, mint季節選択,
                        "SELECT cd, nm FROM sname WHERE main = 3 AND cd BETWEEN @p0 AND @p1 ORDER BY cd", mintKisetu_S, mintKisetu_E)
        End Sub

        Protected Overrides Sub Sub結果設定()
            mblnOutFlag = True
            mintKisetu_Max = mdtb一覧.Rows.Count
            ReDim mudtKISETU_SET(mintKisetu_Max - 1)
            For i As Integer = 0 To mintKisetu_Max - 1
                mudtKISETU_SET(i).blnSEL = mclb一覧.GetItemChecked(i)
                mudtKISETU_SET(i).intCd = CInt(mdtb一覧.Rows(i)("cd"))
                mudtKISETU_SET(i).strNM = mdtb一覧.Rows(i)("nm").ToString
            Next
        End Sub
    End Class

End Namespace
