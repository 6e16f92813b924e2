' Loads rows of the TB_CDECS table for one key pair into indexed global arrays and copies those
' globals onto arrays of combo boxes, text boxes and option buttons. It also marks user edits with
' the TB_CDECS_Touched and TB_CUTHD_Touched flags, and opens an external detail dialog chosen by
' machine kind. GetCurDBCDECS must run before SetGlobalToGamenCDECS. It keeps each usable row in
' the shared CurRS and calls SetDBToGlobalCDECS, which fills one slot of every gl_DEC array.
' SetGlobalToGamenCDECS then reads slots 1 to 6 back onto the controls. Option and combo handlers
' ignore changes while FormLoadFlg is set, so filling the screen from globals is not counted as an
' edit.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナ生成コード "
#End Region 
    ''' <summary>
    ''' Returns True when the query succeeds and returns at least one row. It returns False on an
    ''' empty result, on a return code other than 0 or 1, or on any runtime error. When two rows
    ''' share a DECshapek, the later row overwrites the earlier slot.
    ''' </summary>
    Function GetCurDBCDECS(ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
        Dim wk_idx As Short
        Dim sqlst As String

        ' Any runtime error jumps to DATAERR, which closes the resultset and returns False. That
        ' includes a DECshapek that CShort cannot convert, or one outside the global arrays'
        ' bounds.
        On Error GoTo DATAERR
        GetCurDBCDECS = True

        ' Both keys are trimmed and single quotes are doubled so each value stays inside its SQL
        ' literal; for example O'K is sent as 'O''K'. The space appended to i_lascrmk is removed
        ' again by Trim.
        sqlst = "select * from TB_CDECS " _
                & "where DECmcnk = '" & Replace(Trim(i_mcnk), "'", "''") & "'" _
                & " and DEClascrmk = '" & Replace(Trim(i_lascrmk & Space(1)), "'", "''") & "'"

        ' A static, read-only resultset is enough here, because the rows are only walked forward
        ' with MoveNext and copied into globals.
        CdecsRS = MasinfDB.OpenResultset(sqlst, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
        ' Only the first entry of the RDO error collection is checked. Return codes 0 and 1 count
        ' as success. Any other code shows message 32000 with no arguments, closes the resultset
        ' and returns False.
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            ErrArgCnt = 0
            Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            CdecsRS.Close()
            GetCurDBCDECS = False
            Exit Function
        End If

        ' An empty result is handled like an error: control goes to DATAERR, which returns False.
        If CdecsRS.EOF Then GoTo DATAERR
        Do Until CdecsRS.EOF
            ' Rows whose DECshapek is null are skipped without touching any slot. The function
            ' still returns True if at least one row was read.
            If Not (IsDBNull(CdecsRS.rdoColumns("DECshapek").Value)) Then
                GetCurDBCDECS = True
                ' DECshapek is used directly as the array index. A row with DECshapek 3 fills slot
                ' 3 of every gl_DEC array, which SetGlobalToGamenCDECS later shows on the controls
                ' with index 3.
                wk_idx = CShort(CdecsRS.rdoColumns("DECshapek").Value)
                ' SetDBToGlobalCDECS reads from CurRS, not CdecsRS, so CurRS must point at the
                ' current row before the call.
                CurRS = CdecsRS

                Call SetDBToGlobalCDECS(wk_idx)
            End If
            CdecsRS.MoveNext()
        Loop
        CdecsRS.Close()
        Exit Function

DATAERR:
        ' On Error GoTo -1 clears the error being handled so that Resume Next can take effect. A
        ' failing Close, for example when the resultset never opened, is then ignored.
        On Error GoTo -1
        On Error Resume Next
        CdecsRS.Close()
        GetCurDBCDECS = False
    End Function
    ''' <summary>
    ''' Copies the current CurRS row into slot i_idx. Check and type columns are formatted with
    ''' widths 1 or 2 and 0 as the third argument. The max columns use 5 and gl_keta, the same pair
    ''' the DECmax text boxes pass to Input2Num, so loaded and typed values share one layout.
    ''' </summary>
    Sub SetDBToGlobalCDECS(ByRef i_idx As Short)
        gl_DECshapek(i_idx) = DecimalFormat(CurRS.rdoColumns("DECshapek"), 1, 0)
        gl_DECchekx(i_idx) = DecimalFormat(CurRS.rdoColumns("DECchekx"), 1, 0)
        gl_DECtype1x(i_idx) = DecimalFormat(CurRS.rdoColumns("DECtype1x"), 2, 0)
        gl_DECmax1x(i_idx) = DecimalFormat(CurRS.rdoColumns("DECmax1x"), 5, gl_keta)
        gl_DECtype2x(i_idx) = DecimalFormat(CurRS.rdoColumns("DECtype2x"), 2, 0)
        gl_DECmax2x(i_idx) = DecimalFormat(CurRS.rdoColumns("DECmax2x"), 5, gl_keta)
        gl_DECtype3x(i_idx) = DecimalFormat(CurRS.rdoColumns("DECtype3x"), 2, 0)
        gl_DECmax3x(i_idx) = DecimalFormat(CurRS.rdoColumns("DECmax3x"), 5, gl_keta)
        gl_DECtype4x(i_idx) = DecimalFormat(CurRS.rdoColumns("DECtype4x"), 2, 0)
        gl_DECmax4x(i_idx) = DecimalFormat(CurRS.rdoColumns("DECmax4x"), 5, gl_keta)
        gl_DECtype5x(i_idx) = DecimalFormat(CurRS.rdoColumns("DECtype5x"), 2, 0)
        gl_DECmax5x(i_idx) = DecimalFormat(CurRS.rdoColumns("DECmax5x"), 5, gl_keta)
    End Sub
    ''' <summary>
    ''' Fills slots 1 to 6 of the detail controls. Each combo box is set to the item whose ItemData
    ''' equals the stored numeric type, looked up by GetCmbIdxByItemData. The fifth group sets only
    ''' its combo box here, while groups 1 to 4 also set their max text box.
    ''' </summary>
    Sub SetGlobalToGamenCDECS()
        Dim i As Short
        Dim wk_chk As String
        ' The loop assumes every control array and gl_DEC array has indexes 1 to 6.
        For i = 1 To 6
            DECtype1xCmb(i).SelectedIndex = GetCmbIdxByItemData(DECtype1xCmb(i), MyVal(gl_DECtype1x(i)))
            DECmax1xTxt(i).Text = Trim(gl_DECmax1x(i))
            DECtype2xCmb(i).SelectedIndex = GetCmbIdxByItemData(DECtype2xCmb(i), MyVal(gl_DECtype2x(i)))
            DECmax2xTxt(i).Text = Trim(gl_DECmax2x(i))
            DECtype3xCmb(i).SelectedIndex = GetCmbIdxByItemData(DECtype3xCmb(i), MyVal(gl_DECtype3x(i)))
            DECmax3xTxt(i).Text = Trim(gl_DECmax3x(i))
            DECtype4xCmb(i).SelectedIndex = GetCmbIdxByItemData(DECtype4xCmb(i), MyVal(gl_DECtype4x(i)))
            DECmax4xTxt(i).Text = Trim(gl_DECmax4x(i))
            DECtype5xCmb(i).SelectedIndex = GetCmbIdxByItemData(DECtype5xCmb(i), MyVal(gl_DECtype5x(i)))
            ' The check option pair is set only for slots 3 to 6, so gl_DECchekx in slots 1 and 2
            ' never reaches the screen. A value of 0 selects DECchekx0Opt; any other value, for
            ' example 2, selects DECchekx1Opt.
            If 3 <= i Then
                wk_chk = Trim(gl_DECchekx(i))
                If MyVal(wk_chk) = 0 Then
                    DECchekx0Opt(i).Checked = True
                Else
                    DECchekx1Opt(i).Checked = True
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Copies eleven rows, 0 to 10, of the PRO globals into text boxes without trimming. Row 0
    ''' fills K2PtmxTxt in place of the speed and bmax boxes, which exist only for rows 1 to 10.
    ''' Every row gets the out, frq, dut, gkd and gfl values.
    ''' </summary>
    Private Sub SetGlobalToGamenCPROC2()
        Dim i As Short
        For i = 0 To 10
            If i = 0 Then
                K2PtmxTxt(i).Text = gl_PROptmx(i)
            Else
                K2SpdxTxt(i).Text = gl_PROspdx(i)
                K2BmaxTxt(i).Text = gl_PRObmax(i)
            End If
            K2OutxTxt(i).Text = gl_PROoutx(i)
            K2FrqxTxt(i).Text = gl_PROfrqx(i)
            K2DutxTxt(i).Text = gl_PROdutx(i)
            K2GkdxTxt(i).Text = gl_PROgkdx(i)
            K2GflxTxt(i).Text = gl_PROgflx(i)
        Next
    End Sub
    ''' <summary>
    ''' Puts the CUT globals on screen. The combo box is matched by ItemData. Each option pair
    ''' selects button 0 when the trimmed value is 0 and button 1 for any other value.
    ''' </summary>
    Public Sub SetGlobalToGamenCUTHD()
        Dim wk_manc As String

        ' 加工用途
        CUTmtinfxCmb.SelectedIndex = GetCmbIdxByItemData(CUTmtinfxCmb, MyVal(gl_CUTmtinfx))

        ' 穴あけ速度設定
        If MyVal(Trim(gl_CUTwnozinfx)) = 0 Then
            ' For example, a stored "0" checks button 0 and a stored "1" checks button 1.
            CUTwnozinfxOpt(0).Checked = True
        Else
            CUTwnozinfxOpt(1).Checked = True
        End If

        ' 移動中ピアス穴数
        CUTpiasnoxTxt.Text = Trim(gl_CUTpiasnox)

        ' 切断速度切換
        If MyVal(Trim(gl_CUTapproachx)) = 0 Then
            CUTapproachxOpt(0).Checked = True
        Else
            CUTapproachxOpt(1).Checked = True
        End If

        ' 機械結線
        wk_manc = gl_CUTmanuconnox
        If wk_manc = "1" Then
        End If

    End Sub

    ' 穴あけ画面
    Private Sub CpiasDetailBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CpiasDetailBtn.Click
        ' Button index 0, 1 or 2 becomes dialog parameter 10, 11 or 12. Any other index leaves prm
        ' at its default of 0.
        Dim Index As Short = CpiasDetailBtn.GetIndex(eventSender)
        Dim stat As Integer
        Dim prm As Integer
        Dim wk_mcn_knd As Short
        Dim wk_Errmsg As String

        Select Case Index
            Case 0
                prm = 10
            Case 1
                prm = 11
            Case 2
                prm = 12
        End Select

        ' SelectMcnk, SelectMcnKind and SelectSetudanLascrmk come from the current selection, so
        ' they must be set before any detail button is used.
        wk_mcn_knd = SelectMcnKind
        ' Machine kinds 24000 to 29999 open the dialog through DRIVER_FILE_NAME. All other kinds
        ' pass the kind itself to BrirevanPDLOthMacLasCutDLG.
        If (24000 <= wk_mcn_knd And wk_mcn_knd <= 29999) Then
            stat = MD_OthMacLasCutDLG(DRIVER_FILE_NAME, SelectMcnk, SelectSetudanLascrmk, prm)

            ' A nonzero status shows message 30501 with one argument, a text of the failed call
            ' and its arguments, so the user can see which dialog call failed.
            If stat <> 0 Then
                wk_Errmsg = "MD_OthMacLasCutDLG(" & DRIVER_FILE_NAME & " ," & SelectMcnk & "," & wk_mcn_knd & "," & SelectSetudanLascrmk & "," & prm & ")"
                ErrArgCnt = 1
                ErrArgTbl(0) = wk_Errmsg
                Call DspErrMsg(30501, ErrArgCnt, ErrArgTbl)
            End If
        Else
            stat = BrirevanPDLOthMacLasCutDLG(SelectMcnk, wk_mcn_knd, SelectSetudanLascrmk, prm)

            If stat <> 0 Then
                wk_Errmsg = "BrirevanPDLOthMacLasCutDLG(" & SelectMcnk & "," & wk_mcn_knd & "," & SelectSetudanLascrmk & "," & prm & ")"
                ErrArgCnt = 1
                ErrArgTbl(0) = wk_Errmsg
                Call DspErrMsg(30501, ErrArgCnt, ErrArgTbl)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Button index n in the range 1 to 10 becomes parameter n minus 1; for example, button 4 sends
    ''' prm 3. Index 0 or any other index leaves prm at 0, so it behaves like button 1.
    ''' </summary>
    Private Sub Cproc4DetailBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cproc4DetailBtn.Click
        Dim Index As Short = Cproc4DetailBtn.GetIndex(eventSender)
        Dim stat As Integer
        Dim prm As Integer
        Dim wk_mcn_knd As Short
        Dim wk_Errmsg As String

        Select Case Index
            Case 1
                prm = 0
            Case 2
                prm = 1
            Case 3
                prm = 2
            Case 4
                prm = 3
            Case 5
                prm = 4
            Case 6
                prm = 5
            Case 7
                prm = 6
            Case 8
                prm = 7
            Case 9
                prm = 8
            Case 10
                prm = 9
        End Select

        ' The same machine-kind split as the piercing button applies, with the Cproc4 parameter
        ' range 0 to 9 in place of 10 to 12.
        wk_mcn_knd = SelectMcnKind
        ' Machine kinds 24000 to 29999 open the dialog through DRIVER_FILE_NAME. All other kinds
        ' pass the kind itself to BrirevanPDLOthMacLasCutDLG.
        If (24000 <= wk_mcn_knd And wk_mcn_knd <= 29999) Then
            stat = MD_OthMacLasCutDLG(DRIVER_FILE_NAME, SelectMcnk, SelectSetudanLascrmk, prm)

            ' On failure the same message 30501 is shown, built from the same call text, so both
            ' detail buttons report errors the same way.
            If stat <> 0 Then
                wk_Errmsg = "MD_OthMacLasCutDLG(" & DRIVER_FILE_NAME & " ," & SelectMcnk & "," & wk_mcn_knd & "," & SelectSetudanLascrmk & "," & prm & ")"
                ErrArgCnt = 1
                ErrArgTbl(0) = wk_Errmsg
                Call DspErrMsg(30501, ErrArgCnt, ErrArgTbl)
            End If
        Else

            stat = BrirevanPDLOthMacLasCutDLG(SelectMcnk, wk_mcn_knd, SelectSetudanLascrmk, prm)
            If stat <> 0 Then
                wk_Errmsg = "BrirevanPDLOthMacLasCutDLG(" & SelectMcnk & "," & wk_mcn_knd & "," & SelectSetudanLascrmk & "," & prm & ")"
                ErrArgCnt = 1
                ErrArgTbl(0) = wk_Errmsg
                Call DspErrMsg(30501, ErrArgCnt, ErrArgTbl)
            End If
        End If

    End Sub

    ' 切断画面

    Private Sub CUTapproachxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CUTapproachxOpt.CheckedChanged
        ' CheckedChanged fires for the button being unchecked as well as for the one being
        ' checked. Acting only on the checked sender flags each user change once. During form load
        ' the change is ignored, so SetGlobalToGamenCUTHD does not mark the cut settings as
        ' edited.
        If eventSender.Checked Then
            Dim Index As Short = CUTapproachxOpt.GetIndex(eventSender)
            If FormLoadFlg Then
                Exit Sub
            End If
            TB_CUTHD_Touched = True
        End If
    End Sub

    ''' <summary>
    ''' Picking DECchekx0Opt after load marks the TB_CDECS data as edited; loading from globals does
    ''' not.
    ''' </summary>
    Private Sub DECchekx0Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECchekx0Opt.CheckedChanged
        If eventSender.Checked Then
            Dim Index As Short = DECchekx0Opt.GetIndex(eventSender)
            If FormLoadFlg Then
                Exit Sub
            End If
            TB_CDECS_Touched = True
        End If
    End Sub

    ''' <summary>
    ''' This is the partner of DECchekx0Opt, so a switch in either direction sets TB_CDECS_Touched
    ''' exactly once.
    ''' </summary>
    Private Sub DECchekx1Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECchekx1Opt.CheckedChanged
        If eventSender.Checked Then
            Dim Index As Short = DECchekx1Opt.GetIndex(eventSender)
            If FormLoadFlg Then
                Exit Sub
            End If
            TB_CDECS_Touched = True
        End If
    End Sub

    ''' <summary>
    ''' Input2Num reformats the typed text with 5 and gl_keta. The matching label then shows the
    ''' trimmed text followed by GT_MARK. This handler does not set TB_CDECS_Touched, so text filled
    ''' in by SetGlobalToGamenCDECS updates the label without counting as an edit.
    ''' </summary>
    Private Sub DECmax1xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECmax1xTxt.TextChanged
        Dim Index As Short = DECmax1xTxt.GetIndex(eventSender)
        Input2Num(DECmax1xTxt(Index), 5, gl_keta, 0)
        DECFromValue1Lbl(Index).Text = Trim(DECmax1xTxt(Index).Text) & GT_MARK
    End Sub

    ''' <summary>
    ''' Entering the box calls EventGotFocus with mode 2, the same value used for every DECmax box.
    ''' </summary>
    Private Sub DECmax1xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECmax1xTxt.Enter
        Dim Index As Short = DECmax1xTxt.GetIndex(eventSender)
        EventGotFocus(DECmax1xTxt(Index), 2)

    End Sub

    ''' <summary>
    ''' TB_CDECS_Touched is set on every key press, even while loading and even if the key is then
    ''' rejected. After EventKeyPress, the possibly changed code is written back to KeyChar. A code
    ''' of 0 sets Handled, so the key never reaches the box.
    ''' </summary>
    Private Sub DECmax1xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles DECmax1xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = DECmax1xTxt.GetIndex(eventSender)
        TB_CDECS_Touched = True
        EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Group 2 works like group 1: the value is reformatted with 5 and gl_keta and mirrored onto
    ''' DECFromValue2Lbl.
    ''' </summary>
    Private Sub DECmax2xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECmax2xTxt.TextChanged
        Dim Index As Short = DECmax2xTxt.GetIndex(eventSender)
        Input2Num(DECmax2xTxt(Index), 5, gl_keta, 0)
        DECFromValue2Lbl(Index).Text = Trim(DECmax2xTxt(Index).Text) & GT_MARK
    End Sub

    ''' <summary>
    ''' Focus handling for group 2 matches group 1 and uses mode 2.
    ''' </summary>
    Private Sub DECmax2xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECmax2xTxt.Enter
        Dim Index As Short = DECmax2xTxt.GetIndex(eventSender)
        EventGotFocus(DECmax2xTxt(Index), 2)
    End Sub

    ''' <summary>
    ''' Any key in a group 2 box marks TB_CDECS as edited, and a code of 0 from EventKeyPress
    ''' suppresses the key.
    ''' </summary>
    Private Sub DECmax2xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles DECmax2xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = DECmax2xTxt.GetIndex(eventSender)
        TB_CDECS_Touched = True
        EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Group 3 works like group 1, mirrored onto DECFromValue3Lbl.
    ''' </summary>
    Private Sub DECmax3xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECmax3xTxt.TextChanged
        Dim Index As Short = DECmax3xTxt.GetIndex(eventSender)
        Input2Num(DECmax3xTxt(Index), 5, gl_keta, 0)
        DECFromValue3Lbl(Index).Text = Trim(DECmax3xTxt(Index).Text) & GT_MARK
    End Sub

    ''' <summary>
    ''' Focus handling for group 3 matches group 1.
    ''' </summary>
    Private Sub DECmax3xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECmax3xTxt.Enter
        Dim Index As Short = DECmax3xTxt.GetIndex(eventSender)
        EventGotFocus(DECmax3xTxt(Index), 2)
    End Sub

    ''' <summary>
    ''' Key handling for group 3 matches group 1, including setting the touched flag before
    ''' filtering.
    ''' </summary>
    Private Sub DECmax3xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles DECmax3xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = DECmax3xTxt.GetIndex(eventSender)
        TB_CDECS_Touched = True
        EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Group 4 works like group 1, mirrored onto DECFromValue4Lbl.
    ''' </summary>
    Private Sub DECmax4xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECmax4xTxt.TextChanged
        Dim Index As Short = DECmax4xTxt.GetIndex(eventSender)
        Input2Num(DECmax4xTxt(Index), 5, gl_keta, 0)
        DECFromValue4Lbl(Index).Text = Trim(DECmax4xTxt(Index).Text) & GT_MARK
    End Sub

    ''' <summary>
    ''' Focus handling for group 4 matches group 1.
    ''' </summary>
    Private Sub DECmax4xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECmax4xTxt.Enter
        Dim Index As Short = DECmax4xTxt.GetIndex(eventSender)
        EventGotFocus(DECmax4xTxt(Index), 2)
    End Sub

    ''' <summary>
    ''' Key handling for group 4 matches group 1.
    ''' </summary>
    Private Sub DECmax4xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles DECmax4xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = DECmax4xTxt.GetIndex(eventSender)
        TB_CDECS_Touched = True
        EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' During form load the empty branch does nothing, so setting SelectedIndex in
    ''' SetGlobalToGamenCDECS is not recorded as an edit. After load, any new selection sets
    ''' TB_CDECS_Touched.
    ''' </summary>
    Private Sub DECtype1xCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECtype1xCmb.SelectedIndexChanged
        Dim Index As Short = DECtype1xCmb.GetIndex(eventSender)
        If FormLoadFlg Then

        Else
            TB_CDECS_Touched = True

        End If
    End Sub

    ''' <summary>
    ''' The type 2 combo boxes follow the same load rule as type 1.
    ''' </summary>
    Private Sub DECtype2xCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECtype2xCmb.SelectedIndexChanged
        Dim Index As Short = DECtype2xCmb.GetIndex(eventSender)
        If FormLoadFlg Then
        Else
            TB_CDECS_Touched = True
        End If
    End Sub

    ''' <summary>
    ''' The type 3 combo boxes follow the same load rule as type 1.
    ''' </summary>
    Private Sub DECtype3xCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECtype3xCmb.SelectedIndexChanged
        Dim Index As Short = DECtype3xCmb.GetIndex(eventSender)
        If FormLoadFlg Then
        Else
            TB_CDECS_Touched = True
        End If
    End Sub

    ''' <summary>
    ''' The type 4 combo boxes follow the same load rule as type 1.
    ''' </summary>
    Private Sub DECtype4xCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECtype4xCmb.SelectedIndexChanged
        Dim Index As Short = DECtype4xCmb.GetIndex(eventSender)
        If FormLoadFlg Then
        Else
            TB_CDECS_Touched = True
        End If
    End Sub

    ''' <summary>
    ''' The type 5 combo boxes follow the same load rule; they are the only type 5 controls that
    ''' SetGlobalToGamenCDECS fills.
    ''' </summary>
    Private Sub DECtype5xCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DECtype5xCmb.SelectedIndexChanged
        Dim Index As Short = DECtype5xCmb.GetIndex(eventSender)
        If FormLoadFlg Then
        Else
            TB_CDECS_Touched = True
        End If
    End Sub


End Class
