' スタブ: メーカーのライブラリ frmMT2_SYOHN_GET（店舗別商品参照画面）の代わり
' (stand-in for the maker's frmMT2_SYOHN_GET library).
Namespace frmMT2_SYOHN_GET

    Public Class mFrmMT2_SYOHN_GET
        Inherits Form

        Public mintInKaisya As Integer
        Public mintInTenpo As Integer
        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long
        Public mstrOutNM As String

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub
    End Class

End Namespace
