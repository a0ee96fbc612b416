' スタブ: メーカーのライブラリ frmMASTER_GET（マスター参照画面）の代わり (stand-in for the maker's frmMASTER_GET library).
Namespace frmMASTER_GET

    Public Class mfrmMASTER_GET
        Inherits Form

        Public mobjCmn As clsCommDB.mclsCommDB
        Public mcnnMate As NpgsqlConnection
        Public mintInMaster As Integer
        Public mintInMasterSub As Integer
        Public mintInKaisya As Integer
        Public mintIn処理店舗 As Integer
        Public mblnInCond1_Flag As Boolean
        Public mstrInCond1_Name As String
        Public mlngInCond1_From As Long
        Public mlngInCond1_To As Long
        Public mblnInCond2_Flag As Boolean
        Public mstrInCond2_Name As String
        Public mlngInCond2_From As Long
        Public mlngInCond2_To As Long
        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long
        Public mstrOutCD As String
        Public mstrOutNM As String

        'マスター別の一覧定義
        '  マスター, テーブル, mlngOutCD の列, mstrOutCD の列, 固定条件, 条件１で絞る列, 条件２で絞る列
        '  固定条件の @p1 = mintInMasterSub（名称の区分）, @p2 = mintIn処理店舗
        Private Shared ReadOnly mstrMaster定義(,) As String = {
            {"1", "tenpo", "cd", "cd", "", "", ""},                             '店舗
            {"2", "dbnri", "cd", "cd", "", "", ""},                             '大分類
            {"3", "siire", "cd", "cd", "", "", ""},                             '仕入先
            {"4", "syohn", "cd", "cd", "tenpo = @p2", "tenpo", ""},             '商品（１店舗）
            {"5", "bumon", "cd", "cd", "", "bunri", ""},                        '部門（分類で絞る）
            {"6", "bunri", "cd", "cd", "", "dbnri", ""},                        '分類（大分類で絞る）
            {"7", "maker", "cd", "cd", "", "", ""},                             'メーカー
            {"9", "kmf", "cd", "cd", "", "", ""},                               '得意先
            {"10", "bumon", "cd", "cd", "", "cd", ""},                          '部門（部門の範囲）
            {"11", "class", "cd", "cd", "", "", ""},                            'クラス
            {"13", "sname", "cd", "cd", "main = @p1", "", ""},                  '名称（区分 = mintInMasterSub）
            {"14", "tanto", "cd", "cd", "", "", ""},                            '担当者
            {"15", "regmf", "cd", "cd", "(@p2 <= 0 OR tenpo = @p2)", "", ""},  'レジ（店舗指定時はその店舗）
            {"30", "hinban", "maker", "cd", "", "maker", ""},                   '品番（メーカーで絞る）
            {"81", "siire", "cd", "cd", "tyoai = 1", "", ""},                   '仕入先（帳合）
            {"101", "syohn", "cd", "cd", "tenpo = @p2", "bunri", "bumon"}}      '商品（処理店舗、分類・部門で絞る）

        Private mlbl条件１ As New Label
        Private mlbl条件２ As New Label
        Private mlvw一覧 As New ListView

        Public Sub New()
            Text = "マスター参照"
            ClientSize = New Size(460, 400)
            StartPosition = FormStartPosition.CenterParent
            mlbl条件１.Dock = DockStyle.Top
            mlbl条件２.Dock = DockStyle.Top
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
            Controls.Add(mlbl条件２)
            Controls.Add(mlbl条件１)
            AddHandler mlvw一覧.ItemActivate, AddressOf Sub一覧_ItemActivate
        End Sub

        '表示のたびに結果を戻し、一覧を読み直す
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then
                mblnOutFlag = False
                Sub一覧読込()
            End If
        End Sub

        Private Sub Sub一覧読込()
            Dim dtb一覧 As New DataTable
            Dim intRow As Integer = -1
            Dim strSQL As String

            mlvw一覧.Items.Clear()
            mlbl条件１.Text = Fnc条件表示(mblnInCond1_Flag, mstrInCond1_Name, mlngInCond1_From, mlngInCond1_To)
            mlbl条件２.Text = Fnc条件表示(mblnInCond2_Flag, mstrInCond2_Name, mlngInCond2_From, mlngInCond2_To)

            For i As Integer = 0 To mstrMaster定義.GetUpperBound(0)
                If mstrMaster定義(i, 0) = CStr(mintInMaster) Then intRow = i
            Next
            '定義のないマスターは空の一覧
            If intRow < 0 Then Exit Sub

            'コードごとに１行（レジは店舗をまたいで同じコードがある）
            strSQL = "SELECT DISTINCT ON (" & mstrMaster定義(intRow, 2) & ", " & mstrMaster定義(intRow, 3) & ") " &
                     mstrMaster定義(intRow, 2) & " AS lngcd, CAST(" & mstrMaster定義(intRow, 3) & " AS varchar) AS strcd, nm" &
                     " FROM " & mstrMaster定義(intRow, 1) & " WHERE kaisya = @p0"
            If mstrMaster定義(intRow, 4) <> "" Then
                strSQL &= " AND " & mstrMaster定義(intRow, 4)
            End If
            If mstrMaster定義(intRow, 5) <> "" And Fnc条件有効(mblnInCond1_Flag, mlngInCond1_From, mlngInCond1_To) Then
                strSQL &= " AND " & mstrMaster定義(intRow, 5) & " BETWEEN @p3 AND @p4"
            End If
            If mstrMaster定義(intRow, 6) <> "" And Fnc条件有効(mblnInCond2_Flag, mlngInCond2_From, mlngInCond2_To) Then
                strSQL &= " AND " & mstrMaster定義(intRow, 6) & " BETWEEN @p5 AND @p6"
            End If
            strSQL &= " ORDER BY " & mstrMaster定義(intRow, 2) & ", " & mstrMaster定義(intRow, 3)

            mobjCmn.FncSQL_Fill(dtb一覧, strSQL, mintInKaisya, mintInMasterSub, mintIn処理店舗,
                                mlngInCond1_From, mlngInCond1_To, mlngInCond2_From, mlngInCond2_To)

            For Each drw As DataRow In dtb一覧.Rows
                mlvw一覧.Items.Add(New ListViewItem({drw("strcd").ToString, drw("nm").ToString})).Tag = drw
            Next
            If mlvw一覧.Items.Count > 0 Then
                mlvw一覧.Items(0).Selected = True
                mlvw一覧.Items(0).Focused = True
            End If
            ActiveControl = mlvw一覧
        End Sub

        'フラグ True、またはフラグ False でも From/To が両方 0 でなければ条件あり
        Private Function Fnc条件有効(ByVal blnFlag As Boolean, ByVal lngFrom As Long, ByVal lngTo As Long) As Boolean
            Return blnFlag Or lngFrom <> 0 Or lngTo <> 0
        End Function

        Private Function Fnc条件表示(ByVal blnFlag As Boolean, ByVal strName As String, ByVal lngFrom As Long, ByVal lngTo As Long) As String
            If Not Fnc条件有効(blnFlag, lngFrom, lngTo) Then Return ""
            Return strName & " " & lngFrom & " ～ " & lngTo
        End Function

        'Enter またはダブルクリックで選んだ行を返す
        Private Sub Sub一覧_ItemActivate(ByVal sender As Object, ByVal e As EventArgs)
            If mlvw一覧.SelectedItems.Count = 0 Then Exit Sub
            Dim drw As DataRow = CType(mlvw一覧.SelectedItems(0).Tag, DataRow)
            mlngOutCD = CLng(drw("lngcd"))
            mstrOutCD = drw("strcd").ToString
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
