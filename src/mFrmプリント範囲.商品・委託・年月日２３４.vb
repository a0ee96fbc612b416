' Handles the print-range form's From/To entry fields for product codes, 委託 codes and dates 2 to
' 4, and fills the department range from the classification range. Each From field's LostFocus
' replaces an empty entry with a default. It copies the value to the To field when a copy
' condition holds. Each To field's LostFocus checks From against To, shows message 16,16 through
' CntFP and returns focus when From is greater. mblnChk_Cancel, mblnFromTo, mblnERR_On and
' mconCONTROL are shared by all handlers, so the order in which focus leaves the fields decides
' which checks run. Double-clicks, label clicks and combo clicks all end in subタグ処理.
Option Strict Off
Option Explicit On

Imports clsBUMON
Imports clsSIIRE
Imports clsMAKER
Imports clsSYOHN
Imports clsCommDB
Imports clsTENPO
Imports clsBUNRI
Imports clsREGMF
Imports clsSYSTM
Imports clsTANTO
Imports clsDBNRI
Imports clsKMF
Imports clsCLASS
Imports clsSNAME
Imports clsHINBAN


Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    '--- add 2004/02/18 ----------------------------------------
    Private Sub SubBUNRI_To_BUMON_From()
        Dim int部門CD As Integer


        ' A From classification of 0 skips the lookup, so the department From text and name stay
        ' as they were.
        If CInt(txt分類From.Text) <> 0 Then   'UPD 2017/09/05
            int部門CD = gobjBumon.FncBUNRI_From_Get(gintIni会社, txt分類From.Text)
            ' Only a non-negative department code is written back. Format "#0" turns 12 into "12"
            ' and 0 into "0"; a negative result leaves both department fields untouched.
            If int部門CD >= 0 Then
                txt部門From.Text = Format(int部門CD, "#0")
                lbl部門NmFrom.Text = fncBumon_Nm_Get(int部門CD)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Mirrors the From routine for the upper bound: a To classification of 9999 skips the lookup,
    ''' and any other value fills the department To field from FncBUNRI_To_Get.
    ''' </summary>
    Private Sub SubBUNRI_To_BUMON_To()
        Dim int部門CD As Integer

        If CInt(txt分類To.Text) <> 9999 Then   'UPD 2017/09/05
            int部門CD = gobjBumon.FncBUNRI_To_Get(gintIni会社, txt分類To.Text)
            If int部門CD >= 0 Then
                txt部門To.Text = Format(int部門CD, "#0")
                lbl部門NmTo.Text = fncBumon_Nm_Get(int部門CD)
            End If
        End If


    End Sub


#Region "商品コードTextBox変更イベント      Add 2001/08/09"


    ''' <summary>
    ''' Returns the product name for lngCd, or an empty string when no lookup succeeds. The store
    ''' that supplies the name depends on gintIni処理店舗 and on the store range the user entered.
    ''' </summary>
    Public Function fncSyohn_Nm_Get(ByVal lngCd As Long) As String
        Dim objSyohn As clsSYOHN.mclsSYOHN
        Dim strNm As String

        strNm = ""
        objSyohn = gobjSyohn
        objSyohn.mintKaisya = gintIni会社   'ADD 2004/03/16

        ' With gintIni処理店舗 equal to 99999, the name source depends on the store range. Any other
        ' value reads the name from the store in txt店舗From.
        If gintIni処理店舗 = 99999 Then

            ' Example: stores 3 to 3 with store flag 1 reads store 3 through fncSyohn_Check.
            ' Stores 3 to 5, or a flag other than 1, falls to the store-0 record below.
            If CInt(txt店舗From.Text) = CInt(txt店舗To.Text) And gudt項目Data(C_店舗).mintFlag = 1 Then
                '単一店舗の場合
                objSyohn.mintTenpo = txt店舗From.Text
                objSyohn.mlngCd = lngCd
                If objSyohn.fncSyohn_Check Then
                    strNm = objSyohn.mstrSyohn_Name
                End If
            Else
                '複数店舗選択している場合は本部商品から取る

                'ADD 2017/05/24 ----------------------------------------------------------------
                objSyohn.sub商品_Clear_All()
                ' Record 0 is cleared first and then keyed by company, store 0 and the code, so
                ' fnc商品_get reads that single record and the name comes back in mstrNM.
                objSyohn.mudtSYOHN(0).mintKAISYA = gintIni会社
                objSyohn.mudtSYOHN(0).mintTENPO = 0
                objSyohn.mudtSYOHN(0).mlngCD = lngCd
                If objSyohn.fnc商品_get Then
                    strNm = objSyohn.mudtSYOHN(0).mstrNM
                End If
                'ADD 2017/05/24 ----------------------------------------------------------------
            End If
        Else
            '選択された店舗から取る
            objSyohn.mintTenpo = txt店舗From.Text
            objSyohn.mlngCd = lngCd
            If objSyohn.fncSyohn_Check Then
                strNm = objSyohn.mstrSyohn_Name
            End If
        End If

        objSyohn = Nothing
        ' strNm is set only when fncSyohn_Check or fnc商品_get returns True, so a failed lookup
        ' yields "" and the label goes blank.
        fncSyohn_Nm_Get = strNm

    End Function
