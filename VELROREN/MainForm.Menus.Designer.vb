Partial Class MainForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents OptPNHectlswx As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents E_Add As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents E_Chg As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuLine1 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents E_Del As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuLine2 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents E_End As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents V_Refresh As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents M_Disp As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents F_PrintPrev As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents F_PrintOut As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents M_Print As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuHelpItem_topic As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuLine5 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuHelpItem_ver As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuHelpItem As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
#End Region 
End Class
