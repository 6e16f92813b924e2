' Five functions copy one machine's setup rows from a table to another machine name in the same
' database, each function handling one table keyed by Mac_name. All of them follow the same steps:
' read the source rows with a read-only forward-only query, return True at once if there are none,
' open the whole table as an updatable dynamic resultset, and then add one new row per source row,
' with mac_name replaced and a fixed list of columns copied. They share the MasinfDB connection,
' the first entry of RDOrdoEngine_definst.rdoErrors for success checks, and ErrArgCnt and
' ErrArgTbl, which are handed to DspErrMsg on every failure. No call depends on another, so each
' Boolean has to be checked on its own.
Option Strict Off
Option Explicit On
Partial Friend Class CopyForm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends a copy of every TB_TK_ADPAD_INF row of machine i_from_mcnk under machine i_to_mcnk.
    ''' Returns False when opening either resultset reports a failure or a row cannot be copied,
    ''' and an empty source counts as success. Rows already stored under the target name are left
    ''' in place, because this function only adds rows.
    ''' </summary>
    Function CopyTB_TK_ADPAD_INF(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        ' Any failing statement is skipped and execution carries on. Failures therefore show up
        ' only through the SQLRetcode checks after each OpenResultset and the Err check in the loop.
        On Error Resume Next
        ' The result starts as True and is set to False only on the three failure paths. Nothing
        ' sets it back afterwards, so a False is still returned after the closes at the end.
        CopyTB_TK_ADPAD_INF = True
        Dim Local_Rst As RDO.rdoResultset
        Dim Local_sSQL As String
        Dim Local_Rst2 As RDO.rdoResultset
        Dim Col_name As String
        Dim Tbl_name As String
        Tbl_name = "TB_TK_ADPAD_INF"
        Col_name = "Mac_name"
        ' The source name is trimmed and every single quote is doubled before it goes into the
        ' literal, so A'B becomes 'A''B' in the WHERE clause; without this the quote would end the
        ' literal early. Because of the trim, " M1 " and "M1" select the same rows.
        Local_sSQL = "select * from " & Tbl_name & " where " & Col_name & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
        ' The source rows are only walked once in order with MoveNext and never edited, which is
        ' why a forward-only read-only cursor is used.
        Local_Rst = MasinfDB.OpenResultset(Local_sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        ' A SQLRetcode of 0 or 1 matches ODBC's success and success-with-information codes. Any
        ' other value shows the message and returns False before anything is written.
        Select Case RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode
            Case 0, 1
            Case Else
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_ADPAD_INF = False
                Exit Function
        End Select
        ' With no source rows the function returns here, before the target resultset is opened, so
        ' the table is not opened for locking when there is nothing to copy.
        If Local_Rst.EOF Then
            Local_Rst.Close()
            CopyTB_TK_ADPAD_INF = True
            Exit Function
        End If
        Local_sSQL = "select * from " & Tbl_name
        ' The whole table is opened with rdConcurLock only to give AddNew a target; none of its
        ' rows are read. New rows go into the same table that Local_Rst is reading from.
        Local_Rst2 = MasinfDB.OpenResultset(Local_sSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        Select Case RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode
            Case 0, 1
            Case Else
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_ADPAD_INF = False
                ' Only the source resultset exists at this point, because the target open failed.
                Local_Rst.Close()
                Exit Function
        End Select
        ' This clears any error left over from the opens or the retcode checks, so the Err test in
        ' the loop sees only errors raised inside the loop.
        Err.Clear()
        Do While Not Local_Rst.EOF
            Local_Rst2.AddNew()
            ' The trimmed target name is stored, so new rows carry the name without surrounding
            ' spaces, matching how the source lookup trims.
            Local_Rst2.rdoColumns.Item("mac_name").Value = Trim(i_to_mcnk)
            ' Only the columns named here are copied. Any other column in the table gets whatever
            ' the database gives a new row.
            Local_Rst2.rdoColumns.Item("Group_name").Value = Local_Rst.rdoColumns.Item("Group_name").Value
            Local_Rst2.rdoColumns.Item("Col").Value = Local_Rst.rdoColumns.Item("Col").Value
            Local_Rst2.rdoColumns.Item("Row").Value = Local_Rst.rdoColumns.Item("Row").Value
            Local_Rst2.rdoColumns.Item("Kind").Value = Local_Rst.rdoColumns.Item("Kind").Value
            Local_Rst2.rdoColumns.Item("Size_x").Value = Local_Rst.rdoColumns.Item("Size_x").Value
            Local_Rst2.rdoColumns.Item("Size_y").Value = Local_Rst.rdoColumns.Item("Size_y").Value
            Local_Rst2.rdoColumns.Item("Position_x").Value = Local_Rst.rdoColumns.Item("Position_x").Value
            Local_Rst2.rdoColumns.Item("Position_y").Value = Local_Rst.rdoColumns.Item("Position_y").Value
            ' If AddNew or an assignment failed, Resume Next still runs Update and MoveNext. The
            ' error is only noticed by the check that follows.
            Local_Rst2.Update()
            Local_Rst.MoveNext()
            ' Err is not cleared inside the loop, so the first error from any statement in a pass
            ' stops the copy. Rows already written by earlier Updates are not removed here: with 5
            ' source rows and a failure on the 3rd, rows 1 and 2 stay under the target name and
            ' False is returned.
            If Err.Number <> 0 Then
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_ADPAD_INF = False
                Exit Do
            End If
        Loop
        ' Both resultsets are closed after a normal end and after a loop failure. The result is
        ' whatever was set above.
        Local_Rst2.Close()
        Local_Rst.Close()
    End Function
    ''' <summary>
    ''' This follows the same steps as CopyTB_TK_ADPAD_INF for TB_TK_PAD_RAIL_REL, copying Col, Row
    ''' and Rail_number under the target name. An empty source returns True, and a failed open or
    ''' row copy returns False.
    ''' </summary>
    Function CopyTB_TK_PAD_RAIL_REL(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        On Error Resume Next
        ' As in the function above, the result stays True unless a failure path sets it to False.
        CopyTB_TK_PAD_RAIL_REL = True
        Dim Local_Rst As RDO.rdoResultset
        Dim Local_sSQL As String
        Dim Local_Rst2 As RDO.rdoResultset
        Dim Col_name As String
        Dim Tbl_name As String
        Tbl_name = "TB_TK_PAD_RAIL_REL"
        Col_name = "Mac_name"
        ' The quote doubling and trimming give the same match rules as the copy above, so both
        ' tables select rows for the same source name.
        Local_sSQL = "select * from " & Tbl_name & " where " & Col_name & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
        Local_Rst = MasinfDB.OpenResultset(Local_sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        Select Case RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode
            Case 0, 1
            Case Else
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_PAD_RAIL_REL = False
                Exit Function
        End Select
        If Local_Rst.EOF Then
            Local_Rst.Close()
            CopyTB_TK_PAD_RAIL_REL = True
            Exit Function
        End If
        Local_sSQL = "select * from " & Tbl_name
        ' The full table is the AddNew target here as well, and it is opened only once the source
        ' is known to have rows.
        Local_Rst2 = MasinfDB.OpenResultset(Local_sSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        Select Case RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode
            Case 0, 1
            Case Else
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_PAD_RAIL_REL = False
                Local_Rst.Close()
                Exit Function
        End Select
        ' This reset keeps earlier errors from the opens out of the loop check.
        Err.Clear()
        Do While Not Local_Rst.EOF
            Local_Rst2.AddNew()
            Local_Rst2.rdoColumns.Item("mac_name").Value = Trim(i_to_mcnk)
            Local_Rst2.rdoColumns.Item("Col").Value = Local_Rst.rdoColumns.Item("Col").Value
            Local_Rst2.rdoColumns.Item("Row").Value = Local_Rst.rdoColumns.Item("Row").Value
            Local_Rst2.rdoColumns.Item("Rail_number").Value = Local_Rst.rdoColumns.Item("Rail_number").Value
            Local_Rst2.Update()
            Local_Rst.MoveNext()
            ' The first error stops the loop. Rows added in earlier passes remain, and the
            ' function then returns False after both closes.
            If Err.Number <> 0 Then
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_PAD_RAIL_REL = False
                Exit Do
            End If
        Loop
        Local_Rst2.Close()
        Local_Rst.Close()
    End Function
    ''' <summary>
    ''' Copies TB_TK_SENSOR_RAIL_REL rows, taking Sensor_number and Rail_number, from i_from_mcnk to
    ''' i_to_mcnk with the same flow as the functions above. It returns True for an empty source,
    ''' and False after showing message 32000 when an open fails or a row fails. Calling it twice
    ''' for the same pair adds every source row again.
    ''' </summary>
    Function CopyTB_TK_SENSOR_RAIL_REL(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        On Error Resume Next
        CopyTB_TK_SENSOR_RAIL_REL = True
        Dim Local_Rst As RDO.rdoResultset
        Dim Local_sSQL As String
        Dim Local_Rst2 As RDO.rdoResultset
        Dim Col_name As String
        Dim Tbl_name As String
        Tbl_name = "TB_TK_SENSOR_RAIL_REL"
        Col_name = "Mac_name"
        Local_sSQL = "select * from " & Tbl_name & " where " & Col_name & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
        Local_Rst = MasinfDB.OpenResultset(Local_sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        Select Case RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode
            Case 0, 1
            Case Else
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_SENSOR_RAIL_REL = False
                Exit Function
        End Select
        ' An empty source is success and leaves the table untouched.
        If Local_Rst.EOF Then
            Local_Rst.Close()
            CopyTB_TK_SENSOR_RAIL_REL = True
            Exit Function
        End If
        Local_sSQL = "select * from " & Tbl_name
        Local_Rst2 = MasinfDB.OpenResultset(Local_sSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        Select Case RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode
            Case 0, 1
            Case Else
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_SENSOR_RAIL_REL = False
                Local_Rst.Close()
                Exit Function
        End Select
        ' Only errors raised in the copy loop should count toward the result, so earlier ones are
        ' cleared.
        Err.Clear()
        Do While Not Local_Rst.EOF
            Local_Rst2.AddNew()
            Local_Rst2.rdoColumns.Item("mac_name").Value = Trim(i_to_mcnk)
            Local_Rst2.rdoColumns.Item("Sensor_number").Value = Local_Rst.rdoColumns.Item("Sensor_number").Value
            Local_Rst2.rdoColumns.Item("Rail_number").Value = Local_Rst.rdoColumns.Item("Rail_number").Value
            Local_Rst2.Update()
            Local_Rst.MoveNext()
            ' A failure after some passes leaves the rows copied so far in the table.
            If Err.Number <> 0 Then
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_SENSOR_RAIL_REL = False
                Exit Do
            End If
        Loop
        Local_Rst2.Close()
        Local_Rst.Close()
    End Function
    ''' <summary>
    ''' Copies TB_TK_FORMAT_CHK rows from i_from_mcnk to i_to_mcnk in the same way as the other
    ''' copies, with the same True and False results. Rows are only added, so rows already held
    ''' under the target name remain beside the copies.
    ''' </summary>
    Function CopyTB_TK_FORMAT_CHK(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        On Error Resume Next
        CopyTB_TK_FORMAT_CHK = True
        Dim Local_Rst As RDO.rdoResultset
        Dim Local_sSQL As String
        Dim Local_Rst2 As RDO.rdoResultset
        Dim Col_name As String
        Dim Tbl_name As String
        Tbl_name = "TB_TK_FORMAT_CHK"
        Col_name = "Mac_name"
        ' Trimming and quote doubling follow the same rules as the other copy functions.
        Local_sSQL = "select * from " & Tbl_name & " where " & Col_name & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
        Local_Rst = MasinfDB.OpenResultset(Local_sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        Select Case RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode
            Case 0, 1
            Case Else
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_FORMAT_CHK = False
                Exit Function
        End Select
        If Local_Rst.EOF Then
            Local_Rst.Close()
            CopyTB_TK_FORMAT_CHK = True
            Exit Function
        End If
        Local_sSQL = "select * from " & Tbl_name
        Local_Rst2 = MasinfDB.OpenResultset(Local_sSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        Select Case RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode
            Case 0, 1
            Case Else
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_FORMAT_CHK = False
                Local_Rst.Close()
                Exit Function
        End Select
        Err.Clear()
        Do While Not Local_Rst.EOF
            Local_Rst2.AddNew()
            Local_Rst2.rdoColumns.Item("mac_name").Value = Trim(i_to_mcnk)
            ' The eleven Add_ columns are copied value for value, with no check between them, so a
            ' source row whose min exceeds its max is carried over as it is.
            Local_Rst2.rdoColumns.Item("Add_i").Value = Local_Rst.rdoColumns.Item("Add_i").Value
            Local_Rst2.rdoColumns.Item("Add_j_min").Value = Local_Rst.rdoColumns.Item("Add_j_min").Value
            Local_Rst2.rdoColumns.Item("Add_j_max").Value = Local_Rst.rdoColumns.Item("Add_j_max").Value
            Local_Rst2.rdoColumns.Item("Add_h_std").Value = Local_Rst.rdoColumns.Item("Add_h_std").Value
            Local_Rst2.rdoColumns.Item("Add_h_min").Value = Local_Rst.rdoColumns.Item("Add_h_min").Value
            Local_Rst2.rdoColumns.Item("Add_h_max").Value = Local_Rst.rdoColumns.Item("Add_h_max").Value
            Local_Rst2.rdoColumns.Item("Add_v_std").Value = Local_Rst.rdoColumns.Item("Add_v_std").Value
            Local_Rst2.rdoColumns.Item("Add_v_min").Value = Local_Rst.rdoColumns.Item("Add_v_min").Value
            Local_Rst2.rdoColumns.Item("Add_v_max").Value = Local_Rst.rdoColumns.Item("Add_v_max").Value
            Local_Rst2.rdoColumns.Item("Add_a_min").Value = Local_Rst.rdoColumns.Item("Add_a_min").Value
            Local_Rst2.rdoColumns.Item("Add_a_max").Value = Local_Rst.rdoColumns.Item("Add_a_max").Value
            Local_Rst2.Update()
            Local_Rst.MoveNext()
            ' Any error among the twelve assignments, Update or MoveNext of this pass ends the
            ' loop with False.
            If Err.Number <> 0 Then
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_FORMAT_CHK = False
                Exit Do
            End If
        Loop
        ' Both resultsets are closed whether the loop finished or stopped early.
        Local_Rst2.Close()
        Local_Rst.Close()
    End Function
    ''' <summary>
    ''' Copies TB_TK_MOVEMENT_RANGE rows from i_from_mcnk to i_to_mcnk with the same steps, results
    ''' and add-only behaviour as the other copy functions.
    ''' </summary>
    Function CopyTB_TK_MOVEMENT_RANGE(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        On Error Resume Next
        CopyTB_TK_MOVEMENT_RANGE = True
        Dim Local_Rst As RDO.rdoResultset
        Dim Local_sSQL As String
        Dim Local_Rst2 As RDO.rdoResultset
        Dim Col_name As String
        Dim Tbl_name As String
        Tbl_name = "TB_TK_MOVEMENT_RANGE"
        Col_name = "Mac_name"
        ' The source is matched on the trimmed name with quotes doubled, as in the other copies.
        Local_sSQL = "select * from " & Tbl_name & " where " & Col_name & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
        Local_Rst = MasinfDB.OpenResultset(Local_sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        Select Case RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode
            Case 0, 1
            Case Else
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_MOVEMENT_RANGE = False
                Exit Function
        End Select
        If Local_Rst.EOF Then
            Local_Rst.Close()
            CopyTB_TK_MOVEMENT_RANGE = True
            Exit Function
        End If
        Local_sSQL = "select * from " & Tbl_name
        ' The target resultset opens only after the source check, so an empty source never reaches
        ' this open.
        Local_Rst2 = MasinfDB.OpenResultset(Local_sSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        Select Case RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode
            Case 0, 1
            Case Else
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_MOVEMENT_RANGE = False
                Local_Rst.Close()
                Exit Function
        End Select
        Err.Clear()
        Do While Not Local_Rst.EOF
            Local_Rst2.AddNew()
            Local_Rst2.rdoColumns.Item("mac_name").Value = Trim(i_to_mcnk)
            ' Ten value columns are copied unchanged after the target name. A column added to the
            ' table later would not be copied unless it is listed here.
            Local_Rst2.rdoColumns.Item("PUP_Mcon_x").Value = Local_Rst.rdoColumns.Item("PUP_Mcon_x").Value
            Local_Rst2.rdoColumns.Item("PUP_Mcon_y").Value = Local_Rst.rdoColumns.Item("PUP_Mcon_y").Value
            Local_Rst2.rdoColumns.Item("PUP_Mquant").Value = Local_Rst.rdoColumns.Item("PUP_Mquant").Value
            Local_Rst2.rdoColumns.Item("FTR_Mcon_x").Value = Local_Rst.rdoColumns.Item("FTR_Mcon_x").Value
            Local_Rst2.rdoColumns.Item("FTR_Mquant").Value = Local_Rst.rdoColumns.Item("FTR_Mquant").Value
            Local_Rst2.rdoColumns.Item("FTR_Parts_d").Value = Local_Rst.rdoColumns.Item("FTR_Parts_d").Value
            Local_Rst2.rdoColumns.Item("RRR_Mcon_x").Value = Local_Rst.rdoColumns.Item("RRR_Mcon_x").Value
            Local_Rst2.rdoColumns.Item("RRR_Mquant").Value = Local_Rst.rdoColumns.Item("RRR_Mquant").Value
            Local_Rst2.rdoColumns.Item("RTR_Y_Min").Value = Local_Rst.rdoColumns.Item("RTR_Y_Min").Value
            Local_Rst2.rdoColumns.Item("RTR_Y_Max").Value = Local_Rst.rdoColumns.Item("RTR_Y_Max").Value
            Local_Rst2.Update()
            Local_Rst.MoveNext()
            ' The copy stops at the first error from this pass, and earlier inserted rows stay.
            If Err.Number <> 0 Then
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyTB_TK_MOVEMENT_RANGE = False
                Exit Do
            End If
        Loop
        ' The target is closed before the source in every copy function, and the result set
        ' earlier is returned.
        Local_Rst2.Close()
        Local_Rst.Close()
    End Function
End Class
