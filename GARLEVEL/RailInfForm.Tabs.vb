' Stands in for the lost CreTabStrip of RailInfForm.
Option Strict Off
Option Explicit On
Partial Friend Class RailInfForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' One tab per rail loaded by GetTK_RAIL_INF, in Rail_number order.
	''' </summary>
	Public Sub CreTabStrip()
		CreTabs(TabStrip1, TB_TK_RAIL_INFTblCnt)
	End Sub
End Class
