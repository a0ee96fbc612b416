' Handles the lookup key on the print-range form. For the chosen input item it picks a master code
' and loads the shared lookup form gFrmMs_Get with up to two range filters taken from the form's
' other From/To boxes. It then shows that form and writes the picked code and name back into the
' From or To box named by mintTag. Code 900 goes to the calendar routine instead, and codes 1301
' to 1399 become master 13 with a sub-master number. When gintIniMATE is 2 the product lookup uses
' gFrmMT2_Syohn_Get, and FncSyohn_Home_Chk gates the store-dependent codes 4 and 101 and stores
' the single store in gFrmMs_Get.
Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

#Region "処理選択後のＦキー実行処理"
    ''' <summary>
    ''' Runs a lookup for input item intKoumoku. The result is routed by mintTag, not by intKoumoku,
    ''' so mintTag must already name the From or To box the pick belongs to.
    ''' </summary>
    Public Sub subHome_Key_Down(ByVal intKoumoku As Integer)

        Dim intHome As Integer

        ' The staff-change item always uses lookup code 14, whatever its table entry holds; every
        ' other item takes its code from mintHome in gudt項目Data.
        If intKoumoku = C_担当者変更 Then
            intHome = 14
        Else
            intHome = gudt項目Data(intKoumoku).mintHome
        End If

        ' Cleared on every call. mintHomeFlag stays 0 unless a value is actually picked through
        ' gFrmMs_Get below, so a cancelled, skipped or gFrmMT2_Syohn_Get lookup leaves it at 0.
        mstrCd = ""
        mstrNm = ""
        mintHomeFlag = 0

        ' Code 900 goes to the calendar routine and returns at once, so none of the lookup form's
        ' state below is touched for it.
        If intHome = 900 Then
            subCalender_Syori()
            Exit Sub
        End If

        ' Every filter below is written on the shared lookup form. The local intHome can still
        ' change, to 999 or to 13, before the decision to open a dialog.
        With gFrmMs_Get

            ' gFrmMs_Get is one form reused by every lookup, so both filter slots are reset first;
            ' otherwise a department range set for one lookup would still narrow the next one.
            .mblnInCond1_Flag = False
            .mstrInCond1_Name = ""
            .mlngInCond1_From = 0
            .mlngInCond1_To = 0

            .mblnInCond2_Flag = False
            .mstrInCond2_Name = ""
            .mlngInCond2_From = 0
            .mlngInCond2_To = 0

            ' Code 4 needs a single store. When the check fails the code becomes 999, which is
            ' neither 900 nor below 900, so the call then ends with no dialog and no message.
            If intHome = 4 Then
                If FncSyohn_Home_Chk() = False Then
                    intHome = 999
                Else
                    ' From and To both take the From store, so the lookup is limited to exactly
                    ' one store, e.g. a From box holding "12" gives the range 12..12.
                    .mlngInCond1_From = CInt(txt店舗From.Text)
                    .mlngInCond1_To = CInt(txt店舗From.Text)
                End If
            End If

            '売上集計の時だけ別データを粉だす

            If intHome = 10 Then
                ' Code 10 is narrowed by department only when the 部門 item's flag is 1. The "*"
                ' marks are stripped from the caption so it can serve as the condition name. A
                ' hidden To box means the item is a single value, so From fills both ends.
                If gudt項目Data(C_部門).mintFlag = 1 Then
                    .mblnInCond1_Flag = True
                    .mstrInCond1_Name = Replace(lbl部門.Text, "*", "")
                    If txt部門To.Visible = False Then
                        .mlngInCond1_From = CLng(txt部門From.Text)
                        .mlngInCond1_To = CLng(txt部門From.Text)
                    Else
                        .mlngInCond1_From = CLng(txt部門From.Text)
                        .mlngInCond1_To = CLng(txt部門To.Text)
                    End If
                End If
            End If

            ' Code 101 also requires the single-store check. With gintIniMATE 2 it prepares
            ' gFrmMT2_Syohn_Get with company and store instead of setting filters on gFrmMs_Get.
            If intHome = 101 Then
                If FncSyohn_Home_Chk() = False Then
                    intHome = 999
                Else
                    If gintIniMATE = 2 Then
                        With gFrmMT2_Syohn_Get
                            .mintInKaisya = gintIni会社
                            .mintInTenpo = CInt(txt店舗From.Text)
                        End With
                    Else
                        ' Slot 1 carries the 分類 range and slot 2 the 部門 range. An item whose flag
                        ' is 0 gets 0..9999 with its condition flag off, so every four-digit code
                        ' passes and no named condition is set.
                        If gudt項目Data(C_分類).mintFlag = 0 Then
                            .mblnInCond1_Flag = False
                            .mlngInCond1_From = 0
                            .mlngInCond1_To = 9999
                        Else
                            .mblnInCond1_Flag = True
                            .mstrInCond1_Name = Replace(lbl分類.Text, "*", "")
                            If txt分類To.Visible = False Then
                                .mlngInCond1_From = CInt(txt分類From.Text)
                                .mlngInCond1_To = CInt(txt分類From.Text)
                            Else
                                .mlngInCond1_From = CInt(txt分類From.Text)
                                .mlngInCond1_To = CInt(txt分類To.Text)
                            End If
                        End If

                        If gudt項目Data(C_部門).mintFlag = 0 Then
                            .mblnInCond2_Flag = False
                            .mlngInCond2_From = 0
                            .mlngInCond2_To = 9999
                        Else
                            .mblnInCond2_Flag = True
                            .mstrInCond2_Name = Replace(lbl部門.Text, "*", "")
                            If txt部門To.Visible = False Then
                                ' A single 部門 of 0 is widened to 0..9999, so 0 stands for all
                                ' departments, while any other single value, e.g. 7, gives 7..7.
                                If CInt(txt部門From.Text) = 0 Then
                                    .mlngInCond2_From = 0
                                    .mlngInCond2_To = 9999
                                Else
                                    .mlngInCond2_From = CInt(txt部門From.Text)
                                    .mlngInCond2_To = CInt(txt部門From.Text)
                                End If
                            Else
                                .mlngInCond2_From = CInt(txt部門From.Text)
                                .mlngInCond2_To = CInt(txt部門To.Text)
                            End If
                        End If
                    End If
                End If
            End If

            ' Code 30 is the maker lookup. With the maker item's flag at 0 the condition flag is
            ' set with the range 0..999999999 and the item's own name as caption.
            If intHome = 30 Then
                If gudt項目Data(C_メーカー).mintFlag = 0 Then
                    .mblnInCond1_Flag = True
                    .mstrInCond1_Name = Replace(gudt項目Data(C_メーカー).mstrName, "*", "")
                    .mlngInCond1_From = 0
                    .mlngInCond1_To = 999999999
                Else
                    ' A single maker (no To box, or From equal to To, e.g. 15 and 15) turns the
                    ' condition flag off but still narrows to 15..15, while a real range, e.g.
                    ' 10..20, turns it on. When the To-box flag is nonzero this compare reads both
                    ' boxes, so both must hold numbers or CInt throws.
                    If gudt項目Data(C_メーカー).mintToTxtFlag = 0 OrElse _
                       CInt(txtメーカーFrom.Text) = CInt(txtメーカーTo.Text) Then
                        .mblnInCond1_Flag = False
                        .mstrInCond1_Name = Replace(gudt項目Data(C_メーカー).mstrName, "*", "")
                        .mlngInCond1_From = CInt(txtメーカーFrom.Text)
                        .mlngInCond1_To = CInt(txtメーカーFrom.Text)
                    Else
                        .mblnInCond1_Flag = True
                        .mstrInCond1_Name = Replace(gudt項目Data(C_メーカー).mstrName, "*", "")
                        .mlngInCond1_From = CInt(txtメーカーFrom.Text)
                        .mlngInCond1_To = CInt(txtメーカーTo.Text)
                    End If
                End If
            End If

            ' Codes 1301 to 1399 share master 13 and differ by sub-master, e.g. 1305 gives
            ' sub-master 5 (1305 Mod 100) and code 13. This must run before the below-900 test,
            ' which these codes would otherwise fail.
            If intHome >= 1301 And intHome <= 1399 Then
                .mintInMasterSub = intHome Mod 100
                intHome = 13
            End If

            ' Only codes below 900 open a dialog. The 999 set by a failed store check ends the
            ' call here.
            If intHome < 900 Then

                ' Master code and company are set on the lookup form, and mblnChk_Cancel is set,
                ' before any dialog is shown.
                .mintInMaster = intHome
                .mintInKaisya = gintIni会社
                mblnChk_Cancel = True

                ' With gintIniMATE 2 the product lookup opens gFrmMT2_Syohn_Get, which got company
                ' and store above. Only the product From and To tags are written on this path, and
                ' mintHomeFlag is not set here.
                If gintIniMATE = 2 And intHome = 101 Then
                    gFrmMT2_Syohn_Get.ShowDialog()
                    If gFrmMT2_Syohn_Get.mblnOutFlag = True Then
                        Select Case mintTag
                            Case C_商品F ' From  
                                ' "#############0" prints the code without leading zeros and at
                                ' least one digit, e.g. 123 gives "123" and 0 gives "0". A product
                                ' copy flag of 1 makes To mirror the From pick, so one product is
                                ' chosen in one step.
                                txt商品From.Text = Format(gFrmMT2_Syohn_Get.mlngOutCD, "#############0")
                                lbl商品NmFrom.Text = gFrmMT2_Syohn_Get.mstrOutNM
                                If gudt項目Data(C_商品).mintCopyFlag = 1 Then
                                    txt商品To.Text = txt商品From.Text
                                    lbl商品NmTo.Text = lbl商品NmFrom.Text
                                End If
                                ' Focus moves to the next control in tab order so entry carries on
                                ' after the pick.
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_商品T ' To  
                                txt商品To.Text = Format(gFrmMT2_Syohn_Get.mlngOutCD, "#############0")
                                lbl商品NmTo.Text = gFrmMT2_Syohn_Get.mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        End Select
                    Else
                        ' When nothing is picked, CntFP.cntsubFP_Disp(1) is called and the product
                        ' boxes keep their values.
                        CntFP.cntsubFP_Disp(1)
                    End If
                Else

                    '************************************************************************
                    '「売場分類」とか「大分類」のマスター参照の時
                    '無理に追加(2009/11/18)
                    If intHome = 5 Then
                        ' Codes 5 and 6 are narrowed here, just before the dialog, by the item
                        ' above them: code 5 by the 分類 range and code 6 by the 大分類 range, each
                        ' only when that item's flag is 1. A hidden To box again means From fills
                        ' both ends.
                        If gudt項目Data(C_分類).mintFlag = 1 Then
                            .mblnInCond1_Flag = True
                            .mstrInCond1_Name = Replace(lbl分類.Text, "*", "")
                            If txt分類To.Visible = False Then
                                .mlngInCond1_From = CLng(txt分類From.Text)
                                .mlngInCond1_To = CLng(txt分類From.Text)
                            Else
                                .mlngInCond1_From = CLng(txt分類From.Text)
                                .mlngInCond1_To = CLng(txt分類To.Text)
                            End If
                        End If
                    End If
                    '************************************************************************
                    '「売場分類」とか「大分類」のマスター参照の時
                    '無理に追加(2009/11/18)：売場中分類
                    If intHome = 6 Then
                        If gudt項目Data(C_大分).mintFlag = 1 Then
                            .mblnInCond1_Flag = True
                            .mstrInCond1_Name = Replace(lbl大分類.Text, "*", "")
                            If txt大分類To.Visible = False Then
                                .mlngInCond1_From = CLng(txt大分類From.Text)
                                .mlngInCond1_To = CLng(txt大分類From.Text)
                            Else
                                .mlngInCond1_From = CLng(txt大分類From.Text)
                                .mlngInCond1_To = CLng(txt大分類To.Text)
                            End If
                        End If
                    End If

                    '************************************************************************


                    .ShowDialog()

                    ' On a confirmed pick mintHomeFlag becomes 1, and the code and name go to the
                    ' box pair that mintTag names.
                    If .mblnOutFlag = True Then
                        mintHomeFlag = 1

                        Select Case mintTag

                            Case C_店舗F
                                ' "####0" prints without padding, e.g. 3 gives "3". With the
                                ' item's copy flag at 1 the From pick is also copied to To, so the
                                ' range is that one value until To is edited; the same pattern
                                ' repeats for each item below.
                                txt店舗From.Text = Format(.mlngOutCD, "####0")
                                lbl店舗NmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_店舗).mintCopyFlag = 1 Then
                                    txt店舗To.Text = txt店舗From.Text
                                    lbl店舗NmTo.Text = lbl店舗NmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_店舗T
                                txt店舗To.Text = Format(.mlngOutCD, "####0")
                                lbl店舗NmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                            Case C_大分F
                                txt大分類From.Text = Format(.mlngOutCD, "####0")
                                lbl大分類NmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_大分).mintCopyFlag = 1 Then
                                    txt大分類To.Text = txt大分類From.Text
                                    lbl大分類NmTo.Text = lbl大分類NmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_大分T
                                txt大分類To.Text = Format(.mlngOutCD, "####0")
                                lbl大分類NmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                            Case C_分類F
                                txt分類From.Text = Format(.mlngOutCD, "####0")
                                lbl分類NmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_分類).mintCopyFlag = 1 Then
                                    txt分類To.Text = txt分類From.Text
                                    lbl分類NmTo.Text = lbl分類NmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_分類T
                                txt分類To.Text = Format(.mlngOutCD, "####0")
                                lbl分類NmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                            Case C_部門F
                                txt部門From.Text = Format(.mlngOutCD, "####0")
                                lbl部門NmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_部門).mintCopyFlag = 1 Then
                                    txt部門To.Text = txt部門From.Text
                                    lbl部門NmTo.Text = lbl部門NmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_部門T
                                txt部門To.Text = Format(.mlngOutCD, "####0")
                                lbl部門NmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                            Case C_仕入先F
                                ' Supplier codes use "######0", maker "#########0", and product,
                                ' customer and staff "#############0". Each prints the digits
                                ' without leading zeros, e.g. 42 gives "42".
                                txt仕入先From.Text = Format(.mlngOutCD, "######0")
                                lbl仕入先NmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_仕入先).mintCopyFlag = 1 Then
                                    txt仕入先To.Text = txt仕入先From.Text
                                    lbl仕入先NmTo.Text = lbl仕入先NmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_仕入先T
                                txt仕入先To.Text = Format(.mlngOutCD, "######0")
                                lbl仕入先NmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                            Case C_メーカーF
                                txtメーカーFrom.Text = Format(.mlngOutCD, "#########0")
                                lblメーカーNmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_メーカー).mintCopyFlag = 1 Then
                                    txtメーカーTo.Text = txtメーカーFrom.Text
                                    lblメーカーNmTo.Text = lblメーカーNmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_メーカーT
                                txtメーカーTo.Text = Format(.mlngOutCD, "#########0")
                                lblメーカーNmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_商品F ' From  
                                txt商品From.Text = Format(.mlngOutCD, "#############0")
                                lbl商品NmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_商品).mintCopyFlag = 1 Then
                                    txt商品To.Text = txt商品From.Text
                                    lbl商品NmTo.Text = lbl商品NmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_商品T ' To  
                                txt商品To.Text = Format(.mlngOutCD, "#############0")
                                lbl商品NmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                            Case C_得意先F
                                txt得意先From.Text = Format(.mlngOutCD, "#############0")
                                lbl得意先NmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_得意先).mintCopyFlag = 1 Then
                                    txt得意先To.Text = txt得意先From.Text
                                    lbl得意先NmTo.Text = lbl得意先NmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_得意先T
                                txt得意先To.Text = Format(.mlngOutCD, "#############0")
                                lbl得意先NmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                            Case C_担当者F
                                txt担当者From.Text = Format(.mlngOutCD, "#############0")
                                lbl担当者NmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_担当者).mintCopyFlag = 1 Then
                                    txt担当者To.Text = txt担当者From.Text
                                    lbl担当者NmTo.Text = lbl担当者NmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_担当者T
                                txt担当者To.Text = Format(.mlngOutCD, "#############0")
                                lbl担当者NmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                            Case C_クラスF
                                txtクラスFrom.Text = Format(.mlngOutCD, "####0")
                                lblクラスNmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_クラス).mintCopyFlag = 1 Then
                                    txtクラスTo.Text = txtクラスFrom.Text
                                    lblクラスNmTo.Text = lblクラスNmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_クラスT
                                txtクラスTo.Text = Format(.mlngOutCD, "####0")
                                lblクラスNmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                            Case C_レジF                         'レジＦ発番
                                txtレジFrom.Text = Format(.mlngOutCD, "####0")
                                lblレジNmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_レジ).mintCopyFlag = 1 _
                                Then
                                    txtレジTo.Text = txtレジFrom.Text
                                    lblレジNmTo.Text = lblレジNmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_レジT
                                txtレジTo.Text = Format(.mlngOutCD, "####0")
                                lblレジNmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                            ' The 品番 pair writes the numeric code into the メーカー boxes and the
                            ' string code mstrOutCD into the 品番 boxes, so one pick fills two
                            ' items. The copy flag copies only the 品番 box and name, not the メーカー
                            ' box.
                            Case C_品番F     'レジマスター　品番発番
                                txtメーカーFrom.Text = Format(.mlngOutCD, "########0")
                                txt品番From.Text = .mstrOutCD
                                lbl品番NmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_品番).mintCopyFlag = 1 Then
                                    txt品番to.Text = txt品番From.Text
                                    lbl品番NmTo.Text = lbl品番NmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_品番T
                                txtメーカーTo.Text = Format(.mlngOutCD, "########0")
                                txt品番to.Text = .mstrOutCD
                                lbl品番NmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                            Case C_カラーF     'カラー
                                txtカラーFrom.Text = Format(.mlngOutCD, "####0")
                                lblカラーNmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_カラー).mintCopyFlag = 1 Then
                                    txtカラーTo.Text = txtカラーFrom.Text
                                    lblカラーNmTo.Text = lblカラーNmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_カラーT
                                txtカラーTo.Text = Format(.mlngOutCD, "####0")
                                lblカラーNmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                            Case C_サイズF     'サイズ
                                txtサイズFrom.Text = Format(.mlngOutCD, "####0")
                                lblサイズNmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_サイズ).mintCopyFlag = 1 Then
                                    txtサイズTo.Text = txtサイズFrom.Text
                                    lblサイズNmTo.Text = lblサイズNmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_サイズT
                                txtサイズTo.Text = Format(.mlngOutCD, "####0")
                                lblサイズNmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                            Case C_季節F
                                txt季節From.Text = Format(.mlngOutCD, "####0")
                                lbl季節NmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_季節).mintCopyFlag = 1 Then
                                    txt季節To.Text = txt季節From.Text
                                    lbl季節NmTo.Text = lbl季節NmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_季節T
                                txt季節To.Text = Format(.mlngOutCD, "####0")
                                lbl季節NmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_店舗１F
                                txt店舗１From.Text = Format(.mlngOutCD, "####0")
                                lbl店舗１NmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_店舗１).mintCopyFlag = 1 Then
                                    txt店舗１To.Text = txt店舗１From.Text
                                    lbl店舗１NmTo.Text = lbl店舗１NmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_店舗１T
                                txt店舗１To.Text = Format(.mlngOutCD, "####0")
                                lbl店舗１NmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_テンダーF
                                txtテンダーFrom.Text = Format(.mlngOutCD, "####0")
                                lblテンダーNmFrom.Text = .mstrOutNM
                                If gudt項目Data(C_テンダー).mintCopyFlag = 1 Then
                                    txtテンダーTo.Text = txtテンダーFrom.Text
                                    lblテンダーNmTo.Text = lblテンダーNmFrom.Text
                                End If
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case C_テンダーT
                                txtテンダーTo.Text = Format(.mlngOutCD, "####0")
                                lblテンダーNmTo.Text = .mstrOutNM
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                                '2009.11.11 add start
                            Case C_担当者変更
                                ' The staff-change item hands the picked code to sub担当者変更 and then
                                ' calls CntFP.cntsubFP_Disp(1), even though the pick succeeded.
                                Call sub担当者変更(.mlngOutCD, True)
                                CntFP.cntsubFP_Disp(1)
                                '2010/01/05 Add Start
                            Case C_年月F, C_年月T, C_日付F, C_日付T
                                Exit Select
                                '2010/01/05 Add End
                            Case C_委託F, C_委託T, C_レポートF, C_レポートT
                                Exit Select
                            Case 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50, 51, 52, 57, 58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, 73, 74, 75, 76, 77, 78, 79, 80, 81, 82, 83, 84, 85, 86, 87, 88, 89, 90
                                Exit Select
                                '2009.11.11 add end
                        End Select
                    Else
                        ' A cancelled pick calls CntFP.cntsubFP_Disp(1), and every box keeps its
                        ' value.
                        CntFP.cntsubFP_Disp(1)

                    End If
                End If
            End If
        End With

    End Sub
