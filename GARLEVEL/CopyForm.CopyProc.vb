' Copies one machine's configuration rows to a second machine key, one table at a time. CopyProc
' calls a fixed sequence of per-table copiers and stops at the first one that returns False. Each
' copier shown reads the source rows by the trimmed from-key and returns True at once if there are
' none. Otherwise it opens a dynamic, concurrency-locked resultset over the whole table and uses
' AddNew and Update to insert one row per source row, with the key set to the trimmed target key
' and the other listed columns copied unchanged. Errors are caught by checking the first rdoErrors
' entry's SQLRetcode after each open and, in most copiers, Err.Number inside the loop, then
' reported through DspErrMsg code 32000. CopyREFMCN works the same way but opens and closes its
' own connection through the PRCMNG data source instead of using MasinfDB.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class CopyForm
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Copies every TB_NCTIM row keyed by i_from_mcnk into new rows keyed by i_to_mcnk. Both keys
    ''' are trimmed, and neither ByRef argument is modified. It returns False when opening a
    ''' resultset reports an error or a row cannot be copied; having no source rows counts as
    ''' success.
    ''' </summary>
    Public Function CopyNCTIM(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean

        ' Statements that fail do not raise here, so the result depends only on the rdoErrors
        ' checks after each OpenResultset and the Err check in the loop.
        On Error Resume Next
        Dim Rs1 As RDO.rdoResultset
        Dim Sql As String
        Dim SortRs As RDO.rdoResultset
        Dim tbl As String
        Dim col As String
        ' tbl and col are used only to build the SQL text. The column names in the copy loop are
        ' written out literally, so changing the table here does not change which columns are
        ' copied.
        tbl = "TB_NCTIM"
        col = "NCTmcnk"
        CopyNCTIM = True
        ' The key is trimmed and any single quote is doubled so it stays inside the SQL string
        ' literal. For example, a from-key of "  A'B " becomes A''B, giving the condition NCTmcnk
        ' = 'A''B'.
        Sql = "select * from " + tbl + " where " + col + " = '" + Replace(Trim(i_from_mcnk), "'", "''") + "'"
        Rs1 = MasinfDB.OpenResultset(Sql)
        ' Only return codes 0 and 1 from the first engine error entry count as success. Any other
        ' value is treated as a failed open.
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'OK
        Else
            ' A count of 0 means message 32000 is shown with no extra arguments. ErrArgCnt and
            ' ErrArgTbl are shared with DspErrMsg rather than local.
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            CopyNCTIM = False
            Exit Function
        End If
        ' EOF right after the open means the from-key has no rows. The function returns True
        ' without ever opening the target resultset.
        If Rs1.EOF Then
            Rs1.Close()
            CopyNCTIM = True
            Exit Function
        End If
        ' The whole table is selected with no filter. This resultset only serves as the target for
        ' AddNew, so no existing row is read or changed through it.
        Sql = "select * from " + tbl
        SortRs = MasinfDB.OpenResultset(Sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'OK
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            ' Rs1 was opened successfully, so it is closed before returning False. SortRs is not
            ' closed here because its open did not succeed.
            Rs1.Close()
            CopyNCTIM = False
            Exit Function
        End If
        ' Clearing Err here keeps any error left over from the opens and checks above from being
        ' taken as a failure on the first loop pass.
        Err.Clear()
        Do While Not Rs1.EOF
            SortRs.AddNew()
            ' Only the key column gets the new value. Every column listed below is copied from the
            ' current source row as is, and only the columns named in this block are set on the
            ' new row.
            SortRs.rdoColumns("NCTmcnk").Value = Trim(i_to_mcnk)
            SortRs.rdoColumns("NCTgmcrx").Value = Rs1.rdoColumns("NCTgmcrx").Value
            SortRs.rdoColumns("NCTgmcsx").Value = Rs1.rdoColumns("NCTgmcsx").Value
            SortRs.rdoColumns("NCTgg28x").Value = Rs1.rdoColumns("NCTgg28x").Value
            SortRs.rdoColumns("NCTgg29x").Value = Rs1.rdoColumns("NCTgg29x").Value
            SortRs.rdoColumns("NCTgg36x").Value = Rs1.rdoColumns("NCTgg36x").Value
            SortRs.rdoColumns("NCTm100x").Value = Rs1.rdoColumns("NCTm100x").Value
            SortRs.rdoColumns("NCTm800x").Value = Rs1.rdoColumns("NCTm800x").Value
            SortRs.rdoColumns("NCTncrdx").Value = Rs1.rdoColumns("NCTncrdx").Value
            SortRs.rdoColumns("NCTmlttx").Value = Rs1.rdoColumns("NCTmlttx").Value
            SortRs.rdoColumns("NCTspd1x").Value = Rs1.rdoColumns("NCTspd1x").Value
            SortRs.rdoColumns("NCTspd2x").Value = Rs1.rdoColumns("NCTspd2x").Value
            SortRs.rdoColumns("NCTcutsx").Value = Rs1.rdoColumns("NCTcutsx").Value
            SortRs.rdoColumns("NCTmcrtx").Value = Rs1.rdoColumns("NCTmcrtx").Value
            SortRs.rdoColumns("NCTfollx").Value = Rs1.rdoColumns("NCTfollx").Value
            SortRs.rdoColumns("NCTzhg1x").Value = Rs1.rdoColumns("NCTzhg1x").Value
            SortRs.rdoColumns("NCTzhg2x").Value = Rs1.rdoColumns("NCTzhg2x").Value
            SortRs.rdoColumns("NCTzhg3x").Value = Rs1.rdoColumns("NCTzhg3x").Value
            SortRs.rdoColumns("NCTzhg4x").Value = Rs1.rdoColumns("NCTzhg4x").Value
            SortRs.rdoColumns("NCTnoztx").Value = Rs1.rdoColumns("NCTnoztx").Value
            SortRs.rdoColumns("NCTmrdtx").Value = Rs1.rdoColumns("NCTmrdtx").Value
            SortRs.rdoColumns("NCTmredx").Value = Rs1.rdoColumns("NCTmredx").Value

            ' Err is not cleared inside the loop. The check below therefore sees an error raised
            ' by AddNew, any assignment, Update or MoveNext in this pass.
            SortRs.Update()
            Rs1.MoveNext()
            ' The first error ends the loop, but rows inserted in earlier passes stay. For
            ' example, with three source rows where Update fails on the second, one new row
            ' remains and the function returns False after closing both resultsets.
            If Err.Number <> 0 Then
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyNCTIM = False
                Exit Do
            End If
        Loop
        SortRs.Close()
        Rs1.Close()
    End Function
    ''' <summary>
    ''' Copies TB_PLPRM rows keyed by PLPmcnk in the same way as CopyNCTIM, with nine data columns.
    ''' It returns True when there are no source rows, and False when an open fails or an error
    ''' occurs while copying.
    ''' </summary>
    Public Function CopyPLPRM(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        On Error Resume Next
        Dim Rs1 As RDO.rdoResultset
        Dim Sql As String
        Dim SortRs As RDO.rdoResultset
        Dim tbl As String
        Dim col As String

        tbl = "TB_PLPRM"
        col = "PLPmcnk"
        CopyPLPRM = True
        ' The same quoting rule applies as for TB_NCTIM: the key is trimmed and its single quotes
        ' are doubled before it goes into the literal.
        Sql = "select * from " + tbl + " where " + col + " = '" + Replace(Trim(i_from_mcnk), "'", "''") + "'"

        Rs1 = MasinfDB.OpenResultset(Sql)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'OK
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            CopyPLPRM = False
            Exit Function
        End If

        If Rs1.EOF Then
            Rs1.Close()
            CopyPLPRM = True
            Exit Function
        End If

        Sql = "select * from " + tbl

        SortRs = MasinfDB.OpenResultset(Sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'OK
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            Rs1.Close()
            CopyPLPRM = False
            Exit Function
        End If


        ' Clearing Err before the loop means only errors raised while copying rows can set the
        ' result to False.
        Err.Clear()
        Do While Not Rs1.EOF
            SortRs.AddNew()
            ' The target key is trimmed again on each pass. Only these ten columns are written to
            ' the new row.
            SortRs.rdoColumns("PLPmcnk").Value = Trim(i_to_mcnk)
            SortRs.rdoColumns("PLPplnx").Value = Rs1.rdoColumns("PLPplnx").Value
            SortRs.rdoColumns("PLPpltx").Value = Rs1.rdoColumns("PLPpltx").Value
            SortRs.rdoColumns("PLPpkminx").Value = Rs1.rdoColumns("PLPpkminx").Value
            SortRs.rdoColumns("PLPpkmaxx").Value = Rs1.rdoColumns("PLPpkmaxx").Value
            SortRs.rdoColumns("PLPplsx").Value = Rs1.rdoColumns("PLPplsx").Value
            SortRs.rdoColumns("PLPfqminx").Value = Rs1.rdoColumns("PLPfqminx").Value
            SortRs.rdoColumns("PLPfqmaxx").Value = Rs1.rdoColumns("PLPfqmaxx").Value
            SortRs.rdoColumns("PLPdtminx").Value = Rs1.rdoColumns("PLPdtminx").Value
            SortRs.rdoColumns("PLPdtmaxx").Value = Rs1.rdoColumns("PLPdtmaxx").Value
            SortRs.Update()
            Rs1.MoveNext()
            ' Rows already added before an error are kept. The loop stops, both resultsets are
            ' closed below, and False is returned.
            If Err.Number <> 0 Then
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyPLPRM = False
                Exit Do
            End If
        Loop
        SortRs.Close()
        Rs1.Close()
    End Function
    ''' <summary>
    ''' Copies TB_PLTIM rows keyed by PLTmcnk to the target key, with five data columns. It follows
    ''' the same open, check, early return and insert loop as CopyNCTIM.
    ''' </summary>
    Public Function CopyPLTIM(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean

        On Error Resume Next
        Dim Rs1 As RDO.rdoResultset
        Dim Sql As String
        Dim SortRs As RDO.rdoResultset
        Dim tbl As String
        Dim col As String

        tbl = "TB_PLTIM"
        col = "PLTmcnk"
        CopyPLTIM = True
        Sql = "select * from " + tbl + " where " + col + " = '" + Replace(Trim(i_from_mcnk), "'", "''") + "'"

        Rs1 = MasinfDB.OpenResultset(Sql)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'OK
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            CopyPLTIM = False
            Exit Function
        End If

        If Rs1.EOF Then
            Rs1.Close()
            CopyPLTIM = True
            Exit Function
        End If

        Sql = "select * from " + tbl

        SortRs = MasinfDB.OpenResultset(Sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'OK
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            Rs1.Close()
            CopyPLTIM = False
            Exit Function
        End If


        ' Without this Clear, an error left from the earlier open checks would end the loop after
        ' the first inserted row.
        Err.Clear()
        Do While Not Rs1.EOF
            SortRs.AddNew()
            ' The key is replaced by the trimmed target key. The five PLT columns below are copied
            ' straight from the source row.
            SortRs.rdoColumns("PLTmcnk").Value = Trim(i_to_mcnk)
            SortRs.rdoColumns("PLTpofx").Value = Rs1.rdoColumns("PLTpofx").Value
            SortRs.rdoColumns("PLTponx").Value = Rs1.rdoColumns("PLTponx").Value
            SortRs.rdoColumns("PLTshttx").Value = Rs1.rdoColumns("PLTshttx").Value
            SortRs.rdoColumns("PLTshtox").Value = Rs1.rdoColumns("PLTshtox").Value
            SortRs.rdoColumns("PLTshtsx").Value = Rs1.rdoColumns("PLTshtsx").Value
            SortRs.Update()
            Rs1.MoveNext()
            If Err.Number <> 0 Then
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyPLTIM = False
                Exit Do
            End If
        Loop
        SortRs.Close()
        Rs1.Close()
    End Function
    ''' <summary>
    ''' Runs every table copier in this fixed order and returns True only when all of them return
    ''' True. When one returns False, the copiers after it are not called. CopyProc itself does not
    ''' undo tables that were already copied.
    ''' </summary>
    Public Function CopyProc(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        Dim rc As Boolean
        ' Starting at False means each early Exit Function below returns False without setting it
        ' again.
        CopyProc = False
        rc = CopyMACMT(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyMACAL(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If

        rc = CopyMATIM(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        ' The same ByRef key strings are passed to every copier. The copiers shown only read them,
        ' trimming into new values rather than assigning back.
        rc = CopyNCTIM(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyPLTIM(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyCLUMP(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyWSHOT(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyTAPIN(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyHOLDR(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyLULPT(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyTRNPT(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyTKOUT(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyNCPRM(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyLASHD(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyPLPRM(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyCUTHD(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyCDECS(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyCPROC(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyCPIAS(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyCEDGE(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyCPINF(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyDZONE(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyRDZON(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If

        ' CopyREFMCN writes through its own PRCMNG connection, not MasinfDB. A failure there
        ' leaves the copies made above on MasinfDB in place.
        rc = CopyREFMCN(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If

        rc = CopyTB_TK_RAIL_CON(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If

        rc = CopyTB_TK_RAIL_INF(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If

        rc = CopyTB_TK_ADPAD_CON(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If

        rc = CopyTB_TK_GROUP_INF(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If

        rc = CopyTB_TK_SENSOR_INF(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If

        rc = CopyTB_TK_ADPAD_INF(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyTB_TK_PAD_RAIL_REL(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyTB_TK_SENSOR_RAIL_REL(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyTB_TK_FORMAT_CHK(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyTB_TK_MOVEMENT_RANGE(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyTB_TK_SUBPUNCH(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyTB_LB_SHAFT(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyTB_LB_MACHINE(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyTB_LB_SLIDE_CLAMP(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyTB_LB_UL_INF(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        rc = CopyTB_MACHINE_OPTION(i_from_mcnk, i_to_mcnk)
        If Not rc Then
            Exit Function
        End If
        ' This line is reached only after every copier has returned True.
        CopyProc = True
    End Function

    ''' <summary>
    ''' Copies TB_REFMCN rows whose RMC_MachineName equals the from-key. On each new row, both
    ''' RMC_MachineName and RMC_RefMachineName are set to the trimmed target key, so the source
    ''' row's values are not copied into either column.
    ''' </summary>
    Public Function CopyREFMCN(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        On Error Resume Next
        Dim PRCDB As RDO.rdoConnection
        Dim Rs1 As RDO.rdoResultset
        Dim Sql As String
        Dim SortRs As RDO.rdoResultset
        Dim tbl As String
        Dim col As String

        tbl = "TB_REFMCN"
        col = "RMC_MachineName"
        CopyREFMCN = True
        ' The key is quoted the same way as in the other copiers, but here it is compared against
        ' the RMC_MachineName column.
        Sql = "select * from " + tbl + " where " + col + " = '" + Replace(Trim(i_from_mcnk), "'", "''") + "'"
        ' The connection string is DSN=PRCMNG followed by the shared SqlConnect text.
        ' rdDriverNoPrompt stops the ODBC driver from showing a login dialog if the connection
        ' details are incomplete.
        PRCDB = UpgradeSupport.RDOrdoEngine_definst.rdoEnvironments(0).OpenConnection("", RDO.PromptConstants.rdDriverNoPrompt, True, "DSN=PRCMNG;" & SqlConnect)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'OK
        Else
            ' A connection failure is shown with the driver's own error description in a message
            ' box instead of through DspErrMsg code 32000.
            MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
            CopyREFMCN = False
            Exit Function
        End If

        Rs1 = PRCDB.OpenResultset(Sql)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'OK
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            ' The connection opened above must be closed on every exit once it exists, including
            ' this failed open of Rs1.
            PRCDB.Close()
            CopyREFMCN = False
            Exit Function
        End If
        ' With no matching source rows, Rs1 and then the connection are closed, and True is
        ' returned.
        If Rs1.EOF Then
            Rs1.Close()
            PRCDB.Close()
            CopyREFMCN = True
            Exit Function
        End If
        Sql = "select * from " + tbl
        SortRs = PRCDB.OpenResultset(Sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'OK
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            ' Rs1 is closed first, then the connection, so nothing stays open on this failure
            ' path.
            Rs1.Close()
            PRCDB.Close()
            CopyREFMCN = False
            Exit Function
        End If
        ' This loop has no Err.Clear or Err check. The result stays True whatever happens during
        ' AddNew or Update, and each source row gives one new row.
        Do While Not Rs1.EOF
            SortRs.AddNew()
            SortRs.rdoColumns("RMC_MachineName").Value = Trim(i_to_mcnk)
            SortRs.rdoColumns("RMC_RefMachineName").Value = Trim(i_to_mcnk)
            SortRs.Update()
            Rs1.MoveNext()
        Loop
        ' Both resultsets are closed before the connection they belong to, and the result keeps
        ' the True set at the start.
        SortRs.Close()
        Rs1.Close()
        PRCDB.Close()

    End Function
End Class
