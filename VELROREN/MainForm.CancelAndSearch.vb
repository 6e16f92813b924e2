' Maintains a form that edits TB_PUNCH records on tab 0 and DIF records on the other tab, over the
' RDO connection MasinfDB. ChkDBStartUp must open that connection before ChkPunchDBLock or
' RefreshCurrentRowPNHGrid can query through PunchRS. CreSeaCmbs must fill the search combos
' before a refresh runs, because index 0 of each search combo is read as "no filter". The combo
' change handlers set TouchedFlg, except while DBToGamenSettingNow is set. CancelBtn_Click reads
' TouchedFlg and ApplyClicked, then clears both after rolling back the transaction and reloading
' the selected record.
Option Strict Off
Option Explicit On
Imports stdole
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Re-reads the TB_PUNCH rows for one tnmk, filtered by the current search combos. If no row
    ''' matches, the whole grid is rebuilt; otherwise one grid row is redrawn. The row is passed on
    ''' as i_row + 1, so row 3 goes to CrePunchGridDetail as 4. The tnmk is trimmed and each single
    ''' quote is doubled, so O'B becomes 'O''B' inside the literal.
    ''' </summary>
    Public Sub RefreshCurrentRowPNHGrid(ByRef i_tnmk As String, ByRef i_row As Short)

        ' Errors do not stop this method; the rdoErrors check after the query is its only explicit
        ' failure path.
        On Error Resume Next
        Err.Clear()

        Dim sqlstr0 As String
        Dim sqlstr2 As String
        Dim SeaStr As String
        Dim PNHSeaShapeStr, PNHSeaRangeStr As String

        ' Shape Select Check ADD 08/04/11
        If (PNHSeaShapeCmb.SelectedIndex = 0) Then
            ' Index 0 is the SHAPE_STR_ALL entry that CreSeaCmbs inserts first, so it adds no
            ' shape condition.
            PNHSeaShapeStr = ""
        Else
            ' Any other entry carries the shape key as item data and is compared unquoted, e.g.
            ' key 3 appends " and  PNHshapex = 3".
            PNHSeaShapeStr = " and  PNHshapex = " & VB6.GetItemData(PNHSeaShapeCmb, PNHSeaShapeCmb.SelectedIndex)
        End If

        ' Range Select Check ADD 08/04/11
        If (PNHSeaRangeCmb.SelectedIndex = 0) Then
            ' As with shape, index 0 means every range and adds nothing.
            PNHSeaRangeStr = ""
        Else
            PNHSeaRangeStr = " and PNHrszx = " & VB6.GetItemData(PNHSeaRangeCmb, PNHSeaRangeCmb.SelectedIndex)
        End If

        'Tnmk Select
        sqlstr0 = " where PNHtnmk = '" & Replace(VB.Trim(i_tnmk), "'", "''") & "' "

        'Base Call
        SeaStr = sqlstr0 & PNHSeaShapeStr & PNHSeaRangeStr
        ' With both combos at 0 and tnmk AB, this gives: select * from TB_PUNCH  where PNHtnmk =
        ' 'AB'  order by PNHtnmk.
        sqlstr2 = "select * from TB_PUNCH " & SeaStr & " order by PNHtnmk"


        'SQL実行
        PunchRS = MasinfDB.OpenResultset(sqlstr2)
        ' ODBC return codes 0 (success) and 1 (success with info) pass. Any other code shows
        ' message 32000 with no arguments and leaves the grid untouched.
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            'MASINF GET SQL ERR
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            Exit Sub
        End If

        ' EOF here means the filters now exclude this tnmk, so the grid is rebuilt from scratch
        ' rather than one row being redrawn.
        If PunchRS.EOF Then
            CrePNHGrid()
        Else
            ' CurRS refers to the same result set that is closed at the end of this method, so it
            ' is only usable during the CrePunchGridDetail call.
            CurRS = PunchRS
            CrePunchGridDetail((i_row + 1))
        End If

        PunchRS.Close()

    End Sub

	''' <summary>
	''' If edits are pending (TouchedFlg set or OK enabled), asks for confirmation through message
	''' 30036, with NL as its one argument; answering No leaves everything as it was. Otherwise it
	''' discards the transaction, restores the browse state of whichever tab is active, reloads that
	''' tab's selected record, and then re-enables both tabs and grids.
	''' </summary>
	Private Sub CancelBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelBtn.Click

		On Error Resume Next
		
        Dim i As Short
		Dim msg As String
		Dim ans As Short
		StatusBar1.Panels.Item(1).Text = ""

		If (TouchedFlg Or OkBtn.Enabled) Then
			ErrArgCnt = 1
			ErrArgTbl(0) = NL
			msg = GetErrMsg(30036, ErrLevel, ErrArgCnt, ErrArgTbl)
			ans = MsgBox(msg, MsgBoxStyle.YesNo, "")
			If ans = MsgBoxResult.No Then Exit Sub
		End If
		
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

		' The rollback comes before the result sets are closed and the record is reread, so the
		' reload shows the stored data, not the abandoned edit.
		MasinfDB.RollbackTrans()

		CloseAllRS()

		If SSTab1.SelectedIndex = 0 Then

			' Only in Add mode is the selection cleared and the shape combo rebuilt from ShapexTbl
			' entries 1..ShapexTblCnt, each carrying its key as item data.
			If EditMode = E_MODE.Add Then
				SelectTnmk = ""
				CmbPNHshapex.Items.Clear()
				For i = 1 To ShapexTblCnt
					CmbPNHshapex.Items.Add(New VB6.ListBoxItem(VB.Trim(ShapexTbl(i).Data), CInt(MyVal(ShapexTbl(i).key))))
				Next 
				SetComboHeight(CmbPNHshapex)
			End If
			
            ' Hides the tnmk text box used for input and shows the label again, then re-enables
            ' the grid and selection combos for browsing.
            LblPNHtnmk.Visible = True
			TxtPNHtnmk.Visible = False
			
            PNHGrid.Enabled = True
			LblPNHtnmk.Enabled = True
			LblPNHtnmk.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
			
            CmbPNHshapex.Enabled = True
			CmbPNHrszx.Enabled = True
			CmbPNHshasbcdx.Enabled = True

			' The grid is rebuilt only when Apply was pressed during this edit. The record under
			' SelectRowPNH is then loaded into the inputs either way.
			If ApplyClicked = True Then
				CrePNHGrid()
			End If
			SelectTnmk = GetTnmkOnSelectedRow(SelectRowPNH)
			SetDBToInfPunch(SelectTnmk)
		Else

			' Any tab index other than 0 is handled as the DIF tab, which follows the same steps
			' with its own controls.
			If EditMode = E_MODE.Add Then SelectDnmk = ""
			
            LblDIFdnmk.Visible = True
			TxtDIFdnmk.Visible = False
			
            DIFGrid.Enabled = True
			LblDIFdnmk.Enabled = True
			LblDIFdnmk.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
			CmbDIFshapex.Enabled = True
			CmbDIFrszx.Enabled = True
			
            If ApplyClicked = True Then
                CreDIFGrid()
			End If
			
            SelectDnmk = GetDnmkOnSelectedRow(SelectRowDIF)
			
            SetDBToInfDaiif(SelectDnmk)
		End If

        DoDispGamen()

		' Both tabs and grids are re-enabled whatever tab was active; resetting the two flags
		' makes the next edit start clean.
		SSTab1.TabPages.Item(0).Enabled = True
		SSTab1.TabPages.Item(1).Enabled = True
		PNHGrid.Enabled = True
		DIFGrid.Enabled = True
		
        TouchedFlg = False
		ApplyClicked = False
		
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub

	''' <summary>
	''' Each combo handler of this kind marks the form as edited only for user changes. While
	''' DBToGamenSettingNow is set, fills done by code leave TouchedFlg alone, so Cancel does not
	''' prompt needlessly.
	''' </summary>
	Private Sub CmbPNHkidx_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbPNHkidx.SelectedIndexChanged
		If DBToGamenSettingNow = True Then Exit Sub
		
		TouchedFlg = True
	End Sub

	Private Sub CmbPNHrszx_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbPNHrszx.SelectedIndexChanged
		If DBToGamenSettingNow = True Then Exit Sub
		
        TouchedFlg = True
	End Sub


    ''' <summary>
    ''' On a user change of shape, it moves the pointer near the combo and shows the shape picture.
    ''' It then resets the base sub-items, sets which coordinate inputs are visible and refills the
    ''' sub-code combo for the new shape key.
    ''' </summary>
    Private Sub CmbPNHshapex_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbPNHshapex.SelectedIndexChanged

        Dim i_shapex As Short

        Dim CursorPNT As POINTAPI
        Dim status As Short

        If DBToGamenSettingNow = True Then Exit Sub

        TouchedFlg = True

        ' Cursor Xpos ADD 08/04/11
        status = ClientToScreen(CmbPNHshapex.Handle.ToInt32, CursorPNT)
        ' CursorPNT starts at (0,0), so ClientToScreen gives the combo's top-left in screen
        ' pixels. A combo at (200, 300) puts the pointer at (300, 305).
        status = SetCursorPos(CursorPNT.x + 100, CursorPNT.y + 5)

        ' SelectedIndex -1 (nothing selected) skips every dependent update, leaving only
        ' TouchedFlg set.
        If CmbPNHshapex.SelectedIndex >= 0 Then
            i_shapex = VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex)

            'Shape Image ADD 08/04/11
            SetShapeImgPic(i_shapex)

            ClearBasePNHSubItems(False)
            SetMitameBasePicSub(i_shapex)

            If CmbPNHshapex.SelectedIndex >= 0 Then
                CmbPNHshasbcdxSet(i_shapex)
            Else
                CmbPNHshasbcdx.Items.Clear()
            End If

            SetEnabledItems1(True)
            ' In Update mode the three DoUpdateSPTOL flags are reset. The sub-code combo is
            ' disabled for shape keys &HC, &HD and &HF only.
            If EditMode = E_MODE.Update Then

                DoUpdateSPTOLcmtx = False
                DoUpdateSPTOLseflgx = False
                DoUpdateSPTOLprojhtx = False

                '受孔が暗ningの場合ver06 2010
                If (i_shapex = &HCS) Or (i_shapex = &HDS) Or (i_shapex = &HFS) Then
                    CmbPNHshasbcdx.Enabled = False
                Else
                    CmbPNHshasbcdx.Enabled = True
                End If
            End If
        End If

    End Sub


	
    ''' <summary>
    ''' Maps a shape key to which X, Y and R labels, text boxes and the Y combo are shown, and to
    ''' the label texts. Every branch sets all seven Visible properties, so nothing from the
    ''' previous shape remains visible. Label texts change only when the label is shown.
    ''' TxtSPTprojhtx is hidden first for every key except &amp;HC, the only branch that shows it.
    ''' </summary>
    Public Sub SetMitameBasePicSub(ByRef i_shapex As Short)

        If i_shapex <> &HCS Then TxtSPTprojhtx.Visible = False

        '選択したShapexに応じ、LabelとComboBoxのVisibleを設定する

        If i_shapex = &H1S Then
            '              X軸      (Y=0、R=0固定: 直径入力不可)

            PNHxsgxLbl.Visible = True
            ' Key 1 takes a single X value under the XSGXLBL_D caption; keys 2, 3, 4, 6, 7 and &HF
            ' use the plain X caption.
            PNHxsgxLbl.Text = XSGXLBL_D

            PNHysgxLbl.Visible = False
            PNHysgxCmb.Visible = False

            PNHrsgxLbl.Visible = False

            TxtPNHxsgx.Visible = True
            TxtPNHysgx.Visible = False
            TxtPNHrsgx.Visible = False
        ElseIf i_shapex = &H2S Then
            '              X軸      (Y=0、R=0固定)

            PNHxsgxLbl.Visible = True
            PNHxsgxLbl.Text = XSGXLBL_X

            PNHysgxLbl.Visible = False
            PNHysgxCmb.Visible = False

            PNHrsgxLbl.Visible = False

            TxtPNHxsgx.Visible = True
            TxtPNHysgx.Visible = False
            TxtPNHrsgx.Visible = False
        ElseIf i_shapex = &H3S Then
            '              X軸      Y軸        (R=0固定)
            PNHxsgxLbl.Visible = True
            PNHxsgxLbl.Text = XSGXLBL_X

            PNHysgxLbl.Visible = True
            PNHysgxLbl.Text = YSGXLBL_Y
            PNHysgxCmb.Visible = False

            PNHrsgxLbl.Visible = False

            TxtPNHxsgx.Visible = True
            TxtPNHysgx.Visible = True
            TxtPNHrsgx.Visible = False

        ElseIf i_shapex = &H4S Then
            '              X軸      Y軸        (R=0固定)
            PNHxsgxLbl.Visible = True
            PNHxsgxLbl.Text = XSGXLBL_X

            PNHysgxLbl.Visible = True
            PNHysgxLbl.Text = YSGXLBL_Y
            PNHysgxCmb.Visible = False

            PNHrsgxLbl.Visible = False

            TxtPNHxsgx.Visible = True
            TxtPNHysgx.Visible = True
            TxtPNHrsgx.Visible = False
        ElseIf i_shapex = &H5S Then
            '              Y軸      (X=0 & R=0固定)

            PNHxsgxLbl.Visible = False

            PNHysgxLbl.Visible = True
            ' Keys 5, 8, &HB, &HC and &HD take Y from PNHysgxCmb instead of TxtPNHysgx, which is
            ' why that text box is hidden in these branches.
            PNHysgxLbl.Text = YSGXLBL_UD
            PNHysgxCmb.Visible = True

            PNHrsgxLbl.Visible = False

            TxtPNHxsgx.Visible = False
            TxtPNHysgx.Visible = False
            TxtPNHrsgx.Visible = False
        ElseIf i_shapex = &H6S Then
            '              X軸      Y軸        (R=0固定)

            PNHxsgxLbl.Visible = True
            PNHxsgxLbl.Text = XSGXLBL_X

            PNHysgxLbl.Visible = True
            PNHysgxLbl.Text = YSGXLBL_Y
            PNHysgxCmb.Visible = False

            PNHrsgxLbl.Visible = False

            TxtPNHxsgx.Visible = True
            TxtPNHysgx.Visible = True
            TxtPNHrsgx.Visible = False
        ElseIf i_shapex = &H7S Then
            '              X軸      Y軸        (R=0固定)

            PNHxsgxLbl.Visible = True
            PNHxsgxLbl.Text = XSGXLBL_X

            PNHysgxLbl.Visible = True
            PNHysgxLbl.Text = YSGXLBL_Y
            PNHysgxCmb.Visible = False

            PNHrsgxLbl.Visible = False

            TxtPNHxsgx.Visible = True
            TxtPNHysgx.Visible = True
            TxtPNHrsgx.Visible = False
        ElseIf i_shapex = &H8S Then
            '              X軸      Y軸                 (R=0固定)

            PNHxsgxLbl.Visible = True
            ' Keys 8 and &HB pair an X text box with the M caption and the Y combo.
            PNHxsgxLbl.Text = XSGXLBL_M

            PNHysgxLbl.Visible = True
            PNHysgxLbl.Text = YSGXLBL_UD
            PNHysgxCmb.Visible = True

            PNHrsgxLbl.Visible = False

            TxtPNHxsgx.Visible = True
            TxtPNHysgx.Visible = False
            TxtPNHrsgx.Visible = False
        ElseIf i_shapex = &H9S Then
            '              X軸      Y軸        R軸

            PNHxsgxLbl.Visible = True
            ' Key 9 is one of only two keys (with &HE) that show all three text boxes, R included.
            PNHxsgxLbl.Text = XSGXLBL_X

            PNHysgxLbl.Visible = True
            PNHysgxLbl.Text = YSGXLBL_Y
            PNHysgxCmb.Visible = False

            PNHrsgxLbl.Visible = True
            PNHrsgxLbl.Text = RSGXLBL_R

            TxtPNHxsgx.Visible = True
            TxtPNHysgx.Visible = True
            TxtPNHrsgx.Visible = True
        ElseIf i_shapex = &HAS Then
            '              X軸      Y軸       R軸  (全て固定)

            PNHxsgxLbl.Visible = False

            PNHysgxLbl.Visible = False
            PNHysgxCmb.Visible = False

            PNHrsgxLbl.Visible = False

            ' Key &HA shows no coordinate input at all.
            TxtPNHxsgx.Visible = False
            TxtPNHysgx.Visible = False
            TxtPNHrsgx.Visible = False
        ElseIf i_shapex = &HBS Then
            '              X軸      Y軸

            PNHxsgxLbl.Visible = True
            PNHxsgxLbl.Text = XSGXLBL_M

            PNHysgxLbl.Visible = True
            PNHysgxLbl.Text = YSGXLBL_UD
            PNHysgxCmb.Visible = True

            PNHrsgxLbl.Visible = False

            TxtPNHxsgx.Visible = True
            TxtPNHysgx.Visible = False
            TxtPNHrsgx.Visible = False
        ElseIf i_shapex = &HCS Then
            '              Y軸             (X=0 & R=0固定)

            PNHxsgxLbl.Visible = False

            PNHysgxLbl.Visible = True
            PNHysgxLbl.Text = YSGXLBL_UD
            PNHysgxCmb.Visible = True

            TxtPNHxsgx.Visible = False
            TxtPNHysgx.Visible = False
            TxtPNHrsgx.Visible = False


            'ADD 2010 PR　入力
            PNHrsgxLbl.Visible = True
            ' Key &HC shows the R label with the PR caption but no R text box; the value is
            ' entered in TxtSPTprojhtx instead.
            PNHrsgxLbl.Text = RSGXLBL_PR

            TxtSPTprojhtx.Visible = True
        ElseIf i_shapex = &HDS Then
            '              Y軸             (X=0 & R=0固定)

            PNHxsgxLbl.Visible = False

            PNHysgxLbl.Visible = True
            PNHysgxLbl.Text = YSGXLBL_UD
            PNHysgxCmb.Visible = True

            PNHrsgxLbl.Visible = False

            TxtPNHxsgx.Visible = False
            TxtPNHysgx.Visible = False
            TxtPNHrsgx.Visible = False
        ElseIf i_shapex = &HES Then
            '              X軸/Y軸(A,B)    R軸 (全て固定)
            PNHxsgxLbl.Visible = True
            ' Key &HE reuses the X, Y and R inputs under the A, B and R captions.
            PNHxsgxLbl.Text = XSGXLBL_A

            PNHysgxLbl.Visible = True
            PNHysgxLbl.Text = YSGXLBL_B
            PNHysgxCmb.Visible = False

            PNHrsgxLbl.Visible = True
            PNHrsgxLbl.Text = RSGXLBL_R

            TxtPNHxsgx.Visible = True
            TxtPNHysgx.Visible = True
            TxtPNHrsgx.Visible = True
        ElseIf i_shapex = &HFS Then
            '              X軸      Y軸        (R=0固定)
            PNHxsgxLbl.Visible = True
            PNHxsgxLbl.Text = XSGXLBL_X

            PNHysgxLbl.Visible = True
            PNHysgxLbl.Text = YSGXLBL_Y
            PNHysgxCmb.Visible = False

            PNHrsgxLbl.Visible = False

            TxtPNHxsgx.Visible = True
            TxtPNHysgx.Visible = True
            TxtPNHrsgx.Visible = False
        ElseIf i_shapex = &H10S Then
            '              なし       (全て固定)
            PNHxsgxLbl.Visible = False
            ' Key &H10 hides everything, the same result as the Else branch for unknown keys.
            PNHysgxLbl.Visible = False
            PNHysgxCmb.Visible = False
            PNHrsgxLbl.Visible = False

            TxtPNHxsgx.Visible = False
            TxtPNHysgx.Visible = False
            TxtPNHrsgx.Visible = False
        Else
            '              なし       (全て固定)
            PNHxsgxLbl.Visible = False
            PNHysgxLbl.Visible = False
            PNHysgxCmb.Visible = False
            PNHrsgxLbl.Visible = False

            TxtPNHxsgx.Visible = False
            TxtPNHysgx.Visible = False
            TxtPNHrsgx.Visible = False
        End If

    End Sub
	
	Private Sub CmbPNHshasbcdx_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbPNHshasbcdx.SelectedIndexChanged
		If DBToGamenSettingNow = True Then Exit Sub
		
        TouchedFlg = True
	End Sub
	
	Private Sub CmbPNHuses1x_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbPNHuses1x.SelectedIndexChanged
		If DBToGamenSettingNow = True Then Exit Sub
		
        TouchedFlg = True
	End Sub
	
	Private Sub CmbPNHuses2x_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbPNHuses2x.SelectedIndexChanged
		If DBToGamenSettingNow = True Then Exit Sub
		
        TouchedFlg = True
	End Sub
	
	Private Sub CmbPNHuses3x_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbPNHuses3x.SelectedIndexChanged
		If DBToGamenSettingNow = True Then Exit Sub
		
        TouchedFlg = True
	End Sub
	
	Private Sub CmbPNHuses4x_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbPNHuses4x.SelectedIndexChanged
		If DBToGamenSettingNow = True Then Exit Sub
		
        TouchedFlg = True
	End Sub

	Public Sub E_End_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles E_End.Click
		Me.Close()
	End Sub
	
    ''' <summary>
    ''' Opens MasinfDB on the MASINF DSN plus SqlConnect without a driver prompt. Success (return
    ''' code 0 or 1) sets a 5-second query timeout and returns True. Failure shows a message box and
    ''' returns False; the result is a Boolean boxed in Object.
    ''' </summary>
    Public Function ChkDBStartUp() As Object

        On Error Resume Next
        Err.Clear()

        ' Starts as True, so only the jump to Err_Renamed reports failure.
        ChkDBStartUp = True

        '11/05/23 _Dx4_
        MasinfDB = RDOrdoEngine_definst.rdoEnvironments(0).OpenConnection("", RDO.PromptConstants.rdDriverNoPrompt, True, "DSN=MASINF;" & SqlConnect)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            GoTo Err_Renamed
        End If

        MasinfDB.QueryTimeout = 5

        Exit Function

Err_Renamed: 

        MsgBox("Can't open DataBase!")

        ChkDBStartUp = False

    End Function

    ''' <summary>
    ''' Opens PunchRS as a dynamic result set with rdConcurLock locking. In Add or TblList mode it
    ''' covers the whole table; in Update, Delete or Disp mode it covers the one trimmed tnmk.
    ''' TblList closes it again, so only the check remains. Other modes leave PunchRS open for the
    ''' caller. A failed open shows message 32000 and returns False.
    ''' </summary>
    Public Function ChkPunchDBLock(ByRef i_mode As Short, ByRef i_tnmk As String) As Boolean

        On Error Resume Next
        Err.Clear()

        Dim sqlstr As String

        'SQLｽﾄﾘﾝｸﾞ作成
        If i_mode = E_MODE.Add Or i_mode = E_MODE.TblList Then
            sqlstr = "select * from TB_PUNCH"
        ElseIf i_mode = E_MODE.Update Or i_mode = E_MODE.Delete Or i_mode = E_MODE.Disp Then
            sqlstr = "select * from TB_PUNCH where PNHtnmk = '" & Replace(VB.Trim(i_tnmk & Space(1)), "'", "''") & "'"
        End If

        PunchRS = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)

        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            ChkPunchDBLock = True
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            PunchRS.Close()
            ChkPunchDBLock = False
        End If

        If i_mode = E_MODE.TblList Then
            PunchRS.Close()
        End If

    End Function

    ''' <summary>
    ''' Disables the add, change, delete, display and print menu items. The toolbar buttons 2, 3, 4
    ''' and 6 then copy their state from those items, so the menu must be set first.
    ''' </summary>
    Public Sub DoMenuStatusOnlyEnd()

        E_Add.Enabled = False
        E_Chg.Enabled = False
        E_Del.Enabled = False
        M_Disp.Enabled = False

        F_PrintPrev.Enabled = False
        F_PrintOut.Enabled = False
        M_Print.Enabled = False

        Toolbar1.Buttons.Item(2S).Enabled = E_Add.Enabled
        Toolbar1.Buttons.Item(3S).Enabled = E_Chg.Enabled
        Toolbar1.Buttons.Item(4S).Enabled = E_Del.Enabled
        Toolbar1.Buttons.Item(6S).Enabled = F_PrintOut.Enabled

    End Sub

    ''' <summary>
    ''' Fills the shape and range search combos of both tabs. Each starts with SHAPE_STR_ALL (item
    ''' data -999), followed by table entries 1..Cnt with their MyVal keys as item data. With
    ''' ShapexTblCnt 3, each shape combo holds 4 items, and indices 1..3 match table entries 1..3.
    ''' </summary>
    Public Sub CreSeaCmbs()

        Dim i As Short
        Dim j As Integer

        PNHSeaShapeCmb.Items.Clear()
        PNHSeaShapeCmb.Items.Add(New VB6.ListBoxItem(SHAPE_STR_ALL, -999))
        For i = 1 To ShapexTblCnt
            ' Items.Add returns the new item's index, which SetItemData needs to attach the key to
            ' that item.
            j = PNHSeaShapeCmb.Items.Add(ShapexTbl(i).Data)
            VB6.SetItemData(PNHSeaShapeCmb, j, CInt(MyVal(ShapexTbl(i).key)))
        Next 

        PNHSeaRangeCmb.Items.Clear()
        PNHSeaRangeCmb.Items.Add(New VB6.ListBoxItem(SHAPE_STR_ALL, -999))
        For i = 1 To RszxTblCnt
            j = PNHSeaRangeCmb.Items.Add(RszxTbl(i).Data)
            VB6.SetItemData(PNHSeaRangeCmb, j, CInt(MyVal(RszxTbl(i).key)))
        Next 

        SetComboHeight(PNHSeaShapeCmb)
        SetComboHeight(PNHSeaRangeCmb)


        DIFSeaShapeCmb.Items.Clear()
        DIFSeaShapeCmb.Items.Add(New VB6.ListBoxItem(SHAPE_STR_ALL, -999))
        For i = 1 To ShapexTblCnt
            j = DIFSeaShapeCmb.Items.Add(ShapexTbl(i).Data)
            VB6.SetItemData(DIFSeaShapeCmb, j, CInt(MyVal(ShapexTbl(i).key)))
        Next 

        DIFSeaRangeCmb.Items.Clear()
        DIFSeaRangeCmb.Items.Add(New VB6.ListBoxItem(SHAPE_STR_ALL, -999))
        For i = 1 To RszxTblCnt
            j = DIFSeaRangeCmb.Items.Add(RszxTbl(i).Data)
            VB6.SetItemData(DIFSeaRangeCmb, j, CInt(MyVal(RszxTbl(i).key)))
        Next 

        SetComboHeight(DIFSeaShapeCmb)
        SetComboHeight(DIFSeaRangeCmb)

    End Sub

    ''' <summary>
    ''' Locates i_obj_name in i_data and reads from one character past the trimmed name, skipping
    ''' the character that follows it. Characters are collected, with double quotes dropped, until
    ''' the next "=" or the end of the trimmed data.
    ''' </summary>
    Public Function PickUpItems(ByRef i_data As String, ByRef i_obj_name As String) As String

        Dim i As Short
        Dim start_point As Short
        Dim end_point As Short
        Dim ans_str As String
        Dim chr_str As String


        start_point = InStr(i_data, i_obj_name)
        end_point = start_point + Len(VB.Trim(i_obj_name)) + 1

        ans_str = ""

        For i = end_point To Len(VB.Trim(i_data))
            chr_str = Mid(i_data, i, 1)
            ' Reaching another "=" means the next pair has begun. The value is the text before the
            ' first Chr(0): "B=12" & Chr(0) & "C=5" with name B collects "12", NUL and "C", and
            ' returns "12". Without a Chr(0), or with it first, the result is "".
            If chr_str = "=" Then
                end_point = InStr(1, ans_str, Chr(0))
                If end_point > 1 Then
                    PickUpItems = VB.Left(ans_str, end_point - 1)
                Else
                    PickUpItems = ""
                End If
                Exit Function
            ElseIf chr_str = """" Then
            Else
                ans_str = ans_str & chr_str
            End If
        Next 
        ' At the end of the data the last two collected characters are dropped, so "B=12" followed
        ' by CR LF yields "12". Fewer than three collected characters give "".
        end_point = Len(ans_str) - 2
        If end_point < 1 Then
            PickUpItems = ""
        Else
            PickUpItems = Mid(ans_str, 1, end_point)
        End If

    End Function
End Class
