' Clears the print-range form and fills it from global settings tables. gudt項目Data supplies a
' From/To default and a flag for each item, and the check-box and radio-button tables supply the
' check states. The code first writes the store and date ranges, using gobj日付管理 to compute the
' default year-month. It then copies the other ranges and looks up display names for items whose
' flag is 1. After setting function keys, focus and the sort-button locks, it raises
' Frmプリント範囲_Disp_New_Go so listeners act only on a fully initialised screen. Optional items are
' guarded by length checks on the tables, so shorter tables do not raise index errors.
Option Strict Off
Option Explicit On

Imports clsCommDB
Imports clsTENPO
Imports clsDBNRI
Imports clsBUNRI
Imports clsBUMON
Imports clsREGMF
Imports clsSYSTM
Imports clsTANTO
Imports clsSIIRE
Imports clsMAKER
Imports clsSYOHN
Imports clsKMF
Imports clsCLASS
Imports clsSNAME
Imports clsHINBAN
Imports frmMASTER_GET
Imports Frm店舗選択
Imports Frm部門選択
Imports Frm季節選択
Imports Frm仕入先選択
Imports Frmメーカー選択
Imports frmMT2_SYOHN_GET
Imports Frm顧客選択

Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    '初期値セット
    Sub sub画面初期化()
        ' X indexes cntTextBox from 1 to mintMax_項目.
        Dim X As Integer

        '項目の値を初期化
        For X = 1 To mintMax_項目
            ' Every text box registered in cntTextBox is blanked first, so values left from an
            ' earlier display cannot survive into fields that the defaults below do not set.
            cntTextBox(X).Text = ""
        Next
        'ユーザー初期値セット
        If gudt項目Data(C_店舗).mintFlag > 0 Then
            ' With gintIni処理店舗 at 99999, the store range comes from the item table, and only for
            ' flags 1, 10 or 11. Any other value fixes both ends to that store: for example, 5
            ' gives From=To=5, with the same name on both labels.
            If gintIni処理店舗 = 99999 Then
                If gudt項目Data(C_店舗).mintFlag = 1 Or gudt項目Data(C_店舗).mintFlag = 10 Or gudt項目Data(C_店舗).mintFlag = 11 Then
                    txt店舗From.Text = gudt項目Data(C_店舗).mlngInitFrom
                    txt店舗To.Text = gudt項目Data(C_店舗).mlngInitTo
                    lbl店舗NmFrom.Text = fncTenpo_Nm_Get(txt店舗From.Text)
                    lbl店舗NmTo.Text = fncTenpo_Nm_Get(txt店舗To.Text)
                End If
            Else
                txt店舗From.Text = gintIni処理店舗
                lbl店舗NmFrom.Text = fncTenpo_Nm_Get(gintIni処理店舗)
                txt店舗To.Text = gintIni処理店舗
                lbl店舗NmTo.Text = fncTenpo_Nm_Get(gintIni処理店舗)
            End If
        Else
            ' A store flag of 0 or less skips all store defaults and checks chk1_2 instead.
            chk1_2.Checked = True
        End If

        ' The calendar settings and start date must be assigned before Fnc日付範囲取得 runs, because the
        ' start and end year-months read below come from that call.
        With gobj日付管理
            .mint週開始 = gintIni週開始曜日
            .mint期首 = gint期首
            .mint締日 = gint締日
            .mintStartDate = gintSTART_Date
            .mintEndDate = gintSTART_Date
            .Fnc日付範囲取得()
            ' A From of 0 and a To of 999999 mean "use the computed month". Any other value is
            ' formatted directly, for example 123456 becomes "1234/56".
            If CInt(gudt項目Data(C_年月).mlngInitFrom) = 0 Then
                txt年月From.Text = Format(.mintStart年月度, "0000/00")
            Else
                txt年月From.Text = Format(CInt(gudt項目Data(C_年月).mlngInitFrom), "0000/00")
            End If
            If CInt(gudt項目Data(C_年月).mlngInitTo) = 999999 Then
                txt年月To.Text = Format(.mintEnd年月度, "0000/00")
            Else
                txt年月To.Text = Format(CInt(gudt項目Data(C_年月).mlngInitTo), "0000/00")
            End If
        End With
        ' With flag 1 the year-month fields drive the dates. From is converted first; To is copied
        ' from From when mintToTxtFlag is 0, and only then converted, so each call sees the final
        ' month text.
        If gudt項目Data(C_年月).mintFlag = 1 Then
            Call subSYyyyMm_To_SDate()
            If gudt項目Data(C_年月).mintToTxtFlag = 0 Then
                txt年月To.Text = txt年月From.Text
            End If
            Call subEYyyyMm_To_EDate()
        Else
            ' Otherwise the day fields use 0 and 99999999 as markers for gintSTART_Date, so both
            ' ends default to the same day. Any other value is formatted directly, for example
            ' 12345678 becomes "1234/56/78".
            If CInt(gudt項目Data(C_日付).mlngInitFrom) = 0 Then
                txt日付From.Text = Format(gintSTART_Date, "0000/00/00")
            Else
                txt日付From.Text = Format(CInt(gudt項目Data(C_日付).mlngInitFrom), "0000/00/00")
            End If
            If CInt(gudt項目Data(C_日付).mlngInitTo) = 99999999 Then
                txt日付To.Text = Format(gintSTART_Date, "0000/00/00")
            Else
                txt日付To.Text = Format(CInt(gudt項目Data(C_日付).mlngInitTo), "0000/00/00")
            End If
        End If
        ' The numeric defaults become text through implicit conversion, which Option Strict Off
        ' allows. 品番 below is the exception and reads the string fields mstrInitFrom and
        ' mstrInitTo.
        txt大分類From.Text = gudt項目Data(C_大分).mlngInitFrom
        txt大分類To.Text = gudt項目Data(C_大分).mlngInitTo
        txt分類From.Text = gudt項目Data(C_分類).mlngInitFrom
        txt分類To.Text = gudt項目Data(C_分類).mlngInitTo
        txt部門From.Text = gudt項目Data(C_部門).mlngInitFrom
        txt部門To.Text = gudt項目Data(C_部門).mlngInitTo
        txt仕入先From.Text = gudt項目Data(C_仕入先).mlngInitFrom
        txt仕入先To.Text = gudt項目Data(C_仕入先).mlngInitTo
        txtメーカーFrom.Text = gudt項目Data(C_メーカー).mlngInitFrom
        txtメーカーTo.Text = gudt項目Data(C_メーカー).mlngInitTo
        txt商品From.Text = gudt項目Data(C_商品).mlngInitFrom
        txt商品To.Text = gudt項目Data(C_商品).mlngInitTo
        txt得意先From.Text = gudt項目Data(C_得意先).mlngInitFrom
        txt得意先To.Text = gudt項目Data(C_得意先).mlngInitTo
        txt担当者From.Text = gudt項目Data(C_担当者).mlngInitFrom
        txt担当者To.Text = gudt項目Data(C_担当者).mlngInitTo
        txtクラスFrom.Text = gudt項目Data(C_クラス).mlngInitFrom
        txtクラスTo.Text = gudt項目Data(C_クラス).mlngInitTo
        txt委託From.Text = gudt項目Data(C_委託).mlngInitFrom
        txt委託To.Text = gudt項目Data(C_委託).mlngInitTo
        txtレポートFrom.Text = gudt項目Data(C_レポート).mlngInitFrom
        txtレポートTo.Text = gudt項目Data(C_レポート).mlngInitTo
        txtレジFrom.Text = gudt項目Data(C_レジ).mlngInitFrom
        txtレジTo.Text = gudt項目Data(C_レジ).mlngInitTo
        txt品番From.Text = gudt項目Data(C_品番).mstrInitFrom
        txt品番to.Text = gudt項目Data(C_品番).mstrInitTo
        txtカラーFrom.Text = gudt項目Data(C_カラー).mlngInitFrom
        txtカラーTo.Text = gudt項目Data(C_カラー).mlngInitTo
        txtサイズFrom.Text = gudt項目Data(C_サイズ).mlngInitFrom
        txtサイズTo.Text = gudt項目Data(C_サイズ).mlngInitTo
        txt季節From.Text = gudt項目Data(C_季節).mlngInitFrom
        txt季節To.Text = gudt項目Data(C_季節).mlngInitTo
        ' No marker substitution happens here, so a stored 0 is shown as "0000/00/00".
        txt年月日From.Text = Format(CInt(gudt項目Data(C_年月日).mlngInitFrom), "0000/00/00")
        txt年月日To.Text = Format(CInt(gudt項目Data(C_年月日).mlngInitTo), "0000/00/00")
        ' Each optional item is read only when gudt項目Data is longer than its index. The ２ check
        ' also covers ３ and ４, so a table that reaches C_年月日２ must also reach C_年月日３ and C_年月日４.
        If gudt項目Data.Length > C_年月日５ Then
            txt年月日５From.Text = Format(CInt(gudt項目Data(C_年月日５).mlngInitFrom), "0000/00/00")
            txt年月日５To.Text = Format(CInt(gudt項目Data(C_年月日５).mlngInitTo), "0000/00/00")
        End If
        If gudt項目Data.Length > C_年月日２ Then
            txt年月日２From.Text = Format(CInt(gudt項目Data(C_年月日２).mlngInitFrom), "0000/00/00")
            txt年月日２To.Text = Format(CInt(gudt項目Data(C_年月日２).mlngInitTo), "0000/00/00")
            txt年月日３From.Text = Format(CInt(gudt項目Data(C_年月日３).mlngInitFrom), "0000/00/00")
            txt年月日３To.Text = Format(CInt(gudt項目Data(C_年月日３).mlngInitTo), "0000/00/00")
            txt年月日４From.Text = Format(CInt(gudt項目Data(C_年月日４).mlngInitFrom), "0000/00/00")
            txt年月日４To.Text = Format(CInt(gudt項目Data(C_年月日４).mlngInitTo), "0000/00/00")
        End If


        ' Names are looked up from the text boxes just filled, and only for items with flag 1.
        ' Labels for other flags are left untouched.
        If gudt項目Data(C_大分).mintFlag = 1 Then
            lbl大分類NmFrom.Text = fncDbnri_Nm_Get(txt大分類From.Text)
            lbl大分類NmTo.Text = fncDbnri_Nm_Get(txt大分類To.Text)
        End If
        If gudt項目Data(C_分類).mintFlag = 1 Then
            lbl分類NmFrom.Text = fncBunri_Nm_Get(txt分類From.Text)
            lbl分類NmTo.Text = fncBunri_Nm_Get(txt分類To.Text)
        End If
        If gudt項目Data(C_部門).mintFlag = 1 Then
            lbl部門NmFrom.Text = fncBumon_Nm_Get(txt部門From.Text)
            lbl部門NmTo.Text = fncBumon_Nm_Get(txt部門To.Text)
        End If
        If gudt項目Data(C_仕入先).mintFlag = 1 Then
            lbl仕入先NmFrom.Text = fncSiire_Nm_Get(txt仕入先From.Text)
            lbl仕入先NmTo.Text = fncSiire_Nm_Get(txt仕入先To.Text)
        End If
        If gudt項目Data(C_メーカー).mintFlag = 1 Then
            lblメーカーNmFrom.Text = fncmaker_Nm_Get(txtメーカーFrom.Text)
            lblメーカーNmTo.Text = fncmaker_Nm_Get(txtメーカーTo.Text)
        End If
        If gudt項目Data(C_商品).mintFlag = 1 Then
            lbl商品NmFrom.Text = fncSyohn_Nm_Get(txt商品From.Text)
            lbl商品NmTo.Text = fncSyohn_Nm_Get(txt商品To.Text)
        End If
        If gudt項目Data(C_得意先).mintFlag = 1 Then
            lbl得意先NmFrom.Text = fnckmf_Nm_Get(txt得意先From.Text)
            lbl得意先NmTo.Text = fnckmf_Nm_Get(txt得意先To.Text)
        End If
        If gudt項目Data(C_担当者).mintFlag = 1 Then
            lbl担当者NmFrom.Text = fncTanto_Nm_Get(txt担当者From.Text)
            lbl担当者NmTo.Text = fncTanto_Nm_Get(txt担当者To.Text)
        End If
        If gudt項目Data(C_クラス).mintFlag = 1 Then
            lblクラスNmFrom.Text = fncclass_Nm_Get(txtクラスFrom.Text)
            lblクラスNmTo.Text = fncclass_Nm_Get(txtクラスTo.Text)
        End If
        If gudt項目Data(C_レジ).mintFlag = 1 Then
            lblレジNmFrom.Text = fncRegmf_Nm_Get(txtレジFrom.Text)
            lblレジNmTo.Text = fncRegmf_Nm_Get(txtレジTo.Text)
        End If
        ' These labels are always blanked, because no name lookup runs for 品番, カラー, サイズ or 季節
        ' here.
        lbl品番NmFrom.Text = ""
        lbl品番NmTo.Text = ""
        lblカラーNmFrom.Text = ""
        lblカラーNmTo.Text = ""
        lblサイズNmFrom.Text = ""
        lblサイズNmTo.Text = ""
        lbl季節NmFrom.Text = ""
        lbl季節NmTo.Text = ""
        ' The color and size name fields take string defaults, and only when the table is long
        ' enough and the flag is 1.
        If gudt項目Data.Length > C_カラー名称 Then
            If gudt項目Data(C_カラー名称).mintFlag = 1 Then
                txtカラー名称From.Text = gudt項目Data(C_カラー名称).mstrInitFrom
                txtカラー名称To.Text = gudt項目Data(C_カラー名称).mstrInitTo
            End If
        End If
        If gudt項目Data.Length > C_サイズ名称 Then
            If gudt項目Data(C_サイズ名称).mintFlag = 1 Then
                txtサイズ名称From.Text = gudt項目Data(C_サイズ名称).mstrInitFrom
                txtサイズ名称To.Text = gudt項目Data(C_サイズ名称).mstrInitTo
            End If
        End If
        ' The second store item uses the same 1/10/11 flag rule as the main store but never
        ' consults gintIni処理店舗, and its names come from fncTenpo1_Nm_Get.
        If gudt項目Data.Length > C_店舗１ Then
            If gudt項目Data(C_店舗１).mintFlag > 0 Then
                If gudt項目Data(C_店舗１).mintFlag = 1 Or gudt項目Data(C_店舗１).mintFlag = 10 Or gudt項目Data(C_店舗１).mintFlag = 11 Then
                    txt店舗１From.Text = gudt項目Data(C_店舗１).mlngInitFrom
                    txt店舗１To.Text = gudt項目Data(C_店舗１).mlngInitTo
                    lbl店舗１NmFrom.Text = fncTenpo1_Nm_Get(txt店舗１From.Text)
                    lbl店舗１NmTo.Text = fncTenpo1_Nm_Get(txt店舗１To.Text)
                End If
            End If
        End If
        If gudt項目Data.Length > C_テンダー Then
            If gudt項目Data(C_テンダー).mintFlag = 1 Then
                ' "#0" always writes at least one digit, so 0 becomes "0" rather than empty, and
                ' the name lookup receives that formatted text.
                txtテンダーFrom.Text = Format(gudt項目Data(C_テンダー).mlngInitFrom, "#0")
                txtテンダーTo.Text = Format(gudt項目Data(C_テンダー).mlngInitTo, "#0")
                lblテンダーNmFrom.Text = fncTender_Nm_Get(txtテンダーFrom.Text)
                lblテンダーNmTo.Text = fncTender_Nm_Get(txtテンダーTo.Text)
            End If
        End If
        ' Each group's eight boxes copy the matching eight flags of one table entry in order.
        chk1_1.Checked = gudtチェックボックス項目Data(C_チェック1).mblnchkNm1_Chk
        chk1_2.Checked = gudtチェックボックス項目Data(C_チェック1).mblnchkNm2_Chk
        chk1_3.Checked = gudtチェックボックス項目Data(C_チェック1).mblnchkNm3_Chk
        chk1_4.Checked = gudtチェックボックス項目Data(C_チェック1).mblnchkNm4_Chk
        chk1_5.Checked = gudtチェックボックス項目Data(C_チェック1).mblnchkNm5_Chk
        chk1_6.Checked = gudtチェックボックス項目Data(C_チェック1).mblnchkNm6_Chk
        chk1_7.Checked = gudtチェックボックス項目Data(C_チェック1).mblnchkNm7_Chk
        chk1_8.Checked = gudtチェックボックス項目Data(C_チェック1).mblnchkNm8_Chk

        ' If these buttons share a container, WinForms unchecks siblings when one is checked. In
        ' that case, when several flags are True, the last one assigned stays selected.
        rbn1_1.Checked = gudtラジオボックス項目Data(C_ラジオ1).mblnchkNm1_Chk
        rbn1_2.Checked = gudtラジオボックス項目Data(C_ラジオ1).mblnchkNm2_Chk
        rbn1_3.Checked = gudtラジオボックス項目Data(C_ラジオ1).mblnchkNm3_Chk
        rbn1_4.Checked = gudtラジオボックス項目Data(C_ラジオ1).mblnchkNm4_Chk
        rbn1_5.Checked = gudtラジオボックス項目Data(C_ラジオ1).mblnchkNm5_Chk
        rbn1_6.Checked = gudtラジオボックス項目Data(C_ラジオ1).mblnchkNm6_Chk
        rbn1_7.Checked = gudtラジオボックス項目Data(C_ラジオ1).mblnchkNm7_Chk
        rbn1_8.Checked = gudtラジオボックス項目Data(C_ラジオ1).mblnchkNm8_Chk

        chk2_1.Checked = gudtチェックボックス項目Data(C_チェック2).mblnchkNm1_Chk
        chk2_2.Checked = gudtチェックボックス項目Data(C_チェック2).mblnchkNm2_Chk
        chk2_3.Checked = gudtチェックボックス項目Data(C_チェック2).mblnchkNm3_Chk
        chk2_4.Checked = gudtチェックボックス項目Data(C_チェック2).mblnchkNm4_Chk
        chk2_5.Checked = gudtチェックボックス項目Data(C_チェック2).mblnchkNm5_Chk
        chk2_6.Checked = gudtチェックボックス項目Data(C_チェック2).mblnchkNm6_Chk
        chk2_7.Checked = gudtチェックボックス項目Data(C_チェック2).mblnchkNm7_Chk
        chk2_8.Checked = gudtチェックボックス項目Data(C_チェック2).mblnchkNm8_Chk
        rbn2_1.Checked = gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm1_Chk
        rbn2_2.Checked = gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm2_Chk
        rbn2_3.Checked = gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm3_Chk
        rbn2_4.Checked = gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm4_Chk
        rbn2_5.Checked = gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm5_Chk
        rbn2_6.Checked = gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm6_Chk
        rbn2_7.Checked = gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm7_Chk
        rbn2_8.Checked = gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm8_Chk
        ' The third radio group is loaded only when the radio table has exactly four entries, so a
        ' table of any other length leaves rbn3 unchanged.
        If gudtラジオボックス項目Data.Length = 4 Then
            rbn3_1.Checked = gudtラジオボックス項目Data(C_ラジオ3).mblnchkNm1_Chk
            rbn3_2.Checked = gudtラジオボックス項目Data(C_ラジオ3).mblnchkNm2_Chk
            rbn3_3.Checked = gudtラジオボックス項目Data(C_ラジオ3).mblnchkNm3_Chk
            rbn3_4.Checked = gudtラジオボックス項目Data(C_ラジオ3).mblnchkNm4_Chk
            rbn3_5.Checked = gudtラジオボックス項目Data(C_ラジオ3).mblnchkNm5_Chk
            rbn3_6.Checked = gudtラジオボックス項目Data(C_ラジオ3).mblnchkNm6_Chk
            rbn3_7.Checked = gudtラジオボックス項目Data(C_ラジオ3).mblnchkNm7_Chk
            rbn3_8.Checked = gudtラジオボックス項目Data(C_ラジオ3).mblnchkNm8_Chk
        End If
        mcl_NotUse.Visible = False

        ' Function keys are configured after all field values are in place.
        Call subFkey_Function()

        'キャンセルフラグセット
        mblnChk_Cancel = False
        ' If store entry is disabled, focus goes to 部門From and then to the next tab stop after
        ' 店舗From. Otherwise it moves forward from 店舗From and back one step from wherever that
        ' landed.
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Me.SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Me.SelectNextControl(txt店舗From, True, True, True, True)
            Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
        End If

        'ソートのパターンが設定ファイル値指定の場合、選択されていないソート項目を使用不可にする
        If gudtラジオボックス項目Data(C_ラジオ2).mintFlag = 1 Then
            ' Sort buttons are locked only when radio group 2 has flag 1 and gudtCommandData(1)
            ' holds a command. Then each of rbn2_1 to rbn2_6 that is unchecked is disabled, while
            ' rbn2_7 and rbn2_8 keep their state.
            If gudtCommandData(1).mstrConnand <> vbNullString Then
                If rbn2_1.Checked = False Then
                    rbn2_1.Enabled = False
                End If
                If rbn2_2.Checked = False Then
                    rbn2_2.Enabled = False
                End If
                If rbn2_3.Checked = False Then
                    rbn2_3.Enabled = False
                End If
                If rbn2_4.Checked = False Then
                    rbn2_4.Enabled = False
                End If
                If rbn2_5.Checked = False Then
                    rbn2_5.Enabled = False
                End If
                If rbn2_6.Checked = False Then
                    rbn2_6.Enabled = False
                End If
            End If
        End If

        ' Focus is placed again after the sort buttons may have been disabled. It moves back from
        ' 店舗To when store entry is enabled, and forward from 店舗From when it is not.
        If txt店舗From.Enabled = True Then
            Me.SelectNextControl(txt店舗To, False, True, True, True)

        Else
            Me.SelectNextControl(txt店舗From, True, True, True, True)
        End If

        'Frmプリント範囲_Disp_NEWイベントトリガー
        RaiseEvent Frmプリント範囲_Disp_New_Go()

    End Sub

End Class
