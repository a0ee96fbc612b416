' Part of the print-range form that lays out and validates the store, department, supplier, maker,
' season, customer and major-category range fields. Each range row has From/To text boxes, combo
' boxes and name labels. Typed or picked codes become names through keyed lookups in gdtbBumon and
' gdtbDbnri. A major-category entry narrows the classification and department From/To fields
' through gobjBunri and gobjBumon. The handlers share the flags mblnFromTo, mblnChk_Cancel and
' mblnERR_On: a KeyDown sets mblnFromTo so the following LostFocus copies From into To, and a
' LostFocus that finds an input error sets mblnChk_Cancel so the next LostFocus skips its checks.
Option Strict On
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form
#Region "○フォームXMLデータ構造体"
    ''' <summary>
    ''' Every member is a String, so dates, codes, check states and radio choices are all held here
    ''' as text.
    ''' </summary>
    Public Structure XmlData
        '  ★★★追加する時はADDTAG.INIのタグも追加
        Public Xml名称 As String
        Public Xmlタイトル As String
        Public Xml店舗 As String
        Public Xml年月 As String
        Public Xml日付 As String
        Public Xml大分類 As String
        Public Xml分類 As String
        Public Xml部門 As String
        Public Xml仕入先 As String
        Public Xmlメーカー As String
        Public Xml商品 As String
        Public Xml得意先 As String
        Public Xml担当者 As String
        Public Xmlクラス As String
        Public Xml委託 As String
        Public Xmlレポート As String
        Public Xmlレジ As String
        Public Xml品番 As String
        Public Xmlカラー As String
        Public Xmlサイズ As String
        Public Xml季節 As String
        Public Xml年月日 As String
        Public Xml年月日２ As String
        Public Xml年月日３ As String
        Public Xml年月日４ As String
        Public Xml年月日５ As String
        Public Xmlカラー名称 As String
        Public Xmlサイズ名称 As String
        Public Xml店舗１ As String
        Public Xmlテンダー As String
        Public Xmlチェック1 As String
        Public Xmlチェック2 As String
        Public Xmlラジオ1 As String
        Public Xmlラジオ2 As String
        Public Xmlラジオ3 As String
        Public Xml帳票ヘッダーA As String
        Public Xml帳票ヘッダーB As String
        Public Xml帳票ヘッダーC As String
        Public Xml帳票ヘッダーD As String
        Public Xmlプリンター As String
    End Structure
#End Region
#Region "○クラスコマンド構造体"
    ''' <summary>
    ''' Holds a single command string in mstrConnand.
    ''' </summary>
    Public Structure Command項目
        Public mstrConnand As String
    End Structure
#End Region
#Region "デリゲート定義"
    ''' <summary>
    ''' Handler signatures for the form's events; ten take an Integer argument, while the
    ''' Disp_New_Go and ShownGo handlers take none.
    ''' </summary>
    Public Delegate Sub Frmプリント範囲_Chk1ChgEventHandler(ByVal e As Integer)
    Public Delegate Sub Frmプリント範囲_Chk2chgEventHandler(ByVal e As Integer)
    Public Delegate Sub Frmプリント範囲_Disp_New_GoEventHandler()
    Public Delegate Sub Frmプリント範囲_GotEventHandler(ByVal e As Integer)
    Public Delegate Sub Frmプリント範囲_LostEventHandler(ByVal e As Integer)
    Public Delegate Sub Frmプリント範囲_OutEventHandler(ByVal e As Integer)
    Public Delegate Sub Frmプリント範囲_Rbn1ChgEventHandler(ByVal e As Integer)
    Public Delegate Sub Frmプリント範囲_Rbn2ChgEventHandler(ByVal e As Integer)
    Public Delegate Sub Frmプリント範囲_Rbn3ChgEventHandler(ByVal e As Integer)
    Public Delegate Sub Frmプリント範囲_ShownGoEventHandler()
    Public Delegate Sub Frmプリント範囲_TxtchgEventHandler(ByVal e As Integer)
    Public Delegate Sub Frmプリント範囲_TxtInEventHandler(ByVal e As Integer)
#End Region

#Region "○店単位（店単位選択）フック処理"
    ''' <summary>
    ''' When the store item's flag is 10 or 11, the code entry row is swapped for a single wide name
    ''' label, placed at the item's configured position with the same C_Left_A offset the combo uses
    ''' when dropped down.
    ''' </summary>
    Private Sub Sub画面項目セット店舗_Sub()
        Dim inti As Integer

        inti = C_店舗

        ' Flags 10 and 11 are the same values that send the department label click to the
        ' free-selection dialog; any other flag leaves the normal From/To controls untouched.
        If gudt項目Data(inti).mintFlag = 10 Or gudt項目Data(inti).mintFlag = 11 Then

            txt店舗From.Visible = False
            cbo店舗From.Visible = False
            lbl店舗NmFrom.Visible = False
            lbl店舗NmTo.Visible = False
            lbl店舗NmFrom.Top = gudt項目Data(inti).mintPosY
            lbl店舗NmFrom.Left = gudt項目Data(inti).mintPosX + C_Left_A
            ' A fixed 438 by 50 label with top-left alignment leaves room for a long, possibly
            ' wrapped list of names instead of one short name.
            lbl店舗NmFrom.Width = 438
            lbl店舗NmFrom.Height = 50
            lbl店舗NmFrom.TextAlign = ContentAlignment.TopLeft
            lbl店舗NmFrom.Visible = True
        End If
    End Sub
