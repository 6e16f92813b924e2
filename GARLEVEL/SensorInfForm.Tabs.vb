' Stands in for the lost slice of SensorInfForm: CreTabStrip and ChkProc.
Option Strict Off
Option Explicit On
Partial Friend Class SensorInfForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' One tab per sensor loaded by GetTK_SENSOR_INF, in Sensor_number order.
	''' </summary>
	Public Sub CreTabStrip()
		CreTabs(TabStrip1, TB_TK_SENSOR_INFTblCnt)
	End Sub

	''' <summary>
	''' Checks size and position of every sensor before OK saves them (ChkSizePos); the tab of the
	''' first sensor out of range is shown.
	''' </summary>
	Public Function ChkProc() As Boolean
		Dim i As Short
		For i = 1 To TB_TK_SENSOR_INFTblCnt
			With TB_TK_SENSOR_INFTbl(i)
				If Not ChkSizePos(New Single() {.Size_x, .Size_y, .Position_x, .Position_y}, TabStrip1, i, _
					New Control() {Size_xTxt, Size_yTxt, Position_xTxt, Position_yTxt}, New Label() {Size_xLbl, Size_yLbl, Position_xLbl, Position_yLbl}, "") Then Return False
			End With
		Next i
		Return True
	End Function
End Class
