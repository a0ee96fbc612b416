' Lays out and initializes a print-range entry form from shared settings arrays. Element 0 of
' gudt項目Data gives the header title. Each later element is matched by its index against the C_
' constants, and if active it places, labels, sizes and shows one row: a caption, From and To text
' boxes, optional lookup combos, and name or note labels on a second line. After the rows, the
' check-box and radio-button groups are titled, filled and placed from gudtチェックボックス項目Data and
' gudtラジオボックス項目Data. Several rows write mintToTxtFlag = 0 back into gudt項目Data and hand over to a
' per-row _Sub method for an alternative layout. Controls are almost only switched on here, so
' skipped rows keep whatever state the form already gave them.
Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads every value it applies from gudt項目Data, gudtチェックボックス項目Data, gudtラジオボックス項目Data,
    ''' gintIni処理店舗 and gintIniSyohnCbo, so those must be filled before it runs. There is no error
    ''' handling. An empty gudt項目Data, or a C_チェック or C_ラジオ index beyond its array, raises an
    ''' exception out of this method and leaves the form partly configured.
    ''' </summary>
    Public Sub sub画面項目セット処理()

        'ヘッダータイトル取得＆セット
        gHeaderTitle = RTrim(gudt項目Data(0).mstrMemo1)

        ' Element 0 only feeds gHeaderTitle above, where RTrim drops trailing blanks ("Sales   "
        ' becomes "Sales"). Row layout therefore starts at index 1 and runs to UBound, the last
        ' valid index, so an array of 25 elements lays out at most rows 1 to 24.
        Dim i項目NO As Integer
        For i項目NO = 1 To UBound(gudt項目Data)
            ' itest is a copy of the loop counter and the branches index with it. The write-backs
            ' in the 店舗 and 店舗１ cases use i項目NO, which holds the same value at that point.
            Dim itest As Integer = i項目NO
            ' A row is skipped entirely, with nothing on the form changed, when its mintFlag or
            ' its mintIndex is 0. A mintIndex of 0 would give tab indexes -1 and 0, and WinForms
            ' rejects a negative TabIndex. Nothing else filters mintIndex, so every active row
            ' relies on it being positive. Inside the Else every case sees a nonzero mintFlag.
            If gudt項目Data(itest).mintFlag = 0 Or gudt項目Data(itest).mintIndex = 0 Then
            Else
                ' The array position itself picks the control set: each C_ constant is the index
                ' of one row kind. An active index that matches none of the cases is silently left
                ' unconfigured.
                Select Case i項目NO
                    ' The 店舗 row adds two things to the common layout. Its range start can be
                    ' preset and locked from gintIni処理店舗, and when it does not get a From/To pair
                    ' the row is handed to Sub画面項目セット店舗_Sub.
                    Case C_店舗
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        ' mstrName becomes the row caption, shown in the label at the row's left
                        ' edge.
                        Me.lbl店舗.Text = gudt項目Data(itest).mstrName
                        ' Each row owns two consecutive tab positions from mintIndex n: From gets
                        ' 2n-1 and To gets 2n. For example, mintIndex 3 gives 5 and 6, so Tab
                        ' walks the rows in mintIndex order whatever their on-screen positions.
                        Me.txt店舗From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        ' The same mintTabStop goes to both ends of the row, so a row is either
                        ' wholly in the Tab cycle or wholly out of it.
                        Me.txt店舗From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt店舗To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt店舗To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt店舗From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt店舗To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        ' MaxLength is taken from the same mintNnsMaxByte as NnsMaxByte, so the
                        ' standard TextBox character limit and that setting always agree for both
                        ' ends of the row.
                        Me.txt店舗From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt店舗To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' NnsMaxValue gets 10^n - 1, the largest number with n = mintNnsMaxByte
                        ' digits: n = 5 gives 99999 and n = 0 gives 0. Math.Pow returns a Double,
                        ' so the value is exact only up to n = 15; for n = 16 the subtraction is
                        ' lost to rounding and 1E16 results.
                        Me.txt店舗From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt店舗To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl店舗.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt店舗From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo店舗From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl店舗から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt店舗To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo店舗To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl店舗.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt店舗From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo店舗From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl店舗から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt店舗To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo店舗To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl店舗NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl店舗NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl店舗Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl店舗NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl店舗NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl店舗Note.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lbl店舗NmFrom.Text = ""
                        ' The Top and Left writes above put the caption, From box, From combo, から
                        ' label, To box and To combo on the row line at mintPosY, each shifted
                        ' right by its C_Left_ offset. The name and note labels go 28 pixels
                        ' lower, so with mintPosY 100 they sit at Top 128, under the From and To
                        ' boxes. Blanking their texts here removes any text they held before.
                        Me.lbl店舗NmTo.Text = ""
                        Me.lbl店舗Note.Text = ""

                        ' For an active row the caption, From box and From combo are always shown.
                        ' Whether the To side appears is decided further down.
                        Me.lbl店舗.Visible = True
                        Me.txt店舗From.Visible = True
                        Me.cbo店舗From.Visible = True

                        ' The From name label is switched on before the note test. mintNoteFlag 2
                        ' leaves it on, and 1 turns it off again.
                        Me.lbl店舗NmFrom.Visible = True

                        'Label6
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            ' With mintNoteFlag 1 the note text replaces both name labels. All
                            ' three share Top mintPosY + 28, and the note has the same Left as the
                            ' From name label, so showing them together would overlap.
                            Me.lbl店舗Note.Visible = True
                            Me.lbl店舗Note.Text = gudt項目Data(itest).mstrNoteContents
                            Me.lbl店舗NmFrom.Visible = False
                            Me.lbl店舗NmTo.Visible = False
                        Else
                            ' Any other mintNoteFlag value shows name labels: the From one always,
                            ' and the To one only when mintToTxtFlag marks the row as a range.
                            Me.lbl店舗NmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl店舗NmTo.Visible = True
                            Else
                            End If
                        End If

                        ' The value 99999 in gintIni処理店舗 lets the row use its configured range.
                        ' Any other value is used as a fixed code that presets both ends and locks
                        ' the From side.
                        If gintIni処理店舗 = 99999 Then

                            ' A From/To pair is shown only when mintFlag is exactly 1 and
                            ' mintToTxtFlag is 1. Both ends are then seeded with "####0", which
                            ' drops leading zeros: 120 shows as "120" and 0 as "0".
                            If (gudt項目Data(itest).mintFlag = 1) And (gudt項目Data(itest).mintToTxtFlag = 1) Then
                                Me.lbl店舗から.Visible = True
                                Me.txt店舗To.Visible = True
                                Me.cbo店舗To.Visible = True
                                Me.txt店舗From.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                                Me.txt店舗To.Text = Format(gudt項目Data(itest).mlngInitTo, "####0")
                            Else
                                ' On the other path the shared entry is set to single-value
                                ' (mintToTxtFlag 0) before Sub画面項目セット店舗_Sub runs, so later readers
                                ' of gudt項目Data see 0 rather than the configured value. No From
                                ' text is written here on this path.
                                gudt項目Data(i項目NO).mintToTxtFlag = 0
                                Call Sub画面項目セット店舗_Sub()
                            End If
                        Else
                            '自拠点の店コードが表示されるようにするための記述(パフォーマンスの向上)
                            Me.txt店舗From.Text = Format(gintIni処理店舗, "####0")
                            ' Both ends receive the same formatted preset, so code 123 puts "123"
                            ' in From and To and the preset range covers exactly that one value.
                            Me.txt店舗To.Text = Format(gintIni処理店舗, "####0")

                            If gintIni処理店舗 = 99999 Then
                            Else
                                ' Disabling the From box and its combo keeps the range start at
                                ' the preset. These lines run after the note logic, so hiding the
                                ' To name label overrides whatever that logic set for it.
                                Me.txt店舗From.Enabled = False
                                Me.cbo店舗From.Enabled = False
                                Me.lbl店舗NmTo.Visible = False
                            End If
                        End If

                    ' The 年月 row follows the common layout. It always seeds From from mlngInitFrom
                    ' and adds the To side only for a range. It has no combo-hiding or preset
                    ' rules of its own.
                    Case C_年月
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl年月.Text = gudt項目Data(itest).mstrName
                        ' The tab pair for this row is 2n-1 and 2n from its mintIndex, the same as
                        ' every other row, so overlapping mintIndex values between rows would give
                        ' duplicate tab positions.
                        Me.txt年月From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt年月From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt年月To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt年月To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt年月From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt年月From.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt年月To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt年月To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' This is the same 10^n - 1 ceiling as the other numeric rows; with
                        ' mintNnsMaxByte 6 both boxes get 999999.
                        Me.txt年月From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt年月To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1

                        'Label
                        Me.lbl年月.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt年月From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo年月From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl年月から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt年月To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo年月To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl年月.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt年月From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo年月From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl年月から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt年月To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo年月To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl年月NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl年月NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl年月Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl年月NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl年月NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl年月Note.Left = gudt項目Data(itest).mintPosX + C_Left_A


                        'Label
                        Me.lbl年月NmFrom.Text = ""
                        ' These blanked name labels stay hidden on this row unless the full note
                        ' test below switches them on, because this case, unlike 店舗, shows no name
                        ' label before that test.
                        Me.lbl年月NmTo.Text = ""
                        Me.lbl年月Note.Text = ""

                        ' Caption, From box and From combo appear whatever mintToTxtFlag holds;
                        ' only the から label, To box and To combo depend on it.
                        Me.lbl年月.Visible = True
                        Me.txt年月From.Visible = True
                        Me.cbo年月From.Visible = True

                        ' A range (mintToTxtFlag 1) shows the To side and seeds both ends. Any
                        ' other value leaves the To controls in their existing state.
                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lbl年月から.Visible = True
                            Me.txt年月To.Visible = True
                            Me.cbo年月To.Visible = True

                            ' "0000/00" pads to four digits, then a literal slash, then two
                            ' digits: 202404 becomes "2024/04" and 0 becomes "0000/00". Extra
                            ' leading digits are kept rather than cut, so 1202404 becomes
                            ' "12024/04".
                            Me.txt年月From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00")
                            Me.txt年月To.Text = Format(gudt項目Data(itest).mlngInitTo, "0000/00")

                        Else
                            ' A single-value row seeds only From; the To box keeps the text it
                            ' already had.
                            Me.txt年月From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00")
                        End If

                        ' This first note test shows the note and hides the From name label for
                        ' mintNoteFlag 1. The full test below repeats those steps and also hides
                        ' the To name label, so the final label state is decided by that second
                        ' block.
                        If gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl年月Note.Visible = True
                            Me.lbl年月Note.Text = gudt項目Data(itest).mstrNoteContents
                            Me.lbl年月NmFrom.Visible = False
                        End If

                        'Label4
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl年月Note.Visible = True
                            Me.lbl年月Note.Text = gudt項目Data(itest).mstrNoteContents
                            Me.lbl年月NmFrom.Visible = False
                            Me.lbl年月NmTo.Visible = False
                        Else
                            ' For mintNoteFlag values other than 1 and 2 the name labels appear,
                            ' From always and To only for a range. With 2 neither name label is
                            ' changed.
                            Me.lbl年月NmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl年月NmTo.Visible = True
                            Else
                            End If
                        End If


                    ' The 日付 row mirrors the 年月 row, including its two note tests, but seeds with
                    ' the eight-digit mask "0000/00/00".
                    Case C_日付
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl日付.Text = gudt項目Data(itest).mstrName
                        Me.txt日付From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt日付From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt日付To.TabIndex = gudt項目Data(itest).mintIndex * 2
                        Me.txt日付To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt日付From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt日付From.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt日付To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt日付To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' The ceiling follows the digit count, so mintNnsMaxByte 8 gives 99999999,
                        ' which is the largest eight-digit number the seed mask can show without
                        ' an extra leading digit.
                        Me.txt日付From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt日付To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl日付.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt日付From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo日付From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl日付から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt日付To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo日付To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl日付.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt日付From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo日付From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl日付から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt日付To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo日付To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl日付NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl日付NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl日付Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl日付NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl日付NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl日付Note.Left = gudt項目Data(itest).mintPosX + C_Left_A


                        'Label
                        Me.lbl日付NmFrom.Text = ""
                        ' The To and note labels start blank here. The note label only gets text
                        ' when mintNoteFlag is 1, and the name labels are only blanked, never
                        ' filled, in this method.
                        Me.lbl日付NmTo.Text = ""
                        Me.lbl日付Note.Text = ""

                        Me.lbl日付.Visible = True
                        Me.txt日付From.Visible = True
                        Me.cbo日付From.Visible = True

                        ' The range test mirrors the 年月 row: To controls appear and get their seed
                        ' only for mintToTxtFlag 1.
                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lbl日付から.Visible = True
                            Me.txt日付To.Visible = True
                            Me.cbo日付To.Visible = True

                            ' "0000/00/00" splits an eight-digit number 4/2/2: 20240315 becomes
                            ' "2024/03/15". A shorter value is zero-padded on the left, so 240315
                            ' becomes "0024/03/15".
                            Me.txt日付From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00/00")
                            Me.txt日付To.Text = Format(gudt項目Data(itest).mlngInitTo, "0000/00/00")

                        Else
                            Me.txt日付From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00/00")
                        End If

                        ' As in the 年月 row, this first block is superseded by the full note test
                        ' that follows.
                        If gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl日付Note.Visible = True
                            Me.lbl日付Note.Text = gudt項目Data(itest).mstrNoteContents
                            Me.lbl日付NmFrom.Visible = False
                        End If

                        'Label4
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl日付Note.Visible = True
                            Me.lbl日付Note.Text = gudt項目Data(itest).mstrNoteContents
                            ' Hiding both name labels keeps them from overlapping the note, which
                            ' shares their second line.
                            Me.lbl日付NmFrom.Visible = False
                            Me.lbl日付NmTo.Visible = False
                        Else
                            Me.lbl日付NmFrom.Visible = True
                            'Label5
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl日付NmTo.Visible = True
                            Else
                            End If
                        End If

                    ' The 大分 row drives the 大分類 controls. It differs from the 年月 pattern only in
                    ' its "###0" seed format and in having a single note test.
                    Case C_大分
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl大分類.Text = gudt項目Data(itest).mstrName
                        ' From and To take the tab pair 2n-1 and 2n from this row's mintIndex, so
                        ' the 大分類 boxes sit in the Tab cycle where mintIndex places them, not
                        ' where they appear.
                        Me.txt大分類From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt大分類From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt大分類To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt大分類To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt大分類From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt大分類To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt大分類From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt大分類To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' The 10^n - 1 ceiling: mintNnsMaxByte 3 gives 999 for both boxes.
                        Me.txt大分類From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt大分類To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl大分類.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt大分類From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo大分類From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl大分類から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt大分類To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo大分類To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl大分類.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt大分類From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo大分類From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl大分類から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt大分類To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo大分類To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl大分類NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl大分類NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl大分類Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl大分類NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl大分類NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl大分類Note.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lbl大分類NmFrom.Text = ""
                        Me.lbl大分類NmTo.Text = ""
                        Me.lbl大分類Note.Text = ""

                        ' Caption, From box and From combo are shown unconditionally for this
                        ' active row.
                        Me.lbl大分類.Visible = True
                        Me.txt大分類From.Visible = True
                        Me.cbo大分類From.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lbl大分類から.Visible = True
                            Me.txt大分類To.Visible = True
                            Me.cbo大分類To.Visible = True

                            ' "###0" keeps at least one digit and no leading zeros: 7 gives "7"
                            ' and 0 gives "0". The number of # signs is not a limit, so 12345 is
                            ' still shown in full.
                            Me.txt大分類From.Text = Format(gudt項目Data(itest).mlngInitFrom, "###0")
                            Me.txt大分類To.Text = Format(gudt項目Data(itest).mlngInitTo, "###0")
                        Else
                            Me.txt大分類From.Text = Format(gudt項目Data(itest).mlngInitFrom, "###0")
                        End If

                        ' mintNoteFlag 2 leaves the name labels as they were. A value of 1 shows
                        ' the note and hides both name labels, and anything else shows the From
                        ' name label and, for a range, the To one.
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl大分類Note.Visible = True
                            Me.lbl大分類Note.Text = gudt項目Data(itest).mstrNoteContents
                            Me.lbl大分類NmFrom.Visible = False
                            Me.lbl大分類NmTo.Visible = False
                        Else
                            Me.lbl大分類NmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl大分類NmTo.Visible = True
                            Else
                            End If
                        End If

                    ' The 分類 row repeats the 大分 pattern on its own controls with the same "###0"
                    ' seed format.
                    Case C_分類
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl分類.Text = gudt項目Data(itest).mstrName
                        Me.txt分類From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt分類From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt分類To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt分類To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt分類From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt分類To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt分類From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt分類To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' Ceiling 10^n - 1 from mintNnsMaxByte, as for the other numeric rows; n =
                        ' 2 gives 99.
                        Me.txt分類From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt分類To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl分類.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt分類From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo分類From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl分類から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt分類To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo分類To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl分類.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt分類From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo分類From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl分類から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt分類To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo分類To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl分類NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl分類NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl分類Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl分類NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl分類NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl分類Note.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lbl分類NmFrom.Text = ""
                        Me.lbl分類NmTo.Text = ""
                        Me.lbl分類Note.Text = ""

                        ' The visible set for an active 分類 row is always caption, From box and
                        ' From combo; the To side follows mintToTxtFlag below.
                        Me.lbl分類.Visible = True
                        Me.txt分類From.Visible = True
                        Me.cbo分類From.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lbl分類から.Visible = True
                            Me.txt分類To.Visible = True
                            Me.cbo分類To.Visible = True

                            ' Both ends use "###0", so a seed of 0 shows as "0", not as an empty
                            ' box.
                            Me.txt分類From.Text = Format(gudt項目Data(itest).mlngInitFrom, "###0")
                            Me.txt分類To.Text = Format(gudt項目Data(itest).mlngInitTo, "###0")
                        Else
                            Me.txt分類From.Text = Format(gudt項目Data(itest).mlngInitFrom, "###0")
                        End If


                        ' The note test is the same three-way choice as the 大分 row, including
                        ' hiding both name labels when the note is shown.
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl分類Note.Visible = True
                            Me.lbl分類Note.Text = gudt項目Data(itest).mstrNoteContents
                            Me.lbl分類NmFrom.Visible = False
                            Me.lbl分類NmTo.Visible = False
                        Else
                            Me.lbl分類NmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl分類NmTo.Visible = True
                            Else
                            End If
                        End If

                    ' The 部門 row has a third text box, txt部門Free, and branches on mintFlag.
                    ' Exactly 1 gives the ordinary From/To layout, and any other nonzero value
                    ' switches to the alternative layout of Sub画面項目セット部門_Sub.
                    Case C_部門
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If

                        Me.lbl部門.Text = gudt項目Data(itest).mstrName
                        Me.txt部門From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        ' txt部門Free takes the same tab index as txt部門From, 2n-1, so the two share
                        ' one tab slot. WinForms orders controls with equal tab indexes by their
                        ' z-order.
                        Me.txt部門Free.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt部門From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt部門To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt部門To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt部門From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt部門To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt部門From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt部門To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' The ceiling applies to From and To only; txt部門Free gets no NnsMaxByte,
                        ' MaxLength or NnsMaxValue here.
                        Me.txt部門From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt部門To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl部門.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt部門From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo部門From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl部門から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt部門To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo部門To.Top = gudt項目Data(itest).mintPosY
                        'Textbox3 
                        Me.txt部門Free.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl部門.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt部門From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo部門From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl部門から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt部門To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo部門To.Left = gudt項目Data(itest).mintPosX + C_Left_E
                        'テキストボックス3
                        Me.txt部門Free.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label4
                        Me.lbl部門NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl部門NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl部門Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl部門NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl部門NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl部門Note.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lbl部門NmFrom.Text = ""
                        ' txt部門Free was placed exactly over txt部門From, at the same Top and at Left
                        ' mintPosX + C_Left_A. This method never changes its visibility, so which
                        ' of the two is seen depends on the state they already have.
                        Me.lbl部門NmTo.Text = ""
                        Me.lbl部門Note.Text = ""

                        ' The caption is shown whatever mintFlag holds; the From controls are
                        ' shown only in the standard layout below.
                        Me.lbl部門.Visible = True

                        ' mintFlag exactly 1 selects the standard layout. The outer guard already
                        ' excluded 0, so the Else is reached for any other value, such as 2.
                        If gudt項目Data(itest).mintFlag = 1 Then
                            Me.txt部門From.Visible = True
                            Me.cbo部門From.Visible = True

                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl部門から.Visible = True
                                Me.txt部門To.Visible = True
                                Me.cbo部門To.Visible = True

                                ' "###0" seeds: 305 shows as "305" in each box that is seeded.
                                Me.txt部門From.Text = Format(gudt項目Data(itest).mlngInitFrom, "###0")
                                Me.txt部門To.Text = Format(gudt項目Data(itest).mlngInitTo, "###0")
                            Else
                                Me.txt部門From.Text = Format(gudt項目Data(itest).mlngInitFrom, "###0")
                            End If

                            If gudt項目Data(itest).mintNoteFlag = 2 Then
                            ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                                ' Unlike the earlier rows, mintNoteFlag 1 shows the note here
                                ' without hiding the name labels; they keep the state they had,
                                ' and the note shares the From name label's position.
                                Me.lbl部門Note.Visible = True
                                Me.lbl部門Note.Text = gudt項目Data(itest).mstrNoteContents
                            Else
                                Me.lbl部門NmFrom.Visible = True
                                If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                    Me.lbl部門NmTo.Visible = True
                                Else
                                End If
                            End If

                        Else
                            ' In the alternative layout the shared entry is first set to
                            ' single-value, then Sub画面項目セット部門_Sub runs. This method shows neither
                            ' the From box nor its combo on this path.
                            gudt項目Data(itest).mintToTxtFlag = 0
                            Call Sub画面項目セット部門_Sub()

                        End If

                    ' The 仕入先 row follows the 部門 pattern, with its own Free box and with
                    ' Sub画面項目セット仕入先_Sub for mintFlag values other than 1.
                    Case C_仕入先
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If

                        Me.lbl仕入先.Text = gudt項目Data(itest).mstrName
                        Me.txt仕入先From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        ' txt仕入先Free shares From's tab index 2n-1 and, below, its Top and Left, so
                        ' it overlays the From box exactly.
                        Me.txt仕入先Free.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt仕入先From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt仕入先To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt仕入先To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt仕入先From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt仕入先To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt仕入先From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt仕入先To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' The 10^n - 1 ceiling covers the From and To boxes only, not the Free
                        ' box.
                        Me.txt仕入先From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt仕入先To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl仕入先.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt仕入先From.Top = gudt項目Data(itest).mintPosY
                        'テキストボックス3
                        Me.txt仕入先Free.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo仕入先from.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl仕入先から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt仕入先To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo仕入先To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl仕入先.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt仕入先From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'テキストボックス3
                        Me.txt仕入先Free.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo仕入先from.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl仕入先から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt仕入先To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo仕入先To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl仕入先NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl仕入先NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl仕入先Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl仕入先NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl仕入先NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl仕入先Note.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lbl仕入先NmFrom.Text = ""
                        Me.lbl仕入先NmTo.Text = ""
                        Me.lbl仕入先Note.Text = ""

                        ' The caption appears on both paths; everything else on the row depends on
                        ' mintFlag being exactly 1.
                        Me.lbl仕入先.Visible = True
                        If gudt項目Data(itest).mintFlag = 1 Then
                            Me.txt仕入先From.Visible = True
                            Me.cbo仕入先from.Visible = True

                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl仕入先から.Visible = True
                                Me.txt仕入先To.Visible = True
                                Me.cbo仕入先To.Visible = True

                                ' "#####0" keeps at least one digit and drops leading zeros: 4021
                                ' becomes "4021" and 0 becomes "0".
                                Me.txt仕入先From.Text = Format(gudt項目Data(itest).mlngInitFrom, "#####0")
                                Me.txt仕入先To.Text = Format(gudt項目Data(itest).mlngInitTo, "#####0")
                            Else
                                Me.txt仕入先From.Text = Format(gudt項目Data(itest).mlngInitFrom, "#####0")
                            End If


                            ' The note branch shows the note for mintNoteFlag 1 but leaves the
                            ' name labels untouched, as in the 部門 row.
                            If gudt項目Data(itest).mintNoteFlag = 2 Then
                            ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                                Me.lbl仕入先Note.Visible = True
                                Me.lbl仕入先Note.Text = gudt項目Data(itest).mstrNoteContents
                            Else
                                Me.lbl仕入先NmFrom.Visible = True
                                If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                    Me.lbl仕入先NmTo.Visible = True
                                Else
                                End If
                            End If

                        Else
                            ' As in the 部門 row, the shared entry is forced to mintToTxtFlag 0
                            ' before control passes to the row's _Sub method.
                            gudt項目Data(itest).mintToTxtFlag = 0
                            Call Sub画面項目セット仕入先_Sub()
                        End If

                    ' The メーカー row also follows the 部門 pattern, with a Free box, a wider seed
                    ' format, and Sub画面項目セットメーカー_Sub for mintFlag values other than 1.
                    Case C_メーカー
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If

                        Me.lblメーカー.Text = gudt項目Data(itest).mstrName
                        Me.txtメーカーFrom.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        ' txtメーカーFree shares the From box's tab slot and position, just as the
                        ' other Free boxes do.
                        Me.txtメーカーFree.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txtメーカーFrom.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txtメーカーTo.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txtメーカーTo.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txtメーカーFrom.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtメーカーTo.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txtメーカーFrom.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtメーカーTo.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' With mintNnsMaxByte 9 the ceiling is 999999999.
                        Me.txtメーカーFrom.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txtメーカーTo.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lblメーカー.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txtメーカーFrom.Top = gudt項目Data(itest).mintPosY
                        'テキストボックス3
                        Me.txtメーカーFree.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cboメーカーFrom.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lblメーカーから.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txtメーカーTo.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cboメーカーTo.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lblメーカー.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txtメーカーFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'テキストボックス3
                        Me.txtメーカーFree.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cboメーカーFrom.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lblメーカーから.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txtメーカーTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cboメーカーTo.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lblメーカーNmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lblメーカーNmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lblメーカーNote.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lblメーカーNmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lblメーカーNmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lblメーカーNote.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lblメーカーNmFrom.Text = ""
                        Me.lblメーカーNmTo.Text = ""
                        Me.lblメーカーNote.Text = ""

                        ' Only the caption is guaranteed visible; the standard layout below adds
                        ' the From box and combo.
                        Me.lblメーカー.Visible = True
                        If gudt項目Data(itest).mintFlag = 1 Then
                            Me.txtメーカーFrom.Visible = True
                            Me.cboメーカーFrom.Visible = True

                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lblメーカーから.Visible = True
                                Me.txtメーカーTo.Visible = True
                                Me.cboメーカーTo.Visible = True

                                ' "########0" behaves like the shorter masks, and the count of #
                                ' signs sets no limit: 123456789 and 12 print as "123456789" and
                                ' "12".
                                Me.txtメーカーFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "########0")
                                Me.txtメーカーTo.Text = Format(gudt項目Data(itest).mlngInitTo, "########0")
                            Else
                                Me.txtメーカーFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "########0")
                            End If


                            ' Only mintNoteFlag 1 shows the note, and values other than 1 and 2
                            ' show the name labels; 2 changes nothing.
                            If gudt項目Data(itest).mintNoteFlag = 2 Then
                            ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                                Me.lblメーカーNote.Visible = True
                                Me.lblメーカーNote.Text = gudt項目Data(itest).mstrNoteContents
                            Else
                                Me.lblメーカーNmFrom.Visible = True
                                If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                    Me.lblメーカーNmTo.Visible = True
                                Else
                                End If
                            End If
                        Else
                            ' The alternative path records single-value mode in gudt項目Data and
                            ' calls Sub画面項目セットメーカー_Sub.
                            gudt項目Data(itest).mintToTxtFlag = 0
                            Call Sub画面項目セットメーカー_Sub()
                        End If

                    ' The 商品 row uses If/Else instead of Exit Select, so the gintIniSyohnCbo check
                    ' after it runs for every row that reaches this case.
                    Case C_商品
                        If gudt項目Data(itest).mintFlag = 0 Then
                        Else
                            Me.lbl商品.Text = gudt項目Data(itest).mstrName
                            ' From and To get the usual tab pair 2n-1 and 2n; this row has no Free
                            ' box.
                            Me.txt商品From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                            Me.txt商品From.TabStop = gudt項目Data(itest).mintTabStop
                            Me.txt商品To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                            Me.txt商品To.TabStop = gudt項目Data(itest).mintTabStop

                            'MaxLength対応
                            Me.txt商品From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                            Me.txt商品To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                            Me.txt商品From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                            Me.txt商品To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                            ' Ceiling 10^n - 1; for mintNnsMaxByte 13 that is 9999999999999, still
                            ' exactly representable in a Double.
                            Me.txt商品From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                            Me.txt商品To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                            'Label
                            Me.lbl商品.Top = gudt項目Data(itest).mintPosY
                            'TextBox1
                            Me.txt商品From.Top = gudt項目Data(itest).mintPosY
                            'コンボボックス1
                            Me.Cbo商品From.Top = gudt項目Data(itest).mintPosY
                            'Label2
                            Me.lbl商品から.Top = gudt項目Data(itest).mintPosY
                            'Textbox2 
                            Me.txt商品To.Top = gudt項目Data(itest).mintPosY
                            'コンボボックス2
                            Me.cbo商品To.Top = gudt項目Data(itest).mintPosY

                            'Label
                            Me.lbl商品.Left = gudt項目Data(itest).mintPosX
                            'TextBox1
                            Me.txt商品From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                            'コンボボックス1
                            Me.Cbo商品From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                            'Label2
                            Me.lbl商品から.Left = gudt項目Data(itest).mintPosX + C_Left_C

                            'Textbox2 
                            Me.txt商品To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                            'コンボボックス2
                            Me.cbo商品To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                            'Label4
                            Me.lbl商品NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                            'Label5
                            Me.lbl商品NmTo.Top = gudt項目Data(itest).mintPosY + 28
                            'Label7
                            Me.lbl商品Note.Top = gudt項目Data(itest).mintPosY + 28

                            'Label4
                            Me.lbl商品NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                            'Label5
                            Me.lbl商品NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                            'Label7
                            Me.lbl商品Note.Left = gudt項目Data(itest).mintPosX + C_Left_A

                            'Label
                            Me.lbl商品NmFrom.Text = ""
                            Me.lbl商品NmTo.Text = ""
                            Me.lbl商品Note.Text = ""

                            ' Both 商品 combos may be shown here and hidden again further down,
                            ' depending on gintIniSyohnCbo.
                            Me.lbl商品.Visible = True
                            Me.txt商品From.Visible = True
                            Me.Cbo商品From.Visible = True

                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl商品から.Visible = True
                                Me.txt商品To.Visible = True
                                Me.cbo商品To.Visible = True

                                ' "############0" shows the seed as a plain integer with no
                                ' leading zeros: 1234567890123 becomes "1234567890123".
                                Me.txt商品From.Text = Format(gudt項目Data(itest).mlngInitFrom, "############0")
                                Me.txt商品To.Text = Format(gudt項目Data(itest).mlngInitTo, "############0")
                            Else
                                Me.txt商品From.Text = Format(gudt項目Data(itest).mlngInitFrom, "############0")
                            End If

                            ' Note handling as in the 部門 family: mintNoteFlag 1 shows the note
                            ' without hiding the name labels.
                            If gudt項目Data(itest).mintNoteFlag = 2 Then
                            ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                                Me.lbl商品Note.Visible = True
                                Me.lbl商品Note.Text = gudt項目Data(itest).mstrNoteContents
                            Else
                                Me.lbl商品NmFrom.Visible = True
                                If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                    Me.lbl商品NmTo.Visible = True
                                Else
                                End If
                            End If
                        End If

                        ' gintIniSyohnCbo 1 hides both 商品 combos after they were shown above. This
                        ' step must stay after the show step or the combos would reappear. The
                        ' text boxes and tab order are not affected.
                        If gintIniSyohnCbo = 1 Then
                            Me.Cbo商品From.Visible = False
                            Me.cbo商品To.Visible = False
                        End If

                    ' The 得意先 row mixes both patterns. Its From box and combo are shown before the
                    ' mintFlag test, and mintFlag values other than 1 hand off to
                    ' Sub画面項目セット得意先_Sub.
                    Case C_得意先
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl得意先.Text = gudt項目Data(itest).mstrName
                        Me.txt得意先From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt得意先From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt得意先To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt得意先To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt得意先From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt得意先To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt得意先From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt得意先To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' The 10^n - 1 ceiling is applied to the From and To boxes; the Free box
                        ' gets none here.
                        Me.txt得意先From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt得意先To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl得意先.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt得意先From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo得意先From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl得意先から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt得意先To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo得意先to.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl得意先.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt得意先From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo得意先From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl得意先から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt得意先To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo得意先to.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl得意先NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl得意先NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl得意先Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl得意先NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl得意先NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl得意先Note.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lbl得意先NmFrom.Text = ""
                        Me.lbl得意先NmTo.Text = ""
                        Me.lbl得意先Note.Text = ""

                        ' Caption, From box and From combo become visible on both mintFlag paths
                        ' in this row.
                        Me.lbl得意先.Visible = True
                        Me.txt得意先From.Visible = True
                        Me.cbo得意先From.Visible = True
                        ' txt得意先Free gets the From box's tab slot and position only after the From
                        ' controls are shown. Its visibility is not touched here.
                        Me.txt得意先Free.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt得意先Free.Top = gudt項目Data(itest).mintPosY
                        Me.txt得意先Free.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        ' Only the range and note handling depend on mintFlag being exactly 1; the
                        ' From box and combo stay visible on either path.
                        If gudt項目Data(itest).mintFlag = 1 Then

                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl得意先から.Visible = True
                                Me.txt得意先To.Visible = True
                                Me.cbo得意先to.Visible = True

                                ' "############0" seeds, with no leading zeros, so 42 becomes
                                ' "42".
                                Me.txt得意先From.Text = Format(gudt項目Data(itest).mlngInitFrom, "############0")
                                Me.txt得意先To.Text = Format(gudt項目Data(itest).mlngInitTo, "############0")
                            Else
                                Me.txt得意先From.Text = Format(gudt項目Data(itest).mlngInitFrom, "############0")
                            End If


                            If gudt項目Data(itest).mintNoteFlag = 2 Then
                            ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                                Me.lbl得意先Note.Visible = True
                                Me.lbl得意先Note.Text = gudt項目Data(itest).mstrNoteContents
                            Else
                                Me.lbl得意先NmFrom.Visible = True
                                If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                    Me.lbl得意先NmTo.Visible = True
                                Else
                                End If
                            End If
                        Else
                            ' The alternative path records single-value mode in the shared entry,
                            ' then calls Sub画面項目セット得意先_Sub.
                            gudt項目Data(itest).mintToTxtFlag = 0
                            Call Sub画面項目セット得意先_Sub()
                        End If

                    ' The 担当者 row uses the plain pattern: no Free box, no alternative layout, and
                    ' "####0" seeds.
                    Case C_担当者
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl担当者.Text = gudt項目Data(itest).mstrName
                        Me.txt担当者From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt担当者From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt担当者To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt担当者To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt担当者From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt担当者To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt担当者From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt担当者To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' With mintNnsMaxByte 4 both boxes get 9999.
                        Me.txt担当者From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt担当者To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl担当者.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt担当者From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo担当者From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl担当者から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt担当者To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo担当者To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl担当者.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt担当者From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo担当者From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl担当者から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt担当者To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo担当者To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl担当者NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl担当者NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl担当者Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl担当者NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl担当者NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl担当者Note.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lbl担当者NmFrom.Text = ""
                        Me.lbl担当者NmTo.Text = ""
                        Me.lbl担当者Note.Text = ""

                        ' Caption, From box and From combo are always shown for an active 担当者 row.
                        Me.lbl担当者.Visible = True
                        Me.txt担当者From.Visible = True
                        Me.cbo担当者From.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lbl担当者から.Visible = True
                            Me.txt担当者To.Visible = True
                            Me.cbo担当者To.Visible = True

                            ' "####0": 15 becomes "15" and 0 becomes "0".
                            Me.txt担当者From.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                            Me.txt担当者To.Text = Format(gudt項目Data(itest).mlngInitTo, "####0")
                        Else
                            Me.txt担当者From.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                        End If

                        ' mintNoteFlag 1 shows the note but, unlike the 店舗 and 大分 rows, leaves the
                        ' name labels unchanged.
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl担当者Note.Visible = True
                            Me.lbl担当者Note.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            Me.lbl担当者NmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl担当者NmTo.Visible = True
                            Else
                            End If
                        End If


                    ' The クラス row is laid out exactly like the 担当者 row, on its own controls.
                    Case C_クラス
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lblクラス.Text = gudt項目Data(itest).mstrName
                        Me.txtクラスFrom.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txtクラスFrom.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txtクラスTo.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txtクラスTo.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txtクラスFrom.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtクラスTo.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txtクラスFrom.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtクラスTo.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' The same 10^n - 1 ceiling as the other numeric rows.
                        Me.txtクラスFrom.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txtクラスTo.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lblクラス.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txtクラスFrom.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cboクラスFrom.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lblクラスから.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txtクラスTo.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cboクラスTo.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lblクラス.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txtクラスFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cboクラスFrom.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lblクラスから.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txtクラスTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cboクラスTo.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lblクラスNmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lblクラスNmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lblクラスNote.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lblクラスNmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lblクラスNmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lblクラスNote.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lblクラスNmFrom.Text = ""
                        Me.lblクラスNmTo.Text = ""
                        Me.lblクラスNote.Text = ""

                        ' The To side of the クラス row appears only for a range, as below.
                        Me.lblクラス.Visible = True
                        Me.txtクラスFrom.Visible = True
                        Me.cboクラスFrom.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lblクラスから.Visible = True
                            Me.txtクラスTo.Visible = True
                            Me.cboクラスTo.Visible = True

                            ' Both ends use "####0"; a single-value row seeds From only.
                            Me.txtクラスFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                            Me.txtクラスTo.Text = Format(gudt項目Data(itest).mlngInitTo, "####0")
                        Else
                            Me.txtクラスFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                        End If

                        ' Same three-way note choice as the 担当者 row.
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lblクラスNote.Visible = True
                            Me.lblクラスNote.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            Me.lblクラスNmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lblクラスNmTo.Visible = True
                            Else
                            End If
                        End If

                    ' The 委託 row has no combos and no name labels. Only the caption, the From and
                    ' To boxes, the から label and a note label are laid out.
                    Case C_委託
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl委託.Text = gudt項目Data(itest).mstrName
                        Me.txt委託From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt委託From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt委託To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt委託To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt委託From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt委託To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt委託From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt委託To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' Numeric ceiling 10^n - 1, as for the other numeric rows.
                        Me.txt委託From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt委託To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl委託.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt委託From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl委託から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt委託To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl委託.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt委託From.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label2
                        Me.lbl委託から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt委託To.Left = gudt項目Data(itest).mintPosX + C_Left_D

                        'Label7
                        Me.lbl委託Note.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl委託Note.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label
                        Me.lbl委託Note.Text = ""

                        ' The positions above put the note on the second line, 28 pixels down, at
                        ' the From box's Left. The row shows only the caption and From box unless
                        ' it is a range.
                        Me.lbl委託.Visible = True
                        Me.txt委託From.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lbl委託から.Visible = True
                            Me.txt委託To.Visible = True

                            ' "####0" seeds: 8 becomes "8".
                            Me.txt委託From.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                            Me.txt委託To.Text = Format(gudt項目Data(itest).mlngInitTo, "####0")
                        Else
                            Me.txt委託From.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                        End If

                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl委託Note.Visible = True
                            Me.lbl委託Note.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            ' With no name labels there is nothing to show for mintNoteFlag values
                            ' other than 1 and 2, so this branch changes nothing whatever
                            ' mintToTxtFlag holds.
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Else
                            End If
                        End If

                    ' The レポート row has the same reduced control set as the 委託 row: no combos and
                    ' no name labels.
                    Case C_レポート
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lblレポート.Text = gudt項目Data(itest).mstrName
                        Me.txtレポートFrom.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txtレポートFrom.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txtレポートTo.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txtレポートTo.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txtレポートFrom.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtレポートTo.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txtレポートFrom.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtレポートTo.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' Ceiling 10^n - 1 for both boxes.
                        Me.txtレポートFrom.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txtレポートTo.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lblレポート.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txtレポートFrom.Top = gudt項目Data(itest).mintPosY

                        'Label2
                        Me.lblレポートから.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txtレポートTo.Top = gudt項目Data(itest).mintPosY


                        'Label
                        Me.lblレポート.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txtレポートFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label2
                        Me.lblレポートから.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txtレポートTo.Left = gudt項目Data(itest).mintPosX + C_Left_D

                        'Label
                        Me.lblレポートNote.Top = gudt項目Data(itest).mintPosY + 28
                        ' The note label goes on the second line, 28 pixels below the row and
                        ' under the From box, and starts blank.
                        Me.lblレポートNote.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        Me.lblレポートNote.Text = ""

                        Me.lblレポート.Visible = True
                        Me.txtレポートFrom.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lblレポートから.Visible = True
                            Me.txtレポートTo.Visible = True

                            ' "####0" seeds, no leading zeros.
                            Me.txtレポートFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                            Me.txtレポートTo.Text = Format(gudt項目Data(itest).mlngInitTo, "####0")
                        Else
                            Me.txtレポートFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                        End If

                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lblレポートNote.Visible = True
                            Me.lblレポートNote.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            ' As in the 委託 row, the last branch has no labels to switch and leaves
                            ' the form unchanged.
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Else
                            End If
                        End If


                    ' The レジ row uses the full control set and the plain pattern with "####0"
                    ' seeds.
                    Case C_レジ
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lblレジ.Text = gudt項目Data(itest).mstrName
                        Me.txtレジFrom.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txtレジFrom.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txtレジTo.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txtレジTo.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txtレジFrom.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtレジTo.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txtレジFrom.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtレジTo.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' 10^n - 1 ceiling; mintNnsMaxByte 2 gives 99.
                        Me.txtレジFrom.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txtレジTo.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lblレジ.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txtレジFrom.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cboレジFrom.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lblレジから.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txtレジTo.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cboレジTo.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lblレジ.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txtレジFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cboレジFrom.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lblレジから.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txtレジTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cboレジTo.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lblレジNmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lblレジNmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lblレジNote.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lblレジNmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lblレジNmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lblレジNote.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lblレジNmFrom.Text = ""
                        Me.lblレジNmTo.Text = ""
                        Me.lblレジNote.Text = ""

                        ' Caption, From box and From combo are always shown for an active レジ row.
                        Me.lblレジ.Visible = True
                        Me.txtレジFrom.Visible = True
                        Me.cboレジFrom.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lblレジから.Visible = True
                            Me.txtレジTo.Visible = True
                            Me.cboレジTo.Visible = True

                            ' "####0" seeds; a range seeds both ends, otherwise only From.
                            Me.txtレジFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                            Me.txtレジTo.Text = Format(gudt項目Data(itest).mlngInitTo, "####0")
                        Else
                            Me.txtレジFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                        End If

                        ' mintNoteFlag 1 shows the note and leaves the name labels as they were.
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lblレジNote.Visible = True
                            Me.lblレジNote.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            Me.lblレジNmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lblレジNmTo.Visible = True
                            Else
                            End If
                        End If

                    ' The 品番 row is text-based. It sets no NnsMaxValue and seeds the boxes
                    ' straight from the string fields mstrInitFrom and mstrInitTo, without
                    ' formatting.
                    Case C_品番
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl品番.Text = gudt項目Data(itest).mstrName
                        Me.txt品番From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt品番From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt品番to.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt品番to.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt品番From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt品番to.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        ' MaxLength still comes from mintNnsMaxByte, so it limits the characters
                        ' typed even though no numeric ceiling is set.
                        Me.txt品番From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt品番to.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        'Label
                        Me.lbl品番.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt品番From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo品番From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl品番から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt品番to.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo品番To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl品番.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt品番From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo品番From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl品番から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt品番to.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo品番To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl品番NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl品番NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl品番Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl品番NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl品番NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl品番Note.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lbl品番NmFrom.Text = ""
                        Me.lbl品番NmTo.Text = ""
                        Me.lbl品番Note.Text = ""

                        ' The 品番 combos are positioned above but never made visible here. Only the
                        ' caption, the From box and, for ranges, the から label and To box are
                        ' shown.
                        Me.lbl品番.Visible = True
                        Me.txt品番From.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lbl品番から.Visible = True
                            Me.txt品番to.Visible = True

                            ' The strings are copied as stored, so leading zeros or spaces in
                            ' mstrInitFrom survive, unlike in the numeric rows.
                            Me.txt品番From.Text = gudt項目Data(itest).mstrInitFrom
                            Me.txt品番to.Text = gudt項目Data(itest).mstrInitTo
                        Else
                            Me.txt品番From.Text = gudt項目Data(itest).mstrInitFrom
                        End If


                        ' The name labels can still be shown for values other than 1 and 2 even
                        ' though the combos are not.
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl品番Note.Visible = True
                            Me.lbl品番Note.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            Me.lbl品番NmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl品番NmTo.Visible = True
                            Else
                            End If
                        End If

                    ' The カラー row is numeric with the full control set; its note label is the
                    ' control named lblカラーnote.
                    Case C_カラー
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If

                        Me.lblカラー.Text = gudt項目Data(itest).mstrName
                        Me.txtカラーFrom.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txtカラーFrom.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txtカラーTo.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txtカラーTo.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txtカラーFrom.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtカラーTo.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txtカラーFrom.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtカラーTo.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' 10^n - 1 ceiling, as for the other numeric rows.
                        Me.txtカラーFrom.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txtカラーTo.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1

                        'Label
                        Me.lblカラー.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txtカラーFrom.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cboカラーFrom.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lblカラーから.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txtカラーTo.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cboカラーto.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lblカラー.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txtカラーFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cboカラーFrom.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lblカラーから.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txtカラーTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cboカラーto.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lblカラーNmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lblカラーNmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lblカラーnote.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lblカラーNmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lblカラーNmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lblカラーnote.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lblカラーNmFrom.Text = ""
                        Me.lblカラーNmTo.Text = ""
                        Me.lblカラーnote.Text = ""

                        ' Caption, From box and From combo are always shown for this row.
                        Me.lblカラー.Visible = True
                        Me.txtカラーFrom.Visible = True
                        Me.cboカラーFrom.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lblカラーから.Visible = True
                            Me.txtカラーTo.Visible = True
                            Me.cboカラーto.Visible = True

                            ' "####0" seeds: 5 becomes "5".
                            Me.txtカラーFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                            Me.txtカラーTo.Text = Format(gudt項目Data(itest).mlngInitTo, "####0")
                        Else
                            Me.txtカラーFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                        End If

                        ' Same three-way note choice as the other plain rows, applied to
                        ' lblカラーnote.
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lblカラーnote.Visible = True
                            Me.lblカラーnote.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            Me.lblカラーNmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lblカラーNmTo.Visible = True
                            Else
                            End If
                        End If

                    ' The サイズ row repeats the カラー layout on its own controls.
                    Case C_サイズ
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lblサイズ.Text = gudt項目Data(itest).mstrName
                        Me.txtサイズFrom.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txtサイズFrom.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txtサイズTo.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txtサイズTo.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txtサイズFrom.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtサイズTo.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txtサイズFrom.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtサイズTo.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' Ceiling from the digit count, 10^n - 1.
                        Me.txtサイズFrom.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txtサイズTo.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lblサイズ.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txtサイズFrom.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cboサイズFrom.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lblサイズから.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txtサイズTo.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cboサイズTo.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lblサイズ.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txtサイズFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cboサイズFrom.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lblサイズから.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txtサイズTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cboサイズTo.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lblサイズNmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lblサイズNmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lblサイズNote.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lblサイズNmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lblサイズNmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lblサイズNote.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lblサイズNmFrom.Text = ""
                        Me.lblサイズNmTo.Text = ""
                        Me.lblサイズNote.Text = ""

                        ' The From side is always shown; the To side depends on mintToTxtFlag.
                        Me.lblサイズ.Visible = True
                        Me.txtサイズFrom.Visible = True
                        Me.cboサイズFrom.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lblサイズから.Visible = True
                            Me.txtサイズTo.Visible = True
                            Me.cboサイズTo.Visible = True

                            ' "####0" seeds for both ends of a range.
                            Me.txtサイズFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                            Me.txtサイズTo.Text = Format(gudt項目Data(itest).mlngInitTo, "####0")
                        Else
                            Me.txtサイズFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                        End If

                        ' mintNoteFlag 1 shows the note only; the name labels keep their state.
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lblサイズNote.Visible = True
                            Me.lblサイズNote.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            Me.lblサイズNmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lblサイズNmTo.Visible = True
                            Else
                            End If
                        End If

                    ' The 季節 row follows the 部門 pattern, with a Free box, "########0" seeds, and
                    ' Sub画面項目セット季節_Sub for mintFlag values other than 1.
                    Case C_季節
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl季節.Text = gudt項目Data(itest).mstrName '季節
                        Me.txt季節From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        ' txt季節Free shares the From box's tab index 2n-1 and, below, its position,
                        ' as in the other rows that have a Free box.
                        Me.txt季節Free.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt季節From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt季節To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt季節To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt季節From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt季節To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt季節From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt季節To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' The ceiling covers the From and To boxes only.
                        Me.txt季節From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt季節To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl季節.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt季節From.Top = gudt項目Data(itest).mintPosY
                        'テキストボックス3
                        Me.txt季節Free.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo季節From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl季節から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt季節To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo季節To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl季節.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt季節From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'テキストボックス3
                        Me.txt季節Free.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo季節From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl季節から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt季節To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo季節To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl季節NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl季節NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl季節note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl季節NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl季節NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl季節note.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lbl季節NmFrom.Text = ""
                        Me.lbl季節NmTo.Text = ""
                        Me.lbl季節note.Text = ""

                        ' The caption is shown on both paths; the From controls are shown only
                        ' when mintFlag is exactly 1.
                        Me.lbl季節.Visible = True
                        If gudt項目Data(itest).mintFlag = 1 Then
                            Me.txt季節From.Visible = True
                            Me.cbo季節From.Visible = True

                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl季節から.Visible = True
                                Me.txt季節To.Visible = True
                                Me.cbo季節To.Visible = True

                                ' "########0": 20 becomes "20" and 0 becomes "0".
                                Me.txt季節From.Text = Format(gudt項目Data(itest).mlngInitFrom, "########0")
                                Me.txt季節To.Text = Format(gudt項目Data(itest).mlngInitTo, "########0")
                            Else
                                Me.txt季節From.Text = Format(gudt項目Data(itest).mlngInitFrom, "########0")
                            End If


                            ' The note branch leaves the name labels alone when the note is shown.
                            If gudt項目Data(itest).mintNoteFlag = 2 Then
                            ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                                Me.lbl季節note.Visible = True
                                Me.lbl季節note.Text = gudt項目Data(itest).mstrNoteContents
                            Else
                                Me.lbl季節NmFrom.Visible = True
                                If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                    Me.lbl季節NmTo.Visible = True
                                Else
                                End If
                            End If
                        Else
                            ' Single-value mode is stored in the shared entry before
                            ' Sub画面項目セット季節_Sub runs.
                            gudt項目Data(itest).mintToTxtFlag = 0
                            Call Sub画面項目セット季節_Sub()

                        End If

                    ' The 年月日 row and its numbered siblings below share one layout: the full
                    ' control set and eight-digit "0000/00/00" seeds, without the repeated note
                    ' test of the 日付 row.
                    Case C_年月日
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl年月日.Text = gudt項目Data(itest).mstrName
                        Me.txt年月日From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt年月日From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt年月日To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt年月日To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt年月日From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt年月日To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt年月日From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt年月日To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' With mintNnsMaxByte 8 the ceiling is 99999999.
                        Me.txt年月日From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt年月日To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl年月日.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt年月日From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo年月日From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl年月日から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt年月日To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo年月日To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl年月日.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt年月日From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo年月日From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl年月日から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt年月日To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo年月日To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl年月日NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl年月日NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl年月日note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl年月日NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl年月日NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl年月日note.Left = gudt項目Data(itest).mintPosX + C_Left_A


                        'Label
                        Me.lbl年月日NmFrom.Text = ""
                        Me.lbl年月日NmTo.Text = ""
                        Me.lbl年月日note.Text = ""

                        ' Caption, From box and From combo are always shown; the To side follows
                        ' mintToTxtFlag.
                        Me.lbl年月日.Visible = True
                        Me.txt年月日From.Visible = True
                        Me.cbo年月日From.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lbl年月日から.Visible = True
                            Me.txt年月日To.Visible = True
                            Me.cbo年月日To.Visible = True

                            ' 19991231 shows as "1999/12/31", and 0 shows as "0000/00/00".
                            Me.txt年月日From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00/00")
                            Me.txt年月日To.Text = Format(gudt項目Data(itest).mlngInitTo, "0000/00/00")
                        Else
                            Me.txt年月日From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00/00")
                        End If

                        ' mintNoteFlag 1 shows the note without hiding the name labels in this
                        ' family of date rows.
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl年月日note.Visible = True
                            Me.lbl年月日note.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            Me.lbl年月日NmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl年月日NmTo.Visible = True
                            Else
                            End If
                        End If

                    ' The 年月日２ row is a copy of the 年月日 layout on its own controls.
                    Case C_年月日２
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl年月日２.Text = gudt項目Data(itest).mstrName
                        Me.txt年月日２From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt年月日２From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt年月日２To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt年月日２To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt年月日２From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt年月日２To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt年月日２From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt年月日２To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' Ceiling from mintNnsMaxByte, as in the 年月日 row.
                        Me.txt年月日２From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt年月日２To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1

                        'Label
                        Me.lbl年月日２.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt年月日２From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo年月日２From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl年月日２から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt年月日２To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo年月日２To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl年月日２.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt年月日２From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo年月日２From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl年月日２から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt年月日２To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo年月日２To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl年月日２NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl年月日２NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl年月日２Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl年月日２NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl年月日２NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl年月日２Note.Left = gudt項目Data(itest).mintPosX + C_Left_A


                        'Label
                        Me.lbl年月日２NmFrom.Text = ""
                        Me.lbl年月日２NmTo.Text = ""
                        Me.lbl年月日２Note.Text = ""

                        Me.lbl年月日２.Visible = True
                        Me.txt年月日２From.Visible = True
                        Me.cbo年月日２From.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lbl年月日２から.Visible = True
                            Me.txt年月日２To.Visible = True
                            Me.cbo年月日２To.Visible = True

                            ' Same "0000/00/00" seeding as the 年月日 row.
                            Me.txt年月日２From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00/00")
                            Me.txt年月日２To.Text = Format(gudt項目Data(itest).mlngInitTo, "0000/00/00")
                        Else
                            Me.txt年月日２From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00/00")
                        End If

                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl年月日２Note.Visible = True
                            Me.lbl年月日２Note.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            Me.lbl年月日２NmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl年月日２NmTo.Visible = True
                            Else
                            End If
                        End If

                    ' The 年月日３ row is another copy of the 年月日 layout.
                    Case C_年月日３
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl年月日３.Text = gudt項目Data(itest).mstrName
                        Me.txt年月日３From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt年月日３From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt年月日３To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt年月日３To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt年月日３From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt年月日３To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt年月日３From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt年月日３To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt年月日３From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt年月日３To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl年月日３.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt年月日３From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo年月日３From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl年月日３から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt年月日３To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo年月日３To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl年月日３.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt年月日３From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo年月日３From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl年月日３から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt年月日３To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo年月日３To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl年月日３NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl年月日３NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl年月日３Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl年月日３NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl年月日３NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl年月日３Note.Left = gudt項目Data(itest).mintPosX + C_Left_A


                        'Label
                        Me.lbl年月日３NmFrom.Text = ""
                        Me.lbl年月日３NmTo.Text = ""
                        Me.lbl年月日３Note.Text = ""

                        Me.lbl年月日３.Visible = True
                        Me.txt年月日３From.Visible = True
                        Me.cbo年月日３From.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lbl年月日３から.Visible = True
                            Me.txt年月日３To.Visible = True
                            Me.cbo年月日３To.Visible = True

                            ' Eight-digit date mask; a range seeds both ends, otherwise only From.
                            Me.txt年月日３From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00/00")
                            Me.txt年月日３To.Text = Format(gudt項目Data(itest).mlngInitTo, "0000/00/00")
                        Else
                            Me.txt年月日３From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00/00")
                        End If

                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl年月日３Note.Visible = True
                            Me.lbl年月日３Note.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            Me.lbl年月日３NmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl年月日３NmTo.Visible = True
                            Else
                            End If
                        End If

                    ' The 年月日４ row is another copy of the 年月日 layout.
                    Case C_年月日４
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl年月日４.Text = gudt項目Data(itest).mstrName
                        Me.txt年月日４From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt年月日４From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt年月日４To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt年月日４To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt年月日４From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt年月日４To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt年月日４From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt年月日４To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt年月日４From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt年月日４To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl年月日４.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt年月日４From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo年月日４From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl年月日４から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt年月日４To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo年月日４To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl年月日４.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt年月日４From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo年月日４From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl年月日４から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt年月日４To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo年月日４To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl年月日４NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl年月日４NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl年月日４Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl年月日４NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl年月日４NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl年月日４Note.Left = gudt項目Data(itest).mintPosX + C_Left_A


                        'Label
                        Me.lbl年月日４NmFrom.Text = ""
                        Me.lbl年月日４NmTo.Text = ""
                        Me.lbl年月日４Note.Text = ""

                        Me.lbl年月日４.Visible = True
                        Me.txt年月日４From.Visible = True
                        Me.cbo年月日４From.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lbl年月日４から.Visible = True
                            Me.txt年月日４To.Visible = True
                            Me.cbo年月日４To.Visible = True

                            ' Eight-digit date mask as above.
                            Me.txt年月日４From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00/00")
                            Me.txt年月日４To.Text = Format(gudt項目Data(itest).mlngInitTo, "0000/00/00")
                        Else
                            Me.txt年月日４From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00/00")
                        End If

                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl年月日４Note.Visible = True
                            Me.lbl年月日４Note.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            Me.lbl年月日４NmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl年月日４NmTo.Visible = True
                            Else
                            End If
                        End If

                    ' The 年月日５ row is the last copy of the 年月日 layout.
                    Case C_年月日５
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl年月日５.Text = gudt項目Data(itest).mstrName
                        Me.txt年月日５From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt年月日５From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt年月日５To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt年月日５To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt年月日５From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt年月日５To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt年月日５From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt年月日５To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt年月日５From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt年月日５To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl年月日５.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt年月日５From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo年月日５From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl年月日５から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt年月日５To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo年月日５To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl年月日５.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt年月日５From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo年月日５From.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl年月日５から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt年月日５To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo年月日５To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl年月日５NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl年月日５NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl年月日５Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl年月日５NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl年月日５NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl年月日５Note.Left = gudt項目Data(itest).mintPosX + C_Left_A


                        'Label
                        Me.lbl年月日５NmFrom.Text = ""
                        Me.lbl年月日５NmTo.Text = ""
                        Me.lbl年月日５Note.Text = ""

                        Me.lbl年月日５.Visible = True
                        Me.txt年月日５From.Visible = True
                        Me.cbo年月日５From.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lbl年月日５から.Visible = True
                            Me.txt年月日５To.Visible = True
                            Me.cbo年月日５To.Visible = True

                            ' Eight-digit date mask as above.
                            Me.txt年月日５From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00/00")
                            Me.txt年月日５To.Text = Format(gudt項目Data(itest).mlngInitTo, "0000/00/00")
                        Else
                            Me.txt年月日５From.Text = Format(gudt項目Data(itest).mlngInitFrom, "0000/00/00")
                        End If

                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl年月日５Note.Visible = True
                            Me.lbl年月日５Note.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            Me.lbl年月日５NmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl年月日５NmTo.Visible = True
                            Else
                            End If
                        End If

                    ' The カラー名称 row is a text row with no combos or name labels. Like 品番 it has no
                    ' numeric ceiling and seeds from the string fields.
                    Case C_カラー名称
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lblカラー名称.Text = gudt項目Data(itest).mstrName
                        Me.txtカラー名称From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txtカラー名称From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txtカラー名称To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txtカラー名称To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txtカラー名称From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtカラー名称To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        ' MaxLength follows mintNnsMaxByte, which is the only length limit this
                        ' method sets on these text boxes.
                        Me.txtカラー名称From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtカラー名称To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        'Label
                        Me.lblカラー名称.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txtカラー名称From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lblカラー名称から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txtカラー名称To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lblカラー名称.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txtカラー名称From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label2
                        Me.lblカラー名称から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txtカラー名称To.Left = gudt項目Data(itest).mintPosX + C_Left_D

                        'Label8
                        Me.lblカラー名称Note.Top = gudt項目Data(itest).mintPosY + 28
                        'Label8
                        Me.lblカラー名称Note.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label
                        Me.lblカラー名称Note.Text = ""

                        ' Only the caption and From box are shown unconditionally on this row.
                        Me.lblカラー名称.Visible = True
                        Me.txtカラー名称From.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lblカラー名称から.Visible = True
                            Me.txtカラー名称To.Visible = True

                            ' The strings are copied unchanged into the boxes, as in the 品番 row.
                            Me.txtカラー名称From.Text = gudt項目Data(itest).mstrInitFrom
                            Me.txtカラー名称To.Text = gudt項目Data(itest).mstrInitTo
                        Else
                            Me.txtカラー名称From.Text = gudt項目Data(itest).mstrInitFrom
                        End If

                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lblカラー名称Note.Visible = True
                            Me.lblカラー名称Note.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            ' There are no name labels on this row, so values other than 1 and 2
                            ' leave the form unchanged.
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Else
                            End If
                        End If
                        '要注意！
                    Case C_サイズ名称
                        ' The サイズ名称 row repeats the カラー名称 layout: text seeds, no combos and no
                        ' name labels.
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lblサイズ名称.Text = gudt項目Data(itest).mstrName
                        Me.txtサイズ名称From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txtサイズ名称From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txtサイズ名称To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txtサイズ名称To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txtサイズ名称From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtサイズ名称To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        ' The same MaxLength rule as the カラー名称 row.
                        Me.txtサイズ名称From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtサイズ名称To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        'Label
                        Me.lblサイズ名称.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txtサイズ名称From.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lblサイズ名称から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txtサイズ名称To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lblサイズ名称.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txtサイズ名称From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label2
                        Me.lblサイズ名称から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txtサイズ名称To.Left = gudt項目Data(itest).mintPosX + C_Left_D

                        'Label8
                        Me.lblサイズ名称Note.Top = gudt項目Data(itest).mintPosY + 28
                        'Label8
                        Me.lblサイズ名称Note.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label
                        Me.lblサイズ名称Note.Text = ""

                        ' Only the caption and From box are shown unconditionally.
                        Me.lblサイズ名称.Visible = True
                        Me.txtサイズ名称From.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lblサイズ名称から.Visible = True
                            Me.txtサイズ名称To.Visible = True

                            ' The string seeds are copied as stored.
                            Me.txtサイズ名称From.Text = gudt項目Data(itest).mstrInitFrom
                            Me.txtサイズ名称To.Text = gudt項目Data(itest).mstrInitTo
                        Else
                            Me.txtサイズ名称From.Text = gudt項目Data(itest).mstrInitFrom
                        End If

                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lblサイズ名称Note.Visible = True
                            Me.lblサイズ名称Note.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            ' This branch has no labels to switch, as in the カラー名称 row.
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Else
                            End If
                        End If
                        '要注意！

                    Case C_店舗１
                        ' The 店舗１ row repeats the 店舗 row without the gintIni処理店舗 preset; its range
                        ' is decided only by mintFlag and mintToTxtFlag.
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lbl店舗１.Text = gudt項目Data(itest).mstrName
                        Me.txt店舗１From.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txt店舗１From.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txt店舗１To.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txt店舗１To.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txt店舗１From.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt店舗１To.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txt店舗１From.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txt店舗１To.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' Ceiling 10^n - 1, as for the 店舗 row.
                        Me.txt店舗１From.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txt店舗１To.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lbl店舗１.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txt店舗１From.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cbo店舗１from.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lbl店舗１から.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txt店舗１To.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cbo店舗１To.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lbl店舗１.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txt店舗１From.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cbo店舗１from.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lbl店舗１から.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txt店舗１To.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cbo店舗１To.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lbl店舗１NmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lbl店舗１NmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lbl店舗１Note.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lbl店舗１NmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lbl店舗１NmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lbl店舗１Note.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lbl店舗１NmFrom.Text = ""
                        Me.lbl店舗１NmTo.Text = ""
                        Me.lbl店舗１Note.Text = ""
                        '【店舗】
                        Me.lbl店舗１.Visible = True
                        ' As in the 店舗 row, the From side and the From name label are switched on
                        ' before the note test can turn the label off again.
                        Me.txt店舗１From.Visible = True
                        Me.cbo店舗１from.Visible = True

                        'Label6
                        Me.lbl店舗１NmFrom.Visible = True

                        ' mintNoteFlag 1 swaps both name labels for the note, exactly as in the 店舗
                        ' row.
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lbl店舗１Note.Visible = True
                            Me.lbl店舗１Note.Text = gudt項目Data(itest).mstrNoteContents
                            Me.lbl店舗１NmFrom.Visible = False
                            Me.lbl店舗１NmTo.Visible = False
                        Else
                            Me.lbl店舗１NmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lbl店舗１NmTo.Visible = True
                            Else
                            End If
                        End If


                        '登録店番号範囲From～Toを検索値に設定
                        If (gudt項目Data(itest).mintFlag = 1) And (gudt項目Data(itest).mintToTxtFlag = 1) Then
                            ' The range branch runs only when mintFlag is exactly 1 and
                            ' mintToTxtFlag is 1, and it seeds both ends with "####0".
                            Me.lbl店舗１から.Visible = True
                            Me.txt店舗１To.Visible = True
                            Me.cbo店舗１To.Visible = True
                            Me.txt店舗１From.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                            Me.txt店舗１To.Text = Format(gudt項目Data(itest).mlngInitTo, "####0")
                        Else
                            ' Otherwise mintToTxtFlag 0 is stored in the shared entry and
                            ' Sub画面項目セット店舗１_Sub takes over. This method writes no From text on
                            ' that path.
                            gudt項目Data(i項目NO).mintToTxtFlag = 0
                            Call Sub画面項目セット店舗１_Sub()
                        End If

                    ' The テンダー row uses the full control set and the plain pattern with "####0"
                    ' seeds.
                    Case C_テンダー
                        If gudt項目Data(itest).mintFlag = 0 Then
                            Exit Select
                        End If
                        Me.lblテンダー.Text = gudt項目Data(itest).mstrName
                        Me.txtテンダーFrom.TabIndex = (gudt項目Data(itest).mintIndex * 2) - 1
                        Me.txtテンダーFrom.TabStop = gudt項目Data(itest).mintTabStop
                        Me.txtテンダーTo.TabIndex = (gudt項目Data(itest).mintIndex * 2)
                        Me.txtテンダーTo.TabStop = gudt項目Data(itest).mintTabStop

                        'MaxLength対応
                        Me.txtテンダーFrom.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtテンダーTo.NnsMaxByte = gudt項目Data(itest).mintNnsMaxByte

                        Me.txtテンダーFrom.MaxLength = gudt項目Data(itest).mintNnsMaxByte
                        Me.txtテンダーTo.MaxLength = gudt項目Data(itest).mintNnsMaxByte

                        ' 10^n - 1 ceiling for both boxes.
                        Me.txtテンダーFrom.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1
                        Me.txtテンダーTo.NnsMaxValue = Math.Pow(10, gudt項目Data(itest).mintNnsMaxByte) - 1


                        'Label
                        Me.lblテンダー.Top = gudt項目Data(itest).mintPosY
                        'TextBox1
                        Me.txtテンダーFrom.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス1
                        Me.cboテンダーFrom.Top = gudt項目Data(itest).mintPosY
                        'Label2
                        Me.lblテンダーから.Top = gudt項目Data(itest).mintPosY
                        'Textbox2 
                        Me.txtテンダーTo.Top = gudt項目Data(itest).mintPosY
                        'コンボボックス2
                        Me.cboテンダーTo.Top = gudt項目Data(itest).mintPosY

                        'Label
                        Me.lblテンダー.Left = gudt項目Data(itest).mintPosX
                        'TextBox1
                        Me.txtテンダーFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'コンボボックス1
                        Me.cboテンダーFrom.Left = gudt項目Data(itest).mintPosX + C_Left_B
                        'Label2
                        Me.lblテンダーから.Left = gudt項目Data(itest).mintPosX + C_Left_C
                        'Textbox2 
                        Me.txtテンダーTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'コンボボックス2
                        Me.cboテンダーTo.Left = gudt項目Data(itest).mintPosX + C_Left_E

                        'Label4
                        Me.lblテンダーNmFrom.Top = gudt項目Data(itest).mintPosY + 28
                        'Label5
                        Me.lblテンダーNmTo.Top = gudt項目Data(itest).mintPosY + 28
                        'Label7
                        Me.lblテンダーNote.Top = gudt項目Data(itest).mintPosY + 28

                        'Label4
                        Me.lblテンダーNmFrom.Left = gudt項目Data(itest).mintPosX + C_Left_A
                        'Label5
                        Me.lblテンダーNmTo.Left = gudt項目Data(itest).mintPosX + C_Left_D
                        'Label7
                        Me.lblテンダーNote.Left = gudt項目Data(itest).mintPosX + C_Left_A

                        'Label
                        Me.lblテンダーNmFrom.Text = ""
                        Me.lblテンダーNmTo.Text = ""
                        Me.lblテンダーNote.Text = ""

                        ' Caption, From box and From combo are always shown for an active テンダー
                        ' row.
                        Me.lblテンダー.Visible = True
                        Me.txtテンダーFrom.Visible = True
                        Me.cboテンダーFrom.Visible = True

                        If gudt項目Data(itest).mintToTxtFlag = 1 Then
                            Me.lblテンダーから.Visible = True
                            Me.txtテンダーTo.Visible = True
                            Me.cboテンダーTo.Visible = True

                            ' "####0" seeds: 3 becomes "3".
                            Me.txtテンダーFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                            Me.txtテンダーTo.Text = Format(gudt項目Data(itest).mlngInitTo, "####0")
                        Else
                            Me.txtテンダーFrom.Text = Format(gudt項目Data(itest).mlngInitFrom, "####0")
                        End If

                        ' mintNoteFlag 1 shows the note and leaves the name labels unchanged.
                        If gudt項目Data(itest).mintNoteFlag = 2 Then
                        ElseIf gudt項目Data(itest).mintNoteFlag = 1 Then
                            Me.lblテンダーNote.Visible = True
                            Me.lblテンダーNote.Text = gudt項目Data(itest).mstrNoteContents
                        Else
                            Me.lblテンダーNmFrom.Visible = True
                            If gudt項目Data(itest).mintToTxtFlag = 1 Then
                                Me.lblテンダーNmTo.Visible = True
                            Else
                            End If
                        End If


                End Select
            End If
        Next i項目NO

        ' The check-box and radio groups come from separate arrays indexed by the C_チェック and C_ラジオ
        ' constants. Each element gives a group's flag, caption and bounds, plus up to eight item
        ' captions with positions and on/off flags.
        Dim i As Integer

        '****************************
        '文字部
        '****************************
        '店舗GroupBox
        i = C_チェック1
        ' A group is shown, enabled and titled only when its mintFlag is exactly 1; any other
        ' value leaves the group box in its existing state.
        If gudtチェックボックス項目Data(i).mintFlag = 1 Then
            Me.gbox_chk_1.Visible = True
            Me.gbox_chk_1.Enabled = True
            Me.gbox_chk_1.Text = gudtチェックボックス項目Data(i).mstrGbxNm

            ' Each of the eight boxes is switched on only when its own flag is set. Its Top and
            ' Left come from the array, and BringToFront raises it above overlapping siblings in
            ' the z-order so other controls do not cover it.
            If gudtチェックボックス項目Data(i).mblnchkNm1Flag Then
                Me.chk1_1.Visible = True
                Me.chk1_1.Text = gudtチェックボックス項目Data(i).mstrchkNm1
                Me.chk1_1.Top = gudtチェックボックス項目Data(i).mintchkNm1_Y
                Me.chk1_1.Left = gudtチェックボックス項目Data(i).mintchkNm1_X
                Me.chk1_1.BringToFront()
            End If
            If gudtチェックボックス項目Data(i).mblnchkNm2Flag Then
                Me.chk1_2.Visible = True
                Me.chk1_2.Text = gudtチェックボックス項目Data(i).mstrchkNm2
                Me.chk1_2.Top = gudtチェックボックス項目Data(i).mintchkNm2_Y
                Me.chk1_2.Left = gudtチェックボックス項目Data(i).mintchkNm2_X
                Me.chk1_2.BringToFront()
            End If
            If gudtチェックボックス項目Data(i).mblnchkNm3Flag Then
                Me.chk1_3.Visible = True
                Me.chk1_3.Text = gudtチェックボックス項目Data(i).mstrchkNm3
                Me.chk1_3.Top = gudtチェックボックス項目Data(i).mintchkNm3_Y
                Me.chk1_3.Left = gudtチェックボックス項目Data(i).mintchkNm3_X
                Me.chk1_3.BringToFront()
            End If
            If gudtチェックボックス項目Data(i).mblnchkNm4Flag Then
                Me.chk1_4.Visible = True
                Me.chk1_4.Text = gudtチェックボックス項目Data(i).mstrchkNm4
                Me.chk1_4.Top = gudtチェックボックス項目Data(i).mintchkNm4_Y
                Me.chk1_4.Left = gudtチェックボックス項目Data(i).mintchkNm4_X
                Me.chk1_4.BringToFront()
            End If
            If gudtチェックボックス項目Data(i).mblnchkNm5Flag Then
                Me.chk1_5.Visible = True
                Me.chk1_5.Text = gudtチェックボックス項目Data(i).mstrchkNm5
                Me.chk1_5.Top = gudtチェックボックス項目Data(i).mintchkNm5_Y
                Me.chk1_5.Left = gudtチェックボックス項目Data(i).mintchkNm5_X
                Me.chk1_5.BringToFront()
            End If
            If gudtチェックボックス項目Data(i).mblnchkNm6Flag Then
                Me.chk1_6.Visible = True
                Me.chk1_6.Text = gudtチェックボックス項目Data(i).mstrchkNm6
                Me.chk1_6.Top = gudtチェックボックス項目Data(i).mintchkNm6_Y
                Me.chk1_6.Left = gudtチェックボックス項目Data(i).mintchkNm6_X
                Me.chk1_6.BringToFront()
            End If
            If gudtチェックボックス項目Data(i).mblnchkNm7Flag Then
                Me.chk1_7.Visible = True
                Me.chk1_7.Text = gudtチェックボックス項目Data(i).mstrchkNm7
                Me.chk1_7.Top = gudtチェックボックス項目Data(i).mintchkNm7_Y
                Me.chk1_7.Left = gudtチェックボックス項目Data(i).mintchkNm7_X
                Me.chk1_7.BringToFront()
            End If
            If gudtチェックボックス項目Data(i).mblnchkNm8Flag Then
                Me.chk1_8.Visible = True
                Me.chk1_8.Text = gudtチェックボックス項目Data(i).mstrchkNm8
                Me.chk1_8.Top = gudtチェックボックス項目Data(i).mintchkNm8_Y
                Me.chk1_8.Left = gudtチェックボックス項目Data(i).mintchkNm8_X
                Me.chk1_8.BringToFront()
            End If

        End If
        ' SetBounds runs outside the flag test, so the group box is moved and resized from the
        ' array even when the group stays hidden. It sets location and size in one call, in the
        ' order x, y, width, height.
        Me.gbox_chk_1.SetBounds(gudtチェックボックス項目Data(i).mintLocationX, gudtチェックボックス項目Data(i).mintLocationY, _
                    gudtチェックボックス項目Data(i).mintSizeWidth, gudtチェックボックス項目Data(i).mintSizeHeight)
        '****
        i = C_チェック2
        ' The second check group repeats the same steps with chk2_1 to chk2_8.
        If gudtチェックボックス項目Data(i).mintFlag = 1 Then
            Me.gbox_chk_2.Visible = True
            Me.gbox_chk_2.Enabled = True
            Me.gbox_chk_2.Text = gudtチェックボックス項目Data(i).mstrGbxNm
            If gudtチェックボックス項目Data(i).mblnchkNm1Flag Then
                Me.chk2_1.Visible = True
                Me.chk2_1.Text = gudtチェックボックス項目Data(i).mstrchkNm1
                Me.chk2_1.Top = gudtチェックボックス項目Data(i).mintchkNm1_Y
                Me.chk2_1.Left = gudtチェックボックス項目Data(i).mintchkNm1_X
                Me.chk2_1.BringToFront()
            End If
            '
            If gudtチェックボックス項目Data(i).mblnchkNm2Flag Then
                Me.chk2_2.Visible = True
                Me.chk2_2.Text = gudtチェックボックス項目Data(i).mstrchkNm2
                Me.chk2_2.Top = gudtチェックボックス項目Data(i).mintchkNm2_Y
                Me.chk2_2.Left = gudtチェックボックス項目Data(i).mintchkNm2_X
                Me.chk2_2.BringToFront()
            End If
            '
            If gudtチェックボックス項目Data(i).mblnchkNm3Flag Then
                Me.chk2_3.Visible = True
                Me.chk2_3.Text = gudtチェックボックス項目Data(i).mstrchkNm3
                Me.chk2_3.Top = gudtチェックボックス項目Data(i).mintchkNm3_Y
                Me.chk2_3.Left = gudtチェックボックス項目Data(i).mintchkNm3_X
                Me.chk2_3.BringToFront()
            End If
            '
            If gudtチェックボックス項目Data(i).mblnchkNm4Flag Then
                Me.chk2_4.Visible = True
                Me.chk2_4.Text = gudtチェックボックス項目Data(i).mstrchkNm4
                Me.chk2_4.Top = gudtチェックボックス項目Data(i).mintchkNm4_Y
                Me.chk2_4.Left = gudtチェックボックス項目Data(i).mintchkNm4_X
                Me.chk2_4.BringToFront()
            End If
            '
            If gudtチェックボックス項目Data(i).mblnchkNm5Flag Then
                Me.chk2_5.Visible = True
                Me.chk2_5.Text = gudtチェックボックス項目Data(i).mstrchkNm5
                Me.chk2_5.Top = gudtチェックボックス項目Data(i).mintchkNm5_Y
                Me.chk2_5.Left = gudtチェックボックス項目Data(i).mintchkNm5_X
                Me.chk2_5.BringToFront()
            End If
            '
            If gudtチェックボックス項目Data(i).mblnchkNm6Flag Then
                Me.chk2_6.Visible = True
                Me.chk2_6.Text = gudtチェックボックス項目Data(i).mstrchkNm6
                Me.chk2_6.Top = gudtチェックボックス項目Data(i).mintchkNm6_Y
                Me.chk2_6.Left = gudtチェックボックス項目Data(i).mintchkNm6_X
                Me.chk2_6.BringToFront()
            End If
            '
            If gudtチェックボックス項目Data(i).mblnchkNm7Flag Then
                Me.chk2_7.Visible = True
                Me.chk2_7.Text = gudtチェックボックス項目Data(i).mstrchkNm7
                Me.chk2_7.Top = gudtチェックボックス項目Data(i).mintchkNm7_Y
                Me.chk2_7.Left = gudtチェックボックス項目Data(i).mintchkNm7_X
                Me.chk2_7.BringToFront()
            End If
            '
            If gudtチェックボックス項目Data(i).mblnchkNm8Flag Then
                Me.chk2_8.Visible = True
                Me.chk2_8.Text = gudtチェックボックス項目Data(i).mstrchkNm8
                Me.chk2_8.Top = gudtチェックボックス項目Data(i).mintchkNm8_Y
                Me.chk2_8.Left = gudtチェックボックス項目Data(i).mintchkNm8_X
                Me.chk2_8.BringToFront()
            End If
        End If

        ' As with the first group, the bounds are applied whether or not mintFlag is 1.
        Me.gbox_chk_2.SetBounds(gudtチェックボックス項目Data(i).mintLocationX, gudtチェックボックス項目Data(i).mintLocationY, _
          gudtチェックボックス項目Data(i).mintSizeWidth, gudtチェックボックス項目Data(i).mintSizeHeight)

        '****************************
        '店舗・金額条件部
        '****************************
        '一般金額商品・全店主力商品GroupBox
        i = C_ラジオ1
        ' The radio groups follow the check-group steps using gudtラジオボックス項目Data, whose fields
        ' share the chkNm names.
        If gudtラジオボックス項目Data(i).mintFlag = 1 Then
            Me.gbox_rbn_1.Visible = True
            Me.gbox_rbn_1.Enabled = True
            Me.gbox_rbn_1.Text = gudtラジオボックス項目Data(i).mstrGbxNm
            If gudtラジオボックス項目Data(i).mblnchkNm1Flag Then
                Me.rbn1_1.Visible = True
                Me.rbn1_1.Text = gudtラジオボックス項目Data(i).mstrchkNm1
                Me.rbn1_1.Top = gudtラジオボックス項目Data(i).mintchkNm1_Y
                Me.rbn1_1.Left = gudtラジオボックス項目Data(i).mintchkNm1_X
                Me.rbn1_1.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm2Flag Then
                Me.rbn1_2.Visible = True
                Me.rbn1_2.Text = gudtラジオボックス項目Data(i).mstrchkNm2
                Me.rbn1_2.Top = gudtラジオボックス項目Data(i).mintchkNm2_Y
                Me.rbn1_2.Left = gudtラジオボックス項目Data(i).mintchkNm2_X
                Me.rbn1_2.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm3Flag Then
                Me.rbn1_3.Visible = True
                Me.rbn1_3.Text = gudtラジオボックス項目Data(i).mstrchkNm3
                Me.rbn1_3.Top = gudtラジオボックス項目Data(i).mintchkNm3_Y
                Me.rbn1_3.Left = gudtラジオボックス項目Data(i).mintchkNm3_X
                Me.rbn1_3.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm4Flag Then
                Me.rbn1_4.Visible = True
                Me.rbn1_4.Text = gudtラジオボックス項目Data(i).mstrchkNm4
                Me.rbn1_4.Top = gudtラジオボックス項目Data(i).mintchkNm4_Y
                Me.rbn1_4.Left = gudtラジオボックス項目Data(i).mintchkNm4_X
                Me.rbn1_4.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm5Flag Then
                Me.rbn1_5.Visible = True
                Me.rbn1_5.Text = gudtラジオボックス項目Data(i).mstrchkNm5
                Me.rbn1_5.Top = gudtラジオボックス項目Data(i).mintchkNm5_Y
                Me.rbn1_5.Left = gudtラジオボックス項目Data(i).mintchkNm5_X
                Me.rbn1_5.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm6Flag Then
                Me.rbn1_6.Visible = True
                Me.rbn1_6.Text = gudtラジオボックス項目Data(i).mstrchkNm6
                Me.rbn1_6.Top = gudtラジオボックス項目Data(i).mintchkNm6_Y
                Me.rbn1_6.Left = gudtラジオボックス項目Data(i).mintchkNm6_X
                Me.rbn1_6.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm7Flag Then
                Me.rbn1_7.Visible = True
                Me.rbn1_7.Text = gudtラジオボックス項目Data(i).mstrchkNm7
                Me.rbn1_7.Top = gudtラジオボックス項目Data(i).mintchkNm7_Y
                Me.rbn1_7.Left = gudtラジオボックス項目Data(i).mintchkNm7_X
                Me.rbn1_7.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm8Flag Then
                Me.rbn1_8.Visible = True
                Me.rbn1_8.Text = gudtラジオボックス項目Data(i).mstrchkNm8
                Me.rbn1_8.Top = gudtラジオボックス項目Data(i).mintchkNm8_Y
                Me.rbn1_8.Left = gudtラジオボックス項目Data(i).mintchkNm8_X
                Me.rbn1_8.BringToFront()
            End If
        End If
        ' The first radio group is placed and sized unconditionally, like the check groups.
        Me.gbox_rbn_1.SetBounds(gudtラジオボックス項目Data(i).mintLocationX, gudtラジオボックス項目Data(i).mintLocationY, _
            gudtラジオボックス項目Data(i).mintSizeWidth, gudtラジオボックス項目Data(i).mintSizeHeight)

        ' The second radio group uses rbn2_1 to rbn2_7, and item 8 is the control Rbn2_8.
        i = C_ラジオ2
        If gudtラジオボックス項目Data(i).mintFlag = 1 Then
            Me.gbox_rbn_2.Visible = True
            Me.gbox_rbn_2.Enabled = True
            Me.gbox_rbn_2.Text = gudtラジオボックス項目Data(i).mstrGbxNm
            If gudtラジオボックス項目Data(i).mblnchkNm1Flag Then
                Me.rbn2_1.Visible = True
                Me.rbn2_1.Text = gudtラジオボックス項目Data(i).mstrchkNm1
                Me.rbn2_1.Top = gudtラジオボックス項目Data(i).mintchkNm1_Y
                Me.rbn2_1.Left = gudtラジオボックス項目Data(i).mintchkNm1_X
                Me.rbn2_1.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm2Flag Then
                Me.rbn2_2.Visible = True
                Me.rbn2_2.Text = gudtラジオボックス項目Data(i).mstrchkNm2
                Me.rbn2_2.Top = gudtラジオボックス項目Data(i).mintchkNm2_Y
                Me.rbn2_2.Left = gudtラジオボックス項目Data(i).mintchkNm2_X
                Me.rbn2_2.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm3Flag Then
                Me.rbn2_3.Visible = True
                Me.rbn2_3.Text = gudtラジオボックス項目Data(i).mstrchkNm3
                Me.rbn2_3.Top = gudtラジオボックス項目Data(i).mintchkNm3_Y
                Me.rbn2_3.Left = gudtラジオボックス項目Data(i).mintchkNm3_X
                Me.rbn2_3.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm4Flag Then
                Me.rbn2_4.Visible = True
                Me.rbn2_4.Text = gudtラジオボックス項目Data(i).mstrchkNm4
                Me.rbn2_4.Top = gudtラジオボックス項目Data(i).mintchkNm4_Y
                Me.rbn2_4.Left = gudtラジオボックス項目Data(i).mintchkNm4_X
                Me.rbn2_4.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm5Flag Then
                Me.rbn2_5.Visible = True
                Me.rbn2_5.Text = gudtラジオボックス項目Data(i).mstrchkNm5
                Me.rbn2_5.Top = gudtラジオボックス項目Data(i).mintchkNm5_Y
                Me.rbn2_5.Left = gudtラジオボックス項目Data(i).mintchkNm5_X
                Me.rbn2_5.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm6Flag Then
                Me.rbn2_6.Visible = True
                Me.rbn2_6.Text = gudtラジオボックス項目Data(i).mstrchkNm6
                Me.rbn2_6.Top = gudtラジオボックス項目Data(i).mintchkNm6_Y
                Me.rbn2_6.Left = gudtラジオボックス項目Data(i).mintchkNm6_X
                Me.rbn2_6.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm7Flag Then
                Me.rbn2_7.Visible = True
                Me.rbn2_7.Text = gudtラジオボックス項目Data(i).mstrchkNm7
                Me.rbn2_7.Top = gudtラジオボックス項目Data(i).mintchkNm7_Y
                Me.rbn2_7.Left = gudtラジオボックス項目Data(i).mintchkNm7_X
                Me.rbn2_7.BringToFront()
            End If
            '
            If gudtラジオボックス項目Data(i).mblnchkNm8Flag Then
                Me.Rbn2_8.Visible = True
                Me.Rbn2_8.Text = gudtラジオボックス項目Data(i).mstrchkNm8
                Me.Rbn2_8.Top = gudtラジオボックス項目Data(i).mintchkNm8_Y
                Me.Rbn2_8.Left = gudtラジオボックス項目Data(i).mintchkNm8_X
                Me.Rbn2_8.BringToFront()
            End If
        End If
        Me.gbox_rbn_2.SetBounds(gudtラジオボックス項目Data(i).mintLocationX, gudtラジオボックス項目Data(i).mintLocationY, _
                gudtラジオボックス項目Data(i).mintSizeWidth, gudtラジオボックス項目Data(i).mintSizeHeight)
        ' After resizing, the second radio group is raised in the z-order, so where it overlaps
        ' the first radio group or a check group it is drawn on top.
        Me.gbox_rbn_2.BringToFront()

        ' The third radio group is handled only when the array holds exactly four elements,
        ' indexes 0 to 3. With any other length gbox_rbn_3 is neither filled, moved nor raised.
        If gudtラジオボックス項目Data.Length = 4 Then
            i = C_ラジオ3
            ' Inside the length check, the third group follows the same flag rules as the first
            ' two.
            If gudtラジオボックス項目Data(i).mintFlag = 1 Then
                Me.gbox_rbn_3.Visible = True
                Me.gbox_rbn_3.Enabled = True
                Me.gbox_rbn_3.Text = gudtラジオボックス項目Data(i).mstrGbxNm
                If gudtラジオボックス項目Data(i).mblnchkNm1Flag Then
                    Me.rbn3_1.Visible = True
                    Me.rbn3_1.Text = gudtラジオボックス項目Data(i).mstrchkNm1
                    Me.rbn3_1.Top = gudtラジオボックス項目Data(i).mintchkNm1_Y
                    Me.rbn3_1.Left = gudtラジオボックス項目Data(i).mintchkNm1_X
                    Me.rbn3_1.BringToFront()
                End If
                '
                If gudtラジオボックス項目Data(i).mblnchkNm2Flag Then
                    Me.rbn3_2.Visible = True
                    Me.rbn3_2.Text = gudtラジオボックス項目Data(i).mstrchkNm2
                    Me.rbn3_2.Top = gudtラジオボックス項目Data(i).mintchkNm2_Y
                    Me.rbn3_2.Left = gudtラジオボックス項目Data(i).mintchkNm2_X
                    Me.rbn3_2.BringToFront()
                End If
                '
                If gudtラジオボックス項目Data(i).mblnchkNm3Flag Then
                    Me.rbn3_3.Visible = True
                    Me.rbn3_3.Text = gudtラジオボックス項目Data(i).mstrchkNm3
                    Me.rbn3_3.Top = gudtラジオボックス項目Data(i).mintchkNm3_Y
                    Me.rbn3_3.Left = gudtラジオボックス項目Data(i).mintchkNm3_X
                    Me.rbn3_3.BringToFront()
                End If
                '
                If gudtラジオボックス項目Data(i).mblnchkNm4Flag Then
                    Me.rbn3_4.Visible = True
                    Me.rbn3_4.Text = gudtラジオボックス項目Data(i).mstrchkNm4
                    Me.rbn3_4.Top = gudtラジオボックス項目Data(i).mintchkNm4_Y
                    Me.rbn3_4.Left = gudtラジオボックス項目Data(i).mintchkNm4_X
                    Me.rbn3_4.BringToFront()
                End If
                '
                If gudtラジオボックス項目Data(i).mblnchkNm5Flag Then
                    Me.rbn3_5.Visible = True
                    Me.rbn3_5.Text = gudtラジオボックス項目Data(i).mstrchkNm5
                    Me.rbn3_5.Top = gudtラジオボックス項目Data(i).mintchkNm5_Y
                    Me.rbn3_5.Left = gudtラジオボックス項目Data(i).mintchkNm5_X
                    Me.rbn3_5.BringToFront()
                End If
                '
                If gudtラジオボックス項目Data(i).mblnchkNm6Flag Then
                    Me.rbn3_6.Visible = True
                    Me.rbn3_6.Text = gudtラジオボックス項目Data(i).mstrchkNm6
                    Me.rbn3_6.Top = gudtラジオボックス項目Data(i).mintchkNm6_Y
                    Me.rbn3_6.Left = gudtラジオボックス項目Data(i).mintchkNm6_X
                    Me.rbn3_6.BringToFront()
                End If
                '
                If gudtラジオボックス項目Data(i).mblnchkNm7Flag Then
                    Me.rbn3_7.Visible = True
                    Me.rbn3_7.Text = gudtラジオボックス項目Data(i).mstrchkNm7
                    Me.rbn3_7.Top = gudtラジオボックス項目Data(i).mintchkNm7_Y
                    Me.rbn3_7.Left = gudtラジオボックス項目Data(i).mintchkNm7_X
                    Me.rbn3_7.BringToFront()
                End If
                '
                If gudtラジオボックス項目Data(i).mblnchkNm8Flag Then
                    Me.rbn3_8.Visible = True
                    Me.rbn3_8.Text = gudtラジオボックス項目Data(i).mstrchkNm8
                    Me.rbn3_8.Top = gudtラジオボックス項目Data(i).mintchkNm8_Y
                    Me.rbn3_8.Left = gudtラジオボックス項目Data(i).mintchkNm8_X
                    Me.rbn3_8.BringToFront()
                End If
            End If
            ' Bounds are applied whenever the length check passes, even if this group's mintFlag
            ' is not 1.
            Me.gbox_rbn_3.SetBounds(gudtラジオボックス項目Data(i).mintLocationX, gudtラジオボックス項目Data(i).mintLocationY, _
                    gudtラジオボックス項目Data(i).mintSizeWidth, gudtラジオボックス項目Data(i).mintSizeHeight)
            ' Raising the third group last puts it above the other groups wherever they overlap.
            Me.gbox_rbn_3.BringToFront()
        End If
    End Sub
End Class