#End Region
#Region "○店単位１（店単位１選択）フック処理"
    ''' <summary>
    ''' Same swap as the store hook, but applied to the second store item's controls and position.
    ''' </summary>
    Private Sub Sub画面項目セット店舗１_Sub()
        Dim inti As Integer

        inti = C_店舗１

        If gudt項目Data(inti).mintFlag = 10 Or gudt項目Data(inti).mintFlag = 11 Then

            txt店舗１From.Visible = False
            cbo店舗１from.Visible = False
            lbl店舗１NmFrom.Visible = False
            lbl店舗１NmTo.Visible = False
            lbl店舗１NmFrom.Top = gudt項目Data(inti).mintPosY
            lbl店舗１NmFrom.Left = gudt項目Data(inti).mintPosX + C_Left_A
            lbl店舗１NmFrom.Width = 438
            lbl店舗１NmFrom.Height = 50
            lbl店舗１NmFrom.TextAlign = ContentAlignment.TopLeft
            lbl店舗１NmFrom.Visible = True
        End If
    End Sub
#End Region
#Region "○部門単位（部門フッククリア）フック処理"
    ''' <summary>
    ''' Unlike the store hooks, this runs with no flag check. It always hides the department From/To
    ''' entry, shows the wide name label at the item position, and opens txt部門Free for typing and
    ''' tabbing.
    ''' </summary>
    Private Sub Sub画面項目セット部門_Sub()
        Dim inti As Integer

        inti = C_部門

        txt部門From.Visible = False
        cbo部門From.Visible = False
        lbl部門NmFrom.Visible = False
        lbl部門NmTo.Visible = False
        lbl部門NmFrom.Top = gudt項目Data(inti).mintPosY
        lbl部門NmFrom.Left = gudt項目Data(inti).mintPosX + C_Left_A
        lbl部門NmFrom.Width = 438
        lbl部門NmFrom.Height = 50
        lbl部門NmFrom.TextAlign = ContentAlignment.TopLeft
        lbl部門NmFrom.Visible = True

        ' The free text box must be visible, writable and a tab stop, because Sub部門自由選択 moves
        ' focus onward from it after the dialog closes.
        txt部門Free.Visible = True
        txt部門Free.ReadOnly = False
        txt部門Free.TabStop = True
    End Sub
#End Region
#Region "○仕入先単位（仕入先フッククリア）フック処理"
    ''' <summary>
    ''' Supplier version of the department hook: no flag check, wide name label, and an editable
    ''' free-entry box.
    ''' </summary>
    Private Sub Sub画面項目セット仕入先_Sub()
        Dim inti As Integer

        inti = C_仕入先

        txt仕入先From.Visible = False
        cbo仕入先from.Visible = False
        lbl仕入先NmFrom.Visible = False
        lbl仕入先NmTo.Visible = False
        lbl仕入先NmFrom.Top = gudt項目Data(inti).mintPosY
        lbl仕入先NmFrom.Left = gudt項目Data(inti).mintPosX + C_Left_A
        lbl仕入先NmFrom.Width = 438
        lbl仕入先NmFrom.Height = 50
        lbl仕入先NmFrom.TextAlign = ContentAlignment.TopLeft
        lbl仕入先NmFrom.Visible = True

        txt仕入先Free.Visible = True
        txt仕入先Free.ReadOnly = False
        txt仕入先Free.TabStop = True
    End Sub
#End Region
#Region "○メーカー単位（メーカーフッククリア）フック処理"
    ''' <summary>
    ''' Maker version of the department hook, with the same unconditional layout swap and free-entry
    ''' box.
    ''' </summary>
    Private Sub Sub画面項目セットメーカー_Sub()
        Dim inti As Integer

        inti = C_メーカー

        txtメーカーFrom.Visible = False
        cboメーカーFrom.Visible = False
        lblメーカーNmFrom.Visible = False
        lblメーカーNmTo.Visible = False
        lblメーカーNmFrom.Top = gudt項目Data(inti).mintPosY
        lblメーカーNmFrom.Left = gudt項目Data(inti).mintPosX + C_Left_A
        lblメーカーNmFrom.Width = 438
        lblメーカーNmFrom.Height = 50
        lblメーカーNmFrom.TextAlign = ContentAlignment.TopLeft
        lblメーカーNmFrom.Visible = True

        txtメーカーFree.Visible = True
        txtメーカーFree.ReadOnly = False
        txtメーカーFree.TabStop = True
    End Sub
