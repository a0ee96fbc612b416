' スタブ: メーカーのライブラリ Frm店舗選択（店舗自由選択画面）の代わり (stand-in for the maker's Frm店舗選択 library).
Namespace Frm店舗選択

    Public Structure TENPO_SET
        Public blnTSEL As Boolean
        Public intCd As Integer
        Public strTNM As String
    End Structure

    Public Class mFrm店舗選択
        Inherits mFrm自由選択

        Public gobjcommDB As clsCommDB.mclsCommDB
        Public mint店舗選択 As Integer
        Public mstr名称 As String
        Public mintTenpo_S As Integer
        Public mintTenpo_E As Integer
        Public mblnOutFlag As Boolean
        Public mintTenpo_Max As Integer
        Public mudtTENPO_SET() As TENPO_SET

        Protected Overrides Sub Sub一覧読込()
            mblnOutFlag = False
            Sub一覧作成(gobjcommDB, mstr名称, mint店舗選択,
                        "SELECT cd, nm FROM tenpo WHERE cd BETWEEN @p0 AND @p1 ORDER BY cd", mintTenpo_S, mintTenpo_E)
        End Sub

        Protected Overrides Sub Sub結果設定()
            mblnOutFlag = True
            mintTenpo_Max = mdtb一覧.Rows.Count
            ReDim mudtTENPO_SET(mintTenpo_Max - 1)
            For i As Integer = 0 To mintTenpo_Max - 1
                mudtTENPO_SET(i).blnTSEL = mclb一覧.GetItemChecked(i)
                mudtTENPO_SET(i).intCd = CInt(mdtb一覧.Rows(i)("cd"))
                mudtTENPO_SET(i).strTNM = mdtb一覧.Rows(i)("nm").ToString
            Next
        End Sub
    End Class

    '自由選択画面の共通部分：チェック付き一覧＋ＯＫ／キャンセル、一覧は SQL から作る
    '（VB は Public の画面が Friend の基底を継承できないため Public とし、New を Friend にして外からは使わせない）
    Public MustInherit Class mFrm自由選択
        Inherits Form

        Friend mclb一覧 As New CheckedListBox
        Friend mdtb一覧 As New DataTable
        Private mlst選択 As List(Of String)                 '前回のＯＫでチェックしていた行のコード（最初のＯＫまでは Nothing）

        Friend Sub New()
            Dim pnlボタン As New Panel
            Dim btnOK As New Button
            Dim btnキャンセル As New Button

            ClientSize = New Size(360, 400)
            StartPosition = FormStartPosition.CenterParent
            mclb一覧.Dock = DockStyle.Fill
            mclb一覧.CheckOnClick = True
            pnlボタン.Dock = DockStyle.Bottom
            pnlボタン.Height = 40
            btnOK.Text = "ＯＫ"
            btnOK.SetBounds(180, 8, 80, 26)
            btnキャンセル.Text = "キャンセル"
            btnキャンセル.SetBounds(270, 8, 80, 26)
            btnキャンセル.DialogResult = DialogResult.Cancel
            pnlボタン.Controls.Add(btnOK)
            pnlボタン.Controls.Add(btnキャンセル)
            Controls.Add(mclb一覧)
            Controls.Add(pnlボタン)
            AcceptButton = btnOK
            CancelButton = btnキャンセル
            AddHandler btnOK.Click, AddressOf SubOK_Click
        End Sub

        '各画面：mblnOutFlag を False にし、Sub一覧作成 で一覧を読む
        Protected MustOverride Sub Sub一覧読込()
        '各画面：mblnOutFlag を True にし、一覧の全行（チェック、コード、名称）を配列に移す
        Protected MustOverride Sub Sub結果設定()

        '表示のたびに一覧を読み直す
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then Sub一覧読込()
        End Sub

        'SQL（列 cd, nm）で一覧を作る。前回のＯＫのチェックを付け直す（最初のＯＫまでは選択モード 10 で全行チェック、11 で未チェック）
        Friend Sub Sub一覧作成(ByVal objCommDB As clsCommDB.mclsCommDB, ByVal str名称 As String, ByVal int選択 As Integer,
                              ByVal strSQL As String, ByVal ParamArray objPrm() As Object)
            Text = str名称
            mdtb一覧 = New DataTable
            objCommDB.FncSQL_Fill(mdtb一覧, strSQL, objPrm)
            mclb一覧.Items.Clear()
            For Each drw As DataRow In mdtb一覧.Rows
                mclb一覧.Items.Add(drw("cd").ToString & "  " & drw("nm").ToString,
                                   If(mlst選択 Is Nothing, int選択 = 10, mlst選択.Contains(drw("cd").ToString)))
            Next
            ActiveControl = mclb一覧
        End Sub

        Private Sub SubOK_Click(ByVal sender As Object, ByVal e As EventArgs)
            Sub結果設定()
            mlst選択 = mclb一覧.CheckedIndices.Cast(Of Integer).Select(Function(i) mdtb一覧.Rows(i)("cd").ToString).ToList
            DialogResult = DialogResult.OK
        End Sub
    End Class

End Namespace
