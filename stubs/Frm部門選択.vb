' スタブ: メーカーのライブラリ Frm部門選択（部門自由選択画面）の代わり (stand-in for the maker's Frm部門選択 library).
Namespace Frm部門選択

    Public Structure BUMON_SET
        Public blnBSEL As Boolean
        Public intCd As Integer
        Public strBNM As String
    End Structure

    Public Class mFrm部門選択
        Inherits Form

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
    End Class

End Namespace
