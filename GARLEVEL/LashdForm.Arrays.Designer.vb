Partial Class LashdForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents LASClcxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LASNcfxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LASSbpxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LASWnoxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LASZacxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents Label11 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region 
End Class
