Option Strict Off
Option Explicit On

Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

#Region "○フォームロード処理"
    '----------------------------------------------------------------------------------------------
    '   [機能]  画面定義ファイルとマスタから画面を組み立てる
    '----------------------------------------------------------------------------------------------
    Private Sub mFrmプリント範囲_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strArgs() As String
        Dim i As Integer

        '画面定義ファイル読込（Shift_JIS）
        Shift_JIS = System.Text.Encoding.GetEncoding("Shift_JIS")
        mstrXml画面定義_File = mstr画面定義_File
        If gstrAPL_PATH <> "" Then
            mstrXml画面定義_File = System.IO.Path.Combine(gstrAPL_PATH, mstr画面定義_File)
        End If
        ' The XmlSerializer reads the whole file into an XmlData object. Option Strict Off lets
        ' the Object result be assigned to mXml画面定義. The Using block closes the reader even if
        ' deserializing throws, and the exception then leaves Load.
        serializer = New System.Xml.Serialization.XmlSerializer(GetType(XmlData))
        Using srXml As New System.IO.StreamReader(mstrXml画面定義_File, Shift_JIS)
            mXml画面定義 = serializer.Deserialize(srXml)
        End Using
        ' This must run before sub画面項目セット処理 and the flag checks at the end of Load, because it
        ' sizes and fills gudt項目Data and the checkbox and radio arrays.
        Call sub画面定義_Set()

        'コマンドライン引数（1 = 最初の引数）
        strArgs = Environment.GetCommandLineArgs()
        ' The array always has an upper bound of at least 1, so element 1 exists even with no
        ' arguments. Element 0 of GetCommandLineArgs is the program path and is skipped. For
        ' example, three arguments give a length of 4, so the upper bound is 3 and elements 1 to 3
        ' are filled. With no arguments, the loop does not run and element 1 keeps its default.
        ReDim gudtCommandData(Math.Max(strArgs.Length - 1, 1))
        For i = 1 To strArgs.Length - 1
            gudtCommandData(i).mstrConnand = strArgs(i)
        Next

        'マスタクラス・参照画面の生成
        gobjTenpo = New clsTENPO.mclsTENPO(gobjCommDB)
        gobjDbnri = New clsDBNRI.mclsDBNRI(gobjCommDB)
        gobjBunri = New clsBUNRI.mclsBUNRI(gobjCommDB)
        gobjBumon = New clsBUMON.mclsBUMON(gobjCommDB)
        gobjRegmf = New clsREGMF.mclsREGMF(gobjCommDB)
        gobjTanto = New clsTANTO.mclsTANTO(gobjCommDB)
        gobjSiire = New clsSIIRE.mclsSIIRE(gobjCommDB)
        gobjMaker = New clsMAKER.mclsMAKER(gobjCommDB)
        gobjSyohn = New clsSYOHN.mclsSYOHN(gobjCommDB)
        gobjKmf = New clsKMF.mclsKMF(gobjCommDB)
        gobjClass = New clsCLASS.mclsCLASS(gobjCommDB)
        gobjSName = New clsSNAME.mclsSNAME(gobjCommDB)
        gobjHinban = New clsHINBAN.mclsHINBAN(gobjCommDB)
        gobjPassWord = New cls共通.mFrmPassWord
        gobj日付管理 = New cls共通.mCls日付管理
        gobjJAN管理 = New cls共通.mClsＪＡＮ管理
        gFrmMs_Get = New frmMASTER_GET.mfrmMASTER_GET
        ' The master lookup form is given the same DB object and its connection, not a new one.
        gFrmMs_Get.mobjCmn = gobjCommDB
        gFrmMs_Get.mcnnMate = gobjCommDB.mcnnMate
        gFrmMT2_Syohn_Get = New frmMT2_SYOHN_GET.mFrmMT2_SYOHN_GET(gobjCommDB)
        gFrm店舗選択 = New Frm店舗選択.mFrm店舗選択
        gFrm店舗１選択 = New Frm店舗選択.mFrm店舗選択
        gFrm部門選択 = New Frm部門選択.mFrm部門選択
        gFrm季節選択 = New Frm季節選択.mFrm季節選択
        gFrm仕入選択 = New Frm仕入先選択.mFrm仕入先選択
        gFrmメーカー選択 = New Frmメーカー選択.mFrmメーカー選択
        gFrm顧客選択 = New Frm顧客選択.mFrm顧客選択

        '名称テーブル
        gdtbTenpo = New DataTable
        gdtbDbnri = New DataTable
        gdtbBunri = New DataTable
        gdtbBumon = New DataTable
        gdtbSiire = New DataTable
        gdtbMaker = New DataTable
        gdtbTanto = New DataTable
        gdtbSyohn = New DataTable
        gdtbKmf = New DataTable
        gdtbClass = New DataTable
        gdtbRegmf = New DataTable
        gdtbColor = New DataTable
        gdtbSize = New DataTable
        gdtbKisetu = New DataTable
        gdtbTender = New DataTable
        Call subGetTenpoNM()
        Call subGetDbnriNM()
        Call subGetBunriNM()
        Call subGetBumonNM()
        Call subGetSiireNM()
        Call subGetMakerNM()
        Call subGetTantoNM()
        Call subGetSyohnNM()
        Call subGetKmfNM()
        Call subGetclassNM()
        Call subGetRegmfNM()
        Call subGetColorNM()
        Call subGetsizeNM()
        Call subGetkisetuNM()
        Call subGetTenderNM()

        '範囲テキストボックス（タグ順）とチェックボックスのイベント
        mintMax_項目 = C_テンダーT
        ' cntTextBox is indexed directly by each box's Tag number. A qualifying box whose Tag
        ' exceeds mintMax_項目 would make the assignment throw.
        ReDim cntTextBox(mintMax_項目)
        For Each ctl As Control In Me.Controls
            ' A box is registered only if its Tag is a number above 0 and its name does not end in
            ' "Free". For example, Tag "5" puts the box in cntTextBox(5). If two boxes share a
            ' Tag, the later one in Controls order keeps the slot, but both still get the
            ' handlers.
            If TypeOf ctl Is NnsTextBox.NnsTextBox AndAlso Not ctl.Name.EndsWith("Free") AndAlso Val(ctl.Tag) > 0 Then
                cntTextBox(Val(ctl.Tag)) = ctl
                AddHandler ctl.Enter, AddressOf cntTextBox_Enter
                AddHandler ctl.Leave, AddressOf cntTextBox_Leave
                AddHandler ctl.TextChanged, AddressOf cntTextBox_TextChanged
            End If
        Next
        ' Slot 0 is Nothing, so each checkbox sits at its own number, 1 to 8, which is what the
        ' change event reports.
        cntChk1 = New CheckBox() {Nothing, chk1_1, chk1_2, chk1_3, chk1_4, chk1_5, chk1_6, chk1_7, chk1_8}
        cntChk2 = New CheckBox() {Nothing, chk2_1, chk2_2, chk2_3, chk2_4, chk2_5, chk2_6, chk2_7, chk2_8}
        For i = 1 To 8
            AddHandler cntChk1(i).CheckedChanged, AddressOf cntChk_CheckedChanged
            AddHandler cntChk2(i).CheckedChanged, AddressOf cntChk_CheckedChanged
        Next

        ' Both calls run after the definition arrays are filled and the event handlers are
        ' attached.
        Call sub画面項目セット処理()
        Call subコンボボックスデータ設定()

        'ヘッダー（画面名・会社・店舗・端末・担当者）
        With CntHP
            .mcntHP_NAME(1) = gHeaderTitle
            ' Numbers are formatted with "#0", so a store code of 7 shows as "7".
            .mcntHP_NAME(2) = Format(gintIni会社, "#0")
            .mcntHP_NAME(3) = Format(gintIni店舗, "#0")
            .mcntHP_NAME(4) = gstrIni名称
            .mcntHP_NAME(5) = Format(gintIni端末, "#0")
            .mcntHP_NAME(6) = gstrIni端末名称
            .mcntHP_NAME(7) = gstrVer
            .mcntHP_NAME(8) = Format(glngIni担当者, "#0")
            gobjTanto.mintKAISYA = gintIni会社
            gobjTanto.mlngCD = glngIni担当者
            ' Slot 9 is filled only when the staff-code check returns True. Otherwise it keeps
            ' whatever it held before mcntHP_Disp runs.
            If gobjTanto.fncTANTO_Check Then
                .mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name
            End If
            .mcntHP_Disp()
        End With

        ' The screen is initialised after the header is shown and before the product and register
        ' lists are loaded.
        Call sub画面初期化()

        '商品（条件指定時は単一店舗の100件）・レジ（単一店舗時はその店舗分）
        If gudt項目Data(C_商品).mintFlag = 1 Then
            If gintIniSyohnCbo = 0 Then
                Call subgdtbSyohn_Nm_Get条件()
            Else
                Call subgdtbSyohn_Nm_Get()
            End If
        End If
        If gudt項目Data(C_レジ).mintFlag = 1 Then
            ' The register list uses the conditional loader only when FncSyohn_Home_Chk returns
            ' True.
            If FncSyohn_Home_Chk() Then
                Call subgdtbRegmf_Nm_Get条件()
            Else
                Call subgdtbRegmf_Nm_Get()
            End If
        End If

    End Sub

    ''' <summary>
    ''' 画面定義（mXml画面定義）を項目・チェックボックス・ラジオボタンの配列に入れる。
    ''' 空または無い項目はフラグ 0（非表示）になる。
    ''' </summary>
    Private Sub sub画面定義_Set()
        ' Each array's upper bound is its last constant. Index 0 of gudt項目Data is not an item; it
        ' holds the screen title in mstrMemo1.
        ReDim gudt項目Data(C_テンダー)
        ReDim gudtチェックボックス項目Data(C_チェック2)
        ReDim gudtラジオボックス項目Data(C_ラジオ3)

        With mXml画面定義
            gudt項目Data(0).mstrMemo1 = .Xmlタイトル
            gudt項目Data(C_店舗) = fnc項目_Get(.Xml店舗)
            gudt項目Data(C_年月) = fnc項目_Get(.Xml年月)
            gudt項目Data(C_日付) = fnc項目_Get(.Xml日付)
            gudt項目Data(C_大分) = fnc項目_Get(.Xml大分類)
            gudt項目Data(C_分類) = fnc項目_Get(.Xml分類)
            gudt項目Data(C_部門) = fnc項目_Get(.Xml部門)
            gudt項目Data(C_仕入先) = fnc項目_Get(.Xml仕入先)
            gudt項目Data(C_メーカー) = fnc項目_Get(.Xmlメーカー)
            gudt項目Data(C_商品) = fnc項目_Get(.Xml商品)
            gudt項目Data(C_得意先) = fnc項目_Get(.Xml得意先)
            gudt項目Data(C_担当者) = fnc項目_Get(.Xml担当者)
            gudt項目Data(C_クラス) = fnc項目_Get(.Xmlクラス)
            gudt項目Data(C_委託) = fnc項目_Get(.Xml委託)
            gudt項目Data(C_レポート) = fnc項目_Get(.Xmlレポート)
            gudt項目Data(C_レジ) = fnc項目_Get(.Xmlレジ)
            gudt項目Data(C_品番) = fnc項目_Get(.Xml品番)
            gudt項目Data(C_カラー) = fnc項目_Get(.Xmlカラー)
            gudt項目Data(C_サイズ) = fnc項目_Get(.Xmlサイズ)
            gudt項目Data(C_季節) = fnc項目_Get(.Xml季節)
            gudt項目Data(C_年月日) = fnc項目_Get(.Xml年月日)
            gudt項目Data(C_年月日２) = fnc項目_Get(.Xml年月日２)
            gudt項目Data(C_年月日３) = fnc項目_Get(.Xml年月日３)
            gudt項目Data(C_年月日４) = fnc項目_Get(.Xml年月日４)
            gudt項目Data(C_年月日５) = fnc項目_Get(.Xml年月日５)
            gudt項目Data(C_カラー名称) = fnc項目_Get(.Xmlカラー名称)
            gudt項目Data(C_サイズ名称) = fnc項目_Get(.Xmlサイズ名称)
            gudt項目Data(C_店舗１) = fnc項目_Get(.Xml店舗１)
            gudt項目Data(C_テンダー) = fnc項目_Get(.Xmlテンダー)

            gudtチェックボックス項目Data(C_チェック1) = fnc定義値_Set(New チェックボックス項目, .Xmlチェック1)
            gudtチェックボックス項目Data(C_チェック2) = fnc定義値_Set(New チェックボックス項目, .Xmlチェック2)
            gudtラジオボックス項目Data(C_ラジオ1) = fnc定義値_Set(New チェックボックス項目, .Xmlラジオ1)
            gudtラジオボックス項目Data(C_ラジオ2) = fnc定義値_Set(New チェックボックス項目, .Xmlラジオ2)
            gudtラジオボックス項目Data(C_ラジオ3) = fnc定義値_Set(New チェックボックス項目, .Xmlラジオ3)
        End With
    End Sub

    ''' <summary>
    ''' 1行の定義（項目のメンバーを宣言順にカンマ区切り）。開始・終了値は1つずつで、Long と String の両方に入る。
    ''' </summary>
    Private Function fnc項目_Get(ByVal strXml As String) As 項目
        Dim udt項目 As 項目
        ' Values are split only to check their count here. The positional filling is done by
        ' fnc定義値_Set.
        Dim str値() As String = Split(strXml, ",")

        udt項目 = fnc定義値_Set(New 項目, strXml)
        ' With at least 14 values, the texts at positions 12 and 13 are also kept as raw strings.
        ' The same positions have already gone through Val into their numeric fields.
        If str値.Length > 13 Then
            udt項目.mstrInitFrom = str値(12)
            udt項目.mstrInitTo = str値(13)
        End If
        Return udt項目
    End Function

    ''' <summary>
    ''' カンマ区切りの値を構造体のメンバーへ宣言順に入れる（数値・フラグは Val、True は 1）。
    ''' ValueType で受けるのは、Object の代入で構造体が複写されないようにするため。
    ''' </summary>
    Private Function fnc定義値_Set(ByVal objData As ValueType, ByVal strXml As String) As ValueType
        Dim str値() As String = Split(strXml, ",")
        Dim fldData() As System.Reflection.FieldInfo = objData.GetType.GetFields()
        Dim i As Integer

        ' Values pair with fields by position, up to the shorter of the two. For example, 3 values
        ' and 14 fields set fields 0 to 2 only. Any later fields keep their defaults and extra
        ' values are ignored.
        For i = 0 To Math.Min(str値.Length, fldData.Length) - 1
            If fldData(i).FieldType Is GetType(String) Then
                ' SetValue changes the boxed copy held in objData, and that box is what is
                ' returned.
                fldData(i).SetValue(objData, str値(i))
            Else
                ' Val reads the leading number, so "12abc" becomes 12 and non-numeric text becomes
                ' 0. CTypeDynamic then converts the Double to the field's own type.
                fldData(i).SetValue(objData, CTypeDynamic(Val(str値(i)), fldData(i).FieldType))
            End If
        Next
        Return objData
    End Function

    Private Sub mFrmプリント範囲_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Listeners get this only after the form is first displayed, not during Load.
        RaiseEvent Frmプリント範囲_ShownGo()
    End Sub
#End Region

#Region "○Ｆキー処理"
    '----------------------------------------------------------------------------------------------
    '   [機能]  Ｆキーパネルのキー名称設定（使用キーは Fkey()、未設定時は全キー）
    '----------------------------------------------------------------------------------------------
    Private Sub subFkey_Function()
        If Fkey Is Nothing Then
            ' Indices 0 to 24 match the key numbers 1 to 24 built from F1–F12 and Shift+F1–F12.
            ' Only the keys listed below are enabled by default.
            ReDim Fkey(24)
            Fkey(C_F終了) = True
            Fkey(C_F中止) = True
            Fkey(C_F印刷) = True
            Fkey(C_F即印刷) = True
            Fkey(C_FＰＤＦ) = True
            Fkey(C_FＣＳＶ) = True
            Fkey(C_F実行) = True
            Fkey(C_F担当) = True
            Fkey(C_F設定) = True
        End If
        With CntFP
            ' The panel receives the Fkey array itself, then the labels, and draws them with
            ' cntsubFP_Disp.
            .mcntFPblnFkey = Fkey
            .mcntFPstrFkey(C_F終了) = "終了"
            .mcntFPstrFkey(C_F中止) = "中止"
            .mcntFPstrFkey(C_F印刷) = "印刷"
            .mcntFPstrFkey(C_F即印刷) = "即印刷"
            .mcntFPstrFkey(C_FＰＤＦ) = "ＰＤＦ"
            .mcntFPstrFkey(C_FＣＳＶ) = "ＣＳＶ"
            .mcntFPstrFkey(C_F実行) = "実行"
            .mcntFPstrFkey(C_F担当) = "担当"
            .mcntFPstrFkey(C_F設定) = "設定"
            .cntsubFP_Disp(1)
        End With
    End Sub

    '----------------------------------------------------------------------------------------------
    '   [機能]  Ｆキー・ラジオボタン押下処理（エラー表示中はエラー項目へ戻る）
    '----------------------------------------------------------------------------------------------
    Private Sub CntFP_cntFkey_Down(ByVal intKey As Integer) Handles CntFP.cntFkey_Down
        ' While an error is shown, every key or radio press only returns focus to the error
        ' control.
        If mblnERR_On = True Then
            mconCONTROL.Focus()
            Exit Sub
        End If

        Select Case intKey
            ' Output keys are not handled here. The key number is passed to whoever handles
            ' Frmプリント範囲_Out.
            Case C_F印刷, C_F即印刷, C_FＰＤＦ, C_FＣＳＶ, C_F実行, C_F設定
                RaiseEvent Frmプリント範囲_Out(intKey)
            Case C_F中止
                Call sub画面初期化()
            Case C_F終了
                Me.Close()
            Case C_F担当
                ' mintTag is set first, because the reference routine works from the current tag.
                mintTag = C_担当者変更
                Call subHome_Key_Down(C_担当者変更)
            ' The panel reports radio-button presses through this same event, as numbered ranges.
            Case C_RBN1_1 To C_RBN1_8
                RaiseEvent Frmプリント範囲_Rbn1Chg(intKey)
            Case C_RBN2_1 To C_RBN2_8
                RaiseEvent Frmプリント範囲_Rbn2Chg(intKey)
            Case C_RBN3_1 To C_RBN3_8
                RaiseEvent Frmプリント範囲_Rbn3Chg(intKey)
        End Select
    End Sub

    '----------------------------------------------------------------------------------------------
    '   [機能]  キーボード（F1～F12・Shift+F1～F12、Home：参照、End：部門のクラス別参照）
    '----------------------------------------------------------------------------------------------
    Private Sub mFrmプリント範囲_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim intKey As Integer
        Dim conActive As Control

        Select Case e.KeyCode
            Case Keys.F1 To Keys.F12
                ' For example, Shift+F3 gives 3 + 12 = 15. The key is marked handled even when it
                ' is disabled, so it never reaches the active box.
                intKey = e.KeyCode - Keys.F1 + 1
                If e.Shift Then
                    intKey = intKey + 12
                End If
                e.Handled = True
                If Fkey(intKey) Then
                    'パネルのボタンと同じく、先に入力中の項目からフォーカスを外して LostFocus の検査を通す
                    conActive = ActiveControl
                    CntFP.Focus()
                    Call CntFP_cntFkey_Down(intKey)
                    ' The form may already be closed, for example by the exit key. Focus returns
                    ' to the original box only if the handler left it on the panel.
                    If Not IsDisposed AndAlso CntFP.ContainsFocus Then
                        conActive.Focus()
                    End If
                End If
            Case Keys.Home
                '参照はボックスの KeyDown（From→To の写しの準備）の後に開く
                BeginInvoke(New MethodInvoker(AddressOf subタグ処理))
            Case Keys.End
                ' The End key acts only in the two department boxes, and takes the tag from
                ' whichever box is active.
                If ActiveControl Is txt部門From Or ActiveControl Is txt部門To Then
                    mintTag = CInt(ActiveControl.Tag)
                    Call SubEnd_Key_Down()
                End If
        End Select
    End Sub
#End Region

#Region "○範囲テキストボックス・チェックボックス共通イベント"
    Private Sub cntTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' mintTag tracks the box that last got focus, which the Home and F-key routines rely on.
        ' The memo is set before listeners are told.
        mintTag = CInt(sender.Tag)
        Call subメモ設定(mintTag)
        RaiseEvent Frmプリント範囲_Got(mintTag)
    End Sub

    Private Sub cntTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Listeners receive the box's Tag as the item number, the same index used in cntTextBox.
        RaiseEvent Frmプリント範囲_Lost(CInt(sender.Tag))
    End Sub

    Private Sub cntTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Frmプリント範囲_Txtchg(CInt(sender.Tag))
    End Sub

    Private Sub cntChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' IndexOf returns -1 for a box not in cntChk1, and slot 0 is Nothing, so only a real match
        ' is above 0. For example, chk2_3 gives -1 here, and Chk2chg is raised with 3.
        If Array.IndexOf(cntChk1, sender) > 0 Then
            RaiseEvent Frmプリント範囲_Chk1Chg(Array.IndexOf(cntChk1, sender))
        Else
            RaiseEvent Frmプリント範囲_Chk2chg(Array.IndexOf(cntChk2, sender))
        End If
    End Sub
#End Region

End Class
