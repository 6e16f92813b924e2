''' <summary>
''' Edits the eight clamp slots of TB_CLUMP, slot j in column j. The values live in the gl_CLP*
''' arrays (indexed by slot) between loading and saving; TB_CLUMP_Touched is set on any user edit.
''' The sign of CLPpnok is the slot's use flag. gl_CLPChkCmb (TB_MACHINE_OPTION kind 6
''' Mcode_1..8) is the list position of the slot's check combo, and SetGamenToGlobalCLUMP stores
''' 0 (no check) as an unused slot, so the combo and the check box switch each other.
''' </summary>
Friend Class ClumpForm
	Inherits System.Windows.Forms.Form

	Private FormLoadFlg As Boolean

	Public Sub SetCaptions()
		Dim ids() As Short = {600, 601, 602, 603, 604, 605, 607, 608, 609, 610, 611, 612, 613, 614, 615}
		Dim i As Short
		Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		For i = 0 To 14
			Label1(i).Text = MyLoadResString(hLib, ids(i))
		Next i
		For i = 15 To 19
			Label1(i).Text = MyLoadResString(hLib, 606)
		Next i
		Label1(25).Text = MyLoadResString(hLib, 616)
		NonDataLbl.Text = MyLoadResString(hLib, 5)
	End Sub

	''' <summary>
	''' Enables or disables every input of one slot, but not its check box or check combo, so the
	''' slot can be switched back on.
	''' </summary>
	Public Sub SetEnabled(ByRef i_idx As Short, ByRef i_enabled As Boolean)
		CLPCltxCmb(i_idx).Enabled = i_enabled
		CLPSpoxCmb(i_idx).Enabled = i_enabled
		For Each arr As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray In {CLPPsxxTxt, CLPPsyxTxt, CLPSzxxTxt, CLPSzyxTxt, CLPCoxxTxt, CLPCoyxTxt, CLPSsxxTxt, CLPSsyxTxt, CLPDzxxTxt, CLPDzyxTxt}
			arr(i_idx).Enabled = i_enabled
		Next
	End Sub

	Private Sub ClumpForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		SetCaptions()

		Me.Dock = System.Windows.Forms.DockStyle.Fill

		FormLoadFlg = True

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		Me.Refresh()

		Call CreCmbsCLUMP()

		If GetCurDBCLUMP(SelectMcnk) Then
			NonDataLbl.Visible = False
			BasePicClump.Visible = True
			Call SetGlobalToGamenCLUMP()
		Else
			NonDataLbl.Visible = True
			BasePicClump.Visible = False
		End If

		FormLoadFlg = False

		Call SetUpControls(Me, EditMode)

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub

	''' <summary>
	''' Fills the type combos from the INI list CLUMPcltx, the sub-origin combos from CLUMPspox and
	''' the check combos from CLUMPchk.
	''' Item k holds table entry k + 1, and the stored value is the list position.
	''' </summary>
	Sub CreCmbsCLUMP()
		Dim i As Short
		Dim j As Short
		For i = 0 To 7
			CLPCltxCmb(i).Items.Clear()
			For j = 1 To CLUMPcltxTblCnt
				CLPCltxCmb(i).Items.Add(CLUMPcltxTbl(j).Data)
			Next j
			CLPSpoxCmb(i).Items.Clear()
			For j = 1 To CLUMPspoxTblCnt
				CLPSpoxCmb(i).Items.Add(CLUMPspoxTbl(j).Data)
			Next j
			CLPChkCmb(i).Items.Clear()
			For j = 1 To CLUMPchkTblCnt
				CLPChkCmb(i).Items.Add(CLUMPchkTbl(j).Data)
			Next j
		Next i
	End Sub

	''' <summary>
	''' Reads the machine's TB_CLUMP rows into the slot globals. Slots without a row are set unused
	''' and blank. The check settings come from the machine's TB_MACHINE_OPTION kind 6 row; without
	''' one, a slot in use gets 1. Returns False when there is no row or a query fails.
	''' </summary>
	Function GetCurDBCLUMP(ByRef i_mcnk As String) As Boolean
		On Error Resume Next

		Dim j As Short
		Dim cnt As Short

		For j = 0 To 7
			gl_CLPpnok(j) = CStr(-(j + 1)) : gl_ClumpChk(j) = False : gl_CLPChkCmb(j) = 0
			gl_CLPcltx(j) = "" : gl_CLPspox(j) = "" : gl_CLPpsxx(j) = "" : gl_CLPpsyx(j) = "" : gl_CLPszxx(j) = "" : gl_CLPszyx(j) = ""
			gl_CLPcoxx(j) = "" : gl_CLPcoyx(j) = "" : gl_CLPssxx(j) = "" : gl_CLPssyx(j) = "" : gl_CLPdzxx(j) = "" : gl_CLPdzyx(j) = ""
		Next j

		If Not OpenRSCLUMP("select * from TB_CLUMP where CLPmcnk = ?", i_mcnk) Then
			GetCurDBCLUMP = False
			Exit Function
		End If

		cnt = 0
		Do Until ClumpRS.EOF
			CurRS = ClumpRS
			Call SetDBToGlobalCLUMP()
			cnt = cnt + 1
			ClumpRS.MoveNext()
		Loop
		ClumpRS.Close()

		If Not OpenRSCLUMP("select * from TB_MACHINE_OPTION where Mac_name = ? and Kind = 6", i_mcnk) Then
			GetCurDBCLUMP = False
			Exit Function
		End If
		If Not ClumpRS.EOF Then
			For j = 0 To 7
				gl_CLPChkCmb(j) = MyVal(ClumpRS.rdoColumns("Mcode_" & (j + 1)).Value & "")
			Next j
		End If
		ClumpRS.Close()

		GetCurDBCLUMP = (cnt > 0)
	End Function

	''' <summary>
	''' Opens ClumpRS read-only on the query with the machine name; when that fails, shows message
	''' 32000 and returns False.
	''' </summary>
	Function OpenRSCLUMP(ByVal i_sql As String, ByRef i_mcnk As String) As Boolean
		On Error Resume Next
		ClumpRS = OpenQuery(MasinfDB, i_sql, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly, Trim(i_mcnk))
		OpenRSCLUMP = (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1)
		If Not OpenRSCLUMP Then
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
		End If
	End Function

	''' <summary>
	''' The slot is the magnitude of CLPpnok minus one; a negative CLPpnok marks the slot unused.
	''' Rows outside slots 1-8 are ignored.
	''' </summary>
	Sub SetDBToGlobalCLUMP()
		Dim idx As Short = System.Math.Abs(CurRS.rdoColumns("CLPpnok").Value) - 1
		If idx < 0 Or idx > 7 Then Exit Sub

		gl_CLPpnok(idx) = DecimalFormat(CurRS.rdoColumns("CLPpnok"), 1, 0)
		gl_ClumpChk(idx) = (MyVal(gl_CLPpnok(idx)) >= 0)
		gl_CLPChkCmb(idx) = IIf(gl_ClumpChk(idx), 1, 0)

		gl_CLPcltx(idx) = DecimalFormat(CurRS.rdoColumns("CLPcltx"), 1, 0)
		gl_CLPpsxx(idx) = DecimalFormat(CurRS.rdoColumns("CLPpsxx"), 4, gl_keta)
		gl_CLPpsyx(idx) = DecimalFormat(CurRS.rdoColumns("CLPpsyx"), 4, gl_keta)
		gl_CLPszxx(idx) = DecimalFormat(CurRS.rdoColumns("CLPszxx"), 4, gl_keta)
		gl_CLPszyx(idx) = DecimalFormat(CurRS.rdoColumns("CLPszyx"), 4, gl_keta)
		gl_CLPcoxx(idx) = DecimalFormat(CurRS.rdoColumns("CLPcoxx"), 4, gl_keta)
		gl_CLPcoyx(idx) = DecimalFormat(CurRS.rdoColumns("CLPcoyx"), 4, gl_keta)
		gl_CLPspox(idx) = DecimalFormat(CurRS.rdoColumns("CLPspox"), 1, 0)
		gl_CLPssxx(idx) = DecimalFormat(CurRS.rdoColumns("CLPssxx"), 4, gl_keta)
		gl_CLPssyx(idx) = DecimalFormat(CurRS.rdoColumns("CLPssyx"), 4, gl_keta)
		gl_CLPdzxx(idx) = DecimalFormat(CurRS.rdoColumns("CLPdzxx"), 4, gl_keta)
		gl_CLPdzyx(idx) = DecimalFormat(CurRS.rdoColumns("CLPdzyx"), 4, gl_keta)
	End Sub

	Sub SetGlobalToGamenCLUMP()
		Dim i As Short
		For i = 0 To 7
			' The check combo goes first, since choosing it switches the check box to match.
			CLPChkCmb(i).SelectedIndex = IIf(gl_CLPChkCmb(i) < 0 Or gl_CLPChkCmb(i) >= CLPChkCmb(i).Items.Count, -1, gl_CLPChkCmb(i))
			If gl_ClumpChk(i) Then
				ClumpChk(i).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				ClumpChk(i).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
			Call SetEnabled(i, gl_ClumpChk(i))

			' A blank or negative stored index leaves the combo without a selection.
			CLPCltxCmb(i).SelectedIndex = IIf(Trim(gl_CLPcltx(i)) = "" Or MyVal(gl_CLPcltx(i)) < 0 Or MyVal(gl_CLPcltx(i)) >= CLPCltxCmb(i).Items.Count, -1, MyVal(gl_CLPcltx(i)))
			CLPSpoxCmb(i).SelectedIndex = IIf(Trim(gl_CLPspox(i)) = "" Or MyVal(gl_CLPspox(i)) < 0 Or MyVal(gl_CLPspox(i)) >= CLPSpoxCmb(i).Items.Count, -1, MyVal(gl_CLPspox(i)))
			CLPPsxxTxt(i).Text = gl_CLPpsxx(i)
			CLPPsyxTxt(i).Text = gl_CLPpsyx(i)
			CLPSzxxTxt(i).Text = gl_CLPszxx(i)
			CLPSzyxTxt(i).Text = gl_CLPszyx(i)
			CLPCoxxTxt(i).Text = gl_CLPcoxx(i)
			CLPCoyxTxt(i).Text = gl_CLPcoyx(i)
			CLPSsxxTxt(i).Text = gl_CLPssxx(i)
			CLPSsyxTxt(i).Text = gl_CLPssyx(i)
			CLPDzxxTxt(i).Text = gl_CLPdzxx(i)
			CLPDzyxTxt(i).Text = gl_CLPdzyx(i)
		Next i
	End Sub

	''' <summary>
	''' Checking or unchecking flips the sign of the slot number and the slot's use flag, enables or
	''' disables its fields, and sets the check combo to check or no check when it says otherwise.
	''' </summary>
	Private Sub ClumpChk_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClumpChk.CheckStateChanged
		Dim Index As Short = ClumpChk.GetIndex(eventSender)
		Dim flg As Boolean = (ClumpChk(Index).CheckState = System.Windows.Forms.CheckState.Checked)

		If Not FormLoadFlg Then TB_CLUMP_Touched = True

		gl_CLPpnok(Index) = CStr(IIf(flg, 1, -1) * (Index + 1))
		If flg <> (CLPChkCmb(Index).SelectedIndex > 0) Then CLPChkCmb(Index).SelectedIndex = IIf(flg, 1, 0)
		gl_ClumpChk(Index) = flg
		Call SetEnabled(Index, flg)
	End Sub

	''' <summary>
	''' The chosen list position is the slot's check setting; no check (0) switches the slot off and
	''' any other setting switches it on.
	''' </summary>
	Private Sub CLPChkCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CLPChkCmb.SelectedIndexChanged
		Dim Index As Short = CLPChkCmb.GetIndex(eventSender)
		If Not FormLoadFlg Then TB_CLUMP_Touched = True
		gl_CLPChkCmb(Index) = CLPChkCmb(Index).SelectedIndex
		ClumpChk(Index).CheckState = IIf(gl_CLPChkCmb(Index) > 0, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
	End Sub

	Private Sub CLPCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CLPCltxCmb.SelectedIndexChanged, CLPSpoxCmb.SelectedIndexChanged
		If FormLoadFlg Then Exit Sub
		TB_CLUMP_Touched = True
	End Sub

	Private Sub CLPTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CLPPsxxTxt.TextChanged, CLPPsyxTxt.TextChanged, CLPSzxxTxt.TextChanged, CLPSzyxTxt.TextChanged, CLPCoxxTxt.TextChanged, CLPCoyxTxt.TextChanged, CLPSsxxTxt.TextChanged, CLPSsyxTxt.TextChanged, CLPDzxxTxt.TextChanged, CLPDzyxTxt.TextChanged
		Call Input2Num(DirectCast(eventSender, System.Windows.Forms.TextBox), 4, gl_keta, 0)
	End Sub

	Private Sub CLPTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CLPPsxxTxt.Enter, CLPPsyxTxt.Enter, CLPSzxxTxt.Enter, CLPSzyxTxt.Enter, CLPCoxxTxt.Enter, CLPCoyxTxt.Enter, CLPSsxxTxt.Enter, CLPSsyxTxt.Enter, CLPDzxxTxt.Enter, CLPDzyxTxt.Enter
		Call EventGotFocus(DirectCast(eventSender, System.Windows.Forms.Control), 2)
	End Sub

	Private Sub CLPTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles CLPPsxxTxt.KeyPress, CLPPsyxTxt.KeyPress, CLPSzxxTxt.KeyPress, CLPSzyxTxt.KeyPress, CLPCoxxTxt.KeyPress, CLPCoyxTxt.KeyPress, CLPSsxxTxt.KeyPress, CLPSsyxTxt.KeyPress, CLPDzxxTxt.KeyPress, CLPDzyxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_CLUMP_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
