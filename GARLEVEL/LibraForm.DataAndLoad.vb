' Loads one machine's settings, named by SelectMcnk, from four tables over RDO and shows each
' table in its own panel on the form. Load sets the captions and raises FormLoadFlg. The first
' Activated event then applies the mode-dependent visibility, fills the kind combo and calls the
' four GetCurDB functions. Each of those functions puts a row into the shared CurRS and calls the
' matching SetToGamen routine, which formats its columns into the panel's controls. When a
' GetCurDB function returns False, its panel is hidden and its no-data label is shown. IgnoreEvent
' stays raised while code fills controls, so the attach-flag handler does not mark the machine
' data as touched.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports RDO
Partial Friend Class LibraForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Rebuilds the kind combo from UL_INFKindTbl entries 1 through UL_INFKindTblCnt, so the table
	''' is 1-based. Each item shows Data and carries MyVal(key) as its item data.
	''' SetToGamenLB_UL_INF later finds the selected item by that item data, so this must run before
	''' GetCurDBLB_UL_INF.
	''' </summary>
	Sub CreMyCmbs()
		Dim I As Short

        IgnoreEvent = True
		UL_INFKindCmb.Items.Clear()
		For I = 1 To UL_INFKindTblCnt
            UL_INFKindCmb.Items.Add(New VB6.ListBoxItem(UL_INFKindTbl(I).Data, CInt(MyVal(UL_INFKindTbl(I).key))))
		Next I
        IgnoreEvent = False

	End Sub
	
	''' <summary>
	''' Returns True only when a TB_LB_MACHINE row exists for the trimmed name and has been shown.
	''' It returns False when there is no row or the query reports an error. Single quotes are
	''' doubled, so a name A'B is sent as 'A''B'. Only the first row is displayed.
	''' </summary>
	Function GetCurDBLB_MACHINE(ByRef i_mcnk As String) As Boolean
		Dim SqlStr As String
		Dim RS As rdoResultset

        ' Errors do not raise here, so success is judged from rdoErrors(0). Return codes 0 and 1
        ' are accepted. Any other code shows message 32000 with no arguments and returns False.
        On Error Resume Next
		GetCurDBLB_MACHINE = True

        SqlStr = "select * from TB_LB_MACHINE where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "'"

        RS = MasinfDB.OpenResultset(SqlStr, ResultsetTypeConstants.rdOpenStatic, LockTypeConstants.rdConcurReadOnly)

        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode <> 0 And RDOrdoEngine_definst.rdoErrors(0).SQLRetcode <> 1 Then

            ErrArgCnt = 0
            Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            GetCurDBLB_MACHINE = False
            Exit Function

        End If

        If RS.EOF Then
            GetCurDBLB_MACHINE = False
        Else
            ' SetToGamenLB_MACHINE reads its columns from the shared CurRS, so this assignment
            ' must come before the call.
            CurRS = RS

            Call SetToGamenLB_MACHINE()
        End If
		RS.Close()
	End Function
	
	''' <summary>
	''' The shaft table can hold several rows for one machine. Each row is handed in turn through
	''' CurRS to SetToGamenLB_SHAFT, which places it by its Shaft_name. The result is True when at
	''' least one row was found.
	''' </summary>
	Function GetCurDBLB_SHAFT(ByRef i_mcnk As String) As Boolean
		Dim SqlStr As String
		Dim RS As rdoResultset

        On Error Resume Next
		GetCurDBLB_SHAFT = True

        SqlStr = "select * from TB_LB_SHAFT where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "'"

        RS = MasinfDB.OpenResultset(SqlStr, ResultsetTypeConstants.rdOpenStatic, LockTypeConstants.rdConcurReadOnly)

        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode <> 0 And RDOrdoEngine_definst.rdoErrors(0).SQLRetcode <> 1 Then

            ErrArgCnt = 0
            Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            GetCurDBLB_SHAFT = False
            Exit Function

        End If

        If RS.EOF Then
            GetCurDBLB_SHAFT = False
        Else
            ' If two rows carry the same Shaft_name, the later row's values overwrite the earlier
            ' ones in the same text boxes.
            Do While Not (RS.EOF)
                CurRS = RS

                Call SetToGamenLB_SHAFT()
                RS.MoveNext()
            Loop
        End If
		RS.Close()
	End Function
	
	''' <summary>
	''' Follows the same pattern as GetCurDBLB_MACHINE against TB_LB_SLIDE_CLAMP; only the first row
	''' is shown.
	''' </summary>
	Function GetCurDBLB_SLIDE_CLAMP(ByRef i_mcnk As String) As Boolean
		Dim SqlStr As String
		Dim RS As rdoResultset

        On Error Resume Next
        GetCurDBLB_SLIDE_CLAMP = True
        SqlStr = "select * from TB_LB_SLIDE_CLAMP where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "'"

        RS = MasinfDB.OpenResultset(SqlStr, ResultsetTypeConstants.rdOpenStatic, LockTypeConstants.rdConcurReadOnly)

        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode <> 0 And RDOrdoEngine_definst.rdoErrors(0).SQLRetcode <> 1 Then

            ErrArgCnt = 0
            Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            GetCurDBLB_SLIDE_CLAMP = False
            Exit Function

        End If

        If RS.EOF Then
            GetCurDBLB_SLIDE_CLAMP = False
        Else
            CurRS = RS

            Call SetToGamenLB_SLIDE_CLAMP()
        End If
		RS.Close()
	End Function
	
	''' <summary>
	''' Follows the same pattern against TB_LB_UL_INF. The kind combo must already be filled, or the
	''' Kind value finds no matching item.
	''' </summary>
	Function GetCurDBLB_UL_INF(ByRef i_mcnk As String) As Boolean
		Dim SqlStr As String
		Dim RS As rdoResultset

        On Error Resume Next
		GetCurDBLB_UL_INF = True

        SqlStr = "select * from TB_LB_UL_INF where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "'"

        RS = MasinfDB.OpenResultset(SqlStr, ResultsetTypeConstants.rdOpenStatic, LockTypeConstants.rdConcurReadOnly)

        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode <> 0 And RDOrdoEngine_definst.rdoErrors(0).SQLRetcode <> 1 Then

            ErrArgCnt = 0
            Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            GetCurDBLB_UL_INF = False
            Exit Function

        End If

        If RS.EOF Then
            GetCurDBLB_UL_INF = False
        Else
            CurRS = RS

            Call SetToGamenLB_UL_INF()
        End If
		RS.Close()
	End Function
	
	''' <summary>
	''' Fills every caption from the resource library hLib by numeric id. Id 5 is reused as the
	''' no-data text for all four panels.
	''' </summary>
	Sub SetCaptions()
				
        ' Sets the form's fonts from resources 10000 and 10001 before any caption text is
        ' assigned.
        Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))

        '-------SHAFT-------------------
        SHAFTFrm.Text = MyLoadResString(hLib, 1800)
        NonDataSHAFTLbl.Text = (MyLoadResString(hLib, 5))

        SHAFTShaft_nameLbl.Text = (MyLoadResString(hLib, 1826))
        SHAFTOriginLbl.Text = (MyLoadResString(hLib, 1827))
        SHAFTMinus_OTLbl.Text = (MyLoadResString(hLib, 1828))
        SHAFTStrokeLbl.Text = (MyLoadResString(hLib, 1829))
        SHAFTPlus_OTLbl.Text = (MyLoadResString(hLib, 1830))
        '-------MCN_CLIP---------------

        MCN_CLFrm.Text = MyLoadResString(hLib, 1802)
        NonDataMCNLbl.Text = MyLoadResString(hLib, 5)
        MCN_CL_WidthLbl.Text = MyLoadResString(hLib, 1803)
        MCN_CL_T_WidthLbl.Text = MyLoadResString(hLib, 1804)
        MCN_CL_B_WidthLbl.Text = MyLoadResString(hLib, 1805)
        MCN_GenLbl.Text = MyLoadResString(hLib, 1806)
        MCN_CL_GenFixLbl.Text = MyLoadResString(hLib, 1807)
        MCN_CL_GenSldLbl.Text = MyLoadResString(hLib, 1808)
        MCN_Spare_CL_DistLbl.Text = MyLoadResString(hLib, 1809)
        MCN_Atc_FlagLbl.Text = MyLoadResString(hLib, 1810)
        MCN_Position_YLbl.Text = MyLoadResString(hLib, 1811)

        '-------SLIDE_CLUMP-------------------

        SLIDE_CLUMPFrm.Text = MyLoadResString(hLib, 1812)
        NonDataSLIDELbl.Text = (MyLoadResString(hLib, 5))

        SLID_CLUMPStrock_headLbl.Text = (MyLoadResString(hLib, 1813))
        SLIDE_CLUMPSpaceLbl(1).Text = (MyLoadResString(hLib, 1814))
        SLIDE_CLUMPSpaceLbl(2).Text = (MyLoadResString(hLib, 1815))
        SLIDE_CLUMPSpaceLbl(3).Text = (MyLoadResString(hLib, 1816))

        '-------UL_INF-------------------

        UL_INFFrm.Text = (MyLoadResString(hLib, 1817))
        NonDataULLbl.Text = (MyLoadResString(hLib, 5))

        UL_INFKindLbl.Text = (MyLoadResString(hLib, 1818))
        UL_INFEnd_Std_PsLbl.Text = (MyLoadResString(hLib, 1819))
        UL_INFCenter_Std_PsLbl.Text = (MyLoadResString(hLib, 1820))
        UL_INFTipStd_PsLbl.Text = (MyLoadResString(hLib, 1821))
        UL_INFUL_SafetyLbl.Text = (MyLoadResString(hLib, 1822))
        UL_INFCarr_PartslLbl.Text = (MyLoadResString(hLib, 1824))
        UL_INFCarr_PartswLbl.Text = (MyLoadResString(hLib, 1825))

        ' The attach-flag option at index 1 gets resource 3 and index 0 gets resource 4. This
        ' matches SetToGamenLB_MACHINE, where only a stored value of 1 selects index 1.
        MCN_Atc_Flag(1).Text = (MyLoadResString(hLib, 3))
        MCN_Atc_Flag(0).Text = (MyLoadResString(hLib, 4))

    End Sub
	
	''' <summary>
	''' Each numeric column goes through DecimalFormat with 4 and gl_keta, the same arguments the
	''' text-change handlers pass to Input2Num. IgnoreEvent is raised so that setting the flag
	''' options does not set TB_LB_MACHINE_Touched.
	''' </summary>
	Sub SetToGamenLB_MACHINE()
        ' If a column is missing or fails to format, its control keeps its old text and the
        ' remaining columns are still filled.
        On Error Resume Next
        IgnoreEvent = True

        'MCN_Clip
        MCN_CL_T_WidthTxt.Text = DecimalFormat(CurRS.rdoColumns("CL_T_Width"), 4, gl_keta)
        MCN_CL_B_WidthTxt.Text = DecimalFormat(CurRS.rdoColumns("CL_B_Width"), 4, gl_keta)
        'MCN_GEN
        MCN_CL_GenFixTxt.Text = DecimalFormat(CurRS.rdoColumns("CL_Gen_Fix"), 4, gl_keta)
        MCN_CL_GenSldTxt.Text = DecimalFormat(CurRS.rdoColumns("CL_Gen_Sld"), 4, gl_keta)

        MCN_Spare_CL_DistTxt.Text = DecimalFormat(CurRS.rdoColumns("Spare_CL_Dist"), 4, gl_keta)
        ' A Null flag and any value other than 1 both select option 0. For example, a stored 2
        ' shows as option 0 and only 1 selects option 1.
        If (IsDBNull(CurRS.rdoColumns("Atc_Flag").Value)) Then
            MCN_Atc_Flag(0).Checked = True
        Else
            If CurRS.rdoColumns("Atc_Flag").Value = 1 Then
                MCN_Atc_Flag(1).Checked = True
            Else
                MCN_Atc_Flag(0).Checked = True
            End If
        End If
        'MCN_Position_Y
        MCN_Position_YTxt.Text = DecimalFormat(CurRS.rdoColumns("Position_y"), 4, gl_keta)

        IgnoreEvent = False
    End Sub
	
	Sub SetToGamenLB_SHAFT()
        Dim c_item_name As String

        On Error Resume Next


        ' The name is trimmed before comparison, so trailing padding in the column still matches.
        ' Names other than X, A, Y, CF and CR leave every shaft box unchanged.
        c_item_name = Trim(CurRS.rdoColumns("Shaft_name").Value & Space(1))

        '--- SHAFT(X) 
        If (c_item_name = "X") Then
            SHAFTXOriginTxt.Text = DecimalFormat(CurRS.rdoColumns("Origin"), 4, gl_keta)
            SHAFTXMinus_OTTxt.Text = DecimalFormat(CurRS.rdoColumns("Minus_OT"), 4, gl_keta)
            SHAFTXStrokeTxt.Text = DecimalFormat(CurRS.rdoColumns("Stroke"), 4, gl_keta)
            SHAFTXPlus_OTTxt.Text = DecimalFormat(CurRS.rdoColumns("Plus_OT"), 4, gl_keta)

            '--- SHAFT(A) 
        ElseIf (c_item_name = "A") Then
            SHAFTAOriginTxt.Text = DecimalFormat(CurRS.rdoColumns("Origin"), 4, gl_keta)
            SHAFTAMinus_OTTxt.Text = DecimalFormat(CurRS.rdoColumns("Minus_OT"), 4, gl_keta)
            SHAFTAStrokeTxt.Text = DecimalFormat(CurRS.rdoColumns("Stroke"), 4, gl_keta)
            SHAFTAPlus_OTTxt.Text = DecimalFormat(CurRS.rdoColumns("Plus_OT"), 4, gl_keta)

            '--- SHAFT(Y) 
        ElseIf (c_item_name = "Y") Then
            SHAFTYOriginTxt.Text = DecimalFormat(CurRS.rdoColumns("Origin"), 4, gl_keta)
            SHAFTYMinus_OTTxt.Text = DecimalFormat(CurRS.rdoColumns("Minus_OT"), 4, gl_keta)
            SHAFTYStrokeTxt.Text = DecimalFormat(CurRS.rdoColumns("Stroke"), 4, gl_keta)
            SHAFTYPlus_OTTxt.Text = DecimalFormat(CurRS.rdoColumns("Plus_OT"), 4, gl_keta)

            '--- SHAFT(CF) 
        ElseIf (c_item_name = "CF") Then
            SHAFTCFOriginTxt.Text = DecimalFormat(CurRS.rdoColumns("Origin"), 4, gl_keta)
            SHAFTCFMinus_OTTxt.Text = DecimalFormat(CurRS.rdoColumns("Minus_OT"), 4, gl_keta)
            SHAFTCFStrokeTxt.Text = DecimalFormat(CurRS.rdoColumns("Stroke"), 4, gl_keta)
            SHAFTCFPlus_OTTxt.Text = DecimalFormat(CurRS.rdoColumns("Plus_OT"), 4, gl_keta)

            '--- SHAFT(CR) 
        ElseIf (c_item_name = "CR") Then
            SHAFTCROriginTxt.Text = DecimalFormat(CurRS.rdoColumns("Origin"), 4, gl_keta)
            SHAFTCRMinus_OTTxt.Text = DecimalFormat(CurRS.rdoColumns("Minus_OT"), 4, gl_keta)
            SHAFTCRStrokeTxt.Text = DecimalFormat(CurRS.rdoColumns("Stroke"), 4, gl_keta)
            SHAFTCRPlus_OTTxt.Text = DecimalFormat(CurRS.rdoColumns("Plus_OT"), 4, gl_keta)

        End If
    End Sub
	
	''' <summary>
	''' Maps Stroke_head and Space_1 to Space_3 onto the head box and the indexed space boxes 1 to
	''' 3. IgnoreEvent is not raised here.
	''' </summary>
	Sub SetToGamenLB_SLIDE_CLAMP()
        On Error Resume Next


        SLID_CLUMPStrock_headTxt.Text = DecimalFormat(CurRS.rdoColumns("Stroke_head"), 4, gl_keta)
        SLIDE_CLUMPSpaceTxt(1).Text = DecimalFormat(CurRS.rdoColumns("Space_1"), 4, gl_keta)
        SLIDE_CLUMPSpaceTxt(2).Text = DecimalFormat(CurRS.rdoColumns("Space_2"), 4, gl_keta)
        SLIDE_CLUMPSpaceTxt(3).Text = DecimalFormat(CurRS.rdoColumns("Space_3"), 4, gl_keta)
    End Sub
	
	''' <summary>
	''' Selects the combo item whose item data equals the Kind column, then formats the six numeric
	''' columns. IgnoreEvent is held, so handlers that check it treat these changes as loading
	''' rather than editing.
	''' </summary>
	Sub SetToGamenLB_UL_INF()
                
        On Error Resume Next
        IgnoreEvent = True


        UL_INFKindCmb.SelectedIndex = GetCmbIdxByItemData(UL_INFKindCmb, CurRS.rdoColumns("Kind").Value)
        UL_INFEnd_Std_PsTxt.Text = DecimalFormat(CurRS.rdoColumns("End_Std_Ps"), 4, gl_keta)
        UL_INFCenter_Std_PsTxt.Text = DecimalFormat(CurRS.rdoColumns("Center_Std_Ps"), 4, gl_keta)
        UL_INFTipStd_PsTxt.Text = DecimalFormat(CurRS.rdoColumns("Tip_Std_Ps"), 4, gl_keta)
        UL_INFUL_SafetyTxt.Text = DecimalFormat(CurRS.rdoColumns("UL_Safety"), 4, gl_keta)
        UL_INFCarr_Parts_lTxt.Text = DecimalFormat(CurRS.rdoColumns("Carr_Parts_l"), 4, gl_keta)
        UL_INFCarr_Parts_wTxt.Text = DecimalFormat(CurRS.rdoColumns("Carr_Parts_w"), 4, gl_keta)

        IgnoreEvent = False

    End Sub
	
	''' <summary>
	''' Does its work only on the first activation after Load, because FormLoadFlg is cleared at the
	''' end; later activations do nothing. LibraBasePic is hidden while the panels fill and is shown
	''' again when they are done.
	''' </summary>
	Private Sub LibraForm_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Dim b_ret As Boolean
        If FormLoadFlg Then
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            LibraBasePic.Visible = False

            'MCN_In_mctx_Kind で モードチェック
            Call SetEnabledByMctx(SelectMcnKind)

            ' Visibility by mode and the edit-mode setup are applied before any data is loaded.
            ' The combo is built before the UL_INF row selects an item in it.
            Call SetUpControls(Me, EditMode)

            '-------コンボ設定
            Call CreMyCmbs()

            '-------SHAFT-------------------
            b_ret = GetCurDBLB_SHAFT(SelectMcnk)
            If (b_ret = False) Then
                BaseSHAFTPic.Visible = False
                NonDataSHAFTLbl.Visible = True
            End If
            '-------UL_INF-------------------
            b_ret = GetCurDBLB_UL_INF(SelectMcnk)
            If (b_ret = False) Then
                BaseULPic.Visible = False
                NonDataULLbl.Visible = True
            End If
            '-------MCN_CLIP-------------------
            b_ret = GetCurDBLB_MACHINE(SelectMcnk)
            ' The attach flag and Position Y controls sit outside BaseMCNPic, so they must be
            ' hidden separately when there is no machine row.
            If (b_ret = False) Then
                BaseMCNPic.Visible = False
                MCN_Atc_FlagLbl.Visible = False
                MCN_Atc_FlagFrm.Visible = False
                MCN_Position_YLbl.Visible = False
                MCN_Position_YTxt.Visible = False
                NonDataMCNLbl.Visible = True
            End If

            '-------SLIDE_CLUMP-------------------
            b_ret = GetCurDBLB_SLIDE_CLAMP(SelectMcnk)
            If (b_ret = False) Then
                BaseSLIDEPic.Visible = False
                NonDataSLIDELbl.Visible = True
            End If

            FormLoadFlg = False

            LibraBasePic.Visible = True

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        End If

    End Sub
    ''' <summary>
    ''' Only the value 7 changes anything; any other value leaves visibility as it is. Because it
    ''' only hides controls, calling it again never re-shows them.
    ''' </summary>
    Sub SetEnabledByMctx(ByRef i_mctx As Short)

        If (i_mctx = 7) Then
            'CL　表示なし
            SLIDE_CLUMPFrm.Visible = False
            'Position Y　表示なし
            MCN_Position_YLbl.Visible = False
            MCN_Position_YTxt.Visible = False
            '被加工品長さ　表示なし
            UL_INFCarr_PartslLbl.Visible = False
            UL_INFCarr_Parts_lTxt.Visible = False
            '被加工品幅　表示なし
            UL_INFCarr_PartswLbl.Visible = False
            UL_INFCarr_Parts_wTxt.Visible = False
        End If
    End Sub
	
	''' <summary>
	''' Captions are set here, but data loading waits for the first Activated event, which
	''' FormLoadFlg triggers.
	''' </summary>
	Private Sub LibraForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Call SetCaptions()
        Me.Dock = System.Windows.Forms.DockStyle.Fill
        FormLoadFlg = True
        IgnoreEvent = False
    End Sub

    '--- TB_MACHINE -------

    Private Sub MCN_Atc_Flag_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MCN_Atc_Flag.CheckedChanged
        ' In a radio group, one option's event fires for the option being cleared and another for
        ' the one being set. Only the option that becomes checked is handled. During loading
        ' IgnoreEvent is True, so only a user's change marks TB_LB_MACHINE as touched.
        If (eventSender.Checked) Then
            Dim Index As Short = MCN_Atc_Flag.GetIndex(eventSender)
            If (IgnoreEvent = False) Then
                TB_LB_MACHINE_Touched = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every text change passes the box to Input2Num with the same 4 and gl_keta that DecimalFormat
    ''' uses when filling it, plus 0.
    ''' </summary>
    Private Sub MCN_CL_B_WidthTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MCN_CL_B_WidthTxt.TextChanged
        Call Input2Num(MCN_CL_B_WidthTxt, 4, gl_keta, 0)
    End Sub

    ''' <summary>
    ''' On focus entry the box is passed to EventGotFocus with 2.
    ''' </summary>
    Private Sub MCN_CL_B_WidthTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MCN_CL_B_WidthTxt.Enter
        Call EventGotFocus(MCN_CL_B_WidthTxt, 2)
    End Sub

End Class
