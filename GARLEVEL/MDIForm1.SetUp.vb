' Writes a machine's holder and clamp slot data from global arrays back to the TB_HOLDR and
' TB_CLUMP tables, and prepares the MDI main form and its active child form for display or change
' mode. UpdateHOLDR and UpdateCLUMP follow one pattern: select rows by machine key, stop with a
' message unless the first RDO error code is 0 or 1, then by mode update matching slot rows,
' delete the selected rows or leave them alone. The opened resultset stays in the form-level
' HoldrRS or ClumpRS. SetUpMainFormControls sets buttons, mode label and menus by mode, then finds
' the child form named by CurFormName, applies its enabling rules, focuses one of its inputs and
' returns focus to the tree.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Saves holder slots 0 to 2 from the gl_HLD* arrays into the TB_HOLDR rows of key i_mcnk. Mode
	''' 200 reads the whole table and changes nothing. Mode 300 updates matching rows, mode 500
	''' deletes the key's rows, and any other mode only opens the key's rows. True is returned on
	''' every path except a failed return-code check.
	''' </summary>
	Public Function UpdateHOLDR(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		' Later errors are passed over, so a failing Edit, Delete or Update still lets the method
		' reach the True result.
		On Error Resume Next
		
		Dim index As Short
		Dim TableName As String
		Dim FieldName As String
		Dim SqlStr As String
		
		UpdateHOLDR = False
		
		TableName = "TB_HOLDR"
		
		FieldName = "HLDmcnk"
		
		If i_mode = 200 Then
			SqlStr = "select * from " & TableName
		Else
			' The key is trimmed and its quotes are doubled, so a key such as O'B becomes the
			' single literal 'O''B'.
			SqlStr = "select * from " & TableName & " where " & FieldName & _
				" = '" & VB.Replace(VB.Trim(i_mcnk & Space(1)), "'", "''") & "' "
		End If
		
		' The dynamic, concurrency-locked resultset lets the code below edit, delete and add rows
		' through it.
		HoldrRS = MasinfDB.OpenResultset(SqlStr, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		
		' Return codes 0 and 1 both count as success. Any other code shows the first error's text
		' and ends the call.
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			'OK!
		Else
			MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
			UpdateHOLDR = False
			Exit Function
		End If
		
		If i_mode = 200 Then
		Else
			If i_mode = 300 Then
				' An empty selection has nothing to update and counts as success.
				If HoldrRS.EOF Then
					UpdateHOLDR = True
					Exit Function
				End If
				
				' Each slot scans the whole selection from the first row. Only existing rows are
				' written, so a slot with no matching row adds nothing, and rows matching no slot
				' stay unchanged.
				For index = 0 To 2
					' The Exit Do after the inner scan makes this body run once per slot.
					Do While (True)
						HoldrRS.MoveFirst()
						Do While (Not HoldrRS.EOF)
							' Rows pair with a slot by absolute value. For example, stored 2 with
							' slot value 2 edits the row in place, while stored 2 with slot value
							' -2 deletes the row and adds a new row holding -2.
							If Math.Abs(HoldrRS.rdoColumns("HLDhnok").Value) = Math.Abs(MyVal(gl_HLDhnok(index))) Then
								If HoldrRS.rdoColumns("HLDhnok").Value = MyVal(gl_HLDhnok(index)) Then
									HoldrRS.Edit()
								Else
									HoldrRS.Delete()
									' The new row gets only the key here; both branches then fill
									' the slot columns, and Update commits either the edit or the
									' added row.
									Call HoldrRS.AddNew()
									HoldrRS.rdoColumns("HLDmcnk").Value = VB.Trim(i_mcnk)
								End If
								HoldrRS.rdoColumns("HLDhnok").Value = MyVal(gl_HLDhnok(index))
								HoldrRS.rdoColumns("HLDtypx").Value = MyVal(gl_HLDtypx(index))
								HoldrRS.rdoColumns("HLDszxx").Value = MyVal(gl_HLDszxx(index))
								HoldrRS.rdoColumns("HLDszyx").Value = MyVal(gl_HLDszyx(index))
								HoldrRS.rdoColumns("HLDpsxx").Value = MyVal(gl_HLDpsxx(index))
								HoldrRS.rdoColumns("HLDpsyx").Value = MyVal(gl_HLDpsyx(index))
								
								HoldrRS.Update()
							End If
							
							HoldrRS.MoveNext()
						Loop 
						Exit Do
					Loop 
				Next 
			ElseIf i_mode = 500 Then 
				' Each selected row is deleted in turn, and MoveNext steps on until EOF.
				Do While HoldrRS.EOF = False
					HoldrRS.Delete()
					HoldrRS.MoveNext()
				Loop 
			End If
		End If
		UpdateHOLDR = True
		
	End Function
	
	''' <summary>
	''' Follows the UpdateHOLDR pattern for TB_CLUMP. It uses eight slots from the gl_CLP* arrays,
	''' matches them on CLPpnok and writes thirteen columns for each matched row.
	''' </summary>
	Public Function UpdateCLUMP(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		On Error Resume Next
		
		Dim index As Short
		Dim TableName As String
		Dim FieldName As String
		Dim SqlStr As String
		
		UpdateCLUMP = False
		
		TableName = "TB_CLUMP"
		
		FieldName = "CLPmcnk"
		
		If i_mode = 200 Then
			SqlStr = "select * from " & TableName
		Else
			SqlStr = "select * from " & TableName & " where " & FieldName & _
				" = '" & VB.Replace(VB.Trim(i_mcnk & Space(1)), "'", "''") & "' "
		End If
		
		ClumpRS = MasinfDB.OpenResultset(SqlStr, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			'OK!
		Else
			MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
			UpdateCLUMP = False
			Exit Function
		End If
		
		If i_mode = 200 Then
		Else
			If i_mode = 300 Then
				If ClumpRS.EOF Then
					UpdateCLUMP = True
					Exit Function
				End If
				For index = 0 To 7
					' The Exit Do below makes this body run once for each of the eight slots.
					Do While (True)
						ClumpRS.MoveFirst()
						Do While (Not ClumpRS.EOF)
							' The absolute-value match and sign check work as in UpdateHOLDR: a
							' sign change replaces the row with a new one.
							If Math.Abs(ClumpRS.rdoColumns("CLPpnok").Value) = Math.Abs(MyVal(gl_CLPpnok(index))) Then
								If ClumpRS.rdoColumns("CLPpnok").Value = MyVal(gl_CLPpnok(index)) Then
									ClumpRS.Edit()
								Else
									ClumpRS.Delete()
									Call ClumpRS.AddNew()
									ClumpRS.rdoColumns("CLPmcnk").Value = VB.Trim(i_mcnk)
								End If
								ClumpRS.rdoColumns("CLPpnok").Value = MyVal(gl_CLPpnok(index))
								ClumpRS.rdoColumns("CLPcltx").Value = MyVal(gl_CLPcltx(index))
								ClumpRS.rdoColumns("CLPpsxx").Value = MyVal(gl_CLPpsxx(index))
								ClumpRS.rdoColumns("CLPpsyx").Value = MyVal(gl_CLPpsyx(index))
								ClumpRS.rdoColumns("CLPszxx").Value = MyVal(gl_CLPszxx(index))
								ClumpRS.rdoColumns("CLPszyx").Value = MyVal(gl_CLPszyx(index))
								ClumpRS.rdoColumns("CLPcoxx").Value = MyVal(gl_CLPcoxx(index))
								ClumpRS.rdoColumns("CLPcoyx").Value = MyVal(gl_CLPcoyx(index))
								ClumpRS.rdoColumns("CLPspox").Value = MyVal(gl_CLPspox(index))
								ClumpRS.rdoColumns("CLPssxx").Value = MyVal(gl_CLPssxx(index))
								ClumpRS.rdoColumns("CLPssyx").Value = MyVal(gl_CLPssyx(index))
								ClumpRS.rdoColumns("CLPdzxx").Value = MyVal(gl_CLPdzxx(index))
								ClumpRS.rdoColumns("CLPdzyx").Value = MyVal(gl_CLPdzyx(index))
								ClumpRS.Update()
							End If
							
							ClumpRS.MoveNext()
						Loop 
						Exit Do
					Loop 
				Next 
			ElseIf i_mode = 500 Then 
				' Deletes every row selected for the key.
				Do While ClumpRS.EOF = False
					ClumpRS.Delete()
					ClumpRS.MoveNext()
				Loop 
			End If
		End If
		UpdateCLUMP = True
		
	End Function
	
	''' <summary>
	''' The image list is loaded before it is attached, so the tree receives the images just read.
	''' Errors are passed over.
	''' </summary>
	Public Sub SetUpTreeView1()
		On Error Resume Next
		
		SetImageListFromFile()
		Me.TreeView_window.ImageList = ImageList_Tree
		
	End Sub
	
	''' <summary>
	''' Mode 100 is display, and modes 200 and 300 are change modes. Any other value gets the
	''' display label and buttons but the edit menus.
	''' </summary>
	Public Sub SetUpMainFormControls(ByRef i_mode As Short)
		Dim index As Short
		Dim adrs As Short
		Dim idx As Short
		
		If i_mode = 200 Or i_mode = 300 Then
			OkBtn.Visible = True
			CancelBtn.Visible = True
			ModeLbl.Text = MODE_STR_CHG
		Else
			OkBtn.Visible = False
			CancelBtn.Visible = False
			ModeLbl.Text = MODE_STR_DSP
		End If
		' Only mode 100 enables TreeView1Base; other modes leave its Enabled state as it was.
		If i_mode = 100 Then
			TreeView1Base.Enabled = True
			SetMenusStatusDsp()
		Else
			SetMenusStatusEdit()
		End If
		
		' With no form selected, the method stops before the child-form setup and the final tree
		' focus.
		If VB.Trim(CurFormName) = ITEM_NONE Then
			Exit Sub
		End If
		
		If VB.Trim(CurFormName) = ITEM_MACMT_INF Then
			' Enabling by machine kind runs before SetUpControls applies the mode.
			MacmtForm.SetEnabledByMctx(SelectMcnKind)
			Module1.SetUpControls(MacmtForm, i_mode)
			If i_mode = 200 Or i_mode = 300 Then
				MacmtForm.AddTimeBtn.Enabled = True
			End If
			Call MySetFocus(MacmtForm.OgxxTxt)
		ElseIf VB.Trim(CurFormName) = ITEM_LASHD_INF Then 
			Module1.SetUpControls(LashdForm, i_mode)
			Call MySetFocus(LashdForm.LASAxixTxt)
		ElseIf VB.Trim(CurFormName) = ITEM_LASHDOVS_INF Then 
			Module1.SetUpControls(OVSForm, i_mode)
			Call MySetFocus(OVSForm.Txt_InstallPos_X)
		ElseIf VB.Trim(CurFormName) = ITEM_LIBRA_INF Then 
			LibraForm.SetEnabledByMctx(SelectMcnKind)
			Module1.SetUpControls(LibraForm, i_mode)
			Call MySetFocus(LibraForm.SHAFTXOriginTxt)
		ElseIf VB.Trim(CurFormName) = ITEM_NC_INF Then 
			NCForm.SetEnabledByMctx(SelectMcnKind)
			Module1.SetUpControls(NCForm, i_mode)
			' Set after SetUpControls, so white is the color left on this box.
			NCForm.NCPNcnxTxt.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
			If NCForm.NCPUntxOpt(0).Checked = True Then
				Call MySetFocus(NCForm.NCPUntxOpt(0))
			Else
				Call MySetFocus(NCForm.NCPUntxOpt(1))
			End If
		ElseIf VB.Trim(CurFormName) = ITEM_CLUMP_INF Then 
			Module1.SetUpControls(ClumpForm, i_mode)
			' Each unchecked slot's number gives a zero-based address; a slot value of -3 gives
			' adrs 2. That address and the slot's gl_ClumpChk entry go to SetEnabled.
			For index = 0 To 7
				If ClumpForm.ClumpChk(index).CheckState = System.Windows.Forms.CheckState.Unchecked Then
					adrs = Math.Abs(MyVal(gl_CLPpnok(index))) - 1
					idx = gl_ClumpChk(index)
					Call ClumpForm.SetEnabled(adrs, idx)
				End If
			Next 
			' Focus goes to the first checked slot. If no slot is checked, no child control is
			' focused here.
			For index = 0 To 7
				If ClumpForm.ClumpChk(index).CheckState = System.Windows.Forms.CheckState.Checked Then
					Call MySetFocus(ClumpForm.CLPCltxCmb(index))
					Exit For
				End If
			Next 
		ElseIf VB.Trim(CurFormName) = ITEM_WSHOT_INF Then 
			Module1.SetUpControls(WshotForm, i_mode)
			' The shot form has two slots and follows the same unchecked-slot and
			' first-checked-focus steps.
			For index = 0 To 1
				If WshotForm.WshotChk(index).CheckState = System.Windows.Forms.CheckState.Unchecked Then
					adrs = Math.Abs(MyVal(gl_WSTwnok(index))) - 1
					idx = gl_WShotChk(index)
					Call WshotForm.SetEnabled(adrs, idx)
				End If
			Next 
			For index = 0 To 1
				If WshotForm.WshotChk(index).CheckState = System.Windows.Forms.CheckState.Checked Then
					Call MySetFocus(WshotForm.WSTSzxxTxt(index))
					Exit For
				End If
			Next 
		ElseIf VB.Trim(CurFormName) = ITEM_TAPIN_INF Then 
			Module1.SetUpControls(TapinForm, i_mode)
			' The tap form has eight slots handled the same way.
			For index = 0 To 7
				If TapinForm.TapinChk(index).CheckState = System.Windows.Forms.CheckState.Unchecked Then
					adrs = Math.Abs(MyVal(gl_TAPtnok(index))) - 1
					idx = gl_TapinChk(index)
					Call TapinForm.SetEnabled(adrs, idx)
				End If
			Next 
			For index = 0 To 7
				If TapinForm.TapinChk(index).CheckState = System.Windows.Forms.CheckState.Checked Then
					Call MySetFocus(TapinForm.TAPSizxTxt(index))
					Exit For
				End If
			Next 
		ElseIf VB.Trim(CurFormName) = ITEM_TAKEOUT_INF Then 
			' SetEnable runs before SetUpControls applies the mode.
			Call TakeOutForm.SetEnable()
			Module1.SetUpControls(TakeOutForm, i_mode)
			Call MySetFocus(TakeOutForm.Ad_std_xTxt)
		ElseIf VB.Trim(CurFormName) = ITEM_HOLDR_INF Or VB.Trim(CurFormName) = ITEM_REPOCYL_INF Then 
			Module1.SetUpControls(HoldrForm, i_mode)
			For index = 0 To 2
				If HoldrForm.HoldrChk(index).CheckState = System.Windows.Forms.CheckState.Unchecked Then
					adrs = Math.Abs(MyVal(gl_HLDhnok(index))) - 1
					idx = gl_HoldrChk(index)
					Call HoldrForm.SetEnabled(adrs, idx)
				End If
			Next 
			For index = 0 To 2
				If HoldrForm.HoldrChk(index).CheckState = System.Windows.Forms.CheckState.Checked Then
					Call MySetFocus(HoldrForm.HLDTypxCmb(index))
					Exit For
				End If
			Next 
		ElseIf VB.Trim(CurFormName) = ITEM_TRNPT_INF Then 
			Module1.SetUpControls(TrnptForm, i_mode)
			If TrnptForm.TRNFlgxOpt(0).Checked = True Then
				Call MySetFocus(TrnptForm.TRNFlgxOpt(0))
			Else
				Call MySetFocus(TrnptForm.TRNFlgxOpt(1))
			End If
		ElseIf VB.Trim(CurFormName) = ITEM_ZENGO_INF Then 
			Module1.SetUpControls(ZengoForm, i_mode)
			Call MySetFocus(ZengoForm.LULBbtxCmb)
		ElseIf VB.Trim(CurFormName) = ITEM_HASSINKI_INF Then 
			Module1.SetUpControls(HassinkiForm, i_mode)
			HassinkiForm.PLPPlnxTxt.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
			Call MySetFocus(HassinkiForm.PLPPkminxTxt)
		ElseIf VB.Trim(CurFormName) = ITEM_SETUDAN_INF Then 
			' Uses whichever MDI child is active and is skipped when there is none.
			If ActiveMdiChild IsNot Nothing Then Module1.SetUpControls((ActiveMdiChild), i_mode)
		End If
		
		' Runs after every branch, including when CurFormName matches none of the listed items.
		TreeView_window.Focus()
	End Sub
	
	''' <summary>
	''' Searches ImageList2, which is 1-based, for the first image whose trimmed key equals the
	''' trimmed i_mcnk. For example, keys "A" and "B" with i_mcnk " B " give 2. With no match the
	''' result is 5.
	''' </summary>
	Public Function GetImageList2Index(ByRef i_mcnk As String) As Short
		Dim index As Short
		
		GetImageList2Index = -1
		
		For index = 1 To ImageList2.ListImages.Count
			If VB.Trim(ImageList2.ListImages(index).Key) = VB.Trim(i_mcnk) Then
				GetImageList2Index = index
				Exit Function
			End If
		Next 
		GetImageList2Index = 5
	End Function
End Class
