Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "

    Public WithEvents txtクラスFrom As NnsTextBox.NnsTextBox
	Public WithEvents txt委託To As NnsTextBox.NnsTextBox
	Public WithEvents txt委託From As NnsTextBox.NnsTextBox
	Public WithEvents txtレポートTo As NnsTextBox.NnsTextBox
	Public WithEvents txtレポートFrom As NnsTextBox.NnsTextBox
	Public WithEvents txtレジTo As NnsTextBox.NnsTextBox
	Public WithEvents txtレジFrom As NnsTextBox.NnsTextBox
	Public WithEvents chk1_2 As System.Windows.Forms.CheckBox
	Public WithEvents chk1_1 As System.Windows.Forms.CheckBox
	Public WithEvents chk1_4 As System.Windows.Forms.CheckBox
	Public WithEvents chk1_3 As System.Windows.Forms.CheckBox
	Public WithEvents rbn1_4 As System.Windows.Forms.RadioButton
	Public WithEvents rbn1_3 As System.Windows.Forms.RadioButton
	Public WithEvents rbn1_2 As System.Windows.Forms.RadioButton
	Public WithEvents rbn1_1 As System.Windows.Forms.RadioButton
	Public WithEvents chk1_5 As System.Windows.Forms.CheckBox
	Public WithEvents rbn1_5 As System.Windows.Forms.RadioButton
	Public WithEvents chk2_4 As System.Windows.Forms.CheckBox
	Public WithEvents chk2_3 As System.Windows.Forms.CheckBox
	Public WithEvents chk2_2 As System.Windows.Forms.CheckBox
	Public WithEvents chk2_1 As System.Windows.Forms.CheckBox
	Public WithEvents rbn2_5 As System.Windows.Forms.RadioButton
	Public WithEvents rbn2_4 As System.Windows.Forms.RadioButton
	Public WithEvents rbn2_3 As System.Windows.Forms.RadioButton
	Public WithEvents rbn2_2 As System.Windows.Forms.RadioButton
	Public WithEvents rbn2_1 As System.Windows.Forms.RadioButton
	Public WithEvents chk1_6 As System.Windows.Forms.CheckBox
	Public WithEvents chk2_6 As System.Windows.Forms.CheckBox
	Public WithEvents rbn1_6 As System.Windows.Forms.RadioButton
	Public WithEvents rbn2_6 As System.Windows.Forms.RadioButton
	Public WithEvents rbn3_3 As System.Windows.Forms.RadioButton
	Public WithEvents rbn3_2 As System.Windows.Forms.RadioButton
	Public WithEvents rbn3_1 As System.Windows.Forms.RadioButton
	Public WithEvents rbn3_4 As System.Windows.Forms.RadioButton
	Public WithEvents rbn3_6 As System.Windows.Forms.RadioButton
	Public WithEvents gbox_rbn_3 As System.Windows.Forms.GroupBox
	Public WithEvents rbn3_5 As System.Windows.Forms.RadioButton
	Public WithEvents lbl店舗NmFrom As System.Windows.Forms.Label
	Public WithEvents lbl部門NmFrom As System.Windows.Forms.Label
	Public WithEvents lbl部門NmTo As System.Windows.Forms.Label
	Public WithEvents lbl店舗NmTo As System.Windows.Forms.Label
	Public WithEvents lblメーカーNmTo As System.Windows.Forms.Label
	Public WithEvents lblメーカーNmFrom As System.Windows.Forms.Label
	Public WithEvents lbl商品NmTo As System.Windows.Forms.Label
	Public WithEvents lbl商品NmFrom As System.Windows.Forms.Label
	Public WithEvents lbl店舗 As System.Windows.Forms.Label
	Public WithEvents lbl大分類 As System.Windows.Forms.Label
	Public WithEvents lbl分類 As System.Windows.Forms.Label
	Public WithEvents lbl処理区分 As System.Windows.Forms.Label
	Public WithEvents lbl部門 As System.Windows.Forms.Label
#End Region 
End Class
