' Keeps the MDI parent's menu and toolbar state, loads the tree icons, switches the visible child
' form and runs table-level query, edit and delete routines against MasinfDB. MenuEnabledSave
' copies the enabled flags of B_Add, B_Chg, B_Copy and B_Del into the Saved* fields, and
' MenuEnabledRevive writes them back and mirrors them onto toolbar buttons 2, 3, 4 and 6, so a
' save must come before a revive. ShowChildForm closes every sub form through UnloadAllSubForms
' before it opens the one named. Each Update* routine takes a mode: 200 selects the whole table,
' any other mode filters on the machine key, and 500 deletes the matched rows.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form

	
	''' <summary>
	''' Restores the four button states saved by MenuEnabledSave, then derives the toolbar from
	''' them, so menu and toolbar agree afterwards.
	''' </summary>
	Public Sub MenuEnabledRevive()

       B_Add.Enabled = SavedB_Add
       B_Chg.Enabled = SavedB_Chg
       B_Copy.Enabled = SavedB_Copy
       B_Del.Enabled = SavedB_Del

        ' Toolbar indices 2, 3, 4 and 6 pair with Add, Chg, Del and Copy, the same four that
        ' SetMenusStatusAllFalse disables.
        Toolbar1.Buttons.Item(2).Enabled = B_Add.Enabled
        Toolbar1.Buttons.Item(3).Enabled = B_Chg.Enabled
        Toolbar1.Buttons.Item(4).Enabled = B_Del.Enabled
        Toolbar1.Buttons.Item(6).Enabled = B_Copy.Enabled
		
	End Sub
	
	''' <summary>
	''' Snapshot taken before the buttons are changed elsewhere, for MenuEnabledRevive to restore
	''' later.
	''' </summary>
	Public Sub MenuEnabledSave()
		
		SavedB_Add = B_Add.Enabled
		SavedB_Chg = B_Chg.Enabled
		SavedB_Copy = B_Copy.Enabled
		SavedB_Del = B_Del.Enabled
		
	End Sub
	''' <summary>
	''' Loads nine bitmaps from the BITMAP folder under ASISRootDir in fixed order, each keyed by
	''' its own file name in ImageList_Tree. The first missing file ends the load, so images already
	''' added stay in the list and later ones are never added.
	''' </summary>
	Public Sub SetImageListFromFile()

        On Error GoTo L1
        Dim wRet As Short
        Dim FName As String

        wRet = 5
        FName = ASISRootDir + "BITMAP\NCTVIP.BMP"
        ' Dir returns an empty string when no matching file exists, so a missing bitmap jumps to
        ' the error report with FName still naming it.
        If Trim(Dir(FName, vbNormal)) = "" Then
            'エラー
            GoTo L1
        End If

        wRet = wRet + 1
        ImageList_Tree.Images.Add("NCTVIP.BMP", System.Drawing.Bitmap.FromStream(IO.File.OpenRead(FName)))

        FName = ASISRootDir + "BITMAP\APELIO.BMP"
        If Trim(Dir(FName, vbNormal)) = "" Then
            'エラー
            GoTo L1
        End If
        wRet = wRet + 1
        ImageList_Tree.Images.Add("APELIO.BMP", System.Drawing.Bitmap.FromStream(IO.File.OpenRead(FName)))

        FName = ASISRootDir + "BITMAP\LASER.BMP"
        If Trim(Dir(FName, vbNormal)) = "" Then
            'エラー
            GoTo L1
        End If
        wRet = wRet + 1
        ImageList_Tree.Images.Add("LASER.BMP", System.Drawing.Bitmap.FromStream(IO.File.OpenRead(FName)))

        FName = ASISRootDir + "BITMAP\WC_BEND.BMP"
        If Trim(Dir(FName, vbNormal)) = "" Then
            'エラー
            GoTo L1
        End If
        wRet = wRet + 1
        ImageList_Tree.Images.Add("WC_BEND.BMP", System.Drawing.Bitmap.FromStream(IO.File.OpenRead(FName)))

        FName = ASISRootDir + "BITMAP\ANOTHER.BMP"
        If Trim(Dir(FName, vbNormal)) = "" Then
            'エラー
            GoTo L1
        End If
        wRet = wRet + 1
        ImageList_Tree.Images.Add("ANOTHER.BMP", System.Drawing.Bitmap.FromStream(IO.File.OpenRead(FName)))

        FName = ASISRootDir + "BITMAP\ANOTHER2.BMP"
        If Trim(Dir(FName, vbNormal)) = "" Then
            'エラー
            GoTo L1
        End If
        wRet = wRet + 1
        ImageList_Tree.Images.Add("ANOTHER2.BMP", System.Drawing.Bitmap.FromStream(IO.File.OpenRead(FName)))

        FName = ASISRootDir + "BITMAP\Punch-PDL-S.bmp"
        If Trim(Dir(FName, vbNormal)) = "" Then
            'エラー
            GoTo L1
        End If
        wRet = wRet + 1
        ImageList_Tree.Images.Add("Punch-PDL-S.bmp", System.Drawing.Bitmap.FromStream(IO.File.OpenRead(FName)))

        FName = ASISRootDir + "BITMAP\Combination-PDL-S.bmp"
        If Trim(Dir(FName, vbNormal)) = "" Then
            'エラー
            GoTo L1
        End If
        wRet = wRet + 1
        ImageList_Tree.Images.Add("Combination-PDL-S.bmp", System.Drawing.Bitmap.FromStream(IO.File.OpenRead(FName)))

        FName = ASISRootDir + "BITMAP\Laser-PDL-S.bmp"
        If Trim(Dir(FName, vbNormal)) = "" Then
            'エラー
            GoTo L1
        End If
        wRet = wRet + 1
        ImageList_Tree.Images.Add("Laser-PDL-S.bmp", System.Drawing.Bitmap.FromStream(IO.File.OpenRead(FName)))

        ' Leaves before the label so a full load reports no error.
        Exit Sub

' FName still holds the file that failed, so the message names it. Runtime errors from FromStream
' also land here.
L1:
        'ファイルがオープンできない場合
        ErrArgCnt = 1
        ErrArgTbl(0) = Trim(FName)
        ' Message 30052 receives one argument, the trimmed path in slot 0 of ErrArgTbl.
        Call DspErrMsg(30052, ErrArgCnt, ErrArgTbl)
	End Sub
		
	''' <summary>
	''' Disables the three top menus and the same four toolbar buttons that MenuEnabledRevive
	''' restores. B_Add and the other buttons and the Saved* fields are untouched, so a later revive
	''' re-enables the toolbar from those states.
	''' </summary>
	Public Sub SetMenusStatusAllFalse()
		
		' MENU/FILE
		M_File.Enabled = False
		' MENU/DISPLAY
		M_Display.Enabled = False
		' MENU/HELP
		M_Help.Enabled = False
		
		' Buttons/DISPLAY
        Toolbar1.Buttons.Item(2).Enabled = False
        Toolbar1.Buttons.Item(3).Enabled = False
        Toolbar1.Buttons.Item(4).Enabled = False
        Toolbar1.Buttons.Item(6).Enabled = False

	End Sub
	
    ''' <summary>
    ''' Closes all sub forms first so at most one is open, then compares the trimmed name against
    ''' each item constant. ITEM_NONE, ITEM_SINGLE_HEAD_INF and any unmatched name leave no child
    ''' form open. ITEM_REPOCYL_INF and ITEM_HOLDR_INF both show HoldrForm. The L_SHA, IJP and MJC
    ''' items call dialog routines with SelectMcnk instead of showing a form.
    ''' </summary>
    Public Sub ShowChildForm(ByRef i_form_name As String)

        Err.Clear()

        Call UnloadAllSubForms()

        If Trim(i_form_name) = ITEM_NONE Then
            'nop
            '(DO NOTHING)
        ElseIf Trim(i_form_name) = ITEM_MACMT_INF Then
            Call MacmtForm.Show()
        ElseIf Trim(i_form_name) = ITEM_LASHD_INF Then
            Call LashdForm.Show()
        ElseIf Trim(i_form_name) = ITEM_LASHDOVS_INF Then
            Call OVSForm.Show()
        ElseIf Trim(i_form_name) = ITEM_LIBRA_INF Then
            Call LibraForm.Show()
        ElseIf Trim(i_form_name) = ITEM_SINGLE_HEAD_INF Then
            'nop
        ElseIf Trim(i_form_name) = ITEM_L_SHA_INF Then
            Call BrirevanL_SharePrmDlg(SelectMcnk, SelectMcnKind)
        ElseIf Trim(i_form_name) = ITEM_REPOCYL_INF Then
            Call HoldrForm.Show()
        ElseIf Trim(i_form_name) = ITEM_NC_INF Then
            Call NCForm.Show()
        ElseIf Trim(i_form_name) = ITEM_CLUMP_INF Then
            Call ClumpForm.Show()
        ElseIf Trim(i_form_name) = ITEM_WSHOT_INF Then
            Call WshotForm.Show()
        ElseIf Trim(i_form_name) = ITEM_TAPIN_INF Then
            Call TapinForm.Show()
        ElseIf Trim(i_form_name) = ITEM_TAKEOUT_INF Then
            Call TakeOutForm.Show()
        ElseIf Trim(i_form_name) = ITEM_HOLDR_INF Then
            Call HoldrForm.Show()
        ElseIf Trim(i_form_name) = ITEM_TRNPT_INF Then
            Call TrnptForm.Show()
        ElseIf Trim(i_form_name) = ITEM_IJP_INF Then
            Call SMmIjpInfDlg(SelectMcnk)
        ElseIf Trim(i_form_name) = ITEM_MJC_INF Then
            Call SMmMjcInfDlg(SelectMcnk)
        ElseIf Trim(i_form_name) = ITEM_ZENGO_INF Then
            Call ZengoForm.Show()
        ElseIf Trim(i_form_name) = ITEM_HASSINKI_INF Then
            Call HassinkiForm.Show()
        ElseIf Trim(i_form_name) = ITEM_SETUDAN_INF Then
            ' The Setudan branch resets SelectSetudanLascrmk and records which list is selected
            ' before the form is shown.
            SelectSetudanLascrmk = ""
            WhichListSelected = SetudanForm.AriLst.Name
            'ï·ífâÒêîÇ™ëΩÇ∑Ç¨ÇÈ
            'NCì«çûÇÃï\é¶êßå‰
            If SelectMcnNCType = 40 Or _
                SelectMcnNCType = 41 Or _
                SelectMcnNCType = 1101 Or _
                SelectMcnNCType = 1102 Or _
                SelectMcnNCType = 1103 Or _
                SelectMcnNCType = 1201 Or _
                SelectMcnNCType = 1202 Or _
                SelectMcnNCType = 1203 Or _
                11000 <= SelectMcnNCType And SelectMcnNCType <= 13999 Or _
                24000 <= SelectMcnNCType And SelectMcnNCType <= 29999 Then
                ' Reached for NC types 40, 41, 1101–1103 and 1201–1203, or any value from 11000 to
                ' 13999 or from 24000 to 29999. And binds tighter than Or, so each range test is
                ' one unit: 12500 shows both buttons and 20000 hides them.
                SetudanForm.NCReadBtn.Visible = True
                SetudanForm.LaserPiasBtn.Visible = True
            Else
                SetudanForm.NCReadBtn.Visible = False
                SetudanForm.LaserPiasBtn.Visible = False
            End If
            ' Button visibility is set before Show, so the form first appears with the right
            ' buttons.
            Call SetudanForm.Show()
        End If

    End Sub
	
	Public Sub UnloadAllSubForms()
		
        ' A failure closing one form must not stop the remaining forms from closing. A form not loaded
        ' is left alone (reading its default instance would create it), as Unload left it in VB6.
        On Error Resume Next

        If MacmtForm IsNot Nothing Then MacmtForm.Close()
        If LibraForm IsNot Nothing Then LibraForm.Close()
        If LashdForm IsNot Nothing Then LashdForm.Close()
        If HassinkiForm IsNot Nothing Then HassinkiForm.Close()
        If NCForm IsNot Nothing Then NCForm.Close()
        If ClumpForm IsNot Nothing Then ClumpForm.Close()
        If WshotForm IsNot Nothing Then WshotForm.Close()
        If TakeOutForm IsNot Nothing Then TakeOutForm.Close()
        ' Also closes forms that ShowChildForm never opens directly, such as the pad, rail, sensor
        ' and sub-punch forms and SetuChildrenForm.
        If PadInfForm IsNot Nothing Then PadInfForm.Close()
        If RailInfForm IsNot Nothing Then RailInfForm.Close()
        If SensorInfForm IsNot Nothing Then SensorInfForm.Close()
        If SubPunchInfForm IsNot Nothing Then SubPunchInfForm.Close()
        If TapinForm IsNot Nothing Then TapinForm.Close()
        If HoldrForm IsNot Nothing Then HoldrForm.Close()
        If TrnptForm IsNot Nothing Then TrnptForm.Close()
        If ZengoForm IsNot Nothing Then ZengoForm.Close()
        If SetudanForm IsNot Nothing Then SetudanForm.Close()
        If SetuChildrenForm IsNot Nothing Then SetuChildrenForm.Close()
        If OVSForm IsNot Nothing Then OVSForm.Close()

    End Sub
	
    ''' <summary>
    ''' Returns True once the query and, in mode 500, every delete succeeded.
    ''' </summary>
    Public Function UpdateNCTIM(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean

        On Error Resume Next
        Dim strSQL As String
        Dim Onmk As String
        Dim TableName As String

        ' Stays False on every early exit; it only becomes True at the end.
        UpdateNCTIM = False
        TableName = "TB_NCTIM"
        Onmk = "NCTmcnk"

        If (i_mode = 200) Then
            strSQL = "select * from " & TableName
        Else
            ' Appending a space and trimming turns Nothing into an empty key. Doubling quotes
            ' keeps the literal intact, so the key O'K becomes 'O''K'.
            strSQL = "select * from " & TableName & " where " & Onmk & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "'"
        End If

        ' A dynamic, concurrency-locked resultset allows rows to be deleted through it. It is
        ' stored in the shared NctimRS field rather than a local.
        NctimRS = MasinfDB.OpenResultset(strSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, _
                                                RDO.LockTypeConstants.rdConcurLock)

        ' Only the first rdoErrors entry is checked. Following ODBC codes, 0 is success and 1 is
        ' success with info, and anything else is shown and fails.
        If (RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0) Or _
           (RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1) Then
            'nop
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors.Item(0).Description)
            UpdateNCTIM = False
            Exit Function
        End If
        ' Clears errors from opening so that the check at the end reflects only the update step.
        Err.Clear()

        ' UPDATE RECORD
        If (i_mode = 200) Then
            'nop
        ElseIf (i_mode = 300) Then
            'nop
        ElseIf (i_mode = 500) Then
            ' Mode 500 deletes every matched row one by one. Under Resume Next a failing Delete
            ' does not stop the loop, but it leaves Err set, so the function returns False.
            Do While Not NctimRS.EOF
                NctimRS.Delete()
                NctimRS.MoveNext()
            Loop
        End If

        ' Modes 200, 300 and other modes touch no rows, so they return True whenever the query
        ' succeeded.
        If Err.Number = 0 Then
            UpdateNCTIM = True
        End If
        Exit Function

    End Function
	
	''' <summary>
	''' Same flow as UpdateNCTIM, applied to TB_PLTIM keyed on PLTmcnk and kept in the shared
	''' PltimRS field.
	''' </summary>
	Public Function UpdatePLTIM(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		
        On Error Resume Next
		
		Dim strSQL As String
		Dim Onmk As String
		Dim TableName As String

        UpdatePLTIM = False
        TableName = "TB_PLTIM"
        Onmk = "PLTmcnk"

        If (i_mode = 200) Then
            strSQL = "select * from " & TableName
        Else
            strSQL = "select * from " & TableName & " where " & Onmk & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "'"
        End If

        PltimRS = MasinfDB.OpenResultset(strSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, _
                                                RDO.LockTypeConstants.rdConcurLock)

        ' Same success codes, 0 or 1, as in UpdateNCTIM.
        If (RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0) Or _
           (RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1) Then
            'nop
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors.Item(0).Description)
            UpdatePLTIM = False
            Exit Function
        End If
        Err.Clear()

        ' UPDATE RECORD
        If (i_mode = 200) Then
            'nop
        ElseIf (i_mode = 300) Then
            'nop
        ElseIf (i_mode = 500) Then
            ' Mode 500 deletes every matched row. Any error raised here makes the result False.
            Do While Not PltimRS.EOF
                PltimRS.Delete()
                PltimRS.MoveNext()
            Loop
        End If

        If Err.Number = 0 Then
            UpdatePLTIM = True
        End If
		Exit Function
		
	End Function
	
	Public Function UpdatePXBOX(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		
        ' Returns True for every mode and key without touching the database, so callers always see
        ' success.
        UpdatePXBOX = True
		Exit Function
		
	End Function
	
	Public Function UpdatePXLNE(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		
        ' Returns True unconditionally, as UpdatePXBOX does.
        UpdatePXLNE = True
		Exit Function
		
	End Function
	
	Public Function UpdatePXMAC(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		
		' Returns True unconditionally, as UpdatePXBOX does.
		UpdatePXMAC = True
		Exit Function
		
	End Function

    ''' <summary>
    ''' Works on TB_LB_MACHINE through a local resultset that is closed on each exit path after
    ''' opening. Mode 300 writes values from LibraForm into the matched row, so that form's fields
    ''' must hold the values to save.
    ''' </summary>
    Public Function UpdateTB_LB_MACHINE(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean

        On Error Resume Next

        Dim strSQL As String
        Dim Onmk As String
        Dim TableName As String
        Dim rs As RDO.rdoResultset

        UpdateTB_LB_MACHINE = False
        TableName = "TB_LB_MACHINE"
        Onmk = "Mac_name"
        ' CHECK RECORD
        If (i_mode = 200) Then
            strSQL = "select * from " & TableName
        Else
            ' Filters on Mac_name, with the key prepared as in UpdateNCTIM.
            strSQL = "select * from " & TableName & " where " & Onmk & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
        End If

        rs = MasinfDB.OpenResultset(strSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, _
                                            RDO.LockTypeConstants.rdConcurLock)

        If (RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0) Or _
           (RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1) Then
            'nop
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors.Item(0).Description)
            UpdateTB_LB_MACHINE = False
            ' Closes the local resultset before leaving on a failed query.
            rs.Close()
            Exit Function
        End If

        Err.Clear()
        ' UPDATE RECORD
        If (i_mode = 200) Then
            'nop
        ElseIf (i_mode = 300) Then
            ' Editing with no matching row fails without changing the table.
            If (rs.EOF) Then
                UpdateTB_LB_MACHINE = False
                rs.Close()
                Exit Function
            End If

            ' Edit opens the current (first matched) row for changes, and Update below commits all
            ' the column assignments together.
            rs.Edit()

            rs.rdoColumns.Item("CL_T_Width").Value = MyVal(LibraForm.MCN_CL_T_WidthTxt.Text)
            rs.rdoColumns.Item("CL_B_Width").Value = MyVal(LibraForm.MCN_CL_B_WidthTxt.Text)

            rs.rdoColumns.Item("CL_Gen_Fix").Value = MyVal(LibraForm.MCN_CL_GenFixTxt.Text)
            rs.rdoColumns.Item("CL_Gen_Sld").Value = MyVal(LibraForm.MCN_CL_GenSldTxt.Text)

            rs.rdoColumns.Item("Spare_CL_Dist").Value = MyVal(LibraForm.MCN_Spare_CL_DistTxt.Text)

            ' Only element 1 of MCN_Atc_Flag is consulted. Checked stores 1, and anything else
            ' stores 0.
            If (LibraForm.MCN_Atc_Flag(1).Checked = True) Then
                rs.rdoColumns.Item("Atc_Flag").Value = 1
            Else
                rs.rdoColumns.Item("Atc_Flag").Value = 0
            End If

            rs.rdoColumns.Item("Position_y").Value = MyVal(LibraForm.MCN_Position_YTxt.Text)

            rs.Update()
        ElseIf (i_mode = 500) Then
            ' Mode 500 deletes every row matching the machine name.
            Do While Not rs.EOF
                rs.Delete()
                rs.MoveNext()
            Loop
        End If

        ' True only if no runtime error occurred after the Err.Clear above, including a failing
        ' Edit or Update in mode 300.
        If Err.Number = 0 Then
            UpdateTB_LB_MACHINE = True
        End If
        rs.Close()
        Exit Function

    End Function

End Class
