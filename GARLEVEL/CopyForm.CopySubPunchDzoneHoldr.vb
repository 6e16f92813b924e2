' Copies one machine's rows in each of three tables (TB_TK_SUBPUNCH, TB_DZONE, TB_HOLDR) into new
' rows under another machine name, all through the shared MasinfDB connection. Each function runs
' the same steps. It reads the source rows through a forward-only, read-only resultset. It opens a
' dynamic, locking resultset over the whole table only to append rows. Each new row copies a fixed
' list of columns and replaces the key column with the trimmed target name. Failures are reported
' through DspErrMsg using the shared ErrArgCnt and ErrArgTbl, and no function calls another.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class CopyForm
	Inherits System.Windows.Forms.Form
	
	
	
	''' <summary>
	''' Copies every TB_TK_SUBPUNCH row of the source machine under the target machine name. It
	''' returns False when a resultset cannot be opened or a row cannot be copied.
	''' </summary>
	Public Function CopyTB_TK_SUBPUNCH(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		' With errors suppressed, a failed AddNew, Update or column copy is found by the Err check
		' at the end of the loop, which shows message 32000 and returns False, as the two open checks do.
		On Error Resume Next
		' The result defaults to True, so an empty source or a clean loop returns True and only
		' the failure branches set False.
		CopyTB_TK_SUBPUNCH = True
		
		Dim Data_rs As RDO.rdoResultset
		Dim mysql As String
		Dim mr As RDO.rdoResultset
		Dim tableName, keyField As String
        tableName = "TB_TK_SUBPUNCH"
		keyField = "Mac_name"
		' Only the source name is trimmed and escaped, for example "  AB'C " becomes the literal
		' 'AB''C'; the target name is assigned as a column value and needs no escaping.
		mysql = "select * from " & tableName & " where " & keyField & " = '" & VB.Replace(VB.Trim(i_from_mcnk), "'", "''") & "'"
        Data_rs = MasinfDB.OpenResultset(mysql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		' Only the first entry of the engine's error collection is checked; return codes 0 and 1
		' (ODBC success and success with info) count as a good open, and anything else aborts
		' before any write.
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyTB_TK_SUBPUNCH = False
            Exit Function
        End If
        ' With no source rows the function returns True without opening the writable resultset, so
        ' nothing is locked.
        If Data_rs.EOF Then
			Call Data_rs.Close()
			CopyTB_TK_SUBPUNCH = True
			Exit Function
		End If
		
		mysql = "select * from " & tableName
        ' The unfiltered select is never read; it only serves as the target for AddNew, and the
        ' concurrency lock makes it updatable.
        mr = MasinfDB.OpenResultset(mysql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyTB_TK_SUBPUNCH = False
			' Only the source resultset is open at this point, so only it is closed.
			Call Data_rs.Close()
            Exit Function
        End If
        ' Clearing here keeps errors suppressed during the opens from tripping the first row's
        ' check.
        Err.Clear()
        Do While Not Data_rs.EOF
			Call mr.AddNew()
			' The key column gets the trimmed target name, and every other listed column is copied
			' unchanged; columns not listed are not set by this code.
			mr.rdoColumns("mac_name").Value = VB.Trim(i_to_mcnk)
			mr.rdoColumns("Tno").Value = Data_rs.rdoColumns("Tno").Value
			mr.rdoColumns("Inst_position_x").Value = Data_rs.rdoColumns("Inst_position_x").Value
			mr.rdoColumns("Inst_position_y").Value = Data_rs.rdoColumns("Inst_position_y").Value
			mr.rdoColumns("Proc_x_min").Value = Data_rs.rdoColumns("Proc_x_min").Value
			mr.rdoColumns("Proc_x_max").Value = Data_rs.rdoColumns("Proc_x_max").Value
			mr.rdoColumns("Proc_y_min").Value = Data_rs.rdoColumns("Proc_y_min").Value
			mr.rdoColumns("Proc_y_max").Value = Data_rs.rdoColumns("Proc_y_max").Value
			mr.rdoColumns("Shape").Value = Data_rs.rdoColumns("Shape").Value
			mr.rdoColumns("Range").Value = Data_rs.rdoColumns("Range").Value
			mr.rdoColumns("Size_x").Value = Data_rs.rdoColumns("Size_x").Value
			mr.rdoColumns("Size_y").Value = Data_rs.rdoColumns("Size_y").Value
			mr.rdoColumns("Proc_angle").Value = Data_rs.rdoColumns("Proc_angle").Value
			mr.rdoColumns("Sub_Use").Value = Data_rs.rdoColumns("Sub_Use").Value
			mr.rdoColumns("Station_type").Value = Data_rs.rdoColumns("Station_type").Value
			mr.rdoColumns("Press_ability").Value = Data_rs.rdoColumns("Press_ability").Value
			Call mr.Update()
			' The cursor advances before the error test, so a failing row is still skipped past,
			' and rows already updated stay in the table when the loop stops.
			Call Data_rs.MoveNext()
			If Err.Number <> 0 Then
				ErrArgCnt = 0
				DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				CopyTB_TK_SUBPUNCH = False
				Exit Do
			End If
		Loop 
		' Both resultsets are closed on the normal path and after an error exit from the loop.
		Call mr.Close()
		Call Data_rs.Close()
		
End Function
	
	''' <summary>
	''' Follows the same steps and error rules as CopyTB_TK_SUBPUNCH for TB_DZONE, keyed by DZEmcnk,
	''' copying five further columns.
	''' </summary>
	Public Function CopyDZONE(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		On Error Resume Next
		CopyDZONE = True
		
        Dim Data_rs As RDO.rdoResultset
        Dim mysql As String
        Dim mr As RDO.rdoResultset
        Dim tableName, keyField As String
        tableName = "TB_DZONE"
        keyField = "DZEmcnk"
        mysql = "select * from " & tableName & " where " & keyField & " = '" & VB.Replace(VB.Trim(i_from_mcnk), "'", "''") & "'"
        Data_rs = MasinfDB.OpenResultset(mysql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)

        ' As in the first function, a return code other than 0 or 1 reports message 32000 and
        ' returns False before anything is written.
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            ErrArgCnt = 0

            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            CopyDZONE = False
            Exit Function
        End If
		
        ' An empty source returns True without touching the table.
        If Data_rs.EOF Then
            Call Data_rs.Close()
            CopyDZONE = True
            Exit Function
        End If

        mysql = "select * from " & tableName
        mr = MasinfDB.OpenResultset(mysql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            CopyDZONE = False
            Call Data_rs.Close()
            Exit Function
        End If
		
        ' Clears errors left from the opens so the per-row check sees only copy failures.
        Err.Clear()
        Do While Not Data_rs.EOF
            Call mr.AddNew()
            ' The new rows take the trimmed target name as DZEmcnk; the five data columns below
            ' are copied unchanged.
            mr.rdoColumns("DZEmcnk").Value = VB.Trim(i_to_mcnk)
            mr.rdoColumns("DZEcpsfgx").Value = Data_rs.rdoColumns("DZEcpsfgx").Value
            mr.rdoColumns("DZEntydzx").Value = Data_rs.rdoColumns("DZEntydzx").Value
            mr.rdoColumns("DZEtbydzx").Value = Data_rs.rdoColumns("DZEtbydzx").Value
            mr.rdoColumns("DZEslt3ydzx").Value = Data_rs.rdoColumns("DZEslt3ydzx").Value
            mr.rdoColumns("DZEslt3offsetx").Value = Data_rs.rdoColumns("DZEslt3offsetx").Value
            Call mr.Update()
            Call Data_rs.MoveNext()
            If Err.Number <> 0 Then
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyDZONE = False
                Exit Do
            End If
        Loop 
        ' Closes both resultsets whether or not the loop ended on an error.
        Call mr.Close()
        Call Data_rs.Close()
		
	End Function
	
	''' <summary>
	''' Repeats the same steps for TB_HOLDR, keyed by HLDmcnk, copying six further columns; a failed
	''' open or row returns False after message 32000.
	''' </summary>
	Public Function CopyHOLDR(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		On Error Resume Next
		CopyHOLDR = True
		
        Dim Data_rs As RDO.rdoResultset
        Dim mysql As String
        Dim mr As RDO.rdoResultset
        Dim tableName, keyField As String
        tableName = "TB_HOLDR"
        keyField = "HLDmcnk"
        mysql = "select * from " & tableName & " where " & keyField & " = '" & VB.Replace(VB.Trim(i_from_mcnk), "'", "''") & "'"
        Data_rs = MasinfDB.OpenResultset(mysql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            CopyHOLDR = False
            Exit Function
        End If
		
        If Data_rs.EOF Then
            Call Data_rs.Close()
            CopyHOLDR = True
            Exit Function
        End If

        mysql = "select * from " & tableName
        mr = MasinfDB.OpenResultset(mysql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        ' Reaching this branch means the source resultset is already open, so it is closed before
        ' returning False.
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            CopyHOLDR = False
            Call Data_rs.Close()
            Exit Function
        End If
		
        Err.Clear()
        Do While Not Data_rs.EOF
            Call mr.AddNew()
            ' The target name replaces HLDmcnk, and the other six columns are copied unchanged, so
            ' the holder rows differ only by machine name.
            mr.rdoColumns("HLDmcnk").Value = VB.Trim(i_to_mcnk)
            mr.rdoColumns("HLDhnok").Value = Data_rs.rdoColumns("HLDhnok").Value
            mr.rdoColumns("HLDtypx").Value = Data_rs.rdoColumns("HLDtypx").Value
            mr.rdoColumns("HLDszxx").Value = Data_rs.rdoColumns("HLDszxx").Value
            mr.rdoColumns("HLDszyx").Value = Data_rs.rdoColumns("HLDszyx").Value
            mr.rdoColumns("HLDpsxx").Value = Data_rs.rdoColumns("HLDpsxx").Value
            mr.rdoColumns("HLDpsyx").Value = Data_rs.rdoColumns("HLDpsyx").Value
            Call mr.Update()
            Call Data_rs.MoveNext()
            ' An error from AddNew, any column copy, Update or MoveNext stops the loop at the
            ' first failing row.
            If Err.Number <> 0 Then
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyHOLDR = False
                Exit Do
            End If
        Loop 
        Call mr.Close()
        Call Data_rs.Close()
		
	End Function
	
End Class
