Option Strict Off
Option Explicit On
Partial Class TakeOutForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents Add_j_maxTxt_LC As Module1.TextBoxEx
	Public WithEvents Add_j_minTxt_LC As Module1.TextBoxEx
	Public WithEvents Add_a_maxLbl_LC As System.Windows.Forms.Label
	Public WithEvents Add_a_minLbl_LC As System.Windows.Forms.Label
	Public WithEvents Add_j_maxLbl_LC As System.Windows.Forms.Label
	Public WithEvents Add_j_minLbl_LC As System.Windows.Forms.Label
	Public WithEvents Tk_kindLbl_LC As System.Windows.Forms.Label
	Public WithEvents Tk_kindDspCmb_LC As Module1.ComboBoxEx
	Public WithEvents Tk_kindDspCmb As Module1.ComboBoxEx
#End Region 
End Class