#End Region
#Region "○季節単位（季節フッククリア）フック処理"
    ''' <summary>
    ''' Season version of the department hook, with the same unconditional layout swap and
    ''' free-entry box.
    ''' </summary>
    Private Sub Sub画面項目セット季節_Sub()
        Dim inti As Integer

        inti = C_季節

        txt季節From.Visible = False
        cbo季節From.Visible = False
        lbl季節NmFrom.Visible = False
        lbl季節NmTo.Visible = False
        lbl季節NmFrom.Top = gudt項目Data(inti).mintPosY
        lbl季節NmFrom.Left = gudt項目Data(inti).mintPosX + C_Left_A
        lbl季節NmFrom.Width = 438
        lbl季節NmFrom.Height = 50
        lbl季節NmFrom.TextAlign = ContentAlignment.TopLeft
        lbl季節NmFrom.Visible = True

        txt季節Free.Visible = True
        txt季節Free.ReadOnly = False
        txt季節Free.TabStop = True
    End Sub
#End Region
#Region "○得意先単位（得意先フッククリア）フック処理"
    ''' <summary>
    ''' Customer version of the department hook, with the same unconditional layout swap and
    ''' free-entry box.
    ''' </summary>
    Private Sub Sub画面項目セット得意先_Sub()
        Dim inti As Integer

        inti = C_得意先

        txt得意先From.Visible = False
        cbo得意先From.Visible = False
        lbl得意先NmFrom.Visible = False
        lbl得意先NmTo.Visible = False
        lbl得意先NmFrom.Top = gudt項目Data(inti).mintPosY
        lbl得意先NmFrom.Left = gudt項目Data(inti).mintPosX + C_Left_A
        lbl得意先NmFrom.Width = 438
        lbl得意先NmFrom.Height = 50
        lbl得意先NmFrom.TextAlign = ContentAlignment.TopLeft
        lbl得意先NmFrom.Visible = True

        txt得意先Free.Visible = True
        txt得意先Free.ReadOnly = False
        txt得意先Free.TabStop = True
    End Sub
#End Region
#Region "○部門名称取得関数"

    ''' <summary>
    ''' Returns the department name for a code, or an empty string when the department item is off
    ''' (flag 0 or below) or the code is not in gdtbBumon.
    ''' </summary>
    Public Function fncBumon_Nm_Get(ByVal intCd As Integer) As String

        Dim objKey(0) As Object
        Dim drwFind As DataRow
        Dim wk_Nm As String

        wk_Nm = ""

        If gudt項目Data(C_部門).mintFlag > 0 Then
            objKey(0) = intCd
            ' Rows.Find searches by the table's primary key, so gdtbBumon needs a primary key on
            ' the code column for this lookup to work.
            drwFind = gdtbBumon.Rows.Find(objKey)
            If drwFind Is Nothing Then
                wk_Nm = ""
            Else
                wk_Nm = drwFind("NM").ToString
            End If
        End If

        Return wk_Nm

    End Function
