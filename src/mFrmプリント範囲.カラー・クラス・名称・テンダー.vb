' Handles the カラー, クラス and テンダー code ranges and the カラー名称 and サイズ名称 text ranges on this form, plus
' a メーカー picker opened from it. Each code item has From and To text boxes, name labels filled by a
' primary-key lookup in gdtbColor, gdtbClass or gdtbTender, and From/To combo boxes whose
' committed selection writes code and name into the boxes. LostFocus handlers fill an empty box
' with the item's default and refresh the name. On the To side they reject a start above the end
' by showing a message and refocusing the To box. Every handler here reads and writes the
' form-level flags mblnChk_Cancel, mblnFromTo and mblnERR_On, so one field's KeyDown or LostFocus
' changes what the next handler does, and all per-item settings come from gudt項目Data indexed by
' the item constant.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Data.OracleClient

Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    '*********************************************************************************
    '　機能：指定されたカラーコードに対するカラー名称を取得する関数
    '　引数：　LONG   :カラーコード
    '　戻値：　string   :カラー名称
    '*********************************************************************************
    Public Function fncColor_Nm_Get(ByVal intCd As Long) As String
        ' Returns the NM column of the gdtbColor row whose primary key equals the code, as text.
        ' The result is the empty string when the カラー item's mintFlag is anything but 1 or when no
        ' row has that key, so callers can assign it straight to a label. Example: with mintFlag 1
        ' and a row keyed 3, passing 3 returns that row's NM; passing a code with no row returns
        ' empty.
        Dim objKey(0) As Object
        Dim dr As DataRow

        ' Presetting the return value makes both Exit Function paths below return the empty string
        ' rather than Nothing.
        fncColor_Nm_Get = ""
        'FLAGまたはNULLの場合は処理をスルー
        If gudt項目Data(C_カラー).mintFlag <> 1 Then
            Exit Function
        End If
        objKey(0) = intCd
        ' Rows.Find with a one-element key array needs gdtbColor to have a single-column primary
        ' key set before this runs.
        dr = gdtbColor.Rows.Find(objKey)
        If dr Is Nothing Then Exit Function
        Return dr.Item("NM").ToString()
    End Function

    '****************************************************
    '　機能：ダブルクリック処理(項目F=カラー開始)
    '****************************************************
    Private Sub txtカラーFrom_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtカラーFrom.DoubleClick

        ' Double-click passes straight to subタグ処理 and leaves the box's Tag as it is, unlike the
        ' label click further down, which swaps the active control's Tag first.
        Call subタグ処理()

    End Sub

    '****************************************************
    '　機能：LostFocus処理(項目F=カラー開始)
    '****************************************************
    Private Sub txtカラーFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtカラーFrom.LostFocus

        ' Cleared first so that mblnERR_On ends True only when this pass fills an empty box; a box
        ' that already holds a value leaves it False.
        mblnERR_On = False                                      'エラー解除

        'フォーカスを保存
        mconCONTROL = Me.ActiveControl
        'Cancel時はフォーカスセットが必要
        With txtカラーFrom
            ' Validation is skipped when the previous LostFocus left mblnChk_Cancel set or this
            ' box reports NnsErrValue. In that case only the flag handoff at the end runs, and
            ' mblnFromTo is not cleared.
            If mblnChk_Cancel Or .NnsErrValue Then
            Else
                '入力チェック

                'データの初期化
                If txtカラーFrom.Text = vbNullString Then
                    ' An empty box gets the item's mlngInitFrom. Option Strict Off lets that value
                    ' be assigned to Text without an explicit conversion, and the name label is
                    ' then looked up from the default.
                    txtカラーFrom.Text = gudt項目Data(C_カラー).mlngInitFrom
                    lblカラーNmFrom.Text = fncColor_Nm_Get(CInt(txtカラーFrom.Text))
                    mblnERR_On = True                               'エラーへ
                Else
                    ' CInt needs numeric text here; the Integer it returns widens into the Long
                    ' parameter of fncColor_Nm_Get.
                    lblカラーNmFrom.Text = fncColor_Nm_Get(CInt(txtカラーFrom.Text))
                End If
                ' mblnFromTo is set only by txtカラーFrom_KeyDown, on Enter with the copy flag on, so
                ' From is copied to To only after such an Enter. Example: copy flag 1, the user
                ' types 12 and presses Enter; KeyDown sets the flag, this handler copies 12 and
                ' its name to the To side, and the flag is cleared.
                If mblnFromTo Then
                    txtカラーTo.Text = txtカラーFrom.Text
                    lblカラーNmTo.Text = lblカラーNmFrom.Text
                End If
                ' Cleared on every validated exit so an earlier Enter cannot cause a copy on a
                ' later exit. The クラス, テンダー and name handlers clear the same flag too.
                mblnFromTo = False
            End If
        End With
        ' mblnChk_Cancel is rewritten on each exit to mirror this box's NnsErrValue. The next
        ' LostFocus handler to run, on whichever field, then skips its validation while this box
        ' is in error.
        mblnChk_Cancel = False
        If txtカラーFrom.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub

    '****************************************************
    '　機能：ダブルクリック処理(項目G=カラー終了)
    '****************************************************
    Private Sub txtカラーTo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtカラーTo.DoubleClick

        ' Same double-click handling as the From box.
        Call subタグ処理()

    End Sub

    '****************************************************
    '　機能：LostFocus処理(項目G=カラー終了)
    '****************************************************
    Private Sub txtカラーTo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtカラーTo.LostFocus
        ' clsCommDBX only borrows gobjCommDB for fetching the range-error message and is set to
        ' Nothing afterwards.
        Dim clsCommDBX As clsCommDB.mclsCommDB

        mblnERR_On = False                                      'エラー解除

        'フォーカスを保存
        mconCONTROL = Me.ActiveControl
        'Cancel時はフォーカスセットが必要
        With txtカラーTo
            ' Same skip rule as the From box: a pending cancel or this box's NnsErrValue bypasses
            ' defaulting and the range check.
            If mblnChk_Cancel Or .NnsErrValue Then
            Else
                '入力チェック

                '未入力時
                If txtカラーTo.Text = vbNullString Then
                    ' Filling an empty To box with mlngInitTo sets mblnERR_On, but the range check
                    ' below sets it back to False when the range is in order.
                    txtカラーTo.Text = gudt項目Data(C_カラー).mlngInitTo
                    lblカラーNmTo.Text = fncColor_Nm_Get(CInt(txtカラーTo.Text))
                    mblnERR_On = True
                Else
                    lblカラーNmTo.Text = fncColor_Nm_Get(CInt(txtカラーTo.Text))
                End If
                'カラー開始コード > カラー終了コードの場合
                If CInt(txtカラーFrom.Text) > CInt(txtカラーTo.Text) Then
                    clsCommDBX = gobjCommDB
                    ' The message text is copied only when FncGET_MSG returns True; otherwise
                    ' mcntFPstrMsg keeps whatever it held when cntsubFP_Disp(5) runs.
                    If clsCommDBX.FncGET_MSG(16, 16) Then
                        CntFP.mcntFPstrMsg = clsCommDBX.mstrMsg_1
                    End If

                    Call CntFP.cntsubFP_Disp(5)
                    ' Focus is pulled back to the To box so the end code has to be corrected, and
                    ' mblnERR_On stays True in this branch.
                    txtカラーTo.Focus()
                    mblnERR_On = True
                    clsCommDBX = Nothing
                Else
                    ' In range: an empty message is passed to the same display call, so any
                    ' earlier range message is replaced.
                    CntFP.mcntFPstrMsg = ""
                    Call CntFP.cntsubFP_Disp(5)
                    mblnERR_On = False
                End If
            End If
        End With
        ' Same mblnChk_Cancel handoff as in the From handler.
        mblnChk_Cancel = False
        If txtカラーTo.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub
    '****************************************************
    '　機能：KeyDown処理(項目F=カラー開始)
    '****************************************************
    Private Sub txtカラーFrom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtカラーFrom.KeyDown
        ' Enter with the copy flag on arms mblnFromTo for the next From LostFocus. Empty text and
        ' "0" are excluded, so a blank or zero start is never copied into the end box this way.
        If gudt項目Data(C_カラー).mintCopyFlag = 1 AndAlso e.KeyCode = Keys.Enter Then
            If txtカラーFrom.Text = vbNullString Then Exit Sub
            If txtカラーFrom.Text = "0" Then Exit Sub
            mblnFromTo = True
        End If
    End Sub

    'カラーのラベルをクリックしたとき項目番号をセット
    Private Sub lblカラー_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblカラー.MouseClick
        ' With mintToTxtFlag 1 the click does nothing. Otherwise the focused control's Tag is set
        ' to C_カラーF for the duration of the subタグ処理 call, and its original Tag is restored
        ' afterwards.
        If gudt項目Data(C_カラー).mintToTxtFlag = 1 Then Exit Sub
        Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
        Me.ActiveControl.Tag = C_カラーF
        Call subタグ処理()
        ' conFocus holds the control that was active before the call, so the Tag is restored on
        ' that control even if subタグ処理 moves focus elsewhere.
        conFocus.Tag = objTag

    End Sub

    ''' <summary>
    ''' Opening the list moves the combo to C_ComboBoxWidth at C_Left_A from the item's mintPosX.
    ''' MaxDropDownItems caps the visible rows at ten before the list scrolls.
    ''' </summary>
    Private Sub cboカラーFrom_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboカラーFrom.DropDown
        With Me.cboカラーFrom
            '幅の設定
            .SetBounds(gudt項目Data(C_カラー).mintPosX + C_Left_A, gudt項目Data(C_カラー).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
            '表示行数
            .MaxDropDownItems = 10
        End With
    End Sub

    ''' <summary>
    ''' On close the combo goes back to C_ComboBoxWidth_Org at C_Left_B, and Refresh repaints it at
    ''' that size. Focus then goes to txtカラーTo, the end box, not to txtカラーFrom.
    ''' </summary>
    Private Sub cboカラーFrom_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboカラーFrom.DropDownClosed
        With Me.cboカラーFrom
            '幅の設定
            .SetBounds(gudt項目Data(C_カラー).mintPosX + C_Left_B, gudt項目Data(C_カラー).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
            .Refresh()
            '隠しコンボボックスからテキストボックスへフォーカス遷移
            txtカラーTo.Focus()
        End With
    End Sub

    ''' <summary>
    ''' The To combo widens at its own offset, C_Left_D, with the same width and row limit as the
    ''' From combo.
    ''' </summary>
    Private Sub cboカラーTo_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboカラーto.DropDown
        With Me.cboカラーTo
            '幅の設定
            .SetBounds(gudt項目Data(C_カラー).mintPosX + C_Left_D, gudt項目Data(C_カラー).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
            '表示行数
            .MaxDropDownItems = 10
        End With
    End Sub

    ''' <summary>
    ''' Returns to the original width at C_Left_E, puts focus on txtカラーTo, then SelectNextControl
    ''' moves on from there in tab order. It stops only on tab stops, includes nested containers and
    ''' wraps at the end.
    ''' </summary>
    Private Sub cboカラーTo_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboカラーto.DropDownClosed
        With Me.cboカラーTo
            '幅の設定
            .SetBounds(gudt項目Data(C_カラー).mintPosX + C_Left_E, gudt項目Data(C_カラー).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
            .Refresh()
            '隠しコンボボックスからテキストボックスへフォーカス遷移
            txtカラーTo.Focus()

            ''★★★次コントロールへフォーカス移動
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End With
    End Sub

    ''' <summary>
    ''' SelectedIndex is used directly as a row index into gdtbColor, so the combo items must match
    ''' the table rows in count and order. Format "###0" writes the code without grouping or
    ''' padding: CD 7 gives "7", 1234 gives "1234", 0 gives "0".
    ''' </summary>
    Private Sub cboカラーFrom_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboカラーFrom.SelectionChangeCommitted
        Dim dr As DataRow

        dr = gdtbColor.Rows(cboカラーFrom.SelectedIndex)

        txtカラーFrom.Text = Format(CInt(dr.Item("CD")), "###0")
        lblカラーNmFrom.Text = CStr(dr.Item("NM"))

        'コピーフラグONの場合は、終了値に自動セット
        If gudt項目Data(C_カラー).mintCopyFlag = 1 Then
            ' Unlike the text-box path, this copy needs no Enter key; the copy flag alone decides
            ' it, and the name label is copied together with the code.
            txtカラーTo.Text = txtカラーFrom.Text
            lblカラーNmTo.Text = lblカラーNmFrom.Text
        End If

    End Sub

    ''' <summary>
    ''' The To combo uses the same index-to-row mapping but copies nothing back to the From side.
    ''' </summary>
    Private Sub cboカラーTo_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboカラーto.SelectionChangeCommitted
        Dim dr As DataRow

        dr = gdtbColor.Rows(cboカラーTo.SelectedIndex)

        txtカラーTo.Text = Format(CInt(dr.Item("CD")), "###0")
        lblカラーNmTo.Text = CStr(dr.Item("NM"))

    End Sub

    '****************************************************
    '　機能：LostFocus処理(項目J=カラー名称開始)
    '****************************************************
    Private Sub txtカラー名称From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtカラー名称From.LostFocus

        ' Same skip-and-handoff pattern as the code boxes, but the value is free text, so there is
        ' no name lookup.
        mblnERR_On = False                                      'エラー解除

        'フォーカスを保存
        mconCONTROL = Me.ActiveControl
        'Cancel時はフォーカスセットが必要
        With txtカラー名称From
            If mblnChk_Cancel Or .NnsErrValue Then
            Else
                '入力チェック

                'データの初期化
                If txtカラー名称From.Text = vbNullString Then
                    ' An empty box gets mstrInitFrom, and mblnERR_On records that a default was
                    ' used. The default can itself be empty, which the next test handles.
                    txtカラー名称From.Text = gudt項目Data(C_カラー名称).mstrInitFrom
                    mblnERR_On = True                               'エラーへ
                End If

                ' Nothing is copied while the box is still empty after defaulting. Otherwise, with
                ' the copy flag on, the text goes to the To box every time focus leaves, with no
                ' Enter and no mblnFromTo involved.
                If txtカラー名称From.Text = "" Then
                'コピーフラグがＯＮの場合に終了値に開始値を自動的にコピー
                ElseIf gudt項目Data(C_カラー名称).mintCopyFlag = 1 Then
                    txtカラー名称To.Text = txtカラー名称From.Text
                End If

                ' Clears the shared mblnFromTo even though this box never sets it.
                mblnFromTo = False
            End If
        End With
        mblnChk_Cancel = False
        If txtカラー名称From.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub

    '****************************************************
    '　機能：LostFocus処理(項目K=カラー名称終了)
    '****************************************************
    Private Sub txtカラー名称To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtカラー名称To.LostFocus
        Dim clsCommDBX As clsCommDB.mclsCommDB

        mblnERR_On = False                                      'エラー解除

        'フォーカスを保存
        mconCONTROL = Me.ActiveControl
        'Cancel時はフォーカスセットが必要
        With txtカラー名称To
            ' Same skip rule as the other To boxes.
            If mblnChk_Cancel Or .NnsErrValue Then
            Else
                '入力チェック

                '未入力時
                If txtカラー名称To.Text = vbNullString Then
                    ' mstrInitTo fills an empty end box. mblnERR_On set here is reset to False by
                    ' the range check when the range is in order.
                    txtカラー名称To.Text = gudt項目Data(C_カラー名称).mstrInitTo
                    mblnERR_On = True
                End If

                'カラー開始 > カラー終了の場合 エラー
                If txtカラー名称From.Text > txtカラー名称To.Text Then
                    ' Reached when From sorts above To as strings, not as numbers. Numeric-looking
                    ' names order by character, so From "9" with To "10" is rejected because "1"
                    ' sorts before "9". An empty From never sorts above any To, so it always
                    ' passes.
                    clsCommDBX = gobjCommDB
                    If clsCommDBX.FncGET_MSG(16, 16) Then
                        CntFP.mcntFPstrMsg = clsCommDBX.mstrMsg_1
                    End If

                    Call CntFP.cntsubFP_Disp(5)
                    txtカラー名称To.Focus()
                    mblnERR_On = True
                    clsCommDBX = Nothing
                Else
                    CntFP.mcntFPstrMsg = ""
                    Call CntFP.cntsubFP_Disp(5)
                    mblnERR_On = False
                End If
            End If
        End With
        mblnChk_Cancel = False
        If txtカラー名称To.NnsErrValue Then
            mblnChk_Cancel = True
        End If

    End Sub

    '*********************************************************************************
    '　機能：指定されたクラスコードに対するクラス名称を取得する関数
    '　引数：　LONG   :クラスコード
    '　戻値：　string   :クラス名称
    '*********************************************************************************
    Public Function fncclass_Nm_Get(ByVal intCd As Long) As String
        ' Same lookup as fncColor_Nm_Get, but against gdtbClass and gated by the クラス item's
        ' mintFlag; it returns the empty string when the flag is not 1 or the key is absent.
        Dim objKey(0) As Object
        Dim dr As DataRow

        fncclass_Nm_Get = ""
        'FLAGまたはNULLの場合は処理をスルー
        If gudt項目Data(C_クラス).mintFlag <> 1 Then
            Exit Function
        End If
        objKey(0) = intCd
        dr = gdtbClass.Rows.Find(objKey)
        If dr Is Nothing Then Exit Function
        Return dr.Item("NM").ToString()
    End Function

    '****************************************************
    '　機能：ダブルクリック処理(項目L=クラス開始)
    '****************************************************
    Private Sub txtクラスFrom_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtクラスFrom.DoubleClick

        Call subタグ処理()

    End Sub

    '****************************************************
    '　機能：LostFocus処理(項目L=クラス開始)
    '****************************************************
    Private Sub txtクラスFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtクラスFrom.LostFocus

        ' Mirrors txtカラーFrom_LostFocus step for step, using fncclass_Nm_Get and the クラス defaults.
        mblnERR_On = False                                      'エラー解除

        'フォーカスを保存
        mconCONTROL = Me.ActiveControl
        'Cancel時はフォーカスセットが必要
        With txtクラスFrom
            If mblnChk_Cancel Or .NnsErrValue Then
            Else
                '入力チェック

                'データの初期化
                If txtクラスFrom.Text = vbNullString Then
                    ' The クラス mlngInitFrom default fills an empty box, and its name is looked up
                    ' from that default.
                    txtクラスFrom.Text = gudt項目Data(C_クラス).mlngInitFrom
                    lblクラスNmFrom.Text = fncclass_Nm_Get(CInt(txtクラスFrom.Text))
                    mblnERR_On = True                               'エラーへ
                Else
                    lblクラスNmFrom.Text = fncclass_Nm_Get(CInt(txtクラスFrom.Text))
                End If
                ' The copy to the To side depends on the shared mblnFromTo flag, which
                ' txtクラスFrom_KeyDown arms on Enter.
                If mblnFromTo Then
                    txtクラスTo.Text = txtクラスFrom.Text
                    lblクラスNmTo.Text = lblクラスNmFrom.Text
                End If
                mblnFromTo = False
            End If
        End With
        mblnChk_Cancel = False
        If txtクラスFrom.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub

    '****************************************************
    '　機能：ダブルクリック処理(項目M=クラス終了)
    '****************************************************
    Private Sub txtクラスTo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtクラスTo.DoubleClick

        Call subタグ処理()

    End Sub

    '****************************************************
    '　機能：LostFocus処理(項目M=クラス終了)
    '****************************************************
    Private Sub txtクラスTo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtクラスTo.LostFocus
        Dim clsCommDBX As clsCommDB.mclsCommDB

        mblnERR_On = False                                      'エラー解除

        'フォーカスを保存
        mconCONTROL = Me.ActiveControl
        'Cancel時はフォーカスセットが必要
        With txtクラスTo
            If mblnChk_Cancel Or .NnsErrValue Then
            Else
                '入力チェック

                '未入力時
                If txtクラスTo.Text = vbNullString Then
                    ' An empty end box gets the クラス mlngInitTo, and its name label is refreshed
                    ' from it.
                    txtクラスTo.Text = gudt項目Data(C_クラス).mlngInitTo
                    lblクラスNmTo.Text = fncclass_Nm_Get(CInt(txtクラスTo.Text))
                    mblnERR_On = True
                Else
                    lblクラスNmTo.Text = fncclass_Nm_Get(CInt(txtクラスTo.Text))
                End If
                'クラス開始コード > クラス終了コードの場合
                If CInt(txtクラスFrom.Text) > CInt(txtクラスTo.Text) Then
                    clsCommDBX = gobjCommDB
                    If clsCommDBX.FncGET_MSG(16, 16) Then
                        CntFP.mcntFPstrMsg = clsCommDBX.mstrMsg_1
                    End If

                    Call CntFP.cntsubFP_Disp(5)
                    txtクラスTo.Focus()
                    mblnERR_On = True
                    clsCommDBX = Nothing
                Else
                    CntFP.mcntFPstrMsg = ""
                    Call CntFP.cntsubFP_Disp(5)
                    mblnERR_On = False
                End If
            End If
        End With
        mblnChk_Cancel = False
        If txtクラスTo.NnsErrValue Then
            mblnChk_Cancel = True
        End If

    End Sub
    '****************************************************
    '　機能：KeyDown処理(項目L=クラス開始)
    '****************************************************
    Private Sub txtクラスFrom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtクラスFrom.KeyDown
        ' Same Enter rule as the カラー start box: the copy flag must be 1, and an empty or "0" start
        ' does not arm the copy.
        If gudt項目Data(C_クラス).mintCopyFlag = 1 AndAlso e.KeyCode = Keys.Enter Then
            If txtクラスFrom.Text = vbNullString Then Exit Sub
            If txtクラスFrom.Text = "0" Then Exit Sub
            mblnFromTo = True
        End If
    End Sub

    'クラスのラベルをクリックしたとき項目番号をセット
    Private Sub lblクラス_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblクラス.MouseClick
        ' Same Tag swap and restore as the カラー label, using C_クラスF.
        If gudt項目Data(C_クラス).mintToTxtFlag = 1 Then Exit Sub
        Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
        Me.ActiveControl.Tag = C_クラスF
        Call subタグ処理()
        conFocus.Tag = objTag

    End Sub

    ''' <summary>
    ''' Widens the クラス start combo at C_Left_A, like the カラー combo.
    ''' </summary>
    Private Sub cboクラスFrom_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboクラスFrom.DropDown
        With Me.cboクラスFrom
            '幅の設定
            .SetBounds(gudt項目Data(C_クラス).mintPosX + C_Left_A, gudt項目Data(C_クラス).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
            '表示行数
            .MaxDropDownItems = 10
        End With
    End Sub

    ''' <summary>
    ''' Restores the width at C_Left_B and then sends focus to the クラス end text box.
    ''' </summary>
    Private Sub cboクラスFrom_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboクラスFrom.DropDownClosed
        With Me.cboクラスFrom
            '幅の設定
            .SetBounds(gudt項目Data(C_クラス).mintPosX + C_Left_B, gudt項目Data(C_クラス).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
            .Refresh()
            '隠しコンボボックスからテキストボックスへフォーカス遷移
            txtクラスTo.Focus()
        End With
    End Sub

    Private Sub cboクラスTo_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboクラスTo.DropDown
        With Me.cboクラスTo
            '幅の設定
            .SetBounds(gudt項目Data(C_クラス).mintPosX + C_Left_D, gudt項目Data(C_クラス).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
            '表示行数
            .MaxDropDownItems = 10
        End With
    End Sub

    ''' <summary>
    ''' After restoring at C_Left_E, focus moves from txtクラスTo to the next tab stop.
    ''' </summary>
    Private Sub cboクラスTo_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboクラスTo.DropDownClosed
        With Me.cboクラスTo
            '幅の設定
            .SetBounds(gudt項目Data(C_クラス).mintPosX + C_Left_E, gudt項目Data(C_クラス).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
            .Refresh()
            '隠しコンボボックスからテキストボックスへフォーカス遷移
            txtクラスTo.Focus()

            ''★★★次コントロールへフォーカス移動
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End With
    End Sub

    ''' <summary>
    ''' The クラス combos use the same index-to-row mapping as the カラー combos, against gdtbClass, and
    ''' the start side copies to the end side when the copy flag is 1.
    ''' </summary>
    Private Sub cboクラスFrom_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboクラスFrom.SelectionChangeCommitted
        Dim dr As DataRow
        dr = gdtbClass.Rows(cboクラスFrom.SelectedIndex)
        txtクラスFrom.Text = Format(CInt(dr.Item("CD")), "###0")
        lblクラスNmFrom.Text = CStr(dr.Item("NM"))

        'コピーフラグONの場合は、終了値に自動セット
        If gudt項目Data(C_クラス).mintCopyFlag = 1 Then
            txtクラスTo.Text = txtクラスFrom.Text
            lblクラスNmTo.Text = lblクラスNmFrom.Text
        End If

    End Sub


    ''' <summary>
    ''' The end combo writes only the end box and label.
    ''' </summary>
    Private Sub cboクラスTo_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboクラスTo.SelectionChangeCommitted
        Dim dr As DataRow
        dr = gdtbClass.Rows(cboクラスTo.SelectedIndex)
        txtクラスTo.Text = Format(CInt(dr.Item("CD")), "###0")
        lblクラスNmTo.Text = CStr(dr.Item("NM"))

    End Sub

    '****************************************************
    '　機能：LostFocus処理(項目N=サイズ名称開始)
    '****************************************************
    Private Sub txtサイズ名称From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtサイズ名称From.LostFocus

        ' Same handling as the カラー名称 start box, with the サイズ名称 defaults and copy flag.
        mblnERR_On = False                                      'エラー解除

        'フォーカスを保存
        mconCONTROL = Me.ActiveControl
        'Cancel時はフォーカスセットが必要
        With txtサイズ名称From
            If mblnChk_Cancel Or .NnsErrValue Then
            Else
                '入力チェック

                'データの初期化
                If txtサイズ名称From.Text = vbNullString Then
                    txtサイズ名称From.Text = gudt項目Data(C_サイズ名称).mstrInitFrom
                    mblnERR_On = True                               'エラーへ
                End If

                ' An empty start after defaulting copies nothing; otherwise the copy flag alone
                ' decides whether the end box is overwritten.
                If txtサイズ名称From.Text = "" Then
                'コピーフラグがＯＮの場合に終了値に開始値を自動的にコピー
                ElseIf gudt項目Data(C_サイズ名称).mintCopyFlag = 1 Then
                    txtサイズ名称To.Text = txtサイズ名称From.Text
                End If

                mblnFromTo = False
            End If
        End With
        mblnChk_Cancel = False
        If txtサイズ名称From.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub
    '****************************************************
    '　機能：LostFocus処理(項目O=サイズ名称終了)
    '****************************************************
    Private Sub txtサイズ名称To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtサイズ名称To.LostFocus
        Dim clsCommDBX As clsCommDB.mclsCommDB

        mblnERR_On = False                                      'エラー解除

        'フォーカスを保存
        mconCONTROL = Me.ActiveControl
        'Cancel時はフォーカスセットが必要
        With txtサイズ名称To
            If mblnChk_Cancel Or .NnsErrValue Then
            Else
                '入力チェック

                '未入力時
                If txtサイズ名称To.Text = vbNullString Then
                    ' An empty end box gets the サイズ名称 mstrInitTo before the comparison.
                    txtサイズ名称To.Text = gudt項目Data(C_サイズ名称).mstrInitTo
                    mblnERR_On = True
                End If

                'サイズ名称開始 > サイズ名称終了の場合 エラー
                If txtサイズ名称From.Text > txtサイズ名称To.Text Then
                    clsCommDBX = gobjCommDB
                    If clsCommDBX.FncGET_MSG(16, 16) Then
                        CntFP.mcntFPstrMsg = clsCommDBX.mstrMsg_1
                    End If

                    Call CntFP.cntsubFP_Disp(5)
                    txtサイズ名称To.Focus()
                    mblnERR_On = True
                    clsCommDBX = Nothing
                Else
                    CntFP.mcntFPstrMsg = ""
                    Call CntFP.cntsubFP_Disp(5)
                    mblnERR_On = False
                End If
            End If
        End With
        mblnChk_Cancel = False
        If txtサイズ名称To.NnsErrValue Then
            mblnChk_Cancel = True
        End If

    End Sub

    '*********************************************************************************
    '　機能：指定されたテンダーコードに対するテンダー名称を取得する関数
    '　引数：　LONG   :テンダーコード
    '　戻値：　string   :テンダー名称
    '*********************************************************************************
    Public Function fncTender_Nm_Get(ByVal intCd As Long) As String
        ' Same lookup as the other name functions, against gdtbTender and gated by the テンダー item's
        ' mintFlag.
        Dim objKey(0) As Object
        Dim dr As DataRow

        fncTender_Nm_Get = ""
        'FLAGまたはNULLの場合は処理をスルー
        If gudt項目Data(C_テンダー).mintFlag <> 1 Then
            Exit Function
        End If
        objKey(0) = intCd
        dr = gdtbTender.Rows.Find(objKey)
        If dr Is Nothing Then Exit Function
        Return dr.Item("NM").ToString()
    End Function
    '****************************************************
    '　機能：ダブルクリック処理(項目P=テンダー開始)
    '****************************************************
    Private Sub txtテンダーFrom_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtテンダーFrom.DoubleClick

        Call subタグ処理()

    End Sub

    '****************************************************
    '　機能：LostFocus処理(項目P=テンダー開始)
    '****************************************************
    Private Sub txtテンダーFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtテンダーFrom.LostFocus

        ' Mirrors the カラー and クラス start handlers, with fncTender_Nm_Get and the テンダー defaults.
        mblnERR_On = False                                      'エラー解除

        'フォーカスを保存
        mconCONTROL = Me.ActiveControl
        'Cancel時はフォーカスセットが必要
        With txtテンダーFrom
            If mblnChk_Cancel Or .NnsErrValue Then
            Else
                '入力チェック

                'データの初期化
                If txtテンダーFrom.Text = vbNullString Then
                    txtテンダーFrom.Text = gudt項目Data(C_テンダー).mlngInitFrom
                    lblテンダーNmFrom.Text = fncTender_Nm_Get(CInt(txtテンダーFrom.Text))
                    mblnERR_On = True                               'エラーへ
                Else
                    lblテンダーNmFrom.Text = fncTender_Nm_Get(CInt(txtテンダーFrom.Text))
                End If
                ' The copy to the end side happens only if txtテンダーFrom_KeyDown armed mblnFromTo.
                If mblnFromTo Then
                    txtテンダーTo.Text = txtテンダーFrom.Text
                    lblテンダーNmTo.Text = lblテンダーNmFrom.Text
                End If
                mblnFromTo = False
            End If
        End With
        mblnChk_Cancel = False
        If txtテンダーFrom.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub

    '****************************************************
    '　機能：ダブルクリック処理(項目Q=テンダー終了)
    '****************************************************
    Private Sub txtテンダーTo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtテンダーTo.DoubleClick

        Call subタグ処理()

    End Sub

    '****************************************************
    '　機能：LostFocus処理(項目Q=テンダー終了)
    '****************************************************
    Private Sub txtテンダーTo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtテンダーTo.LostFocus
        Dim clsCommDBX As clsCommDB.mclsCommDB

        mblnERR_On = False                                      'エラー解除

        'フォーカスを保存
        mconCONTROL = Me.ActiveControl
        'Cancel時はフォーカスセットが必要
        With txtテンダーTo
            If mblnChk_Cancel Or .NnsErrValue Then
            Else
                '入力チェック

                '未入力時
                If txtテンダーTo.Text = vbNullString Then
                    ' The テンダー mlngInitTo fills an empty end box before the numeric range check.
                    txtテンダーTo.Text = gudt項目Data(C_テンダー).mlngInitTo
                    lblテンダーNmTo.Text = fncTender_Nm_Get(CInt(txtテンダーTo.Text))
                    mblnERR_On = True
                Else
                    lblテンダーNmTo.Text = fncTender_Nm_Get(CInt(txtテンダーTo.Text))
                End If
                'テンダー開始コード > テンダー終了コードの場合
                If CInt(txtテンダーFrom.Text) > CInt(txtテンダーTo.Text) Then
                    clsCommDBX = gobjCommDB
                    If clsCommDBX.FncGET_MSG(16, 16) Then
                        CntFP.mcntFPstrMsg = clsCommDBX.mstrMsg_1
                    End If

                    Call CntFP.cntsubFP_Disp(5)
                    txtテンダーTo.Focus()
                    mblnERR_On = True
                    clsCommDBX = Nothing
                Else
                    CntFP.mcntFPstrMsg = ""
                    Call CntFP.cntsubFP_Disp(5)
                    mblnERR_On = False
                End If
            End If
        End With
        mblnChk_Cancel = False
        If txtテンダーTo.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub

    '****************************************************
    '　機能：KeyDown処理(項目P=テンダー開始)
    '****************************************************
    Private Sub txtテンダーFrom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtテンダーFrom.KeyDown
        ' Same Enter rule as the other code start boxes.
        If gudt項目Data(C_テンダー).mintCopyFlag = 1 AndAlso e.KeyCode = Keys.Enter Then
            If txtテンダーFrom.Text = vbNullString Then Exit Sub
            If txtテンダーFrom.Text = "0" Then Exit Sub
            mblnFromTo = True
        End If
    End Sub

    'テンダーのラベルをクリックしたとき項目番号をセット
    Private Sub lblテンダー_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblテンダー.MouseClick
        ' Same Tag swap as the other labels, using C_テンダーF, and skipped when mintToTxtFlag is 1.
        If gudt項目Data(C_テンダー).mintToTxtFlag = 1 Then Exit Sub
        Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
        Me.ActiveControl.Tag = C_テンダーF
        Call subタグ処理()
        conFocus.Tag = objTag

    End Sub

    Private Sub cboテンダーFrom_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboテンダーFrom.DropDown
        With Me.cboテンダーFrom
            '幅の設定
            .SetBounds(gudt項目Data(C_テンダー).mintPosX + C_Left_A, gudt項目Data(C_テンダー).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
            .MaxDropDownItems = 10
        End With
    End Sub

    ''' <summary>
    ''' Like the other start combos, closing restores the width and moves focus to the end text box.
    ''' </summary>
    Private Sub cboテンダーFrom_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboテンダーFrom.DropDownClosed
        With Me.cboテンダーFrom
            '幅の設定
            .SetBounds(gudt項目Data(C_テンダー).mintPosX + C_Left_B, gudt項目Data(C_テンダー).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
            .Refresh()
            txtテンダーTo.Focus()
        End With
    End Sub

    Private Sub cboテンダーTo_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboテンダーTo.DropDown
        With Me.cboテンダーTo
            '幅の設定
            .SetBounds(gudt項目Data(C_テンダー).mintPosX + C_Left_D, gudt項目Data(C_テンダー).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
            .MaxDropDownItems = 10
        End With
    End Sub

    ''' <summary>
    ''' Restores at C_Left_E, then moves focus past txtテンダーTo to the next tab stop.
    ''' </summary>
    Private Sub cboテンダーTo_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboテンダーTo.DropDownClosed
        With Me.cboテンダーTo
            '幅の設定
            .SetBounds(gudt項目Data(C_テンダー).mintPosX + C_Left_E, gudt項目Data(C_テンダー).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
            .Refresh()
            txtテンダーTo.Focus()
            ''★★★次コントロールへフォーカス移動
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End With
    End Sub

    ''' <summary>
    ''' Uses the same index-to-row mapping against gdtbTender; the start side copies to the end side
    ''' when the copy flag is 1.
    ''' </summary>
    Private Sub cboテンダーFrom_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboテンダーFrom.SelectionChangeCommitted
        Dim dr As DataRow

        dr = gdtbTender.Rows(cboテンダーFrom.SelectedIndex)

        txtテンダーFrom.Text = Format(CInt(dr.Item("CD")), "###0")
        lblテンダーNmFrom.Text = CStr(dr.Item("NM"))

        'コピーフラグONの場合は、終了値に自動セット
        If gudt項目Data(C_テンダー).mintCopyFlag = 1 Then
            txtテンダーTo.Text = txtテンダーFrom.Text
            lblテンダーNmTo.Text = lblテンダーNmFrom.Text
        End If

    End Sub

    Private Sub cboテンダーTo_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboテンダーTo.SelectionChangeCommitted
        Dim dr As DataRow

        dr = gdtbTender.Rows(cboテンダーTo.SelectedIndex)

        txtテンダーTo.Text = Format(CInt(dr.Item("CD")), "###0")
        lblテンダーNmTo.Text = CStr(dr.Item("NM"))

    End Sub

    ''' <summary>
    ''' Opens gFrmメーカー選択 modally, seeded with this form's comm object, the メーカー item's mintFlag, a
    ''' name taken from the label, an optional 分類 range and the メーカー default range. On return it
    ''' writes the chosen names into lblメーカーNmFrom. Nothing happens unless the メーカー mintFlag is 10
    ''' or 11.
    ''' </summary>
    Public Sub Subメーカー自由選択()
        Dim ii As Integer
        Dim strNM As String

        'メーカーがオプション項目の場合
        If gudt項目Data(C_メーカー).mintFlag = 10 Or gudt項目Data(C_メーカー).mintFlag = 11 Then
            With gFrmメーカー選択
                .gobjcommDB = gobjCommDB 'サブシステムのインスタンス取得
                .mintメーカー選択 = gudt項目Data(C_メーカー).mintFlag
                ' Removes every "*" and ":" from the label text, so "*メーカー:" becomes "メーカー".
                .mstr名称 = Replace(Replace(lblメーカー.Text, "*", ""), ":", "")

                '分類指定を行っている場合は、その値をセットする。
                If gudt項目Data(C_分類).mintFlag = 1 Then
                    ' The 分類 range is passed only when that item's mintFlag is 1. With
                    ' mintToTxtFlag 0 there is no separate end box, so the start value is used for
                    ' both ends. CInt needs numeric text in whichever boxes are read.
                    .mintGroup_S = CInt(txt分類From.Text)
                    If gudt項目Data(C_分類).mintToTxtFlag = 0 Then
                        .mintGroup_E = CInt(txt分類From.Text)
                    Else
                        .mintGroup_E = CInt(txt分類To.Text)
                    End If
                End If
                ' The メーカー range always starts from the item's configured defaults, not from
                ' anything typed on this form.
                .mintmaker_S = gudt項目Data(C_メーカー).mlngInitFrom
                .mintmaker_E = gudt項目Data(C_メーカー).mlngInitTo
                .gobjcommDB.mbln起動終了No_Log = True
                ' ShowDialog refuses a form that is already visible, so Visible is cleared first.
                .Visible = False
                .ShowDialog()
                ' When mblnOutFlag is False the label keeps its previous text.
                If .mblnOutFlag = True Then '受注コードを取得した場合
                    strNM = ""
                    ' Selected names are joined with a trailing comma: "A" and "B" give "A,B,".
                    For ii = 0 To .mintmaker_Max - 1
                        ' Only entries 0 to mintmaker_Max - 1 are scanned, and each selected name
                        ' is trimmed. With nothing selected, the label becomes empty.
                        If .mudtmaker_SET(ii).blnSEL = True Then
                            strNM = strNM & .mudtmaker_SET(ii).strNM.Trim & ","
                        End If
                    Next ii
                    lblメーカーNmFrom.Text = strNM
                End If
                ' Focus moves on from txtメーカーFree in tab order whether or not anything was chosen.
                Call Me.SelectNextControl(txtメーカーFree, True, True, True, True)

            End With
        End If

    End Sub
End Class
