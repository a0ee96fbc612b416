Option Strict Off
Option Explicit On

Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    Public WithEvents lbl得意先NmFrom As System.Windows.Forms.Label
    Public WithEvents lbl得意先 As System.Windows.Forms.Label
    Public WithEvents txt得意先Free As NnsTextBox.NnsTextBox

    '*******************************************************************************
    '機能   : 得意先自由選択押下
    '返り値 : 
    '機能説明 : 
    '   00/12/12      終了処理にて選択終了
    '   00/12/15      EF選択機能の追加
    '*******************************************************************************
    Public Sub Sub得意先自由選択()

        Dim flg As Integer
        Dim Dstr As String
        Dim Sstr As String

        '*  2000/12/20 Add Start ***********************************************
        If ((gudt項目Data(C_得意先).mintFlag = 10) Or (gudt項目Data(C_得意先).mintFlag = 11)) Then
            '*  2000/12/20 Add End ***********************************************

            'コマンド実行
            With gFrm顧客選択

                .gobjcommDB = gobjCommDB
                .mint顧客選択 = gudt項目Data(C_得意先).mintFlag
                ' The asterisk and colon markers are removed from the label before its text is
                ' passed as the name.
                .mstr名称 = Replace(Replace(lbl得意先.Text, "*", ""), ":", "")
                .mlngKMF_S = gudt項目Data(C_得意先).mlngInitFrom
                .mlngKMF_E = gudt項目Data(C_得意先).mlngInitTo
                .gobjcommDB.mbln起動終了No_Log = True

                .ShowDialog()

                ' Cancelling the picker leaves the label unchanged.
                If (.mblnOutFlag = True) Then

                    Dstr = ""
                    Sstr = ""

                    For flg = 0 To .mintKMF_Max - 1

                        If .mudtKmf_SET(flg).blnSEL = True Then
                            ' The loop covers only the first mintKMF_Max entries. Each chosen name
                            ' keeps its trailing comma.
                            Dstr = Dstr & Format(.mudtKmf_SET(flg).lngCd, "####0") & ","
                            Sstr = Sstr & .mudtKmf_SET(flg).strNM.Trim & ","
                        End If
                    Next

                    ' If nothing was chosen, the label is set to an empty string.
                    lbl得意先NmFrom.Text = Sstr
                End If

                ' Focus moves past the free-entry box whether or not the picker was confirmed.
                Call Me.SelectNextControl(Me.txt得意先Free, True, True, True, True)

            End With

            '*  2000/12/20 Add Start ***********************************************
        End If
        '*  2000/12/20 Add End ***********************************************

    End Sub

    '*******************************************************************************
    '機能   : タグ処理
    '返り値 : 
    '機能説明 : 
    '   01/12/26      作成
    '*******************************************************************************
    Private Sub subタグ処理()

        Dim intOrder As Integer

        '初期化
        mintTag = 0

        'アクティブコントロールよりメンバ取得
        mintTag = CInt(Me.ActiveControl.Tag)

        ' Each pair of tags maps to one item, so intOrder is (tag + 1) \ 2. For example, tag 7 or
        ' 8 gives item 4. Tags 25 to 28, 49 to 52 and any other unlisted tag leave intOrder at 0,
        ' so item 0 is used.
        Select Case mintTag
            Case 1, 2
                intOrder = 1
            Case 3, 4
                intOrder = 2
            Case 5, 6
                intOrder = 3
            Case 7, 8
                intOrder = 4
            Case 9, 10
                intOrder = 5
            Case 11, 12
                intOrder = 6
            Case 13, 14
                intOrder = 7
            Case 15, 16
                intOrder = 8
            Case 17, 18
                intOrder = 9
            Case 19, 20
                intOrder = 10
            Case 21, 22
                intOrder = 11
            Case 23, 24
                intOrder = 12
            Case 29, 30
                intOrder = 15
            Case 31, 32
                intOrder = 16
            Case 33, 34
                intOrder = 17
            Case 35, 36
                intOrder = 18
            Case 37, 38
                intOrder = 19
            Case 39, 40
                intOrder = 20
            Case 41, 42
                intOrder = 21
            Case 43, 44
                intOrder = 22
            Case 45, 46
                intOrder = 23
            Case 47, 48
                intOrder = 24
            Case 53, 54
                intOrder = 27
            Case 55, 56
                intOrder = 28
        End Select

        ' Home-key handling runs only for items whose mintHome is positive.
        If gudt項目Data(intOrder).mintHome > 0 Then
            subHome_Key_Down(intOrder)
        End If

    End Sub


End Class
