' Handles the print-range rows for supplier free selection, product number (品番), season (季節), date
' (年月日) and store 1 (店舗１) on the range form. Each row has From and To boxes whose LostFocus
' handlers refill empty boxes from defaults in gudt項目Data and look up display names. The To
' handlers for season, date and store 1 also reject a From greater than To with a message in
' CntFP. The handlers share form-level flags: mblnChk_Cancel makes the next LostFocus skip its
' work, mblnFromTo is set by an Enter KeyDown so the following From LostFocus copies From into To,
' and mblnERR_On records a default fill or a range error. Free-selection dialogs return their
' picks as a comma-joined name list, and combo boxes write the chosen table row's code and name
' into the text box and label.
Option Strict Off
Option Explicit On

Partial Public Class mFrmプリント範囲
  Inherits System.Windows.Forms.Form

  '''=========================================================
  ''' <summary>仕入先自由選択処理</summary>
  '''=========================================================
  Public Sub Sub仕入先自由選択()
    Dim Frm As Frm仕入先選択.mFrm仕入先選択
    Dim i As Integer

    ' Only flag values 10 and 11 open the dialog; any other flag leaves the form untouched.
    If (gudt項目Data(C_仕入先).mintFlag = 10 Or gudt項目Data(C_仕入先).mintFlag = 11) Then

      ' The dialog object held in gFrm仕入選択 is reused rather than created here, and its inputs are
      ' set before ShowDialog.
      Frm = gFrm仕入選択
      Frm.gobjcommDB = gobjCommDB
      Frm.mint仕入先選択 = gudt項目Data(C_仕入先).mintFlag
      ' The caption is passed without its "*" and ":" marks, so "*仕入先:" becomes "仕入先".
      Frm.mstr名称 = Replace(Replace(lbl仕入先.Text, "*", ""), ":", "")

      ' The group range is passed only when the 分類 item is active. When mintToTxtFlag is 0 there
      ' is no To box, so both ends come from txt分類From, and a non-numeric box makes CType raise a
      ' cast exception.
      If (gudt項目Data(C_分類).mintFlag = 1) Then
        Frm.mintGroup_S = CType(txt分類From.Text, Integer)
        If (gudt項目Data(C_分類).mintToTxtFlag = 0) Then
          Frm.mintGroup_E = CType(txt分類From.Text, Integer)
        Else
          Frm.mintGroup_E = CType(txt分類To.Text, Integer)
        End If
      End If

      Frm.mintSiire_S = CInt(gudt項目Data(C_仕入先).mlngInitFrom)
      Frm.mintSiire_E = CInt(gudt項目Data(C_仕入先).mlngInitTo)
      Frm.gobjcommDB.mbln起動終了No_Log = True
      Frm.ShowDialog()

      ' Selections are read only when the dialog sets mblnOutFlag; otherwise the name label keeps
      ' its old text.
      If (Frm.mblnOutFlag = True) Then
        Dim strNM As String = ""

        ' Every selected entry is trimmed and followed by a comma, so picks "A" and "C" give
        ' "A,C," with a trailing comma, and no picks give "".
        For i = 0 To Frm.mintSiire_Max - 1

          If (Frm.mudtSiire_SET(i).blnSEL = True) Then

            strNM = strNM & Frm.mudtSiire_SET(i).strNM.Trim & ","

          End If

        Next i

        lbl仕入先NmFrom.Text = strNM

      End If

      ' Focus moves to the control after txt仕入先Free in tab order, wrapping at the end, whether or
      ' not the dialog returned a result.
      Call Me.SelectNextControl(txt仕入先Free, True, True, True, True)

      Frm = Nothing

    End If

  End Sub

  '''=========================================================
  ''' <summary>品番名称を取得します</summary>
  Public Function fncHINBAN_Nm_Get(ByVal intMaker As Integer, ByVal strCd As String) As String

    ' Stays "" when the product check fails, so an unknown code clears the name label.
    Dim strNM As String = ""

    ' The shared gobjHinban object is loaded with company, maker and code before the check, and
    ' the name is read from it only on a True result. Maker 0 uses Fnc品番_Check_2 and every other
    ' maker uses Fnc品番_Check.
    With gobjHinban
      .mintKAISYA = gintIni会社
      .mintMAKER = intMaker
      .mstrHINBAN = strCd
      If intMaker = 0 Then
        If .Fnc品番_Check_2() = True Then
          strNM = .mstrHINBAN_NM
        End If
      Else
        If .Fnc品番_Check() = True Then
          strNM = .mstrHINBAN_NM
        End If
      End If
    End With

    Return strNM

  End Function

  Private Sub txt品番From_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt品番From.DoubleClick

    subタグ処理()

  End Sub

  Private Sub txt品番From_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt品番From.LostFocus

    mblnERR_On = False '値が異常の時
    ' Records the control that has just received focus.
    mconCONTROL = Me.ActiveControl
    ' A cancel flag left by the previous handler, or an error value reported by the box, skips the
    ' default fill and name lookup.
    If mblnChk_Cancel = True Or txt品番From.NnsErrValue Then
      GoTo LostFoucs_Exit
    End If

    ' In VB a string equals Nothing when it is empty, so a blank box is refilled with the item's
    ' default From code.
    If txt品番From.Text = Nothing Then
      txt品番From.Text = gudt項目Data(C_品番).mstrInitFrom
      ' The maker text is converted to Integer implicitly under Option Strict Off, so blank or
      ' non-numeric maker text raises an exception.
      lbl品番NmFrom.Text = fncHINBAN_Nm_Get(txtメーカーFrom.Text, txt品番From.Text)
      mblnERR_On = True 'これを入れないと底が抜ける
    Else
      lbl品番NmFrom.Text = fncHINBAN_Nm_Get(txtメーカーFrom.Text, txt品番From.Text)
    End If

    ' mblnFromTo comes from txt品番From_KeyDown; the From code and its name are then copied into the
    ' To side.
    If mblnFromTo = True Then
      txt品番to.Text = txt品番From.Text
      lbl品番NmTo.Text = lbl品番NmFrom.Text
    End If

' Every path, including the skipped one, reaches this label, so a copy request never outlives one
' LostFocus.
LostFoucs_Exit:
    mblnFromTo = False

    mblnChk_Cancel = False
    ' The cancel flag is set again whenever this box reports an error value, so the next LostFocus
    ' handler skips its work.
    If txt品番From.NnsErrValue = True Then mblnChk_Cancel = True

  End Sub

  Private Sub txt品番To_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt品番to.DoubleClick

    subタグ処理()

  End Sub

  Private Sub txt品番To_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt品番to.LostFocus

    mblnERR_On = False '値が異常の時

    mconCONTROL = Me.ActiveControl

    If mblnChk_Cancel = True Or txt品番to.NnsErrValue Then
      GoTo LostFoucs_Exit
    End If

    If txt品番to.Text = Nothing Then
      txt品番to.Text = gudt項目Data(C_品番).mstrInitTo
      lbl品番NmTo.Text = fncHINBAN_Nm_Get(txtメーカーTo.Text, txt品番to.Text)
      mblnERR_On = True 'これを入れないと底が抜ける
    Else
      lbl品番NmTo.Text = fncHINBAN_Nm_Get(txtメーカーTo.Text, txt品番to.Text)
    End If

' Unlike the season and store 1 To boxes, no From/To order check is made for product numbers.
LostFoucs_Exit:
    mblnChk_Cancel = False
    If txt品番to.NnsErrValue = True Then mblnChk_Cancel = True

  End Sub

  Private Sub txt品番From_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txt品番From.KeyDown
    ' A copy is requested only when the item allows copying, Enter or Home is pressed, and the
    ' From text is neither empty nor "0".
    If gudt項目Data(C_品番).mintCopyFlag = 1 Then
      If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Home Then

        If txt品番From.Text() = Nothing Then
          Exit Sub
        End If
        If txt品番From.Text() = "0" Then
          Exit Sub
        End If

        mblnFromTo = True

      End If
    End If
  End Sub

  Private Sub lbl品番_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lbl品番.MouseClick
    ' A ToTxtFlag of 1 makes the click do nothing; any other value runs the tag action as if the
    ' 品番 From box had focus.
    If gudt項目Data(C_品番).mintToTxtFlag = 1 Then
    Else
      Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
      Me.ActiveControl.Tag = C_品番F
      subタグ処理()
      conFocus.Tag = objTag
    End If
  End Sub

  ''' <summary>
  ''' These product combo events are wired up but have empty bodies.
  ''' </summary>
  Private Sub cbo品番From_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cbo品番From.DropDown
  End Sub

  Private Sub cbo品番From_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles cbo品番From.DropDownClosed
  End Sub

  Private Sub cbo品番To_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cbo品番To.DropDown
  End Sub

  Private Sub cbo品番To_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles cbo品番To.DropDownClosed
  End Sub

  Private Sub cbo品番From_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cbo品番From.SelectionChangeCommitted
  End Sub

  Private Sub cbo品番To_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cbo品番To.SelectionChangeCommitted
  End Sub

  '''=========================================================
  ''' <summary>季節名称を取得します</summary>
  ''' <remarks>該当がない場合は ”” を返す</remarks>
  Public Function fncKisetu_Nm_Get(ByVal intCd As Long) As String
    Dim objKey(0) As Object
    Dim drwFind As DataRow

    fncKisetu_Nm_Get = ""
    ' Names are looked up only when the season flag is exactly 1, so free-selection flags 10 and
    ' 11 always give "".
    If gudt項目Data(C_季節).mintFlag = 1 Then
      objKey(0) = intCd
      ' Rows.Find needs gdtbKisetu to have a primary key, and the one-element key array matches a
      ' single-column key.
      drwFind = gdtbKisetu.Rows.Find(objKey)
      If drwFind Is Nothing Then Exit Function
      fncKisetu_Nm_Get = drwFind("NM").ToString
    End If
  End Function


  Private Sub txt季節From_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt季節From.DoubleClick

    subタグ処理()

  End Sub

  Private Sub txt季節From_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt季節From.LostFocus

    mblnERR_On = False '値が異常の時
    mconCONTROL = Me.ActiveControl

    If mblnChk_Cancel = True Or txt季節From.NnsErrValue Then
      GoTo LostFoucs_Exit
    End If

    If txt季節From.Text = Nothing Then
      ' The Long default is converted to text implicitly before CInt reads it back for the lookup.
      txt季節From.Text = gudt項目Data(C_季節).mlngInitFrom
      lbl季節NmFrom.Text = fncKisetu_Nm_Get(CInt(txt季節From.Text))
      mblnERR_On = True '底が抜ける
    Else
      lbl季節NmFrom.Text = fncKisetu_Nm_Get(CInt(txt季節From.Text))
    End If

    If mblnFromTo = True Then
      txt季節To.Text = txt季節From.Text
      lbl季節NmTo.Text = lbl季節NmFrom.Text
    End If

    ' This reset comes before the exit label, so unlike the 品番 and 店舗１ From handlers, a skipped
    ' pass leaves a pending copy request set.
    mblnFromTo = False

LostFoucs_Exit:
    mblnChk_Cancel = False
    If txt季節From.NnsErrValue = True Then mblnChk_Cancel = True

  End Sub

  Private Sub txt季節To_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt季節To.DoubleClick
    subタグ処理()
  End Sub

  Private Sub txt季節To_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt季節To.LostFocus
    Dim objCommonDB As clsCommDB.mclsCommDB

    mblnERR_On = False '値が異常の時

    mconCONTROL = Me.ActiveControl

    If mblnChk_Cancel = True Or txt季節To.NnsErrValue Then
      GoTo LostFoucs_Exit
    End If

    If txt季節To.Text = Nothing Then
      txt季節To.Text = gudt項目Data(C_季節).mlngInitTo
      lbl季節NmTo.Text = fncKisetu_Nm_Get(CInt(txt季節To.Text))
      mblnERR_On = True 'これを入れないと底が抜ける
    Else
      lbl季節NmTo.Text = fncKisetu_Nm_Get(CInt(txt季節To.Text))
    End If

    ' Compared as integers, so From 5 and To 3 fetch message 16,16 into display area 5 of CntFP,
    ' put focus back on To and set mblnERR_On. A valid range clears the message.
    If CInt(txt季節From.Text) > CInt(txt季節To.Text) Then
      objCommonDB = gobjCommDB
      If (objCommonDB.FncGET_MSG(16, 16)) Then
        CntFP.mcntFPstrMsg = objCommonDB.mstrMsg_1
      End If
      CntFP.cntsubFP_Disp(5)
      txt季節To.Focus()
      mblnERR_On = True '値が異常の時
      objCommonDB = Nothing
    Else
      CntFP.mcntFPstrMsg = ""
      CntFP.cntsubFP_Disp(5)
      mblnERR_On = False '値が異常の時
    End If

LostFoucs_Exit:
    mblnChk_Cancel = False
    If txt季節To.NnsErrValue = True Then mblnChk_Cancel = True

  End Sub

  Private Sub txt季節From_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txt季節From.KeyDown
    If gudt項目Data(C_季節).mintCopyFlag = 1 Then
      ' Only Enter requests a copy here; Home does not, unlike the 品番 box.
      If e.KeyCode = Keys.Enter Then
        If txt季節From.Text() = Nothing Then
          Exit Sub
        End If
        If txt季節From.Text() = "0" Then
          Exit Sub
        End If
        mblnFromTo = True
      End If
    End If
  End Sub

  Private Sub lbl季節_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lbl季節.MouseClick
    ' Flags 10 and 11 open the season free-selection dialog. Otherwise the tag action runs only
    ' when ToTxtFlag is 0, which is stricter than the 品番 label's test.
    If gudt項目Data(C_季節).mintFlag = 10 Or gudt項目Data(C_季節).mintFlag = 11 Then
      Call Sub季節自由選択()
    Else
      If gudt項目Data(C_季節).mintToTxtFlag = 0 Then
        ' Tag is saved and restored around subタグ処理 so the active control keeps its own tag
        ' afterwards.
        Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
        Me.ActiveControl.Tag = C_季節F
        subタグ処理()
        conFocus.Tag = objTag
      End If
    End If
  End Sub

  Private Sub cbo季節From_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cbo季節From.DropDown
    ' While its list is open the combo is widened to C_ComboBoxWidth at the C_Left_A offset.
    ' DropDownClosed puts it back to C_ComboBoxWidth_Org at C_Left_B.
    Me.cbo季節From.SetBounds(gudt項目Data(C_季節).mintPosX + C_Left_A, gudt項目Data(C_季節).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
    Me.cbo季節From.MaxDropDownItems = 10
  End Sub

  Private Sub cbo季節From_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles cbo季節From.DropDownClosed
    Me.cbo季節From.SetBounds(gudt項目Data(C_季節).mintPosX + C_Left_B, gudt項目Data(C_季節).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
    Me.cbo季節From.Refresh()
    ' Closing the From list sends focus to the To box.
    txt季節To.Focus()
  End Sub

  Private Sub cbo季節To_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cbo季節To.DropDown
    Me.cbo季節To.SetBounds(gudt項目Data(C_季節).mintPosX + C_Left_D, gudt項目Data(C_季節).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
    Me.cbo季節To.MaxDropDownItems = 10
  End Sub

  Private Sub cbo季節To_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles cbo季節To.DropDownClosed
    Me.cbo季節To.SetBounds(gudt項目Data(C_季節).mintPosX + C_Left_E, gudt項目Data(C_季節).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
    Me.cbo季節To.Refresh()
    txt季節To.Focus()
    ' Focus goes to the To box first, so SelectNextControl moves on to the control after it.
    Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
  End Sub

  Private Sub cbo季節From_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cbo季節From.SelectionChangeCommitted
    Dim drwKisetu As DataRow
    ' The row is picked by SelectedIndex, so the combo items must stay in the same order as the
    ' rows of gdtbKisetu.
    drwKisetu = gdtbKisetu.Rows(cbo季節From.SelectedIndex)
    ' "###0" writes the code with no padding, for example 7 as "7" and 0 as "0".
    txt季節From.Text = Format(CInt(drwKisetu("CD")), "###0")
    lbl季節NmFrom.Text = CStr(drwKisetu("NM"))
    ' With copying enabled, a combo pick fills the To side at once, without the Enter and
    ' LostFocus path.
    If gudt項目Data(C_季節).mintCopyFlag = 1 Then
      txt季節To.Text = txt季節From.Text
      lbl季節NmTo.Text = lbl季節NmFrom.Text
    End If
  End Sub

  Private Sub cbo季節To_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cbo季節To.SelectionChangeCommitted
    Dim drwKisetu As DataRow
    drwKisetu = gdtbKisetu.Rows(cbo季節To.SelectedIndex)
    txt季節To.Text = Format(CInt(drwKisetu("CD")), "###0")
    lbl季節NmTo.Text = CStr(drwKisetu("NM"))
  End Sub

  Public Sub Sub季節自由選択()
    Dim Frm As Frm季節選択.mFrm季節選択
    Dim i As Integer

    ' Same flow as the supplier dialog but without a group range, and with no flag test of its
    ' own; callers open it only for flags 10 and 11.
    Frm = gFrm季節選択
    Frm.gobjcommDB = gobjCommDB
    Frm.mint季節選択 = gudt項目Data(C_季節).mintFlag
    Frm.mstr名称 = Replace(Replace(lbl季節.Text, "*", ""), ":", "")
    Frm.mintKisetu_S = CInt(gudt項目Data(C_季節).mlngInitFrom)
    Frm.mintKisetu_E = CInt(gudt項目Data(C_季節).mlngInitTo)
    Frm.gobjcommDB.mbln起動終了No_Log = True
    Frm.ShowDialog()

    If (Frm.mblnOutFlag = True) Then
      Dim strNM As String = ""

      For i = 0 To Frm.mintKisetu_Max - 1
        If (Frm.mudtKISETU_SET(i).blnSEL = True) Then
          strNM = strNM & Frm.mudtKISETU_SET(i).strNM.Trim & ","
        End If
      Next i
      ' The comma-joined selection, trailing comma included, is shown in the From name label.
      lbl季節NmFrom.Text = strNM
    End If
    Call Me.SelectNextControl(txt季節Free, True, True, True, True)
    Frm = Nothing
  End Sub

  Private Sub txt年月日From_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt年月日From.DoubleClick
    ' The hidden calendar mcl_NotUse is set to the box's date before subタグ処理. Text that is not a
    ' date is replaced first by gintSTART_Date, formatted with slashes before its last four and
    ' last two digits.
    If IsDate(txt年月日From.Text) Then
      mcl_NotUse.SelectionEnd = CDate(txt年月日From.Text)
    Else
      txt年月日From.Text = Format(gintSTART_Date, "0000/00/00")
      mcl_NotUse.SelectionEnd = CDate(txt年月日From.Text)
    End If
    subタグ処理()
  End Sub

  Private Sub txt年月日From_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt年月日From.LostFocus
    mblnERR_On = False '値が異常の時

    mconCONTROL = Me.ActiveControl

    If mblnChk_Cancel = True Or txt年月日From.NnsErrValue Then
      GoTo LostFoucs_Exit
    End If

    ' A blank date is refilled with the start date and focus is put back on the From box.
    If txt年月日From.Text = Nothing Then
      txt年月日From.Text = Format(gintSTART_Date, "0000/00/00")
      txt年月日From.Focus()
      mblnERR_On = True 'これを入れないと底が抜ける
    Else
      mblnERR_On = False 'これを入れないと底が抜ける
    End If

    If mblnFromTo = True Then
      txt年月日To.Text = txt年月日From.Text
      lbl年月日NmTo.Text = lbl年月日NmFrom.Text
    End If

    mblnFromTo = False

LostFoucs_Exit:
    mblnChk_Cancel = False
    If txt年月日From.NnsErrValue = True Then mblnChk_Cancel = True

  End Sub

  Private Sub txt年月日From_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txt年月日From.KeyDown
    If gudt項目Data(C_年月日).mintCopyFlag = 1 Then
      If e.KeyCode = Keys.Enter Then
        If (txt年月日From.Text() = Nothing) Then
          Exit Sub
        End If
        ' Slashes are removed and the rest is read as one number, so "0000/00/00" gives 0 and
        ' requests no copy.
        If CInt(Replace(txt年月日From.Text(), "/", "")) = 0 Then
          Exit Sub
        End If

        mblnFromTo = True
      End If
    End If
  End Sub

  Private Sub txt年月日To_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt年月日To.LostFocus
    mblnERR_On = False '値が異常の時
    mconCONTROL = Me.ActiveControl

    If mblnChk_Cancel = True Or txt年月日To.NnsErrValue Then
      GoTo LostFoucs_Exit
    End If

    If txt年月日To.Text = Nothing Then
      txt年月日To.Text = Format(gintSTART_Date, "0000/00/00")
      txt年月日To.Focus()
      mblnERR_On = True 'これを入れないと底が抜ける
    Else
      mblnERR_On = False 'これを入れないと底が抜ける
    End If

    ' Removing the slashes turns zero-padded year/month/day text into integers whose numeric order
    ' matches date order, which lets one integer comparison detect From later than To.
    If CInt(Replace(txt年月日From.Text(), "/", "")) > CInt(Replace(txt年月日To.Text(), "/", "")) Then
      Dim objCommonDB As clsCommDB.mclsCommDB
      objCommonDB = gobjCommDB
      If (objCommonDB.FncGET_MSG(16, 16)) Then
        CntFP.mcntFPstrMsg = objCommonDB.mstrMsg_1
      End If
      CntFP.cntsubFP_Disp(5)
      txt年月日To.Focus()
      mblnERR_On = True '値が異常の時
      objCommonDB = Nothing
    Else
      CntFP.mcntFPstrMsg = ""
      CntFP.cntsubFP_Disp(5)
      mblnERR_On = False '値が異常の時
    End If

' The range check runs only when the cancel and error checks pass; the cancel flag is then
' recomputed from this box's error state.
LostFoucs_Exit:

    mblnChk_Cancel = False
    If txt年月日To.NnsErrValue = True Then mblnChk_Cancel = True
  End Sub

  Private Sub txt年月日to_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt年月日To.DoubleClick
    If IsDate(txt年月日To.Text) Then
      mcl_NotUse.SelectionEnd = CDate(txt年月日To.Text)
    Else
      txt年月日To.Text = Format(gintSTART_Date, "0000/00/00")
      mcl_NotUse.SelectionEnd = CDate(txt年月日To.Text)
    End If
    subタグ処理()
  End Sub

  Private Sub lbl年月日_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lbl年月日.MouseClick

    ' When the To box is in use, the calendar is preset from the From date, or from the start date
    ' when From is not a valid date, before the tag action runs.
    If gudt項目Data(C_年月日).mintToTxtFlag = 1 Then
    Else
      If IsDate(txt年月日From.Text) Then
        mcl_NotUse.SelectionEnd = CDate(txt年月日From.Text)
      Else
        mcl_NotUse.SelectionEnd = CDate(Format(gintSTART_Date, "0000/00/00"))
      End If
      Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
      Me.ActiveControl.Tag = C_年月日F
      subタグ処理()
      conFocus.Tag = objTag
    End If

  End Sub

  ''' <summary>
  ''' A click on either date combo goes straight to the shared tag action.
  ''' </summary>
  Private Sub cbo年月日From_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cbo年月日From.Click
    subタグ処理()
  End Sub

  Private Sub cbo年月日To_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cbo年月日To.Click
    subタグ処理()
  End Sub

  '''=========================================================
  ''' <summary>店舗１名称を取得します</summary>
  ''' <remarks>該当がない場合は ”” を返す</remarks>
  Public Function fncTenpo1_Nm_Get(ByVal intCd As Integer) As String
    Dim objKey(0) As Object
    Dim drwFind As DataRow

    fncTenpo1_Nm_Get = ""
    ' Any positive store flag enables the lookup, including free-selection values 10 and 11,
    ' unlike the season lookup's exact 1.
    If gudt項目Data(C_店舗１).mintFlag > 0 Then
      objKey(0) = intCd
      drwFind = gdtbTenpo.Rows.Find(objKey)
      If drwFind Is Nothing Then Exit Function
      fncTenpo1_Nm_Get = drwFind("NM").ToString
    End If
  End Function

  Private Sub txt店舗１From_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt店舗１From.DoubleClick
    subタグ処理()
  End Sub

  Private Sub txt店舗１From_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt店舗１From.LostFocus
    mblnERR_On = False '値が異常の時
    mconCONTROL = Me.ActiveControl

    If mblnChk_Cancel = True Or txt店舗１From.NnsErrValue Then
      GoTo LostFoucs_Exit
    End If

    If txt店舗１From.Text = Nothing Then
      txt店舗１From.Text = gudt項目Data(C_店舗１).mlngInitFrom
      ' The box text is converted implicitly to the Integer parameter, so a non-numeric value
      ' raises an exception.
      lbl店舗１NmFrom.Text = fncTenpo1_Nm_Get(txt店舗１From.Text)
      mblnERR_On = True 'これを入れないと底が抜ける
    Else
      lbl店舗１NmFrom.Text = fncTenpo1_Nm_Get(txt店舗１From.Text)
    End If

    If mblnFromTo = True Then
      txt店舗１To.Text = txt店舗１From.Text
      lbl店舗１NmTo.Text = lbl店舗１NmFrom.Text
    End If

LostFoucs_Exit:
    mblnFromTo = False

    mblnChk_Cancel = False
    If txt店舗１From.NnsErrValue = True Then mblnChk_Cancel = True
  End Sub

  Private Sub txt店舗１To_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt店舗１To.DoubleClick
    subタグ処理()
  End Sub

  Private Sub txt店舗１To_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt店舗１To.LostFocus
    Dim objCommonDB As clsCommDB.mclsCommDB

    mblnERR_On = False '値が異常の時
    mconCONTROL = Me.ActiveControl

    If mblnChk_Cancel = True Or txt店舗１To.NnsErrValue Then
      GoTo LostFoucs_Exit
    End If

    If txt店舗１To.Text = Nothing Then
      txt店舗１To.Text = gudt項目Data(C_店舗１).mlngInitTo
      lbl店舗１NmTo.Text = fncTenpo1_Nm_Get(txt店舗１To.Text)
      ' Unlike the 品番 and 季節 To boxes, a refilled store To box also takes focus back.
      txt店舗１To.Focus()
      mblnERR_On = True 'これを入れないと底が抜ける
    Else
      lbl店舗１NmTo.Text = fncTenpo1_Nm_Get(txt店舗１To.Text)
    End If

    ' Same order check as the season row: From 12 and To 4 shows message 16,16 and returns focus
    ' to To, and a valid range clears the message.
    If CInt(txt店舗１From.Text) > CInt(txt店舗１To.Text) Then
      objCommonDB = gobjCommDB
      If (objCommonDB.FncGET_MSG(16, 16)) Then
        CntFP.mcntFPstrMsg = objCommonDB.mstrMsg_1
      End If
      CntFP.cntsubFP_Disp(5)
      txt店舗１To.Focus()
      mblnERR_On = True '値が異常の時
      objCommonDB = Nothing
    Else
      CntFP.mcntFPstrMsg = ""
      CntFP.cntsubFP_Disp(5)
      mblnERR_On = False '値が異常の時
    End If

LostFoucs_Exit:
    mblnChk_Cancel = False
    If txt店舗１To.NnsErrValue = True Then mblnChk_Cancel = True
  End Sub

  Private Sub txt店舗１From_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txt店舗１From.KeyDown
    If gudt項目Data(C_店舗１).mintCopyFlag = 1 Then
      If e.KeyCode = Keys.Enter Then
        If txt店舗１From.Text() = Nothing Then
          Exit Sub
        End If
        If txt店舗１From.Text() = "0" Then
          Exit Sub
        End If
        mblnFromTo = True
      End If
    End If
  End Sub

  Private Sub lbl店舗１_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lbl店舗１.MouseClick
    ' Flags 10 and 11 open the store free-selection dialog; otherwise the tag action runs only
    ' when ToTxtFlag is 0.
    If gudt項目Data(C_店舗１).mintFlag = 10 Or gudt項目Data(C_店舗１).mintFlag = 11 Then
      Call Sub店舗１自由選択()
    Else
      If gudt項目Data(C_店舗１).mintToTxtFlag = 0 Then
        Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
        Me.ActiveControl.Tag = C_店舗１F
        subタグ処理()
        conFocus.Tag = objTag
      End If
    End If
  End Sub

  Private Sub cbo店舗１From_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cbo店舗１from.DropDown
    Me.cbo店舗１from.SetBounds(gudt項目Data(C_店舗１).mintPosX + C_Left_A, gudt項目Data(C_店舗１).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
    Me.cbo店舗１from.MaxDropDownItems = 10
  End Sub

  Private Sub cbo店舗１From_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles cbo店舗１from.DropDownClosed
    Me.cbo店舗１from.SetBounds(gudt項目Data(C_店舗１).mintPosX + C_Left_B, gudt項目Data(C_店舗１).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
    Me.cbo店舗１from.Refresh()
    txt店舗１To.Focus()
  End Sub

  Private Sub cbo店舗１To_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cbo店舗１To.DropDown
    Me.cbo店舗１To.SetBounds(gudt項目Data(C_店舗１).mintPosX + C_Left_D, gudt項目Data(C_店舗１).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
    Me.cbo店舗１To.MaxDropDownItems = 10
  End Sub

  Private Sub cbo店舗１To_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles cbo店舗１To.DropDownClosed
    Me.cbo店舗１To.SetBounds(gudt項目Data(C_店舗１).mintPosX + C_Left_E, gudt項目Data(C_店舗１).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
    Me.cbo店舗１To.Refresh()
    txt店舗１To.Focus()
    Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
  End Sub

  Private Sub cbo店舗１From_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cbo店舗１from.SelectionChangeCommitted
    Dim drwTENPO As DataRow
    ' The row is picked by position in gdtbTenpo, so combo order must match table order. Codes are
    ' written with format "####0", which adds no padding.
    drwTENPO = gdtbTenpo.Rows(cbo店舗１from.SelectedIndex)
    txt店舗１From.Text = Format(CInt(drwTENPO("CD")), "####0")
    lbl店舗１NmFrom.Text = CStr(drwTENPO("NM"))

    ' With copying enabled the To side follows the From pick immediately.
    If gudt項目Data(C_店舗１).mintCopyFlag = 1 Then
      txt店舗１To.Text = txt店舗１From.Text
      lbl店舗１NmTo.Text = lbl店舗１NmFrom.Text
    End If
  End Sub

  Private Sub cbo店舗１To_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cbo店舗１To.SelectionChangeCommitted
    Dim drwTENPO As DataRow
    drwTENPO = gdtbTenpo.Rows(cbo店舗１To.SelectedIndex)
    txt店舗１To.Text = Format(CInt(drwTENPO("CD")), "####0")
    lbl店舗１NmTo.Text = CStr(drwTENPO("NM"))
  End Sub

End Class
