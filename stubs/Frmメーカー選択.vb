' スタブ: メーカーのライブラリ Frmメーカー選択（メーカー自由選択画面）の代わり (stand-in for the maker's Frmメーカー選択 library).
Namespace Frmメーカー選択

    Public Structure MAKER_SET
        Public blnSEL As Boolean
        Public intCd As Integer
        Public strNM As String
    End Structure

    Public Class mFrmメーカー選択
        Inherits Form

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
    End Class

End Namespace
