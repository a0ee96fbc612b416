' Validates and fills the From/To range boxes of a print-range form for supplier code, year-month,
' date and classification. Each box's LostFocus handler puts a default into an empty box,
' refreshes the name label and, on the To side, compares From with To, showing a gobjCommDB
' message through CntFP and returning focus to To when From is larger. The handlers share
' form-level flags: mblnChk_Cancel makes the next LostFocus skip its checks, mblnFromTo (set on
' Enter when mintCopyFlag is 1) makes a From box copy itself into To, and mblnERR_On marks whether
' a message or default is showing. Combo selections copy code and name from gdtbSiire or gdtbBunri
' by row index, and year-month changes go through gobj日付管理 to set the date boxes.
Option Strict Off
Option Explicit On
Imports System.Data.OracleClient

Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    Private Sub txt仕入先To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt仕入先To.LostFocus
        mblnERR_On = False                      '推移メッセージ制御
        ' Records Me.ActiveControl at the moment this box loses focus, in the shared mconCONTROL
        ' that every LostFocus handler here writes.
        mconCONTROL = Me.ActiveControl

        ' When the flag is set, all defaulting, name lookup and range checks are skipped, and only
        ' the flag handling at the end runs.
        If mblnChk_Cancel = True Or txt仕入先To.NnsErrValue = True Then
            'Cancelボタンが押されている時は実行しない
        Else
            If (txt仕入先To.Text = vbNullString) Then
                ' An empty To box takes the item's configured mlngInitTo, and its name label is
                ' then looked up for that default code.
                txt仕入先To.Text = gudt項目Data(C_仕入先).mlngInitTo   'NULLの場合は初期値に置き換え

                lbl仕入先NmTo.Text = fncSiire_Nm_Get(txt仕入先To.Text)                        '名称取得

                mblnERR_On = True                   '推移メッセージ制御
            Else
                lbl仕入先NmTo.Text = fncSiire_Nm_Get(txt仕入先To.Text)                        '名称取得
            End If

            'ｺｰﾄﾞ大小チェック
            If CInt(txt仕入先From.Text) > CInt(txt仕入先To.Text) Then
                ' Codes compare as integers, not text: From "120" against To "50" gives 120 > 50,
                ' so the message is shown and focus goes back to To. As text, "120" would sort
                ' before "50".
                With gobjCommDB
                    ' mstrMsg_1 is copied only when FncGET_MSG(16, 16) returns True. Otherwise
                    ' cntsubFP_Disp(5) shows whatever mcntFPstrMsg already held.
                    If (.FncGET_MSG(16, 16)) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    Call CntFP.cntsubFP_Disp(5)
                    txt仕入先To.Focus()                 'コントロールへのフォーカスの設定
                    mblnERR_On = True               '推移メッセージ制御
                End With
            Else
                ' A valid range clears the message area by displaying an empty string with the
                ' same display mode 5.
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(5)
                mblnERR_On = False              '推移メッセージ制御
            End If
        End If
        ' The flag is cleared and then set again only if this box is in error, so exactly the next
        ' LostFocus handler skips its checks.
        mblnChk_Cancel = False
        If txt仕入先To.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Arms the From-to-To copy only when the supplier item's mintCopyFlag is 1.
    ''' </summary>
    Private Sub txt仕入先From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt仕入先From.KeyDown
        If gudt項目Data(C_仕入先).mintCopyFlag <> 1 Then Exit Sub
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Home Then
            If txt仕入先From.Text = vbNullString Then Exit Sub
            ' Only the exact text "0" is rejected: "0" leaves the flag off, while "00" or "5" sets
            ' it.
            If (txt仕入先From.Text <> "0") Then
                mblnFromTo = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Label click either opens free selection (mintFlag 10 or 11) or, when mintToTxtFlag is 0,
    ''' runs Subタグ処理 as if the supplier From box had focus.
    ''' </summary>
    Private Sub lbl仕入先_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl仕入先.MouseClick
        '自由選択
        If gudt項目Data(C_仕入先).mintFlag = 10 Or gudt項目Data(C_仕入先).mintFlag = 11 Then
            Sub仕入先自由選択()
        Else
            If gudt項目Data(C_仕入先).mintToTxtFlag = 0 Then
                Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
                ' Subタグ処理 picks its action from the focused control's Tag, so the Tag is swapped
                ' to C_仕入先F for the call and restored afterwards.
                Me.ActiveControl.Tag = C_仕入先F
                Subタグ処理()
                conFocus.Tag = objTag
            End If
        End If
    End Sub
    Private Sub cbo仕入先From_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo仕入先from.DropDown
        ' While the list is open the combo is moved to offset C_Left_A and widened to
        ' C_ComboBoxWidth, with at most 10 visible items.
        cbo仕入先from.SetBounds(gudt項目Data(C_仕入先).mintPosX + C_Left_A, gudt項目Data(C_仕入先).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo仕入先from.MaxDropDownItems = 10                 ' 版内のアイテリスト数を設定
    End Sub
    Private Sub cbo仕入先From_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo仕入先from.DropDownClosed
        ' Closing the list restores the narrow width C_ComboBoxWidth_Org at offset C_Left_B, then
        ' sends focus to the To code box.
        cbo仕入先from.SetBounds(gudt項目Data(C_仕入先).mintPosX + C_Left_B, gudt項目Data(C_仕入先).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cbo仕入先from.Refresh()
        txt仕入先To.Focus()
    End Sub
    Private Sub cbo仕入先To_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo仕入先To.DropDown
        cbo仕入先To.SetBounds(gudt項目Data(C_仕入先).mintPosX + C_Left_D, gudt項目Data(C_仕入先).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo仕入先To.MaxDropDownItems = 10                   '版内のアイテリスト数を設定
    End Sub
    Private Sub cbo仕入先To_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo仕入先To.DropDownClosed
        cbo仕入先To.SetBounds(gudt項目Data(C_仕入先).mintPosX + C_Left_E, gudt項目Data(C_仕入先).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cbo仕入先To.Refresh()
        txt仕入先To.Focus()
        ' After focusing the supplier To text box, focus moves on to the next tab stop after it.
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub
    Private Sub cbo仕入先From_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo仕入先from.SelectionChangeCommitted
        Dim objData As DataRow

        ' SelectedIndex is used directly as a row index, so the combo's items must be in the same
        ' order as the rows of gdtbSiire.
        objData = gdtbSiire.Rows(cbo仕入先from.SelectedIndex)

        ' The code is converted to Integer and formatted "###0", so a stored "0012" appears as
        ' "12" with no leading zeros.
        txt仕入先From.Text = Format(CInt(objData("CD")), "###0")
        lbl仕入先NmFrom.Text = objData("NM")

        ' The selection is announced through the Frmプリント範囲_TxtIn event with the supplier From key
        ' C_仕入先F.
        RaiseEvent Frmプリント範囲_TxtIn(C_仕入先F)

        ' With mintCopyFlag 1, choosing a From supplier also fills the To code and name with the
        ' same supplier.
        If gudt項目Data(C_仕入先).mintCopyFlag = 1 Then
            txt仕入先To.Text = txt仕入先From.Text                       '仕入先コード
            lbl仕入先NmTo.Text = lbl仕入先NmFrom.Text
        End If
    End Sub
    Private Sub cbo仕入先To_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo仕入先To.SelectionChangeCommitted
        Dim objData As DataRow

        objData = gdtbSiire.Rows(cbo仕入先To.SelectedIndex)

        txt仕入先To.Text = Format(CInt(objData("CD")), "###0")
        lbl仕入先NmTo.Text = objData("NM")

        txt仕入先To.Focus()
    End Sub
    Private Sub txt年月From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月From.DoubleClick
        ' A "yyyy/mm" text becomes yyyymm, times 100 plus 1 gives yyyymm01, formatted
        ' "yyyy/mm/01". If that is a real date, the calendar selection starts on the first of that
        ' month.
        If IsDate(Format(CInt(Replace(txt年月From.Text, "/", "")) * 100 + 1, "0000/00/00")) Then
            mcl_NotUse.SelectionEnd = Format(CInt(Replace(txt年月From.Text, "/", "")) * 100 + 1, "0000/00/00")
        Else
            ' Falls back to gintSTART_Date, an eight-digit yyyymmdd integer formatted with
            ' slashes. The text box itself is left unchanged.
            mcl_NotUse.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
        End If
        Subタグ処理()
    End Sub
    Private Sub txt年月From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月From.LostFocus
        mblnERR_On = False                  '推移メッセージ制御
        mconCONTROL = Me.ActiveControl

        If mblnChk_Cancel = True Or txt年月From.NnsErrValue = True Then
            'Cancelボタンが押されている時は実行しない
        Else
            If (txt年月From.Text = vbNullString) Then
                ' Dividing the yyyymmdd start date by 100 and truncating drops the day, so
                ' yyyymmdd becomes yyyymm, shown as "yyyy/mm". Focus stays here.
                txt年月From.Text = Format(Int(gintSTART_Date / 100), "0000/00")

                txt年月From.Focus()

                mblnERR_On = True               '推移メッセージ制御
            Else
                ' With mintToTxtFlag 0 the To month is not entered separately and always follows
                ' From.
                If gudt項目Data(C_年月).mintToTxtFlag = 0 Then
                    txt年月To.Text = txt年月From.Text
                End If

                mblnERR_On = False              '推移メッセージ制御
            End If

            ' The start date box is rebuilt from both month boxes, so To must already hold a
            ' numeric month when this runs.
            Call subSYyyyMm_To_SDate()
            If gudt項目Data(C_年月).mintToTxtFlag = 0 Then
                txt年月To.Text = txt年月From.Text
                ' The end date is recomputed only when To was forced to follow From. Otherwise
                ' txt年月To's own LostFocus updates it.
                Call subEYyyyMm_To_EDate()
            End If
            ' Enter in From with mintCopyFlag 1 copies the month text and name label into To. The
            ' flag is cleared either way, so the copy happens once.
            If mblnFromTo = True Then
                txt年月To.Text = txt年月From.Text
                lbl年月NmTo.Text = lbl年月NmFrom.Text
            End If
            mblnFromTo = False
        End If
        mblnChk_Cancel = False
        If txt年月From.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If
    End Sub
    Private Sub txt年月From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt年月From.KeyDown
        ' Unlike the code items, only Enter arms the copy, and only when the month forms a valid
        ' first-of-month date.
        If gudt項目Data(C_年月).mintCopyFlag <> 1 Then Exit Sub
        If e.KeyCode = Keys.Enter Then
            If txt年月From.Text <> vbNullString Then
                If IsDate(Format(CInt(Replace(txt年月From.Text, "/", "")) * 100 + 1, "0000/00/00")) Then
                    mblnFromTo = True
                End If
            End If
        End If
    End Sub
    Private Sub txt年月to_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月To.DoubleClick
        ' Same first-of-month conversion as the From box, applied to the To month.
        If IsDate(Format(CInt(Replace(txt年月To.Text, "/", "")) * 100 + 1, "0000/00/00")) Then
            mcl_NotUse.SelectionEnd = Format(CInt(Replace(txt年月To.Text, "/", "")) * 100 + 1, "0000/00/00")
        Else
            mcl_NotUse.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
        End If
        Subタグ処理()
    End Sub
    Private Sub txt年月To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月To.LostFocus
        mblnERR_On = False                  '推移メッセージ制御
        mconCONTROL = Me.ActiveControl

        If mblnChk_Cancel = True Or txt年月To.NnsErrValue = True Then
            'Cancelボタンが押されている時は実行しない
        Else
            If (txt年月To.Text = vbNullString) Then
                ' An empty To month also gets the start month, not a separate To default.
                txt年月To.Text = Format(Int(gintSTART_Date / 100), "0000/00")

                txt年月To.Focus()

                mblnERR_On = True                   '推移メッセージ制御
            Else
                mblnERR_On = False                  '推移メッセージ制御
            End If

            ' The end date is refreshed before the range check, so txt日付To follows the To month
            ' even when the range is rejected.
            Call subEYyyyMm_To_EDate()
            '期From/Toチェック
            If CInt(Replace(txt年月From.Text, "/", "")) > CInt(Replace(txt年月To.Text, "/", "")) Then
                With gobjCommDB
                    If (.FncGET_MSG(16, 16)) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    Call CntFP.cntsubFP_Disp(5)
                    txt年月To.Focus()                   'コントロールへのフォーカスの設定
                    mblnERR_On = True                   '推移メッセージ制御
                End With
            Else
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(5)
                mblnERR_On = False                  '推移メッセージ制御
            End If
        End If
        mblnChk_Cancel = False
        If txt年月To.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If
    End Sub
    Private Sub lbl年月_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl年月.MouseClick
        ' Any mintToTxtFlag other than 1 enables the label. The calendar is preset from the From
        ' month or the start date before the tag-swapped Subタグ処理 call.
        If gudt項目Data(C_年月).mintToTxtFlag <> 1 Then
            If IsDate(Format(CInt(Replace(txt年月From.Text, "/", "")) * 100 + 1, "0000/00/00")) Then
                mcl_NotUse.SelectionEnd = Format(CInt(Replace(txt年月From.Text, "/", "")) * 100 + 1, "0000/00/00")
            Else
                mcl_NotUse.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
            End If
            Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
            Me.ActiveControl.Tag = C_年月F
            Subタグ処理()
            conFocus.Tag = objTag
            ' Focus ends on the calendar control after the tag is restored.
            mcl_NotUse.Focus()
        End If
    End Sub
    Private Sub cbo年月From_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo年月From.Click
        ' Clicking either month combo calls Subタグ処理 with the current focus unchanged, and no tag
        ' is swapped.
        Subタグ処理()
    End Sub
    Private Sub cbo年月To_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo年月To.Click
        Subタグ処理()
    End Sub
    ''' <summary>
    ''' Both month boxes are parsed on every call, and only mintStart月日付 is copied back, to the From
    ''' date box.
    ''' </summary>
    Public Sub subSYyyyMm_To_SDate()
        '入力された期からSYYYYMMDD(システム累積開始日付)を計算
        gobj日付管理.mintStart年月度 = CInt(Replace(txt年月From.Text, "/", ""))
        gobj日付管理.mintEnd年月度 = CInt(Replace(txt年月To.Text, "/", ""))
        ' Fnc年月範囲取得 fills mintStart月日付 and mintEnd月日付 from the two months that were just set.
        gobj日付管理.Fnc年月範囲取得()
        txt日付From.Text = Format(gobj日付管理.mintStart月日付, "0000/00/00")
        ' Refresh repaints the box at once instead of waiting for the next paint cycle.
        txt日付From.Refresh()
    End Sub
    ''' <summary>
    ''' Mirror of the start version: it sets the same two months but copies mintEnd月日付 into the To
    ''' date box.
    ''' </summary>
    Public Sub subEYyyyMm_To_EDate()
        '入力された期からEYYYYMMDD(システム累積終了日付)を計算
        gobj日付管理.mintStart年月度 = CInt(Replace(txt年月From.Text, "/", ""))
        gobj日付管理.mintEnd年月度 = CInt(Replace(txt年月To.Text, "/", ""))
        gobj日付管理.Fnc年月範囲取得()
        txt日付To.Text = Format(gobj日付管理.mintEnd月日付, "0000/00/00")
        txt日付To.Refresh()
    End Sub
    Private Sub txt日付From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt日付From.DoubleClick
        ' Unlike the month boxes, an invalid date here is overwritten in the text box with the
        ' start date before the calendar is set.
        If IsDate(txt日付From.Text) Then
            mcl_NotUse.SelectionEnd = txt日付From.Text
        Else
            txt日付From.Text = Format(gintSTART_Date, "0000/00/00")
            mcl_NotUse.SelectionEnd = txt日付From.Text
        End If
        Subタグ処理()
    End Sub
    Private Sub txt日付From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt日付From.LostFocus
        mblnERR_On = False                  '推移メッセージ制御
        mconCONTROL = Me.ActiveControl

        If mblnChk_Cancel = True Or txt日付From.NnsErrValue = True Then
            'Cancelボタンが押されている時は実行しない
        Else
            If (txt日付From.Text = vbNullString) Then
                ' An empty From date becomes the start date, and focus stays on the box.
                txt日付From.Text = Format(gintSTART_Date, "0000/00/00")
                txt日付From.Focus()

                mblnERR_On = True                   '推移メッセージ制御
            Else
                mblnERR_On = False                  '推移メッセージ制御
            End If
            ' mblnFromTo copies both the date and its label to To, then is cleared so it acts
            ' once.
            If mblnFromTo = True Then
                txt日付To.Text = txt日付From.Text
                lbl日付NmTo.Text = lbl日付NmFrom.Text
            End If
            mblnFromTo = False
        End If
        mblnChk_Cancel = False
        If txt日付From.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If
    End Sub
    Private Sub txt日付From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt日付From.KeyDown
        If gudt項目Data(C_日付).mintCopyFlag <> 1 Then Exit Sub
        If e.KeyCode = Keys.Enter Then
            If txt日付From.Text <> vbNullString Then
                ' Slashes are removed and the result is tested as a number, so "0000/00/00" gives
                ' 0 and does not arm the copy.
                If CInt(Replace(txt日付From.Text, "/", "")) <> 0 Then
                    mblnFromTo = True
                End If
            End If
        End If
    End Sub
    Private Sub txt日付To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt日付To.LostFocus
        mblnERR_On = False                  '推移メッセージ制御
        mconCONTROL = Me.ActiveControl

        If mblnChk_Cancel = True Or txt日付To.NnsErrValue = True Then
            'Cancelボタンが押されている時は実行しない
        Else
            If (txt日付To.Text = vbNullString) Then
                ' An empty To date also defaults to gintSTART_Date.
                txt日付To.Text = Format(gintSTART_Date, "0000/00/00")
                txt日付To.Focus()

                mblnERR_On = True                   '推移メッセージ制御
            Else
                mblnERR_On = False                  '推移メッセージ制御
            End If
            '日付From/Toチェック
            If CInt(Replace(txt日付From.Text, "/", "")) > CInt(Replace(txt日付To.Text, "/", "")) Then
                With gobjCommDB
                    If (.FncGET_MSG(16, 16)) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    Call CntFP.cntsubFP_Disp(5)
                    txt日付To.Focus()                   'コントロールへのフォーカスの設定
                    mblnERR_On = True               '推移メッセージ制御
                End With
            Else
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(5)
                mblnERR_On = False              '推移メッセージ制御
            End If
        End If
        mblnChk_Cancel = False
        If txt日付To.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If
    End Sub
    Private Sub txt日付to_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt日付To.DoubleClick
        ' Same rule as the From date: invalid text is replaced by the start date before the
        ' calendar takes it.
        If IsDate(txt日付To.Text) Then
            mcl_NotUse.SelectionEnd = txt日付To.Text
        Else
            txt日付To.Text = Format(gintSTART_Date, "0000/00/00")
            mcl_NotUse.SelectionEnd = txt日付To.Text
        End If
        Subタグ処理()
    End Sub
    Private Sub lbl日付_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl日付.MouseClick
        ' Presets the calendar from the From date, else from the start date, then runs Subタグ処理 as
        ' if the date From box had focus.
        If gudt項目Data(C_日付).mintToTxtFlag <> 1 Then
            If IsDate(txt日付From.Text) Then
                mcl_NotUse.SelectionEnd = txt日付From.Text
            Else
                mcl_NotUse.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
            End If
            Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
            Me.ActiveControl.Tag = C_日付F
            Subタグ処理()
            conFocus.Tag = objTag
        End If
    End Sub
    Private Sub cbo日付From_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo日付From.Click
        Subタグ処理()
    End Sub
    Private Sub cbo日付To_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo日付To.Click
        Subタグ処理()
    End Sub
    ''' <summary>
    ''' Returns the classification name for a code, or "" when the item's mintFlag is not 1 or the
    ''' code has no row.
    ''' </summary>
    Public Function fncBunri_Nm_Get(ByVal intCd As Integer) As String
        Dim objKey(0) As Object
        Dim objData As DataRow

        '@ 変数初期化
        fncBunri_Nm_Get = ""

        If gudt項目Data(C_分類).mintFlag <> 1 Then Exit Function

        objKey(0) = intCd
        ' Rows.Find searches gdtbBunri's primary key, so the table needs a single-column key.
        ' Without one, Find throws instead of returning Nothing.
        objData = gdtbBunri.Rows.Find(objKey)

        If objData Is Nothing Then Exit Function
        fncBunri_Nm_Get = objData("NM").ToString

    End Function
    Private Sub txt分類From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt分類From.DoubleClick
        Subタグ処理()
    End Sub
    Private Sub txt分類From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt分類From.LostFocus
        mblnERR_On = False                  '推移メッセージ制御
        mconCONTROL = Me.ActiveControl

        If mblnChk_Cancel = True Or txt分類From.NnsErrValue = True Then
            'Cancelボタンが押されている時は実行しない
        Else
            If (txt分類From.Text = vbNullString) Then
                ' An empty From classification takes mlngInitFrom. SubBUNRI_To_BUMON_From is
                ' called only for typed values, not for this default.
                txt分類From.Text = gudt項目Data(C_分類).mlngInitFrom   'NULLの場合は初期値に置き換え

                lbl分類NmFrom.Text = fncBunri_Nm_Get(CInt(txt分類From.Text))                        '名称取得

                mblnERR_On = True                   '推移メッセージ制御
            Else
                lbl分類NmFrom.Text = fncBunri_Nm_Get(CInt(txt分類From.Text))                        '名称取得
                SubBUNRI_To_BUMON_From()
            End If
            ' Copies From to To only when armed by Enter or Home in txt分類From_KeyDown.
            If mblnFromTo = True Then
                txt分類To.Text = txt分類From.Text
                lbl分類NmTo.Text = lbl分類NmFrom.Text
            End If
        End If

        ' Unlike the month and date handlers, the copy flag is cleared even when the checks were
        ' skipped.
        mblnFromTo = False
        mblnChk_Cancel = False
        If txt分類From.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If
    End Sub
    Private Sub txt分類To_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt分類To.DoubleClick
        Subタグ処理()
    End Sub
    Private Sub txt分類To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt分類To.LostFocus
        mblnERR_On = False                  '推移メッセージ制御
        mconCONTROL = Me.ActiveControl

        If mblnChk_Cancel = True Or txt分類To.NnsErrValue = True Then
            'Cancelボタンが押されている時は実行しない
        Else
            If (txt分類To.Text = vbNullString) Then
                ' An empty To classification takes mlngInitTo and gets its name looked up.
                txt分類To.Text = gudt項目Data(C_分類).mlngInitTo   'NULLの場合は初期値に置き換え

                lbl分類NmTo.Text = fncBunri_Nm_Get(CInt(txt分類To.Text))                        '名称取得

                mblnERR_On = True                   '推移メッセージ制御
            Else
                lbl分類NmTo.Text = fncBunri_Nm_Get(CInt(txt分類To.Text))                        '名称取得

            End If
            'ｺｰﾄﾞ大小チェック
            If CInt(txt分類From.Text) > CInt(txt分類To.Text) Then
                With gobjCommDB
                    If (.FncGET_MSG(16, 16)) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    Call CntFP.cntsubFP_Disp(5)
                    txt分類To.Focus()                 'コントロールへのフォーカスの設定
                    mblnERR_On = True               '推移メッセージ制御
                End With
            Else
                ' SubBUNRI_To_BUMON_To runs only when the range is valid, before the message area
                ' is cleared.
                SubBUNRI_To_BUMON_To()
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(5)
                mblnERR_On = False              '推移メッセージ制御
            End If
        End If

        mblnChk_Cancel = False
        If txt分類To.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If
    End Sub
    Private Sub txt分類From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt分類From.KeyDown
        If gudt項目Data(C_分類).mintCopyFlag <> 1 Then Exit Sub
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Home Then
            If txt分類From.Text = vbNullString Then Exit Sub
            ' As with the supplier code, only the exact text "0" leaves the copy unarmed.
            If (txt分類From.Text <> "0") Then
                mblnFromTo = True
            End If
        End If
    End Sub
    Private Sub lbl分類_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl分類.MouseClick
        ' When mintToTxtFlag is not 1, runs Subタグ処理 as if the classification From box had focus,
        ' then restores the Tag.
        If gudt項目Data(C_分類).mintToTxtFlag <> 1 Then
            Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
            Me.ActiveControl.Tag = C_分類F
            Subタグ処理()
            conFocus.Tag = objTag
        End If
    End Sub
    Private Sub cbo分類From_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo分類From.DropDown
        ' Same widen-while-open layout as the supplier combos, using the classification item's
        ' position.
        cbo分類from.SetBounds(gudt項目Data(C_分類).mintPosX + C_Left_A, gudt項目Data(C_分類).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo分類from.MaxDropDownItems = 10                 ' 版内のアイテリスト数を設定
    End Sub
    Private Sub cbo分類From_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo分類From.DropDownClosed
        cbo分類from.SetBounds(gudt項目Data(C_分類).mintPosX + C_Left_B, gudt項目Data(C_分類).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cbo分類from.Refresh()
        ' After the From list closes, focus moves to the To code box.
        txt分類To.Focus()
    End Sub
    Private Sub cbo分類To_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo分類To.DropDown
        cbo分類To.SetBounds(gudt項目Data(C_分類).mintPosX + C_Left_D, gudt項目Data(C_分類).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo分類To.MaxDropDownItems = 10                   '版内のアイテリスト数を設定
    End Sub
    Private Sub cbo分類To_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo分類To.DropDownClosed
        cbo分類To.SetBounds(gudt項目Data(C_分類).mintPosX + C_Left_E, gudt項目Data(C_分類).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cbo分類To.Refresh()
        ' Unlike the supplier To combo, focus goes back to the combo itself, and the next tab stop
        ' after it becomes active.
        cbo分類To.Focus()
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub
    Private Sub cbo分類From_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo分類From.SelectionChangeCommitted
        Dim objData As DataRow

        ' The row index again assumes the combo items match the order of gdtbBunri's rows.
        objData = gdtbBunri.Rows(cbo分類from.SelectedIndex)

        txt分類From.Text = Format(CInt(objData("CD")), "###0")
        lbl分類NmFrom.Text = objData("NM")
        ' SubBUNRI_To_BUMON_From runs for the new From code before any copy into To. No TxtIn
        ' event is raised here.
        SubBUNRI_To_BUMON_From()
        If gudt項目Data(C_分類).mintCopyFlag = 1 Then
            txt分類To.Text = txt分類From.Text
            lbl分類NmTo.Text = lbl分類NmFrom.Text
        End If
    End Sub
    Private Sub cbo分類To_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo分類To.SelectionChangeCommitted
        Dim objData As DataRow

        objData = gdtbBunri.Rows(cbo分類To.SelectedIndex)

        ' The To code is formatted without leading zeros, and SubBUNRI_To_BUMON_To runs with no
        ' From/To comparison.
        txt分類To.Text = Format(CInt(objData("CD")), "###0")
        lbl分類NmTo.Text = objData("NM")
        SubBUNRI_To_BUMON_To()
    End Sub
End Class