#End Region

#Region "商品Fromタグ位置"
    Private Sub txt商品From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt商品From.DoubleClick
        subタグ処理()
    End Sub
#End Region

    Private Sub txt商品From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt商品From.LostFocus

        ' Starts each exit with no error. Only the empty-field default below sets mblnERR_On True.
        mblnERR_On = False
        ' Records the control that now has focus, which is the one the user moved to, not this
        ' text box.
        mconCONTROL = Me.ActiveControl
        ' Checks are skipped when the previous field's LostFocus left mblnChk_Cancel set, or when
        ' this field reports NnsErrValue.
        If Not (mblnChk_Cancel = True Or txt商品From.NnsErrValue) Then
            If txt商品From.Text = Nothing Then
                ' An empty field takes the configured initial From code, and the name label is
                ' refreshed for that code.
                txt商品From.Text = gudt項目Data(C_商品).mlngInitFrom
                lbl商品NmFrom.Text = fncSyohn_Nm_Get(txt商品From.Text)
                mblnERR_On = True   'ADD 2005/03/16
            Else
                ' A typed code is first handed to gobjJAN管理.mlngInJAN, and the message area is
                ' cleared, before the name lookup runs.
                gobjJAN管理.mlngInJAN = txt商品From.Text
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(5)
                lbl商品NmFrom.Text = fncSyohn_Nm_Get(txt商品From.Text)
            End If

            ' mblnFromTo is set only by the Enter handling in KeyDown, so the code and name are
            ' copied to the To side only after Enter.
            If mblnFromTo Then
                txt商品To.Text = txt商品From.Text
                lbl商品NmTo.Text = lbl商品NmFrom.Text
            End If

            ' Reset after each exit so that one Enter copies only once.
            mblnFromTo = False
        End If
        ' Passes the state on to the next LostFocus: if this field still holds an error value, the
        ' next field's handler skips its checks once and then clears the flag.
        mblnChk_Cancel = False
        If txt商品From.NnsErrValue Then
            mblnChk_Cancel = True
        End If

    End Sub
#Region "商品Toタグ位置"
    Private Sub txt商品To_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt商品To.DoubleClick
        subタグ処理()
    End Sub
