Option Strict Off
Option Explicit On
Partial Class TakeOutForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	Public WithEvents PUP_Mcon_yLbl As System.Windows.Forms.Label
	Public WithEvents PUP_Mcon_xLbl As System.Windows.Forms.Label
	Public WithEvents MoveRangeInfFrm As System.Windows.Forms.GroupBox
	Public WithEvents Add_a_maxTxt As Module1.TextBoxEx
	Public WithEvents Add_a_minTxt As Module1.TextBoxEx
	Public WithEvents Add_v_maxTxt As Module1.TextBoxEx
	Public WithEvents Add_v_minTxt As Module1.TextBoxEx
	Public WithEvents Add_v_stdTxt As Module1.TextBoxEx
	Public WithEvents Add_h_maxTxt As Module1.TextBoxEx
	Public WithEvents Add_h_minTxt As Module1.TextBoxEx
	Public WithEvents Add_h_stdTxt As Module1.TextBoxEx
	Public WithEvents Add_j_maxTxt As Module1.TextBoxEx
	Public WithEvents Add_j_minTxt As Module1.TextBoxEx
	Public WithEvents Add_iTxt As Module1.TextBoxEx
	Public WithEvents Add_a_maxLbl As System.Windows.Forms.Label
	Public WithEvents Add_a_minLbl As System.Windows.Forms.Label
	Public WithEvents Add_v_maxLbl As System.Windows.Forms.Label
	Public WithEvents Add_v_minLbl As System.Windows.Forms.Label
	Public WithEvents Add_v_stdLbl As System.Windows.Forms.Label
	Public WithEvents Add_h_maxLbl As System.Windows.Forms.Label
	Public WithEvents Add_h_minLbl As System.Windows.Forms.Label
	Public WithEvents Add_h_stdLbl As System.Windows.Forms.Label
	Public WithEvents Add_j_maxLbl As System.Windows.Forms.Label
	Public WithEvents Add_j_minLbl As System.Windows.Forms.Label
	Public WithEvents Add_iLbl As System.Windows.Forms.Label
	Public WithEvents FormatChkFrm As System.Windows.Forms.GroupBox
	Public WithEvents Sensor_numberDspLbl As System.Windows.Forms.Label
	Public WithEvents Sensor_numberLbl As System.Windows.Forms.Label
	Public WithEvents Group_numberDspLbl As System.Windows.Forms.Label
	Public WithEvents Group_numberLbl As System.Windows.Forms.Label
	Public WithEvents AdPadConMngFrm As System.Windows.Forms.GroupBox
	Public WithEvents Final_cut_devCmb As Module1.ComboBoxEx
	Public WithEvents Ad_std_yTxt As Module1.TextBoxEx
	Public WithEvents Ad_std_xTxt As Module1.TextBoxEx
	Public WithEvents Final_cutdevLbl As System.Windows.Forms.Label
	Public WithEvents Ad_std_yLbl As System.Windows.Forms.Label
	Public WithEvents Ad_std_xLbl As System.Windows.Forms.Label
	Public WithEvents Rail_numberDspLbl As System.Windows.Forms.Label
	Public WithEvents Rail_numberLbl As System.Windows.Forms.Label
	Public WithEvents Tk_kindDspLbl As System.Windows.Forms.Label
	Public WithEvents Tk_kindLbl As System.Windows.Forms.Label
	Public WithEvents RailMngFrm As System.Windows.Forms.GroupBox
	Public WithEvents BasePicTkout As System.Windows.Forms.Panel
	Public WithEvents NonDataLbl As System.Windows.Forms.Label
	Public WithEvents Panel1 As System.Windows.Forms.Panel
	Public WithEvents Tk_kindDspLbl_LC As System.Windows.Forms.Label
	Public WithEvents FormatChkFrm_LC As System.Windows.Forms.GroupBox
	Public WithEvents Add_a_maxTxt_LC As Module1.TextBoxEx
	Public WithEvents Add_a_minTxt_LC As Module1.TextBoxEx
#End Region 
End Class
