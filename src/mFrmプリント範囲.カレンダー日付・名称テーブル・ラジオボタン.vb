' Handles three jobs on the print-range form: it writes a date picked from a calendar into the
' From or To box chosen by mintTag, it builds two-column lookup tables (CD as primary key, NM as
' name) in shared global DataTables, and it handles two groups of radio buttons. Each table
' builder adds the columns and then has a global data object fill the table for company gintIni会社.
' The 商品 and レジ builders only create the columns, and separate methods fill them later. The radio
' handlers recolor their group, pass a key code to CntFP_cntFkey_Down and move focus near the
' store box.
Option Strict Off
Option Explicit On

Imports System.Drawing
Imports cntFkeyPanel
Imports NnsTextBox
Imports System.Data.OracleClient
Imports clsCommDB

Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' mintTag names the target box. Each case writes the picked date, may copy it into the
    ''' matching To box, then focuses the box it wrote. SelectNextControl(ActiveControl, forward,
    ''' tab stops only, nested, wrap) then moves focus to the next tab stop, so input continues
    ''' after the filled field.
    ''' </summary>
    Private Sub mclMCalender_Get(ByVal dtmOutdate As Date)
        Select Case mintTag
            Case C_年月F '１　年月
                Dim int年月 As Integer
                ' With Option Strict Off, the "yyyyMM" string converts to an Integer implicitly.
                ' For example, a date in March 2024 gives "202403", which becomes 202403.
                int年月 = Format(dtmOutdate, "yyyyMM")

                ' The numeric format "0000/00" keeps the slash as a literal, so 202403 is shown as
                ' "2024/03".
                txt年月From.Text = Format(int年月, "0000/00")
                Call subSYyyyMm_To_SDate() '開始ＹＹＹＹＭＭから開始年月日に
                ' When mintToTxtFlag is 0, the To month follows the picked From month and its own
                ' conversion also runs. With any other value the To box keeps what the user
                ' entered.
                If gudt項目Data(C_年月).mintToTxtFlag = 0 Then
                    txt年月To.Text = txt年月From.Text
                    Call subEYyyyMm_To_EDate() '終了ＹＹＹＹＭＭから終了年月日に
                End If

                txt年月From.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)
            ' Only the To month and its conversion change here; the From month is left as it was.
            Case C_年月T
                '１　年月
                Dim int年月 As Integer
                int年月 = Format(dtmOutdate, "yyyyMM")

                txt年月To.Text = Format(int年月, "0000/00")
                Call subEYyyyMm_To_EDate()

                txt年月To.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)
            ' In "yyyy/MM/dd" the slash is the current culture's date separator, so the text
            ' follows the machine's date settings.
            Case C_日付F
                '１　日付
                txt日付From.Text = Format(dtmOutdate, "yyyy/MM/dd")
                ' Day ranges copy From into To when mintCopyFlag is 1. This is a different flag
                ' from the one the 年月 case uses, and its test is the opposite: 1 copies here,
                ' while 0 copies there.
                If gudt項目Data(C_日付).mintCopyFlag = 1 Then
                    txt日付To.Text = txt日付From.Text
                End If

                txt日付From.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)

            Case C_日付T
                '１　日付
                txt日付To.Text = Format(dtmOutdate, "yyyy/MM/dd")

                txt日付To.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)
            ' 年月日 through 年月日５ repeat the 日付 pattern, each with its own item in gudt項目Data for the
            ' copy flag.
            Case C_年月日F
                '１　日付
                txt年月日From.Text = Format(dtmOutdate, "yyyy/MM/dd")
                If gudt項目Data(C_年月日).mintCopyFlag = 1 Then
                    txt年月日To.Text = txt年月日From.Text
                End If
                txt年月日From.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)
            Case C_年月日T
                '１　日付
                txt年月日To.Text = Format(dtmOutdate, "yyyy/MM/dd")

                txt年月日To.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)
            ' The From case may overwrite To through mintCopyFlag, while the To case below never
            ' touches From.
            Case C_年月日２F
                '１　日付
                txt年月日２From.Text = Format(dtmOutdate, "yyyy/MM/dd")
                If gudt項目Data(C_年月日２).mintCopyFlag = 1 Then
                    txt年月日２To.Text = txt年月日２From.Text
                End If
                txt年月日２From.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)
            Case C_年月日２T
                '１　日付
                txt年月日２To.Text = Format(dtmOutdate, "yyyy/MM/dd")

                txt年月日２To.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)
            ' Same From/copy/focus sequence as the other 年月日 cases, keyed on C_年月日３.
            Case C_年月日３F
                '１　日付
                txt年月日３From.Text = Format(dtmOutdate, "yyyy/MM/dd")
                If gudt項目Data(C_年月日３).mintCopyFlag = 1 Then
                    txt年月日３To.Text = txt年月日３From.Text
                End If
                txt年月日３From.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)
            Case C_年月日３T
                '１　日付
                txt年月日３To.Text = Format(dtmOutdate, "yyyy/MM/dd")

                txt年月日３To.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)
            ' Same pattern, keyed on C_年月日４.
            Case C_年月日４F
                '１　日付
                txt年月日４From.Text = Format(dtmOutdate, "yyyy/MM/dd")
                If gudt項目Data(C_年月日４).mintCopyFlag = 1 Then
                    txt年月日４To.Text = txt年月日４From.Text
                End If
                txt年月日４From.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)
            Case C_年月日４T
                '１　日付
                txt年月日４To.Text = Format(dtmOutdate, "yyyy/MM/dd")

                txt年月日４To.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)
            ' Same pattern, keyed on C_年月日５, the last pair handled.
            Case C_年月日５F
                '１　日付
                txt年月日５From.Text = Format(dtmOutdate, "yyyy/MM/dd")
                If gudt項目Data(C_年月日５).mintCopyFlag = 1 Then
                    txt年月日５To.Text = txt年月日５From.Text
                End If
                txt年月日５From.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)
            Case C_年月日５T
                '１　日付
                txt年月日５To.Text = Format(dtmOutdate, "yyyy/MM/dd")

                txt年月日５To.Focus()
                SelectNextControl(ActiveControl, True, True, True, True)
        End Select
    End Sub

    ''' <summary>
    ''' The primary key on CD lets callers look up a row by code. DataColumnCollection.Add throws if
    ''' a column with the same name already exists, so each builder may run only once per table.
    ''' </summary>
    Private Sub subGetTenpoNM()
        '名称取得
        '店舗マスタから名称取得
        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbTenpo.Columns.Add("CD", GetType(Integer))
        gdtbTenpo.PrimaryKey = udtKey

        gdtbTenpo.Columns.Add("NM", GetType(String))
        With gobjTenpo
            .mintKAISYA = gintIni会社
            ' The fill runs only after mintKAISYA is set, so the rows come from the configured
            ' company.
            .fncSQL_DataTable_Index_Get(gdtbTenpo) 'DB使用版
        End With
    End Sub

    ''' <summary>
    ''' Same build-then-fill sequence as the 店舗 table, using the gdtbDbnri and gobjDbnri pair.
    ''' </summary>
    Private Sub subGetDbnriNM()
        '名称取得
        '分類名取得
        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbDbnri.Columns.Add("CD", GetType(Integer))
        gdtbDbnri.PrimaryKey = udtKey

        gdtbDbnri.Columns.Add("NM", GetType(String))
        With gobjDbnri
            .mintKAISYA = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbDbnri) ''DB使用版 '分類取得
        End With
    End Sub

    ''' <summary>
    ''' Same sequence again, for gdtbBunri through gobjBunri.
    ''' </summary>
    Private Sub subGetBunriNM()
        '名称取得
        '分類名取得
        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbBunri.Columns.Add("CD", GetType(Integer))
        gdtbBunri.PrimaryKey = udtKey

        gdtbBunri.Columns.Add("NM", GetType(String))
        With gobjBunri
            .mintKAISYA = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbBunri) ''DB使用版 '分類取得
        End With
    End Sub

    ''' <summary>
    ''' Same sequence again, for gdtbBumon through gobjBumon.
    ''' </summary>
    Private Sub subGetBumonNM() '部門
        '名称取得
        '部門名取得
        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbBumon.Columns.Add("CD", GetType(Integer))
        gdtbBumon.PrimaryKey = udtKey

        gdtbBumon.Columns.Add("NM", GetType(String))
        With gobjBumon
            .mintKaisya = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbBumon) 'DB使用版
        End With
    End Sub

    ''' <summary>
    ''' Same schema as the others, but the fill method depends on the 仕入先 item's mintHome.
    ''' </summary>
    Private Sub subGetSiireNM() '仕入先

        '名称取得

        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbSiire.Columns.Add("CD", GetType(Integer))
        gdtbSiire.PrimaryKey = udtKey

        gdtbSiire.Columns.Add("NM", GetType(String))
        With gobjSiire
            .mintKAISYA = gintIni会社
            ' A mintHome of exactly 81 picks the 帳合 fill; any other value uses the standard index
            ' fill.
            If gudt項目Data(C_仕入先).mintHome = 81 Then
                .fncSQL_DataTable_DataGridIndex_Get帳合(gdtbSiire) 'DB使用版
            Else
                .fncSQL_DataTable_Index_Get(gdtbSiire) 'DB使用版
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same build-then-fill sequence, for gdtbMaker through gobjMaker.
    ''' </summary>
    Private Sub subGetMakerNM() 'メーカー
        '名称取得

        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbMaker.Columns.Add("CD", GetType(Integer))
        gdtbMaker.PrimaryKey = udtKey

        gdtbMaker.Columns.Add("NM", GetType(String))
        With gobjMaker
            .mintKaisya = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbMaker) 'DB使用版
        End With
    End Sub

    ''' <summary>
    ''' The key column is Long rather than Integer, unlike the 店舗, 分類 and 部門 tables. Lookups against
    ''' this table must therefore use a Long-compatible code.
    ''' </summary>
    Private Sub subGetTantoNM() '担当者
        '名称取得

        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbTanto.Columns.Add("CD", GetType(Long))
        gdtbTanto.PrimaryKey = udtKey

        gdtbTanto.Columns.Add("NM", GetType(String))
        With gobjTanto
            .mintKAISYA = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbTanto) 'DB使用版 '担当者取得
        End With
    End Sub

    ''' <summary>
    ''' Builds only the columns and key. Rows come later from subgdtbSyohn_Nm_Get (all rows) or
    ''' subgdtbSyohn_Nm_Get条件 (filtered rows).
    ''' </summary>
    Private Sub subGetSyohnNM() '商品
        '名称取得

        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbSyohn.Columns.Add("CD", GetType(Long))
        gdtbSyohn.PrimaryKey = udtKey

        gdtbSyohn.Columns.Add("NM", GetType(String))

    End Sub
    Private Sub subgdtbSyohn_Nm_Get()
        ' Clear removes the rows but keeps the columns and primary key, so this refill can be
        ' repeated after the schema exists.
        gdtbSyohn.Clear()
        With gobjSyohn
            .mintKaisya = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbSyohn) '全件 DB使用版 '商品取得
        End With
    End Sub

    ''' <summary>
    ''' Loads products only when gintIniSyohnCbo is 0 and FncSyohn_Home_Chk returns a nonzero value.
    ''' In every other case the table keeps whatever rows it already has.
    ''' </summary>
    Private Sub subgdtbSyohn_Nm_Get条件()
        If gintIniSyohnCbo = 0 Then
            If FncSyohn_Home_Chk() = 0 Then
                Exit Sub
            End If
            '(コンボボックス非表示)
            Dim intw店舗 As Integer
            Dim intw分類from As Integer
            Dim intW分類to As Integer
            Dim intw部門from As Integer
            Dim intw部門to As Integer

            ' The store comes from the current processing store on gFrmMs_Get, not from a box on
            ' this form.
            intw店舗 = gFrmMs_Get.mintIn処理店舗
            ' Each range is reduced to from/to integers for the query, with 0 to 9999 meaning no
            ' restriction.
            If gudt項目Data(C_分類).mintFlag = 0 Then
                '分類指定無の場合は、０～９９９９
                intw分類from = 0
                intW分類to = 9999
            Else
                ' A hidden To box also means the whole 0 to 9999 range is used, without reading
                ' the From box.
                If txt分類To.Visible = False Then
                    intw分類from = 0
                    intW分類to = 9999
                Else
                    If txt分類To.Visible = False Then
                        intw分類from = CInt(txt分類From.Text)
                        intW分類to = CInt(txt分類From.Text)
                    Else
                        ' CInt throws InvalidCastException on non-numeric text, so both boxes must
                        ' hold digits by this point.
                        intw分類from = CInt(txt分類From.Text)
                        intW分類to = CInt(txt分類To.Text)
                    End If
                End If
            End If
            If gudt項目Data(C_部門).mintFlag = 0 Then
                '部門指定無の場合は、0～９９９９
                intw部門from = 0
                intw部門to = 9999
            Else
                ' With a single 部門 box, 0 means every department (0 to 9999). Any other value is
                ' used as both bounds; for example, "12" gives 12 to 12.
                If txt部門To.Visible = False Then
                    If CInt(txt部門From.Text) = 0 Then
                        intw部門from = 0
                        intw部門to = 9999
                    Else
                        intw部門from = CInt(txt部門From.Text)
                        intw部門to = CInt(txt部門From.Text)
                    End If
                Else
                    ' Both 部門 boxes are visible, so the entered values become the bounds as typed;
                    ' the order of from and to is not checked here.
                    intw部門from = CInt(txt部門From.Text)
                    intw部門to = CInt(txt部門To.Text)
                End If

            End If
            With gobjSyohn
                .mintKaisya = gintIni会社
                ' The old rows are cleared before the wait dialog, so during the wait the table is
                ' empty rather than stale.
                gdtbSyohn.Clear()
                Dim frmWait = New Frmプリント範囲_Wait
                ' ShowDialog is modal and blocks until the dialog closes. The wait form is
                ' therefore closed and disposed before the filtered query starts.
                frmWait.ShowDialog()
                frmWait.Dispose()
                frmWait = Nothing
                ' Passes the store plus the 分類 and 部門 bounds worked out above, and fills the
                ' freshly cleared table.
                .FncSQL_DataTable_Get_条件_100(gdtbSyohn, intw店舗, intw分類from, intW分類to, intw部門from, intw部門to) 'DB使用版
            End With
        End If
    End Sub

    ''' <summary>
    ''' Unlike 商品, this builder fills the table at once, through subgdtbKmf_Nm_Get.
    ''' </summary>
    Private Sub subGetKmfNM() '季節
        '名称取得

        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbKmf.Columns.Add("CD", GetType(Long))
        gdtbKmf.PrimaryKey = udtKey

        gdtbKmf.Columns.Add("NM", GetType(String))
        subgdtbKmf_Nm_Get()
    End Sub
    ''' <summary>
    ''' Clears first so that it can also be called on its own to reload; it uses the _1 variant of
    ''' the index fill.
    ''' </summary>
    Private Sub subgdtbKmf_Nm_Get()
        gdtbKmf.Clear()
        With gobjKmf
            .mintKaisya = gintIni会社
            .fncSQL_DataTable_Index_Get_1(gdtbKmf) 'DB使用版
        End With
    End Sub

    ''' <summary>
    ''' Same build-then-fill sequence, for gdtbClass through gobjClass.
    ''' </summary>
    Private Sub subGetclassNM()  'クラス
        '名称取得

        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbClass.Columns.Add("CD", GetType(Integer))
        gdtbClass.PrimaryKey = udtKey

        gdtbClass.Columns.Add("NM", GetType(String))
        With gobjClass
            .mintKaisya = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbClass) 'DB使用版
        End With
    End Sub

    ''' <summary>
    ''' Builds only the columns and key; the レジ rows come from subgdtbRegmf_Nm_Get or
    ''' subgdtbRegmf_Nm_Get条件.
    ''' </summary>
    Private Sub subGetRegmfNM()  'レジ
        '名称取得

        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbRegmf.Columns.Add("CD", GetType(Integer))
        gdtbRegmf.PrimaryKey = udtKey

        gdtbRegmf.Columns.Add("NM", GetType(String))
    End Sub
    ''' <summary>
    ''' Full reload: clears the table, then fills it for the company alone.
    ''' </summary>
    Private Sub subgdtbRegmf_Nm_Get()
        gdtbRegmf.Clear()
        With gobjRegmf
            .mintKaisya = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbRegmf) 'DB使用版
        End With
    End Sub
    ''' <summary>
    ''' Store-restricted fill. It is skipped when FncSyohn_Home_Chk returns 0, and otherwise passes
    ''' the current processing store through mintTenpo.
    ''' </summary>
    Private Sub subgdtbRegmf_Nm_Get条件()
        If FncSyohn_Home_Chk() = 0 Then
            Exit Sub
        End If
        Dim intw店舗 As Integer
        intw店舗 = gFrmMs_Get.mintIn処理店舗

        With gobjRegmf
            .mintKaisya = gintIni会社
            .mintTenpo = intw店舗
            .fncSQL_DataTable_Index_Get(gdtbRegmf) 'DB使用版
        End With
    End Sub
    ''' <summary>
    ''' Color, size, season and tender all share gobjSName. Each builder therefore sets mintMain
    ''' just before its own fill, and these builders must not interleave.
    ''' </summary>
    Private Sub subGetColorNM()  '表示色
        '名称取得

        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbColor.Columns.Add("CD", GetType(Integer))
        gdtbColor.PrimaryKey = udtKey

        gdtbColor.Columns.Add("NM", GetType(String))
        With gobjSName
            .mintKaisya = gintIni会社
            ' With gblnSNAME_Home_get False a fixed category is used. Otherwise it is the last two
            ' digits of the item's mintHome; for example, 108 Mod 100 gives 8.
            If gblnSNAME_Home_get = False Then
                .mintMain = 8
            Else
                .mintMain = gudt項目Data(C_カラー).mintHome Mod 100
            End If

            .fncSNAME_DataTable_Get_NM(gdtbColor) 'DB使用版
        End With
    End Sub

    ''' <summary>
    ''' Same shared-object pattern as color, with a different fixed category and the サイズ item's
    ''' mintHome.
    ''' </summary>
    Private Sub subGetsizeNM()  'サイズ
        '名称取得

        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbSize.Columns.Add("CD", GetType(Integer))
        gdtbSize.PrimaryKey = udtKey

        gdtbSize.Columns.Add("NM", GetType(String))
        With gobjSName
            .mintKaisya = gintIni会社
            If gblnSNAME_Home_get = False Then
                .mintMain = 6
            Else
                .mintMain = gudt項目Data(C_サイズ).mintHome Mod 100
            End If

            .fncSNAME_DataTable_Get_NM(gdtbSize)  'DB使用版
        End With
    End Sub

    ''' <summary>
    ''' Same pattern again, for gdtbKisetu with the 季節 item; this is separate from the 季節 table
    ''' built through gobjKmf.
    ''' </summary>
    Private Sub subGetkisetuNM()  '季節
        '名称取得

        Dim udtKey(0) As DataColumn
        udtKey(0) = gdtbKisetu.Columns.Add("CD", GetType(Integer))
        gdtbKisetu.PrimaryKey = udtKey

        gdtbKisetu.Columns.Add("NM", GetType(String))
        With gobjSName
            .mintKaisya = gintIni会社
            If gblnSNAME_Home_get = False Then
                .mintMain = 3
            Else
                .mintMain = gudt項目Data(C_季節).mintHome Mod 100
            End If

            .fncSNAME_DataTable_Get_NM(gdtbKisetu)  'DB使用版
        End With
    End Sub

    ''' <summary>
    ''' Same shared-object pattern, but guarded by the length of the item array.
    ''' </summary>
    Private Sub subGetTenderNM()
        '入庫区分
        '名称取得

        Dim udtKey(0) As DataColumn
        ' The table is set up only if gudt項目Data has an element at index C_テンダー. Otherwise
        ' gdtbTender gets neither columns nor rows.
        If gudt項目Data.Length > C_テンダー Then
            udtKey(0) = gdtbTender.Columns.Add("CD", GetType(Integer))
            gdtbTender.PrimaryKey = udtKey

            gdtbTender.Columns.Add("NM", GetType(String))
            With gobjSName
                .mintKaisya = gintIni会社
                If gblnSNAME_Home_get = False Then
                    .mintMain = 7
                Else
                    .mintMain = gudt項目Data(C_テンダー).mintHome Mod 100
                End If

                .fncSNAME_DataTable_Get_NM(gdtbTender)  'DB使用版
            End With
        End If
    End Sub
#Region " Event処理 "

    ''' <summary>
    ''' CheckedChanged fires both when this button is checked and when it is unchecked. The recolor
    ''' therefore runs both times, but only the check passes C_RBN1_1 to CntFP_cntFkey_Down.
    ''' </summary>
    Private Sub rbn1_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbn1_1.CheckedChanged
        rbn1_1.ForeColor = Color.Black
        rbn1_2.ForeColor = Color.Black
        rbn1_3.ForeColor = Color.Black
        rbn1_4.ForeColor = Color.Black
        rbn1_5.ForeColor = Color.Black
        rbn1_6.ForeColor = Color.Black
        rbn1_7.ForeColor = Color.Black
        rbn1_8.ForeColor = Color.Black
        ' All eight are reset to black first, so only the button whose handler ran last stays red.
        rbn1_1.ForeColor = Color.Red
        If rbn1_1.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN1_1)
        End If
        'フォーカス設定
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            SelectNextControl(txt店舗From, True, True, True, True)
        Else
            SelectNextControl(txt店舗From, True, True, True, True)
            SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Same recolor, key and focus sequence as rbn1_1, passing C_RBN1_2.
    ''' </summary>
    Private Sub rbn1_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbn1_2.CheckedChanged
        rbn1_1.ForeColor = Color.Black
        rbn1_2.ForeColor = Color.Black
        rbn1_3.ForeColor = Color.Black
        rbn1_4.ForeColor = Color.Black
        rbn1_5.ForeColor = Color.Black
        rbn1_6.ForeColor = Color.Black
        rbn1_7.ForeColor = Color.Black
        rbn1_8.ForeColor = Color.Black
        rbn1_2.ForeColor = Color.Red
        If rbn1_2.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN1_2)
        End If
        'フォーカス設定
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            SelectNextControl(txt店舗From, True, True, True, True)
        Else
            SelectNextControl(txt店舗From, True, True, True, True)
            SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence, passing C_RBN1_3.
    ''' </summary>
    Private Sub rbn1_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbn1_3.CheckedChanged
        rbn1_1.ForeColor = Color.Black
        rbn1_2.ForeColor = Color.Black
        rbn1_3.ForeColor = Color.Black
        rbn1_4.ForeColor = Color.Black
        rbn1_5.ForeColor = Color.Black
        rbn1_6.ForeColor = Color.Black
        rbn1_7.ForeColor = Color.Black
        rbn1_8.ForeColor = Color.Black
        rbn1_3.ForeColor = Color.Red
        If rbn1_3.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN1_3)
        End If
        'フォーカス設定
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            SelectNextControl(txt店舗From, True, True, True, True)
        Else
            SelectNextControl(txt店舗From, True, True, True, True)
            SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence, passing C_RBN1_4.
    ''' </summary>
    Private Sub rbn1_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbn1_4.CheckedChanged
        rbn1_1.ForeColor = Color.Black
        rbn1_2.ForeColor = Color.Black
        rbn1_3.ForeColor = Color.Black
        rbn1_4.ForeColor = Color.Black
        rbn1_5.ForeColor = Color.Black
        rbn1_6.ForeColor = Color.Black
        rbn1_7.ForeColor = Color.Black
        rbn1_8.ForeColor = Color.Black
        rbn1_4.ForeColor = Color.Red
        If rbn1_4.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN1_4)
        End If
        'フォーカス設定
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            SelectNextControl(txt店舗From, True, True, True, True)
        Else
            SelectNextControl(txt店舗From, True, True, True, True)
            SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence, passing C_RBN1_5.
    ''' </summary>
    Private Sub rbn1_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbn1_5.CheckedChanged
        rbn1_1.ForeColor = Color.Black
        rbn1_2.ForeColor = Color.Black
        rbn1_3.ForeColor = Color.Black
        rbn1_4.ForeColor = Color.Black
        rbn1_5.ForeColor = Color.Black
        rbn1_6.ForeColor = Color.Black
        rbn1_7.ForeColor = Color.Black
        rbn1_8.ForeColor = Color.Black
        rbn1_5.ForeColor = Color.Red
        If rbn1_5.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN1_5)
        End If
        'フォーカス設定
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            SelectNextControl(txt店舗From, True, True, True, True)
        Else
            SelectNextControl(txt店舗From, True, True, True, True)
            SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence, passing C_RBN1_6.
    ''' </summary>
    Private Sub rbn1_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbn1_6.CheckedChanged
        rbn1_1.ForeColor = Color.Black
        rbn1_2.ForeColor = Color.Black
        rbn1_3.ForeColor = Color.Black
        rbn1_4.ForeColor = Color.Black
        rbn1_5.ForeColor = Color.Black
        rbn1_6.ForeColor = Color.Black
        rbn1_7.ForeColor = Color.Black
        rbn1_8.ForeColor = Color.Black
        rbn1_6.ForeColor = Color.Red
        If rbn1_6.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN1_6)
        End If
        'フォーカス設定
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            SelectNextControl(txt店舗From, True, True, True, True)
        Else
            SelectNextControl(txt店舗From, True, True, True, True)
            SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence, passing C_RBN1_7.
    ''' </summary>
    Private Sub rbn1_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbn1_7.CheckedChanged
        rbn1_1.ForeColor = Color.Black
        rbn1_2.ForeColor = Color.Black
        rbn1_3.ForeColor = Color.Black
        rbn1_4.ForeColor = Color.Black
        rbn1_5.ForeColor = Color.Black
        rbn1_6.ForeColor = Color.Black
        rbn1_7.ForeColor = Color.Black
        rbn1_8.ForeColor = Color.Black
        rbn1_7.ForeColor = Color.Red
        If rbn1_7.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN1_7)
        End If
        'フォーカス設定
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            SelectNextControl(txt店舗From, True, True, True, True)
        Else
            SelectNextControl(txt店舗From, True, True, True, True)
            SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence, passing C_RBN1_8, the last button of the first group.
    ''' </summary>
    Private Sub rbn1_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbn1_8.CheckedChanged
        rbn1_1.ForeColor = Color.Black
        rbn1_2.ForeColor = Color.Black
        rbn1_3.ForeColor = Color.Black
        rbn1_4.ForeColor = Color.Black
        rbn1_5.ForeColor = Color.Black
        rbn1_6.ForeColor = Color.Black
        rbn1_7.ForeColor = Color.Black
        rbn1_8.ForeColor = Color.Black
        rbn1_8.ForeColor = Color.Red
        If rbn1_8.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN1_8)
        End If
        'フォーカス設定
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            SelectNextControl(txt店舗From, True, True, True, True)
        Else
            SelectNextControl(txt店舗From, True, True, True, True)
            SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub
    ''' <summary>
    ''' The second group runs sub通常指定 first on every change, including an uncheck, before recoloring
    ''' and sending C_RBN2_1.
    ''' </summary>
    Private Sub rbn2_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbn2_1.CheckedChanged
        '通常指定のとき
        Call sub通常指定()
        rbn2_1.ForeColor = Color.Black
        rbn2_2.ForeColor = Color.Black
        rbn2_3.ForeColor = Color.Black
        rbn2_4.ForeColor = Color.Black
        rbn2_5.ForeColor = Color.Black
        rbn2_6.ForeColor = Color.Black
        rbn2_7.ForeColor = Color.Black
        rbn2_8.ForeColor = Color.Black
        rbn2_1.ForeColor = Color.Red
        If rbn2_1.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN2_1)
        End If
        'フォーカス設定
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            SelectNextControl(txt店舗From, True, True, True, True)
        Else
            SelectNextControl(txt店舗From, True, True, True, True)
            SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Same as rbn2_1: sub通常指定 runs first, then the recolor, and then C_RBN2_2 is sent, but only
    ''' when this button is checked.
    ''' </summary>
    Private Sub rbn2_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbn2_2.CheckedChanged
        Call sub通常指定()
        rbn2_1.ForeColor = Color.Black
        rbn2_2.ForeColor = Color.Black
        rbn2_3.ForeColor = Color.Black
        rbn2_4.ForeColor = Color.Black
        rbn2_5.ForeColor = Color.Black
        rbn2_6.ForeColor = Color.Black
        rbn2_7.ForeColor = Color.Black
        rbn2_8.ForeColor = Color.Black
        rbn2_2.ForeColor = Color.Red
        If rbn2_2.Checked = True Then
            Call CntFP_cntFkey_Down(C_RBN2_2)
        End If
        'フォーカス設定
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            SelectNextControl(txt店舗From, True, True, True, True)
        Else
            SelectNextControl(txt店舗From, True, True, True, True)
            SelectNextControl(ActiveControl, False, True, True, True)
        End If
    End Sub

#End Region

End Class
