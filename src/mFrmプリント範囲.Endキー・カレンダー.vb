' Supports two input aids for a print-range form: an End-key code lookup for the department
' From/To boxes, and a calendar popup for the month and date From/To boxes, along with a store
' check used before a lookup. The field mintTag decides which box a call serves, and gudt項目Data
' supplies each item's settings: the lookup master number, the screen position and the flags. The
' shared lookup form gFrmMs_Get is used in a fixed order: set its mcnn/mobj and mIn* inputs, call
' ShowDialog, then read mblnOutFlag and mlngOutCD. The calendar path creates its own mFrmMCalender
' and disposes of it after one use.
Imports System

Imports clsCommDB.mclsCommDB

Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form


#Region " 定義領域 "


    '軸からの開始位置

    Public WithEvents txt店舗From As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' These are paired From/To range boxes. Methods below pick a box by mintTag, read its Text as
    ''' a number or date, and write the user's choice back into the same box.
    ''' </summary>
    Public WithEvents txt部門From As NnsTextBox.NnsTextBox
    Public WithEvents txt日付From As NnsTextBox.NnsTextBox
    Public WithEvents txt部門To As NnsTextBox.NnsTextBox
    Public WithEvents txt店舗To As NnsTextBox.NnsTextBox
    Public WithEvents txt日付To As NnsTextBox.NnsTextBox
    Public WithEvents txt年月From As NnsTextBox.NnsTextBox
    Public WithEvents txt年月To As NnsTextBox.NnsTextBox
    Public WithEvents txt年月日To As NnsTextBox.NnsTextBox
    Public WithEvents txt年月日From As NnsTextBox.NnsTextBox
    Public WithEvents txt年月日２From As NnsTextBox.NnsTextBox
    Public WithEvents txt年月日２To As NnsTextBox.NnsTextBox
    Public WithEvents txt年月日３From As NnsTextBox.NnsTextBox
    Public WithEvents txt年月日３To As NnsTextBox.NnsTextBox
    Public WithEvents txt年月日４To As NnsTextBox.NnsTextBox
    Public WithEvents txt年月日４From As NnsTextBox.NnsTextBox
    Public WithEvents txt年月日５To As NnsTextBox.NnsTextBox
    Public WithEvents txt年月日５From As NnsTextBox.NnsTextBox

#End Region


#Region " Set Data ( Get Form ) "


#End Region


#Region " PROTECT "


#End Region


#Region " PRIVATE "


