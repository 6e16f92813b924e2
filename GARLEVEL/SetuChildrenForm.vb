' Holds the fields of a Windows Forms dialog: a tooltip, an event-raising VB6-style text box
' array, a load flag, four tab captions, a mark string, a file name and two counters.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class SetuChildrenForm
    Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets Handles clauses bind to the events that the array raises for its text boxes.
	''' </summary>
	Friend WithEvents EGETimxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray

    Private FormLoadFlg As Boolean
    Private TAB0_CAPTION As String
    Private TAB1_CAPTION As String
    Private TAB2_CAPTION As String
    Private TAB3_CAPTION As String
    Private GT_MARK As String

    Private DRIVER_FILE_NAME As String

    Private CpiasCnt As Short
    Private CedgeCnt As Short

End Class