#End Region

    Private Sub txt商品To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt商品To.LostFocus

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl
        If Not (mblnChk_Cancel = True Or txt商品To.NnsErrValue) Then
            If txt商品To.Text = Nothing Then
                ' An empty To takes the configured initial To code and its name.
                txt商品To.Text = gudt項目Data(C_商品).mlngInitTo     'UPD 2010/03/04
                lbl商品NmTo.Text = fncSyohn_Nm_Get(txt商品To.Text)
                mblnERR_On = True   'ADD 2005/03/16
            Else
                gobjJAN管理.mlngInJAN = txt商品To.Text
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(5)
                lbl商品NmTo.Text = fncSyohn_Nm_Get(txt商品To.Text)
            End If

            ' From and To are compared as Long. From 500 with To 200 shows message 16,16, keeps
            ' focus on To and sets mblnERR_On. Otherwise the message is cleared and mblnERR_On
            ' goes back to False, which also drops the True set by a default fill.
            If CLng(txt商品From.Text) > CLng(txt商品To.Text) Then
                Dim clsCommDB As clsCommDB.mclsCommDB = gobjCommDB
                ' The message text is replaced only when FncGET_MSG returns True. Otherwise
                ' cntsubFP_Disp(5) shows whatever mcntFPstrMsg already holds.
                If clsCommDB.FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = clsCommDB.mstrMsg_1
                Call CntFP.cntsubFP_Disp(5)
                txt商品To.Focus()
                mblnERR_On = True
                clsCommDB = Nothing
            Else
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(5)
                mblnERR_On = False
            End If
        End If
        mblnChk_Cancel = False
        If txt商品To.NnsErrValue Then
            mblnChk_Cancel = True
        End If

    End Sub

    Private Sub txt商品From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt商品From.KeyDown
        ' Arms the From-to-To copy only when the item's copy flag is 1, the key is Enter, and the
        ' text is neither empty nor "0".
        If gudt項目Data(C_商品).mintCopyFlag = 1 AndAlso e.KeyCode = Keys.Enter AndAlso txt商品From.Text <> Nothing AndAlso txt商品From.Text <> "0" Then
            mblnFromTo = True
        End If
    End Sub

    Private Sub lbl商品_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl商品.MouseClick
        If gudt項目Data(C_商品).mintToTxtFlag <> 1 Then
            ' The active control's Tag is saved here and restored after subタグ処理, so the label can
            ' run tag processing as C_商品F without changing the focused control for good.
            Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
            Me.ActiveControl.Tag = C_商品F   'UPD 2010/03/04
            subタグ処理()
            conFocus.Tag = objTag
        End If
    End Sub

    ''' <summary>
    ''' The list is rebuilt on every drop-down from subgdtbSyohn_Nm_Get条件 and subGdtbSyohn_To_cbo商品.
    ''' The combo is then widened to C_ComboBoxWidth at offset C_Left_A, showing up to 10 rows.
    ''' </summary>
    Private Sub cbo商品From_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cbo商品From.DropDown
        subgdtbSyohn_Nm_Get条件()
        subGdtbSyohn_To_cbo商品()
        Cbo商品From.SetBounds(gudt項目Data(C_商品).mintPosX + C_Left_A, gudt項目Data(C_商品).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        Cbo商品From.MaxDropDownItems = 10
    End Sub

    Private Sub cbo商品From_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cbo商品From.DropDownClosed
        ' Restores the narrow width at offset C_Left_B, then sends focus to the To code.
        Cbo商品From.SetBounds(gudt項目Data(C_商品).mintPosX + C_Left_B, gudt項目Data(C_商品).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        Cbo商品From.Refresh()
        txt商品To.Focus()
    End Sub

    Private Sub cbo商品To_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo商品To.DropDown
        subgdtbSyohn_Nm_Get条件()
        subGdtbSyohn_To_cbo商品()
        cbo商品To.SetBounds(gudt項目Data(C_商品).mintPosX + C_Left_D, gudt項目Data(C_商品).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo商品To.MaxDropDownItems = 10
    End Sub

    Private Sub cbo商品To_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo商品To.DropDownClosed
        cbo商品To.SetBounds(gudt項目Data(C_商品).mintPosX + C_Left_E, gudt項目Data(C_商品).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        ' After the width is restored, focus is set on txt商品To. SelectNextControl then moves on
        ' from the active control in tab order.
        cbo商品To.Refresh()

        '--- add 2004/03/11 --------------------------------------
        txt商品To.Focus()
        '--- add 2004/03/11 --------------------------------------

        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

    End Sub

    Private Sub cbo商品From_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cbo商品From.SelectionChangeCommitted
        Dim drw商品 As DataRow
        If Cbo商品From.SelectedIndex < 0 Then Exit Sub
        ' The selected index is used directly as a gdtbSyohn row index, so the combo items must
        ' stay in the same order as the table rows.
        drw商品 = gdtbSyohn.Rows(Cbo商品From.SelectedIndex)
        ' The "################0" format prints the code with no separators or leading zeros:
        ' 4901234567890 stays "4901234567890" and 0 gives "0".
        txt商品From.Text = Format(CLng(drw商品("CD")), "################0")
        lbl商品NmFrom.Text = CStr(drw商品("NM"))

        ' Unlike the text box, a combo pick copies to the To side at once whenever the copy flag
        ' is 1, without needing Enter.
        If gudt項目Data(C_商品).mintCopyFlag = 1 Then
            txt商品To.Text = txt商品From.Text
            lbl商品NmTo.Text = lbl商品NmFrom.Text
        End If
    End Sub

    Private Sub cbo商品To_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo商品To.SelectionChangeCommitted
        Dim drw商品 As DataRow
        If cbo商品To.SelectedIndex < 0 Then Exit Sub
        ' Uses the same index-to-row mapping as the From combo. No copy back to From takes place.
        drw商品 = gdtbSyohn.Rows(cbo商品To.SelectedIndex)
        txt商品To.Text = Format(CLng(drw商品("CD")), "################0")
        lbl商品NmTo.Text = CStr(drw商品("NM"))
    End Sub

#Region "本部商品コードTextBox変更イベント      Add 2001/08/09"
    ''' <summary>
    ''' Unlike the product fields, this From field has no name lookup and no Enter requirement. Any
    ''' non-zero value is copied to To whenever the copy flag is 1.
    ''' </summary>
    Private Sub txt委託From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt委託From.LostFocus

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl
        If Not (mblnChk_Cancel = True Or txt委託From.NnsErrValue) Then
            If txt委託From.Text = Nothing Then
                'ADD 2017/09/05 START --------------------------------------------------------------------------
                txt委託From.Text = gudt項目Data(C_委託).mlngInitFrom
                ' Set only when the default was filled in. mblnFromTo is cleared below, but this
                ' handler never reads it.
                mblnERR_On = True   'ADD 2005/03/16
                'ADD 2017/09/05 E N D --------------------------------------------------------------------------

            End If


            'ADD 2017/09/05 START --------------------------------------------------------------------------
            If CInt(txt委託From.Text) <> 0 Then
                ' A From of 0 is never copied, so To keeps its own value.
                If gudt項目Data(C_委託).mintCopyFlag = 1 Then
                    txt委託To.Text = txt委託From.Text
                End If
            End If
            'ADD 2017/09/05 E N D --------------------------------------------------------------------------

            mblnFromTo = False
        End If
        mblnChk_Cancel = False
        If txt委託From.NnsErrValue Then
            mblnChk_Cancel = True
        End If

    End Sub

    Private Sub txt委託To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt委託To.LostFocus

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl
        If Not (mblnChk_Cancel = True Or txt委託To.NnsErrValue) Then
            If txt委託To.Text = Nothing Then
                'ADD 2017/09/05 START --------------------------------------------------------------------------
                txt委託To.Text = gudt項目Data(C_委託).mlngInitTo     'UPD 2010/03/04
                mblnERR_On = True   'ADD 2005/03/16
            End If

            ' Compared as Integer. From 30 with To 12 shows message 16,16 and keeps focus on To;
            ' otherwise the message and error flag are cleared.
            If CInt(txt委託From.Text) > CInt(txt委託To.Text) Then
                Dim clsCommDB As clsCommDB.mclsCommDB = gobjCommDB
                If clsCommDB.FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = clsCommDB.mstrMsg_1
                Call CntFP.cntsubFP_Disp(5)
                txt委託To.Focus()
                mblnERR_On = True
                clsCommDB = Nothing
            Else
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(5)
                mblnERR_On = False
            End If
        End If
        mblnChk_Cancel = False
        If txt委託To.NnsErrValue Then
            mblnChk_Cancel = True
        End If
        'ADD 2017/09/05 E N D --------------------------------------------------------------------------
    End Sub
#End Region


    '------------日付-------------
#Region "日付２Fromコピー     Add 2011/08/25"
    ''' <summary>
    ''' A valid date becomes the SelectionEnd of mcl_NotUse. Otherwise the text is replaced by
    ''' gintSTART_Date in "0000/00/00" form, so 12345678 becomes "1234/56/78". Tag processing then
    ''' runs.
    ''' </summary>
    Private Sub txt年月日２From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日２From.DoubleClick
        '追加
        If IsDate(txt年月日２From.Text) = True Then
            mcl_NotUse.SelectionEnd = txt年月日２From.Text
        Else
            txt年月日２From.Text = Format(gintSTART_Date, "0000/00/00")
            mcl_NotUse.SelectionEnd = txt年月日２From.Text
        End If

        subタグ処理()
    End Sub

    ''' <summary>
    ''' Same flow as the product From field, but an empty date takes gintSTART_Date and focus is
    ''' pulled back into the field.
    ''' </summary>
    Private Sub txt年月日２From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日２From.LostFocus

        mblnERR_On = False      '2014/09/05 個別対応 Add
        mconCONTROL = Me.ActiveControl
        If Not (mblnChk_Cancel = True Or txt年月日２From.NnsErrValue) Then
            If txt年月日２From.Text = Nothing Then
                txt年月日２From.Text = Format(gintSTART_Date, "0000/00/00")
                txt年月日２From.Focus()
                mblnERR_On = True   '2014/09/05 個別対応 Add
            Else
                mblnERR_On = False  '2014/09/05 個別対応 Add
            End If

            If mblnFromTo Then
                txt年月日２To.Text = txt年月日２From.Text
                ' The From name label is copied along with the date.
                lbl年月日２NmTo.Text = lbl年月日２NmFrom.Text
            End If

            mblnFromTo = False
        End If
        mblnChk_Cancel = False
        If txt年月日２From.NnsErrValue Then
            mblnChk_Cancel = True
        End If

    End Sub

    Private Sub txt年月日２From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt年月日２From.KeyDown
        ' Slashes are removed before the zero test, so "0000/00/00" gives 0 and does not arm the
        ' copy.
        If gudt項目Data(C_年月日２).mintCopyFlag = 1 AndAlso e.KeyCode = Keys.Enter AndAlso txt年月日２From.Text <> Nothing AndAlso CInt(Replace(txt年月日２From.Text, "/", "")) <> 0 Then
            mblnFromTo = True
        End If
    End Sub
    Private Sub txt年月日２To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日２To.LostFocus

        mblnERR_On = False      '2014/09/05 個別対応 Add
        mconCONTROL = Me.ActiveControl
        If Not (mblnChk_Cancel = True Or txt年月日２To.NnsErrValue) Then
            If txt年月日２To.Text = Nothing Then
                txt年月日２To.Text = Format(gintSTART_Date, "0000/00/00")
                txt年月日２To.Focus()
                mblnERR_On = True   '2014/09/05 個別対応 Add
            Else
                mblnERR_On = False  '2014/09/05 個別対応 Add
            End If
            ' Slashes are removed and the digits compared as Integer. Because the text is
            ' year/month/day, numeric order follows date order: "1234/05/06" gives 12340506, which
            ' is less than 12341101 from "1234/11/01", so that pair passes.
            If CInt(Replace(txt年月日２From.Text, "/", "")) > CInt(Replace(txt年月日２To.Text, "/", "")) Then
                Dim clsCommDB As clsCommDB.mclsCommDB = gobjCommDB
                If clsCommDB.FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = clsCommDB.mstrMsg_1
                Call CntFP.cntsubFP_Disp(5)
                txt年月日２To.Focus()
                mblnERR_On = True
                clsCommDB = Nothing
            Else
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(5)
                mblnERR_On = False
            End If
        End If
        mblnChk_Cancel = False
        If txt年月日２To.NnsErrValue Then
            mblnChk_Cancel = True
        End If

    End Sub
#End Region

#Region "日付2Toコピー     Add 2011/08/25"

    ''' <summary>
    ''' Does for the To date what the From double-click does: a valid date goes to the calendar, and
    ''' an invalid one is reset to gintSTART_Date first.
    ''' </summary>
    Private Sub txt年月日２to_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日２To.DoubleClick
        '追加
        If IsDate(txt年月日２To.Text) = True Then
            mcl_NotUse.SelectionEnd = txt年月日２To.Text
        Else
            txt年月日２To.Text = Format(gintSTART_Date, "0000/00/00")
            mcl_NotUse.SelectionEnd = txt年月日２To.Text
        End If

        subタグ処理()
    End Sub
#End Region
    ''' <summary>
    ''' Like the product label, this sets the calendar's selection and the Tag, then calls
    ''' subタグ処理.
    ''' </summary>
    Private Sub lbl年月日２_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl年月日２.MouseClick

        ' When the From date is not valid, the calendar gets gintSTART_Date but the text box is
        ' left unchanged, unlike the double-click handlers.
        If gudt項目Data(C_年月日２).mintToTxtFlag <> 1 Then
            If IsDate(txt年月日２From.Text) = True Then
                mcl_NotUse.SelectionEnd = txt年月日２From.Text
            Else
                mcl_NotUse.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
            End If
            Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
            Me.ActiveControl.Tag = C_年月日２F   'UPD 2010/03/04
            subタグ処理()
            conFocus.Tag = objTag
        End If
    End Sub

    ''' <summary>
    ''' Combo clicks go straight to tag processing, with no date check or calendar setup.
    ''' </summary>
    Private Sub cbo年月日２From_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo年月日２From.Click
        subタグ処理()
    End Sub

    Private Sub cbo年月日２To_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo年月日２To.Click
        subタグ処理()
    End Sub
#Region "日付３Fromコピー     Add 2011/08/25"
    ''' <summary>
    ''' Date 3 repeats the date 2 logic field for field: double-click seeding, empty default,
    ''' Enter-armed copy and the slash-free range check.
    ''' </summary>
    Private Sub txt年月日３From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日３From.DoubleClick

        '追加
        If IsDate(txt年月日３From.Text) = True Then
            mcl_NotUse.SelectionEnd = txt年月日３From.Text
        Else
            txt年月日３From.Text = Format(gintSTART_Date, "0000/00/00")
            mcl_NotUse.SelectionEnd = txt年月日３From.Text
        End If

        subタグ処理()
    End Sub

    ''' <summary>
    ''' An empty date 3 From becomes gintSTART_Date with focus kept here. The copy to To, including
    ''' the name label, happens only when KeyDown set mblnFromTo.
    ''' </summary>
    Private Sub txt年月日３From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日３From.LostFocus

        mblnERR_On = False      '2014/09/05 個別対応 Add
        mconCONTROL = Me.ActiveControl
        If Not (mblnChk_Cancel = True Or txt年月日３From.NnsErrValue) Then
            If txt年月日３From.Text = Nothing Then
                txt年月日３From.Text = Format(gintSTART_Date, "0000/00/00")
                txt年月日３From.Focus()
                mblnERR_On = True   '2014/09/05 個別対応 Add
            Else
                mblnERR_On = False  '2014/09/05 個別対応 Add

            End If

            If mblnFromTo Then
                txt年月日３To.Text = txt年月日３From.Text
                lbl年月日３NmTo.Text = lbl年月日３NmFrom.Text
            End If
            mblnFromTo = False
        End If
        mblnChk_Cancel = False
        If txt年月日３From.NnsErrValue Then
            mblnChk_Cancel = True
        End If

    End Sub

    Private Sub txt年月日３From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt年月日３From.KeyDown
        ' The copy is armed only by Enter with copy flag 1 and a non-zero slash-free value.
        If gudt項目Data(C_年月日３).mintCopyFlag = 1 AndAlso e.KeyCode = Keys.Enter AndAlso txt年月日３From.Text <> Nothing AndAlso CInt(Replace(txt年月日３From.Text, "/", "")) <> 0 Then
            mblnFromTo = True
        End If
    End Sub
    Private Sub txt年月日３To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日３To.LostFocus

        mblnERR_On = False      '2014/09/05 個別対応 Add
        mconCONTROL = Me.ActiveControl
        If Not (mblnChk_Cancel = True Or txt年月日３To.NnsErrValue) Then
            If txt年月日３To.Text = Nothing Then
                txt年月日３To.Text = Format(gintSTART_Date, "0000/00/00")
                txt年月日３To.Focus()
                mblnERR_On = True   '2014/09/05 個別対応 Add
            Else
                mblnERR_On = False  '2014/09/05 個別対応 Add
            End If
            ' The same numeric yyyymmdd comparison as date 2; a reversed range keeps focus on the
            ' date 3 To field.
            If CInt(Replace(txt年月日３From.Text, "/", "")) > CInt(Replace(txt年月日３To.Text, "/", "")) Then
                Dim clsCommDB As clsCommDB.mclsCommDB = gobjCommDB
                If clsCommDB.FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = clsCommDB.mstrMsg_1
                Call CntFP.cntsubFP_Disp(5)
                txt年月日３To.Focus()
                mblnERR_On = True
                clsCommDB = Nothing
            Else
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(5)
                mblnERR_On = False
            End If
        End If
        mblnChk_Cancel = False
        If txt年月日３To.NnsErrValue Then
            mblnChk_Cancel = True
        End If

    End Sub
#End Region

#Region "3Toコピー     Add 2011/08/25"

    ''' <summary>
    ''' A valid To date seeds the calendar; anything else is first reset to the start date.
    ''' </summary>
    Private Sub txt年月日３to_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日３To.DoubleClick

        '追加
        If IsDate(txt年月日３To.Text) = True Then
            mcl_NotUse.SelectionEnd = txt年月日３To.Text
        Else
            txt年月日３To.Text = Format(gintSTART_Date, "0000/00/00")
            mcl_NotUse.SelectionEnd = txt年月日３To.Text
        End If

        subタグ処理()
    End Sub
#End Region

    Private Sub lbl年月日３_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl年月日３.MouseClick

        ' The active control's Tag is swapped for C_年月日３F around subタグ処理 and then restored. The
        ' calendar is seeded from the From date, or from gintSTART_Date when that is not valid.
        If gudt項目Data(C_年月日３).mintToTxtFlag <> 1 Then
            If IsDate(txt年月日３From.Text) = True Then
                mcl_NotUse.SelectionEnd = txt年月日３From.Text
            Else
                mcl_NotUse.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
            End If
            Dim conFocus As Control = Me.ActiveControl, objTag As Object = Me.ActiveControl.Tag    'フォーカス項目のタグは参照の後で戻す
            Me.ActiveControl.Tag = C_年月日３F   'UPD 2010/03/04
            subタグ処理()
            conFocus.Tag = objTag
        End If
    End Sub

    ''' <summary>
    ''' Both date 3 combos open tag processing directly on click.
    ''' </summary>
    Private Sub cbo年月日３From_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo年月日３From.Click
        subタグ処理()
    End Sub

    Private Sub cbo年月日３To_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo年月日３To.Click
        subタグ処理()
    End Sub
#Region "日付4Fromコピー     Add 2011/08/25"
    ''' <summary>
    ''' Date 4 repeats the same pattern: a valid date seeds mcl_NotUse, and otherwise the text is
    ''' reset to gintSTART_Date first.
    ''' </summary>
    Private Sub txt年月日４From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日４From.DoubleClick

        '追加
        If IsDate(txt年月日４From.Text) = True Then
            mcl_NotUse.SelectionEnd = txt年月日４From.Text
        Else
            txt年月日４From.Text = Format(gintSTART_Date, "0000/00/00")
            mcl_NotUse.SelectionEnd = txt年月日４From.Text
        End If
        subタグ処理()
    End Sub

    ''' <summary>
    ''' An empty date 4 From takes the start date and keeps focus. The Enter-armed copy sends both
    ''' the date and its name label to the To side.
    ''' </summary>
    Private Sub txt年月日４From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日４From.LostFocus

        mblnERR_On = False      '2014/09/05 個別対応 Add
        mconCONTROL = Me.ActiveControl
        If Not (mblnChk_Cancel = True Or txt年月日４From.NnsErrValue) Then
            If txt年月日４From.Text = Nothing Then
                txt年月日４From.Text = Format(gintSTART_Date, "0000/00/00")
                txt年月日４From.Focus()
                mblnERR_On = True   '2014/09/05 個別対応 Add
            Else
                mblnERR_On = False  '2014/09/05 個別対応 Add
            End If
            If mblnFromTo Then
                txt年月日４To.Text = txt年月日４From.Text
                lbl年月日４NmTo.Text = lbl年月日４NmFrom.Text
            End If
            mblnFromTo = False
        End If
        mblnChk_Cancel = False
        If txt年月日４From.NnsErrValue Then
            mblnChk_Cancel = True
        End If

    End Sub
    ''' <summary>
    ''' The copy flag of the date 4 item governs this field. Empty or all-zero text never arms the
    ''' copy.
    ''' </summary>
    Private Sub txt年月日４From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt年月日４From.KeyDown
        If gudt項目Data(C_年月日４).mintCopyFlag = 1 AndAlso e.KeyCode = Keys.Enter AndAlso txt年月日４From.Text <> Nothing AndAlso CInt(Replace(txt年月日４From.Text, "/", "")) <> 0 Then
            mblnFromTo = True
        End If
    End Sub
    ''' <summary>
    ''' An empty To takes the start date. Then From and To are compared as slash-free integers, and
    ''' a reversed range shows message 16,16 and keeps focus on the date 4 To field.
    ''' </summary>
    Private Sub txt年月日４To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt年月日４To.LostFocus

        mblnERR_On = False      '2014/09/05 個別対応 Add
        mconCONTROL = Me.ActiveControl
        If Not (mblnChk_Cancel = True Or txt年月日４To.NnsErrValue) Then
            If txt年月日４To.Text = Nothing Then
                txt年月日４To.Text = Format(gintSTART_Date, "0000/00/00")
                txt年月日４To.Focus()
                mblnERR_On = True   '2014/09/05 個別対応 Add
            Else
                mblnERR_On = False  '2014/09/05 個別対応 Add
            End If
            If CInt(Replace(txt年月日４From.Text, "/", "")) > CInt(Replace(txt年月日４To.Text, "/", "")) Then
                Dim clsCommDB As clsCommDB.mclsCommDB = gobjCommDB
                If clsCommDB.FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = clsCommDB.mstrMsg_1
                Call CntFP.cntsubFP_Disp(5)
                txt年月日４To.Focus()
                mblnERR_On = True
                clsCommDB = Nothing
            Else
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(5)
                mblnERR_On = False
            End If
        End If
        ' Like every handler here, this leaves mblnChk_Cancel set when the field holds an error
        ' value, so the next field's checks are skipped once.
        mblnChk_Cancel = False
        If txt年月日４To.NnsErrValue Then
            mblnChk_Cancel = True
        End If

    End Sub
#End Region

End Class
