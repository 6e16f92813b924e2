Partial Friend Class ZengoForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The handlers below follow ZengoForm.Handlers.vb for the fields it leaves out. The code fields (cx,
	''' Rm) take whole numbers, the min/max fields (nx, xx, Rn, Rx) follow gl_keta.
	''' </summary>
	Private Sub LULCodeTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM1cxTxt.TextChanged, LULM2cxTxt.TextChanged, LULRm4xTxt.TextChanged, LULRm5xTxt.TextChanged
		Input2Num(DirectCast(eventSender, System.Windows.Forms.TextBox), 3, 0, 0)
	End Sub

	Private Sub LULRangeTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM2nxTxt.TextChanged, LULM2xxTxt.TextChanged, LULRn1xTxt.TextChanged, LULRn2xTxt.TextChanged, LULRn3xTxt.TextChanged, LULRn4xTxt.TextChanged, LULRn5xTxt.TextChanged, LULRx1xTxt.TextChanged, LULRx2xTxt.TextChanged, LULRx3xTxt.TextChanged, LULRx4xTxt.TextChanged, LULRx5xTxt.TextChanged
		Input2Num(DirectCast(eventSender, System.Windows.Forms.TextBox), 3, gl_keta, 0)
	End Sub

	Private Sub LULTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM1cxTxt.Enter, LULM2cxTxt.Enter, LULM2nxTxt.Enter, LULM2xxTxt.Enter, LULRm4xTxt.Enter, LULRm5xTxt.Enter, LULRn1xTxt.Enter, LULRn2xTxt.Enter, LULRn3xTxt.Enter, LULRn4xTxt.Enter, LULRn5xTxt.Enter, LULRx1xTxt.Enter, LULRx2xTxt.Enter, LULRx3xTxt.Enter, LULRx4xTxt.Enter, LULRx5xTxt.Enter
		EventGotFocus(DirectCast(eventSender, System.Windows.Forms.Control), 2)
	End Sub

	Private Sub LULTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM1cxTxt.KeyPress, LULM2cxTxt.KeyPress, LULM2nxTxt.KeyPress, LULRm3xTxt.KeyPress, LULRm4xTxt.KeyPress, LULRm5xTxt.KeyPress, LULRn1xTxt.KeyPress, LULRn2xTxt.KeyPress, LULRn3xTxt.KeyPress, LULRn4xTxt.KeyPress, LULRn5xTxt.KeyPress, LULRx1xTxt.KeyPress, LULRx2xTxt.KeyPress, LULRx3xTxt.KeyPress, LULRx4xTxt.KeyPress, LULRx5xTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The record is marked as edited before the key is filtered, so even a key that ends up
		' rejected counts as an edit.
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		' KeyAscii is copied back after EventKeyPress, so whatever it holds then is what the box
		' receives. If it comes back as 0, Handled drops the key.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub LULBbtxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULBbtxCmb.SelectedIndexChanged
		' During loading, the SelectedIndex set by GetCurDBLULPT raises this event, and the flag
		' keeps that from counting as an edit.
		If FormLoadFlg Then Exit Sub
		TB_LULPT_Touched = True
	End Sub

	''' <summary>
	''' The shelf type is saved with the LULPT flag (TB_TK_SUBPUNCH.Station_type, MDIForm1.DBProcs.vb).
	''' </summary>
	Private Sub CheckBox_AS_C1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBox_AS_C1.CheckedChanged
		' The same guard applies to the Checked value set during loading.
		If FormLoadFlg Then Exit Sub
		TB_LULPT_Touched = True
	End Sub

	''' <summary>
	''' Runs from top to bottom once per load. Captions and fonts are set first, then the combo list
	''' is filled, and the saved row is loaded only after that, so the stored list position can be
	''' selected against a full list.
	''' </summary>
	Private Sub ZengoForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Short

		SetCaptions()

		Me.Dock = System.Windows.Forms.DockStyle.Fill

		' Must be raised before the combo is filled and the record is loaded. GetCurDBLULPT sets
		' SelectedIndex and Checked, and their change handlers would otherwise set
		' TB_LULPT_Touched during loading. It is lowered again once loading ends.
		FormLoadFlg = True

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		' Repaints the form now, so it appears with the wait cursor before the queries below.
		Me.Refresh()

		SetUpControls(Me, EditMode)

		' Item k holds table entry k + 1; the stored LULbbtx is the list position.
		LULBbtxCmb.Items.Clear()
		For i = 1 To LULPTbbtxTblCnt
			LULBbtxCmb.Items.Add(LULPTbbtxTbl(i).Data)
		Next i

		' A machine with no TB_LULPT row, or a failed query, hides the data panel and shows the
		' no-data label instead.
		If GetCurDBLULPT(SelectMcnk) Then
			NonDataLbl.Visible = False
			BasePicLULPT.Visible = True
		Else
			NonDataLbl.Visible = True
			BasePicLULPT.Visible = False
		End If

		FormLoadFlg = False

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub

	Public Sub SetCaptions()
		Dim i As Short
		' The two font names come from resources 10000 and 10001 and are applied before any
		' caption text is set.
		RESDEFINE.SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		Frame1.Text = MyLoadResString(hLib, 1001)
		Frame2.Text = MyLoadResString(hLib, 1002)
		Label67(5).Text = MyLoadResString(hLib, 1002)
		' All fourteen Label1 entries get the same caption, and several Label67 entries below also
		' share one resource string.
		For i = 0 To 13
			Label1(i).Text = MyLoadResString(hLib, 1003)
		Next i
		Label67(9).Text = MyLoadResString(hLib, 1004)
		Label67(11).Text = MyLoadResString(hLib, 1004)
		Label67(8).Text = MyLoadResString(hLib, 1005)
		Label67(10).Text = MyLoadResString(hLib, 1005)
		Label67(6).Text = MyLoadResString(hLib, 1006)
		Label67(7).Text = MyLoadResString(hLib, 1007)
		Label67(4).Text = MyLoadResString(hLib, 1008)
		Label67(2).Text = MyLoadResString(hLib, 1009)
		Label67(3).Text = MyLoadResString(hLib, 1010)
		Label67(0).Text = MyLoadResString(hLib, 1011)
		GroupBox_Shelf_Type.Text = MyLoadResString(hLib, 2506)
		CheckBox_AS_C1.Text = MyLoadResString(hLib, 2507)
		NonDataLbl.Text = MyLoadResString(hLib, 5)
	End Sub

	''' <summary>
	''' Shows the machine's TB_LULPT row in the controls (each text box's column is its name without
	''' "Txt", with the fourth letter in lower case: LULRn1xTxt shows LULrn1x) and checks
	''' CheckBox_AS_C1 when TB_TK_SUBPUNCH.Station_type is 1. Returns False when there is no row or
	''' the query fails.
	''' </summary>
	Function GetCurDBLULPT(ByRef i_mcnk As String) As Boolean
		' A failing statement is skipped rather than raising an error, so a failed query is caught
		' by the return-code check below.
		On Error Resume Next

		Dim ctl As System.Windows.Forms.TextBox
		Dim idx As Short

		GetCurDBLULPT = False

		LulptRS = OpenQuery(MasinfDB, "select * from TB_LULPT where LULmcnk = ?", RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly, Trim(i_mcnk))
		' Both 0 and 1 count as success, which are ODBC's success and success-with-information
		' codes.
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			Exit Function
		End If
		If Not LulptRS.EOF Then
			GetCurDBLULPT = True
			' Appending an empty string turns a Null column into text before conversion.
			idx = MyVal(LulptRS.rdoColumns("LULbbtx").Value & "")
			' A stored position outside the list clears the selection. With 5 items, a stored 5
			' gives -1.
			LULBbtxCmb.SelectedIndex = IIf(idx >= 0 And idx < LULBbtxCmb.Items.Count, idx, -1)
			For Each ctl In New System.Windows.Forms.TextBox() {LULM1cxTxt, LULM2cxTxt, LULM3cxTxt, LULM4cxTxt, LULM5cxTxt, LULM6cxTxt, LULM7cxTxt, LULM8cxTxt, LULM9cxTxt, LULMacxTxt, LULRm1xTxt, LULRm2xTxt, LULRm3xTxt, LULRm4xTxt, LULRm5xTxt}
				' For LULM1cxTxt, character 4 "M" becomes "m" and characters 5 to 7 add "1cx",
				' giving column LULm1cx. These fifteen boxes use 0 as the last argument; the
				' twenty-eight boxes below use gl_keta.
				ctl.Text = DecimalFormat(LulptRS.rdoColumns("LUL" & LCase(Mid(ctl.Name, 4, 1)) & Mid(ctl.Name, 5, 3)), 3, 0)
			Next
			For Each ctl In New System.Windows.Forms.TextBox() {LULM2nxTxt, LULM3nxTxt, LULM4nxTxt, LULM5nxTxt, LULM6nxTxt, LULM7nxTxt, LULM8nxTxt, LULM9nxTxt, LULManxTxt, LULM2xxTxt, LULM3xxTxt, LULM4xxTxt, LULM5xxTxt, LULM6xxTxt, LULM7xxTxt, LULM8xxTxt, LULM9xxTxt, LULMaxxTxt, LULRn1xTxt, LULRn2xTxt, LULRn3xTxt, LULRn4xTxt, LULRn5xTxt, LULRx1xTxt, LULRx2xTxt, LULRx3xTxt, LULRx4xTxt, LULRx5xTxt}
				ctl.Text = DecimalFormat(LulptRS.rdoColumns("LUL" & LCase(Mid(ctl.Name, 4, 1)) & Mid(ctl.Name, 5, 3)), 3, gl_keta)
			Next
		End If
		' Runs whether or not a row was found.
		LulptRS.Close()

		' Cleared first, so a machine with no TB_TK_SUBPUNCH row shows the box unchecked instead
		' of the previous machine's state. The result of this second query does not change the
		' function's return value.
		CheckBox_AS_C1.Checked = False
		wRS = OpenQuery(MasinfDB, "select Station_type from TB_TK_SUBPUNCH where Mac_name = ?", RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly, Trim(i_mcnk))
		' Only Station_type 1 ticks the box; any other value leaves it unchecked.
		If Not wRS.EOF Then CheckBox_AS_C1.Checked = (MyVal(wRS.rdoColumns("Station_type").Value & "") = 1)
		wRS.Close()
	End Function
End Class
