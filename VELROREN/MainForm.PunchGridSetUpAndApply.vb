' Manages the punch (PNH) grid headers, the TB_SPTOL row behind a punch entry, and the form's
' events for the DIF grid, its search controls, printing, help, sizing and applying edits. Several
' flags tie the handlers together: DBToGamenSettingNow is set while code fills controls, so change
' handlers return early; TouchedFlg marks unsaved edits; EditMode (100, 200 and 300 appear here)
' decides whether a selected row loads details and which menus are enabled. SelectRowDIF,
' SelectDnmk and SelectTnmk hold the current rows and keys that CreDIFGrid, SetDBToInfDaiif and
' SetDBToInfPunch work from. Applying runs ApplyProc, then CommitProc, then opens a new
' transaction.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	'///////////////////////////////////////////////////////////////////////
	' Strings for Title of Grid PNH
	'///////////////////////////////////////////////////////////////////////
	
	Private Declare Sub PclShowVersion Lib "AsisVer.dll" (ByVal app_type As Integer, ByVal ipszVersionFileName As String)
	
	''' <summary>
	''' Rebuilds the combo from row i_shapex of ShasbcdxTbl, skipping blank entries. Each item keeps
	''' its table index as item data, so stored values are table slots, not list positions. Example:
	''' if only slots 0 and 3 hold text, the list has two items whose data are 0 and 3.
	''' </summary>
	Sub CmbPNHshasbcdxSet(ByRef i_shapex As Short)
		CmbPNHshasbcdx.Items.Clear()
		
		Dim tmp_shasbcdx As String
		Dim fig_flg, gusset_flg, LD_flg, sasaeru_flg As Boolean
		Dim WF_flg As Boolean
		Dim t_flg As Boolean
		Dim no_sasae_flg As Boolean
		Dim idx As Short
		
		fig_flg = False
		gusset_flg = False
		LD_flg = False
		sasaeru_flg = False
		WF_flg = False
		t_flg = False
		no_sasae_flg = False
		' Slots 0 through 10 give eleven possible entries per shape.
		For idx = 0 To 10 'インデックス番号
			tmp_shasbcdx = Trim(ShasbcdxTbl(i_shapex, idx))
			If tmp_shasbcdx <> "" Then
				CmbPNHshasbcdx.Items.Add(New VB6.ListBoxItem(tmp_shasbcdx, idx))
				Select Case i_shapex
					Case 1 'フ ィ ン
						fig_flg = True
					Case 3 'ガ ゼ ッ ト
						gusset_flg = True
					Case 4 'ロ ン グ ト
						LD_flg = True
					Case 9 '雁 木 鋼 桁
						sasaeru_flg = True
					Case 10, 12, 13 'Ｗ 形 鋼 ，内 曲 Ｗ 形 鋼, 外 曲 Ｗ 形 鋼
						WF_flg = True
					Case 11 'Ｔ 形 鋼
						t_flg = True
					Case 15 '指 定 無 し
						no_sasae_flg = True
				End Select
			End If
		Next idx
		
		' A flag is set only after an item is added, so SelectedIndex = 0 is never tried on an
		' empty list. For shape 3 and any shape not listed, nothing is preselected and the index
		' stays -1 after Clear.
		If fig_flg = True Or LD_flg = True Or sasaeru_flg = True Or WF_flg = True Or t_flg = True Or no_sasae_flg = True Then
			CmbPNHshasbcdx.SelectedIndex = 0
		End If
	End Sub
	
	''' <summary>
	''' Sets up 21 columns and fills header row 0 with a title and width per column. Column 0 gets a
	''' different fixed alignment from the others.
	''' </summary>
	Public Sub SetUpPNHGrid()
		Dim i As Short
		With PNHGrid
			.Cols = 21
			.set_FixedAlignment(0, 1)
			For i = 1 To .Cols - 1
				.set_FixedAlignment(i, 4)
			Next i
			
			'Size of Row is special
			For i = 0 To .Rows - 1
				' Applies only to rows that exist at this call; rows added later keep the grid's
				' default height.
				.set_RowHeight(i, 250)
			Next i
			
			' Title and width are set in pairs, and PHGridColWidth(n) belongs to column n, so the
			' array needs entries 0 through 20.
			.set_TextMatrix(0, 0, GRID_PNHTNMK_STR)
			.set_ColWidth(0, PHGridColWidth(0))
			.set_TextMatrix(0, 1, GRID_PNHSHAPEX_STR)
			.set_ColWidth(1, PHGridColWidth(1))
			.set_TextMatrix(0, 2, GRID_PNHRSZX_STR)
			.set_ColWidth(2, PHGridColWidth(2))
			.set_TextMatrix(0, 3, GRID_PNHXSGX_STR)
			.set_ColWidth(3, PHGridColWidth(3))
			.set_TextMatrix(0, 4, GRID_PNHYSGX_STR)
			.set_ColWidth(4, PHGridColWidth(4))
			.set_TextMatrix(0, 5, GRID_PNHRSGX_STR)
			.set_ColWidth(5, PHGridColWidth(5))
			.set_TextMatrix(0, 6, GRID_PNHTLANGX_STR)
			.set_ColWidth(6, PHGridColWidth(6))
			.set_TextMatrix(0, 7, GRID_PNHUSES1X_STR)
			.set_ColWidth(7, PHGridColWidth(7))
			.set_TextMatrix(0, 8, GRID_PNHUSES2X_STR)
			.set_ColWidth(8, PHGridColWidth(8))
			.set_TextMatrix(0, 9, GRID_PNHUSES3X_STR)
			.set_ColWidth(9, PHGridColWidth(9))
			.set_TextMatrix(0, 10, GRID_PNHUSES4X_STR)
			.set_ColWidth(10, PHGridColWidth(10))
			.set_TextMatrix(0, 11, GRID_PNHAIRBSWX_STR)
			.set_ColWidth(11, PHGridColWidth(11))
			.set_TextMatrix(0, 12, GRID_PNHSHASBCDX_STR)
			.set_ColWidth(12, PHGridColWidth(12))
			.set_TextMatrix(0, 13, GRID_PNHVIPMCDX_STR)
			.set_ColWidth(13, PHGridColWidth(13))
			.set_TextMatrix(0, 14, GRID_PNHSLTNMX_STR)
			.set_ColWidth(14, PHGridColWidth(14))
			.set_TextMatrix(0, 15, GRID_PNHECTLSWX_STR)
			.set_ColWidth(15, PHGridColWidth(15))
			.set_TextMatrix(0, 16, GRID_PNHAXSPEDX_STR)
			.set_ColWidth(16, PHGridColWidth(16))
			.set_TextMatrix(0, 17, GRID_PNHUDCLMCDX_STR)
			.set_ColWidth(17, PHGridColWidth(17))
			.set_TextMatrix(0, 18, GRID_PNHTBARCDX_STR)
			.set_ColWidth(18, PHGridColWidth(18))
			.set_TextMatrix(0, 19, GRID_PNHKIDX_STR)
			.set_ColWidth(19, PHGridColWidth(19))
			.set_TextMatrix(0, 20, GRID_PNHTLCMT_STR)
			.set_ColWidth(20, PHGridColWidth(20))
		End With
	End Sub
	
	''' <summary>
	''' Opens TB_SPTOL for the given key and applies i_mode: 500 deletes the first matching row, 300
	''' edits it, writing only the columns whose flag (i_cmt_f, i_se_f, i_pro_f) is True. Returns
	''' False when the open check fails, or when the delete (mode 500) or update (mode 300) raises
	''' an error, including an update with no matching row.
	''' </summary>
	Public Function UpdateSPTOL(ByRef i_mode As Short, ByRef i_tnmk As String, ByRef i_cmt_f As Boolean, ByRef i_se_f As Boolean, ByRef i_pro_f As Boolean) As Boolean
		' Errors do not stop the function; they are tested through Err.Number after the delete or
		' update.
		On Error Resume Next
		Err.Clear()
		
		Dim sqlstr As String
		Dim sqlconditionstr As String
		UpdateSPTOL = True 'Success
		
		' Mode 200 opens the whole table with no filter and changes nothing. The Update at the end
		' still runs, but its error is ignored because only mode 300 checks it.
		If i_mode = 200 Then
			sqlconditionstr = ""
		ElseIf i_mode = 300 Or i_mode = 500 Then
			' Quotes are doubled so a key containing an apostrophe stays inside the literal, e.g.
			' O'K becomes 'O''K'.
			sqlconditionstr = " where SPTtnmk = '" & Replace(Trim(i_tnmk), "'", "''") & "' "
		End If
		sqlstr = "select * from TB_SPTOL " & sqlconditionstr
		
		SptolRS = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		' Only the first rdoErrors entry is checked; a return code of 0 or 1 continues, anything
		' else shows message 32000 with no arguments.
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 _
		Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			'Process Continue
		Else
			ErrArgCnt = 0
			DspErrMsg(CInt(32000), ErrArgCnt, ErrArgTbl)
			UpdateSPTOL = False
			Exit Function
		End If
		
		' Clears errors left from opening, so only the delete or update decides the result.
		Err.Clear()
		If i_mode = 500 Then
			' EOF means no row matched; the delete is skipped and mode 500 still returns True.
			If SptolRS.EOF = False Then
				SptolRS.Delete()
			End If
			If Err.Number <> 0 Then UpdateSPTOL = False
		Else
			If i_mode = 200 Then
			ElseIf i_mode = 300 Then
				If SptolRS.EOF = False Then
					SptolRS.Edit()
					If i_cmt_f = True Then
						SptolRS.rdoColumns("SPTcommentx").Value = Trim(TxtPNHtlcmtx.Text)
					End If
					If i_se_f = True Then
						' Stores the item data of the selected PNHysgxCmb entry, not its displayed
						' text.
						SptolRS.rdoColumns("SPTseflgx").Value = GetItemData(PNHysgxCmb, PNHysgxCmb.SelectedIndex)
					End If
					If i_pro_f = True Then
						SptolRS.rdoColumns("SPTprojhtx").Value = MyVal(TxtSPTprojhtx.Text)
					End If
				End If
			End If
			SptolRS.Update()
			If i_mode = 300 And Err.Number <> 0 Then UpdateSPTOL = False
		End If
		' Any error raised by Close is swallowed by Resume Next.
		SptolRS.Close()
		
	End Function
	
	''' <summary>
	''' Marks the record as changed, unless code is filling controls.
	''' </summary>
	Private Sub CmbDIFrszx_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbDIFrszx.SelectedIndexChanged
		If DBToGamenSettingNow = True Then
			Exit Sub
		End If
		TouchedFlg = True
	End Sub
	
	''' <summary>
	''' A real selection (index 0 or more) also calls ClearBaseDIFSubItems(False); an index of -1
	''' only marks the change.
	''' </summary>
	Private Sub CmbDIFshapex_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbDIFshapex.SelectedIndexChanged
		If DBToGamenSettingNow = True Then
			Exit Sub
		End If
		TouchedFlg = True
		If CmbDIFshapex.SelectedIndex >= 0 Then
			'Yagou Chou
			ClearBaseDIFSubItems(False)
		End If
	End Sub
	
	''' <summary>
	''' Acts only in EditMode 300. Shape item data 16 disables all editable punch fields; 13 enables
	''' them except the comment box. SetPNHItemsEnabled keeps the key fields disabled either way.
	''' </summary>
	Private Sub CmbPNHshapex_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbPNHshapex.Leave
		If EditMode <> 300 Then
			Exit Sub
		End If
		If VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex) = 16 Then
			SetPNHItemsEnabled(False)
		Else
			SetPNHItemsEnabled(True)
			If VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex) = 13 Then
				TxtPNHtlcmtx.Enabled = False
			Else
				TxtPNHtlcmtx.Enabled = True
			End If
		End If
	End Sub
	
	''' <summary>
	''' Resets the three search controls while DBToGamenSettingNow is True, so their change handlers
	''' do not each rebuild the grid. The grid is then built once, and details load for the
	''' SelectDnmk already held.
	''' </summary>
	Private Sub DIFAllDspBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DIFAllDspBtn.Click
		'Wait Cursor !
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		StatusBar1.Panels(1).Text = ""
		'///////////////////////////////////////////////////////////////////////////////
		'Select All Record Display
		'///////////////////////////////////////////////////////////////////////////////
		DBToGamenSettingNow = True
		
		DIFSeaShapeCmb.SelectedIndex = 0
		DIFSeaRangeCmb.SelectedIndex = 0
		DIFSeaDnmkTxt.Text = ""
		DIFSeaDnmkTxt.Refresh()
		
		DBToGamenSettingNow = False
		
		'Grid Create
		CreDIFGrid()
		SetDBToInfDaiif(SelectDnmk)
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	
	''' <summary>
	''' Only a header row (Rows = 1) means there is nothing to select.
	''' </summary>
	Private Sub DIFGrid_EnterCell(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DIFGrid.EnterCell
		If DBToGamenSettingNow = True Then
			Exit Sub
		End If
		If DIFGrid.Rows = 1 Then
			Exit Sub
		End If
		
		'INPUT DATA CHECK
		Dim dummy_row As Short
		' The target row is saved before the save prompt and used after it.
		dummy_row = CShort(DIFGrid.Row)
		Dim msg_val As Short
		Dim prc_f As Boolean
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		
		'//////////////////////////////////////////////////////////////////////////////////////
		' 次コントロールにフォーカスを移すときはデータチェックを行なう
		'//////////////////////////////////////////////////////////////////////////////////////
		If EditMode <> 200 Then
			' The prompt appears only outside EditMode 200, when a record is shown and has unsaved
			' edits; message 30030 names that record.
			If Trim(LblDIFdnmk.Text) <> "" Then
				If TouchedFlg = True Then
					ErrArgCnt = 1
					ErrArgTbl(0) = Trim(LblDIFdnmk.Text)
					Dim ErrMsgStr As String = GetErrMsg(CInt(30030), ErrLevel, ErrArgCnt, ErrArgTbl)
					msg_val = MsgBox(ErrMsgStr, MsgBoxStyle.YesNo, "")
					If msg_val = MsgBoxResult.Yes Then
						prc_f = ApplyProc()
						' If applying fails, the previous row is highlighted again and the move is
						' abandoned, leaving TouchedFlg True.
						If prc_f = False Then
							'Reset
							DoGridSelected(DIFGrid, SelectRowDIF)
							GoTo ExitGrid
						End If
					ElseIf msg_val = MsgBoxResult.No Then
					End If
					'//////////////////////////////////////////////////////////////////////////////////////////
					' BugNo(26) : 変更,削除時応諾ボタンを押さなかった後,遷移を試みる場合,拒否機能がない.
					'//////////////////////////////////////////////////////////////////////////////////////////
					TouchedFlg = False
				End If
			End If
		End If
		
		SelectRowDIF = dummy_row
		' Row 0 is the header, so it maps to the first data row.
		If SelectRowDIF = 0 Then
			SelectRowDIF = 1
		End If
		'highlight selected row
		DoGridSelected(DIFGrid, SelectRowDIF)
		
		'//////////////////////////////////////////////////////////////////////////////////////
		' Set SelectDnmk
		'//////////////////////////////////////////////////////////////////////////////////////
		SelectDnmk = GetDnmkOnSelectedRow(SelectRowDIF)
		
		' A blank key disables change, delete and both print items. Toolbar buttons 3, 4 and 6
		' mirror change, delete and print-out; preview has no button here.
		If Trim(SelectDnmk) = "" Then
			'menu setting
			E_Chg.Enabled = False
			E_Del.Enabled = False
			F_PrintPrev.Enabled = False
			F_PrintOut.Enabled = False
			Toolbar1.Buttons(3S).Enabled = E_Chg.Enabled
			Toolbar1.Buttons(4S).Enabled = E_Del.Enabled
			Toolbar1.Buttons(6S).Enabled = F_PrintOut.Enabled
		Else
			' In EditMode 200 the row is only highlighted. Other modes load its details, and mode
			' 100 also enables menus from the user's permission flags.
			Select Case EditMode
				Case 200
					DoGridSelected(DIFGrid, SelectRowDIF)
				Case Else
					SetDBToInfDaiif(SelectDnmk)
					If EditMode = 100 Then
						'menu setting
						E_Chg.Enabled = UserCanChgFlg
						E_Del.Enabled = UserCanDelFlg
						F_PrintPrev.Enabled = UserCanPrtFlg
						F_PrintOut.Enabled = UserCanPrtFlg
						Toolbar1.Buttons(3S).Enabled = E_Chg.Enabled
						Toolbar1.Buttons(4S).Enabled = E_Del.Enabled
						Toolbar1.Buttons(6S).Enabled = F_PrintOut.Enabled
					End If
			End Select
		End If
ExitGrid: 
		
		'Normal Cursor !
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	
	Private Sub DIFSeaDnmkTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles DIFSeaDnmkTxt.KeyPress
		' Converts the key to upper case, e.g. 'a' (97) becomes 'A' (65).
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = Asc(UCase(Chr(KeyAscii)))
		' Enter rebuilds the grid, selects the first row and loads it unless EditMode is 200.
		If KeyAscii = 13 Then
			
			StatusBar1.Panels(1).Text = ""
			
			'Wait Cursor !
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			
			CreDIFGrid()
			
			SelectRowDIF = 1
			DoGridSelected(DIFGrid, SelectRowDIF)
			
			SelectDnmk = GetDnmkOnSelectedRow(SelectRowDIF)
			If EditMode <> 200 Then
				SetDBToInfDaiif(SelectDnmk)
			End If
			
			'Normal Cursor !
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		End If
		
		' Writes the upper-case character back so the box receives it. Handled is set only for
		' code 0, so Enter still reaches the box.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Ignored while code sets the control; otherwise rebuilds the grid, selects row 1 and loads it
	''' unless EditMode is 200.
	''' </summary>
	Private Sub DIFSeaRangeCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DIFSeaRangeCmb.SelectedIndexChanged
		If DBToGamenSettingNow = True Then
			Exit Sub
		End If
		
		StatusBar1.Panels(1).Text = ""
		
		'Wait Cursor !
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		
		CreDIFGrid()
		
		SelectRowDIF = 1
		DoGridSelected(DIFGrid, SelectRowDIF)
		
		SelectDnmk = GetDnmkOnSelectedRow(SelectRowDIF)
		If EditMode <> 200 Then
			SetDBToInfDaiif(SelectDnmk)
		End If
		
		'Normal Cursor !
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	
	''' <summary>
	''' Follows the same rebuild, select-first-row and load sequence as the range combo.
	''' </summary>
	Private Sub DIFSeaShapeCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DIFSeaShapeCmb.SelectedIndexChanged
		If DBToGamenSettingNow = True Then
			Exit Sub
		End If
		
		StatusBar1.Panels(1).Text = ""
		
		'Wait Cursor !
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		
		CreDIFGrid()
		
		SelectRowDIF = 1
		DoGridSelected(DIFGrid, SelectRowDIF)
		
		SelectDnmk = GetDnmkOnSelectedRow(SelectRowDIF)
		If EditMode <> 200 Then
			SetDBToInfDaiif(SelectDnmk)
		End If
		
		'Normal Cursor !
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	
	Public Sub F_PrintOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F_PrintOut.Click
		On Error GoTo HandlerF_PrintOut_Click
		Dim prc_f As Integer
		
		CommonDialog1Print.Reset()
		prc_f = CommonDialog1Print.ShowDialog()
		
		' Any result other than 1 from the dialog cancels printing.
		If prc_f <> 1 Then
			Exit Sub
		End If
		
		' Tab 0 prints the punch list and tab 1 the other list; any other tab prints nothing.
		If SSTab1.SelectedIndex = 0 Then
			PrintPunchList(1)
		ElseIf SSTab1.SelectedIndex = 1 Then
			PrintDaiList(1)
		End If
		
		Exit Sub
		
' Any error while printing ends here and is reported in a message box.
HandlerF_PrintOut_Click: 
		MsgBox(Err.Description, MsgBoxStyle.Critical, "")
	End Sub
	
	''' <summary>
	''' Passes 0 where printing passes 1. Any tab other than 0 previews the second list, while
	''' printing handles only tab 1.
	''' </summary>
	Public Sub F_PrintPrev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F_PrintPrev.Click
		If SSTab1.SelectedIndex = 0 Then
			PrintPunchList(0)
		Else
			PrintDaiList(0)
		End If
	End Sub
	
	Private Sub MainForm_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		' FormLoadFlg is cleared first, so this setup runs on the first activation only. Order:
		' punch details, DIF grid, DIF details, menus.
		If FormLoadFlg = True Then
			
			'Wait Cursor !
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			
			FormLoadFlg = False
			
			'Set First Records
			SetDBToInfPunch(SelectTnmk)
			
			'Grid Create
			CreDIFGrid()
			
			SetDBToInfDaiif(SelectDnmk)
			
			SetMenuEnabled()
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			
		End If
	End Sub
	
	Private Sub MainForm_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize
		
		' Any other resize, including maximize, is forced back to normal state at a fixed size
		' given in twips and converted to pixels.
		If Me.WindowState = System.Windows.Forms.FormWindowState.Minimized Then
			Exit Sub
		End If
		
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		
		' Setting the size raises Resize again, which reapplies the same values.
		Height = VB6.TwipsToPixelsY(9195)
		Width = VB6.TwipsToPixelsX(12765)
	End Sub
	
	Public Sub mnuHelpItem_topic_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpItem_topic.Click
		Dim hhcmd As String
		' ASISRootDir must end with a path separator for this to form a valid path. Process.Start
		' opens the file with its associated program, and there is no error handler here.
		hhcmd = ASISRootDir & "HELP\VELROREN.chm"
		System.Diagnostics.Process.Start(hhcmd)
	End Sub
	
	Public Sub mnuHelpItem_ver_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpItem_ver.Click
		' A missing DLL or a failing call is silently ignored.
		On Error Resume Next
		'--------------------------------------------------------------
		'Show Version Infomation by Common Module
		'--------------------------------------------------------------
		PclShowVersion(0, "")
	End Sub
	
	''' <summary>
	''' Resets the punch search controls without triggering their handlers, rebuilds the grid, then
	''' loads the key found at the already-held SelectRowPNH.
	''' </summary>
	Private Sub PNHAllDspBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PNHAllDspBtn.Click
		
		'Wait Cursor !
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		StatusBar1.Panels(1).Text = ""
		'//////////////////////////////////////////////////////////////////////////////////////////////////////
		'Select All Records Display
		'//////////////////////////////////////////////////////////////////////////////////////////////////////
		DBToGamenSettingNow = True
		
		PNHSeaShapeCmb.SelectedIndex = 0
		PNHSeaRangeCmb.SelectedIndex = 0
		PNHSeaTnmkTxt.Text = ""
		PNHSeaTnmkTxt.Refresh()
		
		DBToGamenSettingNow = False
		
		'-----------------------
		'Grid Create PNH
		'-----------------------
		CrePNHGrid()
		
		SelectTnmk = GetTnmkOnSelectedRow(SelectRowPNH)
		
		SetDBToInfPunch(SelectTnmk)
		
		'Normal Cursor !
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	
	Public Sub ApplyBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ApplyBtn.Click
		
		Dim prc_f As Boolean
		
		StatusBar1.Panels(1).Text = ""
		
		'Wait Cursor !
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		
		If TouchedFlg = True Then
			' ApplyClicked is set only when there are unsaved edits.
			ApplyClicked = True
		End If
		prc_f = ApplyProc()
		' On failure nothing is committed and no new transaction is begun.
		If prc_f = True Then
			
			'断面形状
			If EditMode = 300 Then
				If CmbPNHshapex.SelectedIndex >= 0 Then
					' In EditMode 300, reapplies control enabling for the saved shape's item data.
					SetEnableds(VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex))
				End If
			End If
			
			'DB Update
			CommitProc()
			If CommitErrMsg <> "" Then MsgBox(CommitErrMsg)
			'Load Form Operation
			MasinfDB.BeginTrans()
		End If
		
		'Normal Cursor !
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		
	End Sub
	
	''' <summary>
	''' The key fields (name, shape, rszx) are always disabled, whatever the argument; every other
	''' listed control follows i_enabled.
	''' </summary>
	Public Sub SetPNHItemsEnabled(ByRef i_enabled As Boolean)
		LblPNHtnmk.Enabled = False
		TxtPNHtnmk.Enabled = False
		CmbPNHshapex.Enabled = False
		CmbPNHrszx.Enabled = False
		TxtPNHxsgx.Enabled = i_enabled
		PNHysgxCmb.Enabled = i_enabled
		TxtPNHysgx.Enabled = i_enabled
		TxtPNHrsgx.Enabled = i_enabled
		TxtPNHtlangx.Enabled = i_enabled
		TxtPNHaxspedx.Enabled = i_enabled
		TxtPNHvipmcdx.Enabled = i_enabled
		TxtPNHsltnmx.Enabled = i_enabled
		TxtPNHudclmcdx.Enabled = i_enabled
		OptPNHairbswx(0).Enabled = i_enabled
		OptPNHairbswx(1).Enabled = i_enabled
		OptPNHectlswx(0).Enabled = i_enabled
		OptPNHectlswx(1).Enabled = i_enabled
		CmbPNHuses1x.Enabled = i_enabled
		CmbPNHuses2x.Enabled = i_enabled
		CmbPNHuses3x.Enabled = i_enabled
		CmbPNHuses4x.Enabled = i_enabled
		CmbPNHshasbcdx.Enabled = i_enabled
		CmbPNHkidx.Enabled = i_enabled
		TxtPNHtlcmtx.Enabled = i_enabled
		KanrenBtn.Enabled = i_enabled
		SituationBtn.Enabled = i_enabled
		TxtSPTprojhtx.Enabled = i_enabled
	End Sub
End Class