#End Region
#Region "○「txt部門From」フォーカス取得処理"


    ''' <summary>
    ''' A double-click runs the shared tag handler, which works from the Tag of the focused control.
    ''' </summary>
    Private Sub txt部門From_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt部門From.DoubleClick
        Call subタグ処理()

    End Sub

    ''' <summary>
    ''' Fills in and checks the department From code when it loses focus. The checks are skipped if
    ''' the previous field ended in error (mblnChk_Cancel) or this box reports an input error.
    ''' </summary>
    Private Sub txt部門From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt部門From.LostFocus

        mblnERR_On = False
        ' The active control is recorded for use by other parts of the form.
        mconCONTROL = Me.ActiveControl()

        If mblnChk_Cancel = True Or txt部門From.NnsErrValue = True Then
        Else
            ' In VB an empty Text compares equal to Nothing, so a cleared box is refilled with the
            ' item's initial From value. mblnERR_On is then raised so that a default, not a typed
            ' code, is visible to shared code.
            If txt部門From.Text = Nothing Then
                txt部門From.Text = CStr(gudt項目Data(C_部門).mlngInitFrom)
                lbl部門NmFrom.Text = fncBumon_Nm_Get(CInt(txt部門From.Text))
                mblnERR_On = True
            Else
                lbl部門NmFrom.Text = fncBumon_Nm_Get(CInt(txt部門From.Text))
            End If

            ' mblnFromTo is only set by the KeyDown handler when copying is enabled. For example,
            ' typing 12 and pressing Enter copies 12 and its name into the To fields.
            If mblnFromTo = True Then
                txt部門To.Text = txt部門From.Text
                lbl部門NmTo.Text = lbl部門NmFrom.Text
            End If
        End If

        ' The copy request and the cancel flag are cleared on every exit, so a request never
        ' outlives a single focus change.
        mblnFromTo = False
        mblnChk_Cancel = False

        ' An error in this box makes the next LostFocus skip its checks, so focus can return here
        ' without a second round of messages.
        If txt部門From.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If

    End Sub
#End Region
#Region "○「txt部門To」フォーカス取得処理"
    Private Sub txt部門To_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt部門To.DoubleClick
        Call subタグ処理()

    End Sub

    ''' <summary>
    ''' Fills in and checks the department To code. A To value that is empty is replaced by the
    ''' initial To value, and the range is then checked.
    ''' </summary>
    Private Sub txt部門To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt部門To.LostFocus

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl()

        If mblnChk_Cancel = True Or txt部門To.NnsErrValue = True Then
        Else
            If txt部門To.Text = Nothing Then
                txt部門To.Text = CStr(gudt項目Data(C_部門).mlngInitTo)
                lbl部門NmTo.Text = fncBumon_Nm_Get(CInt(txt部門To.Text))
                mblnERR_On = True
            Else
                lbl部門NmTo.Text = fncBumon_Nm_Get(CInt(txt部門To.Text))
            End If

            ' Equal codes pass. For example, From 120 with To 50 shows message 16/16 in the
            ' function panel, puts focus back on To and sets mblnERR_On. From 50 with To 50 clears
            ' the panel message instead.
            If CInt(txt部門From.Text) > CInt(txt部門To.Text) Then
                With gobjCommDB
                    If .FncGET_MSG(16, 16) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    Call CntFP.cntsubFP_Disp(5)
                    txt部門To.Focus()
                    mblnERR_On = True   '// バーコード読込エラー用共有変数
                End With
            Else
                ' A valid range clears any earlier range message and also resets mblnERR_On, even
                ' when the To value was just defaulted above.
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(5)
                mblnERR_On = False
            End If
        End If

        ' Only the cancel flag is reset here; mblnFromTo is left for the From handler to manage.
        mblnChk_Cancel = False

        If txt部門To.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If
    End Sub

#End Region
#Region "○「txt部門From」キーダウン処理コピー処理"
    ''' <summary>
    ''' Marks a From-to-To copy for the coming LostFocus, but only when the item's copy flag is 1
    ''' and Enter or Home is pressed.
    ''' </summary>
    Private Sub txt部門From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt部門From.KeyDown

        If gudt項目Data(C_部門).mintCopyFlag = 1 Then
            If e.KeyCode = System.Windows.Forms.Keys.Enter Or e.KeyCode = System.Windows.Forms.Keys.Home Then
                ' An empty box or "0" does not request a copy, so the To field keeps its own
                ' value.
                If Me.txt部門From.Text = Nothing Then
                    Exit Sub
                ElseIf Me.txt部門From.Text = "0" Then
                    Exit Sub
                End If
                mblnFromTo = True
            End If
        End If

    End Sub
#End Region
#Region "○「lbl部門_MouseClick」マウスイベント処理"
    ''' <summary>
    ''' With flag 10 or 11, a label click opens the free department selection. Otherwise it runs the
    ''' tag handler, but only when the To text flag is 0.
    ''' </summary>
    Private Sub lbl部門_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl部門.MouseClick

        If gudt項目Data(C_部門).mintFlag = 10 Or gudt項目Data(C_部門).mintFlag = 11 Then
            Call Sub部門自由選択()
        Else
            If gudt項目Data(C_部門).mintToTxtFlag = 0 Then
                ' The focused control's Tag is swapped for C_部門F so the tag handler acts on the
                ' department item. The original Tag is put back afterwards.
                Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
                Me.ActiveControl.Tag = C_部門F
                Call subタグ処理()
                conFocus.Tag = objTag
            End If
        End If

    End Sub


#End Region
#Region "○「cbo部門From」マウスイベント処理"
    ''' <summary>
    ''' While the list is open, the combo is moved to the C_Left_A offset, widened to
    ''' C_ComboBoxWidth and limited to 10 visible rows.
    ''' </summary>
    Private Sub cbo部門From_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo部門From.DropDown

        Me.cbo部門From.SetBounds(gudt項目Data(C_部門).mintPosX + C_Left_A, gudt項目Data(C_部門).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        Me.cbo部門From.MaxDropDownItems = 10

    End Sub
    ''' <summary>
    ''' When the list closes, the combo returns to its original width at the C_Left_B offset, and
    ''' focus moves to the To text box.
    ''' </summary>
    Private Sub cbo部門From_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo部門From.DropDownClosed

        Me.cbo部門From.SetBounds(gudt項目Data(C_部門).mintPosX + C_Left_B, gudt項目Data(C_部門).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        Me.cbo部門From.Refresh()
        Me.txt部門To.Focus()

    End Sub
    ''' <summary>
    ''' Picks the row in gdtbBumon with the same index as the selection, so the combo items must be
    ''' in the same order as the table rows.
    ''' </summary>
    Private Sub cbo部門From_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo部門From.SelectionChangeCommitted
        Dim wk_row As DataRow

        wk_row = Me.gdtbBumon.Rows(Me.cbo部門From.SelectedIndex)

        ' The "###0" format writes the code with no leading zeros; for example, 7 becomes "7".
        Me.txt部門From.Text = Format(CInt(wk_row("CD")), "###0")
        Me.lbl部門NmFrom.Text = CStr(wk_row("NM"))

        ' Here the copy to To depends only on the copy flag, with no key press needed.
        If gudt項目Data(C_部門).mintCopyFlag = 1 Then
            Me.txt部門To.Text = Me.txt部門From.Text
            Me.lbl部門NmTo.Text = Me.lbl部門NmFrom.Text
        End If

    End Sub
    ''' <summary>
    ''' Sets the To code and name from the gdtbBumon row at the same index as the selection. No
    ''' range check is done here; it happens on To LostFocus.
    ''' </summary>
    Private Sub cbo部門To_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo部門To.SelectionChangeCommitted
        Dim wk_row As DataRow

        wk_row = Me.gdtbBumon.Rows(Me.cbo部門To.SelectedIndex)

        Me.txt部門To.Text = Format(CInt(wk_row("CD")), "###0")
        Me.lbl部門NmTo.Text = CStr(wk_row("NM"))

    End Sub
    ''' <summary>
    ''' While the To list is open, the combo is moved to the C_Left_D offset, widened and limited to
    ''' 10 visible rows.
    ''' </summary>
    Private Sub cbo部門To_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo部門To.DropDown
        Me.cbo部門To.SetBounds(gudt項目Data(C_部門).mintPosX + C_Left_D, gudt項目Data(C_部門).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        Me.cbo部門To.MaxDropDownItems = 10

    End Sub
    ''' <summary>
    ''' Restores the To combo at the C_Left_E offset. Focus is set on txt部門To and then moved one
    ''' control forward, so focus ends on the control after the To box.
    ''' </summary>
    Private Sub cbo部門To_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo部門To.DropDownClosed

        Me.cbo部門To.SetBounds(gudt項目Data(C_部門).mintPosX + C_Left_E, gudt項目Data(C_部門).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        Me.cbo部門To.Refresh()
        Me.txt部門To.Focus()
        SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub
#End Region
#Region "○部門自由選択(frm部門選択)"
    ''' <summary>
    ''' Opens gFrm部門選択 as a modal dialog for picking any set of departments, and only when the
    ''' department flag is 10 or 11. The dialog is given the database object, the mode flag, a
    ''' caption, an optional classification range and the initial department range.
    ''' </summary>
    Public Sub Sub部門自由選択()
        Dim i As Integer
        Dim nm_buff As String

        If gudt項目Data(C_部門).mintFlag = 10 Or gudt項目Data(C_部門).mintFlag = 11 Then
            With gFrm部門選択
                .gobjcommDB = gobjCommDB
                .mint部門選択 = gudt項目Data(C_部門).mintFlag
                ' The caption is the label text with every "*" and ":" removed; for example,
                ' "*部門:" becomes "部門".
                .mstr名称 = Replace(Replace(Me.lbl部門.Text, "*", ""), ":", "")
                ' The classification range is passed only when the classification item flag is 1.
                ' If that item has no To box (To text flag 0), its From value is used for both
                ' ends.
                If gudt項目Data(C_分類).mintFlag = 1 Then
                    .mintGroup_S = CInt(txt分類From.Text)
                    If gudt項目Data(C_分類).mintToTxtFlag = 0 Then
                        .mintGroup_E = CInt(txt分類From.Text)
                    Else
                        .mintGroup_E = CInt(txt分類To.Text)
                    End If
                End If
                .mintBumon_S = CInt(gudt項目Data(C_部門).mlngInitFrom)
                .mintBumon_E = CInt(gudt項目Data(C_部門).mlngInitTo)
                .gobjcommDB.mbln起動終了No_Log = True
                .ShowDialog()
                ' After OK (mblnOutFlag True), each selected name is trimmed and followed by a
                ' comma. For example, selecting A and C gives "A,C,", which replaces the wide From
                ' name label.
                If .mblnOutFlag = True Then
                    nm_buff = ""
                    For i = 0 To .mintBumon_Max - 1
                        If .mudtBUMON_SET(i).blnBSEL = True Then
                            nm_buff = nm_buff & .mudtBUMON_SET(i).strBNM.Trim & ","
                        End If
                    Next
                    Me.lbl部門NmFrom.Text = nm_buff
                End If
                ' Focus moves past txt部門Free whether the dialog was confirmed or not.
                Me.SelectNextControl(txt部門Free, True, True, True, True)
            End With
        End If
    End Sub
