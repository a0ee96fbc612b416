' スタブ: メーカーのライブラリ Frm仕入先選択（仕入先自由選択画面）の代わり (stand-in for the maker's Frm仕入先選択 library).
Namespace Frm仕入先選択

    Public Structure SIIRE_SET
        Public blnSEL As Boolean
        Public intCd As Integer
        Public strNM As String
    End Structure

    Public Class mFrm仕入先選択
        Inherits Form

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
    End Class

End Namespace
