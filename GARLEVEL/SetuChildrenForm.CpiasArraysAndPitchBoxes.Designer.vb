Partial Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
	#Region "Windows Form Designer generated code "
    Public WithEvents PASFrqixTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents PASFrqpxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents PASGsgsxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents PASGskdxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents PASGspsxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents PASOfstxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents PASOutxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents PASPatmxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents PASPltpxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents PASPPicxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents PASStnmxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents PASSttmxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents PnokLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents TypkLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents _K4PhedTxt_1 As System.Windows.Forms.TextBox
	Public WithEvents _K4PhedTxt_10 As System.Windows.Forms.TextBox
	Public WithEvents _K4PhedTxt_9 As System.Windows.Forms.TextBox
	Public WithEvents _K4PhedTxt_8 As System.Windows.Forms.TextBox
	Public WithEvents _K4PhedTxt_7 As System.Windows.Forms.TextBox
	Public WithEvents _K4PhedTxt_6 As System.Windows.Forms.TextBox
	Public WithEvents _K4PhedTxt_5 As System.Windows.Forms.TextBox
	Public WithEvents _K4PhedTxt_4 As System.Windows.Forms.TextBox
	Public WithEvents _K4PhedTxt_3 As System.Windows.Forms.TextBox
	Public WithEvents _K4PhedTxt_2 As System.Windows.Forms.TextBox
    Public WithEvents _Label1_803 As System.Windows.Forms.Label
    Public WithEvents _Label1_802 As System.Windows.Forms.Label
	Public WithEvents _K4PpicTxt_1 As System.Windows.Forms.TextBox
	Public WithEvents _K4PpicTxt_10 As System.Windows.Forms.TextBox
	Public WithEvents _K4PpicTxt_9 As System.Windows.Forms.TextBox
	Public WithEvents _K4PpicTxt_8 As System.Windows.Forms.TextBox
	Public WithEvents _K4PpicTxt_7 As System.Windows.Forms.TextBox
	Public WithEvents _K4PpicTxt_6 As System.Windows.Forms.TextBox
	Public WithEvents _K4PpicTxt_5 As System.Windows.Forms.TextBox
	Public WithEvents _K4PpicTxt_4 As System.Windows.Forms.TextBox
	Public WithEvents _K4PpicTxt_3 As System.Windows.Forms.TextBox
	Public WithEvents _K4PpicTxt_2 As System.Windows.Forms.TextBox
    Public WithEvents _Label1_801 As System.Windows.Forms.Label
    Public WithEvents _Label1_800 As System.Windows.Forms.Label
    Public WithEvents _PASPPicxTxt_2 As System.Windows.Forms.TextBox
    Public WithEvents _PASPPicxTxt_1 As System.Windows.Forms.TextBox
    Public WithEvents _PASPPicxTxt_0 As System.Windows.Forms.TextBox
    Public WithEvents _Label1_201 As System.Windows.Forms.Label
    Public WithEvents _Label1_200 As System.Windows.Forms.Label
#End Region 
End Class
