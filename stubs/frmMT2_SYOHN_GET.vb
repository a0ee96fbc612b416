' スタブ: メーカーのライブラリ frmMT2_SYOHN_GET（店舗別商品参照画面）の代わり
' (stand-in for the maker's frmMT2_SYOHN_GET library).
' マスター参照画面の代わり（frmMASTER_GET）の一覧を、商品（マスター 4）を店舗 mintInTenpo で絞って使う。
Namespace frmMT2_SYOHN_GET

    Public Class mFrmMT2_SYOHN_GET
        Inherits frmMASTER_GET.mfrmMASTER_GET

        Public mintInTenpo As Integer

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
            mobjCmn = objCommDB
            Text = "店舗別商品参照"
        End Sub

        '表示のたびに店舗の商品を読み直す
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            mintInMaster = 4
            mintIn処理店舗 = mintInTenpo
            MyBase.OnVisibleChanged(e)
        End Sub

    End Class

End Namespace
