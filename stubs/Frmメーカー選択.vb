' スタブ: メーカーのライブラリ Frmメーカー選択（メーカー自由選択画面）の代わり (stand-in for the maker's Frmメーカー選択 library).
Namespace Frmメーカー選択

    Public Structure MAKER_SET
        Public blnSEL As Boolean
        Public intCd As Integer
        Public strNM As String
    End Structure

    Public Class mFrmメーカー選択
        Inherits Frm店舗選択.mFrm自由選択

        Public gobjcommDB As clsCommDB.mclsCommDB
        Public mintメーカー選択 As Integer
        Public mstr名称 As String
        Public mintGroup_S As Integer
        Public mintGroup_E As Integer
        Public mintmaker_S As Integer
        Public mintmaker_E As Integer
        Public mblnOutFlag As Boolean
        Public mintmaker_Max As Integer
        Public mudtmaker_SET() As MAKER_SET

        Protected Overrides Sub Sub一覧読込()
            mblnOutFlag = False
            'mintGroup_S/E は呼び出し元が分類の範囲を渡すが、メーカーマスタに分類の列がないため絞らない
            Sub一覧作成(gobjcommDB, mstr名称, mintメーカー選択,
                        "SELECT cd, nm FROM maker WHERE cd BETWEEN @p0 AND @p1 ORDER BY cd", mintmaker_S, mintmaker_E)
        End Sub

        Protected Overrides Sub Sub結果設定()
            mblnOutFlag = True
            mintmaker_Max = mdtb一覧.Rows.Count
            ReDim mudtmaker_SET(mintmaker_Max - 1)
            For i As Integer = 0 To mintmaker_Max - 1
                mudtmaker_SET(i).blnSEL = mclb一覧.GetItemChecked(i)
                mudtmaker_SET(i).intCd = CInt(mdtb一覧.Rows(i)("cd"))
                mudtmaker_SET(i).strNM = mdtb一覧.Rows(i)("nm").ToString
            Next
        End Sub
    End Class

End Namespace
