' Edits up to three rows of table TB_HOLDR for the selected machine kind, with each row shown as a
' checkbox, a type combo and four numeric boxes. On load the combos are filled, and GetCurDBHOLDR
' reads the rows into the global gl_HLD* arrays through SetDBToGlobalHOLDR. SetGlobalToGamenHOLDR
' then copies those arrays onto the controls, or NonDataLbl is shown when no row is found. User
' edits set TB_HOLDR_Touched. Toggling a checkbox flips the sign of gl_HLDhnok and enables or
' disables that row through SetEnabled.
Option Strict Off
Option Explicit On
Friend Class HoldrForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' True only while HoldrForm_Load fills the controls, so the combo and checkbox handlers do not
	''' set TB_HOLDR_Touched on changes made by code.
	''' </summary>
	Private FormLoadFlg As Boolean
	
	Public Sub SetCaptions()
		Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		
		Label7(2).Text = MyLoadResString(hLib, 1411)
		
		Label7(3).Text = MyLoadResString(hLib, 1412)
		
		Label7(4).Text = MyLoadResString(hLib, 1413)
		
		Label7(5).Text = MyLoadResString(hLib, 1414)
		
		Label7(6).Text = MyLoadResString(hLib, 1413)
		Label7(7).Text = MyLoadResString(hLib, 1415)
		Label7(8).Text = MyLoadResString(hLib, 1416)
		Label7(9).Text = MyLoadResString(hLib, 1417)
		
		NonDataLbl.Text = MyLoadResString(hLib, 5)
		Label1.Text = MyLoadResString(hLib, 707)
		' Label2 copies Label1's text instead of loading resource 707 a second time.
		Label2.Text = Label1.Text
	End Sub
	''' <summary>
	''' For the two machine kinds tested, the type combo and Y-size box are hidden rather than
	''' enabled. Labels 2 and 4 are shared by all rows, so any call sets their visibility. The other
	''' three boxes always follow i_enabled.
	''' </summary>
	Public Sub SetEnabled(ByRef i_idx As Short, ByRef i_enabled As Boolean)
		
		If SelectMcnKind = KeypadProtcol_Code Or SelectMcnKind = RodFeedDrive_Code Then
			Label7(2).Visible = False
			Label7(4).Visible = False
			HLDTypxCmb(i_idx).Visible = False
			HLDSzyxTxt(i_idx).Visible = False
		Else
			Label7(2).Visible = True
			Label7(4).Visible = True
			HLDTypxCmb(i_idx).Enabled = i_enabled
			HLDSzyxTxt(i_idx).Enabled = i_enabled
			HLDTypxCmb(i_idx).Visible = True
			HLDSzyxTxt(i_idx).Visible = True
		End If
		
		HLDSzxxTxt(i_idx).Enabled = i_enabled
		
		HLDPsxxTxt(i_idx).Enabled = i_enabled
		
		HLDPsyxTxt(i_idx).Enabled = i_enabled
	End Sub
	
	Private Sub HoldrForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		SetCaptions()
		
		Me.Dock = System.Windows.Forms.DockStyle.Fill
		
		FormLoadFlg = True
		
		' The wait cursor and Refresh let the form paint before the database read.
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		Me.Refresh()
		
		Call CreCmbsHOLDR()
		
		If GetCurDBHOLDR(SelectMcnk) Then
			NonDataLbl.Visible = False
			BasePicHoldr.Visible = True
			Call SetGlobalToGamenHOLDR()
		Else
			NonDataLbl.Visible = True
			BasePicHoldr.Visible = False
		End If
		
		' Cleared before SetUpControls, so any change events it raises count as user edits.
		FormLoadFlg = False
		
		Call SetUpControls(Me, EditMode)
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	
	Private Sub HLDPsxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HLDPsxxTxt.TextChanged
		Dim Index As Short = HLDPsxxTxt.GetIndex(eventSender)
		' Reformats with the same width and decimals (4, gl_keta) that DecimalFormat applies to
		' these columns in SetDBToGlobalHOLDR.
		Call Input2Num(HLDPsxxTxt(Index), 4, gl_keta, 0)
	End Sub
	Private Sub HLDPsxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HLDPsxxTxt.Enter
		Dim Index As Short = HLDPsxxTxt.GetIndex(eventSender)
		Call EventGotFocus(HLDPsxxTxt(Index), 2)
	End Sub
	Private Sub HLDPsxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles HLDPsxxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = HLDPsxxTxt.GetIndex(eventSender)
		
		TB_HOLDR_Touched = True
		
		' EventKeyPress may replace or zero KeyAscii. The result is written back, and zero marks
		' the key as handled so it is dropped.
		Call EventKeyPress(KeyAscii)
		
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub HLDPsyxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HLDPsyxTxt.TextChanged
		Dim Index As Short = HLDPsyxTxt.GetIndex(eventSender)
		Call Input2Num(HLDPsyxTxt(Index), 4, gl_keta, 0)
	End Sub
	Private Sub HLDPsyxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HLDPsyxTxt.Enter
		Dim Index As Short = HLDPsyxTxt.GetIndex(eventSender)
		Call EventGotFocus(HLDPsyxTxt(Index), 2)
	End Sub
	Private Sub HLDPsyxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles HLDPsyxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = HLDPsyxTxt.GetIndex(eventSender)
		
		TB_HOLDR_Touched = True
		
		Call EventKeyPress(KeyAscii)
		
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub HLDSzxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HLDSzxxTxt.TextChanged
		Dim Index As Short = HLDSzxxTxt.GetIndex(eventSender)
		Call Input2Num(HLDSzxxTxt(Index), 4, gl_keta, 0)
	End Sub
	Private Sub HLDSzxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HLDSzxxTxt.Enter
		Dim Index As Short = HLDSzxxTxt.GetIndex(eventSender)
		Call EventGotFocus(HLDSzxxTxt(Index), 2)
	End Sub
	Private Sub HLDSzxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles HLDSzxxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = HLDSzxxTxt.GetIndex(eventSender)
		
		TB_HOLDR_Touched = True
		
		Call EventKeyPress(KeyAscii)
		
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub HLDSzyxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HLDSzyxTxt.TextChanged
		Dim Index As Short = HLDSzyxTxt.GetIndex(eventSender)
		Call Input2Num(HLDSzyxTxt(Index), 4, gl_keta, 0)
	End Sub
	Private Sub HLDSzyxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HLDSzyxTxt.Enter
		Dim Index As Short = HLDSzyxTxt.GetIndex(eventSender)
		Call EventGotFocus(HLDSzyxTxt(Index), 2)
	End Sub
	Private Sub HLDSzyxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles HLDSzyxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = HLDSzyxTxt.GetIndex(eventSender)
		
		TB_HOLDR_Touched = True
		
		Call EventKeyPress(KeyAscii)
		
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub HLDTypxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HLDTypxCmb.SelectedIndexChanged
		Dim Index As Short = HLDTypxCmb.GetIndex(eventSender)
		
		If Not FormLoadFlg Then TB_HOLDR_Touched = True
		
		' Clearing the type empties the row's four numeric boxes.
		If Trim(HLDTypxCmb(Index).Text) = "" Then
			HLDSzxxTxt(Index).Text = ""
			HLDSzyxTxt(Index).Text = ""
			HLDPsxxTxt(Index).Text = ""
			HLDPsyxTxt(Index).Text = ""
		End If
	End Sub
	
	Sub CreCmbsHOLDR()
		Dim i As Short
		Dim j As Short
		
		' Rows 0 to 2 get identical lists from the 1-based table, so entry j lands at item j-1.
		For i = 0 To 2
			For j = 1 To HOLDRtypxTblCnt
				HLDTypxCmb(i).Items.Add((HOLDRtypxTbl(j).Data))
			Next j
		Next i
	End Sub
	
	Function GetCurDBHOLDR(ByRef i_mcnk As String) As Object
		' Errors do not stop execution. Success is judged from rdoErrors(0).SQLRetcode: only
		' OtherErr0 or OtherErr1 continue, and anything else shows the connect-failed message and
		' returns False.
		On Error Resume Next
		
		Dim i As Short
		
		GetCurDBHOLDR = True
		
		Dim sql As String
		' The trimmed key has single quotes doubled for the SQL literal. For example, AB'C becomes
		' 'AB''C'.
		sql = "select * from TB_HOLDR where HLDmcnk = '" & Replace(Trim(i_mcnk & Space(20)), "'", "''") & "' "
		HoldrRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = OtherErr0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = OtherErr1 Then
			'処理を継続
		Else
			ErrArgCnt = 0
			Call DspErrMsg(ConnectFaildMSG, ErrArgCnt, ErrArgTbl)
			GetCurDBHOLDR = False
			HoldrRS.Close()
			Exit Function
		End If
		
		' Each row is exposed through CurRS for SetDBToGlobalHOLDR. A zero count returns False,
		' and HoldrForm_Load then shows NonDataLbl.
		i = 0
		Do While Not HoldrRS.EOF
			
			CurRS = HoldrRS
			Call SetDBToGlobalHOLDR(i)
			i = i + 1
			
			HoldrRS.MoveNext()
			
		Loop 
		
		If i = 0 Then
			GetCurDBHOLDR = False
		End If
		HoldrRS.Close()
	End Function
	
	Sub SetDBToGlobalHOLDR(ByRef i_idx As Short)
		Dim idx As Short
		
		' The slot comes from the absolute value of HLDhnok minus one, so both 2 and -2 go to slot
		' 1. The sign is kept in gl_HLDhnok, and a non-negative value marks the row checked.
		idx = System.Math.Abs(CurRS.rdoColumns("HLDhnok").Value) - 1
		gl_HLDhnok(idx) = DecimalFormat(CurRS.rdoColumns("HLDhnok"), 1, 0)
		
		If MyVal(gl_HLDhnok(idx)) >= 0 Then
			gl_HoldrChk(idx) = True
		Else
			gl_HoldrChk(idx) = False
		End If
		
		gl_HLDtypx(idx) = DecimalFormat(CurRS.rdoColumns("HLDtypx"), 1, 0)
		' Size and position columns use width 4 with gl_keta decimals, while hnok and type use
		' width 1 with no decimals.
		gl_HLDszxx(idx) = DecimalFormat(CurRS.rdoColumns("HLDszxx"), 4, gl_keta)
		gl_HLDszyx(idx) = DecimalFormat(CurRS.rdoColumns("HLDszyx"), 4, gl_keta)
		gl_HLDpsxx(idx) = DecimalFormat(CurRS.rdoColumns("HLDpsxx"), 4, gl_keta)
		gl_HLDpsyx(idx) = DecimalFormat(CurRS.rdoColumns("HLDpsyx"), 4, gl_keta)
		
	End Sub
	
	Sub SetGlobalToGamenHOLDR()
		Dim idx As Short
		Dim i As Short
		Dim flg As Boolean
		
		For i = 0 To 2
			' Every row starts disabled. Rows whose derived slot is negative are skipped and stay
			' that way.
			Call SetEnabled(i, (False))
			' Slot i is shown at control index |hnok|-1, which equals i for rows stored by
			' SetDBToGlobalHOLDR.
			idx = System.Math.Abs(MyVal(gl_HLDhnok(i))) - 1
			If idx >= 0 Then
				If gl_HoldrChk(i) = True Then
					HoldrChk(idx).CheckState = System.Windows.Forms.CheckState.Checked
				Else
					HoldrChk(idx).CheckState = System.Windows.Forms.CheckState.Unchecked
				End If
				
				flg = gl_HoldrChk(i)
				' A blank or negative type leaves the combo unselected. Otherwise the type value
				' is used directly as the item position.
				If Trim(gl_HLDtypx(i)) = "" Or MyVal(gl_HLDtypx(i)) < 0 Then
					' Changing the selection here raises SelectedIndexChanged, but FormLoadFlg
					' keeps it from counting as an edit.
					HLDTypxCmb(idx).SelectedIndex = -1
				Else
					HLDTypxCmb(idx).SelectedIndex = MyVal(gl_HLDtypx(i))
				End If
				
				' The row is enabled only after the combo is set and before the texts are filled
				' in.
				Call SetEnabled(idx, flg)

                HLDSzxxTxt(idx).Text = gl_HLDszxx(i)
				HLDSzyxTxt(idx).Text = gl_HLDszyx(i)
				HLDPsxxTxt(idx).Text = gl_HLDpsxx(i)
				HLDPsyxTxt(idx).Text = gl_HLDpsyx(i)
			End If
		Next i
	End Sub
	''' <summary>
	''' The check state is kept as the sign of gl_HLDhnok at the control's index. Unchecking turns 2
	''' into -2 and checking restores 2, which matches how SetDBToGlobalHOLDR derives gl_HoldrChk
	''' from the sign.
	''' </summary>
	Private Sub HoldrChk_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HoldrChk.CheckStateChanged
		Dim Index As Short = HoldrChk.GetIndex(eventSender)
		
		Dim flg As Boolean
		
		If Not FormLoadFlg Then TB_HOLDR_Touched = True
		
		If HoldrChk(Index).CheckState = CheckState.Checked Then
            flg = True
            gl_HLDhnok(Index) = System.Math.Abs(CDbl(gl_HLDhnok(Index)))
		Else
            flg = False
            gl_HLDhnok(Index) = -System.Math.Abs(CDbl(gl_HLDhnok(Index)))
		End If
		
		gl_HoldrChk(Index) = flg
		Call SetEnabled(Index, flg)
	End Sub
End Class
