Partial Friend Class TapinForm
	Inherits System.Windows.Forms.Form
	Public WithEvents TAPPsxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents TAPPsyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents TAPSizxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents TAPSmcxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents TapinChk As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
End Class
