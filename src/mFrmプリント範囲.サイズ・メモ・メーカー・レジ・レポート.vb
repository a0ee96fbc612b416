' Handles the size, maker, register, report and supplier range fields of a print-range form, where
' each field is a From/To pair of text boxes with name labels and drop-down combo boxes. When a
' From box loses focus, an empty entry is filled from the item's configured initial value and its
' name is looked up in a keyed DataTable. If the preceding KeyDown set mblnFromTo, the From value
' is also copied into To. When a To box loses focus, the same is done, and then if From is greater
' than To a message is shown on the function-key panel and focus returns to the To box. The
' form-level flags mblnERR_On, mconCONTROL, mblnChk_Cancel and mblnFromTo carry state between
' handlers, so a From box's KeyDown must run before its LostFocus for the copy to happen. Each
' combo box is widened while its list is open and put back when the list closes.
Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The To-side LostFocus handlers write text into mcntFPstrMsg and then call cntsubFP_Disp(5)
    ''' to show it; they write an empty string to clear the message when the range is in order.
    ''' </summary>
    Public WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Public WithEvents txt仕入先To As NnsTextBox.NnsTextBox
    Public WithEvents txt仕入先From As NnsTextBox.NnsTextBox
    Public WithEvents txtメーカーTo As NnsTextBox.NnsTextBox
    Public WithEvents txtメーカーFrom As NnsTextBox.NnsTextBox
    Public WithEvents lblMemo1 As System.Windows.Forms.Label
    Public WithEvents lbl仕入先NmTo As System.Windows.Forms.Label
    Public WithEvents lbl仕入先NmFrom As System.Windows.Forms.Label
    ''' <summary>
    ''' Each range combo box is moved and widened to C_ComboBoxWidth on DropDown and restored to
    ''' C_ComboBoxWidth_Org on DropDownClosed. The offsets C_Left_A/B are used for From and
    ''' C_Left_D/E for To, added to the item's mintPosX.
    ''' </summary>
    Public WithEvents cboメーカーFrom As System.Windows.Forms.ComboBox
    Public WithEvents cboメーカーTo As System.Windows.Forms.ComboBox
    Public WithEvents lblレジNmTo As System.Windows.Forms.Label
    Public WithEvents lblレジNmFrom As System.Windows.Forms.Label
    Public WithEvents cboレジTo As System.Windows.Forms.ComboBox
    Public WithEvents cboレジFrom As System.Windows.Forms.ComboBox
    Public WithEvents lblサイズNmTo As System.Windows.Forms.Label
    Public WithEvents cboサイズTo As System.Windows.Forms.ComboBox
    Public WithEvents cboサイズFrom As System.Windows.Forms.ComboBox
    Public WithEvents txtサイズTo As NnsTextBox.NnsTextBox
    Public WithEvents txtサイズFrom As NnsTextBox.NnsTextBox
    Public WithEvents lblサイズNmFrom As System.Windows.Forms.Label

    ''' <summary>
    ''' Validates the size To entry, fills in its name, and checks that From does not exceed To. It
    ''' does nothing when the previous handler set mblnChk_Cancel or this box reports NnsErrValue.
    ''' </summary>
    Private Sub txtサイズTo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtサイズTo.LostFocus
        Dim objCommDB As clsCommDB.mclsCommDB

        ' mblnERR_On starts False and is set True below both when a default value is filled in and
        ' when the range check fails; mconCONTROL records the form's ActiveControl at the moment
        ' focus leaves.
        mblnERR_On = False '移動制御(1997/05/22)
        mconCONTROL = Me.ActiveControl '移動制御(1997/05/22)

        If Not (mblnChk_Cancel Or txtサイズTo.NnsErrValue) Then

            ' An empty box is given the item's mlngInitTo, so the range check below always has two
            ' values to compare.
            If txtサイズTo.Text = Nothing Then
                txtサイズTo.Text = gudt項目Data(C_サイズ).mlngInitTo
                ' CInt turns the text into the integer key for the name lookup; the label is
                ' refreshed on both branches so it always matches the code now in the box.
                lblサイズNmTo.Text = fncSize_Nm_Get(CInt(txtサイズTo.Text))
                mblnERR_On = True
            Else
                lblサイズNmTo.Text = fncSize_Nm_Get(CInt(txtサイズTo.Text))
            End If

            ' The comparison is numeric, not textual: with From "120" and To "35", 120 > 35 is
            ' true and the error path runs, whereas a string comparison would order "120" before
            ' "35".
            If CInt(txtサイズFrom.Text) > CInt(txtサイズTo.Text) Then
                objCommDB = gobjCommDB
                ' FncGET_MSG(16, 16) returns True when the message can be read, and the text is
                ' then taken from mstrMsg_1. If it returns False, the panel is still refreshed
                ' with whatever message it already held.
                If objCommDB.FncGET_MSG(16, 16) = True Then
                    CntFP.mcntFPstrMsg = objCommDB.mstrMsg_1
                End If

                CntFP.cntsubFP_Disp(5)
                ' Focus goes back to the To box so the user must correct the range before moving
                ' on.
                txtサイズTo.Focus()
                mblnERR_On = True '移動制御(1997/05/22)
                objCommDB = Nothing
            Else
                CntFP.mcntFPstrMsg = ""
                CntFP.cntsubFP_Disp(5)
                mblnERR_On = False '移動制御(1997/05/22)
            End If
        End If
        ' mblnChk_Cancel is recomputed from this box alone: it is True only if this box holds an
        ' error value, and the next LostFocus handler then skips its checks.
        mblnChk_Cancel = False
        If txtサイズTo.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Arms the From-to-To copy. It sets mblnFromTo only when the item's mintCopyFlag is 1, Enter
    ''' is pressed, and the text is neither empty nor "0". The flag is consumed by the From
    ''' LostFocus handlers.
    ''' </summary>
    Private Sub txtサイズFrom_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtサイズFrom.KeyDown
        If gudt項目Data(C_サイズ).mintCopyFlag = 1 Then
            If e.KeyCode = System.Windows.Forms.Keys.Enter Then
                If txtサイズFrom.Text <> Nothing Then
                    If txtサイズFrom.Text <> "0" Then
                        mblnFromTo = True
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' The focused control's Tag is replaced with C_サイズF only for the duration of the subタグ処理 call
    ''' and then put back, so the focused box keeps its own Tag afterwards. Nothing happens when
    ''' mintToTxtFlag is 1.
    ''' </summary>
    Private Sub lblサイズ_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblサイズ.MouseClick
        If (gudt項目Data(C_サイズ).mintToTxtFlag <> 1) Then
            Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
            Me.ActiveControl.Tag = C_サイズF
            subタグ処理()
            conFocus.Tag = objTag
        End If
    End Sub
    Private Sub cboサイズFrom_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboサイズFrom.DropDown
        ' Opening the list shifts the box by C_Left_A and widens it; MaxDropDownItems caps the
        ' visible list at 10 rows.
        cboサイズFrom.SetBounds(gudt項目Data(C_サイズ).mintPosX + C_Left_A, gudt項目Data(C_サイズ).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cboサイズFrom.MaxDropDownItems = 10
    End Sub
    ''' <summary>
    ''' Closing the list restores the narrower width at offset C_Left_B and then moves focus to the
    ''' To box.
    ''' </summary>
    Private Sub cboサイズFrom_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboサイズFrom.DropDownClosed
        cboサイズFrom.SetBounds(gudt項目Data(C_サイズ).mintPosX + C_Left_B, gudt項目Data(C_サイズ).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cboサイズFrom.Refresh()
        '開始コードセット
        txtサイズTo.Focus()
    End Sub
    Private Sub cboサイズTo_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboサイズTo.DropDown
        cboサイズTo.SetBounds(gudt項目Data(C_サイズ).mintPosX + C_Left_D, gudt項目Data(C_サイズ).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cboサイズTo.MaxDropDownItems = 10
    End Sub
    ''' <summary>
    ''' After restoring the To combo, focus is set on txtサイズTo and then SelectNextControl moves it
    ''' forward to the next tab-stop control, wrapping at the end of the form. Leaving txtサイズTo this
    ''' way runs its LostFocus range check.
    ''' </summary>
    Private Sub cboサイズTo_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboサイズTo.DropDownClosed
        cboサイズTo.SetBounds(gudt項目Data(C_サイズ).mintPosX + C_Left_E, gudt項目Data(C_サイズ).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cboサイズTo.Refresh()
        '終了コードセット
        txtサイズTo.Focus()
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub
    ''' <summary>
    ''' The selected index is used directly as a row index into gdtbSize, so the combo items must be
    ''' in the same order as the table rows. "###0" prints the code without leading zeros, e.g. 7
    ''' gives "7" and 0 gives "0".
    ''' </summary>
    Private Sub cboサイズFrom_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboサイズFrom.SelectionChangeCommitted
        Dim rowSIZE As DataRow

        rowSIZE = gdtbSize.Rows(cboサイズFrom.SelectedIndex)

        txtサイズFrom.Text = Format(CInt(rowSIZE("CD")), "###0")
        lblサイズNmFrom.Text = CStr(rowSIZE("NM"))

        ' With mintCopyFlag 1, picking a From size also fills To with the same code and name,
        ' giving a single-value range.
        If gudt項目Data(C_サイズ).mintCopyFlag = 1 Then
            txtサイズTo.Text = txtサイズFrom.Text
            lblサイズNmTo.Text = lblサイズNmFrom.Text
        End If

    End Sub
    ''' <summary>
    ''' Picking a To size only sets the To side; it never touches From.
    ''' </summary>
    Private Sub cboサイズTo_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboサイズTo.SelectionChangeCommitted
        Dim rowSIZE As DataRow

        rowSIZE = gdtbSize.Rows(cboサイズTo.SelectedIndex)

        txtサイズTo.Text = Format(CInt(rowSIZE("CD")), "###0")
        lblサイズNmTo.Text = CStr(rowSIZE("NM"))

    End Sub
    ''' <summary>
    ''' Maps a From or To field tag to its item index and shows that item's mstrMemo1 in lblMemo1.
    ''' Each Case pairs the F and T tags of one item, so both ends of a range show the same memo. A
    ''' tag not listed leaves the label unchanged.
    ''' </summary>
    Private Sub subメモ設定(ByVal intTag As Integer)
        Select Case intTag
            Case C_店舗F, C_店舗T
                lblMemo1.Text = gudt項目Data(C_店舗).mstrMemo1

            Case C_年月F, C_年月T
                lblMemo1.Text = gudt項目Data(C_年月).mstrMemo1

            Case C_日付F, C_日付T
                lblMemo1.Text = gudt項目Data(C_日付).mstrMemo1

            Case C_大分F, C_大分T
                lblMemo1.Text = gudt項目Data(C_大分).mstrMemo1

            Case C_分類F, C_分類T
                lblMemo1.Text = gudt項目Data(C_分類).mstrMemo1

            Case C_部門F, C_部門T
                lblMemo1.Text = gudt項目Data(C_部門).mstrMemo1

            Case C_仕入先F, C_仕入先T
                lblMemo1.Text = gudt項目Data(C_仕入先).mstrMemo1

            Case C_メーカーF, C_メーカーT
                lblMemo1.Text = gudt項目Data(C_メーカー).mstrMemo1

            Case C_商品F, C_商品T
                lblMemo1.Text = gudt項目Data(C_商品).mstrMemo1

            Case C_得意先F, C_得意先T
                lblMemo1.Text = gudt項目Data(C_得意先).mstrMemo1

            Case C_担当者F, C_担当者T
                lblMemo1.Text = gudt項目Data(C_担当者).mstrMemo1

            Case C_クラスF, C_クラスT
                lblMemo1.Text = gudt項目Data(C_クラス).mstrMemo1

            Case C_委託F, C_委託T
                lblMemo1.Text = gudt項目Data(C_委託).mstrMemo1

            Case C_レポートF, C_レポートT
                lblMemo1.Text = gudt項目Data(C_レポート).mstrMemo1

            Case C_レジF, C_レジT
                lblMemo1.Text = gudt項目Data(C_レジ).mstrMemo1

            Case C_品番F, C_品番T
                lblMemo1.Text = gudt項目Data(C_品番).mstrMemo1

            Case C_カラーF, C_カラーT
                lblMemo1.Text = gudt項目Data(C_カラー).mstrMemo1

            Case C_サイズF, C_サイズT
                lblMemo1.Text = gudt項目Data(C_サイズ).mstrMemo1

            Case C_季節F, C_季節T
                lblMemo1.Text = gudt項目Data(C_季節).mstrMemo1

            Case C_年月日F, C_年月日T
                lblMemo1.Text = gudt項目Data(C_年月日).mstrMemo1

            Case C_年月日２F, C_年月日２T
                lblMemo1.Text = gudt項目Data(C_年月日２).mstrMemo1

            Case C_年月日３F, C_年月日３T
                lblMemo1.Text = gudt項目Data(C_年月日３).mstrMemo1

            Case C_年月日４F, C_年月日４T
                lblMemo1.Text = gudt項目Data(C_年月日４).mstrMemo1

            Case C_年月日５F, C_年月日５T
                lblMemo1.Text = gudt項目Data(C_年月日５).mstrMemo1

            Case C_カラー名称F, C_カラー名称T
                lblMemo1.Text = gudt項目Data(C_カラー名称).mstrMemo1

            Case C_サイズ名称F, C_サイズ名称T
                lblMemo1.Text = gudt項目Data(C_サイズ名称).mstrMemo1

            Case C_店舗１F, C_店舗１T
                lblMemo1.Text = gudt項目Data(C_店舗１).mstrMemo1

            Case C_テンダーF, C_テンダーT
                lblMemo1.Text = gudt項目Data(C_テンダー).mstrMemo1

        End Select
    End Sub
    ''' <summary>
    ''' Returns the maker name for a code, or "" when the item's mintFlag is not 1 or no row
    ''' matches. Rows.Find uses gdtbMaker's primary key, so the table must have a primary key set
    ''' before this is called.
    ''' </summary>
    Public Function fncmaker_Nm_Get(ByVal intCd As Integer) As String
        Dim Key(0) As Object
        Dim rowMAKER As DataRow
        Dim strName As String

        strName = ""
        If gudt項目Data(C_メーカー).mintFlag = 1 Then
            Key(0) = intCd
            rowMAKER = gdtbMaker.Rows.Find(Key)
            If rowMAKER Is Nothing Then
                Return strName
            End If

            strName = rowMAKER("NM").ToString
        End If
        Return strName
    End Function
    ''' <summary>
    ''' Double-clicking calls subタグ処理 with the focused control's own Tag, unlike the label click,
    ''' which swaps the Tag first.
    ''' </summary>
    Private Sub txtメーカーFrom_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtメーカーFrom.DoubleClick
        subタグ処理()
    End Sub
    ''' <summary>
    ''' Same From-side flow as the other items: fill an empty box from mlngInitFrom, show the maker
    ''' name, and copy to To when mblnFromTo was armed by KeyDown. The text is converted to Integer
    ''' when it is passed to fncmaker_Nm_Get.
    ''' </summary>
    Private Sub txtメーカーFrom_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtメーカーFrom.LostFocus
        mblnERR_On = False '移動制御(1997/05/22)
        mconCONTROL = Me.ActiveControl '移動制御(1997/05/22)

        If Not (mblnChk_Cancel Or txtメーカーFrom.NnsErrValue) Then

            If txtメーカーFrom.Text = Nothing Then
                txtメーカーFrom.Text = gudt項目Data(C_メーカー).mlngInitFrom
                lblメーカーNmFrom.Text = fncmaker_Nm_Get(txtメーカーFrom.Text)

                mblnERR_On = True '移動制御(1997/05/22)
            Else
                lblメーカーNmFrom.Text = fncmaker_Nm_Get(txtメーカーFrom.Text)
            End If

            ' The copy happens only if KeyDown set the flag on this visit, e.g. typing 25 and
            ' pressing Enter makes To also 25.
            If mblnFromTo = True Then
                txtメーカーTo.Text = txtメーカーFrom.Text
                lblメーカーNmTo.Text = lblメーカーNmFrom.Text
            End If
        End If
        ' mblnFromTo is cleared even when validation was skipped, so an Enter press from an
        ' earlier visit cannot trigger a copy later.
        mblnFromTo = False

        mblnChk_Cancel = False
        If txtメーカーFrom.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub
    Private Sub txtメーカーTo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtメーカーTo.DoubleClick
        subタグ処理()
    End Sub
    ''' <summary>
    ''' Maker To check: fill an empty To from mlngInitTo, show its name, and reject a range whose
    ''' From code is greater than its To code.
    ''' </summary>
    Private Sub txtメーカーTo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtメーカーTo.LostFocus
        Dim objCommDB As clsCommDB.mclsCommDB

        mblnERR_On = False '移動制御(1997/05/22)
        mconCONTROL = Me.ActiveControl '移動制御(1997/05/22)

        If Not (mblnChk_Cancel Or txtメーカーTo.NnsErrValue) Then

            If txtメーカーTo.Text = Nothing Then
                txtメーカーTo.Text = gudt項目Data(C_メーカー).mlngInitTo
                lblメーカーNmTo.Text = fncmaker_Nm_Get(txtメーカーTo.Text)

                mblnERR_On = True '移動制御(1997/05/22)
            Else
                lblメーカーNmTo.Text = fncmaker_Nm_Get(CInt(txtメーカーTo.Text))
            End If

            ' Both ends are compared as integers, e.g. From 300 and To 299 gives 300 > 299, so the
            ' message is shown and focus is held on the To box.
            If CInt(txtメーカーFrom.Text) > CInt(txtメーカーTo.Text) Then
                objCommDB = gobjCommDB
                If objCommDB.FncGET_MSG(16, 16) = True Then
                    CntFP.mcntFPstrMsg = objCommDB.mstrMsg_1
                End If

                CntFP.cntsubFP_Disp(5)
                txtメーカーTo.Focus()
                mblnERR_On = True '移動制御(1997/05/22)
                objCommDB = Nothing
            Else
                CntFP.mcntFPstrMsg = ""
                CntFP.cntsubFP_Disp(5)
                mblnERR_On = False '移動制御(1997/05/22)
            End If
        End If
        mblnChk_Cancel = False
        If txtメーカーTo.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Unlike the size and register boxes, the maker From box arms the copy on Home as well as
    ''' Enter, under the same non-empty, non-"0" condition.
    ''' </summary>
    Private Sub txtメーカーFrom_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtメーカーFrom.KeyDown
        If gudt項目Data(C_メーカー).mintCopyFlag = 1 Then
            If (e.KeyCode = System.Windows.Forms.Keys.Enter) Or (e.KeyCode = System.Windows.Forms.Keys.Home) Then
                If txtメーカーFrom.Text <> Nothing Then
                    If txtメーカーFrom.Text <> "0" Then
                        mblnFromTo = True
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' When mintFlag is 10 or 11, the label opens Subメーカー自由選択 instead. Otherwise the Tag swap
    ''' around subタグ処理 runs only when mintToTxtFlag is exactly 0, a narrower test than the "&lt;&gt;
    ''' 1" used for size and register.
    ''' </summary>
    Private Sub lblメーカー_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblメーカー.MouseClick
        If (gudt項目Data(C_メーカー).mintFlag = 10) Or (gudt項目Data(C_メーカー).mintFlag = 11) Then
            Subメーカー自由選択()
        Else
            If gudt項目Data(C_メーカー).mintToTxtFlag = 0 Then
                Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
                Me.ActiveControl.Tag = C_メーカーF
                subタグ処理()
                conFocus.Tag = objTag
            End If
        End If
    End Sub
    Private Sub cboメーカーFrom_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboメーカーFrom.DropDown
        cboメーカーFrom.SetBounds(gudt項目Data(C_メーカー).mintPosX + C_Left_A, gudt項目Data(C_メーカー).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cboメーカーFrom.MaxDropDownItems = 10
    End Sub
    ''' <summary>
    ''' Closing the From list sends focus to the To box, which makes the From box's LostFocus run
    ''' before the To entry.
    ''' </summary>
    Private Sub cboメーカーFrom_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboメーカーFrom.DropDownClosed
        cboメーカーFrom.SetBounds(gudt項目Data(C_メーカー).mintPosX + C_Left_B, gudt項目Data(C_メーカー).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cboメーカーFrom.Refresh()
        '終了コードセット
        txtメーカーTo.Focus()
    End Sub
    Private Sub cboメーカーTo_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboメーカーTo.DropDown
        cboメーカーTo.SetBounds(gudt項目Data(C_メーカー).mintPosX + C_Left_D, gudt項目Data(C_メーカー).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cboメーカーTo.MaxDropDownItems = 10
    End Sub
    Private Sub cboメーカーTo_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboメーカーTo.DropDownClosed
        cboメーカーTo.SetBounds(gudt項目Data(C_メーカー).mintPosX + C_Left_E, gudt項目Data(C_メーカー).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cboメーカーTo.Refresh()
        '終了コードセット
        txtメーカーTo.Focus()
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub
    ''' <summary>
    ''' Row index equals SelectedIndex, as for size. "########0" writes the code without leading
    ''' zeros, e.g. 42 gives "42".
    ''' </summary>
    Private Sub cboメーカーFrom_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboメーカーFrom.SelectionChangeCommitted
        Dim rowMAKER As DataRow
        rowMAKER = gdtbMaker.Rows(cboメーカーFrom.SelectedIndex)
        txtメーカーFrom.Text = Format(CInt(rowMAKER("CD")), "########0")
        lblメーカーNmFrom.Text = CStr(rowMAKER("NM"))

        'リピートコピー項目かチェック
        If gudt項目Data(C_メーカー).mintCopyFlag = 1 Then
            txtメーカーTo.Text = txtメーカーFrom.Text
            lblメーカーNmTo.Text = lblメーカーNmFrom.Text
        End If
    End Sub
    ''' <summary>
    ''' After a To pick, focus is put on txtメーカーTo, so the later LostFocus range check runs against
    ''' the new value.
    ''' </summary>
    Private Sub cboメーカーTo_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboメーカーTo.SelectionChangeCommitted
        Dim rowMAKER As DataRow
        rowMAKER = gdtbMaker.Rows(cboメーカーTo.SelectedIndex)
        txtメーカーTo.Text = Format(CInt(rowMAKER("CD")), "########0")
        lblメーカーNmTo.Text = CStr(rowMAKER("NM"))
        txtメーカーTo.Focus()
    End Sub
    ''' <summary>
    ''' Register name lookup keyed by a Long code. It returns "" unless mintFlag is 1 and gdtbRegmf
    ''' has a row whose primary key matches.
    ''' </summary>
    Public Function fncRegmf_Nm_Get(ByVal intCd As Long) As String
        Dim Key(0) As Object
        Dim rowREGMF As DataRow
        Dim strName As String

        strName = ""
        If gudt項目Data(C_レジ).mintFlag = 1 Then
            Key(0) = intCd

            rowREGMF = gdtbRegmf.Rows.Find(Key)
            If rowREGMF Is Nothing Then
                Return strName
            End If

            strName = rowREGMF("NM").ToString
        End If
        Return strName
    End Function
    Private Sub txtレジFrom_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtレジFrom.DoubleClick
        subタグ処理()
    End Sub
    ''' <summary>
    ''' subgdtbRegmf_Nm_Get条件 is called before every name lookup, so fncRegmf_Nm_Get works on
    ''' gdtbRegmf as it stands after that call.
    ''' </summary>
    Private Sub txtレジFrom_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtレジFrom.LostFocus
        mblnERR_On = False '移動制御(1997/05/22)
        mconCONTROL = Me.ActiveControl '移動制御(1997/05/22)

        If Not (mblnChk_Cancel Or txtレジFrom.NnsErrValue) Then

            subgdtbRegmf_Nm_Get条件()

            If txtレジFrom.Text = Nothing Then
                txtレジFrom.Text = gudt項目Data(C_レジ).mlngInitFrom
                lblレジNmFrom.Text = fncRegmf_Nm_Get(txtレジFrom.Text)

                mblnERR_On = True '移動制御(1997/05/22)
            Else
                lblレジNmFrom.Text = fncRegmf_Nm_Get(txtレジFrom.Text)
            End If

            ' The copy is driven by mblnFromTo, which txtレジFrom_KeyDown sets on Enter.
            If mblnFromTo = True Then
                txtレジTo.Text = txtレジFrom.Text
                lblレジNmTo.Text = lblレジNmFrom.Text
            End If
            ' Unlike the maker and supplier handlers, mblnFromTo is cleared here only when
            ' validation ran; when cancelled, it keeps its value.
            mblnFromTo = False
        End If

        mblnChk_Cancel = False
        If txtレジFrom.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub
    Private Sub txtレジTo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtレジTo.DoubleClick
        subタグ処理()
    End Sub
    ''' <summary>
    ''' Register To check, using Long conversions throughout because register codes are handled as
    ''' Long.
    ''' </summary>
    Private Sub txtレジTo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtレジTo.LostFocus
        Dim objCommDB As clsCommDB.mclsCommDB

        mblnERR_On = False '移動制御(1997/05/22)
        mconCONTROL = Me.ActiveControl '移動制御(1997/05/22)

        If Not (mblnChk_Cancel Or txtレジTo.NnsErrValue) Then

            subgdtbRegmf_Nm_Get条件()
            If txtレジTo.Text = Nothing Then
                txtレジTo.Text = gudt項目Data(C_レジ).mlngInitTo
                lblレジNmTo.Text = fncRegmf_Nm_Get(CLng(txtレジTo.Text))
                mblnERR_On = True '移動制御(1997/05/22)
            Else
                lblレジNmTo.Text = fncRegmf_Nm_Get(CLng(txtレジTo.Text))
            End If

            ' Example: From 1001 and To 1000 gives 1001 > 1000, so the message is shown and focus
            ' returns to txtレジTo.
            If CLng(txtレジFrom.Text) > CLng(txtレジTo.Text) Then
                objCommDB = gobjCommDB
                If objCommDB.FncGET_MSG(16, 16) = True Then
                    CntFP.mcntFPstrMsg = objCommDB.mstrMsg_1
                End If

                CntFP.cntsubFP_Disp(5)
                txtレジTo.Focus()
                mblnERR_On = True '移動制御(1997/05/22)
                objCommDB = Nothing
            Else
                CntFP.mcntFPstrMsg = ""
                CntFP.cntsubFP_Disp(5)
                mblnERR_On = False '移動制御(1997/05/22)
            End If
        End If
        mblnChk_Cancel = False
        If txtレジTo.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub
    Private Sub txtレジFrom_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtレジFrom.KeyDown
        If gudt項目Data(C_レジ).mintCopyFlag = 1 Then
            If e.KeyCode = System.Windows.Forms.Keys.Enter Then
                If txtレジFrom.Text <> Nothing Then
                    If txtレジFrom.Text <> "0" Then
                        mblnFromTo = True
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub lblレジ_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblレジ.MouseClick
        If (gudt項目Data(C_レジ).mintToTxtFlag <> 1) Then
            Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
            Me.ActiveControl.Tag = C_レジF
            subタグ処理()
            conFocus.Tag = objTag
        End If
    End Sub
    ''' <summary>
    ''' Each time the list opens, subgdtbRegmf_Nm_Get条件 and subGdtbRegmf_To_cboレジ are called before
    ''' the box is widened. The later SelectionChangeCommitted row lookup therefore reads gdtbRegmf
    ''' as those calls leave it.
    ''' </summary>
    Private Sub cboレジFrom_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboレジFrom.DropDown
        subgdtbRegmf_Nm_Get条件()
        subGdtbRegmf_To_cboレジ()
        cboレジFrom.SetBounds(gudt項目Data(C_レジ).mintPosX + C_Left_A, gudt項目Data(C_レジ).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cboレジFrom.MaxDropDownItems = 10
    End Sub
    Private Sub cboレジFrom_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboレジFrom.DropDownClosed
        cboレジFrom.SetBounds(gudt項目Data(C_レジ).mintPosX + C_Left_B, gudt項目Data(C_レジ).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cboレジFrom.Refresh()
        '開始コードセット
        txtレジTo.Focus()
    End Sub

    Private Sub cboレジTo_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboレジTo.DropDown
        subgdtbRegmf_Nm_Get条件()
        subGdtbRegmf_To_cboレジ()
        cboレジTo.SetBounds(gudt項目Data(C_レジ).mintPosX + C_Left_D, gudt項目Data(C_レジ).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cboレジTo.MaxDropDownItems = 10
    End Sub
    Private Sub cboレジTo_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboレジTo.DropDownClosed
        cboレジTo.SetBounds(gudt項目Data(C_レジ).mintPosX + C_Left_E, gudt項目Data(C_レジ).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cboレジTo.Refresh()
        '終了コードセット
        txtレジTo.Focus()
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub
    Private Sub cboレジFrom_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboレジFrom.SelectionChangeCommitted
        Dim rowREGMF As DataRow
        rowREGMF = gdtbRegmf.Rows(cboレジFrom.SelectedIndex)
        ' The code is formatted with CLng and a 17-place pattern without leading zeros, e.g. 5
        ' gives "5".
        txtレジFrom.Text = Format(CLng(rowREGMF("CD")), "################0")
        lblレジNmFrom.Text = CStr(rowREGMF("NM"))

        'リピートコピー項目かチェック
        If gudt項目Data(C_レジ).mintCopyFlag = 1 Then
            txtレジTo.Text = txtレジFrom.Text
            lblレジNmTo.Text = lblレジNmFrom.Text
        End If
    End Sub

    ''' <summary>
    ''' Picking a To register sets only the To side; unlike the maker To pick, it does not move
    ''' focus.
    ''' </summary>
    Private Sub cboレジTo_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboレジTo.SelectionChangeCommitted
        Dim rowREGMF As DataRow
        rowREGMF = gdtbRegmf.Rows(cboレジTo.SelectedIndex)
        txtレジTo.Text = Format(CLng(rowREGMF("CD")), "################0")
        lblレジNmTo.Text = CStr(rowREGMF("NM"))
    End Sub
    ''' <summary>
    ''' Report From has no name label. An empty box gets mlngInitFrom, and a value of "0" jumps past
    ''' the copy.
    ''' </summary>
    Private Sub txtレポートFrom_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtレポートFrom.LostFocus
        mblnERR_On = False '移動制御(1997/05/22)
        mconCONTROL = Me.ActiveControl '移動制御(1997/05/22)

        If Not (mblnChk_Cancel Or txtレポートFrom.NnsErrValue) Then

            If txtレポートFrom.Text = Nothing Then
                txtレポートFrom.Text = gudt項目Data(C_レポート).mlngInitFrom
                mblnERR_On = True ' 移動制御に対応(1998/8/8)
            End If

            If txtレポートFrom.Text = "0" Then
                GoTo Jump
            End If

            ' The report copy is controlled by mintCopyFlag alone, not by mblnFromTo, so every
            ' non-"0" From value is copied to To when the flag is 1.
            If gudt項目Data(C_レポート).mintCopyFlag = 1 Then
                txtレポートTo.Text = txtレポートFrom.Text
            End If
Jump:
            ' mblnFromTo is cleared on both paths to Jump, but only when validation ran.
            mblnFromTo = False
        End If
        mblnChk_Cancel = False

        If txtレポートFrom.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Report To check: fill an empty box from mlngInitTo, then compare both ends as integers, e.g.
    ''' From 5 and To 3 gives the range message.
    ''' </summary>
    Private Sub txtレポートTo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtレポートTo.LostFocus
        Dim objCommDB As clsCommDB.mclsCommDB

        mblnERR_On = False '移動制御(1997/05/22)
        mconCONTROL = Me.ActiveControl '移動制御(1997/05/22)

        If Not (mblnChk_Cancel Or txtレポートTo.NnsErrValue) Then

            If txtレポートTo.Text = Nothing Then
                txtレポートTo.Text = gudt項目Data(C_レポート).mlngInitTo
                mblnERR_On = True '移動制御(1997/05/22)
            End If

            If CInt(txtレポートFrom.Text) > CInt(txtレポートTo.Text) Then
                objCommDB = gobjCommDB
                If objCommDB.FncGET_MSG(16, 16) = True Then
                    CntFP.mcntFPstrMsg = objCommDB.mstrMsg_1
                End If

                CntFP.cntsubFP_Disp(5)
                txtレポートTo.Focus()
                mblnERR_On = True '移動制御(1997/05/22)
                objCommDB = Nothing
            Else
                CntFP.mcntFPstrMsg = ""
                CntFP.cntsubFP_Disp(5)
                mblnERR_On = False '移動制御(1997/05/22)
            End If
        End If
        mblnChk_Cancel = False
        If txtレポートTo.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Supplier name lookup with the same rules as the maker version: "" unless mintFlag is 1 and
    ''' gdtbSiire has a matching key. The result is returned by assigning to the function name.
    ''' </summary>
    Public Function fncSiire_Nm_Get(ByVal intCd As Integer) As String
        Dim Key(0) As Object
        Dim rowSIIRE As DataRow
        Dim strName As String

        strName = ""
        If gudt項目Data(C_仕入先).mintFlag = 1 Then
            Key(0) = intCd
            rowSIIRE = gdtbSiire.Rows.Find(Key)
            If rowSIIRE Is Nothing Then
                Return strName
            End If

            strName = rowSIIRE("NM").ToString
        End If
        fncSiire_Nm_Get = strName
    End Function
    Private Sub txt仕入先From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt仕入先From.DoubleClick
        subタグ処理()
    End Sub
    ''' <summary>
    ''' Supplier From flow: fill an empty box from mlngInitFrom, show the name, and copy to To when
    ''' mblnFromTo is set.
    ''' </summary>
    Private Sub txt仕入先From_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt仕入先From.LostFocus
        mblnERR_On = False '移動制御(1997/05/22)
        mconCONTROL = Me.ActiveControl '移動制御(1997/05/22)

        If Not (mblnChk_Cancel Or txt仕入先From.NnsErrValue) Then

            If txt仕入先From.Text = Nothing Then
                txt仕入先From.Text = gudt項目Data(C_仕入先).mlngInitFrom
                lbl仕入先NmFrom.Text = fncSiire_Nm_Get(CInt(txt仕入先From.Text))

                mblnERR_On = True '移動制御(1997/05/22)
            Else
                lbl仕入先NmFrom.Text = fncSiire_Nm_Get(CInt(txt仕入先From.Text))
                ' Frmプリント範囲_TxtIn(C_仕入先F) is raised only when the user entered a value, not when
                ' the default was filled in.
                RaiseEvent Frmプリント範囲_TxtIn(C_仕入先F)
            End If

            If mblnFromTo = True Then
                txt仕入先To.Text = txt仕入先From.Text
                lbl仕入先NmTo.Text = lbl仕入先NmFrom.Text
            End If
        End If
        ' Cleared whether or not validation ran, matching the maker From handler.
        mblnFromTo = False

        mblnChk_Cancel = False
        If txt仕入先From.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Double-clicking the supplier To box calls subタグ処理 with the box's own Tag unchanged.
    ''' </summary>
    Private Sub txt仕入先To_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt仕入先To.DoubleClick
        subタグ処理()
    End Sub
End Class
