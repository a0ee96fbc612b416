' Handles the staff range fields of the print-range form, along with the staff code and name shown
' in the header panel. Picking a combo row fills that side's code text box and name label from
' gdtbTanto, and when the copy flag is 1 a From pick is also copied into To. Each combo is widened
' and shifted while its list is open, restored when it closes, and focus then moves on. sub担当者変更
' validates a code through gobjTanto, asks for a password when one is set and blnCheck is True,
' and then writes the code to the header and glngIni担当者. sub担当者チェック repeats that call until the
' header's code passes the check.
Option Strict Off
Option Explicit On

Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    '範囲を表すかどうかのフラッグ


    '項目構造体の変数


    Public WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Public WithEvents txt担当者To As NnsTextBox.NnsTextBox
    Public WithEvents txt担当者From As NnsTextBox.NnsTextBox
    Public WithEvents lbl担当者NmTo As System.Windows.Forms.Label
    Public WithEvents lbl担当者NmFrom As System.Windows.Forms.Label
    Public WithEvents cbo担当者To As System.Windows.Forms.ComboBox
    Public WithEvents cbo担当者From As System.Windows.Forms.ComboBox

    '担当者入力欄でキーが押されたときのイベント
    Private Sub txt担当者From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt担当者From.KeyDown
        'コピーフラグが"1"以外の時は処理終了
        If gudt項目Data(C_担当者).mintCopyFlag = 1 Then
            'キーダウンイベントの検出
            If e.KeyCode = System.Windows.Forms.Keys.Enter Then
                'Returnキーが押された時の処理
                If (txt担当者From.Text = Nothing) Then
                    ' An empty or "0" From value leaves mblnFromTo unchanged.
                    Exit Sub
                ElseIf (txt担当者From.Text = "0") Then
                    Exit Sub
                End If
                ' Set only when the copy flag is 1, Enter is pressed and From holds a real code;
                ' nothing in this file clears it.
                mblnFromTo = True
            End If
        End If
    End Sub

    '----------------------------------------------------------------------------------------------
    '   [機能]  マウスで押された時の範囲指定かどうかの設定を行う(ラベル用）
    '   [備考]　
    '----------------------------------------------------------------------------------------------
    Private Sub lbl担当者_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl担当者.MouseClick

        '担当者ラベルをマウスで押された時の処理
        '範囲指定チェック
        If gudt項目Data(C_担当者).mintToTxtFlag <> 1 Then
            ' Me.ActiveControl must not be Nothing here, since its Tag is read and overwritten
            ' directly.
            Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
            Me.ActiveControl.Tag = C_担当者F '担当者タグの呼び出し
            subタグ処理()
            conFocus.Tag = objTag
        End If
    End Sub

    Private Sub cbo担当者From_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo担当者From.DropDown
        ' The open position (C_Left_A, C_ComboBoxWidth) and the closed position set in
        ' DropDownClosed (C_Left_B, C_ComboBoxWidth_Org) must be changed together, or the combo
        ' will not return to where it was.
        cbo担当者From.SetBounds(gudt項目Data(C_担当者).mintPosX + C_Left_A, gudt項目Data(C_担当者).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)   'サイズ変更
        cbo担当者From.MaxDropDownItems = 10   '表示数変更
    End Sub

    Private Sub cbo担当者From_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo担当者From.DropDownClosed
        cbo担当者From.SetBounds(gudt項目Data(C_担当者).mintPosX + C_Left_B, gudt項目Data(C_担当者).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)              'サイズを元に戻す
        cbo担当者From.Refresh()
        ' Closing the From list sends focus to the To text box so entry continues on the other end
        ' of the range.
        txt担当者To.Focus()
    End Sub

    Private Sub cbo担当者To_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo担当者To.DropDown
        cbo担当者To.SetBounds(gudt項目Data(C_担当者).mintPosX + C_Left_D, gudt項目Data(C_担当者).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)   'サイズ変更
        cbo担当者To.MaxDropDownItems = 10   '表示数変更
    End Sub

    Private Sub cbo担当者To_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo担当者To.DropDownClosed
        cbo担当者To.SetBounds(gudt項目Data(C_担当者).mintPosX + C_Left_E, gudt項目Data(C_担当者).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)              'サイズを元に戻す
        cbo担当者To.Refresh()
        txt担当者To.Focus()
        ' txt担当者To is focused first, so SelectNextControl moves forward in tab order, wrapping and
        ' including nested controls, to the control after the To text box.
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)                  '次のフォーカスコントロールへフォーカス移動
    End Sub


    Private Sub cbo担当者From_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo担当者From.SelectionChangeCommitted
        Dim drw担当者 As DataRow

        ' SelectedIndex is used as a row index into gdtbTanto, so the combo items must be in the
        ' same order as the table rows.
        drw担当者 = gdtbTanto.Rows(cbo担当者From.SelectedIndex)
        ' CD goes through CLng before formatting, so leading zeros are dropped: a stored "0012"
        ' shows as "12", and 0 shows as "0".
        txt担当者From.Text = Format(CLng(drw担当者.Item("CD")), "############0")
        lbl担当者NmFrom.Text = CStr(drw担当者.Item("NM"))

        ' With the copy flag at 1, a single From pick sets a one-person range by filling To with
        ' the same code and name.
        If gudt項目Data(C_担当者).mintCopyFlag = 1 Then
            txt担当者To.Text = txt担当者From.Text
            lbl担当者NmTo.Text = lbl担当者NmFrom.Text
        End If

    End Sub

    Private Sub cbo担当者To_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo担当者To.SelectionChangeCommitted
        Dim drw担当者 As DataRow

        drw担当者 = gdtbTanto.Rows(cbo担当者To.SelectedIndex)
        txt担当者To.Text = Format(CLng(drw担当者.Item("CD")), "###############0")
        lbl担当者NmTo.Text = CStr(drw担当者.Item("NM"))

    End Sub

    '
    '---------------------------------------------------------------------------------
    '   機能：ヘッダーの担当者変更がされた場合の処理
    '
    '   引数：lngTanto_CD  ：入力された担当者コード
    '       ：blnCheck     ：入力された担当者にPASSWORDの有無をチェックする場合はTRUE
    '                      ：チェックしない時はFALSE
    '
    '   備考：ヘッダーの担当者の値を、引数として受け取ったコードと置き換える
    '---------------------------------------------------------------------------------
    '
    Public Sub sub担当者変更(ByVal lngTanto_CD As Long, ByVal blnCheck As Boolean)
        Dim blnRtn As Boolean

        ' A True mblnChk_Cancel skips the whole change once, and the line at the end clears it in
        ' every case.
        If mblnChk_Cancel = False Then

            gobjTanto.mintKAISYA = gintIni会社
            gobjTanto.mlngCD = lngTanto_CD

            blnRtn = gobjTanto.fncTANTO_Check

            If blnRtn = True Then
                ' No password (0) or blnCheck False updates the header at once: slot 8 takes the
                ' code, slot 9 the name, and mcntHP_Disp redraws it.
                If gobjTanto.mintPassWord = 0 Or blnCheck = False Then
                    CntHP.mcntHP_NAME(8) = Format(lngTanto_CD, "#0")
                    CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name
                    glngIni担当者 = lngTanto_CD
                    CntHP.mcntHP_Disp()
                Else
                    gobjPassWord.ShowDialog()
                    ' A mismatch leaves the header and glngIni担当者 unchanged and shows message
                    ' 32/32 from the database, or the fixed text if that lookup fails.
                    If gobjTanto.mintPassWord = gobjPassWord.mintPassWord Then
                        CntHP.mcntHP_NAME(8) = Format(lngTanto_CD, "#0")
                        CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name
                        glngIni担当者 = lngTanto_CD
                        CntHP.mcntHP_Disp()
                    Else
                        With gobjCommDB
                            blnRtn = .FncGET_MSG(32, 32)
                            If blnRtn = True Then
                                CntFP.mcntFPstrMsg = .mstrMsg_1
                                MsgBox(.mstrMsg_1, , "警告")
                            Else
                                MsgBox("パスワード違い。担当者入力できません")
                            End If
                        End With
                    End If
                End If
            Else
                ' A code that fails the check goes to subHome_Key_Down with C_担当者変更 instead of
                ' changing the header.
                mintTag = C_担当者変更
                subHome_Key_Down(C_担当者変更)             '更新後、終了

            End If
        End If
        mblnChk_Cancel = False
    End Sub

    Public Sub sub担当者チェック(ByVal lngTanto_CD As Long)
        Dim blnRtn As Boolean
        blnRtn = False

' Retries until the code shown in the header passes fncTANTO_Check. Each pass calls sub担当者変更 with
' blnCheck True, so a staff member with a password must type it.
PassWordInput:
        'パスワードの確認
        Call sub担当者変更(lngTanto_CD, True)

        ' The code checked here is the one now in the header, not lngTanto_CD, so a wrong password
        ' still ends the loop if the header's earlier code passes.
        gobjTanto.mintKAISYA = gintIni会社
        gobjTanto.mlngCD = CLng(CntHP.mcntHP_NAME(8))

        blnRtn = gobjTanto.fncTANTO_Check

        If blnRtn = True Then
            Exit Sub
        Else
            GoTo PassWordInput
        End If

    End Sub

End Class
