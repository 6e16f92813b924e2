' Loads the TB_TAPIN rows for the key in SelectMcnk and lets the user edit them as rows of check
' boxes and numeric text boxes. GetCurDBTAPIN reads the rows and passes each one through the
' shared CurRS to SetDBToGlobalTAPIN. SetDBToGlobalTAPIN stores the row in the shared gl_ arrays
' at the slot given by its TAPtnok. SetGlobalToGamenTAPIN then copies those arrays into the
' controls. The load step raises FormLoadFlg while it fills the form so that filling is not
' counted as an edit, and key presses set TB_TAPIN_Touched. The sign of each gl_TAPtnok entry
' records whether its check box is ticked.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class TapinForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Sets the form font from resource strings 10000 and 10001 first, then fills each label from
	''' hLib. Label indexes do not follow the resource ids in order, so change a caption by matching
	''' the index, not the line position.
	''' </summary>
	Public Sub SetCaptions()
		
		SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		
		Label75(3).Text = MyLoadResString(hLib, 902)
		Label75(5).Text = MyLoadResString(hLib, 905)
		Label75(12).Text = MyLoadResString(hLib, 907)
		Label75(2).Text = MyLoadResString(hLib, 901)
		Label75(9).Text = MyLoadResString(hLib, 903)
		Label75(4).Text = MyLoadResString(hLib, 904)
		Label75(10).Text = MyLoadResString(hLib, 917)
		Label75(1).Text = MyLoadResString(hLib, 918)
		Label75(11).Text = MyLoadResString(hLib, 919)
		Label75(7).Text = MyLoadResString(hLib, 906)
		Label75(0).Text = MyLoadResString(hLib, 916)
		Label75(6).Text = MyLoadResString(hLib, 908)
		Label75(13).Text = MyLoadResString(hLib, 909)
		Label75(14).Text = MyLoadResString(hLib, 910)
		Label75(15).Text = MyLoadResString(hLib, 911)
		Label75(16).Text = MyLoadResString(hLib, 912)
		Label75(17).Text = MyLoadResString(hLib, 913)
		Label75(18).Text = MyLoadResString(hLib, 914)
		Label75(19).Text = MyLoadResString(hLib, 915)
		NonDataLbl.Text = MyLoadResString(hLib, 5)
	End Sub
	
	''' <summary>
	''' Enables or disables the nine text boxes of one row together, leaving the row's check box
	''' untouched so the user can switch the row back on.
	''' </summary>
	Public Sub SetEnabled(ByRef i_idx As Short, ByRef i_enabled As Boolean)
		TAPSizxTxt(i_idx).Enabled = i_enabled
		TAPPsxxTxt(i_idx).Enabled = i_enabled
		TAPPsyxTxt(i_idx).Enabled = i_enabled
		TAPDzxxTxt(i_idx).Enabled = i_enabled
		TAPDzyxTxt(i_idx).Enabled = i_enabled
		TAPSmcxTxt(i_idx).Enabled = i_enabled
		TAPEmcxTxt(i_idx).Enabled = i_enabled
		TAPDzrxTxt(i_idx).Enabled = i_enabled
		TAPDzlxTxt(i_idx).Enabled = i_enabled
	End Sub
	
	''' <summary>
	''' Captions are set before any data so the "no data" label has its text whichever branch runs.
	''' FormLoadFlg is raised before the controls are filled and lowered afterwards, and
	''' SetUpControls runs only after that.
	''' </summary>
	Private Sub TapinForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		SetCaptions()
		Me.Dock = System.Windows.Forms.DockStyle.Fill
		FormLoadFlg = True
		
		' The wait cursor and the Refresh let the form paint before the query blocks the UI
		' thread.
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		Me.Refresh()
		
		' A failed query or zero matching rows both come back False, which shows NonDataLbl in
		' place of the data panel.
		If GetCurDBTAPIN(SelectMcnk) Then
			NonDataLbl.Visible = False
			BasePicTapin.Visible = True
			SetGlobalToGamenTAPIN()
		Else
			NonDataLbl.Visible = True
			BasePicTapin.Visible = False
		End If
		
		FormLoadFlg = False
		
		SetUpControls(Me, EditMode)
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	''' <summary>
	''' These arguments match the DecimalFormat call that loads the TAPdzxx column, so typed values
	''' and loaded values go through the same width and decimal settings. The other TextChanged
	''' handlers follow the same pattern for their own columns.
	''' </summary>
	Private Sub TAPDzxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPDzxxTxt.TextChanged
		Dim Index As Short = TAPDzxxTxt.GetIndex(eventSender)
		Input2Num(TAPDzxxTxt(Index), 3, gl_keta, 0)
	End Sub
	Private Sub TAPDzxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPDzxxTxt.Enter
		Dim Index As Short = TAPDzxxTxt.GetIndex(eventSender)
		EventGotFocus(TAPDzxxTxt(Index), 2)
	End Sub
	''' <summary>
	''' EventKeyPress may rewrite KeyAscii by reference. When it sets the value to 0, Handled drops
	''' the key. The touched flag is set before that filtering, so even a rejected key counts as an
	''' edit.
	''' </summary>
	Private Sub TAPDzxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TAPDzxxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = TAPDzxxTxt.GetIndex(eventSender)
		TB_TAPIN_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub TAPDzrxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPDzrxTxt.TextChanged
		Dim Index As Short = TAPDzrxTxt.GetIndex(eventSender)
		Input2Num(TAPDzrxTxt(Index), 3, gl_keta, 0)
	End Sub
	Private Sub TAPDzrxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPDzrxTxt.Enter
		Dim Index As Short = TAPDzrxTxt.GetIndex(eventSender)
		EventGotFocus(TAPDzrxTxt(Index), 2)
	End Sub
	Private Sub TAPDzrxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TAPDzrxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = TAPDzrxTxt.GetIndex(eventSender)
		TB_TAPIN_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub TAPDzlxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPDzlxTxt.TextChanged
		Dim Index As Short = TAPDzlxTxt.GetIndex(eventSender)
		Input2Num(TAPDzlxTxt(Index), 3, gl_keta, 0)
	End Sub
	Private Sub TAPDzlxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPDzlxTxt.Enter
		Dim Index As Short = TAPDzlxTxt.GetIndex(eventSender)
		EventGotFocus(TAPDzlxTxt(Index), 2)
	End Sub
	Private Sub TAPDzlxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TAPDzlxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = TAPDzlxTxt.GetIndex(eventSender)
		TB_TAPIN_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub TAPDzyxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPDzyxTxt.TextChanged
		Dim Index As Short = TAPDzyxTxt.GetIndex(eventSender)
		Input2Num(TAPDzyxTxt(Index), 3, gl_keta, 0)
	End Sub
	Private Sub TAPDzyxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPDzyxTxt.Enter
		Dim Index As Short = TAPDzyxTxt.GetIndex(eventSender)
		EventGotFocus(TAPDzyxTxt(Index), 2)
	End Sub
	Private Sub TAPDzyxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TAPDzyxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = TAPDzyxTxt.GetIndex(eventSender)
		TB_TAPIN_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Uses 0 in place of gl_keta, as the load does for TAPemcx. TAPSmcx is handled the same way
	''' below.
	''' </summary>
	Private Sub TAPEmcxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPEmcxTxt.TextChanged
		Dim Index As Short = TAPEmcxTxt.GetIndex(eventSender)
		Input2Num(TAPEmcxTxt(Index), 3, 0, 0)
	End Sub
	Private Sub TAPEmcxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPEmcxTxt.Enter
		Dim Index As Short = TAPEmcxTxt.GetIndex(eventSender)
		EventGotFocus(TAPEmcxTxt(Index), 2)
	End Sub
	Private Sub TAPEmcxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TAPEmcxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = TAPEmcxTxt.GetIndex(eventSender)
		TB_TAPIN_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Keeps the stored row number's sign in step with the box: ticking turns "-3" into "3", and
	''' unticking turns "3" into "-3". Ticking also enables the row's text boxes.
	''' </summary>
	Private Sub TapinChk_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TapinChk.CheckStateChanged
		Dim Index As Short = TapinChk.GetIndex(eventSender)
		
		' A blank entry means no record was loaded for this slot. Returning here also keeps CDbl
		' below from running on an empty string.
		If Trim(gl_TAPtnok(Index)) = "" Then
			Exit Sub
		End If
		
		' Setting CheckState from code also raises this event, so filling the form runs this
		' handler for every loaded slot. FormLoadFlg keeps that from counting as an edit.
		If Not FormLoadFlg Then
			TB_TAPIN_Touched = True
		End If
		
		Dim ChkCheck As Boolean
		If TapinChk(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
			ChkCheck = True
			gl_TAPtnok(Index) = CStr(Math.Abs(CDbl(gl_TAPtnok(Index))))
		Else
			ChkCheck = False
			gl_TAPtnok(Index) = CStr(-Math.Abs(CDbl(gl_TAPtnok(Index))))
		End If
		' gl_TapinChk is kept equal to the sign test that SetDBToGlobalTAPIN applies on load,
		' where a value of zero or more counts as checked.
		gl_TapinChk(Index) = ChkCheck
		
		Call SetEnabled(Index, ChkCheck)
	End Sub
	Private Sub TAPPsxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPPsxxTxt.TextChanged
		Dim Index As Short = TAPPsxxTxt.GetIndex(eventSender)
		Input2Num(TAPPsxxTxt(Index), 3, gl_keta, 0)
	End Sub
	Private Sub TAPPsxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPPsxxTxt.Enter
		Dim Index As Short = TAPPsxxTxt.GetIndex(eventSender)
		EventGotFocus(TAPPsxxTxt(Index), 2)
	End Sub
	Private Sub TAPPsxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TAPPsxxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = TAPPsxxTxt.GetIndex(eventSender)
		TB_TAPIN_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub TAPPsyxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPPsyxTxt.TextChanged
		Dim Index As Short = TAPPsyxTxt.GetIndex(eventSender)
		Input2Num(TAPPsyxTxt(Index), 3, gl_keta, 0)
	End Sub
	Private Sub TAPPsyxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPPsyxTxt.Enter
		Dim Index As Short = TAPPsyxTxt.GetIndex(eventSender)
		EventGotFocus(TAPPsyxTxt(Index), 2)
	End Sub
	Private Sub TAPPsyxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TAPPsyxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = TAPPsyxTxt.GetIndex(eventSender)
		TB_TAPIN_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub TAPSizxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPSizxTxt.TextChanged
		Dim Index As Short = TAPSizxTxt.GetIndex(eventSender)
		' TAPsizx uses 4 where the other fields use 3, again matching its DecimalFormat call on
		' load.
		Input2Num(TAPSizxTxt(Index), 4, gl_keta, 0)
	End Sub
	Private Sub TAPSizxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPSizxTxt.Enter
		Dim Index As Short = TAPSizxTxt.GetIndex(eventSender)
		EventGotFocus(TAPSizxTxt(Index), 2)
	End Sub
	Private Sub TAPSizxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TAPSizxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = TAPSizxTxt.GetIndex(eventSender)
		TB_TAPIN_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub TAPSmcxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPSmcxTxt.TextChanged
		Dim Index As Short = TAPSmcxTxt.GetIndex(eventSender)
		Input2Num(TAPSmcxTxt(Index), 3, 0, 0)
	End Sub
	Private Sub TAPSmcxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TAPSmcxTxt.Enter
		Dim Index As Short = TAPSmcxTxt.GetIndex(eventSender)
		EventGotFocus(TAPSmcxTxt(Index), 2)
	End Sub
	Private Sub TAPSmcxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TAPSmcxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = TAPSmcxTxt.GetIndex(eventSender)
		TB_TAPIN_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Returns True only when the query succeeds and returns at least one row. Each row's fields
	''' end up in the gl_ arrays.
	''' </summary>
	Private Function GetCurDBTAPIN(ByRef i_mcnk As String) As Boolean
		' Because errors are resumed, a failed query does not throw. Failure is detected through
		' the RDO error collection instead.
		On Error Resume Next
		
		Dim idx As Short
		Dim ret As Boolean
		Dim sql As String
		
		ret = True
		
		' The key is trimmed and its single quotes are doubled before it is placed into the SQL
		' literal.
		sql = "select * from TB_TAPIN where TAPmcnk = '" & Replace(Trim(i_mcnk & Space(20)), "'", "''") & "' "
		TapinRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		' Return codes 0 and 1 are both treated as success. Any other code shows message 32000 and
		' returns False.
		If (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode <> 0) And (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode <> 1) Then
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			ret = False
			GetCurDBTAPIN = ret
			TapinRS.Close()
			Exit Function
		End If
		
		' CurRS must point at the current row before SetDBToGlobalTAPIN runs, because that method
		' reads its columns from CurRS rather than from a parameter.
		idx = 0
		Do Until TapinRS.EOF
			CurRS = TapinRS
			SetDBToGlobalTAPIN(idx)
			idx = idx + 1
			TapinRS.MoveNext()
		Loop 
		' An empty result is reported as False even though the query succeeded.
		If idx = 0 Then
			ret = False
		End If
		
		TapinRS.Close()
		
		GetCurDBTAPIN = ret
	End Function
	''' <summary>
	''' The i_idx argument does not choose the slot. The row's own TAPtnok value does, so the order
	''' the rows come back in does not matter.
	''' </summary>
	Private Sub SetDBToGlobalTAPIN(ByRef i_idx As Short)
		
		Dim del_idx As Short
		
		' The slot is the absolute row number minus one: TAPtnok -3 and TAPtnok 3 both go to slot
		' 2. The sign is kept in gl_TAPtnok as the checked state.
		del_idx = Math.Abs(CurRS.rdoColumns("TAPtnok").Value) - 1
		gl_TAPtnok(del_idx) = DecimalFormat(CurRS.rdoColumns("TAPtnok"), 1, 0)
		If MyVal(gl_TAPtnok(del_idx)) >= 0 Then
			gl_TapinChk(del_idx) = True
		Else
			gl_TapinChk(del_idx) = False
		End If
		gl_TAPsizx(del_idx) = DecimalFormat(CurRS.rdoColumns("TAPsizx"), 4, gl_keta)
		gl_TAPpsxx(del_idx) = DecimalFormat(CurRS.rdoColumns("TAPpsxx"), 3, gl_keta)
		gl_TAPpsyx(del_idx) = DecimalFormat(CurRS.rdoColumns("TAPpsyx"), 3, gl_keta)
		gl_TAPdzxx(del_idx) = DecimalFormat(CurRS.rdoColumns("TAPdzxx"), 3, gl_keta)
		gl_TAPdzyx(del_idx) = DecimalFormat(CurRS.rdoColumns("TAPdzyx"), 3, gl_keta)
		gl_TAPsmcx(del_idx) = DecimalFormat(CurRS.rdoColumns("TAPsmcx"), 3, 0)
		gl_TAPemcx(del_idx) = DecimalFormat(CurRS.rdoColumns("TAPemcx"), 3, 0)
		gl_TAPdzlx(del_idx) = DecimalFormat(CurRS.rdoColumns("TAPdzlx"), 3, gl_keta)
		gl_TAPdzrx(del_idx) = DecimalFormat(CurRS.rdoColumns("TAPdzrx"), 3, gl_keta)
	End Sub
	''' <summary>
	''' Copies slots 0 to 7 from the gl_ arrays into the row controls. The slot number is recomputed
	''' from the stored TAPtnok.
	''' </summary>
	Private Sub SetGlobalToGamenTAPIN()
		
		Dim mskflg As Boolean
		
		Dim ii As Short
		
		For ii = 0 To 7
			' Each row is disabled first, so a slot with no loaded data stays disabled.
			SetEnabled(ii, False)
			' When the stored number gives 0, del_idx is -1 and the row is skipped.
			Dim del_idx As Short = Math.Abs(MyVal(gl_TAPtnok(ii))) - 1
			If del_idx >= 0 Then
				If gl_TapinChk(ii) = True Then
					' Changing CheckState raises TapinChk_CheckStateChanged. That handler rewrites
					' the same sign into gl_TAPtnok and calls SetEnabled, and FormLoadFlg keeps it
					' from marking the data as touched.
					TapinChk(del_idx).CheckState = System.Windows.Forms.CheckState.Checked
				Else
					TapinChk(del_idx).CheckState = System.Windows.Forms.CheckState.Unchecked
				End If
				mskflg = gl_TapinChk(ii)
				' This explicit call is needed because CheckStateChanged fires only when the state
				' actually changes. An unticked row whose box was already clear would otherwise
				' never have SetEnabled run for it.
				SetEnabled(del_idx, mskflg)
				' Each Text assignment raises the field's TextChanged handler, so loaded values
				' also pass through Input2Num.
				TAPSizxTxt(del_idx).Text = gl_TAPsizx(ii)
				TAPPsxxTxt(del_idx).Text = gl_TAPpsxx(ii)
				TAPPsyxTxt(del_idx).Text = gl_TAPpsyx(ii)
				TAPDzxxTxt(del_idx).Text = gl_TAPdzxx(ii)
				TAPDzyxTxt(del_idx).Text = gl_TAPdzyx(ii)
				TAPSmcxTxt(del_idx).Text = gl_TAPsmcx(ii)
				TAPEmcxTxt(del_idx).Text = gl_TAPemcx(ii)
				TAPDzlxTxt(del_idx).Text = gl_TAPdzlx(ii)
				TAPDzrxTxt(del_idx).Text = gl_TAPdzrx(ii)
			End If
		Next ii
	End Sub
End Class
