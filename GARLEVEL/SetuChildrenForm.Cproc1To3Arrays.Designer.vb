Option Strict Off
Option Explicit On

Partial Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
	Public WithEvents MELRILORTimxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents EnokLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Frame1 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents K1BmaxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K1DutxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K1FrqxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K1GkdxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K1GstxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K1OutxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K1PtmxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K1PtpxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K1SpdxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K2BmaxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K2DutxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K2FrqxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K2GflxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K2GkdxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K2OutxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K2PtmxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K2SpdxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K3BmaxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K3DutxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K3FcsxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K3FrqxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K3GkdxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K3GpsxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents K3GstxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
