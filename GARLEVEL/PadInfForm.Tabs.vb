' Stands in for the lost slice of PadInfForm: its tab strip, the pad checks and the two handlers its New joins.
Option Strict Off
Option Explicit On
Partial Friend Class PadInfForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' One tab per pad (1 to Pad_number) of the group at Group_nameCmb index i_idx; none without a group.
	''' </summary>
	Public Sub CreTabStrip(ByVal i_idx As Short)
		If i_idx < 0 Then
			CreTabs(TabStrip1, 0)
		Else
			CreTabs(TabStrip1, TB_TK_GROUP_INFTbl(Compatibility.VB6.GetItemData(Group_nameCmb, i_idx)).Pad_number)
		End If
	End Sub

	''' <summary>
	''' Checks every pad (tab) of the shown group before PadApplyBtn saves them all.
	''' </summary>
	Public Function ChkTabProc() As Boolean
		Dim p As Short
		ChkTabProc = True
		If Group_nameCmb.SelectedIndex < 0 Then Exit Function
		For p = 1 To TabStrip1.Tabs.Count
			If Not ChkPad(Compatibility.VB6.GetItemData(Group_nameCmb, Group_nameCmb.SelectedIndex), p) Then Return False
		Next p
	End Function

	''' <summary>
	''' Checks every pad of every group after the row corrections were added to the positions.
	''' </summary>
	Public Function ChkTblProc() As Boolean
		Dim g, p As Short
		For g = 1 To TB_TK_GROUP_INFTblCnt
			For p = 1 To TB_TK_GROUP_INFTbl(g).Pad_number
				If Not ChkPad(g, p) Then Return False
			Next p
		Next g
		Return True
	End Function

	' Size and position of pad i_pad of group i_grp (ChkSizePos); the pad's tab is shown when its group is.
	Private Function ChkPad(ByVal i_grp As Short, ByVal i_pad As Short) As Boolean
		Dim tab As AxComctlLib.AxTabStrip = Nothing
		If Group_nameCmb.SelectedIndex >= 0 AndAlso Compatibility.VB6.GetItemData(Group_nameCmb, Group_nameCmb.SelectedIndex) = i_grp Then tab = TabStrip1
		With TB_TK_GROUP_INFTbl(i_grp)
			ChkPad = ChkSizePos(New Single() {.TK_ADPAD_INFTbl(i_pad).Size_x, .TK_ADPAD_INFTbl(i_pad).Size_y, .TK_ADPAD_INFTbl(i_pad).Position_x, .TK_ADPAD_INFTbl(i_pad).Position_y}, tab, i_pad, _
				New Control() {Size_xTxt, Size_yTxt, Position_xTxt, Position_yTxt}, New Label() {Size_xLbl, Size_yLbl, Position_xLbl, Position_yLbl}, Trim(.Group_name) & "-" & i_pad)
		End With
	End Function

	''' <summary>
	''' Fills o_tab_idx(1 to o_cnt) with the tabs of the shown group whose pad lies on row i_row.
	''' </summary>
	Public Sub GetTabIdxByRow(ByVal i_row As Short, ByRef o_tab_idx() As Short, ByRef o_cnt As Short)
		Dim g, p As Short
		o_cnt = 0
		If Group_nameCmb.SelectedIndex < 0 Then Exit Sub
		g = Compatibility.VB6.GetItemData(Group_nameCmb, Group_nameCmb.SelectedIndex)
		For p = 1 To TB_TK_GROUP_INFTbl(g).Pad_number
			If TB_TK_GROUP_INFTbl(g).TK_ADPAD_INFTbl(p).Row = i_row And o_cnt < UBound(o_tab_idx) Then
				o_cnt = o_cnt + 1
				o_tab_idx(o_cnt) = p
			End If
		Next p
	End Sub

	Private Sub TabStrip1_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If Group_nameCmb.SelectedIndex < 0 Or TabStrip1.SelectedItem Is Nothing Then Exit Sub
		' Focus leaves the text boxes before their contents are replaced.
		MySetFocus(BackBtn)
		DspCurPadInfFrmData(Group_nameCmb.SelectedIndex, TabStrip1.SelectedItem.Index)
	End Sub

	Private Sub PadByRowCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If IgnoreEvent Then Exit Sub
		DspCurPadByRowFrmData(PadByRowCmb.SelectedIndex)
	End Sub
End Class
