' Sets which menus and toolbar buttons the main form enables, and deletes the stored data for one
' machine key. The two SetMenusStatus methods set the menu items and the B_ buttons first, then
' copy those button states onto toolbar buttons 2, 3, 4 and 6, so the toolbar mirrors the menu.
' DelProcs opens one transaction on MasinfDB and runs a fixed series of table updates keyed by the
' machine key. It commits only when every step returns True, and any failure or runtime error
' rolls the whole set back and returns False. The machine's data files are removed from disk only
' after the table steps succeed.
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form into edit mode. File and Help stay usable, while Display and all four record
    ''' buttons are disabled, so add, change, delete and copy cannot start during the edit.
    ''' </summary>
    Public Sub SetMenusStatusEdit()
        M_File.Enabled = True
        M_Display.Enabled = False
        M_Help.Enabled = True
        B_Add.Enabled = False
        B_Chg.Enabled = False
        B_Del.Enabled = False
        B_Copy.Enabled = False
        '-- Bar Tool
        Toolbar1.Buttons(2).Enabled = B_Add.Enabled
        ' Like the assignment just above, these read back the B_ button states, so they must run
        ' after the buttons are set. Toolbar index 5 is never changed here.
        Toolbar1.Buttons(3).Enabled = B_Chg.Enabled
        Toolbar1.Buttons(4).Enabled = B_Del.Enabled
        Toolbar1.Buttons(6).Enabled = B_Copy.Enabled
    End Sub

    ''' <summary>
    ''' Display mode enables all three menus, and the record buttons depend on whether a machine is
    ''' selected and on the user's permission flags.
    ''' </summary>
    Public Sub SetMenusStatusDsp()
        ' Trim makes a key of only spaces count as no selection. For example, SelectMcnk = "   "
        ' takes this branch: Add follows UserCanAddFlg, and Change, Copy and Delete are off
        ' because they need a selected machine.
        If Trim(SelectMcnk) = "" Then
            M_File.Enabled = True
            M_Display.Enabled = True
            M_Help.Enabled = True
            B_Add.Enabled = UserCanAddFlg
            B_Chg.Enabled = False
            B_Copy.Enabled = False
            B_Del.Enabled = False
        Else
            ' With a machine selected, each record button follows its own permission flag. For
            ' example, UserCanDelFlg = False leaves Delete and toolbar button 4 disabled even
            ' though a key is set.
            M_File.Enabled = True
            M_Display.Enabled = True
            M_Help.Enabled = True
            B_Add.Enabled = UserCanAddFlg
            B_Chg.Enabled = UserCanChgFlg
            B_Copy.Enabled = UserCanCpyFlg
            B_Del.Enabled = UserCanDelFlg
        End If
        '-- Bar Tool
        Toolbar1.Buttons(2).Enabled = B_Add.Enabled
        ' Same mirroring as in SetMenusStatusEdit. Delete maps to toolbar button 4 and Copy to
        ' button 6, which is not menu order.
        Toolbar1.Buttons(3).Enabled = B_Chg.Enabled
        Toolbar1.Buttons(4).Enabled = B_Del.Enabled
        Toolbar1.Buttons(6).Enabled = B_Copy.Enabled
    End Sub
    ''' <summary>
    ''' Deletes the data for machine key i_mcnk inside one MasinfDB transaction. Returns True after
    ''' the commit and False after a rollback. SelectMcnEtc and SelectMcnKind are read from the
    ''' form's state, so they must describe the same machine as i_mcnk, since they choose the branch
    ''' and the extra files to remove.
    ''' </summary>
    Function DelProcs(ByRef i_mcnk As String) As Boolean

        ' Runtime errors in this function jump to ERROR_return. A False return from a table call
        ' also leads to the rollback, so each new table step needs its own check.
        On Error GoTo ERROR_return

        ' Set before any step, so reaching Final_return returns True. Only ERROR_return changes it
        ' to False.
        DelProcs = True
        ' The timeout is raised to 60 for the long chain of updates and set back to 15 on both
        ' exit paths.
        MasinfDB.QueryTimeout = 60
        ' Every table call from here on runs inside this transaction. Both exit labels end it, one
        ' by commit and one by rollback.
        MasinfDB.BeginTrans()
        Dim prcflg As Boolean
        Dim l_REFfile As String, l_SBfile As String
        ' For this SelectMcnEtc value only TB_MACMT is updated. The jump to Final_return then
        ' commits without touching the other tables or deleting any data files.
        If SelectMcnEtc = "KR" Then
            prcflg = UpdateMACMT(500, i_mcnk)
            If Not prcflg Then
                ' Each failed step reports the same way: one argument, the table name, is passed
                ' to DspErrMsg with message 30999, and then the jump to ERROR_return undoes the
                ' work.
                ErrArgCnt = 1
                ErrArgTbl(0) = "TB_MACMT"
                DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
                GoTo ERROR_return
            End If
            GoTo Final_return
        End If
        '-- Update Program DZONE File
        prcflg = UpdateDZONE(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_DZONE"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        '-- Update Program RDZON File
        prcflg = UpdateRDZON(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_RDZON"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        '-- Update Program REFMCN File
        prcflg = UpdateREFMCN(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_REFMCN"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        ' TB_MACMT is the only table the special branch above also updates. On this path it comes
        ' after TB_REFMCN.
        prcflg = UpdateMACMT(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_MACMT"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdateCLUMP(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_CLUMP"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdateHOLDR(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_HOLDR"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdatePLPRM(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_PLPRM"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdateTRNPT(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_TRNPT"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdateLASHD(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_LASHD"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdateNCPRM(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_NCPRM"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdatePXLNE(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_PXLNE"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdatePXMAC(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_PXMAC"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdatePXBOX(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_PXBOX"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdateTKOUT(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_TKOUT"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdateTAPIN(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_TAPIN"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdateUSROP(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_USROP"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdateWSHOT(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_WSHOT"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdateLULPT(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_LULPT"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdateMACAL(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_MACAL"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdateMATIM(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_MATIM"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdateNCTIM(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_NCTIM"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        prcflg = UpdatePLTIM(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_PLTIM"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        ' The TB_TK_ group below follows the same call, check and report pattern, and each step
        ' passes 500 and the key like the earlier ones.
        prcflg = UpdateTB_TK_RAIL_CON(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_TK_RAIL_CON"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If

        prcflg = UpdateTB_TK_RAIL_INF(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_TK_RAIL_INF"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If

        prcflg = UpdateTB_TK_ADPAD_CON(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_TK_ADPAD_CON"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If

        prcflg = UpdateTB_TK_SENSOR_INF(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_TK_SENSOR_INF"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If

        prcflg = UpdateTB_TK_SENSOR_RAIL_REL(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_TK_SENSOR_RAIL_REL"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If

        prcflg = UpdateTB_TK_FORMAT_CHK(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_TK_FORMAT_CHK"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If

        prcflg = UpdateTB_TK_MOVEMENT_RANGE(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_TK_MOVEMENT_RANGE"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If

        prcflg = UpdateTB_TK_SUBPUNCH(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_TK_SUBPUNCH"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If

        '-- KSH2 1995/11/16
        prcflg = UpdateTB_LB_SHAFT(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_LB_SHAFT"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If

        prcflg = UpdateTB_LB_MACHINE(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_LB_MACHINE"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If

        '-- LB_SLAID_CLAMP
        prcflg = UpdateTB_LB_SLIDE_CLAMP(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "LB_SLIDE_CLAMP"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If

        prcflg = UpdateTB_LB_UL_INF(500, i_mcnk)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_LB_UL_INF"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        '-- End

        '2012/10/04 Add for TB_MACHINE_OPTION
        prcflg = UpdateTB_MACHINE_OPTION(500, i_mcnk, 0)
        If Not prcflg Then
            ErrArgCnt = 1
            ErrArgTbl(0) = "TB_MACHINE_OPTION"
            DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
            GoTo ERROR_return
        End If
        '2012/10/04 Add End        

        '2012/08/16 Add
        prcflg = DelCUTHDFamily(i_mcnk)
        If Not prcflg Then
            GoTo ERROR_return
        End If
        prcflg = DelTB_TK_GROUP_INFFamily(i_mcnk)
        If Not prcflg Then
            GoTo ERROR_return
        End If

        ' The key is trimmed before building each path. For example, i_mcnk = "M01  " gives
        ' ParentComputerRoot & "DATA\MJC\M01.mjc".
        l_SBfile = ParentComputerRoot & "DATA\MJC\" & Trim(i_mcnk) & ".mjc"
        ' File deletions are not part of the database transaction, so they run only after every
        ' table step has succeeded.
        If Trim(Dir(l_SBfile, FileAttribute.Normal)) <> "" Then Kill(l_SBfile)
        '-- 01/09/13 stt
        l_SBfile = ParentComputerRoot & "DATA\IJP\" & Trim(i_mcnk) & ".ijp"
        ' Dir with FileAttribute.Normal returns an empty string when the file is absent. Kill
        ' therefore runs only for files that exist, and a missing file does not jump to
        ' ERROR_return.
        If Trim(Dir(l_SBfile, FileAttribute.Normal)) <> "" Then Kill(l_SBfile)
        '-- End
        l_SBfile = ParentComputerRoot & "DATA\TIME-PARA\" & Trim(i_mcnk) & ".ini"
        If Trim(Dir(l_SBfile, FileAttribute.Normal)) <> "" Then Kill(l_SBfile)

        ' Only machine kinds 205, 207 and 208 have the extra .def, .tim and .vpl files under
        ' DATA\OTHMCN\VL removed. Other kinds go straight to the commit.
        If SelectMcnKind = 205 Or SelectMcnKind = 207 Or SelectMcnKind = 208 Then
            '-- V.L TIMBER FILE
            l_REFfile = ParentComputerRoot & "DATA\OTHMCN\VL\" & Trim(i_mcnk) & ".def"
            If Trim(Dir(l_REFfile, FileAttribute.Normal)) <> "" Then Kill(l_REFfile)
            l_REFfile = ParentComputerRoot & "DATA\OTHMCN\VL\" & Trim(i_mcnk) & ".tim"
            If Trim(Dir(l_REFfile, FileAttribute.Normal)) <> "" Then Kill(l_REFfile)
            l_REFfile = ParentComputerRoot & "DATA\OTHMCN\VL\" & Trim(i_mcnk) & ".vpl"
            If Trim(Dir(l_REFfile, FileAttribute.Normal)) <> "" Then Kill(l_REFfile)
        End If

Final_return:
        ' Reached at the end of the full chain or directly from the SelectMcnEtc branch. Commits
        ' the transaction and restores the usual timeout.
        MasinfDB.CommitTrans()
        MasinfDB.QueryTimeout = 15
        Exit Function

' Reached through On Error or an explicit GoTo after a failed step. The rollback undoes every
' table change made since BeginTrans.
ERROR_return:
        MasinfDB.RollbackTrans()
        DelProcs = False
        ' The timeout is restored here as well, so a failed delete does not leave later queries on
        ' this connection at 60.
        MasinfDB.QueryTimeout = 15
    End Function
End Class