#End Region
#Region "○「大分類名称取得関数」"
    ''' <summary>
    ''' Returns the major-category name for a code. Unlike the department lookup, this needs the
    ''' item flag to be exactly 1; any other flag, or a code that is not found, returns an empty
    ''' string.
    ''' </summary>
    Public Function fncDbnri_Nm_Get(ByVal intCd As Integer) As String

        Dim objKey(0) As Object
        Dim drwFind As DataRow
        Dim wk_NM As String

        wk_NM = ""

        If gudt項目Data(C_大分).mintFlag = 1 Then
            objKey(0) = intCd
            drwFind = gdtbDbnri.Rows.Find(objKey)
            If drwFind Is Nothing Then
                Return wk_NM
            End If
            wk_NM = drwFind("NM").ToString
        End If

        Return wk_NM

    End Function
#End Region
#Region "○「txt大分類From」フォーカス取得処理"
    ''' <summary>
    ''' A double-click runs the shared tag handler for the focused control.
    ''' </summary>
    Private Sub txt大分類From_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt大分類From.DoubleClick
        Call subタグ処理()
    End Sub
    ''' <summary>
    ''' Same pattern as the department From box, with one difference: a typed code also narrows the
    ''' classification and department From fields. A defaulted empty entry does not narrow them.
    ''' </summary>
    Private Sub txt大分類From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt大分類From.LostFocus

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl()

        If mblnChk_Cancel = True Or txt大分類From.NnsErrValue = True Then
        Else
            If txt大分類From.Text = Nothing Then
                txt大分類From.Text = CStr(gudt項目Data(C_大分).mlngInitFrom)
                lbl大分類NmFrom.Text = fncDbnri_Nm_Get(CInt(txt大分類From.Text))
                mblnERR_On = True
            Else
                lbl大分類NmFrom.Text = fncDbnri_Nm_Get(CInt(txt大分類From.Text))
                Call SubDBNRI_To_BUNRI_From()
            End If

            If mblnFromTo = True Then
                txt大分類To.Text = txt大分類From.Text
                lbl大分類NmTo.Text = lbl大分類NmFrom.Text
            End If

            ' Unlike the department handler, the copy request is cleared only when the checks ran.
            ' A request made before a skipped check remains until the next check runs.
            mblnFromTo = False
        End If

        mblnChk_Cancel = False

        If txt大分類From.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If
    End Sub

    Private Sub txt大分類To_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt大分類To.DoubleClick
        Call subタグ処理()
    End Sub

    ''' <summary>
    ''' Defaults an empty To to the initial To value, then checks the range. Only a valid range
    ''' (From not greater than To) narrows the classification and department To fields.
    ''' </summary>
    Private Sub txt大分類To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt大分類To.LostFocus

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl()

        If mblnChk_Cancel = True Or txt大分類To.NnsErrValue = True Then
        Else
            If txt大分類To.Text = Nothing Then
                txt大分類To.Text = CStr(gudt項目Data(C_大分).mlngInitTo)
                lbl大分類NmTo.Text = fncDbnri_Nm_Get(CInt(txt大分類To.Text))
                mblnERR_On = True
            Else
                lbl大分類NmTo.Text = fncDbnri_Nm_Get(CInt(txt大分類To.Text))
            End If

            ' For example, From 30 with To 10 shows message 16/16, puts focus back on To and sets
            ' mblnERR_On. From 10 with To 30 narrows the To fields and clears the message.
            If CInt(txt大分類From.Text) > CInt(txt大分類To.Text) Then
                With gobjCommDB
                    If .FncGET_MSG(16, 16) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    Call CntFP.cntsubFP_Disp(5)
                    txt大分類To.Focus()
                    mblnERR_On = True   '// バーコード読込エラー用共有変数
                End With
            Else
                Call SubDBNRI_To_BUNRI_To()
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(5)
                mblnERR_On = False
            End If
        End If

        mblnChk_Cancel = False

        If txt大分類To.NnsErrValue = True Then
            mblnChk_Cancel = True
        End If
    End Sub
