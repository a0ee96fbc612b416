' スタブ: メーカーのライブラリ Frm顧客選択（顧客自由選択画面）の代わり (stand-in for the maker's Frm顧客選択 library).
Namespace Frm顧客選択

    Public Structure KMF_SET
        Public blnSEL As Boolean
        Public lngCd As Long
        Public strNM As String
    End Structure

    Public Class mFrm顧客選択
        Inherits Frm店舗選択.mFrm自由選択

        Public gobjcommDB As clsCommDB.mclsCommDB
        Public mint顧客選択 As Integer
        Public mstr名称 As String
        Public mlngKMF_S As Long
        Public mlngKMF_E As Long
        Public mblnOutFlag As Boolean
        Public mintKMF_Max As Integer
        Public mudtKmf_SET() As KMF_SET

        Protected Overrides Sub Sub一覧読込()
            mblnOutFlag = False
            Sub一覧作成(gobjcommDB, mstr名称, mint顧客選択,
                        "SELECT cd, nm FROM kmf WHERE cd BETWEEN @p0 AND @p1 ORDER BY cd", mlngKMF_S, mlngKMF_E)
        End Sub

        Protected Overrides Sub Sub結果設定()
            mblnOutFlag = True
            mintKMF_Max = mdtb一覧.Rows.Count
            ReDim mudtKmf_SET(mintKMF_Max - 1)
            For i As Integer = 0 To mintKMF_Max - 1
                mudtKmf_SET(i).blnSEL = mclb一覧.GetItemChecked(i)
                mudtKmf_SET(i).lngCd = CLng(mdtb一覧.Rows(i)("cd"))
                mudtKmf_SET(i).strNM = mdtb一覧.Rows(i)("nm").ToString
            Next
        End Sub
    End Class

End Namespace
