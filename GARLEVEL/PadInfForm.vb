' Loads, edits and saves pad data for the machine in SelectMcnk. The data is a list of groups from
' TB_TK_GROUP_INF, each with an Ad_limit_x value and a set of pads from TB_TK_ADPAD_INF, plus
' per-row position offsets that are added to pads across groups. On load the group table is read
' first and the group combo is built from it; the pad query then walks that combo's item data, so
' these calls must run in that order. Edits go into the in-memory tables as the user types, and
' the three apply buttons double as unsaved-change flags. The Update functions write the tables
' back by walking a result set in the same sort order used to load it, while IgnoreEvent is raised
' around programmatic control changes so that handlers testing it skip their work.
Option Strict Off
Option Explicit On
Partial Friend Class PadInfForm
	Inherits System.Windows.Forms.Form
    
	''' <summary>
	''' Group table filled from slot 1 by GetTK_GROUP_INF in Group_name order, leaving slot 0
	''' unused; the group combo's item data holds each group's slot number.
	''' </summary>
	Private TB_TK_GROUP_INFTbl() As TB_TK_GROUP_INFType
	''' <summary>
	''' Number of filled group slots; CreGroup_nameCmb reads slots 1 to this count.
	''' </summary>
	Private TB_TK_GROUP_INFTblCnt As Short
	
	''' <summary>
	''' TK_ADPAD_INFTbl is sized to Pad_number in GetTK_ADPAD_INF and filled from index 1, and the
	''' pad index used everywhere is the index of the selected tab in TabStrip1.
	''' </summary>
	Private Structure TB_TK_GROUP_INFType
		Dim Group_name As String
		Dim Pad_number As Short
		Dim Ad_limit_x As Single
		Dim TK_ADPAD_INFTbl() As TK_ADPAD_INFType
	End Structure
	''' <summary>
	''' Kind holds a KindCmb item data value, or -1 when the database column was null.
	''' </summary>
	Private Structure TK_ADPAD_INFType
		Dim Kind As Short
		Dim Col As Short
		Dim Row As Short
		Dim Size_x As Single
		Dim Size_y As Single
		Dim Position_x As Single
		Dim Position_y As Single
	End Structure
	
	''' <summary>
	''' Row offset table from slot 1, one slot per row number from the smallest to the largest Row
	''' found across all groups; PadByRowCmb lists it in the same order, so combo index + 1 gives
	''' the slot.
	''' </summary>
	Private PadByRowTbl() As PadByRowTblType
	Private PadByRowTblCnt As Short
	''' <summary>
	''' Compensation_x/y are pending offsets typed for a row; PadRowApplyBtn_Click adds them to pad
	''' positions and then resets them to zero.
	''' </summary>
	Private Structure PadByRowTblType
		Dim Row As Short
		Dim Compensation_x As Single
		Dim Compensation_y As Single
	End Structure
	
    ''' <summary>
    ''' Group combo index saved when the combo gains focus, so a cancelled group switch can put it
    ''' back.
    ''' </summary>
    Private OldGroup_nameCmbIdx As Short
	
	''' <summary>
	''' Item data is the table slot, so later code maps a combo index to TB_TK_GROUP_INFTbl through
	''' GetItemData rather than by adding 1.
	''' </summary>
	Public Sub CreGroup_nameCmb()
		Dim i As Short
		
		Group_nameCmb.Items.Clear()
        For i = 1 To TB_TK_GROUP_INFTblCnt
            Me.Group_nameCmb.Items.Add(New Compatibility.VB6.ListBoxItem(Trim(TB_TK_GROUP_INFTbl(i).Group_name), i))
        Next i
    End Sub

    ''' <summary>
    ''' Choices come from the shared AdPad_KindTbl; item data is the numeric key, which is the value
    ''' stored in a pad's Kind and passed back to GetCmbIdxByItemData.
    ''' </summary>
    Public Sub CreKindCmb()
        Dim i As Short


        KindCmb.Items.Clear()
        For i = 1 To AdPad_KindTblCnt
            KindCmb.Items.Add(New Compatibility.VB6.ListBoxItem(Trim(AdPad_KindTbl(i).Data), MyVal(AdPad_KindTbl(i).key)))
        Next i
    End Sub

    ''' <summary>
    ''' Text and item data are both the row number; entries follow PadByRowTbl order, which
    ''' DspCurPadByRowFrmData and the RowPosition handlers rely on when they use combo index + 1.
    ''' </summary>
    Public Sub CrePadByRowCmb()
        Dim i As Short


        PadByRowCmb.Items.Clear()
        For i = 1 To PadByRowTblCnt
            PadByRowCmb.Items.Add(New Compatibility.VB6.ListBoxItem(Trim(CStr(PadByRowTbl(i).Row)), PadByRowTbl(i).Row))
        Next i
    End Sub

    ''' <summary>
    ''' Does nothing while IgnoreEvent is set; a negative index (no selection) blanks the field,
    ''' otherwise the selected item's data picks the group slot whose Ad_limit_x is shown.
    ''' </summary>
    Public Sub DspCurGroupFrmData(ByRef i_group_name_cmb_idx As Short)
        Dim sBuf As Short

        If IgnoreEvent Then Exit Sub


        If i_group_name_cmb_idx < 0 Then
            Ad_limit_xTxt.Text = ""
            Exit Sub
        End If

        sBuf = Compatibility.VB6.GetItemData(Group_nameCmb, i_group_name_cmb_idx)

        Ad_limit_xTxt.Text = DecimalFormat(TB_TK_GROUP_INFTbl(sBuf).Ad_limit_x, 4, gl_keta)
    End Sub

    ''' <summary>
    ''' Combo index 0 maps to slot 1; IgnoreEvent is raised while both texts are replaced.
    ''' </summary>
    Public Sub DspCurPadByRowFrmData(ByRef i_cmb_idx As Short)

        If i_cmb_idx < 0 Then Exit Sub

        IgnoreEvent = True
        RowPosition_xTxt.Text = DecimalFormat(PadByRowTbl(i_cmb_idx + 1).Compensation_x, 3, gl_keta)
        RowPosition_yTxt.Text = DecimalFormat(PadByRowTbl(i_cmb_idx + 1).Compensation_y, 3, gl_keta)
        IgnoreEvent = False
    End Sub

    ''' <summary>
    ''' Fills the pad fields from the pad whose index equals i_cur_tab_idx in the selected group;
    ''' the stored Kind is passed to GetCmbIdxByItemData to choose the kind combo entry.
    ''' </summary>
    Public Sub DspCurPadInfFrmData(ByVal i_group_name_cmb_idx As Short, ByVal i_cur_tab_idx As Short)
        Dim sBuf As Short

        sBuf = Compatibility.VB6.GetItemData(Group_nameCmb, i_group_name_cmb_idx)

        ' Keeps handlers that test IgnoreEvent, such as Position_xTxt_TextChanged and
        ' KindCmb_SelectedIndexChanged, from flagging the pad section as changed while the fields
        ' are refilled.
        IgnoreEvent = True
        KindCmb.SelectedIndex = GetCmbIdxByItemData(KindCmb, TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(i_cur_tab_idx).Kind)
        Size_xTxt.Text = DecimalFormat(TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(i_cur_tab_idx).Size_x, 4, gl_keta)
        Size_yTxt.Text = DecimalFormat(TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(i_cur_tab_idx).Size_y, 4, gl_keta)

        Position_xTxt.Text = DecimalFormat(TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(i_cur_tab_idx).Position_x, 4, gl_keta)
        Position_yTxt.Text = DecimalFormat(TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(i_cur_tab_idx).Position_y, 4, gl_keta)
        IgnoreEvent = False
    End Sub


	''' <summary>
	''' Reads the pads of every listed group for machine i_mcnk into that group's TK_ADPAD_INFTbl,
	''' then builds PadByRowTbl from the row range seen. Returns False when the group combo is empty
	''' or a query fails; other runtime errors are passed over by On Error Resume Next. Must run
	''' after CreGroup_nameCmb, because the loop bounds come from the combo's item data.
	''' </summary>
	Function GetTK_ADPAD_INF(ByRef i_mcnk As String) As Boolean
		On Error Resume Next
        Dim i As Short
        Dim sBuf As Short
        Dim Buff As String

		Dim rs As RDO.rdoResultset
        Dim Row_cnt As Short

        Dim Row_max As Short
        Dim Row_min As Short
        Dim RowCnt As Short

        GetTK_ADPAD_INF = True

		If Group_nameCmb.Items.Count <= 0 Then
			GetTK_ADPAD_INF = False
			Exit Function
		End If
		
        ' The sentinels start inverted, so the first record of any group sets both Row_max and
        ' Row_min.
        Row_max = -999
        Row_min = 999
        ' The bounds are the first and last item data, which CreGroup_nameCmb sets to 1 and
        ' TB_TK_GROUP_INFTblCnt, so every group slot is visited.
        For i = Compatibility.VB6.GetItemData(Group_nameCmb, 0) To Compatibility.VB6.GetItemData(Group_nameCmb, Group_nameCmb.Items.Count - 1)
            ' Single quotes in the machine and group names are doubled before going into the SQL
            ' literal. Sorting by Col, then Row fixes the pad order that tabs and
            ' UpdateTB_TK_ADPAD_INF depend on.
            Buff = "select * from TB_TK_ADPAD_INF where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "' and Group_name = '" & Replace(Trim(TB_TK_GROUP_INFTbl(i).Group_name), "'", "''") & "' order by Col,Row"
            rs = MasinfDB.OpenResultset(Buff, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)

				
            ' rdoErrors(0) return codes 0 and 1 are accepted; any other code shows error 32000 and
            ' the driver text, then stops the whole load.
            If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then

            Else
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
                GetTK_ADPAD_INF = False
                Exit Function
            End If

            ' Sized to Pad_number so slots 1..Pad_number exist; records are written from slot 1 in
            ' query order.
            ReDim Preserve TB_TK_GROUP_INFTbl(i).TK_ADPAD_INFTbl(TB_TK_GROUP_INFTbl(i).Pad_number)

            Row_cnt = 0
            Do Until rs.EOF
                Row_cnt = Row_cnt + 1

                If IsDBNull(rs.rdoColumns("Kind").Value) Then
                    TB_TK_GROUP_INFTbl(i).TK_ADPAD_INFTbl(Row_cnt).Kind = -1
                Else
                    TB_TK_GROUP_INFTbl(i).TK_ADPAD_INFTbl(Row_cnt).Kind = rs.rdoColumns("Kind").Value
                End If
                TB_TK_GROUP_INFTbl(i).TK_ADPAD_INFTbl(Row_cnt).Col = rs.rdoColumns("Col").Value
                TB_TK_GROUP_INFTbl(i).TK_ADPAD_INFTbl(Row_cnt).Row = rs.rdoColumns("Row").Value
                ' Row_max and Row_min are not reset per group, so the range spans the pads of
                ' every group.
                If rs.rdoColumns("Row").Value > Row_max Then Row_max = rs.rdoColumns("Row").Value
                If rs.rdoColumns("Row").Value < Row_min Then Row_min = rs.rdoColumns("Row").Value

                TB_TK_GROUP_INFTbl(i).TK_ADPAD_INFTbl(Row_cnt).Size_x = rs.rdoColumns("Size_x").Value
                TB_TK_GROUP_INFTbl(i).TK_ADPAD_INFTbl(Row_cnt).Size_y = rs.rdoColumns("Size_y").Value
                TB_TK_GROUP_INFTbl(i).TK_ADPAD_INFTbl(Row_cnt).Position_x = rs.rdoColumns("Position_x").Value
                TB_TK_GROUP_INFTbl(i).TK_ADPAD_INFTbl(Row_cnt).Position_y = rs.rdoColumns("Position_y").Value

                rs.MoveNext()
            Loop 
            rs.Close()
        Next i

            '行によるパット位置の修正　テーブル作成
            PadByRowTblCnt = Row_max - Row_min + 1
            ' One slot per row number in the range: for rows 2 through 5 the count is 5 - 2 + 1 =
            ' 4, slot 1 holds row 2 and slot 4 holds row 5, each starting with zero offsets.
            ReDim Preserve PadByRowTbl(PadByRowTblCnt)
            For RowCnt = Row_min To Row_max
                sBuf = RowCnt - Row_min + 1
                PadByRowTbl(sBuf).Row = RowCnt
                PadByRowTbl(sBuf).Compensation_x = 0
                PadByRowTbl(sBuf).Compensation_y = 0
            Next RowCnt
	End Function
	
    ''' <summary>
    ''' Writes back or deletes the TB_TK_ADPAD_INF rows for one group of machine i_mcnk. Mode 200
    ''' opens the whole table and changes nothing, 300 copies the in-memory pads over the rows, and
    ''' 500 deletes the rows found. Returns False if the open fails, and True only when no runtime
    ''' error was raised after it.
    ''' </summary>
    Function UpdateTB_TK_ADPAD_INF(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_gname As String) As Boolean
        On Error Resume Next
        Dim i As Short
        Dim Key_str As String
        Dim Buff, Tbl_name As String

		Dim rs As RDO.rdoResultset
        Dim sBuf As Short
		
		UpdateTB_TK_ADPAD_INF = False
		
        Tbl_name = "TB_TK_ADPAD_INF"
        Key_str = "Group_name"
        If (i_mode = 200) Then
            Buff = "select * from " & Tbl_name
        Else
            ' Trim removes the space appended to i_gname, so the key compared is the trimmed group
            ' name; rows come back in the same Col, Row order used when loading.
            Buff = "select * from " & Tbl_name & " where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "' and " & Key_str & " = '" & Replace(Trim(i_gname & Space(1)), "'", "''") & "' order by Col,Row"
        End If

        ' A dynamic, locked result set so rows can be edited or deleted in place.
        rs = MasinfDB.OpenResultset(Buff, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
			
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then

        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_TK_ADPAD_INF = False
            Exit Function
        End If
        ' Clears errors left from the open and the check, so the final Err.Number reflects only
        ' the edit or delete steps.
        Err.Clear()

        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
            ' The group name is turned into its combo index, and that into the table slot through
            ' item data.
            sBuf = Compatibility.VB6.GetItemData(Group_nameCmb, GetCmbIdx(Group_nameCmb, i_gname))
            ' Pad i is written into the i-th row of the result set, which depends on the rows
            ' arriving in the same Col, Row order GetTK_ADPAD_INF read them in and on the result
            ' set holding at least Pad_number rows.
            For i = 1 To TB_TK_GROUP_INFTbl(sBuf).Pad_number
                rs.Edit()
                rs.rdoColumns("Kind").Value = TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(i).Kind
                rs.rdoColumns("Col").Value = TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(i).Col
                rs.rdoColumns("Row").Value = TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(i).Row
                rs.rdoColumns("Size_x").Value = TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(i).Size_x
                rs.rdoColumns("Size_y").Value = TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(i).Size_y
                rs.rdoColumns("Position_x").Value = TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(i).Position_x
                rs.rdoColumns("Position_y").Value = TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(i).Position_y
                rs.Update() 
                rs.MoveNext()
            Next i
        ElseIf i_mode = 500 Then
            ' Steps through the selection until EOF, deleting each row.
            Do Until rs.EOF
                rs.Delete()
                rs.MoveNext()
            Loop 
        End If

        rs.Close()

        If Err.Number = 0 Then UpdateTB_TK_ADPAD_INF = True
		
	End Function
    ''' <summary>
    ''' Reads the group rows for machine i_mcnk, ordered by Group_name, into TB_TK_GROUP_INFTbl from
    ''' slot 1, growing the array by one slot per record. Clears the group combo but does not refill
    ''' it; CreGroup_nameCmb does that afterwards. Returns False after showing error 32000 when the
    ''' query fails.
    ''' </summary>
    Function GetTK_GROUP_INF(ByRef i_mcnk As String) As Boolean
        On Error Resume Next
		
		Dim rs As RDO.rdoResultset
        Dim Buff As String

        GetTK_GROUP_INF = True

        Buff = "select * from TB_TK_GROUP_INF where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "' order by Group_name"
        rs = MasinfDB.OpenResultset(Buff, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)


        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then

        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            GetTK_GROUP_INF = False
            Exit Function
        End If

        ' Cleared before the table is rebuilt so no entry keeps item data from the previous table.
        Group_nameCmb.Items.Clear()

        TB_TK_GROUP_INFTblCnt = 0
        Do Until rs.EOF
            TB_TK_GROUP_INFTblCnt = TB_TK_GROUP_INFTblCnt + 1
            ReDim Preserve TB_TK_GROUP_INFTbl(TB_TK_GROUP_INFTblCnt)

            TB_TK_GROUP_INFTbl(TB_TK_GROUP_INFTblCnt).Group_name = Trim(rs.rdoColumns("Group_name").Value)
            TB_TK_GROUP_INFTbl(TB_TK_GROUP_INFTblCnt).Pad_number = rs.rdoColumns("Pad_number").Value
            TB_TK_GROUP_INFTbl(TB_TK_GROUP_INFTblCnt).Ad_limit_x = rs.rdoColumns("Ad_limit_x").Value

            rs.MoveNext() 
        Loop 
        rs.Close()

    End Function


    ''' <summary>
    ''' Control texts come from resource strings through MyLoadResString; all three apply buttons
    ''' share resource 2203.
    ''' </summary>
    Public Sub SetCaptions()

        Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))

        Me.Text = MyLoadResString(hLib, 2200)
        GroupFrm.Text = MyLoadResString(hLib, 2201)
        Ad_limit_xLbl.Text = MyLoadResString(hLib, 2202)
        GroupApplyBtn.Text = MyLoadResString(hLib, 2203)
        PadRowApplyBtn.Text = MyLoadResString(hLib, 2203)
        PadByRowFrm.Text = MyLoadResString(hLib, 2204)
        RowPosition_xLbl.Text = MyLoadResString(hLib, 2205)
        RowPosition_yLbl.Text = MyLoadResString(hLib, 2206)
        PadInfFrm.Text = MyLoadResString(hLib, 2207)
        KindLbl.Text = MyLoadResString(hLib, 2208)
        SizeFrm.Text = MyLoadResString(hLib, 2209)
        PositionFrm.Text = MyLoadResString(hLib, 2210)
        PadApplyBtn.Text = MyLoadResString(hLib, 2203)
        BackBtn.Text = MyLoadResString(hLib, 2211)
    End Sub


    ''' <summary>
    ''' Stores the value into the selected group's Ad_limit_x, but only once both a group and a row
    ''' entry are selected.
    ''' </summary>
    Private Sub Ad_limit_xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Ad_limit_xTxt.TextChanged
        Dim sBuf As Short

        Input2Num(Ad_limit_xTxt, 4, gl_keta, 0)
        If Group_nameCmb.SelectedIndex >= 0 And PadByRowCmb.SelectedIndex >= 0 Then
            sBuf = Compatibility.VB6.GetItemData(Group_nameCmb, Group_nameCmb.SelectedIndex)
            TB_TK_GROUP_INFTbl(sBuf).Ad_limit_x = MyVal(Ad_limit_xTxt.Text)
        End If

    End Sub

    Private Sub Ad_limit_xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Ad_limit_xTxt.Enter

        EventGotFocus(Ad_limit_xTxt, 2)

    End Sub

    ''' <summary>
    ''' Any keystroke flags the group section as changed by enabling GroupApplyBtn; if EventKeyPress
    ''' sets KeyAscii to 0 the key is swallowed through Handled, otherwise the possibly altered
    ''' character replaces the original.
    ''' </summary>
    Private Sub Ad_limit_xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Ad_limit_xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        GroupApplyBtn.Enabled = True

        EventKeyPress(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Each apply button's enabled state serves as its section's unsaved-change flag; for each
    ''' flagged section the user confirms message 33010 with the frame caption, and a No to any
    ''' prompt cancels closing.
    ''' </summary>
    Private Sub BackBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BackBtn.Click
        Dim ans As Short

        If GroupApplyBtn.Enabled Then
            ErrArgCnt = 1
            ErrArgTbl(1 - 1) = GroupFrm.Text
            ErrMsgString = GetErrMsg(33010, ErrLevel, ErrArgCnt, ErrArgTbl)
            ans = MsgBox(ErrMsgString, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Me.Text)
            If ans = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        If PadRowApplyBtn.Enabled Then
            ErrArgCnt = 1
            ErrArgTbl(1 - 1) = PadByRowFrm.Text
            ErrMsgString = GetErrMsg(33010, ErrLevel, ErrArgCnt, ErrArgTbl)
            ans = MsgBox(ErrMsgString, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Me.Text)
            If ans = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        If PadApplyBtn.Enabled Then
            ErrArgCnt = 1
            ErrArgTbl(1 - 1) = PadInfFrm.Text
            ErrMsgString = GetErrMsg(33010, ErrLevel, ErrArgCnt, ErrArgTbl)
            ans = MsgBox(ErrMsgString, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Me.Text)
            If ans = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Me.Close()

    End Sub

    ''' <summary>
    ''' Startup order matters: kinds first, then groups from the database, then the group combo,
    ''' then pads (which iterate that combo), then the row combo and tabs. A failed group load skips
    ''' all later loading, and a failed pad load skips the row combo and tabs.
    ''' </summary>
    Private Sub PadInfForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim Ret As Boolean


        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Centres the form on the primary screen, working in twips and converting back to pixels.
        Me.Top = Compatibility.VB6.TwipsToPixelsY((Compatibility.VB6.PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) - Compatibility.VB6.PixelsToTwipsY(Me.Height)) / 2)
        Me.Left = Compatibility.VB6.TwipsToPixelsX((Compatibility.VB6.PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) - Compatibility.VB6.PixelsToTwipsX(Me.Width)) / 2)

        SetUpControls(Me, EditMode)

        ' Row offset controls are disabled in edit mode 100 and enabled otherwise; the group combo
        ' is enabled in every mode.
        If EditMode = 100 Then
            PadByRowFrm.Enabled = False
            PadByRowCmb.Enabled = False
            RowPosition_xLbl.Enabled = False
            RowPosition_xTxt.Enabled = False
            RowPosition_yLbl.Enabled = False
            RowPosition_yTxt.Enabled = False
        Else
            PadByRowFrm.Enabled = True
            PadByRowCmb.Enabled = True
            RowPosition_xLbl.Enabled = True
            RowPosition_xTxt.Enabled = True
            RowPosition_yLbl.Enabled = True
            RowPosition_yTxt.Enabled = True
        End If
        Group_nameCmb.Enabled = True

        Call CreKindCmb()

        Ret = GetTK_GROUP_INF(SelectMcnk)
        If Ret Then

            Call CreGroup_nameCmb()

            If Group_nameCmb.Items.Count > 0 Then
                ' Selecting index 0 with IgnoreEvent set keeps Group_nameCmb_SelectedIndexChanged
                ' from running before pads are loaded; the group frame is then filled directly.
                IgnoreEvent = True
                Group_nameCmb.SelectedIndex = 0
                IgnoreEvent = False

                Call DspCurGroupFrmData(Group_nameCmb.SelectedIndex)
            End If

            Ret = GetTK_ADPAD_INF(SelectMcnk)
            If Ret Then

                Call CrePadByRowCmb()

                If PadByRowCmb.Items.Count > 0 Then
                    IgnoreEvent = True
                    PadByRowCmb.SelectedIndex = 0
                    IgnoreEvent = False

                    Call DspCurPadByRowFrmData(PadByRowCmb.SelectedIndex)
                End If

                ' Exceptions from building the tabs or reading the selected tab are discarded so
                ' the form still opens.
                Try
                    Call CreTabStrip(Group_nameCmb.SelectedIndex)

                    Call DspCurPadInfFrmData(Group_nameCmb.SelectedIndex, TabStrip1.SelectedItem.Index)
                Catch ex As Exception

                End Try
            End If
        End If
		
		SetCaptions()

        ' Apply buttons start disabled so that loading does not count as a pending change.
        GroupApplyBtn.Enabled = False
        PadRowApplyBtn.Enabled = False
        PadApplyBtn.Enabled = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
	
    ''' <summary>
    ''' Switches the pad frame to the newly selected group. If pad edits are pending and the user
    ''' declines to discard them, the index saved by Group_nameCmb_Enter is restored under
    ''' IgnoreEvent. If they accept, only the flag is cleared and the edited values stay in the
    ''' in-memory table.
    ''' </summary>
    Public Sub Group_nameCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Group_nameCmb.SelectedIndexChanged
        Dim sBuf As Short
        Dim ans As Short

        If IgnoreEvent Then Exit Sub

        If Group_nameCmb.SelectedIndex < 0 Then Exit Sub

        If PadApplyBtn.Enabled Then
            ErrArgCnt = 1
            ErrArgTbl(1 - 1) = PadInfFrm.Text
            ErrMsgString = GetErrMsg(33010, ErrLevel, ErrArgCnt, ErrArgTbl)
            ans = MsgBox(ErrMsgString, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Me.Text)
            If ans = MsgBoxResult.No Then
                IgnoreEvent = True
                Group_nameCmb.SelectedIndex = OldGroup_nameCmbIdx
                IgnoreEvent = False
                Exit Sub
            Else
                PadApplyBtn.Enabled = False
            End If
        End If

        ' Order matters: tabs are rebuilt for the new group before the selected tab's index is
        ' used to pick the pad.
        Call DspCurGroupFrmData(Group_nameCmb.SelectedIndex)

        Call CreTabStrip(Group_nameCmb.SelectedIndex)

        Call DspCurPadInfFrmData(Group_nameCmb.SelectedIndex, TabStrip1.SelectedItem.Index)
        Call MySetFocus(Group_nameCmb)
    End Sub
	
    Private Sub Group_nameCmb_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Group_nameCmb.Enter
		OldGroup_nameCmbIdx = Group_nameCmb.SelectedIndex
    End Sub
	
    ''' <summary>
    ''' On success the group section is no longer flagged; on failure the button stays enabled.
    ''' </summary>
    Private Sub GroupApplyBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GroupApplyBtn.Click
        Dim Ret As Boolean

        Ret = UpdateTB_TK_GROUP_INF(EditMode, SelectMcnk)
        If Not Ret Then Exit Sub

        GroupApplyBtn.Enabled = False
    End Sub
	
    ''' <summary>
    ''' Writes Ad_limit_x for each group of machine i_mcnk in mode 300 or deletes that machine's
    ''' group rows in mode 500; mode 200 opens the whole table and changes nothing. It has no On
    ''' Error Resume Next and returns True once the result set is closed.
    ''' </summary>
    Function UpdateTB_TK_GROUP_INF(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        Dim i As Short
		Dim Key_str As String
        Dim Buff, Tbl_name As String

		Dim rs As RDO.rdoResultset
        Dim sBuf As Short

		UpdateTB_TK_GROUP_INF = False
		
		Tbl_name = "TB_TK_GROUP_INF"
		Key_str = "Mac_name"

        If (i_mode = 200) Then
            Buff = "select * from " & Tbl_name
        Else
            Buff = "select * from " & Tbl_name & " where " & Key_str & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' order by Group_name"
        End If

        rs = MasinfDB.OpenResultset(Buff, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)

			
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then

        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_TK_GROUP_INF = False
            Exit Function
        End If

        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
            ' Groups are walked in slot order, which matches the Group_name order of both this
            ' query and GetTK_GROUP_INF, so slot i goes to the i-th row.
            For i = Compatibility.VB6.GetItemData(Group_nameCmb, 0) To Compatibility.VB6.GetItemData(Group_nameCmb, Group_nameCmb.Items.Count - 1)
                rs.Edit()
                rs.rdoColumns("Ad_limit_x").Value = TB_TK_GROUP_INFTbl(i).Ad_limit_x
                rs.Update()
                rs.MoveNext()
            Next i
        ElseIf i_mode = 500 Then
            Do Until rs.EOF
                rs.Delete()
                rs.MoveNext()
            Loop 
        End If

        rs.Close()

        UpdateTB_TK_GROUP_INF = True
		
	End Function
	
    ''' <summary>
    ''' Stores the chosen kind's item data into the pad of the current tab and flags the pad
    ''' section; skipped while IgnoreEvent is set or when no group or tab is selected.
    ''' </summary>
    Private Sub KindCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles KindCmb.SelectedIndexChanged
        Dim sBuf As Short
        Dim Tab_Idx As Short

        If IgnoreEvent Then Exit Sub

        Tab_Idx = TabStrip1.SelectedItem.Index
        If Group_nameCmb.SelectedIndex < 0 Or Tab_Idx < 1 Then Exit Sub

        sBuf = Compatibility.VB6.GetItemData(Group_nameCmb, Group_nameCmb.SelectedIndex)

        TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(Tab_Idx).Kind = Compatibility.VB6.GetItemData(KindCmb, KindCmb.SelectedIndex)

        PadApplyBtn.Enabled = True
    End Sub
	
    ''' <summary>
    ''' ChkTabProc must pass before the selected group's pads are written; the flag is cleared only
    ''' when both steps succeed.
    ''' </summary>
    Private Sub PadApplyBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PadApplyBtn.Click
        Dim Ret As Boolean

        Ret = ChkTabProc()
        If Not Ret Then Exit Sub

        Ret = UpdateTB_TK_ADPAD_INF(EditMode, SelectMcnk, Group_nameCmb.Text)
        If Not Ret Then Exit Sub

        PadApplyBtn.Enabled = False

    End Sub

    ''' <summary>
    ''' Applies the row offsets: for each row in PadByRowCmb, its Compensation_x/y is added to the
    ''' position of every pad with that Row in every group, and the shown position is refreshed if
    ''' the current tab is one of those pads. Once ChkTblProc passes, offsets are reset to zero so a
    ''' second click does not add them again, and each group's pads are written to the database.
    ''' </summary>
    Private Sub PadRowApplyBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PadRowApplyBtn.Click
        Dim i As Short
        Dim PadRowCnt, GroupCnt, Tab_number As Short
        Dim Row As Object
        ' GetTabIdxByRow fills this with tab indices, which are read from slot 1 to Tab_number; it
        ' is sized one larger than the tab count.
        Dim TabIdx(TabStrip1.Tabs.Count) As Short
        Dim j As Short
        Dim Tab_idx, TabCnt As Short
        Dim Ret As Boolean
        Dim Buff As String

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        If (Group_nameCmb.SelectedIndex >= 0 And PadByRowCmb.SelectedIndex >= 0) Then

            For Row = 0 To PadByRowCmb.Items.Count - 1
                ' Combo index Row maps to PadByRowTbl slot Row + 1.
                j = Row + 1
                PadRowCnt = Compatibility.VB6.GetItemData(PadByRowCmb, Row)

                Call GetTabIdxByRow(PadRowCnt, TabIdx, Tab_number)

                For GroupCnt = Compatibility.VB6.GetItemData(Group_nameCmb, 0) To Compatibility.VB6.GetItemData(Group_nameCmb, Group_nameCmb.Items.Count - 1)

                    For i = 1 To TB_TK_GROUP_INFTbl(GroupCnt).Pad_number
                        If TB_TK_GROUP_INFTbl(GroupCnt).TK_ADPAD_INFTbl(i).Row = PadRowCnt Then
                            ' Example: a pad in row 3 at Position_x 10.0 with a row 3
                            ' Compensation_x of 0.5 moves to 10.5.
                            TB_TK_GROUP_INFTbl(GroupCnt).TK_ADPAD_INFTbl(i).Position_x = TB_TK_GROUP_INFTbl(GroupCnt).TK_ADPAD_INFTbl(i).Position_x + PadByRowTbl(j).Compensation_x
                            TB_TK_GROUP_INFTbl(GroupCnt).TK_ADPAD_INFTbl(i).Position_y = TB_TK_GROUP_INFTbl(GroupCnt).TK_ADPAD_INFTbl(i).Position_y + PadByRowTbl(j).Compensation_y
                        End If
                    Next i
                Next GroupCnt

                ' Only the selected group's pads are on screen, so only that group is checked
                ' against the current tab.
                GroupCnt = Compatibility.VB6.GetItemData(Group_nameCmb, Group_nameCmb.SelectedIndex)
                For TabCnt = 1 To Tab_number
                    Tab_idx = TabIdx(TabCnt)

                    If TabStrip1.SelectedItem.Index = Tab_idx Then
                        ' IgnoreEvent stops Position_xTxt_TextChanged from flagging the pad
                        ' section while the shifted values are shown.
                        IgnoreEvent = True

                        Position_xTxt.Text = DecimalFormat(TB_TK_GROUP_INFTbl(GroupCnt).TK_ADPAD_INFTbl(Tab_idx).Position_x, 4, gl_keta)
                        Position_yTxt.Text = DecimalFormat(TB_TK_GROUP_INFTbl(GroupCnt).TK_ADPAD_INFTbl(Tab_idx).Position_y, 4, gl_keta)

                        IgnoreEvent = False
                    End If
                Next TabCnt
            Next Row

        End If


        Ret = ChkTblProc()
        If Ret Then

            For Row = 0 To PadByRowCmb.Items.Count - 1
                j = Row + 1
                PadByRowTbl(j).Row = PadRowCnt
                PadByRowTbl(j).Compensation_x = 0
                PadByRowTbl(j).Compensation_y = 0
            Next Row

            ' Shows the now-zeroed offsets for the selected row.
            Call DspCurPadByRowFrmData(PadByRowCmb.SelectedIndex)

            PadRowApplyBtn.Enabled = False
            ' Each group is saved under its trimmed combo text; the loop stops at the first failed
            ' update.
            For i = 0 To Group_nameCmb.Items.Count - 1
                Buff = Trim(Compatibility.VB6.GetItemString(Group_nameCmb, i))
                Ret = UpdateTB_TK_ADPAD_INF(EditMode, SelectMcnk, Buff)
                If Not Ret Then Exit For
            Next i
        End If

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
	
    ''' <summary>
    ''' Stores the X position into the pad of the current tab and flags the pad section; skipped
    ''' while IgnoreEvent is set or when no group or tab is selected.
    ''' </summary>
    Private Sub Position_xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Position_xTxt.TextChanged
        Dim sBuf As Short
        Dim Tab_idx As Short

        If IgnoreEvent Then Exit Sub

        Input2Num(Position_xTxt, 4, gl_keta, 0)

        Tab_idx = TabStrip1.SelectedItem.Index
        If Group_nameCmb.SelectedIndex >= 0 And Tab_idx >= 1 Then
            sBuf = Compatibility.VB6.GetItemData(Group_nameCmb, Group_nameCmb.SelectedIndex)
            TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(Tab_idx).Position_x = MyVal(Position_xTxt.Text)
            PadApplyBtn.Enabled = True
        End If

    End Sub

    Private Sub Position_xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Position_xTxt.Enter

        EventGotFocus(Position_xTxt, 2)

    End Sub

    ''' <summary>
    ''' Same key handling as Ad_limit_xTxt_KeyPress, but flags the pad section.
    ''' </summary>
    Private Sub Position_xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Position_xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        PadApplyBtn.Enabled = True

        EventKeyPress(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Stores the Y position into the current pad; the pad section is flagged by the KeyPress
    ''' handler rather than here.
    ''' </summary>
    Private Sub Position_yTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Position_yTxt.TextChanged
        Dim sBuf As Short
        Dim Tab_idx As Short

        If IgnoreEvent Then Exit Sub

        Input2Num(Position_yTxt, 4, gl_keta, 0)


        Tab_idx = TabStrip1.SelectedItem.Index
        If Group_nameCmb.SelectedIndex >= 0 And Tab_idx >= 1 Then
            sBuf = Compatibility.VB6.GetItemData(Group_nameCmb, Group_nameCmb.SelectedIndex)
            TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(Tab_idx).Position_y = MyVal(Position_yTxt.Text)
        End If

    End Sub

    Private Sub Position_yTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Position_yTxt.Enter

        EventGotFocus(Position_yTxt, 2)

    End Sub

    Private Sub Position_yTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Position_yTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        PadApplyBtn.Enabled = True

        EventKeyPress(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Stores the value as the pending X offset of the selected row's slot (combo index + 1); it
    ''' changes pad positions only when PadRowApplyBtn is clicked.
    ''' </summary>
    Private Sub RowPosition_xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RowPosition_xTxt.TextChanged
        Dim sBuf As Short

        Input2Num(RowPosition_xTxt, 3, gl_keta, 0)

        If PadByRowCmb.SelectedIndex >= 0 Then
            sBuf = PadByRowCmb.SelectedIndex + 1
            PadByRowTbl(sBuf).Compensation_x = MyVal(RowPosition_xTxt.Text)

        End If

    End Sub

    Private Sub RowPosition_xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RowPosition_xTxt.Enter

        EventGotFocus(RowPosition_xTxt, 2)

    End Sub

    ''' <summary>
    ''' Flags the row offset section as changed; key filtering is the same as in the other KeyPress
    ''' handlers.
    ''' </summary>
    Private Sub RowPosition_xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles RowPosition_xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        PadRowApplyBtn.Enabled = True

        EventKeyPress(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same as the X offset handler, for Compensation_y.
    ''' </summary>
    Private Sub RowPosition_yTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RowPosition_yTxt.TextChanged
        Dim sBuf As Short

        Input2Num(RowPosition_yTxt, 3, gl_keta, 0)

        If PadByRowCmb.SelectedIndex >= 0 Then
            sBuf = PadByRowCmb.SelectedIndex + 1
            PadByRowTbl(sBuf).Compensation_y = MyVal(RowPosition_yTxt.Text)
        End If

    End Sub

    Private Sub RowPosition_yTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RowPosition_yTxt.Enter

        EventGotFocus(RowPosition_yTxt, 2)

    End Sub

    Private Sub RowPosition_yTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles RowPosition_yTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        PadRowApplyBtn.Enabled = True

        EventKeyPress(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Stores the value into Size_x of the current tab's pad in the selected group, once both a
    ''' group and a tab are selected.
    ''' </summary>
    Private Sub Size_xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_xTxt.TextChanged
        Dim sBuf As Short
        Dim Tab_idx As Short

        Input2Num(Size_xTxt, 4, gl_keta, 0)

        Tab_idx = TabStrip1.SelectedItem.Index

        If Group_nameCmb.SelectedIndex >= 0 And Tab_idx >= 1 Then
            sBuf = Compatibility.VB6.GetItemData(Group_nameCmb, Group_nameCmb.SelectedIndex)
            TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(Tab_idx).Size_x = MyVal(Size_xTxt.Text)
        End If

    End Sub

    Private Sub Size_xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_xTxt.Enter

        EventGotFocus(Size_xTxt, 2)

    End Sub

    ''' <summary>
    ''' Flags the pad section as changed; key filtering is the same as in the other KeyPress
    ''' handlers.
    ''' </summary>
    Private Sub Size_xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Size_xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        PadApplyBtn.Enabled = True

        EventKeyPress(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same as the Size_x handler, for Size_y.
    ''' </summary>
    Private Sub Size_yTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_yTxt.TextChanged
        Dim sBuf As Short
        Dim Tab_idx As Short

        Input2Num(Size_yTxt, 4, gl_keta, 0)

        Tab_idx = TabStrip1.SelectedItem.Index

        If Group_nameCmb.SelectedIndex >= 0 And Tab_idx >= 1 Then
            sBuf = Compatibility.VB6.GetItemData(Group_nameCmb, Group_nameCmb.SelectedIndex)
            TB_TK_GROUP_INFTbl(sBuf).TK_ADPAD_INFTbl(Tab_idx).Size_y = MyVal(Size_yTxt.Text)
        End If

    End Sub

    Private Sub Size_yTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_yTxt.Enter

        EventGotFocus(Size_yTxt, 2)

    End Sub

    ''' <summary>
    ''' Flags the pad section as changed; key filtering is the same as in the other KeyPress
    ''' handlers.
    ''' </summary>
    Private Sub Size_yTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Size_yTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        PadApplyBtn.Enabled = True

        EventKeyPress(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
