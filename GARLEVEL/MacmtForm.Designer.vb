Option Strict Off
Option Explicit On
Partial Class MacmtForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents AxixTxt As Module1.TextBoxEx
	Public WithEvents AxixYLbl As System.Windows.Forms.Label
	Public WithEvents AxixXLbl As System.Windows.Forms.Label
    Public WithEvents AxixMaxLbl As System.Windows.Forms.Label
    Public WithEvents AxixMinLbl As System.Windows.Forms.Label
    Public WithEvents PunchingFrm As System.Windows.Forms.GroupBox
	Public WithEvents OgzxTxt As Module1.TextBoxEx
	Public WithEvents OgyxTxt As Module1.TextBoxEx
	Public WithEvents OgxxTxt As Module1.TextBoxEx
	Public WithEvents OgxxLbl As System.Windows.Forms.Label
	Public WithEvents OgyxLbl As System.Windows.Forms.Label
	Public WithEvents OgzxLbl As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents TfmxCmb As Module1.ComboBoxEx
	Public WithEvents StgxCmb As Module1.ComboBoxEx
	Public WithEvents _MtpxOpt_1 As Module1.RadioButtonEx
	Public WithEvents _MtpxOpt_0 As Module1.RadioButtonEx
	Public WithEvents _Frame4_6 As System.Windows.Forms.GroupBox
	Public WithEvents _EnexOpt_0 As Module1.RadioButtonEx
	Public WithEvents _EnexOpt_1 As Module1.RadioButtonEx
	Public WithEvents _Frame4_5 As System.Windows.Forms.GroupBox
	Public WithEvents EsmxTxt As Module1.TextBoxEx
	Public WithEvents EemxTxt As Module1.TextBoxEx
    Public WithEvents EneMCodeLbl As System.Windows.Forms.Label
    Public WithEvents EsmxLbl As System.Windows.Forms.Label
	Public WithEvents EemxLbl As System.Windows.Forms.Label
	Public WithEvents EneFrm As System.Windows.Forms.GroupBox
	Public WithEvents AemxTxt As Module1.TextBoxEx
	Public WithEvents AsmxTxt As Module1.TextBoxEx
	Public WithEvents _AirxOpt_0 As Module1.RadioButtonEx
	Public WithEvents _AirxOpt_1 As Module1.RadioButtonEx
    Public WithEvents _Frame4_4 As System.Windows.Forms.GroupBox
    Public WithEvents AemxLbl As System.Windows.Forms.Label
    Public WithEvents AsmxLbl As System.Windows.Forms.Label
    Public WithEvents AirMCodeLbl As System.Windows.Forms.Label
    Public WithEvents AirBlowFrm As System.Windows.Forms.GroupBox
    Public WithEvents _CrfxOpt_0 As Module1.RadioButtonEx
	Public WithEvents _CrfxOpt_1 As Module1.RadioButtonEx
    Public WithEvents _Frame4_3 As System.Windows.Forms.GroupBox
	Public WithEvents CydxTxt As Module1.TextBoxEx
	Public WithEvents CyoxTxt As Module1.TextBoxEx
	Public WithEvents _CatxOpt_0 As Module1.RadioButtonEx
	Public WithEvents _CatxOpt_1 As Module1.RadioButtonEx
    Public WithEvents _Frame4_2 As System.Windows.Forms.GroupBox
    Public WithEvents CmixTxt As Module1.TextBoxEx
    Public WithEvents _CpfxOpt_0 As Module1.RadioButtonEx
	Public WithEvents _CpfxOpt_1 As Module1.RadioButtonEx
	Public WithEvents _Frame4_1 As System.Windows.Forms.GroupBox
    Public WithEvents CmxxTxt As Module1.TextBoxEx
    Public WithEvents _Label6_22 As System.Windows.Forms.Label
    Public WithEvents _Label6_21 As System.Windows.Forms.Label
    Public WithEvents CyoxLbl As System.Windows.Forms.Label
    Public WithEvents _Label6_19 As System.Windows.Forms.Label
    Public WithEvents _Label6_18 As System.Windows.Forms.Label
    Public WithEvents _Label6_17 As System.Windows.Forms.Label
    Public WithEvents _Label6_16 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents NbaxTxt As Module1.TextBoxEx
    Public WithEvents NbpxTxt As Module1.TextBoxEx
#End Region 
End Class
