' 例：帳票プログラムの役だけをする短いプログラム。データベースを開き、範囲指定画面に設定を渡して表示し、
' 画面から受け取ったイベントを標準出力に書く（Frmプリント範囲_Out は表示中の各行の開始～終了付き）。
Module Program

    ''' <summary>
    ''' WithEvents lets the Handles clauses below receive this form's events, and every handler
    ''' reads this one instance.
    ''' </summary>
    Private WithEvents mfrmPrint As Frmプリント範囲.mFrmプリント範囲

    Sub Main()
        mfrmPrint = New Frmプリント範囲.mFrmプリント範囲
        With mfrmPrint
            .gobjCommDB = New clsCommDB.mclsCommDB      'MATE_DB の接続先を開く
            .gintIni会社 = 1
            .gintIni店舗 = 1
            .gintIni処理店舗 = 99999
            .gintIni端末 = 1
            .gstrIni名称 = "本店"
            .gstrIni端末名称 = "事務所１"
            .glngIni担当者 = 1
            .gintIni週開始曜日 = 1
            .gint期首 = 4
            .gint締日 = 20
            ' The start date is kept as a yyyyMMdd integer, the form the screen later lays out as
            ' a calendar date.
            .gintSTART_Date = CInt(Format(Now, "yyyyMMdd"))
            .gstrAPL_PATH = Application.StartupPath
            .mstr画面定義_File = "画面定義.xml"
        End With
        ' Application.Run shows the form and blocks until it closes, so every setting above must
        ' be assigned before this call.
        Application.Run(mfrmPrint)
    End Sub

    Private Sub subWrite(ByVal strLine As String)
        Console.WriteLine(strLine)
        ' Flushing after each line makes each event appear at once rather than when the buffer
        ' fills.
        Console.Out.Flush()
    End Sub

    'Ｆキー：キー番号と表示中の各行の開始～終了
    Private Sub mfrmPrint_Out(ByVal e As Integer) Handles mfrmPrint.Frmプリント範囲_Out
        Dim strLine As String = "Out " & e
        Dim intTag As Integer

        With mfrmPrint
            ' Text boxes pair up as odd From and even To, starting at index 1. Stopping at Length
            ' - 2 keeps intTag + 1 in range, and (intTag + 1) \ 2 picks the item row, so the pair
            ' 3/4 gives row 2.
            For intTag = 1 To .cntTextBox.Length - 2 Step 2
                ' Or writes a row when only one of its two boxes is visible.
                If .cntTextBox(intTag).Visible Or .cntTextBox(intTag + 1).Visible Then
                    strLine = strLine & " " & Replace(.gudt項目Data((intTag + 1) \ 2).mstrName, "*", "") &
                              .cntTextBox(intTag).Text & "～" & .cntTextBox(intTag + 1).Text
                End If
            Next
        End With
        subWrite(strLine)
    End Sub

    Private Sub mfrmPrint_ShownGo() Handles mfrmPrint.Frmプリント範囲_ShownGo
        subWrite("ShownGo")
    End Sub

    Private Sub mfrmPrint_Disp_New_Go() Handles mfrmPrint.Frmプリント範囲_Disp_New_Go
        subWrite("Disp_New_Go")
    End Sub

    ''' <summary>
    ''' Each handler below writes the event name and its integer argument as one line, for example
    ''' "Got 3".
    ''' </summary>
    Private Sub mfrmPrint_Got(ByVal e As Integer) Handles mfrmPrint.Frmプリント範囲_Got
        subWrite("Got " & e)
    End Sub

    Private Sub mfrmPrint_Lost(ByVal e As Integer) Handles mfrmPrint.Frmプリント範囲_Lost
        subWrite("Lost " & e)
    End Sub

    Private Sub mfrmPrint_Txtchg(ByVal e As Integer) Handles mfrmPrint.Frmプリント範囲_Txtchg
        subWrite("Txtchg " & e)
    End Sub

    Private Sub mfrmPrint_TxtIn(ByVal e As Integer) Handles mfrmPrint.Frmプリント範囲_TxtIn
        subWrite("TxtIn " & e)
    End Sub

    Private Sub mfrmPrint_Rbn1Chg(ByVal e As Integer) Handles mfrmPrint.Frmプリント範囲_Rbn1Chg
        subWrite("Rbn1Chg " & e)
    End Sub

    Private Sub mfrmPrint_Rbn2Chg(ByVal e As Integer) Handles mfrmPrint.Frmプリント範囲_Rbn2Chg
        subWrite("Rbn2Chg " & e)
    End Sub

    Private Sub mfrmPrint_Rbn3Chg(ByVal e As Integer) Handles mfrmPrint.Frmプリント範囲_Rbn3Chg
        subWrite("Rbn3Chg " & e)
    End Sub

    Private Sub mfrmPrint_Chk1Chg(ByVal e As Integer) Handles mfrmPrint.Frmプリント範囲_Chk1Chg
        subWrite("Chk1Chg " & e)
    End Sub

    Private Sub mfrmPrint_Chk2chg(ByVal e As Integer) Handles mfrmPrint.Frmプリント範囲_Chk2chg
        subWrite("Chk2chg " & e)
    End Sub

End Module
