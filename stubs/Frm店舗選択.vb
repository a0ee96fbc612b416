' スタブ: メーカーのライブラリ Frm店舗選択（店舗自由選択画面）の代わり (stand-in for the maker's Frm店舗選択 library).
Namespace Frm店舗選択

    Public Structure TENPO_SET
        Public blnTSEL As Boolean
        Public intCd As Integer
        Public strTNM As String
    End Structure

    Public Class mFrm店舗選択
        Inherits Form

        Public gobjcommDB As clsCommDB.mclsCommDB
        Public mint店舗選択 As Integer
        Public mstr名称 As String
        Public mintTenpo_S As Integer
        Public mintTenpo_E As Integer
        Public mblnOutFlag As Boolean
        Public mintTenpo_Max As Integer
        Public mudtTENPO_SET() As TENPO_SET
    End Class

End Namespace
