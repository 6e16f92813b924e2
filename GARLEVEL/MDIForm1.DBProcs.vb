' Saves the setup screens' edits to the database and opens the connection those edits are written
' through. ChkDBStartUp opens MasinfDB. DBProcs walks a fixed sequence of tables. For each table
' whose _Touched flag is set, it may run a check, then copies the screen's text boxes into shared
' gl_ arrays through a SetGamenToGlobal routine, then calls that table's Update routine.
' ClearAllDBTouchedFlg sets or clears all of those flags at once. The CPROC1 to CPROC4 copy
' routines fill the same gl_PRO arrays, so each copy must be followed by its own update before the
' next sheet's copy overwrites those arrays.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Writes i_flg into every flag listed below, so False leaves DBProcs nothing to save and True
    ''' makes it save every table it knows. Some flags here, such as TB_MATIM_Touched,
    ''' TB_PXBOX_Touched and TB_USROP_Touched, are never read by DBProcs. DBProcs itself never
    ''' clears any flag, so after a save they stay set until this is called.
    ''' </summary>
    Sub ClearAllDBTouchedFlg(ByRef i_flg As Boolean)
        TB_MACMT_Touched = i_flg
        TB_PXMAC_Touched = i_flg
        TB_MATIM_Touched = i_flg
        TB_NCTIM_Touched = i_flg
        TB_MADHM_Touched = i_flg
        TB_PLTIM_Touched = i_flg
        TB_MACAL_Touched = i_flg
        TB_LULPT_Touched = i_flg
        TB_CDECS_Touched = i_flg
        TB_CEDGE_Touched = i_flg
        TB_CUTHD_Touched = i_flg
        TB_CPROC1_Touched = i_flg
        TB_CPROC2_Touched = i_flg
        TB_CPROC3_Touched = i_flg
        TB_CPROC4_Touched = i_flg
        TB_CPIAS_Touched = i_flg
        TB_CLUMP_Touched = i_flg
        TB_LASHD_Touched = i_flg
        TB_NCPRM_Touched = i_flg
        TB_PXLNE_Touched = i_flg
        TB_PXBOX_Touched = i_flg
        TB_PLPRM_Touched = i_flg
        TB_WSHOT_Touched = i_flg
        TB_USROP_Touched = i_flg
        TB_TRNPT_Touched = i_flg
        TB_TKOUT_Touched = i_flg
        TB_TAPIN_Touched = i_flg
        TB_HOLDR_Touched = i_flg
        TB_LB_SHAFT_Touched = i_flg
        TB_LB_UL_INF_Touched = i_flg
        TB_LB_MACHINE_Touched = i_flg
        TB_LB_SLIDE_CLAMP_Touched = i_flg
        TB_TK_FORMAT_CHK_Touched = i_flg
        TB_TK_RAIL_CON_Touched = i_flg
        TB_TK_MOVEMENT_RANGE_Touched = i_flg
        TB_OVSLASHD_Touched = i_flg
    End Sub

    ''' <summary>
    ''' Returns True when the first RDO error entry reports SQLRetcode 0 or 1, the ODBC codes for
    ''' success and success with information. Any other code shows the driver's message and returns
    ''' False, leaving the caller to stop before DBProcs is used.
    ''' </summary>
    Function ChkDBStartUp() As Boolean
        ' Runtime errors in the statements below do not stop the function; the outcome is decided
        ' by the SQLRetcode test rather than by a raised error.
        On Error Resume Next
        VB.Err.Clear()
        ChkDBStartUp = True
        ' The data source name MASINF comes first and SqlConnect is appended after it.
        ' rdDriverNoPrompt keeps the ODBC driver from opening a login dialog, so an incomplete
        ' connect string fails instead of asking the user.
        MasinfDB = RDOrdoEngine_definst.rdoEnvironments(0).OpenConnection("", RDO.PromptConstants.rdDriverNoPrompt, True, "DSN=MASINF;" & SqlConnect)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            ChkDBStartUp = False
            Exit Function
        End If

        ' RDO QueryTimeout is in seconds, so each query on this connection gives up after 15
        ' seconds.
        MasinfDB.QueryTimeout = 15
        Exit Function

ChkDBStartUp_Err:
        If VB.Err.Number Then
            MsgBox(ErrorToString(VB.Err.Number))
            ChkDBStartUp = False
        End If

    End Function

    ''' <summary>
    ''' Returns 0 when every touched table was written. It returns -1 when a pre-save check declines
    ''' and -999 when an update returns 0. Tables are handled strictly in the order below, and a
    ''' stop skips all later tables; nothing here undoes updates already made earlier in the same
    ''' call. i_mode and i_mcnk go to every update, while i_lascrmk goes only to CPIAS, CUTHD,
    ''' CDECS, CEDGE and CPROC1 to CPROC4.
    ''' </summary>
    Function DBProcs(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_lascrmk As String) As Short
        Dim chkERR As Short

        DBProcs = 0

        If TB_MACMT_Touched Then
            SetGamenToGlobalMACMT()
            ' chkERR is a Short compared with False; under Option Strict Off, False converts to 0,
            ' so only a return of 0 counts as failure and any other value passes.
            chkERR = UpdateMACMT(i_mode, i_mcnk)
            Dim chkERR2 As Short
            chkERR2 = UpdateMACMT2(i_mode, i_mcnk)
            ' The jump to DBProcs_ERR happens when either the MACMT or the MACMT2 update returns
            ' 0, so a failure of either one stops processing of the other tables.
            If chkERR = False Or chkERR2 = False Then
                GoTo DBProcs_ERR
            End If
            ' The zone update needs both a matching machine kind and TfmxCmbChg set. Kinds 0 to 19
            ' and 201, 202, 203, 206 qualify. For example, kind 204 with TfmxCmbChg True skips it
            ' and leaves the flag True.
            If (SelectMcnKind <= 19 Or SelectMcnKind = 201 Or SelectMcnKind = 202 Or SelectMcnKind = 203 Or SelectMcnKind = 206) And TfmxCmbChg = True Then
                chkERR = UpdateDZoneRdzon(i_mcnk, gl_MACtfmx)
                If chkERR = False Then
                    GoTo DBProcs_ERR
                End If
                ' Reset only after the zone update succeeds; a failure jumps away first, leaving
                ' TfmxCmbChg True so the next save retries it.
                TfmxCmbChg = False
            End If
        End If

        If TB_CLUMP_Touched Then
            SetGamenToGlobalCLUMP()
            chkERR = UpdateCLUMP(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
            ' The machine-option write belongs to the CLUMP group, so it runs only when CLUMP was
            ' touched and UpdateCLUMP returned nonzero.
            chkERR = UpdateTB_MACHINE_OPTION(300, i_mcnk, 6)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_WSHOT_Touched Then
            SetGamenToGlobalWSHOT()
            chkERR = UpdateWSHOT(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_TAPIN_Touched Then
            SetGamenToGlobalTAPIN()
            chkERR = UpdateTAPIN(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_HOLDR_Touched Then
            SetGamenToGlobalHOLDR()
            chkERR = UpdateHOLDR(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_TRNPT_Touched Then
            SetGamenToGlobalTRNPT()
            chkERR = UpdateTRNPT(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_NCPRM_Touched Then
            SetGamenToGlobalNCPRM()
            chkERR = UpdateNCPRM(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_LASHD_Touched Then
            SetGamenToGlobalLASHD()
            chkERR = UpdateLASHD(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_OVSLASHD_Touched Then
            SetGamenToGlobalLASHDOVS()
            chkERR = UpdateLASHDOVS(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If


        If TB_TKOUT_Touched Then
            SetGamenToGlobalTKOUT()
            chkERR = UpdateTKOUT(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_PLPRM_Touched Then
            ' The check runs before the screen is copied. A declined check therefore returns -1
            ' without touching the PLPRM globals or table, and every table after this one in the
            ' order is skipped as well.
            chkERR = ChkTB_PLPRM()
            If chkERR = False Then GoTo DBProcs_END
            SetGamenToGlobalPLPRM()
            chkERR = UpdatePLPRM(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_CPIAS_Touched Then
            ' Same check-then-copy pattern as PLPRM; a decline from the child form's CPIAS check
            ' returns -1 and ends the save here.
            chkERR = SetuChildrenForm.ChkProcCPIAS()
            If chkERR = False Then GoTo DBProcs_END
            SetGamenToGlobalCPIAS()
            chkERR = UpdateCPIAS(i_mode, i_mcnk, i_lascrmk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_LULPT_Touched Then
            SetGamenToGlobalLULPT()
            chkERR = UpdateLULPT(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
            ' The subpunch table is saved as part of the LULPT group, only after UpdateLULPT
            ' succeeds.
            chkERR = UpdateTB_TK_SUBPUNCH(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_CUTHD_Touched Then
            SetGamenToGlobalCUTHD()
            ' Besides the common arguments, CUTHD receives the current SelectSetudanMtlk and
            ' SelectSetudanThnk selections.
            chkERR = UpdateCUTHD(i_mode, i_mcnk, SelectSetudanMtlk, SelectSetudanThnk, i_lascrmk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_CDECS_Touched Then
            SetGamenToGlobalCDECS()
            chkERR = UpdateCDECS(i_mode, i_mcnk, i_lascrmk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_CEDGE_Touched Then
            chkERR = SetuChildrenForm.ChkProcCEDGE()
            If chkERR = False Then GoTo DBProcs_END
            SetGamenToGlobalCEDGE()
            chkERR = UpdateCEDGE(i_mode, i_mcnk, i_lascrmk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        ' CPROC1 to CPROC4 all copy into the same gl_PRO arrays. Each block's copy and update run
        ' back to back, so the update sees only its own sheet's values for the fields that copy
        ' writes.
        If TB_CPROC1_Touched Then
            chkERR = SetuChildrenForm.ChkProcCPROC1()
            If chkERR = False Then GoTo DBProcs_END
            SetGamenToGlobalCPROC1()
            chkERR = UpdateCPROC1(i_mode, i_mcnk, i_lascrmk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_CPROC2_Touched Then
            chkERR = SetuChildrenForm.ChkProcCPROC2()
            If chkERR = False Then GoTo DBProcs_END
            SetGamenToGlobalCPROC2()
            chkERR = UpdateCPROC2(i_mode, i_mcnk, i_lascrmk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_CPROC3_Touched Then
            chkERR = SetuChildrenForm.ChkProcCPROC3()
            If chkERR = False Then GoTo DBProcs_END
            SetGamenToGlobalCPROC3()
            chkERR = UpdateCPROC3(i_mode, i_mcnk, i_lascrmk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_CPROC4_Touched Then
            chkERR = SetuChildrenForm.ChkProcCPROC4()
            If chkERR = False Then GoTo DBProcs_END
            SetGamenToGlobalCPROC4()
            chkERR = UpdateCPROC4(i_mode, i_mcnk, i_lascrmk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        ' The LB and TK tables from here on have no screen-to-global copy in this class; their
        ' update routines are called directly.
        If TB_LB_SHAFT_Touched Then
            chkERR = UpdateTB_LB_SHAFT(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_LB_UL_INF_Touched Then
            chkERR = UpdateTB_LB_UL_INF(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_LB_MACHINE_Touched Then
            chkERR = UpdateTB_LB_MACHINE(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_LB_SLIDE_CLAMP_Touched Then

            '/* データチェック (チェック同意だった場合はＯＫ)
            chkERR = ChkLibraFormSLIDECLAMP
            If chkERR = False Then GoTo DBProcs_END

            chkERR = UpdateTB_LB_SLIDE_CLAMP(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_TK_FORMAT_CHK_Touched Then
            chkERR = UpdateTB_TK_FORMAT_CHK(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_TK_RAIL_CON_Touched Then
            '/* データチェック (チェック同意だった場合はＯＫ)
            chkERR = ChkTB_TK_RAIL_CON
            If chkERR = False Then GoTo DBProcs_END

            chkERR = UpdateTB_TK_RAIL_CON(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        If TB_TK_MOVEMENT_RANGE_Touched Then
            chkERR = UpdateTB_TK_MOVEMENT_RANGE(i_mode, i_mcnk)
            If chkERR = False Then
                GoTo DBProcs_ERR
            End If
        End If

        ' Falling through keeps the 0 set at the start, which callers read as success.
        Exit Function

DBProcs_ERR:
        ' -999 marks a failed database write, as opposed to -1 for a declined check.
        DBProcs = -999
        Exit Function

DBProcs_END:
        DBProcs = -1


    End Function


    Sub SetGamenToGlobalTKOUT()

    End Sub

    ''' <summary>
    ''' Copies the PAS text boxes, trimmed, into the gl_PAS arrays row by row. Rows 3 and 4 are
    ''' copied only for NC types 1103 and 1203. For example, type 1100 exits the loop at i = 3,
    ''' copying rows 0 to 2 and leaving entries 3 and 4 as they were.
    ''' </summary>
    Private Sub SetGamenToGlobalCPIAS()
        Dim i As Short

        For i = 0 To 4
            If i >= 3 And SelectMcnNCType <> 1103 And SelectMcnNCType <> 1203 Then Exit For
            gl_PASoutx(i) = VB.Trim(SetuChildrenForm.PASOutxTxt(i).Text)
            gl_PASfrqix(i) = VB.Trim(SetuChildrenForm.PASFrqixTxt(i).Text)
            gl_PASdutix(i) = VB.Trim(SetuChildrenForm.PASDutixTxt(i).Text)
            gl_PASfrqpx(i) = VB.Trim(SetuChildrenForm.PASFrqpxTxt(i).Text)
            gl_PASdutpx(i) = VB.Trim(SetuChildrenForm.PASDutpxTxt(i).Text)
            gl_PASsttmx(i) = VB.Trim(SetuChildrenForm.PASSttmxTxt(i).Text)
            gl_PASstnmx(i) = VB.Trim(SetuChildrenForm.PASStnmxTxt(i).Text)
            gl_PASpatmx(i) = VB.Trim(SetuChildrenForm.PASPatmxTxt(i).Text)
            gl_PASgskdx(i) = VB.Trim(SetuChildrenForm.PASGskdxTxt(i).Text)
            gl_PASgspsx(i) = VB.Trim(SetuChildrenForm.PASGspsxTxt(i).Text)
            gl_PASgsgsx(i) = VB.Trim(SetuChildrenForm.PASGsgsxTxt(i).Text)
            gl_PASofstx(i) = VB.Trim(SetuChildrenForm.PASOfstxTxt(i).Text)
            gl_PASfcusx(i) = VB.Trim(SetuChildrenForm.PASFcusxTxt(i).Text)
            gl_PASpltpx(i) = VB.Trim(SetuChildrenForm.PASPltpxTxt(i).Text)
            gl_PASpictx(i) = VB.Trim(SetuChildrenForm.PASPPicxTxt(i).Text)
        Next i

    End Sub

    ''' <summary>
    ''' Walks rows 0 to 10 of the K1 sheet. Row 0 gives gl_PROptmx, and rows 1 to 10 give gl_PROspdx
    ''' and gl_PRObmax. Every row gives the output, frequency, duty, gkd, gst and ptp fields. As a
    ''' result, gl_PROptmx(1 to 10) and gl_PROspdx(0) / gl_PRObmax(0) keep whatever earlier values
    ''' they held.
    ''' </summary>
    Private Sub SetGamenToGlobalCPROC1()
        Dim i As Short

        For i = 0 To 10

            If i = 0 Then
                gl_PROptmx(i) = VB.Trim(SetuChildrenForm.K1PtmxTxt(i).Text)
            Else
                gl_PROspdx(i) = VB.Trim(SetuChildrenForm.K1SpdxTxt(i).Text)
                gl_PRObmax(i) = VB.Trim(SetuChildrenForm.K1BmaxTxt(i).Text)
            End If
            gl_PROoutx(i) = VB.Trim(SetuChildrenForm.K1OutxTxt(i).Text)
            gl_PROfrqx(i) = VB.Trim(SetuChildrenForm.K1FrqxTxt(i).Text)
            gl_PROdutx(i) = VB.Trim(SetuChildrenForm.K1DutxTxt(i).Text)
            gl_PROgkdx(i) = VB.Trim(SetuChildrenForm.K1GkdxTxt(i).Text)
            gl_PROgstx(i) = VB.Trim(SetuChildrenForm.K1GstxTxt(i).Text)
            gl_PROptpx(i) = VB.Trim(SetuChildrenForm.K1PtpxTxt(i).Text)
        Next i

    End Sub

    ''' <summary>
    ''' Same row shape as CPROC1, but it writes gl_PROgflx and never gl_PROgstx or gl_PROptpx. Those
    ''' arrays are shared, so they keep values from any earlier copy in the same save.
    ''' </summary>
    Private Sub SetGamenToGlobalCPROC2()
        Dim i As Short

        For i = 0 To 10

            If i = 0 Then
                gl_PROptmx(i) = VB.Trim(SetuChildrenForm.K2PtmxTxt(i).Text)
            Else
                gl_PROspdx(i) = VB.Trim(SetuChildrenForm.K2SpdxTxt(i).Text)
                gl_PRObmax(i) = VB.Trim(SetuChildrenForm.K2BmaxTxt(i).Text)
            End If
            gl_PROoutx(i) = VB.Trim(SetuChildrenForm.K2OutxTxt(i).Text)
            gl_PROfrqx(i) = VB.Trim(SetuChildrenForm.K2FrqxTxt(i).Text)
            gl_PROdutx(i) = VB.Trim(SetuChildrenForm.K2DutxTxt(i).Text)
            gl_PROgkdx(i) = VB.Trim(SetuChildrenForm.K2GkdxTxt(i).Text)
            gl_PROgflx(i) = VB.Trim(SetuChildrenForm.K2GflxTxt(i).Text)
        Next i

    End Sub

    ''' <summary>
    ''' Same row shape as CPROC1, plus gl_PROgpsx, gl_PROfcsx and gl_PROpnox from the K3 sheet.
    ''' </summary>
    Private Sub SetGamenToGlobalCPROC3()
        Dim i As Short

        For i = 0 To 10

            If i = 0 Then
                gl_PROptmx(i) = VB.Trim(SetuChildrenForm.K3PtmxTxt(i).Text)
            Else
                gl_PROspdx(i) = VB.Trim(SetuChildrenForm.K3SpdxTxt(i).Text)
                gl_PRObmax(i) = VB.Trim(SetuChildrenForm.K3BmaxTxt(i).Text)
            End If
            gl_PROoutx(i) = VB.Trim(SetuChildrenForm.K3OutxTxt(i).Text)
            gl_PROfrqx(i) = VB.Trim(SetuChildrenForm.K3FrqxTxt(i).Text)
            gl_PROdutx(i) = VB.Trim(SetuChildrenForm.K3DutxTxt(i).Text)
            gl_PROgkdx(i) = VB.Trim(SetuChildrenForm.K3GkdxTxt(i).Text)
            gl_PROgpsx(i) = VB.Trim(SetuChildrenForm.K3GpsxTxt(i).Text)
            gl_PROgstx(i) = VB.Trim(SetuChildrenForm.K3GstxTxt(i).Text)
            gl_PROfcsx(i) = VB.Trim(SetuChildrenForm.K3FcsxTxt(i).Text)
            gl_PROpnox(i) = VB.Trim(SetuChildrenForm.K3PnoxTxt(i).Text)
            gl_PROptpx(i) = VB.Trim(SetuChildrenForm.K3PtpxTxt(i).Text)
        Next i

    End Sub

    ''' <summary>
    ''' Unlike CPROC1 to CPROC3, this loop starts at row 1, so index 0 of every gl_PRO array,
    ''' gl_PROptmx(0) included, is left untouched. It is the only sheet here that fills gl_PROostx,
    ''' gl_PROapsx, gl_PROegsx, gl_PROpierce and gl_PROHeadCot.
    ''' </summary>
    Private Sub SetGamenToGlobalCPROC4()
        Dim i As Short

        For i = 1 To 10
            gl_PROspdx(i) = VB.Trim(SetuChildrenForm.K4SpdxTxt(i).Text)
            gl_PRObmax(i) = VB.Trim(SetuChildrenForm.K4BmaxTxt(i).Text)
            gl_PROoutx(i) = VB.Trim(SetuChildrenForm.K4OutxTxt(i).Text)
            gl_PROfrqx(i) = VB.Trim(SetuChildrenForm.K4FrqxTxt(i).Text)
            gl_PROdutx(i) = VB.Trim(SetuChildrenForm.K4DutxTxt(i).Text)
            gl_PROgkdx(i) = VB.Trim(SetuChildrenForm.K4GkdxTxt(i).Text)
            gl_PROgpsx(i) = VB.Trim(SetuChildrenForm.K4GpsxTxt(i).Text)
            gl_PROgstx(i) = VB.Trim(SetuChildrenForm.K4GstxTxt(i).Text)
            gl_PROostx(i) = VB.Trim(SetuChildrenForm.K4OstxTxt(i).Text)
            gl_PROapsx(i) = VB.Trim(SetuChildrenForm.K4ApsxTxt(i).Text)
            gl_PROegsx(i) = VB.Trim(SetuChildrenForm.K4EgsxTxt(i).Text)
            gl_PROfcsx(i) = VB.Trim(SetuChildrenForm.K4FcsxTxt(i).Text)
            gl_PROptpx(i) = VB.Trim(SetuChildrenForm.K4PtpxTxt(i).Text)
            gl_PROpierce(i) = VB.Trim(SetuChildrenForm.K4PpicTxt(i).Text)
            gl_PROHeadCot(i) = VB.Trim(SetuChildrenForm.K4PhedTxt(i).Text)
        Next i

    End Sub

    ''' <summary>
    ''' Copies edge rows 0 to 9 into the gl_EGE arrays, with rows 5 to 9 only for NC types 1103 and
    ''' 1203. For example, any other type copies rows 0 to 4 and leaves entries 5 to 9 unchanged.
    ''' </summary>
    Private Sub SetGamenToGlobalCEDGE()
        Dim i As Short

        For i = 0 To 9
            If i >= 5 And SelectMcnNCType <> 1103 And SelectMcnNCType <> 1203 Then Exit For

            gl_EGEanlx(i) = VB.Trim(SetuChildrenForm.EGEAnlxTxt(i).Text)
            gl_EGEoutx(i) = VB.Trim(SetuChildrenForm.EGEOutxTxt(i).Text)
            gl_EGEfrqx(i) = VB.Trim(SetuChildrenForm.EGEFrqxTxt(i).Text)
            gl_EGEdutx(i) = VB.Trim(SetuChildrenForm.EGEDutxTxt(i).Text)
            gl_EGEtimx(i) = VB.Trim(SetuChildrenForm.EGETimxTxt(i).Text)
            gl_EGEgpsx(i) = VB.Trim(SetuChildrenForm.EGEGpsxTxt(i).Text)
            gl_EGEgkdx(i) = VB.Trim(SetuChildrenForm.EGEGkdxTxt(i).Text)
            gl_EGErdsx(i) = VB.Trim(SetuChildrenForm.EGERdsxTxt(i).Text)
            gl_EGErspx(i) = VB.Trim(SetuChildrenForm.EGERspxTxt(i).Text)
            gl_EGErfqx(i) = VB.Trim(SetuChildrenForm.EGERfqxTxt(i).Text)
            gl_EGErdtx(i) = VB.Trim(SetuChildrenForm.EGERdtxTxt(i).Text)
        Next i

    End Sub

End Class