#End Region

    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '   機能    : 処理区分をチェックする
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Private Function FncSyohn_Home_Chk() As Boolean

        ' Starts False, so any path that does not set it reports that the single-store condition
        ' is not met.
        FncSyohn_Home_Chk = False

        ' The store item's flag must be nonzero and at most 1; with flag 0 the check fails at once
        ' and mintIn処理店舗 is left as it was.
        If gudt項目Data(C_店舗).mintFlag <> 0 AndAlso gudt項目Data(C_店舗).mintFlag <= 1 Then
            ' If gintIni処理店舗 is anything but 99999, or the store item has no To box, the From
            ' store is taken as the store to process. It is stored in gFrmMs_Get.mintIn処理店舗 for
            ' the lookup form.
            If gintIni処理店舗 <> 99999 Or gudt項目Data(C_店舗).mintToTxtFlag = 0 Then
                FncSyohn_Home_Chk = True
                gFrmMs_Get.mintIn処理店舗 = CInt(txt店舗From.Text)
            Else

                ' Otherwise a range passes only when it is one store: From 3 and To 3 passes with
                ' store 3, while From 3 and To 5 fails and leaves mintIn処理店舗 unchanged. Both boxes
                ' must hold numbers, since CInt throws on other text.
                If CInt(txt店舗From.Text) = CInt(txt店舗To.Text) Then
                    gFrmMs_Get.mintIn処理店舗 = CInt(txt店舗From.Text)
                    FncSyohn_Home_Chk = True
                End If

            End If
        End If

    End Function

End Class
