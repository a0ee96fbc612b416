' 仕事ごとに１つのテスト（DESIGN の 1～11）。例の帳票プログラムと同じように画面を開いて操作する。
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class JobTests

    '1. 開く：定義の行・チェック／ラジオ・ヘッダー・Ｆキー名・初期値と名称、ShownGo と Disp_New_Go
    <Fact>
    Public Sub Job01_開くと定義どおりに並ぶ()
        Using host As New FormHost
            With host.mfrm
                Assert.True(.txt店舗From.Visible)
                Assert.Equal("*店舗:", .lbl店舗.Text)
                Assert.Equal(New Point(10 + 152, 250), .txt部門From.Location)
                Assert.Equal(7, .txt部門From.TabIndex)
                Assert.False(.txt仕入先To.Visible)
                Assert.False(.txt得意先From.Visible)
                Assert.Equal("本店", .lbl店舗NmFrom.Text)
                Assert.Equal("2026/12", .txt年月From.Text)
                Assert.Equal("2026/11/21", .txt日付From.Text)
                Assert.Equal("出力条件", .gbox_chk_1.Text)
                Assert.True(.chk2_1.Checked)
                Assert.True(.rbn2_6.Checked)
                Assert.Equal("テスト帳票", .CntHP.mcntHP_NAME(1))
                Assert.Equal("山田太郎", .CntHP.mcntHP_NAME(9))
                Assert.Equal("印刷", .CntFP.mcntFPstrFkey(5))
            End With
            Assert.Contains("Disp_New_Go", host.mlstEvent)
            Assert.Equal("ShownGo", host.mlstEvent.Last)
        End Using
    End Sub

    '2. コード範囲：入力したコードの名称をマスタから出す
    <Fact>
    Public Sub Job02_コードを入れると名称が出る()
        Using host As New FormHost
            host.subType(host.mfrm.txt部門From, "111")
            host.subType(host.mfrm.txtメーカーTo, "1002")
            Assert.Equal("野菜", host.mfrm.lbl部門NmFrom.Text)
            Assert.Equal("サクラ化学", host.mfrm.lblメーカーNmTo.Text)
        End Using
    End Sub

    '3. 年月と日付：年月の範囲から開始・終了日付、Home でカレンダーを開き選んだ日を書く
    <Fact>
    Public Sub Job03_年月から日付とカレンダー()
        Using host As New FormHost
            host.subType(host.mfrm.txt年月From, "202603")
            Assert.Equal("2026/02/21", host.mfrm.txt日付From.Text)

            FormHost.subAnswer(Of Frmプリント範囲.mFrmMCalender)(
                Sub(frm)
                    frm.mclMCalender1.SelectionEnd = #2026/07/07#
                    FormHost.fncInvoke(frm, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                End Sub)
            host.mfrm.txt日付To.Focus()
            host.subKey(Keys.Home)
            Assert.Equal("2026/07/07", host.mfrm.txt日付To.Text)
        End Using

        '終了のない日付行は項目名のクリックで開く。年月日の終了で取り消すとその項目に戻る
        Dim dicDef = FormHost.fncDef()
        dicDef("Xml日付") = "日付:,1,0,10,200,3,1,900,3,0,,0,0,99999999,10,0,,"
        dicDef("Xml年月日") = "年月日:,1,0,10,550,10,1,900,10,0,,1,20261201,20261231,10,0,,"
        dicDef("Xml年月日_xFF12_") = "年月日２:,1,0,10,600,11,1,900,11,0,,1,20261201,20261231,10,0,,"
        Using host As New FormHost(dicDef)
            FormHost.subAnswer(Of Frmプリント範囲.mFrmMCalender)(
                Sub(frm)
                    frm.mclMCalender1.SelectionEnd = #2026/08/08#
                    FormHost.fncInvoke(frm, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                End Sub)
            host.subClick(host.mfrm.lbl日付)
            Assert.Equal("2026/08/08", host.mfrm.txt日付From.Text)

            FormHost.subAnswer(Of Frmプリント範囲.mFrmMCalender)(Sub(frm) FormHost.fncInvoke(frm, "OnKeyDown", New KeyEventArgs(Keys.Escape)))
            host.mfrm.txt年月日To.Focus()
            host.mlstEvent.Clear()
            host.subKey(Keys.Home)
            Assert.DoesNotContain("Got 42", host.mlstEvent)
            Assert.Same(host.mfrm.txt年月日To, host.mfrm.ActiveControl)
        End Using
    End Sub

    '4. コンボ：マスタの一覧を出し、選ぶとコードと名称を書く
    <Fact>
    Public Sub Job04_コンボで選ぶ()
        Using host As New FormHost
            Assert.Equal(5, host.mfrm.cbo部門From.Items.Count)
            host.subPick(host.mfrm.cbo部門From, 2)
            Assert.Equal("121", host.mfrm.txt部門From.Text)
            Assert.Equal("牛肉", host.mfrm.lbl部門NmFrom.Text)
            Assert.Equal("121", host.mfrm.txt部門To.Text)
        End Using

        '店舗と店舗１を名称順に並べても、店舗の一覧は空にならない
        Dim dicDef = FormHost.fncDef()
        dicDef("Xml店舗_xFF11_") = "店舗１:,1,0,10,550,10,1,1,10,0,,1,1,3,5,0,,"
        Using host As New FormHost(dicDef, Sub(frm) frm.gintDispSort_03 = 1)
            Assert.Equal(3, host.mfrm.cbo店舗From.Items.Count)
            Assert.Equal(3, host.mfrm.cbo店舗１from.Items.Count)
        End Using
    End Sub

    '5. マスター参照：Home でその行の参照コードの一覧を、画面が渡す条件（店舗・部門）で絞って開き、選んだ行を書く
    <Fact>
    Public Sub Job05_Homeでマスター参照()
        Dim lst一覧 As New List(Of String)

        Using host As New FormHost
            FormHost.subAnswer(Of frmMASTER_GET.mfrmMASTER_GET)(
                Sub(frm)
                    lst一覧.AddRange(FormHost.fnc一覧(frm))
                    FormHost.subPickList(frm, "4901234567900")
                End Sub)
            host.mfrm.txt商品From.Focus()
            host.subKey(Keys.Home)
            Assert.Equal({"4901234567894", "4901234567900", "4901234567924"}, lst一覧.ToArray)
            Assert.Equal("4901234567900", host.mfrm.txt商品From.Text)
            Assert.Equal("りんご（本店）", host.mfrm.lbl商品NmFrom.Text)
            Assert.Equal("4901234567900", host.mfrm.txt商品To.Text)
        End Using

        '分類の一覧は、終了のない大分類の開始だけで絞る
        lst一覧.Clear()
        Dim dicDef = FormHost.fncDef()
        dicDef("Xml大分類") = "大分類:,1,0,10,550,10,1,2,10,0,,0,1,99,2,0,,"
        dicDef("Xml分類") = "分類:,1,0,10,600,11,1,6,11,0,,1,0,99,2,0,,"
        Using host As New FormHost(dicDef)
            FormHost.subAnswer(Of frmMASTER_GET.mfrmMASTER_GET)(
                Sub(frm)
                    lst一覧.AddRange(FormHost.fnc一覧(frm))
                    FormHost.subPickList(frm, "12")
                End Sub)
            host.mfrm.txt分類From.Focus()
            host.subKey(Keys.Home)
            Assert.Equal({"11", "12"}, lst一覧.ToArray)
        End Using
    End Sub

    '6. 自由選択：項目名のクリックで選択画面を開き、選んだ名称を行に出す
    <Fact>
    Public Sub Job06_自由選択()
        Using host As New FormHost
            FormHost.subAnswer(Of Frm季節選択.mFrm季節選択)(Sub(frm) FormHost.subPickChecks(frm, 0, 1))
            host.subClick(host.mfrm.lbl季節)
            Assert.Equal("春,夏,", host.mfrm.lbl季節NmFrom.Text)
        End Using
    End Sub

    '7. 出力条件：チェックとラジオ（赤表示、日付／期間の切り替え）、ホストへ Rbn／Chk イベント
    <Fact>
    Public Sub Job07_チェックとラジオ()
        Using host As New FormHost
            host.mfrm.rbn1_2.Checked = True
            host.mfrm.chk1_1.Checked = True
            host.mfrm.rbn2_1.Enabled = True
            host.mfrm.rbn2_1.Checked = True
            Assert.Equal(Color.Red, host.mfrm.rbn1_2.ForeColor)
            Assert.Equal(Color.Black, host.mfrm.rbn1_1.ForeColor)
            Assert.False(host.mfrm.txt年月From.Visible)
            Assert.False(host.mfrm.txt日付To.Visible)
            Assert.Contains("Rbn1Chg 32", host.mlstEvent)
            Assert.Contains("Chk1Chg 1", host.mlstEvent)
            Assert.Contains("Rbn2Chg 41", host.mlstEvent)
        End Using
    End Sub

    '8. Ｆキー：印刷は Out(5)、中止で初期値に戻り、終了で閉じる
    <Fact>
    Public Sub Job08_Fキー()
        Using host As New FormHost
            host.subType(host.mfrm.txt部門From, "111")
            host.subFkey(5)
            host.subKey(Keys.Shift Or Keys.F5)
            Assert.Equal({"Out 5", "Out 17"}, host.mlstEvent.Where(Function(s) s.StartsWith("Out")).ToArray)
            host.subFkey(3)
            Assert.Equal("0", host.mfrm.txt部門From.Text)
            host.subKey(Keys.F1)
            Assert.True(host.mfrm.IsDisposed)
        End Using
    End Sub

    '9. 担当者変更：担当キーで担当者一覧、パスワードのある担当者は入力させ、ヘッダーに出す
    <Fact>
    Public Sub Job09_担当者変更()
        Using host As New FormHost
            FormHost.subAnswer(Of frmMASTER_GET.mfrmMASTER_GET)(Sub(frm) FormHost.subPickList(frm, "2"))
            FormHost.subAnswerPassWord("1234")
            host.subFkey(13)
            Assert.Equal("2", host.mfrm.CntHP.mcntHP_NAME(8))
            Assert.Equal("佐藤花子", host.mfrm.CntHP.mcntHP_NAME(9))
        End Using
    End Sub

    '10. フォーカス：入るとその行のメモと Got、離れると Lost、変わると Txtchg
    <Fact>
    Public Sub Job10_フォーカスとイベント()
        Using host As New FormHost
            host.mlstEvent.Clear()
            host.mfrm.txt部門From.Focus()
            host.mfrm.txt部門From.Text = "112"
            host.mfrm.txtメーカーFrom.Focus()
            Application.DoEvents()
            Assert.Equal({"Got 11", "Txtchg 11", "Lost 11", "Got 15"}, host.mlstEvent.SkipWhile(Function(s) s <> "Got 11").Take(4).ToArray)
            Assert.Equal("メーカーメモ", host.mfrm.lblMemo1.Text)
        End Using
    End Sub

    '11. ホストが呼ぶ公開メソッド
    <Fact>
    Public Sub Job11_公開メソッド()
        Using host As New FormHost
            With host.mfrm
                Assert.Equal("ミドリ製紙", .fncmaker_Nm_Get(1001))
                .sub部門To_Off()
                Assert.False(.txt部門To.Visible)
                .txt年月To.Text = "2027/01"
                .subEYyyyMm_To_EDate()
                Assert.Equal("2027/01/20", .txt日付To.Text)
                .sub担当者変更(3, False)
                Assert.Equal("鈴木一郎", .CntHP.mcntHP_NAME(9))
                Assert.Equal(3, .glngIni担当者)
                'パスワードのある担当者はチェックでもパスワードを聞く（違えばヘッダーはそのまま）
                FormHost.subAnswerPassWord("1111")
                FormHost.subAnswer(Of Form)(Sub(frm) frm.Close(), "警告")
                .sub担当者チェック(2)
                Assert.Equal("鈴木一郎", .CntHP.mcntHP_NAME(9))
            End With
        End Using
    End Sub

End Class
