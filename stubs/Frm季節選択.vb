' スタブ: メーカーのライブラリ Frm季節選択（季節自由選択画面）の代わり (stand-in for the maker's Frm季節選択 library).
Namespace Frm季節選択

    Public Structure KISETU_SET
        Public blnSEL As Boolean
        Public intCd As Integer
        Public strNM As String
    End Structure

    Public Class mFrm季節選択
        Inherits Form

        Public gobjcommDB As clsCommDB.mclsCommDB
        Public mint季節選択 As Integer
        Public mstr名称 As String
        Public mintKisetu_S As Integer
        Public mintKisetu_E As Integer
        Public mblnOutFlag As Boolean
        Public mintKisetu_Max As Integer
        Public mudtKISETU_SET() As KISETU_SET
    End Class

End Namespace
