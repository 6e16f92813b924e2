' Keeps the main form's edit controls, menus, toolbar buttons and shape preview in step with the
' chosen shape code and the current selection, resets input fields, and runs the database checks
' that come before deletes and saves. Shape codes choose which controls are enabled and which
' picture is drawn. Menu state combines the active tab, the selected name and the user permission
' flags. Each database routine opens an RDO resultset on MasinfDB and treats SQLRetcode 0 or 1 as
' success; any other code shows message 32000. Several routines store their resultset in shared
' form fields such as DaiifRS and PunchRS, and most run under On Error Resume Next, so a failing
' statement is skipped rather than raised.
Option Strict Off

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Resizes the combo's window so its dropdown has room for every item, keeping its position and
	''' width. Left, top and width go to twips and back by dividing by TwipsPerPixel, so they end up
	''' in pixels again. Height uses the form's FontHeight, not the combo's: at FontHeight 12, each
	''' row is Int(18) = 18 pixels, so 5 items with a 21-pixel combo give 90 + 21 pixels plus the 2
	''' twips, which is about 111 pixels.
	''' </summary>
	Public Sub SetComboHeight(ByRef i_combo As System.Windows.Forms.ComboBox)
		
		Dim ret As Integer
		Dim ax As Integer
		Dim ay As Integer
		Dim awidth As Integer
		Dim aheight As Integer
		
		ret = 0
		
		ax = VB6.PixelsToTwipsX(i_combo.Left) / VB6.TwipsPerPixelX
		ay = VB6.PixelsToTwipsY(i_combo.Top) / VB6.TwipsPerPixelY
		awidth = VB6.PixelsToTwipsX(i_combo.Width) / VB6.TwipsPerPixelX
		
		aheight = (VB6.PixelsToTwipsY(Int(FontHeight * 1.5) * i_combo.Items.Count) + VB6.PixelsToTwipsY(i_combo.Height) + 2) / VB6.TwipsPerPixelY
		
		' The handle is passed as Int32, and the last argument 1 asks MoveWindow to repaint.
		ret = Module1.MoveWindow(i_combo.Handle.ToInt32(), ax, ay, awidth, aheight, 1)
		
	End Sub
	
	
	''' <summary>
	''' Shape 16 disables the whole PNH item group. Any other shape first enables the group, then
	''' turns off the controls that shape cannot use, so the result never depends on the previous
	''' shape.
	''' </summary>
	Public Sub SetEnableds(ByRef i_shape As Integer)
		
		If i_shape = 16 Then
			SetPNHItemsEnabled((False))
		Else
			SetPNHItemsEnabled((True))
			If i_shape = 15 Then
				TxtPNHxsgx.Enabled = False
				TxtPNHysgx.Enabled = False
			End If
			
			' VB's Or evaluates every test, which is harmless here. Shapes 10, 12, 13 and 15
			' disable this combo, and all other shapes enable it.
			If i_shape = 10 Or i_shape = 12 Or i_shape = 13 Or i_shape = 15 Then
				CmbPNHshasbcdx.Enabled = False
			Else
				CmbPNHshasbcdx.Enabled = True
			End If
			' The back colour changes with the enabled state, white when disabled and tinted when
			' enabled.
			If i_shape = 13 Then
				TxtPNHtlcmtx.Enabled = False
				TxtPNHtlcmtx.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
			Else
				TxtPNHtlcmtx.Enabled = True
				TxtPNHtlcmtx.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' Same rules as SetEnableds, but they are applied only while EditMode is 300. In any other
	''' mode the controls are left exactly as they are.
	''' </summary>
	Public Sub SetEnableds1(ByRef i_shape As Integer)
		
		If EditMode = 300 Then
			
			If i_shape = 16 Then
				SetPNHItemsEnabled((False))
			Else
				SetPNHItemsEnabled((True))
				If i_shape = 15 Then
					TxtPNHxsgx.Enabled = False
					TxtPNHysgx.Enabled = False
				End If
				
				If i_shape = 10 Or i_shape = 12 Or i_shape = 13 Or i_shape = 15 Then
					CmbPNHshasbcdx.Enabled = False
				Else
					CmbPNHshasbcdx.Enabled = True
				End If
				If i_shape = 13 Then
					TxtPNHtlcmtx.Enabled = False
					TxtPNHtlcmtx.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
				Else
					TxtPNHtlcmtx.Enabled = True
					TxtPNHtlcmtx.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
				End If
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' Tab 0 checks SelectTnmk and any other tab checks SelectDnmk. Add depends only on permission,
	''' while change, delete and both print items also need a non-blank selection.
	''' </summary>
	Public Sub SetMenuEnabled()
		
		Dim ii As Short
		
		If SSTab1.SelectedIndex = 0 Then
			'PNHTab
			E_Add.Enabled = UserCanAddFlg
			If Trim(SelectTnmk) = "" Then
				E_Chg.Enabled = False
				E_Del.Enabled = False
				F_PrintPrev.Enabled = False
				F_PrintOut.Enabled = False
			Else
				E_Chg.Enabled = UserCanChgFlg
				E_Del.Enabled = UserCanDelFlg
				F_PrintPrev.Enabled = UserCanPrtFlg
				F_PrintOut.Enabled = UserCanPrtFlg
			End If
		Else
			'DaiifTab
			E_Add.Enabled = UserCanAddFlg
			If Trim(SelectDnmk) = "" Then
				E_Chg.Enabled = False
				E_Del.Enabled = False
				F_PrintPrev.Enabled = False
				F_PrintOut.Enabled = False
			Else
				E_Chg.Enabled = UserCanChgFlg
				E_Del.Enabled = UserCanDelFlg
				F_PrintPrev.Enabled = UserCanPrtFlg
				F_PrintOut.Enabled = UserCanPrtFlg
			End If
		End If
		
		' Toolbar buttons 2, 3, 4 and 6 copy the menu states just set, so this must run after the
		' branch above. Print preview has no toolbar button mirrored here.
		Toolbar1.Buttons(CShort(2)).Enabled = E_Add.Enabled
		Toolbar1.Buttons(CShort(3)).Enabled = E_Chg.Enabled
		Toolbar1.Buttons(CShort(4)).Enabled = E_Del.Enabled
		Toolbar1.Buttons(CShort(6)).Enabled = F_PrintOut.Enabled
		
	End Sub
	
	''' <summary>
	''' Picks the preview picture for a shape code. Shapes 10, 12 and 15 draw a bitmap file, shape
	''' 13 draws KI detail, and all others take an image from ImageShapeList.
	''' </summary>
	Public Sub SetShapeImgPic(ByRef i_shapex As Short)
		On Error Resume Next
		Dim bitmap1 As System.Drawing.Image
		Dim PathName As String
		Dim IDInfoX As IndexKIInfoType
		Dim ii As Boolean
		
		If i_shapex = 10 Or i_shapex = 12 Or i_shapex = 15 Then
			
			' ボタン用ビットマップ
			PathName = GetBmpPath(SelectTnmk)
			' The bitmap is loaded, detached and disposed before DrawPic draws from the same path.
			' If the file is missing, Resume Next skips the failing lines.
			bitmap1 = System.Drawing.Image.FromFile(PathName)
			ShapeImg.Image = bitmap1
			
			ShapeImg.Image = Nothing
			bitmap1.Dispose()
			Call DrawPic(ShapeImg, PathName, &HFF00FF, 0)
		ElseIf i_shapex = 13 Then 
			ShapeImg.Image = Nothing
			ii = GetIndexKIDetail(SelectTnmk, IDInfoX)
			If ii = True Then
				' When GetIndexKIDetail finds details for SelectTnmk they are drawn; otherwise the
				' "KI" picture from ShapexImageList is shown.
				Call SetKIDspParam2(IDInfoX, ShapeImg)
				Call DrawKI(IDInfoX, ShapeImg)
			Else
				PathName = "KI"
				ShapeImg.Image = ShapexImageList.ListImages(PathName).Picture
			End If
		Else
			Select Case i_shapex
				Case 1 : PathName = "RO"
				Case 2 : PathName = "SQ"
				Case 3 : PathName = "OB"
				Case 4 : PathName = "RE"
				Case 5 : PathName = "NONE"
				Case 6 : PathName = "DD"
				Case 7 : PathName = "SD"
				Case 8 : PathName = "BR"
				Case 9 : PathName = "RR"
				Case 10 : PathName = "NONE"
				Case 11 : PathName = "TP"
				Case 12 : PathName = "NONE"
				Case 14 : PathName = "CR"
				Case 15 : PathName = "TR"
				Case 16 : PathName = "NONE"
				Case Else : PathName = "NONE"
			End Select
			' Every case above sets a non-blank PathName, so the image is always taken at index
			' i_shapex. An index outside the list raises an error that is not handled in this
			' method.
			If Trim(PathName) = "" Then
				ShapeImg.Image = ImageShapeList.Images(0)
			Else
				ShapeImg.Image = ImageShapeList.Images(i_shapex)
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' Returns the PNH detail fields to their defaults: numeric boxes get DecimalFormat of zero,
	''' and text boxes are emptied.
	''' </summary>
	Public Sub ClearOtherItems()
		Dim ii As Integer
		Dim T_ComboBoxFilter As String
		
		CmbPNHrszx.SelectedIndex = -1
		TxtPNHxsgx.Text = DecimalFormat(0, 3, gl_keta)
		TxtPNHysgx.Text = DecimalFormat(0, 3, gl_keta)
		If PNHysgxCmb.Items.Count > 0 Then
			' Index 1 is the second entry, so a non-empty list must hold at least two items.
			PNHysgxCmb.SelectedIndex = 1
		Else
			PNHysgxCmb.SelectedIndex = -1
		End If
		TxtPNHrsgx.Text = DecimalFormat(0, 3, gl_keta)
		TxtPNHaxspedx.Text = DecimalFormat(0, 1, 0)
		TxtPNHtlangx.Text = DecimalFormat(0, 3, gl_keta)
		TxtPNHvipmcdx.Text = ""
		TxtPNHsltnmx.Text = ""
		TxtPNHudclmcdx.Text = ""
		' GetUsesCmbIdxByDB finds the index for an empty value and returns it through ii, which is
		' reused for each of the four combos.
		Call GetUsesCmbIdxByDB(CmbPNHuses1x, "", ii)
		CmbPNHuses1x.SelectedIndex = ii
		Call GetUsesCmbIdxByDB(CmbPNHuses2x, "", ii)
		CmbPNHuses2x.SelectedIndex = ii
		Call GetUsesCmbIdxByDB(CmbPNHuses3x, "", ii)
		CmbPNHuses3x.SelectedIndex = ii
		Call GetUsesCmbIdxByDB(CmbPNHuses4x, "", ii)
		CmbPNHuses4x.SelectedIndex = ii
		If CmbPNHshasbcdx.Items.Count > 0 Then
			CmbPNHshasbcdx.SelectedIndex = 1
		Else
			CmbPNHshasbcdx.SelectedIndex = -1
		End If
		
		If CmbPNHkidx.Items.Count > 0 Then
			CmbPNHkidx.SelectedIndex = 0
		Else
			CmbPNHkidx.SelectedIndex = -1
		End If
		
		' Selecting the first radio button of each array clears the others in that group.
		OptPNHairbswx(0).Checked = True
		OptPNHectlswx(0).Checked = True
		TxtPNHtlcmtx.Text = ""
		TxtSPTprojhtx.Text = DecimalFormat(0, 3, gl_keta)
		
	End Sub
	
	''' <summary>
	''' Enables or disables, as one group, the size and angle labels and inputs that this method
	''' lists.
	''' </summary>
	Public Sub SetEnabledItems1(ByRef i_enabled As Boolean)
		
		PNHxsgxLbl.Enabled = i_enabled
		PNHysgxLbl.Enabled = i_enabled
		PNHysgxCmb.Enabled = i_enabled
		PNHrsgxLbl.Enabled = i_enabled
		TxtPNHrsgx.Enabled = i_enabled
		
		PNHtlangxLbl.Enabled = i_enabled
		TxtSPTprojhtx.Enabled = i_enabled
		
	End Sub
	
	''' <summary>
	''' Removes every TB_SPTOL row for the key, together with the file each row names. Returns False
	''' when the query or a row delete fails. Errors while deleting a file are passed over by Resume Next.
	''' </summary>
	Public Function DelSPTOL(ByRef i_tnmk As String) As Boolean
		Dim ii As Boolean
		Dim ix As String
		Dim foldname As New VB6.FixedLengthString(80)
		
		Dim WhereClause, SQLStatement As String
		
		ii = True
		
		Err.Clear()
		On Error Resume Next
		' A blank key leaves WhereClause empty, so the select, and therefore the delete loop,
		' covers every TB_SPTOL row.
		If Trim(i_tnmk) <> "" Then
			' Doubling single quotes keeps a quote inside the key from ending the SQL string.
			WhereClause = " where SPTtnmk = '" & Replace(Trim(i_tnmk), "'", "''") & "'"
		End If
		
		SQLStatement = "select * from TB_SPTOL " & WhereClause
		
		SptolRS = MasinfDB.OpenResultset(SQLStatement, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			ii = False
			DelSPTOL = ii
			Exit Function
		End If
		Do Until SptolRS.EOF
			
			' The column value is padded with 10 spaces, trimmed, and then stored in an
			' 80-character fixed string, which pads or cuts it to 80 characters.
			foldname.Value = Trim(SptolRS.rdoColumns("SPT2dfilenmx").Value & Space(10))
			If Trim(Dir(Trim(foldname.Value), vbNormal)) <> "" Then
				Call DeleteFile(foldname.Value)
			End If
			' Clearing Err just before Delete means only that row's delete can set the result to
			' False. File errors above do not affect it.
			Err.Clear()
			SptolRS.Delete()
			If Err.Number <> 0 Then ii = False
			SptolRS.MoveNext()
		Loop 
		SptolRS.Close()
		
		DelSPTOL = ii
		
	End Function
	
	''' <summary>
	''' Runs the save routine for the active tab. It returns False if that routine returns False and
	''' True otherwise, after clearing the first status panel.
	''' </summary>
	Public Function ApplyProc() As Boolean
		
		Dim ErrFlg As Boolean
		
		StatusBar1.Panels(1).Text = ""
		ErrFlg = True
		
		If SSTab1.SelectedIndex = 0 Then
			If PNHAppyProc = False Then GoTo ApplyProcError
		Else
			If DIFAppyProc = False Then GoTo ApplyProcError
		End If
		GoTo ApplyProcEnd
		
ApplyProcError: 
		
		ErrFlg = False
		
ApplyProcEnd: 
		
		ApplyProc = ErrFlg
	End Function
	
	''' <summary>
	''' Returns True only when the user answers Yes and, for a shape whose item data is 13, no
	''' TB_IDXST row names this entry. Style 36 is vbYesNo plus vbQuestion.
	''' </summary>
	Public Function AskBeforeDelDaiif(ByRef i_dnmk As String) As Boolean
		
		Err.Clear()
		On Error Resume Next
		
		AskBeforeDelDaiif = True
		
		ErrArgCnt = 1
		ErrArgTbl(0) = Trim(i_dnmk)
		Dim pono As String
		pono = GetErrMsg(30034, ErrLevel, ErrArgCnt, ErrArgTbl)
		Dim k As Short
		k = 36
		Dim g As String
		g = ""
		Dim HelpFile As String
		HelpFile = ""
		Dim HelpContextID As Short
		HelpContextID = 0
		Dim i As Short
		i = CShort(MsgBox(pono, k, g))
		
		If i = vbNo Then
			AskBeforeDelDaiif = False
			Exit Function
		ElseIf CmbDIFshapex.SelectedIndex >= 0 Then 
			
			If VB6.GetItemData(CmbDIFshapex, CmbDIFshapex.SelectedIndex) = 13 Then
				
				Dim sSOL As String
				sSOL = "select * from TB_IDXST(nolock) where IDSinmk = '" & Replace(Trim(i_dnmk), "'", "''") & "'"
				Dim IdxstRS As RDO.rdoResultset
				IdxstRS = MasinfDB.OpenResultset(sSOL, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
				If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
				Else
					ErrArgCnt = 0
					Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
					AskBeforeDelDaiif = False
					Exit Function
				End If
				
				' A matching index row blocks the delete: message 30038 is shown with style 16,
				' vbCritical, and the result becomes False.
				If IdxstRS.EOF = False Then
					IdxstRS.Close()
					ErrArgCnt = 1
					ErrArgTbl(0) = Trim(i_dnmk)
					pono = GetErrMsg(30038, ErrLevel, ErrArgCnt, ErrArgTbl)
					k = 16
					g = ""
					HelpFile = ""
					HelpContextID = 0
					Call MsgBox(pono, k, g)
					AskBeforeDelDaiif = False
				Else
					IdxstRS.Close()
				End If
			End If
		End If
		
	End Function
	
	''' <summary>
	''' Asks for confirmation with message 30035, then blocks the delete when index rows still refer
	''' to the name. Shape 16 checks TB_IDXTL (message 30037) and shape 13 checks TB_IDXST (message
	''' 30038).
	''' </summary>
	Public Function AskBeforeDelPunch(ByRef i_tnmk As String) As Boolean
		
		Dim pono As String
		Dim k, Mldsp As Short
		Dim g As String
		Dim HelpFile As String
		Dim HelpContextID As Short
		
		Err.Clear()
		On Error Resume Next
		
		AskBeforeDelPunch = True
		
		ErrArgCnt = 1
		ErrArgTbl(0) = Trim(i_tnmk)
		pono = GetErrMsg(30035, ErrLevel, ErrArgCnt, ErrArgTbl)
		
		k = 36
		g = ""
		
		HelpFile = ""
		HelpContextID = 0
		
		Mldsp = MsgBox(pono, k, g)
		If Mldsp = vbNo Then
			AskBeforeDelPunch = False
			Exit Function
		End If
		
		If SelectShapex = 16 Then
			
			Dim sTKSQL As String
			sTKSQL = "select * from TB_IDXTL(nolock) where IDTinmk = '" & Replace(Trim(i_tnmk), "'", "''") & "'"
			Dim IdxtlRS As RDO.rdoResultset
			IdxtlRS = MasinfDB.OpenResultset(sTKSQL, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
			If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			Else
				ErrArgCnt = 0
				Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				AskBeforeDelPunch = False
				Exit Function
			End If
			
			If IdxtlRS.EOF = False Then
				
				IdxtlRS.Close()
				
				ErrArgCnt = 1
				ErrArgTbl(0) = Trim(i_tnmk)
				pono = GetErrMsg(30037, ErrLevel, ErrArgCnt, ErrArgTbl)
				
				k = 16
				g = ""
				
				HelpFile = ""
				HelpContextID = 0
				
				Call MsgBox(pono, k, g)
				AskBeforeDelPunch = False
				Exit Function
			End If
			IdxtlRS.Close()
		End If
		
		If SelectShapex = 13 Then
			
			Dim sSOL As String
			sSOL = "select * from TB_IDXST(nolock) where IDSinmk = '" & Replace(Trim(i_tnmk), "'", "''") & "'"
			Dim IdxstRS As RDO.rdoResultset
			IdxstRS = MasinfDB.OpenResultset(sSOL, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
			If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			Else
				ErrArgCnt = 0
				Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				AskBeforeDelPunch = False
				Exit Function
			End If
			
			If IdxstRS.EOF = False Then
				
				IdxstRS.Close()
				
				ErrArgCnt = 1
				ErrArgTbl(0) = Trim(i_tnmk)
				pono = GetErrMsg(30038, ErrLevel, ErrArgCnt, ErrArgTbl)
				
				k = 16
				g = ""
				
				HelpFile = ""
				HelpContextID = 0
				
				Call MsgBox(pono, k, g)
				AskBeforeDelPunch = False
				Exit Function
			End If
			IdxstRS.Close()
			
		End If
		
	End Function
	
	''' <summary>
	''' Opens DaiifRS as a dynamic, lock-concurrency resultset. Modes 100 and 200 cover the whole
	''' table, and modes 300, 400 and 500 cover only the named row; any other mode leaves sSQL
	''' empty.
	''' </summary>
	Public Function ChkDaiifDBLock(ByRef i_mode As Short, ByRef i_dnmk As String) As Boolean
		
		Dim sSQL As String
		
		On Error Resume Next
		Err.Clear()
		
		If i_mode = 200 Or i_mode = 100 Then
			sSQL = "select * from TB_DAIIF"
		Else
			If i_mode = 300 Or i_mode = 400 Or i_mode = 500 Then
				sSQL = "select * from TB_DAIIF where DIFdnmk = '" & Replace(Trim(i_dnmk & Space(1)), "'", "''") & "'"
				
			End If
		End If
		
		DaiifRS = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			ChkDaiifDBLock = True
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			DaiifRS.Close()
			ChkDaiifDBLock = False
		End If
		
		' Mode 100 closes the resultset at once. Other modes leave DaiifRS open for the caller.
		If i_mode = 100 Then
			DaiifRS.Close()
		Else
		End If
		
	End Function
	
	''' <summary>
	''' Returns True when no TB_DAIIF row has this name. A duplicate or a failed query returns
	''' False.
	''' </summary>
	Public Function ChkDuplDnmk(ByRef i_dnmk As String) As Boolean
		Dim sSQL As String
		
		Dim ii As Boolean
		
		On Error Resume Next
		ii = True
		Err.Clear()
		sSQL = "select * from TB_DAIIF where DIFdnmk = '" & Replace(Trim(i_dnmk), "'", "''") & "'"
		DaiifRS = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			ChkDuplDnmk = False
			Exit Function
		End If
		
		If DaiifRS.EOF = False Then
			ii = False
		End If
		DaiifRS.Close()
		ChkDuplDnmk = ii
		
	End Function
	
	''' <summary>
	''' Returns True when no TB_PUNCH row has this name. If the query fails, End ends the whole
	''' application after the message.
	''' </summary>
	Public Function ChkDuplTnmk(ByRef i_tnmk As String) As Boolean
		
		Dim sSQL As String
		Dim ii As Boolean
		
		On Error Resume Next
		ii = True
		Err.Clear()
		sSQL = "select * from TB_PUNCH where PNHtnmk = '" & Replace(Trim(i_tnmk), "'", "''") & "'"
		PunchRS = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			End
		End If
		
		If PunchRS.EOF = False Then
			ii = False
		End If
		PunchRS.Close()
		ChkDuplTnmk = ii
		
	End Function
	
	''' <summary>
	''' DBToGamenSettingNow stays True for every reset below and drops to False only at the end.
	''' Passing True also clears the shape and name fields.
	''' </summary>
	Public Sub ClearBaseDIFSubItems(ByRef i_shape As Boolean)
		DBToGamenSettingNow = True
		If i_shape Then
			CmbDIFshapex.SelectedIndex = -1
			LblDIFdnmk.Text = ""
			TxtDIFdnmk.Text = ""
		End If
		
		CmbDIFrszx.SelectedIndex = -1
		TxtDIFxsgx.Text = DecimalFormat(0, 3, gl_keta)
		TxtDIFysgx.Text = DecimalFormat(0, 3, gl_keta)
		TxtDIFrsgx.Text = DecimalFormat(0, 3, gl_keta)
		TxtDIFangx.Text = DecimalFormat(0, 3, gl_keta)
		TxtDIFcmtx.Text = ""
		DBToGamenSettingNow = False
		
	End Sub
End Class
