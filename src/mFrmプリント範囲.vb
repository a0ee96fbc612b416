Imports System.Data.OracleClient
Imports System.Xml.Serialization
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field here is declared WithEvents, so a Handles clause in this class binds to
    ''' whatever instance the field holds. Assigning a new control to the field moves those handlers
    ''' to the new control and detaches them from the old one.
    ''' </summary>
    Friend WithEvents txt大分類From As NnsTextBox.NnsTextBox
    Friend WithEvents txt分類From As NnsTextBox.NnsTextBox
    Friend WithEvents txt分類To As NnsTextBox.NnsTextBox
    Friend WithEvents txt大分類To As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' The _1 and _2 suffixes on these group boxes match C_チェック1 and C_チェック2 for the check groups,
    ''' and C_ラジオ1 and C_ラジオ2 for the radio groups.
    ''' </summary>
    Friend WithEvents gbox_chk_1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbox_rbn_1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbox_chk_2 As System.Windows.Forms.GroupBox
    Friend WithEvents gbox_rbn_2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt商品To As NnsTextBox.NnsTextBox
    Friend WithEvents txt商品From As NnsTextBox.NnsTextBox
    Friend WithEvents txt得意先To As NnsTextBox.NnsTextBox
    Friend WithEvents txt得意先From As NnsTextBox.NnsTextBox
    Friend WithEvents txtクラスTo As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' Most range items share one naming pattern: a caption label, a から label between the two ends,
    ''' a Note label, From and To combos, and for some items NmFrom and NmTo labels or From and To
    ''' NnsTextBox fields. The same item word names a C_ constant below, for example 日付 with C_日付 =
    ''' 3.
    ''' </summary>
    Friend WithEvents lbl日付 As System.Windows.Forms.Label
    Friend WithEvents lbl部門から As System.Windows.Forms.Label
    Friend WithEvents lbl分類から As System.Windows.Forms.Label
    Friend WithEvents lbl大分類から As System.Windows.Forms.Label
    Friend WithEvents lbl店舗から As System.Windows.Forms.Label
    Friend WithEvents lbl日付NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl大分類NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl分類NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl分類NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl大分類NmTo As System.Windows.Forms.Label
    Friend WithEvents cbo部門From As System.Windows.Forms.ComboBox
    Friend WithEvents cbo分類From As System.Windows.Forms.ComboBox
    Friend WithEvents cbo大分類From As System.Windows.Forms.ComboBox
    Friend WithEvents cbo店舗From As System.Windows.Forms.ComboBox
    Friend WithEvents cbo部門To As System.Windows.Forms.ComboBox
    Friend WithEvents cbo分類To As System.Windows.Forms.ComboBox
    Friend WithEvents cbo大分類To As System.Windows.Forms.ComboBox
    Friend WithEvents cbo店舗To As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' By name, cbo日付From and cbo日付To line up with the From slot C_日付F = 5 and the To slot C_日付T =
    ''' 6, which is 2 × 3 − 1 and 2 × 3 for C_日付 = 3.
    ''' </summary>
    Friend WithEvents cbo日付From As System.Windows.Forms.ComboBox
    Friend WithEvents lbl店舗Note As System.Windows.Forms.Label
    Friend WithEvents lbl日付Note As System.Windows.Forms.Label
    Friend WithEvents lbl大分類Note As System.Windows.Forms.Label
    Friend WithEvents lbl分類Note As System.Windows.Forms.Label
    Friend WithEvents lbl部門Note As System.Windows.Forms.Label
    Friend WithEvents mcl_NotUse As System.Windows.Forms.MonthCalendar
    Friend WithEvents lbl仕入先Note As System.Windows.Forms.Label
    Friend WithEvents lbl仕入先から As System.Windows.Forms.Label
    Friend WithEvents lbl仕入先 As System.Windows.Forms.Label
    Friend WithEvents cbo仕入先from As System.Windows.Forms.ComboBox
    Friend WithEvents cbo仕入先To As System.Windows.Forms.ComboBox
    Friend WithEvents lblメーカーNote As System.Windows.Forms.Label
    Friend WithEvents lblメーカーから As System.Windows.Forms.Label
    Friend WithEvents lblメーカー As System.Windows.Forms.Label
    Friend WithEvents lbl日付から As System.Windows.Forms.Label
    Friend WithEvents cbo日付To As System.Windows.Forms.ComboBox
    Friend WithEvents lbl日付NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl年月NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl年月 As System.Windows.Forms.Label
    Friend WithEvents lbl年月Note As System.Windows.Forms.Label
    Friend WithEvents cbo年月From As System.Windows.Forms.ComboBox
    Friend WithEvents lbl年月から As System.Windows.Forms.Label
    Friend WithEvents cbo年月To As System.Windows.Forms.ComboBox
    Friend WithEvents lbl年月NmTo As System.Windows.Forms.Label
    Friend WithEvents chk2_5 As System.Windows.Forms.CheckBox
    Friend WithEvents lbl商品から As System.Windows.Forms.Label
    Friend WithEvents lbl商品 As System.Windows.Forms.Label
    Friend WithEvents lbl商品Note As System.Windows.Forms.Label
    Friend WithEvents cbo商品To As System.Windows.Forms.ComboBox
    Friend WithEvents lbl得意先NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl得意先から As System.Windows.Forms.Label
    Friend WithEvents lbl得意先Note As System.Windows.Forms.Label
    Friend WithEvents cbo得意先to As System.Windows.Forms.ComboBox
    Friend WithEvents cbo得意先From As System.Windows.Forms.ComboBox
    Friend WithEvents lbl担当者から As System.Windows.Forms.Label
    Friend WithEvents lbl担当者 As System.Windows.Forms.Label
    Friend WithEvents lbl担当者Note As System.Windows.Forms.Label
    Friend WithEvents lblクラスNmTo As System.Windows.Forms.Label
    Friend WithEvents lblクラスから As System.Windows.Forms.Label
    Friend WithEvents lblクラスNmFrom As System.Windows.Forms.Label
    Friend WithEvents lblクラス As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboクラスTo As System.Windows.Forms.ComboBox
    Friend WithEvents cboクラスFrom As System.Windows.Forms.ComboBox
    Friend WithEvents lbl委託から As System.Windows.Forms.Label
    Friend WithEvents lbl委託 As System.Windows.Forms.Label
    Friend WithEvents lbl委託Note As System.Windows.Forms.Label
    Friend WithEvents lblクラスNote As System.Windows.Forms.Label
    Friend WithEvents lblレポートから As System.Windows.Forms.Label
    Friend WithEvents lblレポート As System.Windows.Forms.Label
    Friend WithEvents lblレポートNote As System.Windows.Forms.Label
    Friend WithEvents lblレジから As System.Windows.Forms.Label
    Friend WithEvents lblレジ As System.Windows.Forms.Label
    Friend WithEvents lblレジNote As System.Windows.Forms.Label
    Friend WithEvents lbl品番NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl品番NmFrom As System.Windows.Forms.Label
    Friend WithEvents cbo品番To As System.Windows.Forms.ComboBox
    Friend WithEvents cbo品番From As System.Windows.Forms.ComboBox
    Friend WithEvents txt品番to As NnsTextBox.NnsTextBox
    Friend WithEvents lbl品番から As System.Windows.Forms.Label
    Friend WithEvents lbl品番 As System.Windows.Forms.Label
    Friend WithEvents txt品番From As NnsTextBox.NnsTextBox
    Friend WithEvents lbl品番Note As System.Windows.Forms.Label
    Friend WithEvents lblカラーNmTo As System.Windows.Forms.Label
    Friend WithEvents lblカラーNmFrom As System.Windows.Forms.Label
    Friend WithEvents cboカラーto As System.Windows.Forms.ComboBox
    Friend WithEvents cboカラーFrom As System.Windows.Forms.ComboBox
    Friend WithEvents txtカラーTo As NnsTextBox.NnsTextBox
    Friend WithEvents lblカラーから As System.Windows.Forms.Label
    Friend WithEvents lblカラー As System.Windows.Forms.Label
    Friend WithEvents txtカラーFrom As NnsTextBox.NnsTextBox
    Friend WithEvents lblカラーnote As System.Windows.Forms.Label
    Friend WithEvents lblサイズから As System.Windows.Forms.Label
    Friend WithEvents lblサイズ As System.Windows.Forms.Label
    Friend WithEvents lblサイズNote As System.Windows.Forms.Label
    Friend WithEvents lbl季節NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl季節NmFrom As System.Windows.Forms.Label
    Friend WithEvents cbo季節To As System.Windows.Forms.ComboBox
    Friend WithEvents cbo季節From As System.Windows.Forms.ComboBox
    Friend WithEvents txt季節To As NnsTextBox.NnsTextBox
    Friend WithEvents lbl季節から As System.Windows.Forms.Label
    Friend WithEvents lbl季節 As System.Windows.Forms.Label
    Friend WithEvents txt季節From As NnsTextBox.NnsTextBox
    Friend WithEvents lbl季節note As System.Windows.Forms.Label
    Friend WithEvents cbo年月日To As System.Windows.Forms.ComboBox
    Friend WithEvents lbl年月日NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl年月日 As System.Windows.Forms.Label
    Friend WithEvents cbo年月日From As System.Windows.Forms.ComboBox
    Friend WithEvents lbl年月日から As System.Windows.Forms.Label
    Friend WithEvents lbl年月日note As System.Windows.Forms.Label
    Friend WithEvents lbl年月日NmTo As System.Windows.Forms.Label
    ''' <summary>
    ''' The 年月日 date range has five parallel control sets, 年月日 through 年月日５. They match C_年月日 to
    ''' C_年月日５ (20 to 24) and the slot pairs 39/40 through 47/48.
    ''' </summary>
    Friend WithEvents cbo年月日２To As System.Windows.Forms.ComboBox
    Friend WithEvents lbl年月日２ As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox2, Label1 and Label5 keep default names and match no C_ item constant, so no slot
    ''' number refers to them by name.
    ''' </summary>
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents lbl年月日２から As System.Windows.Forms.Label
    Friend WithEvents lbl年月日２NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl年月日２NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl年月日２Note As System.Windows.Forms.Label
    Friend WithEvents cbo年月日２From As System.Windows.Forms.ComboBox
    Friend WithEvents cbo年月日３From As System.Windows.Forms.ComboBox
    Friend WithEvents lbl年月日３NmFrom As System.Windows.Forms.Label
    Friend WithEvents cbo年月日３To As System.Windows.Forms.ComboBox
    Friend WithEvents lbl年月日３ As System.Windows.Forms.Label
    Friend WithEvents lbl年月日３から As System.Windows.Forms.Label
    Friend WithEvents lbl年月日３NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl年月日３Note As System.Windows.Forms.Label
    Friend WithEvents cbo年月日４From As System.Windows.Forms.ComboBox
    Friend WithEvents lbl年月日４NmFrom As System.Windows.Forms.Label
    Friend WithEvents cbo年月日４To As System.Windows.Forms.ComboBox
    Friend WithEvents lbl年月日４ As System.Windows.Forms.Label
    Friend WithEvents lbl年月日４から As System.Windows.Forms.Label
    Friend WithEvents lbl年月日４NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl年月日４Note As System.Windows.Forms.Label
    ''' <summary>
    ''' Six free-entry text boxes are declared: 季節, 店舗, 部門, 仕入先, メーカー and, further down, 店舗１. Each
    ''' has a free code from C_店舗Free = 101 to C_店舗１Free = 106, so the next free code would be 107.
    ''' </summary>
    Friend WithEvents txt季節Free As NnsTextBox.NnsTextBox
    Friend WithEvents txt店舗Free As NnsTextBox.NnsTextBox
    Friend WithEvents txt部門Free As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入先Free As NnsTextBox.NnsTextBox
    Friend WithEvents txtメーカーFree As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' Radio fields line up with codes by group and index. rbn1_7 matches C_RBN1_7 = 37 by name,
    ''' rbn2_8 matches C_RBN2_8 = 48, and rbn3_7 matches C_RBN3_7 = 57.
    ''' </summary>
    Friend WithEvents rbn1_8 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn1_7 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn3_8 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn3_7 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn2_8 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn2_7 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Check fields chk1_7 to chk2_8 belong to cntChk1 or cntChk2 by their first digit. Unlike
    ''' radio buttons in one container, which clear each other, each check box keeps its checked
    ''' state independently.
    ''' </summary>
    Friend WithEvents chk1_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk1_7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk2_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk2_7 As System.Windows.Forms.CheckBox
    Friend WithEvents lbl年月日５Note As System.Windows.Forms.Label
    Friend WithEvents cbo年月日５From As System.Windows.Forms.ComboBox
    Friend WithEvents cbo年月日５To As System.Windows.Forms.ComboBox
    Friend WithEvents lbl年月日５NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl年月日５NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl年月日５ As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl年月日５から As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so Cbo商品From is the same name as cbo商品From. The same
    ''' holds for cbo仕入先from, cbo得意先to, txt品番to, cboカラーto and cbo店舗１from, so no second field may
    ''' differ from these by case alone.
    ''' </summary>
    Friend WithEvents Cbo商品From As System.Windows.Forms.ComboBox
    Friend WithEvents txtカラー名称To As NnsTextBox.NnsTextBox
    Friend WithEvents lblカラー名称から As System.Windows.Forms.Label
    Friend WithEvents lblカラー名称 As System.Windows.Forms.Label
    Friend WithEvents txtカラー名称From As NnsTextBox.NnsTextBox
    Friend WithEvents txtサイズ名称To As NnsTextBox.NnsTextBox
    Friend WithEvents lblサイズ名称から As System.Windows.Forms.Label
    Friend WithEvents lblサイズ名称 As System.Windows.Forms.Label
    Friend WithEvents txtサイズ名称From As NnsTextBox.NnsTextBox
    Friend WithEvents lblカラー名称Note As System.Windows.Forms.Label
    Friend WithEvents lblサイズ名称Note As System.Windows.Forms.Label
    ''' <summary>
    ''' The 店舗１ set has From and To combos, From and To NnsTextBox fields, NmFrom and NmTo labels, a
    ''' Note label and txt店舗１Free. Its constants are C_店舗１ = 27, slots 53 and 54, and free code 106.
    ''' </summary>
    Friend WithEvents cbo店舗１To As System.Windows.Forms.ComboBox
    Friend WithEvents lbl店舗１NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl店舗１NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl店舗１から As System.Windows.Forms.Label
    Friend WithEvents txt店舗１From As NnsTextBox.NnsTextBox
    Friend WithEvents lbl店舗１ As System.Windows.Forms.Label
    Friend WithEvents txt店舗１To As NnsTextBox.NnsTextBox
    Friend WithEvents cbo店舗１from As System.Windows.Forms.ComboBox
    Friend WithEvents lbl店舗１Note As System.Windows.Forms.Label
    Friend WithEvents txt店舗１Free As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' テンダー is the last item. C_テンダー = 28 gives From slot 2 × 28 − 1 = 55 and To slot 56, the
    ''' highest slot pair.
    ''' </summary>
    Friend WithEvents cboテンダーTo As System.Windows.Forms.ComboBox
    Friend WithEvents lblテンダーNmFrom As System.Windows.Forms.Label
    Friend WithEvents lblテンダーNmTo As System.Windows.Forms.Label
    Friend WithEvents lblテンダーから As System.Windows.Forms.Label
    Friend WithEvents txtテンダーTo As NnsTextBox.NnsTextBox
    Friend WithEvents lblテンダー As System.Windows.Forms.Label
    Friend WithEvents txtテンダーFrom As NnsTextBox.NnsTextBox
    Friend WithEvents cboテンダーFrom As System.Windows.Forms.ComboBox
    Friend WithEvents lblテンダーNote As System.Windows.Forms.Label
    Friend WithEvents lbl会社名称 As System.Windows.Forms.Label

    '2019.06.28 帳票ブラッシュアップ(消税追加対応)
    'アプリケーションバージョン表示
    Public gstrVer As String

    '-------------------------------------------------------------------------------
    'クラスの設定
    '-------------------------------------------------------------------------------
    '---１）データベース用 2012/09/20 No.441
    Public mcnnMate As OracleConnection                 '   オラクル用


    ''' <summary>
    ''' Each helper object here is only declared. As a reference field it is Nothing until assigned,
    ''' so a member call on it before setup raises NullReferenceException.
    ''' </summary>
    Public gobjCommDB As clsCommDB.mclsCommDB           '   共通DB

    Public gobjTenpo As clsTENPO.mclsTENPO              '   店舗

    Public gobjDbnri As clsDBNRI.mclsDBNRI              '   台帳管理
    Public gobjBunri As clsBUNRI.mclsBUNRI              '   分類マスタ

    Public gobjBumon As clsBUMON.mclsBUMON              '   部門マスタの設定
    Public gobjRegmf As clsREGMF.mclsREGMF              '   レジマスタの設定
    Public gobjSystm As clsSYSTM.mclsSYSTM              '   システムマスタの設定
    Public gobjTanto As clsTANTO.mclsTANTO              '   担当者マスタの設定
    Public gobjSiire As clsSIIRE.mclsSIIRE              '   仕入先マスタの設定
    Public gobjMaker As clsMAKER.mclsMAKER              '   メーカーマスタの設定
    Public gobjSyohn As clsSYOHN.mclsSYOHN              '   商品マスタの設定
    Public gobjKmf As clsKMF.mclsKMF                    '   顧客マスタの設定
    Public gobjClass As clsCLASS.mclsCLASS              '   クラスマスタの設定
    Public gobjSName As clsSNAME.mclsSNAME              '   商品マスタ2（基本情報）

    Public gobjHinban As clsHINBAN.mclsHINBAN           '   品番マスタの設定

    Public gobjPassWord As cls共通.mFrmPassWord          '   管理者パスワード

    ''' <summary>
    ''' gobj日付管理 and g日付管理 (declared further down) share the type mCls日付管理 but are separate fields.
    ''' Assigning one leaves the other Nothing.
    ''' </summary>
    Public gobj日付管理 As cls共通.mCls日付管理           '   日付管理クラスの設定

    Public gFrmMs_Get As frmMASTER_GET.mfrmMASTER_GET    '   マスター取得クラス

    Public gobjJAN管理 As cls共通.mClsＪＡＮ管理          '   ＪＡＮ管理クラス

    ''' <summary>
    ''' gFrm店舗選択 and gFrm店舗１選択 are two fields of the same type mFrm店舗選択. Each can hold its own
    ''' instance, so the 店舗 and 店舗１ selections do not share state through these fields.
    ''' </summary>
    Public gFrm店舗選択 As Frm店舗選択.mFrm店舗選択           '店舗選択　2009/09/07　店舗１を追加
    Public gFrm店舗１選択 As Frm店舗選択.mFrm店舗選択          '店舗１選択　2009/09/07　店舗１を追加
    Public gFrm部門選択 As Frm部門選択.mFrm部門選択           '部門選択    2010/06/16
    Public gFrm季節選択 As Frm季節選択.mFrm季節選択           '季節選択    2010/06/16
    Public gFrm仕入選択 As Frm仕入先選択.mFrm仕入先選択        '仕入先選択  2010/06/28
    Public gFrmメーカー選択 As Frmメーカー選択.mFrmメーカー選択   'メーカー選択  2010/06/28
    Public gFrmMT2_Syohn_Get As frmMT2_SYOHN_GET.mFrmMT2_SYOHN_GET       '商品マスタ取得（売上用）2012/02/27
    Public gFrm顧客選択 As Frm顧客選択.mFrm顧客選択           '顧客選択  2013/07/04

    '-------------------------------------------------------------------------------

    Public gintIni会社 As Integer                   '   初期値  2012/09/20 No.441
    ''' <summary>
    ''' The Ini fields have no initializers. They hold 0, Nothing or False until code assigns them.
    ''' </summary>
    Public gintIni店舗 As Integer                   '   初期値  2012/09/20 No.441
    Public gstrIni名称 As String                    '　１３桁名称
    Public gintIni端末 As Integer                   '   初期値  2012/09/20 No.441
    Public gstrIni端末名称 As String
    ''' <summary>
    ''' glngIni担当者 is the only Long among the Ini fields, so it can hold values above the Integer
    ''' maximum of 2,147,483,647. CInt on such a value throws OverflowException.
    ''' </summary>
    Public glngIni担当者 As Long                   '   初期値  2012/09/20 No.441
    Public gintInt複数起動 As Integer               '   初期値  2012/09/20 No.441

    Public gstrIniオラクル As String                'SOFT PASS WORD　追加 2008/05/01

    ''' <summary>
    ''' The CSV settings form two triples of the same shape, READ and WRITE. Each has a path string,
    ''' a PathLast string and a Last integer.
    ''' </summary>
    Public gstrIniCSV_READ_PATH       As String    ' 2014/02/05 Upd
    Public gstrIniCSV_READ_PATHLast   As String    ' 2014/02/05 Upd
    Public gintIniCSV_READ_Last       As Integer   ' 2011/09/19
    Public gstrIniCSV_WRITE_PATH      As String    ' 2014/02/05 Upd
    Public gstrIniCSV_WRITE_PATHLast  As String    ' 2014/02/05 Upd
    Public gintIniCSV_WRITE_Last      As Integer   ' 2011/09/19

    ''' <summary>
    ''' EXCEL and PDF each have a single path string, without the PathLast and Last fields that the
    ''' CSV settings carry.
    ''' </summary>
    Public gstrIniEXCEL_PATH          As String    ' 2017/01/30 Add
    Public gstrIniPDF_PATH          As String    ' 2017/01/30 Add

    Public gstrIniLOG_PATH         As String    ' 2013/10/09 upd
    Public gstrIniLOG              As String    ' 2013/09/09 add

    Public gintIni端末Level As Integer               '   初期値  2012/09/20 No.441
    Public gintIni担当Level As Integer
    Public gintIniメンテMode As Integer
    Public gblnIni実行chk As Boolean
    Public gintIniSuperPassWord As Integer
    Public gintIniPrintNo As Integer
    Public gintIni検索 As Integer
    ''' <summary>
    ''' gintIni処理店舗 is public and separate from the private gint処理店舗 declared below. Setting one
    ''' does not set the other.
    ''' </summary>
    Public gintIni処理店舗 As Integer
    Public gstrIniプリンター As String
    Public gintIni週開始曜日 As Integer
    Public gintIniMATE As Integer
    Public gintIni会社初期化 As Integer

    '--1-----------------------　商品マスター起動方法
    Private gint処理店舗 As Integer
    Public gintIniSyohnCbo As Integer   ' 2010/03/02 Update
    Public gintSyohnTenpoLock As Integer   ' 2010/03/02 Add

    '--2-----------------------　店舗切り替え
    Public gblnSNAME_Home_get As Boolean
    ''' <summary>
    ''' Each gintDispSort_ field is a separate Integer named by a numeric suffix. gintDispSort_10
    ''' and gintDispSort_1308 both carry 部門 in their trailing comments, yet they are independent
    ''' fields that can hold different values.
    ''' </summary>
    Public gintDispSort_03 As Integer     '仕入先　    　2010/06/28
    Public gintDispSort_07 As Integer     'メーカー　    2010/06/28
    Public gintDispSort_06 As Integer     '大分類　       2010/06/28
    Public gintDispSort_05 As Integer     '分類　       2010/06/28
    Public gintDispSort_08 As Integer     '商品         2010/06/28
    Public gintDispSort_09 As Integer     '得意先　　　　2011/02/08
    Public gintDispSort_14 As Integer     '担当者　　　 2011/02/08
    Public gintDispSort_22 As Integer     '委託　　　　 2011/09/19
    Public gintDispSort_23 As Integer     'レポート      2011/09/19
    Public gintDispSort_1308 As Integer     ''部門　　　 2013/08/09
    Public gintDispSort_1306 As Integer     ''クラス     2013/08/09
    Public gintDispSort_1303 As Integer     ''担当　　　 2013/08/09
    Public gintDispSort_10 As Integer     '部門     　　2011/02/08
    Public gintDispSort_04 As Integer     '期間     　　2011/02/08

    Public gstrAPL_PATH As String           'ＥＸＥバス追加 2008/05/01
    '--3-----------------------　起動時変数 2008/05/01　追加

    Public gintSTART_Date As Integer          '  起動時シス日付
    Public gintSTART_Time As Integer          '  起動時シス時間
    Public gint期首 As Integer
    Public gint締日 As Integer




    Public gintPrintType As Integer

    Public gcntFP As cntFkeyPanel.cntFkeyPanel       'Fキーパネル
    Public gHeaderTitle As String                    '画面名
    Public gintRbnFlag As Integer                    'R_On_Fキー処理用

    Public gstrPrinterNm As String                   'ローカルプリンタ名

    ''' <summary>
    ''' gHandle is an IntPtr and starts as IntPtr.Zero until a handle value is assigned.
    ''' </summary>
    Public gHandle As IntPtr

    '-------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------

    '店舗（自社なし）用DataTable
    Public gdtbTenpo As DataTable
    'DBNRI用DataTable
    Public gdtbDbnri As DataTable
    '分類マスタ用DataTable
    Public gdtbBunri As DataTable

    '部門マスタ用DataTable
    Public gdtbBumon As DataTable
    '仕入先マスタ用DataTable
    Public gdtbSiire As DataTable
    'メーカーマスタ用DataTable
    Public gdtbMaker As DataTable
    '担当者マスタ用DataTable
    Public gdtbTanto As DataTable
    '商品マスタ用DataTable
    Public gdtbSyohn As DataTable
    '顧客マスタ用DataTable
    Public gdtbKmf As DataTable
    'クラスマスタ用DataTable
    Public gdtbClass As DataTable

    'レジマスタ用DataTable
    Public gdtbRegmf As DataTable
    '品番用DataTable
    Public gdtbHinban As DataTable
    'カラー用DataTable
    Public gdtbColor As DataTable
    ''' <summary>
    ''' These DataTable fields, like all the gdtb fields above, are Nothing until a table is
    ''' assigned. Reading Rows or Columns on one before then raises NullReferenceException.
    ''' </summary>
    Public gdtbSize As DataTable                   'サイズ用DataTable    2010/06/17
    Public gdtbKisetu As DataTable                  '季節名称ファイル      2010/06/22
    Public gdtbTender As DataTable

    ''' <summary>
    ''' mblnFromTo is one Boolean shared by every group box. It holds a single state at a time, not
    ''' one per From/To pair.
    ''' </summary>
    Public mblnFromTo As Boolean                   'グループボックスFromToの判定用 2009/07/23

    '有効フラグ  2010/02/22 Add
    Public mbln有効 As Boolean()

    Private mblnDBOpen As Boolean

    '全データ項目数
    Private mintMax_項目 As Integer
    '　定義ファイル 2009/07/08
    '画面定義のXmlファイル名を格納する変数
    Public mstr画面定義_File As String
    ''' <summary>
    ''' mstrXml画面定義_File is private and separate from the public mstr画面定義_File above, so each must
    ''' be assigned on its own.
    ''' </summary>
    Private mstrXml画面定義_File As String
    ''' <summary>
    ''' Shift_JIS is an Encoding field with no initializer, so it is Nothing until assigned. Most
    ''' .NET reader and writer constructors reject a Nothing encoding instead of choosing one.
    ''' </summary>
    Private Shift_JIS As Encoding

    '定義ファイルXMLの中身を格納する構造体「Xmldata」を用意する
    Public mXml画面定義 As XmlData
    '画面定義のXmlファイル読書用
    Private serializer As XmlSerializer


    ''' <summary>
    ''' Holds one チェックボックス項目 element per entry, alongside the radio data below and the 項目 data for
    ''' the text fields.
    ''' </summary>
    Public gudtチェックボックス項目Data() As チェックボックス項目    'データベースのデータを格納する構造体
    ''' <summary>
    ''' The radio button data uses the same element type, チェックボックス項目, as the check-box data above.
    ''' </summary>
    Public gudtラジオボックス項目Data() As チェックボックス項目    'データベースのデータを格納する構造体
    ''' <summary>
    ''' gudt項目Data holds 項目 elements, a different type from the チェックボックス項目 used by the check and
    ''' radio arrays. gudtCommandData uses a third type, Command項目. Each array is Nothing until
    ''' ReDim gives it a size.
    ''' </summary>
    Public gudt項目Data() As 項目  'データベースのデータを格納する構造体

    Public g日付管理 As cls共通.mCls日付管理

    Public gudtCommandData() As Command項目


    Public gblnTENPO_NOChk As Boolean         '   ↓  2012/09/20 No.441

    ''' <summary>
    ''' One array per group box. Each group declares eight controls, numbered 1 to 8 in their names,
    ''' the same range the C_RBN constants use.
    ''' </summary>
    Public cntTextBox() As TextBox                                  '画面情報を格納する　ＴＥＸＴＢＯＸ（Array)　　　'
    ''' <summary>
    ''' There are three radio arrays and two check arrays. They match the three C_ラジオ values, the
    ''' two C_チェック values and the three C_RBN code blocks: 31 to 38, 41 to 48 and 51 to 58.
    ''' </summary>
    Public cntRbn1() As RadioButton                                 '画面情報を格納する　ラジオボタン１（Array)　　　'
    Public cntRbn2() As RadioButton                                 '画面情報を格納する　ラジオボタン２（Array)　　　'
    Public cntRbn3() As RadioButton                                 '画面情報を格納する　ラジオボタン３（Array)　　　'

    Public cntChk1() As CheckBox                                    '画面情報を格納する　チェックボックス１（Array)　　　'
    Public cntChk2() As CheckBox                                    '画面情報を格納する　チェックボックス２（Array)　　　'

    ''' <summary>
    ''' Fkey is a Boolean array declared without a size. Any indexing by the C_F constants needs an
    ''' upper bound of at least 17, the value of C_F設定.
    ''' </summary>
    Public Fkey() As Boolean
    ''' <summary>
    ''' mblnChk_Cancel and mblnERR_On start False, like every Boolean field here that has no
    ''' initializer.
    ''' </summary>
    Public mblnChk_Cancel As Boolean
    Public mblnERR_On As Boolean                 'ボースキーもメッセージ表示中は、コード入力にもどる 2013/04/26

    Private mblnFButton_On As Boolean
    Private mconCONTROL As Control       'カーソル表示する コントロール名（１０桁の項目）

    Private mstrCd As String
    Private mstrNm As String
    ''' <summary>
    ''' As Decimal, these three counters can pass the Integer maximum without overflow, and
    ''' whole-number counts stay exact.
    ''' </summary>
    Private mdecRec_Cnt As Decimal               'カウント（フレックス・ハンドテストメッセージ用）
    Private mdecRec_Cnt_M As Decimal             'カウント（フレックス・ハンドテストメッセージ用）
    Private mdecRec_Cnt_T As Decimal


    Private mintHomeFlag As Integer
    Private mTxtBox As NnsTextBox.NnsTextBox
    Private mintTag As Integer
    Private mstrCommand As String                'ヘッダータイトル

    '-------------------------------------------------------------------------------
    '定数の設定
    '-------------------------------------------------------------------------------
    '共通
    Private Const C_F終了 As Integer = 1
    ''' <summary>
    ''' The function-key numbers here stay at 17 or below, so none of them shares a value with a
    ''' radio code, which start at 31.
    ''' </summary>
    Private Const C_F中止 As Integer = 3
    ''' <summary>
    ''' The function-key codes in use are 1, 3, 5, 6, 7, 8, 12, 13 and 17. All are distinct, so one
    ''' Select Case over them can tell each key apart.
    ''' </summary>
    Private Const C_F印刷 As Integer = 5
    Private Const C_F即印刷 As Integer = 6
    Private Const C_FＰＤＦ As Integer = 7
    Private Const C_FＣＳＶ As Integer = 8                     'ＣＳＶエクセル作成 2012/07/17

    Private Const C_F実行 As Integer = 12
    Private Const C_F担当 As Integer = 13
    Private Const C_F設定 As Integer = 17

    'ラジオボタン　COMBO照会 （店舗・レジ　年月　売上　大分類　分類　部門　台帳

    Private Const C_RBN1_1 As Integer = 31                     'RADIOBOUTTON
    ''' <summary>
    ''' Radio codes follow 20 + 10 × group + index. C_RBN1_2 is 20 + 10 + 2 = 32, and C_RBN3_7 is 20
    ''' + 30 + 7 = 57.
    ''' </summary>
    Private Const C_RBN1_2 As Integer = 32                     'RADIOBOUTTON
    Private Const C_RBN1_3 As Integer = 33                     'RADIOBOUTTON
    Private Const C_RBN1_4 As Integer = 34                     'RADIOBOUTTON
    Private Const C_RBN1_5 As Integer = 35                     'RADIOBOUTTON
    Private Const C_RBN1_6 As Integer = 36                     'RADIOBOUTTON
    Private Const C_RBN1_7 As Integer = 37                     'RADIOBOUTTON
    Private Const C_RBN1_8 As Integer = 38                     'RADIOBOUTTON 2012/07/17

    ''' <summary>
    ''' Radio codes overlap the From/To slot numbers. C_RBN1_1 and C_品番F are both 31, C_RBN2_2 and
    ''' C_年月日２T are both 42, and C_RBN2_5 and C_年月日４F are both 45. Radio codes and slot numbers
    ''' therefore have to be compared in separate lookups.
    ''' </summary>
    Private Const C_RBN2_1 As Integer = 41                     'RADIOBOUTTON
    Private Const C_RBN2_2 As Integer = 42                     'RADIOBOUTTON
    Private Const C_RBN2_3 As Integer = 43                     'RADIOBOUTTON
    Private Const C_RBN2_4 As Integer = 44                     'RADIOBOUTTON
    Private Const C_RBN2_5 As Integer = 45                     'RADIOBOUTTON
    Private Const C_RBN2_6 As Integer = 46                     'RADIOBOUTTON
    Private Const C_RBN2_7 As Integer = 47                     'RADIOBOUTTON
    Private Const C_RBN2_8 As Integer = 48                     'RADIOBOUTTON 2012/07/17

    Private Const C_RBN3_1 As Integer = 51                     'RADIOBOUTTON
    Private Const C_RBN3_2 As Integer = 52                     'RADIOBOUTTON
    Private Const C_RBN3_3 As Integer = 53                     'RADIOBOUTTON
    Private Const C_RBN3_4 As Integer = 54                     'RADIOBOUTTON
    Private Const C_RBN3_5 As Integer = 55                     'RADIOBOUTTON
    Private Const C_RBN3_6 As Integer = 56                     'RADIOBOUTTON
    Private Const C_RBN3_7 As Integer = 57                     'RADIOBOUTTON OUTPUT 2010/10/07
    Private Const C_RBN3_8 As Integer = 58                     'RADIOBOUTTON OUTPUT 2010/10/07

    ''' <summary>
    ''' C_Left_A and C_Left_D are one From and To pair, and C_Left_B and C_Left_E are another, each
    ''' 235 apart. C_Left_C is 20 past C_Left_B.
    ''' </summary>
    Private Const C_Top_A As Integer = 28 'ComboBoxの座標
    ''' <summary>
    ''' C_Top_A is the only vertical position in this block. The left positions run 152, 335, 355,
    ''' 387 and 570, so C_Left_D is 32 past C_Left_C.
    ''' </summary>
    Private Const C_Left_A As Integer = 152 'ComboBoxの座標
    Private Const C_Left_B As Integer = 335 'ComboBoxの座標
    Private Const C_Left_C As Integer = 355 'ComboBoxの座標
    Private Const C_Left_D As Integer = 387 'ComboBoxの座標
    Private Const C_Left_E As Integer = 570 'ComboBoxの座標

    'Cboの値を格納する
    Private Const C_店舗 As Integer = 1
    ''' <summary>
    ''' Item codes 1 to 28 run without gaps apart from C_担当者変更. Each code gives a From slot of 2 ×
    ''' code − 1 and a To slot of 2 × code. For example, C_年月 = 2 gives slots 3 and 4, and C_担当者 =
    ''' 11 gives 21 and 22.
    ''' </summary>
    Private Const C_年月 As Integer = 2
    Private Const C_日付 As Integer = 3
    Private Const C_大分 As Integer = 4
    Private Const C_分類 As Integer = 5
    Private Const C_部門 As Integer = 6
    Private Const C_仕入先 As Integer = 7
    Private Const C_メーカー As Integer = 8
    Private Const C_商品 As Integer = 9
    Private Const C_得意先 As Integer = 10
    Private Const C_担当者 As Integer = 11
    ''' <summary>
    ''' C_担当者変更 sits outside the 1 to 28 run and has no From or To constant of its own. The slot
    ''' formula below would put it at 181 and 182, which no other constant uses.
    ''' </summary>
    Private Const C_担当者変更 As Integer = 91
    Private Const C_クラス As Integer = 12
    Private Const C_委託 As Integer = 13                       '2011/02/18
    Private Const C_レポート As Integer = 14
    Private Const C_レジ As Integer = 15
    Private Const C_品番 As Integer = 16
    Private Const C_カラー As Integer = 17
    Private Const C_サイズ As Integer = 18
    Private Const C_季節 As Integer = 19
    ''' <summary>
    ''' The 年月日 series takes five consecutive codes, 20 to 24, so its slots run unbroken from 39 to
    ''' 48.
    ''' </summary>
    Private Const C_年月日 As Integer = 20                     '2011/07/04 追加
    Private Const C_年月日２ As Integer = 21
    Private Const C_年月日３ As Integer = 22
    Private Const C_年月日４ As Integer = 23
    Private Const C_年月日５ As Integer = 24
    ''' <summary>
    ''' C_カラー名称 = 25 and C_サイズ名称 = 26 are items of their own, apart from C_カラー = 17 and C_サイズ = 18.
    ''' Each has its own slot pair: 49/50 and 51/52.
    ''' </summary>
    Private Const C_カラー名称 As Integer = 25
    Private Const C_サイズ名称 As Integer = 26
    Private Const C_店舗１ As Integer = 27 '2012/09/14 追加

    Private Const C_テンダー As Integer = 28                 'テンダー 2014/07/29 追加

    '自由入力用

    Private Const C_店舗F As Integer = 1
    ''' <summary>
    ''' Every From slot is odd, from C_年月F = 3 = 2 × 2 − 1 up to C_テンダーF = 55 = 2 × 28 − 1. A new
    ''' item 29 would take From 57 and To 58, and 58 already equals C_RBN3_8.
    ''' </summary>
    Private Const C_年月F As Integer = 3
    Private Const C_日付F As Integer = 5
    Private Const C_大分F As Integer = 7
    Private Const C_分類F As Integer = 9
    Private Const C_部門F As Integer = 11
    Private Const C_仕入先F As Integer = 13
    Private Const C_メーカーF As Integer = 15
    Private Const C_商品F As Integer = 17
    Private Const C_得意先F As Integer = 19
    Private Const C_担当者F As Integer = 21
    Private Const C_クラスF As Integer = 23
    Private Const C_委託F As Integer = 25
    Private Const C_レポートF As Integer = 27
    Private Const C_レジF As Integer = 29
    Private Const C_品番F As Integer = 31
    Private Const C_カラーF As Integer = 33
    Private Const C_サイズF As Integer = 35
    Private Const C_季節F As Integer = 37
    Private Const C_年月日F As Integer = 39                     '2011/07/04 追加
    Private Const C_年月日２F As Integer = 41
    Private Const C_年月日３F As Integer = 43
    Private Const C_年月日４F As Integer = 45
    Private Const C_年月日５F As Integer = 47
    Private Const C_カラー名称F As Integer = 49
    Private Const C_サイズ名称F As Integer = 51
    Private Const C_店舗１F As Integer = 53 '2012/09/14 追加

    Private Const C_テンダーF As Integer = 55                 'テンダー 2014/07/29 追加

    'TO用
    Private Const C_店舗T As Integer = 2
    ''' <summary>
    ''' Every To slot is one past its From slot, so From + 1 = To for each pair. For example, C_季節F
    ''' = 37 pairs with C_季節T = 38.
    ''' </summary>
    Private Const C_年月T As Integer = 4
    Private Const C_日付T As Integer = 6
    Private Const C_大分T As Integer = 8
    Private Const C_分類T As Integer = 10
    Private Const C_部門T As Integer = 12
    Private Const C_仕入先T As Integer = 14
    Private Const C_メーカーT As Integer = 16
    Private Const C_商品T As Integer = 18
    Private Const C_得意先T As Integer = 20
    Private Const C_担当者T As Integer = 22
    Private Const C_クラスT As Integer = 24
    Private Const C_委託T As Integer = 26                     '2011/02/18
    Private Const C_レポートT As Integer = 28
    Private Const C_レジT As Integer = 30
    Private Const C_品番T As Integer = 32
    Private Const C_カラーT As Integer = 34
    Private Const C_サイズT As Integer = 36
    Private Const C_季節T As Integer = 38
    Private Const C_年月日T As Integer = 40                     '2011/07/04 追加
    Private Const C_年月日２T As Integer = 42
    Private Const C_年月日３T As Integer = 44
    Private Const C_年月日４T As Integer = 46
    Private Const C_年月日５T As Integer = 48
    Private Const C_カラー名称T As Integer = 50
    Private Const C_サイズ名称T As Integer = 52
    Private Const C_店舗１T As Integer = 54 '2012/09/14 追加

    Private Const C_テンダーT As Integer = 56                 'テンダー 2014/07/29 追加

    ''' <summary>
    ''' Free-entry codes start at 101, above the highest To slot of 56, so a free-entry code never
    ''' equals a From or To slot number.
    ''' </summary>
    Private Const C_店舗Free As Integer = 101
    ''' <summary>
    ''' The free codes follow declaration order, not item order. C_店舗１Free = 106 comes after
    ''' C_季節Free = 105 rather than next to C_店舗Free = 101.
    ''' </summary>
    Private Const C_部門Free As Integer = 102
    Private Const C_仕入先Free As Integer = 103
    Private Const C_メーカーFree As Integer = 104
    Private Const C_季節Free As Integer = 105
    Private Const C_店舗１Free As Integer = 106

    ' 2010/06/28 Update
    'チェックボックス
    Private Const C_チェック1 As Integer = 1
    ''' <summary>
    ''' C_チェック1 and 2 and C_ラジオ1 to 3 all start at 1. An Integer left at its default of 0 therefore
    ''' matches none of them.
    ''' </summary>
    Private Const C_チェック2 As Integer = 2

    'ラジオボタン
    Private Const C_ラジオ1 As Integer = 1
    Private Const C_ラジオ2 As Integer = 2
    Private Const C_ラジオ3 As Integer = 3

    ''' <summary>
    ''' C_ヘッダー1 to C_ヘッダー4 also start at 1, so 0 selects none of the four headers.
    ''' </summary>
    Private Const C_ヘッダー1 As Integer = 1                     '労働分配率分析表
    Private Const C_ヘッダー2 As Integer = 2                     '賞味期限
    Private Const C_ヘッダー3 As Integer = 3
    Private Const C_ヘッダー4 As Integer = 4

    ''' <summary>
    ''' C_基本 is 0, the default of an unset Integer. A variable that was never assigned therefore
    ''' compares equal to C_基本, not C_バラ.
    ''' </summary>
    Private Const C_基本 As Integer = 0
    Private Const C_バラ As Integer = 1



    ''' <summary>
    ''' The To calendar sits 233 to the right of the From calendar (768 minus 535).
    ''' </summary>
    Private Const C_CalendarX_From As Integer = 535
    ''' <summary>
    ''' Each calendar is 136 wide. The From calendar spans x 535 to 671, which leaves 97 pixels
    ''' before the To calendar at 768.
    ''' </summary>
    Private Const C_CalendarX_To As Integer = 768
    Private Const C_CalendarWidth As Integer = 136
    Private Const C_CalendarHeight As Integer = 145

    ''' <summary>
    ''' A From combo at x 333 with the width below of 202 ends at 535, exactly where
    ''' C_CalendarX_From places the From calendar. Keep that sum when changing either the x or the
    ''' width.
    ''' </summary>
    Private Const C_ComboBoxX_From As Integer = 333
    ''' <summary>
    ''' The To combo sits 235 to the right of the From combo (568 minus 333). That is the same
    ''' spacing as C_Left_A to C_Left_D (152 to 387) and C_Left_B to C_Left_E (335 to 570).
    ''' </summary>
    Private Const C_ComboBoxX_To As Integer = 568
    Private Const C_ComboBoxWidth As Integer = 202  'コンボボックスの横幅を修正　2009/05/26
    ''' <summary>
    ''' C_ComboBoxWidth_Org is 20, the same as C_ComboBoxHeight, so a combo sized with these two
    ''' constants is 20 by 20.
    ''' </summary>
    Private Const C_ComboBoxWidth_Org As Integer = 20

    Private Const C_ComboBoxHeight As Integer = 20

    '---------------------------------------------------------------------------------------
    'Grid 新規ShownGoイベント
    Public Event Frmプリント範囲_ShownGo As Frmプリント範囲_ShownGoEventHandler
    ''' <summary>
    ''' These events use named delegate types. In Visual Basic, a RaiseEvent with no handler
    ''' attached has no effect, so raising them needs no null check.
    ''' </summary>
    Public Event Frmプリント範囲_Disp_New_Go As Frmプリント範囲_Disp_New_GoEventHandler
    Public Event Frmプリント範囲_Out As Frmプリント範囲_OutEventHandler

    Public Event Frmプリント範囲_TxtIn As Frmプリント範囲_TxtInEventHandler
    Public Event Frmプリント範囲_Txtchg As Frmプリント範囲_TxtchgEventHandler
    Public Event Frmプリント範囲_Lost As Frmプリント範囲_LostEventHandler
    Public Event Frmプリント範囲_Got As Frmプリント範囲_GotEventHandler
    ''' <summary>
    ''' There is one change event per radio array (Rbn1Chg to Rbn3Chg) and one per check array
    ''' (Chk1Chg and Chk2chg). This matches the three cntRbn and two cntChk arrays, and the
    ''' different casing in Chk2chg does not matter to the compiler.
    ''' </summary>
    Public Event Frmプリント範囲_Rbn1Chg As Frmプリント範囲_Rbn1ChgEventHandler
    Public Event Frmプリント範囲_Rbn2Chg As Frmプリント範囲_Rbn2ChgEventHandler
    Public Event Frmプリント範囲_Rbn3Chg As Frmプリント範囲_Rbn3ChgEventHandler
    Public Event Frmプリント範囲_Chk1Chg As Frmプリント範囲_Chk1ChgEventHandler
    Public Event Frmプリント範囲_Chk2chg As Frmプリント範囲_Chk2chgEventHandler


End Class  'クラスの終わり
