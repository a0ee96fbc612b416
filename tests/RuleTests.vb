' 仕事が拠り所にする規則と誤りの道筋
Public Class RuleTests

    '開始が終了より大きい：メッセージ 16 をＦキーパネルに出し、終了にとどまる（店舗・部門・日付・カラー名称の文字）
    <Fact>
    Public Sub 範囲の逆転はメッセージ16でとどまる()
        ' Starts from the default definition set, so only the colour-name row differs from what
        ' FormHost.fncDef builds.
        Dim dicDef = FormHost.fncDef()
        ' Adds a colour-name row so that the loop can also check a text range, where "BLUE" sorts
        ' after "AQUA".
        dicDef("Xmlカラー名称") = "カラー名称:,1,0,10,550,10,1,0,10,0,,1,,,15,0,,"
        Using host As New FormHost(dicDef)
            With host.mfrm
                ' Each anonymous entry pairs a From box and a To box with a start value F that is
                ' larger than the end value T, covering numeric codes, a date and text.
                For Each txt In {New With {.From = host.mfrm.txt店舗From, .To = host.mfrm.txt店舗To, .F = "3", .T = "2"},
                                 New With {.From = host.mfrm.txt部門From, .To = host.mfrm.txt部門To, .F = "211", .T = "111"},
                                 New With {.From = host.mfrm.txt日付From, .To = host.mfrm.txt日付To, .F = "2026/12/20", .T = "2026/12/01"},
                                 New With {.From = host.mfrm.txtカラー名称From, .To = host.mfrm.txtカラー名称To, .F = "BLUE", .T = "AQUA"}}
                    host.subType(txt.From, txt.F)
                    ' Clears the message after the start is typed, so the assertion sees only what
                    ' leaving the end box produced.
                    .CntFP.mcntFPstrMsg = ""
                    host.subType(txt.To, txt.T)
                    Assert.Equal("開始コードが終了コードより大きいです。", .CntFP.mcntFPstrMsg)
                    ' While the error holds, focus must stay on the end box rather than move on.
                    Assert.Same(txt.To, .ActiveControl)
                    Assert.True(.mblnERR_On)
                    ' Typing the start value into the end box makes the two ends equal, which is
                    ' not a reversal, so the message clears and the next pair starts from an
                    ' error-free form.
                    host.subType(txt.To, txt.F)
                    Assert.Equal("", .CntFP.mcntFPstrMsg)
                Next
            End With
        End Using
    End Sub

    '空にした項目は初期値に戻り、名称も引き直す
    <Fact>
    Public Sub 空の項目は初期値に戻る()
        Using host As New FormHost
            ' Emptying the store start leaves the error flag set for the moment; the restored
            ' value is checked only after another box has been typed into.
            host.subType(host.mfrm.txt店舗From, "")
            Assert.True(host.mfrm.mblnERR_On)
            host.subType(host.mfrm.txt部門To, "")
            ' Both ends return to their initial values: the store start goes back to 1 with its
            ' name looked up again, and the department end goes back to 9999.
            Assert.Equal("1", host.mfrm.txt店舗From.Text)
            Assert.Equal("本店", host.mfrm.lbl店舗NmFrom.Text)
            Assert.Equal("9999", host.mfrm.txt部門To.Text)
        End Using
    End Sub

    'コピーフラグ：Enter で開始を終了へ写す（フラグのない行は写さない）
    <Fact>
    Public Sub コピーフラグの行だけEnterで写す()
        Using host As New FormHost
            With host.mfrm
                ' Setting Text directly and then pressing Enter checks the copy made on Enter,
                ' apart from the typing path.
                .txt部門From.Text = "112"
                host.subEnter(.txt部門From)
                Assert.Equal("112", .txt部門To.Text)
                ' The copy also refreshes the name label of the end row.
                Assert.Equal("果物", .lbl部門NmTo.Text)
                .txt年月From.Text = "202605"
                host.subEnter(.txt年月From)
                ' The copied year-month is shown in its formatted form, so "202605" arrives as
                ' "2026/05".
                Assert.Equal("2026/05", .txt年月To.Text)
                .txtメーカーFrom.Text = "1001"
                host.subEnter(.txtメーカーFrom)
                ' The maker row has no copy flag, so its end box keeps its initial value.
                Assert.Equal("999999999", .txtメーカーTo.Text)
            End With
        End Using
    End Sub

    '処理店舗が 99999 でなければ、その店舗で固定する
    <Fact>
    Public Sub 単一店舗は固定される()
        ' The second argument adjusts the form before it loads; any processing store other than
        ' 99999 fixes the store, and 2 is used here.
        Using host As New FormHost(, Sub(frm) frm.gintIni処理店舗 = 2)
            ' The store start is disabled, both ends hold the fixed store, and its name is looked
            ' up.
            Assert.False(host.mfrm.txt店舗From.Enabled)
            Assert.Equal("2", host.mfrm.txt店舗From.Text)
            Assert.Equal("2", host.mfrm.txt店舗To.Text)
            Assert.Equal("駅前店", host.mfrm.lbl店舗NmFrom.Text)
        End Using
    End Sub

    '年月度は締日の翌日から（締日 20：12/21 は翌月度）、締日 0 は暦月
    <Fact>
    Public Sub 年月は締日をまたいで日付になる()
        ' With closing day 20, 2026/12/21 is the day after closing, so it belongs to the 2027/01
        ' period, which runs from 12/21 to 1/20.
        Using host As New FormHost(, Sub(frm) frm.gintSTART_Date = 20261221)
            Assert.Equal("2027/01", host.mfrm.txt年月From.Text)
            Assert.Equal("2026/12/21", host.mfrm.txt日付From.Text)
            Assert.Equal("2027/01/20", host.mfrm.txt日付To.Text)
        End Using
        ' With closing day 0 the period is the calendar month, here 12/01 to 12/31.
        Using host As New FormHost(, Sub(frm) frm.gint締日 = 0)
            Assert.Equal("2026/12/01", host.mfrm.txt日付From.Text)
            Assert.Equal("2026/12/31", host.mfrm.txt日付To.Text)
        End Using
    End Sub

    'エラー表示中のＦキーは受け付けず、エラーの項目へ戻る
    <Fact>
    Public Sub エラー表示中のFキーは断る()
        Using host As New FormHost
            ' Typing 211 and then 111 leaves a reversed department range, so the error is showing
            ' before any F key is tried.
            host.subType(host.mfrm.txt部門From, "211")
            host.subType(host.mfrm.txt部門To, "111")
            ' A function-key request and the F12 key are both tried, and neither may produce an
            ' output event.
            host.subFkey(5)
            host.subKey(Keys.F12)
            Assert.DoesNotContain(host.mlstEvent, Function(s) s.StartsWith("Out"))
            ' Focus goes back to the box that is in error.
            Assert.Same(host.mfrm.txt部門To, host.mfrm.ActiveControl)
        End Using
    End Sub

    'キーボードのＦキーも、ボタンと同じく先に項目を離れて検査を通し、終われば項目へ戻る
    <Fact>
    Public Sub キーボードのFキーは項目の検査の後()
        Using host As New FormHost
            With host.mfrm
                ' The start value 3 is committed with Enter, but the end value 1 is only set as
                ' text, so F5 must first run the leave check on the end box.
                .txt店舗From.Text = "3"
                host.subEnter(.txt店舗From)
                .txt店舗To.Text = "1"
                host.subKey(Keys.F5)
                ' The check finds 3 > 1, so the F5 work is not done.
                Assert.DoesNotContain(host.mlstEvent, Function(s) s.StartsWith("Out"))
                Assert.Equal("開始コードが終了コードより大きいです。", .CntFP.mcntFPstrMsg)
                .txt店舗To.Text = "3"
                .txt部門From.Text = ""
                host.subEnter(.txt部門From)
                ' With the range now 3..3 and the department start emptied, F5 passes its checks
                ' and runs exactly once, and focus comes back to the box that held it.
                host.subKey(Keys.F5)
                Assert.Equal({"Out 5"}, host.mlstEvent.Where(Function(s) s.StartsWith("Out")).ToArray)
                Assert.Same(.txt部門To, .ActiveControl)
            End With
        End Using
    End Sub

    'Home：参照はボックスの KeyDown の後に開くので、写しの準備が残らない（コピーフラグのないメーカーは写さない）
    <Fact>
    Public Sub Homeの参照の後に写しが残らない()
        Using host As New FormHost
            With host.mfrm
                ' The reply is queued before the list opens; it picks 112 when the master list
                ' appears.
                FormHost.subAnswer(Of frmMASTER_GET.mfrmMASTER_GET)(Sub(frm) FormHost.subPickList(frm, "112"))
                .txt部門From.Focus()
                ' Home opens the reference list for the focused department start.
                host.subKey(Keys.Home)
                Assert.Equal("112", .txt部門From.Text)
                ' If a copy preparation were left over from Home, typing the maker start would
                ' copy it into the end; instead the end keeps its initial value.
                host.subType(.txtメーカーFrom, "1001")
                Assert.Equal("999999999", .txtメーカーTo.Text)
            End With
        End Using
    End Sub

    '自由選択の画面は前回のＯＫのチェックで開く（キャンセルはその前のＯＫのまま）
    <Fact>
    Public Sub 自由選択は前回のOKを覚える()
        Using host As New FormHost
            ' First opening: items 1 and 3 are checked and OK is pressed.
            FormHost.subAnswer(Of Frm季節選択.mFrm季節選択)(Sub(frm) FormHost.subPickChecks(frm, 1, 3))
            host.subClick(host.mfrm.lbl季節)
            ' Second opening: item 0 is checked, but the dialog is cancelled, so this choice must
            ' be dropped.
            FormHost.subAnswer(Of Frm季節選択.mFrm季節選択)(
                Sub(frm)
                    frm.Controls.OfType(Of CheckedListBox).First.SetItemChecked(0, True)
                    frm.CancelButton.PerformClick()
                End Sub)
            host.subClick(host.mfrm.lbl季節)
            ' Third opening only presses OK, so the result is whatever the dialog opened with: the
            ' checks from the first OK.
            FormHost.subAnswer(Of Frm季節選択.mFrm季節選択)(Sub(frm) frm.AcceptButton.PerformClick())
            host.subClick(host.mfrm.lbl季節)
            Assert.Equal("夏,冬,", host.mfrm.lbl季節NmFrom.Text)
        End Using
    End Sub

    'ラジオ：第３群は定義があるときだけ出る。コマンド引数があるとき、選ばれていない並び順は使えない
    <Fact>
    Public Sub ラジオの群と並び順の固定()
        Dim dicDef = FormHost.fncDef()
        Using host As New FormHost
            ' The default host carries a command argument, which is the condition for locking the
            ' sort orders.
            Assert.NotEqual("", host.mfrm.gudtCommandData(1).mstrConnand)
            Assert.False(host.mfrm.rbn2_1.Enabled)
            Assert.True(host.mfrm.rbn2_6.Enabled)
            ' Without a third radio definition, the third group stays hidden.
            Assert.False(host.mfrm.gbox_rbn_3.Visible)
        End Using
        ' Adding a third-group definition makes the group visible, with captions taken from the
        ' definition.
        dicDef("Xmlラジオ3") = "1,出力,620,340,385,52,1,10,20,画面,1,1,200,20,印刷,0"
        Using host As New FormHost(dicDef)
            Assert.True(host.mfrm.gbox_rbn_3.Visible)
            Assert.Equal("印刷", host.mfrm.rbn3_2.Text)
            host.mfrm.rbn3_2.Checked = True
            ' Checking the radio is expected to record a change event with this text.
            Assert.Contains("Rbn3Chg 52", host.mlstEvent)
        End Using
    End Sub

    '部門で End：先に分類の一覧、選んだ分類の部門の一覧
    <Fact>
    Public Sub 部門のEndは分類から部門へ()
        ' Collects the department codes that the second list shows.
        Dim lst部門 As New List(Of String)

        Using host As New FormHost
            ' The outer reply handles the class list and queues the reply for the department list
            ' before picking class 11, because that pick opens the second list.
            FormHost.subAnswer(Of frmMASTER_GET.mfrmMASTER_GET)(
                Sub(frm)
                    FormHost.subAnswer(Of frmMASTER_GET.mfrmMASTER_GET)(
                        Sub(frm2)
                            lst部門.AddRange(FormHost.fnc一覧(frm2))
                            FormHost.subPickList(frm2, "112")
                        End Sub)
                    FormHost.subPickList(frm, "11")
                End Sub)
            host.mfrm.txt部門From.Focus()
            host.subKey(Keys.End)
            ' Only the departments of class 11 are listed.
            Assert.Equal({"111", "112"}, lst部門.ToArray)
            Assert.Equal("112", host.mfrm.txt部門From.Text)
        End Using
    End Sub

    '商品：条件での取得中は待ちの表示、一覧は処理店舗の商品。MATE 2 は店舗別商品の参照画面。複数店舗では参照しない
    <Fact>
    Public Sub 商品は単一店舗で参照する()
        Dim blnWait As Boolean
        Dim blnMaster As Boolean

        ' The wait-form reply is queued before the host is built, because the product load runs
        ' while the form starts.
        FormHost.subAnswer(Of Frmプリント範囲.Frmプリント範囲_Wait)(Sub(frm) blnWait = True)
        Using host As New FormHost(, Sub(frm) frm.gintIniMATE = 2)
            Assert.True(blnWait)
            ' The product combo holds three items from the processing store.
            Assert.Equal(3, host.mfrm.Cbo商品From.Items.Count)
            FormHost.subAnswer(Of frmMT2_SYOHN_GET.mFrmMT2_SYOHN_GET)(Sub(frm) FormHost.subPickList(frm, "4901234567924"))
            host.mfrm.txt商品To.Focus()
            host.subKey(Keys.Home)
            Assert.Equal("洗濯洗剤（本店）", host.mfrm.lbl商品NmTo.Text)

            ' Store end 2 makes the range span more than one store; with MATE set to 0, Home on
            ' the product start must not open the master list.
            host.subType(host.mfrm.txt店舗To, "2")
            FormHost.subAnswer(Of frmMASTER_GET.mfrmMASTER_GET)(Sub(frm) blnMaster = True)
            host.mfrm.gintIniMATE = 0
            host.mfrm.txt商品From.Focus()
            host.subKey(Keys.Home)
            Assert.False(blnMaster)
        End Using
    End Sub

    '担当者のパスワード違いはメッセージ 32、ヘッダーは変わらない
    <Fact>
    Public Sub 担当者のパスワード違い()
        Using host As New FormHost
            ' The password reply 1111 is queued, and the warning dialog is closed when it appears.
            FormHost.subAnswerPassWord("1111")
            FormHost.subAnswer(Of Form)(Sub(frm) frm.Close(), "警告")
            host.mfrm.sub担当者変更(2, True)
            Assert.Equal("パスワードが違います。", host.mfrm.CntFP.mcntFPstrMsg)
            ' A wrong password leaves the header name unchanged.
            Assert.Equal("山田太郎", host.mfrm.CntHP.mcntHP_NAME(9))
        End Using
    End Sub

    '単一値の行では項目名のクリックでその行の参照を開き、その行に書く（得意先・テンダー）
    <Fact>
    Public Sub 項目名のクリックはその行を参照する()
        Dim dicDef = FormHost.fncDef()
        ' Adds customer and tender rows so that clicks on their labels can be tested.
        dicDef("Xml得意先") = "得意先:,1,0,10,550,10,1,9,10,0,,0,0,9999999999999,13,0,,"
        dicDef("Xmlテンダー") = "テンダー:,1,0,10,600,11,1,1307,11,0,,0,0,9999,4,0,,"
        Using host As New FormHost(dicDef)
            ' Focus sits on the store start to show that a label click writes to its own row, not
            ' to the focused box.
            host.mfrm.txt店舗From.Focus()
            FormHost.subAnswer(Of frmMASTER_GET.mfrmMASTER_GET)(Sub(frm) FormHost.subPickList(frm, "2"))
            host.subClick(host.mfrm.lbl得意先)
            FormHost.subAnswer(Of frmMASTER_GET.mfrmMASTER_GET)(Sub(frm) FormHost.subPickList(frm, "2"))
            host.subClick(host.mfrm.lblテンダー)
            Assert.Equal("高橋物産", host.mfrm.lbl得意先NmFrom.Text)
            Assert.Equal("クレジット", host.mfrm.lblテンダーNmFrom.Text)
            ' The store start keeps 1, even though it had focus through both clicks.
            Assert.Equal("1", host.mfrm.txt店舗From.Text)
            'クリックの時にフォーカスのあった項目は、その後も自分の行を参照する
            FormHost.subAnswer(Of frmMASTER_GET.mfrmMASTER_GET)(Sub(frm) FormHost.subPickList(frm, "2"))
            host.mfrm.txt店舗From.Focus()
            ' After the clicks, Home on the store start still opens the store reference and writes
            ' to the store start.
            host.subKey(Keys.Home)
            Assert.Equal("2", host.mfrm.txt店舗From.Text)
        End Using
    End Sub

    '定義に無い行・フラグ 0 の行は出ない
    <Fact>
    Public Sub 定義に無い行とフラグ0の行は出ない()
        Dim dicDef = FormHost.fncDef()
        ' Removing the supplier row shows that a missing definition hides the row.
        dicDef.Remove("Xml仕入先")
        dicDef("Xmlメーカー") = "メーカー:,0,0,10,350,6,1,7,6,0,,1,0,999999999,9,0,,"
        Using host As New FormHost(dicDef)
            Assert.False(host.mfrm.txt仕入先From.Visible)
            Assert.False(host.mfrm.txtメーカーFrom.Visible)
            ' A row left untouched stays visible, so the hiding applies only to the changed rows.
            Assert.True(host.mfrm.txt部門From.Visible)
        End Using
    End Sub

End Class
