' スタブ: メーカーのライブラリ Frm仕入先選択（仕入先自由選択画面）の代わり (stand-in for the maker's Frm仕入先選択 library).
Namespace Frm仕入先選択

    Public Structure SIIRE_SET
        Public blnSEL As Boolean
        Public intCd As Integer
        Public strNM As String
    End Structure

    Public Class mFrm仕入先選択
        Inherits Frm店舗選択.mFrm自由選択

        Public gobjcommDB As clsCommDB.mclsCommDB
        Public mint仕入先選択 As Integer
        Public mstr名称 As String
        Public mintGroup_S As Integer
        Public mintGroup_E As Integer
        Public mintSiire_S As Integer
        Public mintSiire_E As Integer
        Public mblnOutFlag As Boolean
        Public mintSiire_Max As Integer
        Public mudtSiire_SET() As SIIRE_SET

        Protected Overrides Sub Sub一覧読込()
            mblnOutFlag = False
            'mintGroup_S/E は呼び出し元が分類の範囲を渡すが、仕入先マスタに分類の列がないため絞らない
            Sub一覧作成(gobjcommDB, mstr名称, mint仕入先選択,
                        "SELECT cd, nm FROM siire WHERE cd BETWEEN @p0 AND @p1 ORDER BY cd", mintSiire_S, mintSiire_E)
        End Sub

        Protected Overrides Sub Sub結果設定()
            mblnOutFlag = True
            mintSiire_Max = mdtb一覧.Rows.Count
            ReDim mudtSiire_SET(mintSiire_Max - 1)
            For i As Integer = 0 To mintSiire_Max - 1
                mudtSiire_SET(i).blnSEL = mclb一覧.GetItemChecked(i)
                mudtSiire_SET(i).intCd = CInt(mdtb一覧.Rows(i)("cd"))
                mudtSiire_SET(i).strNM = mdtb一覧.Rows(i)("nm").ToString
            Next
        End Sub
    End Class

End Namespace
