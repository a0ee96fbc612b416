' スタブ: メーカーのライブラリ Frm部門選択（部門自由選択画面）の代わり (stand-in for the maker's Frm部門選択 library).
Namespace Frm部門選択

    Public Structure BUMON_SET
        Public blnBSEL As Boolean
        Public intCd As Integer
        Public strBNM As String
    End Structure

    Public Class mFrm部門選択
        Inherits Frm店舗選択.mFrm自由選択

        Public gobjcommDB As clsCommDB.mclsCommDB
        Public mint部門選択 As Integer
        Public mstr名称 As String
        Public mintGroup_S As Integer
        Public mintGroup_E As Integer
        Public mintBumon_S As Integer
        Public mintBumon_E As Integer
        Public mblnOutFlag As Boolean
        Public mintBumon_Max As Integer
        Public mudtBUMON_SET() As BUMON_SET

        Protected Overrides Sub Sub一覧読込()
            Dim strSQL As String = "SELECT cd, nm FROM bumon WHERE cd BETWEEN @p0 AND @p1"

            mblnOutFlag = False
            '分類（グループ）の範囲が指定されていれば部門の分類で絞る
            If mintGroup_S <> 0 Or mintGroup_E <> 0 Then
                strSQL &= " AND bunri BETWEEN @p2 AND @p3"
            End If
            Sub一覧作成(gobjcommDB, mstr名称, mint部門選択, strSQL & " ORDER BY cd", mintBumon_S, mintBumon_E, mintGroup_S, mintGroup_E)
        End Sub

        Protected Overrides Sub Sub結果設定()
            mblnOutFlag = True
            mintBumon_Max = mdtb一覧.Rows.Count
            ReDim mudtBUMON_SET(mintBumon_Max - 1)
            For i As Integer = 0 To mintBumon_Max - 1
                mudtBUMON_SET(i).blnBSEL = mclb一覧.GetItemChecked(i)
                mudtBUMON_SET(i).intCd = CInt(mdtb一覧.Rows(i)("cd"))
                mudtBUMON_SET(i).strBNM = mdtb一覧.Rows(i)("nm").ToString
            Next
        End Sub
    End Class

End Namespace
