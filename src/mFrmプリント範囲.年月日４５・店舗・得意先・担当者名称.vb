' Handles the date 4 and date 5, store, customer and staff range inputs of the print range form,
' each as a From/To pair of text boxes with name labels and drop-down combos. Double-clicks, label
' clicks and combo clicks all pass to subタグ処理, and label clicks first set the focused control's
' Tag to a selection code. LostFocus handlers share mblnERR_On, mconCONTROL, mblnChk_Cancel and
' mblnFromTo: an error left by one box suppresses the check on the next, and Enter in a From box
' arms a From-to-To copy that its LostFocus then performs. Names come from Rows.Find on gdtbTenpo,
' gdtbKmf or gdtbTanto, and To boxes report From > To through CntFP.
Option Explicit On


Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    '２００７／０１／２３　売単価入力要求⑱
    Private Sub txt年月日４to_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日４To.DoubleClick
        '２００７／０１／２３　売単価入力要求⑱
        If IsDate(txt年月日４To.Text) Then
            ' A parsable date in the To box becomes the SelectionEnd of mcl_NotUse; otherwise the
            ' box is reset to the start date first, so CDate below always gets a formatted value.
            mcl_NotUse.SelectionEnd = CDate(txt年月日４To.Text)
        Else
            ' gintSTART_Date is an eight-digit yyyymmdd integer, and the "0000/00/00" mask puts
            ' slashes after the fourth and sixth digits to give a yyyy/mm/dd string.
            txt年月日４To.Text = Format(gintSTART_Date, "0000/00/00")
            mcl_NotUse.SelectionEnd = CDate(txt年月日４To.Text)
        End If
        subタグ処理()
    End Sub

    '２００７／０１／２３　売単価入力要求⑱
    Private Sub lbl年月日４_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl年月日４.MouseClick
        ' Runs only when mintToTxtFlag for date 4 is not 1, and the calendar is seeded from the
        ' From box, not the To box.
        If (gudt項目Data(C_年月日４).mintToTxtFlag <> 1) Then
            If IsDate(txt年月日４From.Text) Then
                mcl_NotUse.SelectionEnd = CDate(txt年月日４From.Text)
            Else
                mcl_NotUse.SelectionEnd = CDate(Format(gintSTART_Date, "0000/00/00"))
            End If
            ' The tag is written to the control that has focus, not to the clicked label. Code
            ' 45 selects the date 4 lookup in subタグ処理.
            Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
            Me.ActiveControl.Tag = C_年月日４F      '選択コード＝日付４
            subタグ処理()
            conFocus.Tag = objTag
        End If
    End Sub

    '年月日４開始日付コンボボックスクリック処理２００７／０２／０２
    Private Sub cbo年月日４From_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo年月日４From.Click
        subタグ処理()
    End Sub

    '年月日４終了日付コンボボックスクリック処理２００７／０２／０２
    Private Sub cbo年月日４To_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo年月日４To.Click
        subタグ処理()
    End Sub

    '２００７／０１／２３　売単価入力要求⑱
    Private Sub txt年月日５From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日５From.DoubleClick
        '２００７／０１／２３　売単価入力要求⑱
        If IsDate(txt年月日５From.Text) Then
            ' Same seeding as the date 4 To box: valid text sets SelectionEnd, and invalid text is
            ' first replaced by the formatted start date.
            mcl_NotUse.SelectionEnd = CDate(txt年月日５From.Text)
        Else
            txt年月日５From.Text = Format(gintSTART_Date, "0000/00/00")
            mcl_NotUse.SelectionEnd = CDate(txt年月日５From.Text)
        End If
        subタグ処理()
    End Sub

    '2007/07/09  日付の入力チェックを追加
    Private Sub txt年月日５From_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt年月日５From.LostFocus

        ' Each LostFocus handler starts by clearing the shared error flag and recording
        ' Me.ActiveControl in mconCONTROL, so later code sees only the result of this check.
        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        '----- cnrNnsTextBoxのエラーチェックでエラーの場合 -----
        If mblnChk_Cancel = True Or txt年月日５From.NnsErrValue = True Then
            '入力エラー時もリターンキーの制御を行う　2007/05/15
        Else

            ' An empty From date is filled with the start date, focus is sent back to the box and
            ' mblnERR_On is raised so the move counts as an error.
            If txt年月日５From.Text = vbNullString Then
                txt年月日５From.Text = Format(gintSTART_Date, "0000/00/00")
                txt年月日５From.Focus()
                mblnERR_On = True
            Else
                mblnERR_On = False
            End If

            ' mblnFromTo is armed only by the Enter key in txt年月日５From_KeyDown, so the copy
            ' happens when Enter leaves the box and not on a mouse move.
            If Me.mblnFromTo = True Then
                txt年月日５To.Text = txt年月日５From.Text
                lbl年月日５NmTo.Text = lbl年月日５NmFrom.Text
            End If

            mblnFromTo = False
        End If

        ' mblnChk_Cancel carries this box's NnsErrValue to the next LostFocus, which then skips
        ' its own checks; it is rewritten every time, so it affects only the next handler.
        mblnChk_Cancel = False
        If txt年月日５From.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If
    End Sub

    Private Sub txt年月日５From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt年月日５From.KeyDown
        ' Arms the From-to-To copy only when the item's copy flag is 1, the key is Enter and the
        ' box is not empty.
        If gudt項目Data(C_年月日５).mintCopyFlag = 1 Then
            If e.KeyCode = Keys.Enter Then
                If txt年月日５From.Text = vbNullString Then
                    Exit Sub
                End If

                ' Slashes are removed before CInt, so "0000/00/00" gives 0 and does not arm the
                ' copy; any non-zero date does. Text that is not numeric after removing slashes
                ' makes CInt throw.
                If CInt(Replace(txt年月日５From.Text, "/", "")) = 0 Then
                Else
                    Me.mblnFromTo = True
                End If

            End If
        End If

    End Sub

    '２００７／０２／０７　終了日付が開始日付より小さい場合
    '　　　　　　　　　　　エラー処理
    Private Sub txt年月日５To_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt年月日５To.LostFocus

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        '----- cnrNnsTextBoxのエラーチェックでエラーの場合 -----
        If mblnChk_Cancel = True Or txt年月日５To.NnsErrValue = True Then
            '入力エラー時もリターンキーの制御を行う　2007/05/15
        Else

            ' An empty To date gets the same start-date default, focus return and error flag as
            ' the From box.
            If txt年月日５To.Text = vbNullString Then
                txt年月日５To.Text = Format(gintSTART_Date, "0000/00/00")
                txt年月日５To.Focus()
                mblnERR_On = True
            Else
                mblnERR_On = False
            End If

            '２００７／０２／０７　終了日付が開始日付より小さい場合
            '　　　　　　　　　　　エラー処理Start
            If CInt(Replace(txt年月日５From.Text, "/", "")) > CInt(Replace(txt年月日５To.Text, "/", "")) Then
                '開始・終了反転チェック
                With gobjCommDB
                    ' Both dates are compared as yyyymmdd integers, so numeric order matches
                    ' calendar order. When From is larger, message 16,16 is loaded into CntFP if
                    ' FncGET_MSG finds it; if it does not, the previous text of mcntFPstrMsg is
                    ' shown.
                    If .FncGET_MSG(16, 16) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)
                ' Focus goes back to the To box and the error flag stays raised until the range is
                ' corrected.
                txt年月日５To.Focus()
                mblnERR_On = True
            Else
                ' A valid range clears the message and redraws the same CntFP area, so an earlier
                ' reversal message disappears.
                CntFP.mcntFPstrMsg = ""
                CntFP.cntsubFP_Disp(5)
                mblnERR_On = False
            End If
            '　　　　　　　　　　　エラー処理End
        End If

        mblnChk_Cancel = False
        If txt年月日５To.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If


    End Sub

    '２００７／０１／２３　売単価入力要求⑱
    Private Sub txt年月日５to_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日５To.DoubleClick
        '２００７／０１／２３　売単価入力要求⑱
        If IsDate(txt年月日５To.Text) Then
            mcl_NotUse.SelectionEnd = CDate(txt年月日５To.Text)
        Else
            txt年月日５To.Text = Format(gintSTART_Date, "0000/00/00")
            mcl_NotUse.SelectionEnd = CDate(txt年月日５To.Text)
        End If
        subタグ処理()
    End Sub

    '２００７／０１／２３　売単価入力要求⑱
    Private Sub lbl年月日５_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl年月日５.MouseClick
        If (gudt項目Data(C_年月日５).mintToTxtFlag <> 1) Then
            If IsDate(txt年月日５From.Text) Then
                mcl_NotUse.SelectionEnd = CDate(txt年月日５From.Text)
            Else
                mcl_NotUse.SelectionEnd = CDate(Format(gintSTART_Date, "0000/00/00"))
            End If
            Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
            Me.ActiveControl.Tag = C_年月日５F
            subタグ処理()
            conFocus.Tag = objTag
        End If
    End Sub

    '年月日５開始日付コンボボックスクリック処理２００７／０２／０２
    Private Sub cbo年月日５From_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo年月日５From.Click
        subタグ処理()
    End Sub

    '年月日５終了日付コンボボックスクリック処理２００７／０２／０２
    Private Sub cbo年月日５To_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo年月日５To.Click
        subタグ処理()
    End Sub

    ''' <summary>
    ''' Returns the store name for a code, or "" when the store item's mintFlag is 0 or less or no
    ''' row matches. Callers pass box text, which VB converts to Integer; text that is not numeric
    ''' throws before the lookup.
    ''' </summary>
    Public Function fncTenpo_Nm_Get(ByVal intCd As Integer) As String

        Dim objKey(0) As Object
        Dim drwFind As DataRow

        fncTenpo_Nm_Get = ""
        ' The store lookup runs for any positive mintFlag, including 10 and 11, while the customer
        ' and staff lookups below need a flag of exactly 1.
        If gudt項目Data(C_店舗).mintFlag > 0 Then
            objKey(0) = intCd
            ' Rows.Find matches objKey against the table's primary key, so gdtbTenpo must have a
            ' one-column primary key holding the store code.
            drwFind = gdtbTenpo.Rows.Find(objKey)
            If Not drwFind Is Nothing Then
                fncTenpo_Nm_Get = drwFind("NM").ToString
            End If
        End If
    End Function

    '２００７／０２／０７
    Private Sub txt店舗From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt店舗From.DoubleClick
        subタグ処理()
    End Sub

    '２００７／０２／０７
    Private Sub txt店舗From_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt店舗From.LostFocus

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        '----- cnrNnsTextBoxのエラーチェックでエラーの場合 -----
        If mblnChk_Cancel = True Or txt店舗From.NnsErrValue = True Then
            '入力エラー時もリターンキーの制御を行う　2007/05/15
        Else

            ' An empty From store is filled with mlngInitFrom from the item settings, and its name
            ' is looked up at once so label and code agree.
            If txt店舗From.Text = vbNullString Then
                txt店舗From.Text = gudt項目Data(C_店舗).mlngInitFrom
                lbl店舗NmFrom.Text = fncTenpo_Nm_Get(txt店舗From.Text)

                mblnERR_On = True
            Else
                lbl店舗NmFrom.Text = fncTenpo_Nm_Get(txt店舗From.Text)
            End If

            ' Copies both code and name, so the To side shows the From store without a second
            ' lookup.
            If Me.mblnFromTo = True Then
                txt店舗To.Text = txt店舗From.Text
                lbl店舗NmTo.Text = lbl店舗NmFrom.Text
            End If

        End If
        ' Here mblnFromTo is cleared outside the error branch, so an armed copy is dropped even
        ' when the NnsTextBox check failed.
        mblnFromTo = False

        mblnChk_Cancel = False
        If txt店舗From.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If

    End Sub

    '２００７／０２／０７
    Private Sub txt店舗To_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt店舗To.DoubleClick
        subタグ処理()
    End Sub

    '２００７／０２／０７
    Private Sub txt店舗To_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt店舗To.LostFocus

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        '----- cnrNnsTextBoxのエラーチェックでエラーの場合 -----
        If mblnChk_Cancel = True Or txt店舗To.NnsErrValue = True Then
            '入力エラー時もリターンキーの制御を行う　2007/05/15
        Else

            If txt店舗To.Text = vbNullString Then
                ' An empty To store gets mlngInitTo, its name, a focus return and the error flag.
                txt店舗To.Text = gudt項目Data(C_店舗).mlngInitTo
                lbl店舗NmTo.Text = fncTenpo_Nm_Get(txt店舗To.Text)
                txt店舗To.Focus()
                mblnERR_On = True
            Else
                lbl店舗NmTo.Text = fncTenpo_Nm_Get(txt店舗To.Text)
            End If

            ' The From/To order check runs only when gblnTENPO_NOChk is False.
            If gblnTENPO_NOChk = False Then

                '開始・終了反転チェック
                If CInt(txt店舗From.Text) > CInt(txt店舗To.Text) Then
                    ' Codes are compared as integers, not as text: From "120" with To "30" is 120
                    ' > 30 and reports the reversal message, while a text compare would not.
                    With gobjCommDB
                        If .FncGET_MSG(16, 16) = True Then
                            CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                    End With
                    CntFP.cntsubFP_Disp(5)
                    txt店舗To.Focus()
                    mblnERR_On = True
                Else
                    CntFP.mcntFPstrMsg = ""
                    CntFP.cntsubFP_Disp(5)
                    mblnERR_On = False
                End If
            End If
        End If

        mblnChk_Cancel = False
        If txt店舗To.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Only the exact text "0" is excluded here; "00" or " 0" still arms the copy, unlike the date
    ''' box, which compares the numeric value.
    ''' </summary>
    Private Sub txt店舗From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt店舗From.KeyDown
        If gudt項目Data(C_店舗).mintCopyFlag = 1 Then
            If e.KeyCode = Keys.Enter Then
                If txt店舗From.Text = vbNullString Then
                    Exit Sub
                End If
                '07.11.06
                If txt店舗From.Text = "0" Then
                Else
                    Me.mblnFromTo = True
                End If
            End If
        End If

    End Sub

    '項目ラベルのクリックイベント
    Private Sub lbl店舗_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl店舗.MouseClick

        ' The label click acts only when gintIni処理店舗 is 99999. Flag values 10 and 11 open the
        ' free-selection dialog; otherwise a selection code is set only when mintToTxtFlag is 0.
        If gintIni処理店舗 = 99999 Then
            If gudt項目Data(C_店舗).mintFlag = 10 Or gudt項目Data(C_店舗).mintFlag = 11 Then      '自由選択ボタン使用時
                Call Sub店舗自由選択()
            Else
                If gudt項目Data(C_店舗).mintToTxtFlag = 0 Then      'テキスト有り時
                    ' The original control is kept in conFocus, so the tag goes back to it even if
                    ' ActiveControl changes during subタグ処理.
                    Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
                    Me.ActiveControl.Tag = C_店舗F      '選択コード=店舗
                    Call subタグ処理()
                    conFocus.Tag = objTag
                End If
            End If
        End If

    End Sub

    '２００７／０２／０７
    Private Sub cbo店舗From_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗From.DropDown
        ' On drop-down the combo is moved to offset C_Left_A and widened to C_ComboBoxWidth; at
        ' most 10 rows are listed at once.
        cbo店舗From.SetBounds(gudt項目Data(C_店舗).mintPosX + C_Left_A, gudt項目Data(C_店舗).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)       '20071122変更
        cbo店舗From.MaxDropDownItems = 10       '09.02.16
    End Sub

    '２００７／０２／０７
    Private Sub cbo店舗From_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗From.DropDownClosed
        ' On close it returns to offset C_Left_B and C_ComboBoxWidth_Org, and Refresh redraws the
        ' narrower box before focus moves to the To code box.
        cbo店舗From.SetBounds(gudt項目Data(C_店舗).mintPosX + C_Left_B, gudt項目Data(C_店舗).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)     '20071122変更
        cbo店舗From.Refresh()
        txt店舗To.Focus()
    End Sub

    '２００７／０２／０７
    Private Sub cbo店舗To_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗To.DropDown
        cbo店舗To.SetBounds(gudt項目Data(C_店舗).mintPosX + C_Left_D, gudt項目Data(C_店舗).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)       '20071122変更
        cbo店舗To.MaxDropDownItems = 10       '09.02.16
    End Sub

    '２００７／０２／０７
    Private Sub cbo店舗To_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗To.DropDownClosed
        ' After the To list closes, focus goes to the To box and SelectNextControl moves on from
        ' it, so input continues past the store range.
        cbo店舗To.SetBounds(gudt項目Data(C_店舗).mintPosX + C_Left_E, gudt項目Data(C_店舗).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)     '20071122変更
        cbo店舗To.Refresh()
        txt店舗To.Focus()
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

    Private Sub cbo店舗From_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗From.SelectionChangeCommitted
        Dim dataRow As DataRow

        ' SelectedIndex is used directly as a row index into gdtbTenpo, so the combo items must be
        ' in the same order as the table rows.
        dataRow = gdtbTenpo.Rows(cbo店舗From.SelectedIndex)

        ' The code is converted to Integer and written without leading zeros, so a stored code of
        ' 00042 shows as "42".
        txt店舗From.Text = Format(CInt(dataRow.Item("CD")), "####0")
        lbl店舗NmFrom.Text = dataRow.Item("NM")

        '２００７／０２／０７　自動複写処理
        If gudt項目Data(C_店舗).mintCopyFlag = 1 Then
            ' With copy flag 1, choosing a From store also fills the To side, making a
            ' single-store range.
            txt店舗To.Text = txt店舗From.Text
            lbl店舗NmTo.Text = lbl店舗NmFrom.Text
        End If

    End Sub

    Private Sub cbo店舗To_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗To.SelectionChangeCommitted
        Dim dataRow As DataRow

        dataRow = gdtbTenpo.Rows(cbo店舗To.SelectedIndex)

        txt店舗To.Text = Format(CInt(dataRow.Item("CD")), "####0")
        lbl店舗NmTo.Text = dataRow.Item("NM")

    End Sub

    '========================================================================================
    '   機能      : 店舗自由選択画面を表示し、選択された店舗名を表示する
    '   返り値    : なし
    '========================================================================================
    Public Sub Sub店舗自由選択()
        Dim i As Integer

        ' Passes gobjCommDB, the item flag, a caption and the initial From/To codes into gFrm店舗選択,
        ' shows it modally and reads back the selected names.
        With gFrm店舗選択
            .gobjcommDB = gobjCommDB                                        'クラスの受け渡し
            .mint店舗選択 = gudt項目Data(C_店舗).mintFlag          '各帳票設計内容配列
            ' The label caption loses every "*" and ":" before it is used as the dialog title, so
            ' "*店舗:" becomes "店舗".
            .mstr名称 = Replace(Replace(lbl店舗.Text, "*", ""), ":", "")
            'アクティブセル値を設定する
            .mintTenpo_S = gudt項目Data(C_店舗).mlngInitFrom
            .mintTenpo_E = gudt項目Data(C_店舗).mlngInitTo

            .gobjcommDB.mbln起動終了No_Log = True

            ' ShowDialog blocks until the dialog closes, so the fields read after this line hold
            ' the user's choice.
            .ShowDialog()

            '戻り値を取得する
            If .mblnOutFlag = True Then


                Dim strTNM As String = ""
                ' Entries 0 to mintTenpo_Max - 1 are scanned and each selected name is added with
                ' a trailing comma: names A and B give "A,B,". With nothing selected the label is
                ' cleared.
                For i = 0 To .mintTenpo_Max - 1
                    If .mudtTENPO_SET(i).blnTSEL = True Then
                        strTNM = strTNM & .mudtTENPO_SET(i).strTNM.Trim & ","
                    End If
                Next
                lbl店舗NmFrom.Text = strTNM
            End If

            ' Focus moves on from txt店舗Free whether or not the dialog returned mblnOutFlag.
            Me.SelectNextControl(txt店舗Free, True, True, True, True)
        End With
    End Sub

    '========================================================================================
    '   機能      : 店舗１自由選択画面を表示し、選択された店舗名を表示する
    '   返り値    : なし
    '========================================================================================
    Public Sub Sub店舗１自由選択()
        Dim i As Integer

        ' Same dialog flow for store 1, using the 店舗１ item settings, gFrm店舗１選択 and lbl店舗１NmFrom.
        With gFrm店舗１選択
            .gobjcommDB = gobjCommDB                                        'クラスの受け渡し
            .mint店舗選択 = gudt項目Data(C_店舗１).mintFlag          '各帳票設計内容配列
            .mstr名称 = Replace(Replace(lbl店舗１.Text, "*", ""), ":", "")
            'アクティブセル値を設定する
            .mintTenpo_S = gudt項目Data(C_店舗１).mlngInitFrom
            .mintTenpo_E = gudt項目Data(C_店舗１).mlngInitTo

            .gobjcommDB.mbln起動終了No_Log = True

            .ShowDialog()

            '戻り値を取得する
            If .mblnOutFlag = True Then


                Dim strTNM As String = ""
                For i = 0 To .mintTenpo_Max - 1
                    If .mudtTENPO_SET(i).blnTSEL = True Then
                        strTNM = strTNM & .mudtTENPO_SET(i).strTNM.Trim & ","
                    End If
                Next
                lbl店舗１NmFrom.Text = strTNM
            End If

            Me.SelectNextControl(txt店舗１Free, True, True, True, True)
        End With
    End Sub

    '得意先コード・名称取得処理
    '２００６／１１／２７
    Public Function fnckmf_Nm_Get(ByVal intCd As Long) As String

        ' Customer codes are Long and found in gdtbKmf. The name is looked up only when the
        ' customer mintFlag is exactly 1; otherwise "" is returned.
        Dim objKey(0) As Object
        Dim drwFind As DataRow

        fnckmf_Nm_Get = ""
        If gudt項目Data(C_得意先).mintFlag = 1 Then
            objKey(0) = intCd
            drwFind = gdtbKmf.Rows.Find(objKey)
            If Not drwFind Is Nothing Then
                fnckmf_Nm_Get = drwFind("NM").ToString
            End If
        End If
    End Function

    '２００６／１１／２７
    Private Sub txt得意先From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt得意先From.DoubleClick
        subタグ処理()
    End Sub

    '２００６／１１／２７
    Private Sub txt得意先From_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt得意先From.LostFocus

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        '----- cnrNnsTextBoxのエラーチェックでエラーの場合 -----
        If mblnChk_Cancel = True Or txt得意先From.NnsErrValue = True Then
            '入力エラー時もリターンキーの制御を行う　2007/05/15
        Else

            ' An empty From customer gets mlngInitFrom and its name, and the error flag is raised.
            If txt得意先From.Text = vbNullString Then
                txt得意先From.Text = gudt項目Data(C_得意先).mlngInitFrom
                lbl得意先NmFrom.Text = fnckmf_Nm_Get(txt得意先From.Text)

                mblnERR_On = True
            Else
                lbl得意先NmFrom.Text = fnckmf_Nm_Get(txt得意先From.Text)
                ' The copy event is raised only for a typed, non-empty From customer, not when the
                ' default was filled in.
                RaiseEvent Frmプリント範囲_TxtIn(C_得意先F)       '条件データコピーイベント
            End If

            If Me.mblnFromTo = True Then
                txt得意先To.Text = txt得意先From.Text
                lbl得意先NmTo.Text = lbl得意先NmFrom.Text
            End If

            mblnFromTo = False
        End If

        mblnChk_Cancel = False
        If txt得意先From.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If

    End Sub

    '２００６／１１／２７
    Private Sub txt得意先To_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt得意先To.DoubleClick
        subタグ処理()
    End Sub

    '２００６／１１／２７
    Private Sub txt得意先To_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt得意先To.LostFocus

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        '----- cnrNnsTextBoxのエラーチェックでエラーの場合 -----
        If mblnChk_Cancel = True Or txt得意先To.NnsErrValue = True Then
            '入力エラー時もリターンキーの制御を行う　2007/05/15
        Else

            If txt得意先To.Text = vbNullString Then
                ' An empty To customer gets mlngInitTo and its name, and the error flag is raised.
                txt得意先To.Text = gudt項目Data(C_得意先).mlngInitTo
                lbl得意先NmTo.Text = fnckmf_Nm_Get(txt得意先To.Text)
                mblnERR_On = True
            Else
                lbl得意先NmTo.Text = fnckmf_Nm_Get(txt得意先To.Text)
            End If

            '開始・終了反転チェック
            If CLng(txt得意先From.Text) > CLng(txt得意先To.Text) Then
                ' CLng allows the customer comparison to go past the Integer range. A larger From
                ' code loads message 16,16 and sends focus back to the To box.
                With gobjCommDB
                    If .FncGET_MSG(16, 16) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)
                txt得意先To.Focus()
                mblnERR_On = True
            Else
                CntFP.mcntFPstrMsg = ""
                CntFP.cntsubFP_Disp(5)
                mblnERR_On = False
            End If

        End If

        mblnChk_Cancel = False
        If txt得意先To.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If

    End Sub

    '２００６／１１／２７
    Private Sub txt得意先From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt得意先From.KeyDown
        ' Same Enter-key arming as the store From box, with only the literal "0" excluded.
        If gudt項目Data(C_得意先).mintCopyFlag = 1 Then
            If e.KeyCode = Keys.Enter Then
                If txt得意先From.Text = vbNullString Then
                    Exit Sub
                End If
                '07.11.06
                If txt得意先From.Text = "0" Then
                Else
                    Me.mblnFromTo = True
                End If
            End If
        End If

    End Sub

    '２００６／１１／２７
    Private Sub lbl得意先_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl得意先.MouseClick

        ' Unlike the store label, there is no gintIni処理店舗 check here: flags 10 and 11 open the
        ' customer free selection, and otherwise a selection code is set only when mintToTxtFlag
        ' is 0.
        If gudt項目Data(C_得意先).mintFlag = 10 Or gudt項目Data(C_得意先).mintFlag = 11 Then      '自由選択ボタン使用時
            Call Sub得意先自由選択()
        Else
            If gudt項目Data(C_得意先).mintToTxtFlag = 0 Then      'テキスト有り時
                Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
                Me.ActiveControl.Tag = C_得意先F      '選択コード＝得意先
                Call subタグ処理()
                conFocus.Tag = objTag
            End If
        End If

    End Sub

    '２００６／１１／２８
    Private Sub cbo得意先From_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo得意先From.DropDown
        ' Same widen-on-open and narrow-on-close layout as the store combos, using the customer
        ' item position.
        cbo得意先From.SetBounds(gudt項目Data(C_得意先).mintPosX + C_Left_A, gudt項目Data(C_得意先).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)       '幅開く
        cbo得意先From.MaxDropDownItems = 10       '09.02.16
    End Sub
    '２００６／１１／２８
    Private Sub cbo得意先From_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo得意先From.DropDownClosed
        cbo得意先From.SetBounds(gudt項目Data(C_得意先).mintPosX + C_Left_B, gudt項目Data(C_得意先).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)     '幅狭く
        cbo得意先From.Refresh()
        txt得意先To.Focus()
    End Sub


    '２００６／１１／２８
    Private Sub cbo得意先To_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo得意先to.DropDown
        cbo得意先to.SetBounds(gudt項目Data(C_得意先).mintPosX + C_Left_D, gudt項目Data(C_得意先).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)       '幅開く
        cbo得意先to.MaxDropDownItems = 10       '09.02.16
    End Sub
    '２００６／１１／２８
    Private Sub cbo得意先To_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo得意先to.DropDownClosed
        cbo得意先to.SetBounds(gudt項目Data(C_得意先).mintPosX + C_Left_E, gudt項目Data(C_得意先).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)     '幅狭く
        cbo得意先to.Refresh()
        txt得意先To.Focus()
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

    '２００６／１１／２８
    Private Sub cbo得意先From_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo得意先From.SelectionChangeCommitted
        Dim dataRow As DataRow

        ' Rows are taken by SelectedIndex from gdtbKmf, so the combo order must match the table
        ' order.
        dataRow = gdtbKmf.Rows(cbo得意先From.SelectedIndex)

        ' Formats the Long code with no leading zeros and room for up to 17 digits.
        txt得意先From.Text = Format(CLng(dataRow.Item("CD")), "################0")
        lbl得意先NmFrom.Text = dataRow.Item("NM")

        ' The copy event is raised before the optional From-to-To copy below, so handlers see the
        ' To side as it was before this selection.
        RaiseEvent Frmプリント範囲_TxtIn(C_得意先F)       '条件データコピーイベント

        '２００６／１１／２８　自動複写処理
        If gudt項目Data(C_得意先).mintCopyFlag = 1 Then
            txt得意先To.Text = txt得意先From.Text
            lbl得意先NmTo.Text = lbl得意先NmFrom.Text
        End If

    End Sub

    Private Sub cbo得意先To_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo得意先to.SelectionChangeCommitted
        Dim dataRow As DataRow

        dataRow = gdtbKmf.Rows(cbo得意先to.SelectedIndex)

        txt得意先To.Text = Format(CLng(dataRow.Item("CD")), "################0")
        lbl得意先NmTo.Text = dataRow.Item("NM")
    End Sub

    '担当者コード・名称取得処理
    '２００６／１１／２７
    Public Function fncTanto_Nm_Get(ByVal intCd As Long) As String
        ' Staff lookup in gdtbTanto, done only when the staff mintFlag is exactly 1; otherwise, or
        ' with no match, it returns "".
        Dim objKey(0) As Object
        Dim drwFind As DataRow

        fncTanto_Nm_Get = ""
        If gudt項目Data(C_担当者).mintFlag = 1 Then
            objKey(0) = intCd
            drwFind = gdtbTanto.Rows.Find(objKey)
            If Not drwFind Is Nothing Then
                fncTanto_Nm_Get = drwFind("NM").ToString
            End If
        End If
    End Function

    Private Sub txt担当者From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt担当者From.DoubleClick
        subタグ処理()
    End Sub

    Private Sub txt担当者From_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt担当者From.LostFocus

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        '----- cnrNnsTextBoxのエラーチェックでエラーの場合 -----
        If mblnChk_Cancel = True Or txt担当者From.NnsErrValue = True Then
            '入力エラー時もリターンキーの制御を行う　2007/05/15
        Else

            ' An empty From staff box gets mlngInitFrom and its name and raises the error flag,
            ' without moving focus back.
            If txt担当者From.Text = vbNullString Then
                txt担当者From.Text = gudt項目Data(C_担当者).mlngInitFrom
                lbl担当者NmFrom.Text = fncTanto_Nm_Get(txt担当者From.Text)

                mblnERR_On = True
            Else
                lbl担当者NmFrom.Text = fncTanto_Nm_Get(txt担当者From.Text)
            End If

            If Me.mblnFromTo = True Then
                txt担当者To.Text = txt担当者From.Text
                lbl担当者NmTo.Text = lbl担当者NmFrom.Text
            End If

            mblnFromTo = False
        End If

        mblnChk_Cancel = False
        If txt担当者From.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If
    End Sub

    Private Sub txt担当者To_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt担当者To.DoubleClick
        subタグ処理()
    End Sub

    Private Sub txt担当者To_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt担当者To.LostFocus

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        '----- cnrNnsTextBoxのエラーチェックでエラーの場合 -----
        If mblnChk_Cancel = True Or txt担当者To.NnsErrValue = True Then
            '入力エラー時もリターンキーの制御を行う　2007/05/15
        Else

            If txt担当者To.Text = vbNullString Then
                ' An empty To staff box gets mlngInitTo and its name, and the range is then
                ' checked as Long values.
                txt担当者To.Text = gudt項目Data(C_担当者).mlngInitTo
                lbl担当者NmTo.Text = fncTanto_Nm_Get(txt担当者To.Text)
                mblnERR_On = True
            Else
                lbl担当者NmTo.Text = fncTanto_Nm_Get(txt担当者To.Text)
            End If

            '開始・終了反転チェック
            If CLng(txt担当者From.Text) > CLng(txt担当者To.Text) Then
                ' Reports a reversed staff range the same way as the customer To box: message
                ' 16,16, focus back to To and the error flag raised.
                With gobjCommDB
                    If .FncGET_MSG(16, 16) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)
                txt担当者To.Focus()
                mblnERR_On = True
            Else
                CntFP.mcntFPstrMsg = ""
                CntFP.cntsubFP_Disp(5)
                mblnERR_On = False
            End If

        End If

        ' Passes this box's NnsErrValue on to the next LostFocus, as the other range boxes do.
        mblnChk_Cancel = False
        If txt担当者To.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If
    End Sub

End Class
