' Handles the print-range form's option buttons, fills its paired From/To combo boxes from shared
' DataTables, and turns size codes into names. Each option handler repaints its group so that one
' button is red and the rest black. When its button becomes checked, the handler passes that
' button's constant to CntFP_cntFkey_Down, then moves focus relative to txt店舗From. rbn2_3 to
' rbn2_5 switch the date area to a single day through sub通常指定, while rbn2_6 opens both the
' year-month and date ranges through sub期間指定. subコンボボックスデータ設定 uses gudt項目Data flags to choose
' which global tables to sort, replace and bind. The size box's LostFocus handler fills in a
' default, looks up the name with fncSize_Nm_Get, and copies From into To while mblnFromTo is set.
Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' CheckedChanged fires for the button that loses its check as well as the one that gains it,
    ''' so this handler runs on both. Only the CntFP_cntFkey_Down call is guarded by Checked;
    ''' sub通常指定, the repaint and the focus moves run either way.
    ''' </summary>
    Private Sub rbn2_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn2_3.CheckedChanged
        Call sub通常指定()

        ' All eight buttons of the group go black before one is painted red, so whichever of these
        ' handlers runs last decides the single red button.
        rbn2_1.ForeColor = Color.Black
        rbn2_2.ForeColor = Color.Black
        rbn2_3.ForeColor = Color.Black
        rbn2_4.ForeColor = Color.Black
        rbn2_5.ForeColor = Color.Black
        rbn2_6.ForeColor = Color.Black
        rbn2_7.ForeColor = Color.Black
        rbn2_8.ForeColor = Color.Black

        rbn2_3.ForeColor = Color.Red


        ' The guard keeps the uncheck pass from sending C_RBN2_3 as well, so CntFP_cntFkey_Down
        ' hears only about the button that became selected.
        If rbn2_3.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN2_3)
        End If

        ' With txt店舗From disabled, focus is parked on txt部門From, and SelectNextControl then moves
        ' forward in tab order from txt店舗From, skipping the disabled box.
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            ' The forward step activates the tab stop after txt店舗From. The backward step from that
            ' control then selects the tab stop before it, which is txt店舗From itself when that box
            ' is a tab stop.
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as rbn2_3 but sends C_RBN2_4. sub通常指定 runs its own copy of the focus moves
    ''' first, so focus is moved twice.
    ''' </summary>
    Private Sub rbn2_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn2_4.CheckedChanged
        Call sub通常指定()

        rbn2_1.ForeColor = Color.Black
        rbn2_2.ForeColor = Color.Black
        rbn2_3.ForeColor = Color.Black
        rbn2_4.ForeColor = Color.Black
        rbn2_5.ForeColor = Color.Black
        rbn2_6.ForeColor = Color.Black
        rbn2_7.ForeColor = Color.Black
        rbn2_8.ForeColor = Color.Black

        rbn2_4.ForeColor = Color.Red

        If rbn2_4.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN2_4)
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If

    End Sub


    ''' <summary>
    ''' Same as rbn2_4 with C_RBN2_5: single-day layout, repaint, key code, focus.
    ''' </summary>
    Private Sub rbn2_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn2_5.CheckedChanged
        Call sub通常指定()

        rbn2_1.ForeColor = Color.Black
        rbn2_2.ForeColor = Color.Black
        rbn2_3.ForeColor = Color.Black
        rbn2_4.ForeColor = Color.Black
        rbn2_5.ForeColor = Color.Black
        rbn2_6.ForeColor = Color.Black
        rbn2_7.ForeColor = Color.Black
        rbn2_8.ForeColor = Color.Black

        rbn2_5.ForeColor = Color.Red

        If rbn2_5.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN2_5)
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub


    ''' <summary>
    ''' The one handler in this group that calls sub期間指定, showing both year-month and date ranges
    ''' and seeding the dates from the year-month boxes.
    ''' </summary>
    Private Sub rbn2_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn2_6.CheckedChanged
        Call sub期間指定()

        rbn2_1.ForeColor = Color.Black
        rbn2_2.ForeColor = Color.Black
        rbn2_3.ForeColor = Color.Black
        rbn2_4.ForeColor = Color.Black
        rbn2_5.ForeColor = Color.Black
        rbn2_6.ForeColor = Color.Black
        rbn2_7.ForeColor = Color.Black
        rbn2_8.ForeColor = Color.Black

        rbn2_6.ForeColor = Color.Red

        If rbn2_6.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN2_6)
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' No layout call here, so the date and year-month fields stay as the last rbn2_3 to rbn2_6
    ''' handler left them.
    ''' </summary>
    Private Sub rbn2_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn2_7.CheckedChanged
        rbn2_1.ForeColor = Color.Black
        rbn2_2.ForeColor = Color.Black
        rbn2_3.ForeColor = Color.Black
        rbn2_4.ForeColor = Color.Black
        rbn2_5.ForeColor = Color.Black
        rbn2_6.ForeColor = Color.Black
        rbn2_7.ForeColor = Color.Black
        rbn2_8.ForeColor = Color.Black

        rbn2_7.ForeColor = Color.Red

        If rbn2_7.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN2_7)
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If

    End Sub

    ''' <summary>
    ''' Same as rbn2_7 with C_RBN2_8; layout is left untouched.
    ''' </summary>
    Private Sub rbn2_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn2_8.CheckedChanged
        rbn2_1.ForeColor = Color.Black
        rbn2_2.ForeColor = Color.Black
        rbn2_3.ForeColor = Color.Black
        rbn2_4.ForeColor = Color.Black
        rbn2_5.ForeColor = Color.Black
        rbn2_6.ForeColor = Color.Black
        rbn2_7.ForeColor = Color.Black
        rbn2_8.ForeColor = Color.Black

        rbn2_8.ForeColor = Color.Red

        If rbn2_8.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN2_8)
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If

    End Sub

    ''' <summary>
    ''' The rbn3 group is repainted separately from rbn2, so one button in each group can be red at
    ''' once. No handler in this group changes the date layout.
    ''' </summary>
    Private Sub rbn3_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn3_1.CheckedChanged

        ' Only rbn3 buttons are reset, which leaves the rbn2 highlight alone.
        rbn3_1.ForeColor = Color.Black
        rbn3_2.ForeColor = Color.Black
        rbn3_3.ForeColor = Color.Black
        rbn3_4.ForeColor = Color.Black
        rbn3_5.ForeColor = Color.Black
        rbn3_6.ForeColor = Color.Black
        rbn3_7.ForeColor = Color.Black
        rbn3_8.ForeColor = Color.Black

        rbn3_1.ForeColor = Color.Red

        If rbn3_1.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN3_1)
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub


    Private Sub rbn3_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn3_2.CheckedChanged

        rbn3_1.ForeColor = Color.Black
        rbn3_2.ForeColor = Color.Black
        rbn3_3.ForeColor = Color.Black
        rbn3_4.ForeColor = Color.Black
        rbn3_5.ForeColor = Color.Black
        rbn3_6.ForeColor = Color.Black
        rbn3_7.ForeColor = Color.Black
        rbn3_8.ForeColor = Color.Black

        rbn3_2.ForeColor = Color.Red

        If rbn3_2.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN3_2)
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    Private Sub rbn3_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn3_3.CheckedChanged

        rbn3_1.ForeColor = Color.Black
        rbn3_2.ForeColor = Color.Black
        rbn3_3.ForeColor = Color.Black
        rbn3_4.ForeColor = Color.Black
        rbn3_5.ForeColor = Color.Black
        rbn3_6.ForeColor = Color.Black
        rbn3_7.ForeColor = Color.Black
        rbn3_8.ForeColor = Color.Black

        rbn3_3.ForeColor = Color.Red

        If rbn3_3.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN3_3)
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    Private Sub rbn3_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn3_4.CheckedChanged

        rbn3_1.ForeColor = Color.Black
        rbn3_2.ForeColor = Color.Black
        rbn3_3.ForeColor = Color.Black
        rbn3_4.ForeColor = Color.Black
        rbn3_5.ForeColor = Color.Black
        rbn3_6.ForeColor = Color.Black
        rbn3_7.ForeColor = Color.Black
        rbn3_8.ForeColor = Color.Black

        rbn3_4.ForeColor = Color.Red

        If rbn3_4.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN3_4)
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    Private Sub rbn3_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn3_5.CheckedChanged

        rbn3_1.ForeColor = Color.Black
        rbn3_2.ForeColor = Color.Black
        rbn3_3.ForeColor = Color.Black
        rbn3_4.ForeColor = Color.Black
        rbn3_5.ForeColor = Color.Black
        rbn3_6.ForeColor = Color.Black
        rbn3_7.ForeColor = Color.Black
        rbn3_8.ForeColor = Color.Black

        rbn3_5.ForeColor = Color.Red

        If rbn3_5.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN3_5)
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    Private Sub rbn3_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn3_6.CheckedChanged

        rbn3_1.ForeColor = Color.Black
        rbn3_2.ForeColor = Color.Black
        rbn3_3.ForeColor = Color.Black
        rbn3_4.ForeColor = Color.Black
        rbn3_5.ForeColor = Color.Black
        rbn3_6.ForeColor = Color.Black
        rbn3_7.ForeColor = Color.Black
        rbn3_8.ForeColor = Color.Black

        rbn3_6.ForeColor = Color.Red

        If rbn3_6.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN3_6)
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    Private Sub rbn3_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn3_7.CheckedChanged

        rbn3_1.ForeColor = Color.Black
        rbn3_2.ForeColor = Color.Black
        rbn3_3.ForeColor = Color.Black
        rbn3_4.ForeColor = Color.Black
        rbn3_5.ForeColor = Color.Black
        rbn3_6.ForeColor = Color.Black
        rbn3_7.ForeColor = Color.Black
        rbn3_8.ForeColor = Color.Black

        rbn3_7.ForeColor = Color.Red

        If rbn3_7.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN3_7)
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If

    End Sub

    ''' <summary>
    ''' Last of the rbn3 handlers; like the others it sends its constant only on the checking pass
    ''' and then repeats the txt店舗From focus moves.
    ''' </summary>
    Private Sub rbn3_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbn3_8.CheckedChanged

        rbn3_1.ForeColor = Color.Black
        rbn3_2.ForeColor = Color.Black
        rbn3_3.ForeColor = Color.Black
        rbn3_4.ForeColor = Color.Black
        rbn3_5.ForeColor = Color.Black
        rbn3_6.ForeColor = Color.Black
        rbn3_7.ForeColor = Color.Black
        rbn3_8.ForeColor = Color.Black

        rbn3_8.ForeColor = Color.Red

        If rbn3_8.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN3_8)
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If

    End Sub

    ''' <summary>
    ''' Single-day layout: hides every year-month control and the date "から" label and To pair, and
    ''' keeps only the date From pair. Both date boxes are then set to the start date.
    ''' </summary>
    Private Sub sub通常指定()
        lbl年月.Visible = False
        txt年月From.Visible = False
        cbo年月From.Visible = False

        lbl年月から.Visible = False

        txt年月To.Visible = False
        cbo年月To.Visible = False

        ' The year-month name labels are touched only when mintNoteFlag is 0; otherwise they keep
        ' whatever visibility they had.
        If gudt項目Data(C_年月).mintNoteFlag = 0 Then
            lbl年月NmFrom.Visible = False
            lbl年月NmTo.Visible = False
        End If

        lbl日付.Visible = True
        txt日付From.Visible = True
        cbo日付From.Visible = True

        lbl日付から.Visible = False

        txt日付To.Visible = False
        cbo日付To.Visible = False
        ' With mintNoteFlag 0 the date From name label is shown and the To one hidden, matching
        ' the single visible date box.
        If gudt項目Data(C_日付).mintNoteFlag = 0 Then
            lbl日付NmFrom.Visible = True
            lbl日付NmTo.Visible = False
        End If

        ' Same focus moves as the option handlers, so a handler that calls this method moves focus
        ' twice.
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If

        ' Format applies a numeric mask to gintSTART_Date, where each 0 takes a digit and "/" is
        ' kept as text. For example 12345678 gives "1234/56/78", and a seven-digit 1234567 is
        ' zero-padded to "0123/45/67".
        txt日付From.Text = Format(gintSTART_Date, "0000/00/00")
        ' The hidden To box gets the same value as From, so it never holds a leftover value from
        ' an earlier range.
        txt日付To.Text = Format(gintSTART_Date, "0000/00/00")

    End Sub
    ''' <summary>
    ''' Range layout: shows the year-month and date pairs with their "から" labels, then derives dates
    ''' from the year-month boxes.
    ''' </summary>
    Private Sub sub期間指定()

        lbl年月.Visible = True
        txt年月From.Visible = True
        cbo年月From.Visible = True

        lbl年月から.Visible = True

        txt年月To.Visible = True
        cbo年月To.Visible = True

        ' As in sub通常指定, name labels are managed only for items whose mintNoteFlag is 0.
        If gudt項目Data(C_年月).mintNoteFlag = 0 Then
            lbl年月NmFrom.Visible = True
            lbl年月NmTo.Visible = True
        End If

        lbl日付.Visible = True
        txt日付From.Visible = True
        cbo日付From.Visible = True

        lbl日付から.Visible = True

        txt日付To.Visible = True
        cbo日付To.Visible = True
        If gudt項目Data(C_日付).mintNoteFlag = 0 Then
            lbl日付NmFrom.Visible = True
            lbl日付NmTo.Visible = True
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            Call SelectNextControl(txt店舗From, True, True, True, True)
        Else
            Call SelectNextControl(txt店舗From, True, True, True, True)
            Call SelectNextControl(ActiveControl, False, True, True, True)
        End If

        ' subSYyyyMm_To_SDate runs before txt年月To is touched, while the copy below sits between
        ' the two conversion calls. The end-side call therefore runs after txt年月To may have been
        ' replaced with the From value.
        Call subSYyyyMm_To_SDate()
        ' When mintToTxtFlag is 0, the To year-month is not kept on its own and simply mirrors
        ' From.
        If gudt項目Data(C_年月).mintToTxtFlag = 0 Then
            txt年月To.Text = txt年月From.Text
        End If
        Call subEYyyyMm_To_EDate()

    End Sub

    ''' <summary>
    ''' For each item whose mintFlag is 1, this optionally sorts that item's global table and binds
    ''' both its From and To combo boxes to it, showing the NM column. Items with any other flag are
    ''' left unbound.
    ''' </summary>
    Public Sub subコンボボックスデータ設定()

        '店舗
        If gudt項目Data(C_店舗).mintFlag = 1 Then
            ' Sorting happens before binding because SubCboBox_Sort replaces gdtbTenpo with a new
            ' table. Binding first would leave both boxes on the old, cleared table.
            If gintDispSort_03 = 1 Then
                Call SubCboBox_Sort(gdtbTenpo)
            End If
            ' Both boxes take the same table through the form's BindingContext, so they share one
            ' CurrencyManager, and moving the selection in one moves it in the other.
            cbo店舗From.DataSource = gdtbTenpo
            cbo店舗From.DisplayMember = "NM"

            cbo店舗To.DataSource = gdtbTenpo
            cbo店舗To.DisplayMember = "NM"
        End If

        '大分類
        If gudt項目Data(C_大分).mintFlag = 1 Then
            If gintDispSort_07 = 1 Then
                Call SubCboBox_Sort(gdtbDbnri)
            End If
            cbo大分類From.DataSource = gdtbDbnri
            cbo大分類From.DisplayMember = "NM"

            cbo大分類To.DataSource = gdtbDbnri
            cbo大分類To.DisplayMember = "NM"
        End If

        '分類
        If gudt項目Data(C_分類).mintFlag = 1 Then
            If gintDispSort_06 = 1 Then
                Call SubCboBox_Sort(gdtbBunri)
            End If
            cbo分類From.DataSource = gdtbBunri
            cbo分類From.DisplayMember = "NM"

            cbo分類To.DataSource = gdtbBunri
            cbo分類To.DisplayMember = "NM"
        End If

        '部門
        If gudt項目Data(C_部門).mintFlag = 1 Then
            If gintDispSort_05 = 1 Then
                Call SubCboBox_Sort(gdtbBumon)
            End If
            cbo部門From.DataSource = gdtbBumon
            cbo部門From.DisplayMember = "NM"

            cbo部門To.DataSource = gdtbBumon
            cbo部門To.DisplayMember = "NM"
        End If

        '仕入先
        If gudt項目Data(C_仕入先).mintFlag = 1 Then
            If gintDispSort_08 = 1 Then
                Call SubCboBox_Sort(gdtbSiire)
            End If
            cbo仕入先from.DataSource = gdtbSiire
            cbo仕入先from.DisplayMember = "NM"

            cbo仕入先To.DataSource = gdtbSiire
            cbo仕入先To.DisplayMember = "NM"
        End If

        'メーカー
        If gudt項目Data(C_メーカー).mintFlag = 1 Then
            If gintDispSort_09 = 1 Then
                Call SubCboBox_Sort(gdtbMaker)
            End If
            cboメーカーFrom.DataSource = gdtbMaker
            cboメーカーFrom.DisplayMember = "NM"

            cboメーカーTo.DataSource = gdtbMaker
            cboメーカーTo.DisplayMember = "NM"
        End If

        '担当者
        If gudt項目Data(C_担当者).mintFlag = 1 Then
            If gintDispSort_14 = 1 Then
                Call SubCboBox_Sort(gdtbTanto)
            End If
            cbo担当者From.DataSource = gdtbTanto
            cbo担当者From.DisplayMember = "NM"

            cbo担当者To.DataSource = gdtbTanto
            cbo担当者To.DisplayMember = "NM"
        End If

        '得意先
        If gudt項目Data(C_得意先).mintFlag = 1 Then
            If gintDispSort_22 = 1 Then
                Call SubCboBox_Sort(gdtbKmf)
            End If
            cbo得意先From.DataSource = gdtbKmf
            cbo得意先From.DisplayMember = "NM"

            cbo得意先to.DataSource = gdtbKmf
            cbo得意先to.DisplayMember = "NM"
        End If

        'クラス
        If gudt項目Data(C_クラス).mintFlag = 1 Then
            If gintDispSort_23 = 1 Then
                Call SubCboBox_Sort(gdtbClass)
            End If
            cboクラスFrom.DataSource = gdtbClass
            cboクラスFrom.DisplayMember = "NM"

            cboクラスTo.DataSource = gdtbClass
            cboクラスTo.DisplayMember = "NM"
        End If

        'カラー
        If gudt項目Data(C_カラー).mintFlag = 1 Then
            If gintDispSort_1308 = 1 Then
                Call SubCboBox_Sort(gdtbColor)
            End If
            cboカラーFrom.DataSource = gdtbColor
            cboカラーFrom.DisplayMember = "NM"

            cboカラーto.DataSource = gdtbColor
            cboカラーto.DisplayMember = "NM"
        End If

        'サイズ
        If gudt項目Data(C_サイズ).mintFlag = 1 Then
            If gintDispSort_1306 = 1 Then
                Call SubCboBox_Sort(gdtbSize)
            End If
            cboサイズFrom.DataSource = gdtbSize
            cboサイズFrom.DisplayMember = "NM"

            cboサイズTo.DataSource = gdtbSize
            cboサイズTo.DisplayMember = "NM"
        End If

        '季節
        If gudt項目Data(C_季節).mintFlag = 1 Then
            ' Season is the one table that is always re-sorted: by name when its flag is 1,
            ' otherwise by code in descending order.
            If gintDispSort_1303 = 1 Then
                Call SubCboBox_Sort(gdtbKisetu)
            Else
                Call SubCboBox_Sort_CD(gdtbKisetu)
            End If
            cbo季節From.DataSource = gdtbKisetu
            cbo季節From.DisplayMember = "NM"

            cbo季節To.DataSource = gdtbKisetu
            cbo季節To.DisplayMember = "NM"
        End If

        ' Product and register follow the same flag, sort and bind pattern, kept in their own
        ' helpers.
        subGdtbSyohn_To_cbo商品()

        subGdtbRegmf_To_cboレジ()

        ' Length is checked first because gudt項目Data may have no slot at C_店舗１. Length greater
        ' than the index means the index is valid, since the array starts at 0.
        If gudt項目Data.Length > C_店舗１ Then
            If gudt項目Data(C_店舗１).mintFlag = 1 Then
                ' If item 1 already sorted gdtbTenpo above, the table is bound as it is: sorting
                ' again would clear the table that the item 1 boxes are still bound to.
                If gintDispSort_03 = 1 And gudt項目Data(C_店舗).mintFlag <> 1 Then
                    Call SubCboBox_Sort(gdtbTenpo)
                End If
                ' Both the item 1 store boxes and these boxes end up on whatever table gdtbTenpo
                ' refers to at this point.
                cbo店舗１from.DataSource = gdtbTenpo
                cbo店舗１from.DisplayMember = "NM"

                cbo店舗１To.DataSource = gdtbTenpo
                cbo店舗１To.DisplayMember = "NM"
            End If
        End If

        ' Same slot check for tender. Its table is bound as it is, with no sort option.
        If gudt項目Data.Length > C_テンダー Then
            If gudt項目Data(C_テンダー).mintFlag = 1 Then
                cboテンダーFrom.DataSource = gdtbTender
                cboテンダーFrom.DisplayMember = "NM"

                cboテンダーTo.DataSource = gdtbTender
                cboテンダーTo.DisplayMember = "NM"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Binds the product boxes to gdtbSyohn when the product item is on, sorting by name first if
    ''' gintDispSort_10 is 1.
    ''' </summary>
    Private Sub subGdtbSyohn_To_cbo商品()
        If gudt項目Data(C_商品).mintFlag = 1 Then
            If gintDispSort_10 = 1 Then
                Call SubCboBox_Sort(gdtbSyohn)
            End If
            Cbo商品From.DataSource = gdtbSyohn
            Cbo商品From.DisplayMember = "NM"

            cbo商品To.DataSource = gdtbSyohn
            cbo商品To.DisplayMember = "NM"
        End If
    End Sub
    ''' <summary>
    ''' Binds the register boxes to gdtbRegmf when the register item is on, sorting by name first if
    ''' gintDispSort_04 is 1.
    ''' </summary>
    Private Sub subGdtbRegmf_To_cboレジ()
        If gudt項目Data(C_レジ).mintFlag = 1 Then
            If gintDispSort_04 = 1 Then
                Call SubCboBox_Sort(gdtbRegmf)
            End If
            cboレジFrom.DataSource = gdtbRegmf
            cboレジFrom.DisplayMember = "NM"

            cboレジTo.DataSource = gdtbRegmf
            cboレジTo.DisplayMember = "NM"
        End If
    End Sub

    ''' <summary>
    ''' Builds a name-ordered copy of the table and makes the caller's variable point to it. Rows
    ''' are read through the DefaultView with its sort applied, imported one by one into an empty
    ''' clone, the old table is cleared, and the reference is swapped.
    ''' </summary>
    Private Sub SubCboBox_Sort(ByRef dtbtable As DataTable)
        Dim dtbwork As DataTable
        Dim drwwork As DataRowView
        Dim dtvwork As DataView

        dtvwork = dtbtable.DefaultView
        ' Clone copies the columns and constraints, including any primary key, but no rows, so
        ' lookups with Rows.Find still work on the sorted copy.
        dtbwork = dtbtable.Clone

        ' A column name with no direction sorts ascending; the spaces around NM are ignored.
        dtvwork.Sort = " NM "

        For Each drwwork In dtvwork
            dtbwork.ImportRow(drwwork.Row)
        Next

        ' Clearing empties the old table object itself, and any control still bound to it shows no
        ' rows afterwards.
        dtbtable.Clear()

        ' The parameter is ByRef, so this assignment replaces the caller's global variable. With
        ' ByVal, the sorted copy would be lost and the global would be left empty.
        dtbtable = dtbwork

    End Sub
    ''' <summary>
    ''' Same copy, clear and swap as SubCboBox_Sort but ordered by CD descending. For example, codes
    ''' 1, 5, 3 come out as 5, 3, 1.
    ''' </summary>
    Private Sub SubCboBox_Sort_CD(ByRef dtbtable As DataTable)
        Dim dtbwork As DataTable

        Dim dtvwork As DataView
        Dim drwwork As DataRowView

        dtvwork = dtbtable.DefaultView
        dtbwork = dtbtable.Clone

        dtvwork.Sort = " CD DESC "

        For Each drwwork In dtvwork
            dtbwork.ImportRow(drwwork.Row)
        Next

        dtbtable.Clear()

        dtbtable = dtbwork

    End Sub


    ''' <summary>
    ''' Returns the NM value of the size row whose key equals intCd. It returns an empty string when
    ''' the size item is off or no row matches.
    ''' </summary>
    Public Function fncSize_Nm_Get(ByVal intCd As Long) As String

        fncSize_Nm_Get = ""

        ' When the size item is not enabled, gdtbSize may not be loaded, so the lookup is skipped
        ' and the empty result stands.
        If gudt項目Data(C_サイズ).mintFlag <> 1 Then
            Exit Function
        End If

        Dim objFindRow(0) As Object
        Dim drwResult As DataRow

        objFindRow(0) = intCd
        ' Rows.Find searches by the table's primary key, so gdtbSize needs a one-column key that
        ' matches the code, or Find throws.
        drwResult = gdtbSize.Rows.Find(objFindRow)
        If drwResult Is Nothing Then
            Exit Function
        End If
        Return drwResult("NM").ToString

    End Function

    ''' <summary>
    ''' A double-click on the size From box is handed to subタグ処理.
    ''' </summary>
    Private Sub txtサイズFrom_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtサイズFrom.DoubleClick
        Call subタグ処理()
    End Sub

    ''' <summary>
    ''' Fills in or checks the size From value when focus leaves the box, shows its name, and may
    ''' copy both into the To side.
    ''' </summary>
    Private Sub txtサイズFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtサイズFrom.LostFocus

        ' mblnERR_On is reset on every leave and turns True only when the box was empty and got
        ' the default. This lets other code tell that the value was filled in.
        mblnERR_On = False

        ' By the time LostFocus runs, ActiveControl is already the control receiving focus, and it
        ' is kept in mconCONTROL.
        mconCONTROL = ActiveControl

        ' The empty Then branch means nothing is filled or looked up when a cancel is pending or
        ' the box reports an error value.
        If mblnChk_Cancel Or txtサイズFrom.NnsErrValue Then
        Else
            ' Example: an empty box with mlngInitFrom 1 becomes "1", the name of size 1 is shown,
            ' and mblnERR_On is set.
            If txtサイズFrom.Text = Nothing Then
                txtサイズFrom.Text = CStr(gudt項目Data(C_サイズ).mlngInitFrom)
                lblサイズNmFrom.Text = fncSize_Nm_Get(CInt(txtサイズFrom.Text))
                mblnERR_On = True
            Else
                lblサイズNmFrom.Text = fncSize_Nm_Get(CInt(txtサイズFrom.Text))
            End If

            ' mblnFromTo asks for the To side to follow From once. It is cleared right after, so
            ' later leaves do not overwrite a To value the user typed.
            If mblnFromTo Then
                txtサイズTo.Text = txtサイズFrom.Text
                lblサイズNmTo.Text = lblサイズNmFrom.Text
            End If

            mblnFromTo = False
        End If

        ' The cancel flag lasts for a single leave. It is set again only while the box still
        ' reports an error value, so the next LostFocus that reads it skips the fill and lookup.
        mblnChk_Cancel = False
        If txtサイズFrom.NnsErrValue Then
            '20020821
            mblnChk_Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' The To box double-click runs the same subタグ処理 as the From box.
    ''' </summary>
    Private Sub txtサイズTo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtサイズTo.DoubleClick

        Call subタグ処理()

    End Sub

End Class