#Region " Frm_Item_Select "

    ''' <summary>
    ''' Returns True only when the store item is enabled (mintFlag not 0) and a single store can be
    ''' fixed. On True it also writes that store code into gFrmMs_Get.mintIn処理店舗, so a later lookup
    ''' is limited to that store.
    ''' </summary>
    Private Function FncRejmf_Home_Chk() As Boolean

        ' Assigning to the function name sets the return value, so any path that skips the
        ' assignments below returns False.
        FncRejmf_Home_Chk = False

        If gudt項目Data(C_店舗).mintFlag <> 0 Then

            ' The store is taken from the From box alone when the configured store is anything
            ' other than 99999, or when the item has no To box (mintToTxtFlag = 0).
            If gintIni処理店舗 <> 99999 Or gudt項目Data(C_店舗).mintToTxtFlag = 0 Then

                FncRejmf_Home_Chk = True
                ' CType parses the box text as an Integer; for example, "12" gives 12. Text that
                ' is not a number raises a conversion error here.
                gFrmMs_Get.mintIn処理店舗 = CType(txt店舗From.Text, Integer)

            Else

                ' Otherwise a store is fixed only when From and To hold the same code, such as 5
                ' and 5. A real range, such as 5 to 8, leaves the result False.
                If CType(txt店舗From.Text, Integer) = CType(txt店舗To.Text, Integer) Then

                    gFrmMs_Get.mintIn処理店舗 = CType(txt店舗From.Text, Integer)

                    FncRejmf_Home_Chk = True

                End If

            End If

        End If

    End Function

    ''' <summary>
    ''' Handles the End key in a department box by opening the shared code lookup. With a code
    ''' already typed, the list is filtered to that code. With an empty box or 0, the user first
    ''' picks a code from master 6, and the method then calls itself to open the filtered list.
    ''' </summary>
    Private Sub SubEnd_Key_Down()

        Dim intCode As Integer
        ' intTbl is set only for the two department tags. For any other tag it stays 0, and the
        ' item at index 0 decides whether a lookup opens.
        Dim intTbl As Integer

        Select Case mintTag

            Case C_部門F, C_部門T

                intTbl = C_部門


        End Select

        ' Only items whose home master is 5 get a lookup. For any other value the method does
        ' nothing.
        Select Case gudt項目Data(intTbl).mintHome

            Case 5
                Select Case mintTag

                    Case C_部門F
                        ' An empty box is first set to "0", so the CType below yields 0 and the
                        ' unfiltered branch is taken.
                        If txt部門From.Text = Nothing Then
                            txt部門From.Text = "0"
                        End If
                        intCode = CType(txt部門From.Text, Integer)

                    Case C_部門T
                        If txt部門To.Text = Nothing Then
                            txt部門To.Text = "0"
                        End If
                        intCode = CType(txt部門To.Text, Integer)

                End Select

                ' gFrmMs_Get is one shared form, so every input is reassigned on each call,
                ' including the ones cleared to empty or 0. Values left over from an earlier
                ' lookup would otherwise carry into this one.
                With gFrmMs_Get
                    .mobjCmn = gobjCommDB
                    .mcnnMate = gobjCommDB.mcnnMate
                    ' A positive code, such as 3, sets condition 1 to the range 3 to 3, labelled
                    ' "分類:". Condition 2 is switched off.
                    If intCode > 0 Then
                        .mblnInCond1_Flag = True
                        .mstrInCond1_Name = "分類:"
                        .mlngInCond1_From = intCode
                        .mlngInCond1_To = intCode
                        ' The filtered lookup window is given a fixed height of 500 pixels before
                        ' it is shown.
                        .Height = 500
                        .mblnInCond2_Flag = False
                        .mstrInCond2_Name = ""
                        .mlngInCond2_From = 0
                        .mlngInCond2_To = 0
                        ' The master passed is the item's own mintHome, which this branch has
                        ' already confirmed to be 5.
                        .mintInMaster = gudt項目Data(intTbl).mintHome
                        .mintInKaisya = gintIni会社
                        ' 2003/07/24追加
                        mblnChk_Cancel = True
                        ' ShowDialog is modal, so the lines after it run only once the user closes
                        ' the lookup. mblnOutFlag then tells whether a code was chosen.
                        .ShowDialog()
                        If .mblnOutFlag Then
                            Select Case mintTag

                                Case C_部門F
                                    ' The format "###0" writes the code with no leading zeros and
                                    ' at least one digit: 42 becomes "42" and 0 becomes "0".
                                    txt部門From.Text = Format(.mlngOutCD, "###0")
                                    ' Moves focus forward to the next tab-stop control, taking
                                    ' nested controls into account and wrapping past the last one,
                                    ' so entry continues after the box.
                                    SelectNextControl(ActiveControl, True, True, True, True)

                                Case C_部門T
                                    txt部門To.Text = Format(.mlngOutCD, "###0")
                                    SelectNextControl(ActiveControl, True, True, True, True)

                            End Select
                        End If
                    Else
                        ' With no code typed, every filter is cleared and master 6 is listed in
                        ' full.
                        .mblnInCond1_Flag = False
                        .mstrInCond1_Name = ""
                        .mlngInCond1_From = 0
                        .mlngInCond1_To = 0
                        .mblnInCond2_Flag = False
                        .mstrInCond2_Name = ""
                        .mlngInCond2_From = 0
                        .mlngInCond2_To = 0
                        ' Master 6 is used only as the first step. The code picked here becomes
                        ' the filter for the master-5 list opened by the recursive call.
                        .mintInMaster = 6
                        .mintInKaisya = gintIni会社
                        ' 2003/07/24追加
                        mblnChk_Cancel = True
                        .ShowDialog()
                        If .mblnOutFlag Then

                            Select Case mintTag

                                Case C_部門F
                                    txt部門From.Text = Format(.mlngOutCD, "###0")
                                    ' For example, picking 7 writes "7" into the box. The
                                    ' recursive call then reads 7, takes the intCode > 0 branch
                                    ' and opens master 5 filtered to 7. If the pick returns 0, the
                                    ' unfiltered list opens again.
                                    SubEnd_Key_Down()
                                Case C_部門T
                                    txt部門To.Text = Format(.mlngOutCD, "###0")
                                    SubEnd_Key_Down()
                            End Select

                        End If

                    End If

                End With


        End Select

    End Sub

