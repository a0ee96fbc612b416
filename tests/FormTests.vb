Public Class FormTests
    <Fact>
    Public Sub Builds()
        Dim frm As New Frmプリント範囲.mFrmプリント範囲
        Assert.NotNull(frm)
    End Sub
End Class
