Partial Class ZengoForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	Public WithEvents LULM9cxTxt As Module1.TextBoxEx
	Public WithEvents LULMacxTxt As Module1.TextBoxEx
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Label67_9 As System.Windows.Forms.Label
	Public WithEvents _Label67_8 As System.Windows.Forms.Label
	Public WithEvents _Label67_4 As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents _Label67_2 As System.Windows.Forms.Label
	Public WithEvents _Label67_3 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents LULBbtxCmb As Module1.ComboBoxEx
	Public WithEvents _Label67_5 As System.Windows.Forms.Label
	Public WithEvents _Label67_1 As System.Windows.Forms.Label
	Public WithEvents _Label67_0 As System.Windows.Forms.Label
	Public WithEvents BasePicLULPT As System.Windows.Forms.Panel
	Public WithEvents NonDataLbl As System.Windows.Forms.Label
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label67 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region 
End Class
