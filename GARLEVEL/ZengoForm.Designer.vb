Partial Friend Class ZengoForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
	Public WithEvents _Label67_10 As System.Windows.Forms.Label
	Public WithEvents _Label67_6 As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents _Label67_7 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents LULM2nxTxt As Module1.TextBoxEx
	Public WithEvents LULM3nxTxt As Module1.TextBoxEx
	Public WithEvents LULM4nxTxt As Module1.TextBoxEx
	Public WithEvents LULM5nxTxt As Module1.TextBoxEx
	Public WithEvents LULM6nxTxt As Module1.TextBoxEx
	Public WithEvents LULM7nxTxt As Module1.TextBoxEx
	Public WithEvents LULM8nxTxt As Module1.TextBoxEx
	Public WithEvents LULM9nxTxt As Module1.TextBoxEx
	Public WithEvents LULManxTxt As Module1.TextBoxEx
	Public WithEvents LULM2xxTxt As Module1.TextBoxEx
	Public WithEvents LULM3xxTxt As Module1.TextBoxEx
	Public WithEvents LULM4xxTxt As Module1.TextBoxEx
	Public WithEvents LULM5xxTxt As Module1.TextBoxEx
	Public WithEvents LULM6xxTxt As Module1.TextBoxEx
	Public WithEvents LULM7xxTxt As Module1.TextBoxEx
	Public WithEvents LULM8xxTxt As Module1.TextBoxEx
	Public WithEvents LULM9xxTxt As Module1.TextBoxEx
	Public WithEvents LULMaxxTxt As Module1.TextBoxEx
	Public WithEvents LULM1cxTxt As Module1.TextBoxEx
	Public WithEvents LULM2cxTxt As Module1.TextBoxEx
	Public WithEvents LULM3cxTxt As Module1.TextBoxEx
	Public WithEvents LULM4cxTxt As Module1.TextBoxEx
	Public WithEvents LULM5cxTxt As Module1.TextBoxEx
	Public WithEvents LULM6cxTxt As Module1.TextBoxEx
	Public WithEvents LULM7cxTxt As Module1.TextBoxEx
	Public WithEvents LULM8cxTxt As Module1.TextBoxEx
#End Region 
End Class