#End Region
#Region "○大分類キーダウン処理コピー処理"
    ''' <summary>
    ''' Requests a From-to-To copy on Enter only; unlike the department box, Home does not request a
    ''' copy.
    ''' </summary>
    Private Sub txt大分類From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt大分類From.KeyDown
        If gudt項目Data(C_大分).mintCopyFlag = 1 Then
            If e.KeyCode = System.Windows.Forms.Keys.Enter Then
                If Me.txt大分類From.Text = Nothing Then
                    Exit Sub
                ElseIf Me.txt大分類From.Text = "0" Then
                    Exit Sub
                End If
                mblnFromTo = True
            End If
        End If
    End Sub
#End Region
#Region "○「lbl大分類_MouseClick」マウスイベント処理"
    ''' <summary>
    ''' When the major category has a To text box (flag 1), a click on the label does nothing.
    ''' Otherwise it borrows the focused control's Tag to run the tag handler for C_大分F.
    ''' </summary>
    Private Sub lbl大分類_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl大分類.MouseClick

        If gudt項目Data(C_大分).mintToTxtFlag = 1 Then
        Else
            Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
            Me.ActiveControl.Tag = C_大分F
            Call subタグ処理()
            conFocus.Tag = objTag
        End If

    End Sub
#End Region
#Region "○「cbo大分類From」マウスイベント処理"
    ''' <summary>
    ''' While the list is open, the combo is moved to the C_Left_A offset, widened and limited to 10
    ''' visible rows.
    ''' </summary>
    Private Sub cbo大分類From_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo大分類From.DropDown

        Me.cbo大分類From.SetBounds(gudt項目Data(C_大分).mintPosX + C_Left_A, gudt項目Data(C_大分).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        Me.cbo大分類From.MaxDropDownItems = 10

    End Sub
    ''' <summary>
    ''' Restores the From combo at the C_Left_B offset and moves focus to the To text box.
    ''' </summary>
    Private Sub cbo大分類From_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo大分類From.DropDownClosed

        Me.cbo大分類From.SetBounds(gudt項目Data(C_大分).mintPosX + C_Left_B, gudt項目Data(C_大分).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        Me.cbo大分類From.Refresh()
        Me.txt大分類To.Focus()

    End Sub
    ''' <summary>
    ''' While the To list is open, the combo is moved to the C_Left_D offset, widened and limited to
    ''' 10 visible rows.
    ''' </summary>
    Private Sub cbo大分類To_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo大分類To.DropDown
        Me.cbo大分類To.SetBounds(gudt項目Data(C_大分).mintPosX + C_Left_D, gudt項目Data(C_大分).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        Me.cbo大分類To.MaxDropDownItems = 10

    End Sub
    ''' <summary>
    ''' Restores the To combo at the C_Left_E offset, then moves focus one control past the To text
    ''' box.
    ''' </summary>
    Private Sub cbo大分類To_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo大分類To.DropDownClosed

        Me.cbo大分類To.SetBounds(gudt項目Data(C_大分).mintPosX + C_Left_E, gudt項目Data(C_大分).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        Me.cbo大分類To.Refresh()
        Me.txt大分類To.Focus()

        SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub
    ''' <summary>
    ''' Takes the code and name from the gdtbDbnri row at the same index as the selection. It
    ''' narrows the lower fields at once and copies to To when the copy flag is 1.
    ''' </summary>
    Private Sub cbo大分類From_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo大分類From.SelectionChangeCommitted
        Dim wk_row As DataRow

        wk_row = Me.gdtbDbnri.Rows(Me.cbo大分類From.SelectedIndex)

        Me.txt大分類From.Text = Format(CInt(wk_row("CD")), "###0")
        Me.lbl大分類NmFrom.Text = CStr(wk_row("NM"))

        ' The narrowing runs before the copy, so it follows the From value only. The To
        ' classification and department are not narrowed by this copy.
        Call SubDBNRI_To_BUNRI_From()

        If gudt項目Data(C_大分).mintCopyFlag = 1 Then
            Me.txt大分類To.Text = Me.txt大分類From.Text
            Me.lbl大分類NmTo.Text = Me.lbl大分類NmFrom.Text
        End If

    End Sub
    ''' <summary>
    ''' Sets the To code and name from the selected row and narrows the To fields. No From/To range
    ''' check is done here.
    ''' </summary>
    Private Sub cbo大分類To_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo大分類To.SelectionChangeCommitted
        Dim wk_row As DataRow

        wk_row = Me.gdtbDbnri.Rows(Me.cbo大分類To.SelectedIndex)

        Me.txt大分類To.Text = Format(CInt(wk_row("CD")), "###0")
        Me.lbl大分類NmTo.Text = CStr(wk_row("NM"))

        Call SubDBNRI_To_BUNRI_To()
    End Sub

#End Region
#Region "○分類の取得・セット"
    ''' <summary>
    ''' Turns the major-category From code into a classification From code, and then that into a
    ''' department From code. Each result is written back with its name.
    ''' </summary>
    Private Sub SubDBNRI_To_BUNRI_From()
        Dim intRtn As Integer

        ' A From code of 0 skips narrowing completely, so the classification and department fields
        ' keep their current values.
        If CInt(txt大分類From.Text) = 0 Then
            Exit Sub
        End If

        intRtn = Me.gobjBunri.FncDBNRI_From_Get(gintIni会社, CInt(txt大分類From.Text))

        ' A negative result from a lookup stops the chain, leaving the later fields unchanged. A
        ' failure at the classification step therefore also leaves the department untouched.
        If intRtn < 0 Then    '｝エラーの場合絞込み何もしない
            Exit Sub
        End If
        Me.txt分類From.Text = Format(intRtn, "#0")
        Me.lbl分類NmFrom.Text = fncBunri_Nm_Get(intRtn)

        ' The department lookup reads the classification code back from the text box just set; for
        ' example, a result of 3 is written as "3" and read back as 3.
        intRtn = Me.gobjBumon.FncBUNRI_From_Get(gintIni会社, CInt(txt分類From.Text))

        If intRtn < 0 Then    '｝エラー
            Exit Sub
        End If
        Me.txt部門From.Text = Format(intRtn, "#0")
        Me.lbl部門NmFrom.Text = fncBumon_Nm_Get(intRtn)
    End Sub
    ''' <summary>
    ''' Mirrors the From chain for the To fields. Here a To code of 9999 skips narrowing, and a
    ''' negative result at either step stops it.
    ''' </summary>
    Private Sub SubDBNRI_To_BUNRI_To()
        Dim intRtn As Integer

        If CInt(txt大分類To.Text) = 9999 Then
            Exit Sub
        End If
        intRtn = Me.gobjBunri.FncDBNRI_To_Get(gintIni会社, CInt(txt大分類To.Text))

        If intRtn < 0 Then    '｝エラーの場合絞込み何もしない
            Exit Sub
        End If
        Me.txt分類To.Text = Format(intRtn, "#0")
        Me.lbl分類NmTo.Text = fncBunri_Nm_Get(intRtn)

        intRtn = Me.gobjBumon.FncBUNRI_To_Get(gintIni会社, CInt(txt分類To.Text))

        If intRtn < 0 Then    '｝エラー
            Exit Sub
        End If
        Me.txt部門To.Text = Format(intRtn, "#0")
        Me.lbl部門NmTo.Text = fncBumon_Nm_Get(intRtn)

    End Sub
#End Region
#Region "○メーカー非表示処理"
    ''' <summary>
    ''' Hides the whole maker row: its caption, both code boxes, both combos, both name labels, the
    ''' separator and the note.
    ''' </summary>
    Public Sub subメーカー_Off()

        lblメーカー.Visible = False
        txtメーカーFrom.Visible = False
        cboメーカーFrom.Visible = False
        lblメーカーNmFrom.Visible = False
        lblメーカーから.Visible = False
        txtメーカーTo.Visible = False
        cboメーカーTo.Visible = False
        lblメーカーNmTo.Visible = False
        lblメーカーNote.Visible = False

    End Sub
    ''' <summary>
    ''' Hides only the To half of the maker row, leaving the From entry and the caption visible.
    ''' </summary>
    Public Sub subメーカーTo_Off()

        lblメーカーから.Visible = False
        txtメーカーTo.Visible = False
        cboメーカーTo.Visible = False
        lblメーカーNmTo.Visible = False

    End Sub
#End Region
#Region "○部門非表示処理"
    ''' <summary>
    ''' Hides the whole department row: its caption, both code boxes, both combos, both name labels,
    ''' the separator and the note.
    ''' </summary>
    Public Sub sub部門_Off()

        lbl部門.Visible = False
        txt部門From.Visible = False
        cbo部門From.Visible = False
        lbl部門NmFrom.Visible = False
        lbl部門から.Visible = False
        txt部門To.Visible = False
        cbo部門To.Visible = False
        lbl部門NmTo.Visible = False
        lbl部門Note.Visible = False

    End Sub
    ''' <summary>
    ''' Hides only the To half of the department row.
    ''' </summary>
    Public Sub sub部門To_Off()

        lbl部門から.Visible = False
        txt部門To.Visible = False
        cbo部門To.Visible = False
        lbl部門NmTo.Visible = False

    End Sub
#End Region
#Region "○商品非表示処理"
    ''' <summary>
    ''' Hides the whole product row: its caption, both code boxes, both combos, both name labels,
    ''' the separator and the note.
    ''' </summary>
    Public Sub sub商品_Off()

        lbl商品.Visible = False
        txt商品From.Visible = False
        Cbo商品From.Visible = False
        lbl商品NmFrom.Visible = False
        lbl商品から.Visible = False
        txt商品To.Visible = False
        cbo商品To.Visible = False
        lbl商品NmTo.Visible = False
        lbl商品Note.Visible = False

    End Sub
    ''' <summary>
    ''' Hides only the To half of the product row.
    ''' </summary>
    Public Sub sub商品To_Off()

        lbl商品から.Visible = False
        txt商品To.Visible = False
        cbo商品To.Visible = False
        lbl商品NmTo.Visible = False

    End Sub
#End Region
End Class
