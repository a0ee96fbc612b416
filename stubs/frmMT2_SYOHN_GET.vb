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

        Private mobjCommDB As clsCommDB.mclsCommDB
        Private mlvw一覧 As New ListView

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
            mobjCommDB = objCommDB
            Text = "店舗別商品参照"
            ClientSize = New Size(460, 400)
            StartPosition = FormStartPosition.CenterParent
            With mlvw一覧
                .Dock = DockStyle.Fill
                .View = View.Details
                .FullRowSelect = True
                .MultiSelect = False
                .HideSelection = False
                .Columns.Add("コード", 160)
                .Columns.Add("名称", 270)
            End With
            Controls.Add(mlvw一覧)
            AddHandler mlvw一覧.ItemActivate, AddressOf Sub一覧_ItemActivate
        End Sub

        '表示のたびに結果を戻し、店舗の商品を読み直す
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Not Visible Then Exit Sub
            Dim dtb一覧 As New DataTable

            mblnOutFlag = False
            mlvw一覧.Items.Clear()
            mobjCommDB.FncSQL_Fill(dtb一覧, "SELECT cd, nm FROM syohn WHERE kaisya = @p0 AND tenpo = @p1 ORDER BY cd",
                                   mintInKaisya, mintInTenpo)
            For Each drw As DataRow In dtb一覧.Rows
                mlvw一覧.Items.Add(New ListViewItem({drw("cd").ToString, drw("nm").ToString})).Tag = drw
            Next
            If mlvw一覧.Items.Count > 0 Then
                mlvw一覧.Items(0).Selected = True
                mlvw一覧.Items(0).Focused = True
            End If
            ActiveControl = mlvw一覧
        End Sub

        'Enter またはダブルクリックで選んだ商品を返す
        Private Sub Sub一覧_ItemActivate(ByVal sender As Object, ByVal e As EventArgs)
            If mlvw一覧.SelectedItems.Count = 0 Then Exit Sub
            Dim drw As DataRow = CType(mlvw一覧.SelectedItems(0).Tag, DataRow)
            mlngOutCD = CLng(drw("cd"))
            mstrOutNM = drw("nm").ToString
            mblnOutFlag = True
            DialogResult = DialogResult.OK
        End Sub

        'Escape で選ばずに閉じる
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            If keyData = Keys.Escape Then
                Close()
                Return True
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

    End Class

End Namespace
