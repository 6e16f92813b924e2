' Event handlers for the punch and DIF screens of MainForm. They validate and normalise keyboard
' input, record that the user edited something in TouchedFlg, and set the DoUpdateSPTOL flags that
' say whether the SPTOL values should also be written. A Enter in the search box rebuilds PNHGrid,
' selects its first row and, outside EditMode 200, loads that row into the edit controls.
' SetDBToInfSptol reads TB_SPTOL through MasinfDB for one key and fills TxtSPTprojhtx. Tab changes
' are allowed only in EditMode 100, and toolbar buttons reuse the menu handlers.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
#Region "Windows フォーム デザイナは生成されたコードを必要とします "
#End Region 
	
	''' <summary>
	''' Pressing Enter in the search box runs the search. Letters are upper-cased first, so the box
	''' only ever receives capitals.
	''' </summary>
	Private Sub PNHSeaTnmkTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PNHSeaTnmkTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = Asc(UCase(Chr(KeyAscii)))
		If KeyAscii = 13 Then
			' The status text is cleared before the search starts, and the wait cursor stays until
			' the whole reload below has finished.
			StatusBar1.Panels.Item(1).Text = ""
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			CrePNHGrid()
			
			' After the grid is rebuilt, row 1 is always selected. SelectRowPNH and SelectTnmk
			' keep that choice in shared form state for the other handlers.
			SelectRowPNH = 1
			DoGridSelected(PNHGrid, SelectRowPNH)
			SelectTnmk = GetTnmkOnSelectedRow(SelectRowPNH)
			' In EditMode 200 the edit controls are left as they are, and only the grid and the
			' selection change.
			If EditMode = 200 Then
			Else
				SetDBToInfPunch(SelectTnmk)
				' This check runs after SetDBToInfPunch, so it reads whatever the shape combo
				' holds once that call returns. It is skipped when no item is selected (index -1),
				' because GetItemData would need a valid index.
				If CmbPNHshapex.SelectedIndex >= 0 Then 
					SetEnableds1(VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex))
				End If				
			End If
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		End If
		 
		' The possibly upper-cased character is written back. A KeyAscii of 0 suppresses the
		' keystroke entirely.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	Private Sub PNHysgxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PNHysgxCmb.SelectedIndexChanged
		' While DBToGamenSettingNow is set, a selection change is ignored, so neither TouchedFlg
		' nor the update flag changes.
		If DBToGamenSettingNow Then Exit Sub
		TouchedFlg = True
		' The flag is reset on every user change. It becomes True only in EditMode 300 when the
		' selected shape's item data is 12, and any other shape leaves it False.
		DoUpdateSPTOLseflgx = False
		If EditMode = 300 Then
			If CmbPNHshapex.SelectedIndex >= 0 Then
				Select Case VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex)
					Case 12
						DoUpdateSPTOLseflgx = True
				End Select
			End If
		End If
	End Sub
	
	Private Sub SituationBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SituationBtn.Click
		' The form is shown modally, so this handler returns only after SituationForm closes.
		SituationForm.ShowDialog()
	End Sub
	
	Private Sub SSTab1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.SelectedIndexChanged
		' NewTab is Static, so it keeps the last tab that was accepted across calls, starting at
		' 0.
		Static NewTab As Short = 0
		
		' Outside EditMode 100 the user cannot switch tabs: the selection is set back to the
		' stored tab. In EditMode 100 the new tab is accepted, the menus are refreshed and the
		' index is remembered.
		If EditMode <> 100 Then
			SSTab1.SelectedIndex = NewTab
		Else
			StatusBar1.Panels.Item(1).Text = ""
			SetMenuEnabled()
			NewTab = SSTab1.SelectedIndex
		End If
	End Sub
	
	Private Sub Toolbar1_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As AxComctlLib.IToolbarEvents_ButtonClickEvent) Handles Toolbar1.ButtonClick
		Dim Button As String
		' Trim and UCase make the key match regardless of case or padding, so "add " still runs
		' ADD. Any key not listed here is ignored.
		Button = Trim(UCase(eventArgs.Button.Key))
		Select Case Button
			Case "ADD"
				' Toolbar buttons call the same Click handlers as the menu items, so both paths
				' behave identically.
				E_Add_Click(E_Add, New System.EventArgs())
			Case "CHG"
				E_Chg_Click(E_Chg, New System.EventArgs())
			Case "DEL"
				E_Del_Click(E_Del, New System.EventArgs())
			Case "PRT"
				F_PrintOut_Click(F_PrintOut, New System.EventArgs())
		End Select
	End Sub
	
	Public Sub CloseAllRS()
		' With Resume Next, a failure closing DaiifRS (for example, it is already closed) does not
		' stop PunchRS from being closed.
		On Error Resume Next

		DaiifRS.Close()
		PunchRS.Close()
	End Sub
	
	Private Sub TxtDIFangx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtDIFangx.TextChanged
		' The DIF numeric boxes all pass 3 and gl_keta to Input2Num on every text change. The code
		' boxes further down pass 0 in place of gl_keta.
		Call Input2Num(TxtDIFangx, 3, gl_keta, 0)
	End Sub
	
	Private Sub TxtDIFangx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtDIFangx.Enter
		Call EventGotFocus(TxtDIFangx, 2)
	End Sub
	
	Private Sub TxtDIFangx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtDIFangx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Each KeyPress handler sets TouchedFlg before EventKeyPress runs. If KeyAscii comes back
		' as 0, the key is marked handled and is never inserted.
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtDIFcmtx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtDIFcmtx.Enter
		Call EventGotFocus(TxtDIFcmtx, 2)
	End Sub
	
	Private Sub TxtDIFcmtx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtDIFcmtx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtDIFrsgx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtDIFrsgx.TextChanged
		Call Input2Num(TxtDIFrsgx, 3, gl_keta, 0)
	End Sub
	
	Private Sub TxtDIFrsgx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtDIFrsgx.Enter
		Call EventGotFocus(TxtDIFrsgx, 2)
	End Sub
	
	Private Sub TxtDIFrsgx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtDIFrsgx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtDIFdnmk_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtDIFdnmk.Enter
		Call EventGotFocus(TxtDIFdnmk, 1)
	End Sub
	
	Private Sub TxtDIFdnmk_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtDIFdnmk.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The name and key boxes (the ones whose Enter handlers pass 1 to EventGotFocus)
		' upper-case letters before validation. The numeric and comment boxes do not.
		KeyAscii = Asc(UCase(Chr(KeyAscii)))
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtDIFxsgx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtDIFxsgx.TextChanged
		Call Input2Num(TxtDIFxsgx, 3, gl_keta, 0)
	End Sub
	
	Private Sub TxtDIFxsgx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtDIFxsgx.Enter
		Call EventGotFocus(TxtDIFxsgx, 2)
	End Sub
	
	Private Sub TxtDIFxsgx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtDIFxsgx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtDIFysgx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtDIFysgx.TextChanged
		Call Input2Num(TxtDIFysgx, 3, gl_keta, 0)
	End Sub
	
	Private Sub TxtDIFysgx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtDIFysgx.Enter
		Call EventGotFocus(TxtDIFysgx, 2)
	End Sub
	
	Private Sub TxtDIFysgx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtDIFysgx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtPNHaxspedx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHaxspedx.TextChanged
		Call Input2Num(TxtPNHaxspedx, 1, gl_keta, 0)
		' After Input2Num, a value outside 0 to 4 shows error 33002, returns focus to the box and
		' resets the text to "1". For example, typing 5 gives MyVal 5 > 4, so the box becomes "1".
		' Setting the text runs this handler again, and 1 passes the check, so it does not loop.
		If MyVal(TxtPNHaxspedx.Text) > 4 Or MyVal(TxtPNHaxspedx.Text) < 0 Then
			Call DspErrMsg(33002, ErrArgCnt, ErrArgTbl)
			Call MySetFocus(TxtPNHaxspedx)
			TxtPNHaxspedx.Text = "1"
		End If
	End Sub
	
	Private Sub TxtPNHaxspedx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHaxspedx.Enter
		Call EventGotFocus(TxtPNHaxspedx, 2)
	End Sub
	
	Private Sub TxtPNHaxspedx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtPNHaxspedx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtPNHrsgx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHrsgx.TextChanged
		Call Input2Num(TxtPNHrsgx, 3, gl_keta, 0)
	End Sub
	
	Private Sub TxtPNHrsgx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHrsgx.Enter
		Call EventGotFocus(TxtPNHrsgx, 2)
	End Sub
	
	Private Sub TxtPNHrsgx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtPNHrsgx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtPNHsltnmx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHsltnmx.Enter
		Call EventGotFocus(TxtPNHsltnmx, 1)
	End Sub
	
	Private Sub TxtPNHsltnmx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtPNHsltnmx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = Asc(UCase(Chr(KeyAscii)))
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtPNHtlangx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHtlangx.TextChanged
		Call Input2Num(TxtPNHtlangx, 3, gl_keta, 0)
	End Sub
	
	Private Sub TxtPNHtlangx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHtlangx.Enter
		Call EventGotFocus(TxtPNHtlangx, 2)
	End Sub
	
	Private Sub TxtPNHtlangx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtPNHtlangx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtPNHtlcmtx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHtlcmtx.Enter
		Call EventGotFocus(TxtPNHtlcmtx, 2)
	End Sub
	
	Private Sub TxtPNHtlcmtx_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TxtPNHtlcmtx.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData divided by &H10000 keeps only the modifier bits, so Shift gives 1, Ctrl 2 and
		' Alt 4. KeyDown marks the box as touched even for keys such as Delete, which raise no
		' KeyPress.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		TouchedFlg = True
	End Sub
	
	Private Sub TxtPNHtlcmtx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtPNHtlcmtx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtPNHtlcmtx_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TxtPNHtlcmtx.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' The flag is recomputed on every key release, so it reflects only the latest state. It is
		' True only in EditMode 300 when the shape's item data is 10, 12 or 15.
		DoUpdateSPTOLcmtx = False
		If EditMode = 300 Then
			If CmbPNHshapex.SelectedIndex >= 0 Then
				Select Case VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex)
					Case 10, 12, 15
						DoUpdateSPTOLcmtx = True
				End Select
			End If
		End If
	End Sub
	
	Private Sub TxtPNHtnmk_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHtnmk.Enter
		Call EventGotFocus(TxtPNHtnmk, 1)
	End Sub
	
	Private Sub TxtPNHtnmk_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtPNHtnmk.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = Asc(UCase(Chr(KeyAscii)))
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtPNHudclmcdx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHudclmcdx.TextChanged
		' Unlike the other numeric boxes, the two code fields pass 0 to Input2Num where the others
		' pass gl_keta.
		Call Input2Num(TxtPNHudclmcdx, 3, 0, 0)
	End Sub
	
	Private Sub TxtPNHudclmcdx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHudclmcdx.Enter
		Call EventGotFocus(TxtPNHudclmcdx, 2)
	End Sub
	
	Private Sub TxtPNHudclmcdx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtPNHudclmcdx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtPNHvipmcdx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHvipmcdx.TextChanged
		Call Input2Num(TxtPNHvipmcdx, 3, 0, 0)
	End Sub
	
	Private Sub TxtPNHvipmcdx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHvipmcdx.Enter
		Call EventGotFocus(TxtPNHvipmcdx, 2)
	End Sub
	
	Private Sub TxtPNHvipmcdx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtPNHvipmcdx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtPNHxsgx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHxsgx.TextChanged
		Call Input2Num(TxtPNHxsgx, 3, gl_keta, 0)
	End Sub
	
	Private Sub TxtPNHxsgx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHxsgx.Enter
		Call EventGotFocus(TxtPNHxsgx, 2)
	End Sub
	
	Private Sub TxtPNHxsgx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtPNHxsgx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtPNHysgx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHysgx.TextChanged
		Call Input2Num(TxtPNHysgx, 3, gl_keta, 0)
	End Sub
	
	Private Sub TxtPNHysgx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtPNHysgx.Enter
		Call EventGotFocus(TxtPNHysgx, 2)
	End Sub
	
	Private Sub TxtPNHysgx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtPNHysgx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Public Sub V_Refresh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles V_Refresh.Click
		' A refresh is handled entirely by LatestProc.
		Call LatestProc()
	End Sub
	
	Private Sub MainForm_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
		Dim X As Integer
		' Each wheel event posts one &H115 (WM_VSCROLL) message, whatever the size of the delta.
		' wParam 0 scrolls up one line and 1 scrolls down one line. Tab 0 scrolls PNHGrid, and
		' every other tab scrolls DIFGrid.
		If e.Delta > 0 Then
			If Me.SSTab1.SelectedIndex = 0 Then
				X = PostMessage(Me.PNHGrid.hWnd, &H115, 0, 0)
			Else
				X = PostMessage(Me.DIFGrid.hWnd, &H115, 0, 0)
			End If
		Else
			If Me.SSTab1.SelectedIndex = 0 Then
				X = PostMessage(Me.PNHGrid.hWnd, &H115, 1, 0)
			Else
				X = PostMessage(Me.DIFGrid.hWnd, &H115, 1, 0)
			End If
		End If
		
	End Sub
	''' <summary>
	''' Fills TxtSPTprojhtx from the TB_SPTOL row whose SPTtnmk equals the trimmed key. The box ends
	''' empty when the key is blank, the query reports a failure, or no row matches.
	''' </summary>
	Public Sub SetDBToInfSptol(ByRef i_tnmk As String)
		Dim sql As String
		Dim wheres As String
		Dim SPTOLRS As RDO.rdoResultset
		' The box is cleared before anything else, so stale text from the previous key never
		' remains on an early exit.
		Me.TxtSPTprojhtx.Text = ""
		
		Err.Clear()
		On Error Resume Next

		If Trim(i_tnmk) = "" Then
			Me.TxtSPTprojhtx.Text = ""
			Exit Sub
		End If
		' Single quotes are doubled so the key stays inside the SQL literal. For example, O'B
		' becomes where SPTtnmk = 'O''B'.
		wheres = " where SPTtnmk = '" & Replace(Trim(i_tnmk), "'", "''") & "'"
		sql = "select * from TB_SPTOL " & wheres
		
		' The resultset is forward-only and read-only because only the first row is read.
		SPTOLRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		' An ODBC return code of 0 (success) or 1 (success with info) counts as success. Any other
		' code shows error 32000 and leaves the box empty.
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			Me.TxtSPTprojhtx.Text = ""
			Exit Sub
		End If
		If SPTOLRS.EOF Then
			Me.TxtSPTprojhtx.Text = ""
		Else
			' Only the first matching row is used. Its SPTprojhtx is formatted by DecimalFormat
			' with 3 and gl_keta, the same figures that Input2Num gets for this box.
			Me.TxtSPTprojhtx.Text = DecimalFormat(SPTOLRS.rdoColumns("SPTprojhtx"), 3, gl_keta)
		End If
		Call SPTOLRS.Close()
	End Sub
	
	Private Sub TxtSPTprojhtx_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtSPTprojhtx.Enter
		Call EventGotFocus(TxtSPTprojhtx, 2)
	End Sub
	
	Private Sub TxtSPTprojhtx_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtSPTprojhtx.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TouchedFlg = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtSPTprojhtx_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtSPTprojhtx.KeyUp
		' The flag is reset on each key release. It becomes True only in EditMode 300 when the
		' selected shape's item data is 12, the same rule the PNHysgxCmb handler applies.
		DoUpdateSPTOLprojhtx = False
		If EditMode = 300 Then
			If CmbPNHshapex.SelectedIndex >= 0 Then
				Select Case VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex)
					Case 12
						DoUpdateSPTOLprojhtx = True
				End Select
			End If
		End If
	End Sub
	
	Private Sub TxtSPTprojhtx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtSPTprojhtx.TextChanged
		' Input2Num also runs when SetDBToInfSptol writes the formatted value, not only when the
		' user types.
		Call Input2Num(TxtSPTprojhtx, 3, gl_keta, 0)
	End Sub
End Class
