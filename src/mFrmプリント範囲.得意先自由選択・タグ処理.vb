' Opens a customer selection dialog for the 得意先 item and shows the chosen names, and maps the
' active control's tag to its item so a Home-key handler can run. Sub得意先自由選択 acts only when that
' item's mintFlag is 10 or 11. It hands the flag, the label text, the initial range and the DB
' object to gFrm顧客選択, shows the dialog modally, then reads its selection list back. subタグ処理 sets
' the shared mintTag from ActiveControl.Tag before it resolves the item.
Option Strict Off
Option Explicit On

Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives the comma-joined names picked in the dialog.
    ''' </summary>
    Public WithEvents lbl得意先NmFrom As System.Windows.Forms.Label
    ''' <summary>
    ''' Its text, minus "*" and ":", becomes the dialog's name.
    ''' </summary>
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

        Dim i As Integer
        Dim strNM As String

        '*  2000/12/20 Add Start ***********************************************
        If ((gudt項目Data(C_得意先).mintFlag = 10) Or (gudt項目Data(C_得意先).mintFlag = 11)) Then
            '*  2000/12/20 Add End ***********************************************

            'コマンド実行
            With gFrm顧客選択

                ' The dialog shares this form's DB object, and that object's start/end log flag is
                ' set True before the dialog is shown.
                .gobjcommDB = gobjCommDB
                .mint顧客選択 = gudt項目Data(C_得意先).mintFlag
                ' Every "*" and ":" is removed, so "*得意先:" becomes "得意先".
                .mstr名称 = Replace(Replace(lbl得意先.Text, "*", ""), ":", "")
                .mlngKMF_S = gudt項目Data(C_得意先).mlngInitFrom
                .mlngKMF_E = gudt項目Data(C_得意先).mlngInitTo
                .gobjcommDB.mbln起動終了No_Log = True

                ' ShowDialog blocks until the dialog closes, so the fields read below hold the
                ' user's finished choice.
                .ShowDialog()

                ' If mblnOutFlag is not True, the label keeps its previous text.
                If (.mblnOutFlag = True) Then

                    strNM = ""

                    ' Only the first mintKMF_Max entries are scanned. Each selected name is
                    ' trimmed and followed by a comma, so selecting "A " and "B" gives "A,B," with
                    ' a trailing comma.
                    For i = 0 To .mintKMF_Max - 1

                        If .mudtKmf_SET(i).blnSEL = True Then
                            strNM = strNM & .mudtKmf_SET(i).strNM.Trim & ","
                        End If
                    Next

                    lbl得意先NmFrom.Text = strNM
                End If

                ' Focus moves to the control after txt得意先Free in tab order, wrapping and including
                ' nested controls, whether or not anything was chosen.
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

        Dim int項目 As Integer

        '初期化
        mintTag = 0

        'アクティブコントロールよりメンバ取得
        mintTag = CInt(Me.ActiveControl.Tag)

        ' Each pair of tags maps to one item, so int項目 is (tag + 1) \ 2. For example, tag 7 or
        ' 8 gives item 4. Tags 25 to 28, 49 to 52 and any other unlisted tag leave int項目 at 0,
        ' so item 0 is used.
        Select Case mintTag
            ' Each case pairs one item's From and To tags, so both ends of a range resolve to the
            ' same item index.
            Case C_店舗F, C_店舗T
                int項目 = C_店舗
            Case C_年月F, C_年月T
                int項目 = C_年月
            Case C_日付F, C_日付T
                int項目 = C_日付
            Case C_大分F, C_大分T
                int項目 = C_大分
            Case C_分類F, C_分類T
                int項目 = C_分類
            Case C_部門F, C_部門T
                int項目 = C_部門
            Case C_仕入先F, C_仕入先T
                int項目 = C_仕入先
            Case C_メーカーF, C_メーカーT
                int項目 = C_メーカー
            Case C_商品F, C_商品T
                int項目 = C_商品
            Case C_得意先F, C_得意先T
                int項目 = C_得意先
            Case C_担当者F, C_担当者T
                int項目 = C_担当者
            Case C_クラスF, C_クラスT
                int項目 = C_クラス
            Case C_レジF, C_レジT
                int項目 = C_レジ
            Case C_品番F, C_品番T
                int項目 = C_品番
            Case C_カラーF, C_カラーT
                int項目 = C_カラー
            Case C_サイズF, C_サイズT
                int項目 = C_サイズ
            Case C_季節F, C_季節T
                int項目 = C_季節
            Case C_年月日F, C_年月日T
                int項目 = C_年月日
            Case C_年月日２F, C_年月日２T
                int項目 = C_年月日２
            Case C_年月日３F, C_年月日３T
                int項目 = C_年月日３
            Case C_年月日４F, C_年月日４T
                int項目 = C_年月日４
            Case C_年月日５F, C_年月日５T
                int項目 = C_年月日５
            Case C_店舗１F, C_店舗１T
                int項目 = C_店舗１
            Case C_テンダーF, C_テンダーT
                int項目 = C_テンダー
        End Select

        ' The handler runs only for items whose mintHome is positive, and it receives the item
        ' index rather than the tag.
        If gudt項目Data(int項目).mintHome > 0 Then
            subHome_Key_Down(int項目)
        End If

    End Sub


End Class
