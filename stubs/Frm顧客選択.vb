' スタブ: メーカーのライブラリ Frm顧客選択（顧客自由選択画面）の代わり (stand-in for the maker's Frm顧客選択 library).
Namespace Frm顧客選択

    Public Structure KMF_SET
        Public blnSEL As Boolean
        Public lngCd As Long
        Public strNM As String
    End Structure

    Public Class mFrm顧客選択
        Inherits Form

        Public gobjcommDB As clsCommDB.mclsCommDB
        Public mint顧客選択 As Integer
        Public mstr名称 As String
        Public mlngKMF_S As Long
        Public mlngKMF_E As Long
        Public mblnOutFlag As Boolean
        Public mintKMF_Max As Integer
        Public mudtKmf_SET() As KMF_SET
    End Class

End Namespace
