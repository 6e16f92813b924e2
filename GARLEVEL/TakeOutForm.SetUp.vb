' Loads per-machine settings for the take-out form from several master tables keyed by machine
' name, and turns off the parts of the screen whose table has no row for that machine. Each loader
' builds a select on Mac_name and opens a static read-only result set on MasinfDB. It then checks
' the first RDO error return code. Finally it either fills its boxes or labels, or blanks them and
' reports False when no row exists. SetEnable drives this for the machine in SelectMcnk, passing
' the matching frame to SetEnableFalse whenever a loader returns False, while CreCmb separately
' fills the final-cut device combo from a shared table.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class TakeOutForm
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
#End Region

	''' <summary>
	''' Returns True when TB_TK_SUBPUNCH holds at least one row for the trimmed machine name; it
	''' fills no controls, so it serves only as an existence test for the sub-punch button.
	''' </summary>
	Function IsExistTB_TK_SUBPUNCH(ByRef i_mcnk As String) As Boolean
		
		' Errors do not raise here; the outcome of the query is judged only through the RDO error
		' collection checked below.
		On Error Resume Next
		
		Dim RowBuf As String
		Dim RS_MISCTBL As RDO.rdoResultset
		
		' The name is trimmed and its single quotes are doubled, so an input of " AB'1 " ends up
		' in the literal as 'AB''1'.
		RowBuf = "select * from TB_TK_SUBPUNCH where Mac_name = '" & VB.Replace(VB.Trim(i_mcnk), "'", "''") & "'"
		RS_MISCTBL = MasinfDB.OpenResultset(RowBuf, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		
		' A return code of 0 or 1 in the first RDO error entry counts as a good read; any other
		' code shows message 32000 with no arguments and reports False without reading the result
		' set.
		If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
			'ローカル
			
			'nop
		Else
			'TB_TK_SUBPUNCHの読込みでエラーが返った場合
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			IsExistTB_TK_SUBPUNCH = False
			Exit Function
		End If
		
		' EOF right after opening means no row matched this machine.
		If RS_MISCTBL.EOF Then
			IsExistTB_TK_SUBPUNCH = False
		Else
			IsExistTB_TK_SUBPUNCH = True
		End If
		RS_MISCTBL.Close()
		
		Exit Function
		
	End Function
	
	''' <summary>
	''' Disables each control in the form's Controls collection whose parent's name equals the
	''' frame's trimmed name, then the frame itself; matching is by name, so children of any other
	''' container with that name are disabled too.
	''' </summary>
	Public Sub SetEnableFalse(ByRef i_fram As System.Windows.Forms.Control)
		
		Dim ct As Short 
		
		For ct = 0 To Me.Controls.Count - 1
			If Me.Controls(ct).Parent.Name = VB.Trim(i_fram.Name) Then
				Me.Controls(ct).Enabled = False
			End If
		Next ct
		i_fram.Enabled = False
	End Sub


    ''' <summary>
    ''' Rebuilds the final-cut device combo from the shared RAIL_CON_Final_cut_devTbl table and its
    ''' count.
    ''' </summary>
    Private Sub CreCmb()
        Dim cnt As Short

        ' Clearing first keeps repeated calls from duplicating entries.
        Final_cut_devCmb.Items.Clear()
        For cnt = 1 To RAIL_CON_Final_cut_devTblCnt
            ' The table is read from index 1 up to the count, and each item shows the trimmed Data
            ' text while carrying the key, converted through MyVal and CInt, as its item data.
            Final_cut_devCmb.Items.Add(New VB6.ListBoxItem(VB.Trim(RAIL_CON_Final_cut_devTbl(cnt).Data), CInt(MyVal(RAIL_CON_Final_cut_devTbl(cnt).key))))
        Next cnt

    End Sub

    '================================================================
    '機能      ：TB_TK_ADPAD_CONから情報取得し画面へのセットを行なう
    '返り値    ：True:セット成功、False:セット失敗
    '================================================================
    Public Function SetTB_TK_ADPAD_CON(ByRef i_mcnk As String) As Boolean
        Dim RowBuf As String
        Dim RS_ADPAD_CON As RDO.rdoResultset
        Dim Ret As Short

        On Error Resume Next

        ' Starts as True so only the read-error and no-row paths below need to change it.
        SetTB_TK_ADPAD_CON = True  'デフォルト:正常

        RowBuf = "select * from TB_TK_ADPAD_CON where Mac_name = '" & VB.Replace(VB.Trim(i_mcnk), "'", "''") & "'"
        RS_ADPAD_CON = MasinfDB.OpenResultset(RowBuf, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)

        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
            'ローカル

            'nop
        Else
            'TB_TK_ADPAD_CONの読込みでエラーが返った場合
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            ' A read error also yields False, so SetEnable disables the pad frame in this case
            ' just as when no row exists.
            SetTB_TK_ADPAD_CON = False
            Exit Function
        End If

        ' No row blanks both labels so values from a previously selected machine are not left on
        ' screen.
        If RS_ADPAD_CON.EOF Then
            Group_numberDspLbl.Text = ""
            Sensor_numberDspLbl.Text = ""
            SetTB_TK_ADPAD_CON = False
        Else
            ' Both numbers go through DecimalFormat with 2 and 0, unlike the 4 and gl_keta used by
            ' the dimension and range loaders.
            Group_numberDspLbl.Text = DecimalFormat(RS_ADPAD_CON.rdoColumns("Group_number"), 2, 0)
            Sensor_numberDspLbl.Text = DecimalFormat(RS_ADPAD_CON.rdoColumns("Sensor_number"), 2, 0)
        End If

        ' Reached on both the row and no-row paths, so the result set is closed before either
        ' value is returned.
        RS_ADPAD_CON.Close()

        Exit Function

    End Function
    '================================================================
    '機能      ：TB_TK_FORMAT_CHKから情報取得し画面へのセットを行なう
    '返り値    ：True:セット成功、False:セット失敗
    '================================================================
    Public Function SetTB_TK_FORMAT_CHK(ByRef i_mcnk As String) As Boolean
        Dim RowBuf As String
        Dim RS_FORMAT_CHK As RDO.rdoResultset
        Dim Ret As Short

        On Error Resume Next

        SetTB_TK_FORMAT_CHK = True  'デフォルト:正常

        RowBuf = "select * from TB_TK_FORMAT_CHK where Mac_name = '" & VB.Replace(VB.Trim(i_mcnk), "'", "''") & "'"
        RS_FORMAT_CHK = MasinfDB.OpenResultset(RowBuf, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)

        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
            'ローカル

            'nop
        Else
            'TB_TK_FORMAT_CHKの読込みでエラーが返った場合
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            SetTB_TK_FORMAT_CHK = False
            Exit Function
        End If

        ' With no row, every dimension box, the L-class copies included, is cleared, and False
        ' later makes SetEnable disable both FormatChkFrm and FormatChkFrm_LC.
        If RS_FORMAT_CHK.EOF Then
            Add_iTxt.Text = ""  '追加寸法：間口誤差
            Add_j_minTxt.Text = ""  '追加寸法：仕上り寸法（最小）
            Add_j_maxTxt.Text = ""  '追加寸法：仕上り寸法（最大）
            Add_h_stdTxt.Text = ""  '追加寸法：穴端位置（標準）
            Add_h_minTxt.Text = ""  '追加寸法：穴端位置（最小）
            Add_h_maxTxt.Text = ""  '追加寸法：穴端位置（最大）
            Add_v_stdTxt.Text = ""  '追加寸法：穴芯間位置（標準）
            Add_v_minTxt.Text = ""  '追加寸法：穴芯間位置（最小）
            Add_v_maxTxt.Text = ""  '追加寸法：穴芯間位置（最大）
            Add_a_minTxt.Text = ""  '追加寸法：端数寸法（－）
            Add_a_maxTxt.Text = ""  '追加寸法：端数寸法（＋）

            'L級対応追加
            Add_j_minTxt_LC.Text = ""   '追加寸法：仕上り寸法（最小）
            Add_j_maxTxt_LC.Text = ""   '追加寸法：仕上り寸法（最大）
            Add_a_minTxt_LC.Text = ""   '追加寸法：端数寸法（－）
            Add_a_maxTxt_LC.Text = ""   '追加寸法：端数寸法（＋）

            SetTB_TK_FORMAT_CHK = False
        Else
            Add_iTxt.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_i"), 4, gl_keta)  '追加寸法：間口誤差
            Add_j_minTxt.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_j_min"), 4, gl_keta)  '追加寸法：仕上り寸法（最小）
            Add_j_maxTxt.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_j_max"), 4, gl_keta)  '追加寸法：仕上り寸法（最大）
            Add_h_stdTxt.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_h_std"), 4, gl_keta)  '追加寸法：穴端位置（標準）
            Add_h_minTxt.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_h_min"), 4, gl_keta)  '追加寸法：穴端位置（最小）
            Add_h_maxTxt.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_h_max"), 4, gl_keta)  '追加寸法：穴端位置（最大）
            Add_v_stdTxt.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_v_std"), 4, gl_keta)  '追加寸法：穴芯間位置（標準）
            Add_v_minTxt.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_v_min"), 4, gl_keta)  '追加寸法：穴芯間位置（最小）
            Add_v_maxTxt.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_v_max"), 4, gl_keta)  '追加寸法：穴芯間位置（最大）
            Add_a_minTxt.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_a_min"), 4, gl_keta)  '追加寸法：端数寸法（－）
            Add_a_maxTxt.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_a_max"), 4, gl_keta)  '追加寸法：端数寸法（＋）

            'L級対応追加
            Add_j_minTxt_LC.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_j_min"), 4, gl_keta) '追加寸法：仕上り寸法（最小）
            Add_j_maxTxt_LC.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_j_max"), 4, gl_keta) '追加寸法：仕上り寸法（最大）
            Add_a_minTxt_LC.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_a_min"), 4, gl_keta) '追加寸法：端数寸法（－）
            Add_a_maxTxt_LC.Text = DecimalFormat(RS_FORMAT_CHK.rdoColumns("Add_a_max"), 4, gl_keta) '追加寸法：端数寸法（＋）
        End If

        RS_FORMAT_CHK.Close()

        Exit Function

    End Function

    '================================================================
    '機能      ：TB_TK_MOVEMENT_RANGEから情報取得し画面へのセットを行なう
    '返り値    ：True:セット成功、False:セット失敗
    '================================================================
    Public Function SetTB_TK_MOVEMENT_RANGE(ByRef i_mcnk As String) As Boolean
        Dim RowBuf As String
        Dim RS_MOVEMENT_RANGE As RDO.rdoResultset
        Dim Ret As Short

        On Error Resume Next

        SetTB_TK_MOVEMENT_RANGE = True  'デフォルト:正常

        RowBuf = "select * from TB_TK_MOVEMENT_RANGE where Mac_name = '" & VB.Replace(VB.Trim(i_mcnk), "'", "''") & "'"
        RS_MOVEMENT_RANGE = MasinfDB.OpenResultset(RowBuf, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)

        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
            'ローカル

            'nop
        Else
            'TB_TK_MOVEMENT_RANGEの読込みでエラーが返った場合
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            SetTB_TK_MOVEMENT_RANGE = False
            Exit Function
        End If

        ' All ten range boxes across the PUP, FTR, RRR and RTR groups are blanked together, and
        ' False leads SetEnable to disable MoveRangeInfFrm and the sensor button.
        If RS_MOVEMENT_RANGE.EOF Then
            PUP_Mcon_xTxt.Text = ""
            PUP_Mcon_yTxt.Text = ""
            PUP_MquantTxt.Text = ""
            FTR_Mcon_xTxt.Text = ""
            FTR_MquantTxt.Text = ""
            FTR_Parts_dTxt.Text = ""
            RRR_Mcon_xTxt.Text = ""
            RRR_MquantTxt.Text = ""
            RTR_Y_MinTxt.Text = ""
            RTR_Y_MaxTxt.Text = ""
            SetTB_TK_MOVEMENT_RANGE = False
        Else
            ' Every value uses 4 and the shared gl_keta, so a change to gl_keta alters how all
            ' range and dimension boxes are rendered at once.
            PUP_Mcon_xTxt.Text = DecimalFormat(RS_MOVEMENT_RANGE.rdoColumns("PUP_Mcon_x"), 4, gl_keta)
            PUP_Mcon_yTxt.Text = DecimalFormat(RS_MOVEMENT_RANGE.rdoColumns("PUP_Mcon_y"), 4, gl_keta)
            PUP_MquantTxt.Text = DecimalFormat(RS_MOVEMENT_RANGE.rdoColumns("PUP_Mquant"), 4, gl_keta)
            FTR_Mcon_xTxt.Text = DecimalFormat(RS_MOVEMENT_RANGE.rdoColumns("FTR_Mcon_x"), 4, gl_keta)
            FTR_MquantTxt.Text = DecimalFormat(RS_MOVEMENT_RANGE.rdoColumns("FTR_Mquant"), 4, gl_keta)
            FTR_Parts_dTxt.Text = DecimalFormat(RS_MOVEMENT_RANGE.rdoColumns("FTR_Parts_d"), 4, gl_keta)
            RRR_Mcon_xTxt.Text = DecimalFormat(RS_MOVEMENT_RANGE.rdoColumns("RRR_Mcon_x"), 4, gl_keta)
            RRR_MquantTxt.Text = DecimalFormat(RS_MOVEMENT_RANGE.rdoColumns("RRR_Mquant"), 4, gl_keta)
            RTR_Y_MinTxt.Text = DecimalFormat(RS_MOVEMENT_RANGE.rdoColumns("RTR_Y_Min"), 4, gl_keta)
            RTR_Y_MaxTxt.Text = DecimalFormat(RS_MOVEMENT_RANGE.rdoColumns("RTR_Y_Max"), 4, gl_keta)
        End If

        RS_MOVEMENT_RANGE.Close()

        Exit Function

    End Function
    '================================================================
    '機能      ：不要な画面項目をEnable=Falseする
    '================================================================
    Public Function SetEnable() As Boolean
        ' Ret is a Short, so under Option Strict Off a Boolean result converts to 0 for False and
        ' -1 for True, and each check against 0 therefore catches a False result.
        Dim Ret As Short

        'SetPlg(1)レールセパレーター装置 - Enable = False
        Ret = SetTB_TK_RAIL_CON(SelectMcnk)
        ' The rail loader's result is judged the same way; a zero disables the rail frame and its
        ' info button.
        If Ret = 0 Then
            Call SetEnableFalse(RailMngFrm)
            RailInfBtn.Enabled = False
        End If

        'SetPlg(2)アダプター・パッドコンベア - Enable = False
        Ret = SetTB_TK_ADPAD_CON(SelectMcnk)
        If Ret = 0 Then
            Call SetEnableFalse(AdPadConMngFrm)
            PadInfBtn.Enabled = False
        End If

        'SetPlg(3)可動範囲設定 - Enable = False
        Ret = SetTB_TK_MOVEMENT_RANGE(SelectMcnk)
        If Ret = 0 Then
            Call SetEnableFalse(MoveRangeInfFrm)
            SensorBtn.Enabled = False
        End If

        'SetPlg(4)寸法チェック - Enable = False
        Ret = SetTB_TK_FORMAT_CHK(SelectMcnk)
        ' Both the standard and L-class frames are disabled because the loader blanks both sets of
        ' boxes on the same condition.
        If Ret = 0 Then
            Call SetEnableFalse(FormatChkFrm)
            Call SetEnableFalse(FormatChkFrm_LC)
        End If

        'サブパンチ計測 - Enable = False
        Ret = IsExistTB_TK_SUBPUNCH(SelectMcnk)
        ' The sub-punch check has no frame to disable, only its button, since
        ' IsExistTB_TK_SUBPUNCH fills no controls.
        If Ret = 0 Then
            SubPunchInfBtn.Enabled = False
        End If

    End Function
	
End Class