#End Region


#Region " Calender "

    ''' <summary>
    ''' Opens a fresh calendar popup for the date or month box named by mintTag. It places the popup
    ''' under that box, preselects the box's current value, and on OK passes the chosen date to
    ''' mclMCalender_Get. On cancel, focus is put back on the box.
    ''' </summary>
    Private Sub subCalender_Syori()

        Dim frmMClnd As mFrmMCalender

        frmMClnd = New mFrmMCalender

        '週の開始曜日
        With frmMClnd
            ' The setting runs from 1 for Sunday to 7 for Saturday. Any other value leaves the
            ' calendar's own default start day unchanged.
            Select Case gintIni週開始曜日
                Case 1 : .mclMCalender1.FirstDayOfWeek = Day.Sunday
                Case 2 : .mclMCalender1.FirstDayOfWeek = Day.Monday
                Case 3 : .mclMCalender1.FirstDayOfWeek = Day.Tuesday
                Case 4 : .mclMCalender1.FirstDayOfWeek = Day.Wednesday
                Case 5 : .mclMCalender1.FirstDayOfWeek = Day.Thursday
                Case 6 : .mclMCalender1.FirstDayOfWeek = Day.Friday
                Case 7 : .mclMCalender1.FirstDayOfWeek = Day.Saturday
            End Select

            Select Case mintTag

                Case C_年月F

                    ' From boxes open the popup 28 + 2 pixels below the item's stored Y position
                    ' and C_Left_B + 2 to the right of its X position. To boxes use a larger
                    ' offset based on C_Left_E.
                    .Top = gudt項目Data(C_年月).mintPosY + 28 + 2
                    .Left = gudt項目Data(C_年月).mintPosX + C_Left_B + 2

                    ' A month box holds yyyy/mm. With the slashes removed, the six digits yyyymm
                    ' are multiplied by 100 and 1 is added, giving yyyymm01, the first day of that
                    ' month. Format then puts the slashes back as 0000/00/00, and IsDate checks
                    ' the result before it is used.
                    If IsDate(Format(CType(Replace(txt年月From.Text, "/", ""), Integer) * 100 + 1, "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt年月From.Text, "/", ""), Integer) * 100 + 1, "0000/00/00")
                    Else
                        ' When the box does not form a valid date, the calendar opens at
                        ' gintSTART_Date instead, which is formatted the same way. SelectionEnd
                        ' receives a string that is implicitly converted to a Date.
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If

                    .Text = "年月の選択"

                Case C_年月T

                    ' The To popup is set 28 + 5 pixels down and C_Left_E + 10 pixels across, so
                    ' it lines up under the To box rather than the From box.
                    .Top = gudt項目Data(C_年月).mintPosY + 28 + 5
                    .Left = gudt項目Data(C_年月).mintPosX + C_Left_E + 10

                    If IsDate(Format(CType(Replace(txt年月To.Text, "/", ""), Integer) * 100 + 1, "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt年月To.Text, "/", ""), Integer) * 100 + 1, "0000/00/00")
                    Else
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If

                    .Text = "年月の選択"


                Case C_日付F

                    .Top = gudt項目Data(C_日付).mintPosY + 28 + 2
                    .Left = gudt項目Data(C_日付).mintPosX + C_Left_B + 2

                    ' Date boxes already hold eight digits once the slashes are removed, so no
                    ' multiply step is needed. The number is only formatted as 0000/00/00 and then
                    ' checked with IsDate.
                    If IsDate(Format(CType(Replace(txt日付From.Text, "/", ""), Integer), "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt日付From.Text, "/", ""), Integer), "0000/00/00")
                    Else
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If


                    .Text = "年月日の選択"

                Case C_日付T

                    .Top = gudt項目Data(C_日付).mintPosY + 28 + 5
                    .Left = gudt項目Data(C_日付).mintPosX + C_Left_E + 10

                    If IsDate(Format(CType(Replace(txt日付To.Text, "/", ""), Integer), "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt日付To.Text, "/", ""), Integer), "0000/00/00")
                    Else
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If

                    .Text = "年月日の選択"

                Case C_年月日F

                    .Top = gudt項目Data(C_年月日).mintPosY + 28 + 2
                    .Left = gudt項目Data(C_年月日).mintPosX + C_Left_B + 2

                    If IsDate(Format(CType(Replace(txt年月日From.Text, "/", ""), Integer), "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt年月日From.Text, "/", ""), Integer), "0000/00/00")
                    Else
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If


                    .Text = "年月日の選択"

                Case C_年月日T

                    .Top = gudt項目Data(C_年月日).mintPosY + 28 + 5
                    .Left = gudt項目Data(C_年月日).mintPosX + C_Left_E + 10

                    If IsDate(Format(CType(Replace(txt年月日To.Text, "/", ""), Integer), "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt年月日To.Text, "/", ""), Integer), "0000/00/00")
                    Else
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If


                    .Text = "年月日の選択"
                Case C_年月日２F

                    .Top = gudt項目Data(C_年月日２).mintPosY + 28 + 2
                    .Left = gudt項目Data(C_年月日２).mintPosX + C_Left_B + 2

                    If IsDate(Format(CType(Replace(txt年月日２From.Text, "/", ""), Integer), "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt年月日２From.Text, "/", ""), Integer), "0000/00/00")
                    Else
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If


                    .Text = "年月日の選択"

                Case C_年月日２T

                    .Top = gudt項目Data(C_年月日２).mintPosY + 28 + 5
                    .Left = gudt項目Data(C_年月日２).mintPosX + C_Left_E + 10

                    If IsDate(Format(CType(Replace(txt年月日２To.Text, "/", ""), Integer), "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt年月日２To.Text, "/", ""), Integer), "0000/00/00")
                    Else
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If


                    .Text = "年月日の選択"
                Case C_年月日３F

                    .Top = gudt項目Data(C_年月日３).mintPosY + 28 + 2
                    .Left = gudt項目Data(C_年月日３).mintPosX + C_Left_B + 2

                    If IsDate(Format(CType(Replace(txt年月日３From.Text, "/", ""), Integer), "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt年月日３From.Text, "/", ""), Integer), "0000/00/00")
                    Else
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If


                    .Text = "年月日の選択"

                Case C_年月日３T

                    .Top = gudt項目Data(C_年月日３).mintPosY + 28 + 5
                    .Left = gudt項目Data(C_年月日３).mintPosX + C_Left_E + 10

                    If IsDate(Format(CType(Replace(txt年月日３To.Text, "/", ""), Integer), "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt年月日３To.Text, "/", ""), Integer), "0000/00/00")
                    Else
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If

                    .Text = "年月日の選択"

                Case C_年月日４F

                    .Top = gudt項目Data(C_年月日４).mintPosY + 28 + 2
                    .Left = gudt項目Data(C_年月日４).mintPosX + C_Left_B + 2

                    If IsDate(Format(CType(Replace(txt年月日４From.Text, "/", ""), Integer), "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt年月日４From.Text, "/", ""), Integer), "0000/00/00")
                    Else
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If

                    .Text = "年月日の選択"

                Case C_年月日４T

                    .Top = gudt項目Data(C_年月日４).mintPosY + 28 + 5
                    .Left = gudt項目Data(C_年月日４).mintPosX + C_Left_E + 10

                    If IsDate(Format(CType(Replace(txt年月日４To.Text, "/", ""), Integer), "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt年月日４To.Text, "/", ""), Integer), "0000/00/00")
                    Else
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If

                    .Text = "年月日の選択"

                Case C_年月日５F

                    .Top = gudt項目Data(C_年月日５).mintPosY + 28 + 2
                    .Left = gudt項目Data(C_年月日５).mintPosX + C_Left_B + 2

                    If IsDate(Format(CType(Replace(txt年月日５From.Text, "/", ""), Integer), "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt年月日５From.Text, "/", ""), Integer), "0000/00/00")
                    Else
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If


                    .Text = "年月日の選択"

                Case C_年月日５T

                    .Top = gudt項目Data(C_年月日５).mintPosY + 28 + 5
                    .Left = gudt項目Data(C_年月日５).mintPosX + C_Left_E + 10

                    If IsDate(Format(CType(Replace(txt年月日５To.Text, "/", ""), Integer), "0000/00/00")) Then
                        .mclMCalender1.SelectionEnd = Format(CType(Replace(txt年月日５To.Text, "/", ""), Integer), "0000/00/00")
                    Else
                        .mclMCalender1.SelectionEnd = Format(gintSTART_Date, "0000/00/00")
                    End If

                    .Text = "年月日の選択"
            End Select

            ' The calendar is modal. Its mblnOutFlag and mdtmOutDate are read only after the popup
            ' closes.
            .ShowDialog()

            If .mblnOutFlag Then
                ' Writing the chosen date back into the box is left to mclMCalender_Get, which
                ' relies on mintTag still naming the same box.
                mclMCalender_Get(.mdtmOutDate)

            Else
                Select Case mintTag

                    Case C_年月F
                        ' On cancel, focus moves forward from the box and then back one tab stop.
                        ' This normally returns focus to the same box, so the user can keep typing
                        ' there.
                        SelectNextControl(txt年月From, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)

                    Case C_年月T
                        SelectNextControl(txt年月To, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)

                    Case C_日付F
                        SelectNextControl(txt日付From, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)


                    Case C_日付T
                        ' The To boxes are given focus explicitly first, and then the same
                        ' forward-then-back move is applied from the box.
                        txt日付To.Focus()
                        SelectNextControl(txt日付To, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)

                    Case C_年月日F
                        SelectNextControl(txt年月日From, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)


                    Case C_年月日T
                        txt年月日To.Focus()
                        SelectNextControl(txt年月日To, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)

                    Case C_年月日２F
                        SelectNextControl(txt年月日２From, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)

                    Case C_年月日２T
                        txt年月日２To.Focus()
                        SelectNextControl(txt年月日２To, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)

                    Case C_年月日３F
                        SelectNextControl(txt年月日３From, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)

                    Case C_年月日３T
                        txt年月日３To.Focus()
                        SelectNextControl(txt年月日３To, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)

                    Case C_年月日４F
                        SelectNextControl(txt年月日４From, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)

                    Case C_年月日４T
                        txt年月日４To.Focus()
                        SelectNextControl(txt年月日４To, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)

                    Case C_年月日５F
                        SelectNextControl(txt年月日５From, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)

                    Case C_年月日５T
                        txt年月日５To.Focus()
                        SelectNextControl(txt年月日５To, True, True, True, True)
                        SelectNextControl(ActiveControl, False, True, True, True)
                End Select

            End If

        End With

        ' The popup is created fresh for each call, so it is disposed of here. Its reference is
        ' cleared so that it is not reused.
        frmMClnd.Dispose()
        frmMClnd = Nothing

        ' Repaints the form so that no part of the closed popup is left on the screen.
        Me.Refresh()

    End Sub


#End Region


#End Region


#Region " PUBLIC "


#End Region

End Class
