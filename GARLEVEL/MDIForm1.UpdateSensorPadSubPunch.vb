' Keeps machine-specific rows in seven tables reached through the MasinfDB connection, with one
' function per table. Every function follows one pattern: it builds a select statement, opens it
' as a dynamic, locked resultset, checks the RDO error collection, and then acts on the mode. Mode
' 200 selects the whole table and the other modes filter by Mac_name, and also by Group_name for
' the pad table. Mode 500 deletes every selected row, while mode 300 writes values only in the
' format-check, movement-range and sub-punch tables, taking them from TakeOutForm text boxes or
' from gl_AS_C1. The functions share the MasinfDB connection, the RDO engine's error collection
' and, for writes, TakeOutForm, SelectMcnKind and gl_AS_C1.
Option Strict Off
Option Explicit On
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Mode 200 reads the whole table, mode 500 deletes every row of machine i_mcnk, and mode 300
    ''' changes nothing in this table. Returns False when a delete fails. A failed open still returns
    ''' True, so a caller learns of that error only from the message.
    ''' </summary>
    Function UpdateTB_TK_SENSOR_INF(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        ' With Resume Next, a failing statement is skipped and execution goes on, but Err keeps
        ' the error for the final test. The Boolean result starts as False, and only an explicit
        ' assignment makes it True.
        On Error Resume Next
        Dim Fld_Name As String
        Dim SQL As String
        Dim TBname As String
        Dim Rst As RDO.rdoResultset
        TBname = "TB_TK_SENSOR_INF"
        Fld_Name = "Mac_name"
        If i_mode = 200 Then
            SQL = "select * from " & TBname
        Else
            ' Appending a space before Trim turns a Nothing argument into an empty string, so the
            ' filter becomes Mac_name = ''. Doubling quotes keeps an apostrophe inside the
            ' literal: machine A'B is written as 'A''B'.
            SQL = "select * from " & TBname & " where " & Fld_Name & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
        End If

        ' A dynamic cursor with rdConcurLock (pessimistic locking) is opened because modes 300 and
        ' 500 edit and delete rows through this same resultset.
        Rst = MasinfDB.OpenResultset(SQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        '-- Error DEBUG
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            ' SQLRetcode 0 and 1 are the ODBC success codes, plain and with info. Any other code
            ' shows the description at index 0 of the error collection and returns at once.
            MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_TK_SENSOR_INF = True
            Exit Function
        End If
        ' Clearing here discards any error left from building the statement or opening it. As a
        ' result, the final Err.Number test judges only the mode's own work and Close.
        Err.Clear()
        ' Mode 200 opens the unfiltered table but neither reads nor changes it. Any mode other
        ' than 300 or 500 also falls straight through to Close and returns True when nothing
        ' failed.
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
        ElseIf i_mode = 500 Then
            ' Delete leaves the removed row as the current one, so MoveNext is needed to reach the
            ' next row. On an empty set the loop runs zero times and True is returned.
            Do While Not Rst.EOF
                Rst.Delete()
                Rst.MoveNext()
            Loop
        End If
        Rst.Close()
        ' Err.Number still holds the last error raised since Err.Clear. One failed Delete anywhere
        ' in the loop therefore makes the result False, even if later rows were removed.
        If Err.Number = 0 Then UpdateTB_TK_SENSOR_INF = True
    End Function

    ''' <summary>
    ''' Filters on both machine and group, so mode 500 deletes only the rows of one machine and
    ''' group pair, not every row of the machine.
    ''' </summary>
    Function UpdateTB_TK_ADPAD_INF(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_gname As String) As Boolean
        On Error Resume Next
        Dim Fld_Name1 As String
        Dim SQL As String
        Dim TBname As String
        Dim Rst As RDO.rdoResultset
        TBname = "TB_TK_ADPAD_INF"
        Fld_Name1 = "Group_name"
        If i_mode = 200 Then
            SQL = "select * from " & TBname
        Else
            ' Only the group name gets the appended space; the machine name is trimmed directly.
            ' Example: machine "M1 " and group " G'2" give Mac_name = 'M1' and Group_name =
            ' 'G''2'.
            SQL = "select * from " & TBname & " where " & "Mac_name" & " = '" & Replace(Trim(i_mcnk), "'", "''") & _
                  "' and " & Fld_Name1 & " = '" & Replace(Trim(i_gname & Space(1)), "'", "''") & "'"
        End If

        Rst = MasinfDB.OpenResultset(SQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        '-- Error DEBUG
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_TK_ADPAD_INF = True
            Exit Function
        End If
        Err.Clear()
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
        ElseIf i_mode = 500 Then
            Do While Not Rst.EOF
                Rst.Delete()
                Rst.MoveNext()
            Loop
        End If
        Rst.Close()
        If Err.Number = 0 Then UpdateTB_TK_ADPAD_INF = True
    End Function

    ''' <summary>
    ''' Same pattern as UpdateTB_TK_SENSOR_INF, applied to the pad-rail relation table, where only
    ''' mode 500 changes rows.
    ''' </summary>
    Function UpdateTB_TK_PAD_RAIL_REL(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next
        Dim Fld_Name As String
        Dim SQL As String
        Dim TBname As String
        Dim Rst As RDO.rdoResultset
        TBname = "TB_TK_PAD_RAIL_REL"
        Fld_Name = "Mac_name"
        If i_mode = 200 Then
            SQL = "select * from " & TBname
        Else
            SQL = "select * from " & TBname & " where " & Fld_Name & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
        End If

        Rst = MasinfDB.OpenResultset(SQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        '-- Error DEBUG
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_TK_PAD_RAIL_REL = True
            Exit Function
        End If
        Err.Clear()
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
        ElseIf i_mode = 500 Then
            ' Removes every row of the machine, or of the whole table if this branch were reached
            ' with the unfiltered statement; here mode 500 always uses the filtered one.
            Do While Not Rst.EOF
                Rst.Delete()
                Rst.MoveNext()
            Loop
        End If
        Rst.Close()
        If Err.Number = 0 Then UpdateTB_TK_PAD_RAIL_REL = True
    End Function

    ''' <summary>
    ''' Same pattern again for the sensor-rail relation table. Only mode 500 changes rows, and a
    ''' failed open still returns True after the message.
    ''' </summary>
    Function UpdateTB_TK_SENSOR_RAIL_REL(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next
        Dim Fld_Name As String
        Dim SQL As String
        Dim TBname As String
        Dim Rst As RDO.rdoResultset
        TBname = "TB_TK_SENSOR_RAIL_REL"
        Fld_Name = "Mac_name"
        If i_mode = 200 Then
            SQL = "select * from " & TBname
        Else
            SQL = "select * from " & TBname & " where " & Fld_Name & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
        End If

        Rst = MasinfDB.OpenResultset(SQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        '-- Error DEBUG
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_TK_SENSOR_RAIL_REL = True
            Exit Function
        End If
        Err.Clear()
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
        ElseIf i_mode = 500 Then
            Do While Not Rst.EOF
                Rst.Delete()
                Rst.MoveNext()
            Loop
        End If
        Rst.Close()
        ' As in the other functions, any error from a Delete, MoveNext or Close since Err.Clear
        ' leaves the result False.
        If Err.Number = 0 Then UpdateTB_TK_SENSOR_RAIL_REL = True
    End Function


    ''' <summary>
    ''' Mode 300 writes the format-check limits typed on TakeOutForm into the current row, which is
    ''' the first row found for the machine; with no row, Edit and Update fail and False is
    ''' returned. The other modes behave as in UpdateTB_TK_SENSOR_INF.
    ''' </summary>
    Function UpdateTB_TK_FORMAT_CHK(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next
        Dim Fld_Name As String
        Dim SQL As String
        Dim TBname As String
        Dim Rst As RDO.rdoResultset
        TBname = "TB_TK_FORMAT_CHK"
        Fld_Name = "Mac_name"
        If i_mode = 200 Then
            SQL = "select * from " & TBname
        Else
            SQL = "select * from " & TBname & " where " & Fld_Name & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "'"
        End If

        Rst = MasinfDB.OpenResultset(SQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        '-- Error DEBUG
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_TK_FORMAT_CHK = True
            Exit Function
        End If
        Err.Clear()
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
            ' Edit works on the current row, which right after opening is the first selected row.
            ' Any later rows for the same machine keep their old values.
            Rst.Edit()
            ' Each column takes its text box value passed through MyVal. None of these assignments
            ' reach the table until Update runs after the last one.
            Rst.rdoColumns("Add_i").Value = MyVal((My.Forms.TakeOutForm.Add_iTxt.Text))

            ' When SelectMcnKind equals 162, the j and a limits come from the _LC text boxes;
            ' otherwise they come from the plain ones. The Add_i, h and v values use the same
            ' boxes in both cases.
            If SelectMcnKind = 162 Then
                Rst.rdoColumns("Add_j_min").Value = MyVal((My.Forms.TakeOutForm.Add_j_minTxt_LC.Text))
                Rst.rdoColumns("Add_j_max").Value = MyVal((My.Forms.TakeOutForm.Add_j_maxTxt_LC.Text))

                Rst.rdoColumns("Add_a_min").Value = MyVal((My.Forms.TakeOutForm.Add_a_minTxt_LC.Text))
                Rst.rdoColumns("Add_a_max").Value = MyVal((My.Forms.TakeOutForm.Add_a_maxTxt_LC.Text))
            Else
                Rst.rdoColumns("Add_j_min").Value = MyVal((My.Forms.TakeOutForm.Add_j_minTxt.Text))
                Rst.rdoColumns("Add_j_max").Value = MyVal((My.Forms.TakeOutForm.Add_j_maxTxt.Text))

                Rst.rdoColumns("Add_a_min").Value = MyVal((My.Forms.TakeOutForm.Add_a_minTxt.Text))
                Rst.rdoColumns("Add_a_max").Value = MyVal((My.Forms.TakeOutForm.Add_a_maxTxt.Text))
            End If

            Rst.rdoColumns("Add_h_std").Value = MyVal((My.Forms.TakeOutForm.Add_h_stdTxt.Text))
            Rst.rdoColumns("Add_h_min").Value = MyVal((My.Forms.TakeOutForm.Add_h_minTxt.Text))
            Rst.rdoColumns("Add_h_max").Value = MyVal((My.Forms.TakeOutForm.Add_h_maxTxt.Text))

            Rst.rdoColumns("Add_v_std").Value = MyVal((My.Forms.TakeOutForm.Add_v_stdTxt.Text))
            Rst.rdoColumns("Add_v_min").Value = MyVal((My.Forms.TakeOutForm.Add_v_minTxt.Text))
            Rst.rdoColumns("Add_v_max").Value = MyVal((My.Forms.TakeOutForm.Add_v_maxTxt.Text))

            ' If an earlier assignment failed, Resume Next still reaches Update, and the kept
            ' error makes the function return False.
            Rst.Update()

        ElseIf i_mode = 500 Then
            Do While Not Rst.EOF
                Rst.Delete()
                Rst.MoveNext()
            Loop
        End If
        Rst.Close()
        If Err.Number = 0 Then UpdateTB_TK_FORMAT_CHK = True
    End Function

    ''' <summary>
    ''' Mode 300 stores the movement ranges from TakeOutForm in the first row found for the machine
    ''' and in no other row; with no row, Edit and Update fail and False is returned.
    ''' </summary>
    Function UpdateTB_TK_MOVEMENT_RANGE(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next
        Dim Fld_Name As String
        Dim SQL As String
        Dim TBname As String
        Dim Rst As RDO.rdoResultset
        TBname = "TB_TK_MOVEMENT_RANGE"
        Fld_Name = "Mac_name"
        If i_mode = 200 Then
            SQL = "select * from " & TBname
        Else
            SQL = "select * from " & TBname & " where " & Fld_Name & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "'"
        End If

        Rst = MasinfDB.OpenResultset(SQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        '-- Error DEBUG
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_TK_MOVEMENT_RANGE = True
            Exit Function
        End If
        Err.Clear()
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
            Rst.Edit()
            ' Each of the ten columns takes the text box whose name is the column name plus Txt,
            ' converted by MyVal. All of them go into the same single row.
            Rst.rdoColumns("PUP_Mcon_x").Value = MyVal((My.Forms.TakeOutForm.PUP_Mcon_xTxt.Text))
            Rst.rdoColumns("PUP_Mcon_y").Value = MyVal((My.Forms.TakeOutForm.PUP_Mcon_yTxt.Text))
            Rst.rdoColumns("PUP_Mquant").Value = MyVal((My.Forms.TakeOutForm.PUP_MquantTxt.Text))
            Rst.rdoColumns("FTR_Mcon_x").Value = MyVal((My.Forms.TakeOutForm.FTR_Mcon_xTxt.Text))
            Rst.rdoColumns("FTR_Mquant").Value = MyVal((My.Forms.TakeOutForm.FTR_MquantTxt.Text))
            Rst.rdoColumns("FTR_Parts_d").Value = MyVal((My.Forms.TakeOutForm.FTR_Parts_dTxt.Text))
            Rst.rdoColumns("RRR_Mcon_x").Value = MyVal((My.Forms.TakeOutForm.RRR_Mcon_xTxt.Text))
            Rst.rdoColumns("RRR_Mquant").Value = MyVal((My.Forms.TakeOutForm.RRR_MquantTxt.Text))
            Rst.rdoColumns("RTR_Y_Min").Value = MyVal((My.Forms.TakeOutForm.RTR_Y_MinTxt.Text))
            Rst.rdoColumns("RTR_Y_Max").Value = MyVal((My.Forms.TakeOutForm.RTR_Y_MaxTxt.Text))
            ' Update writes all ten values together. Without a row to edit, both Edit and Update
            ' fail and the result is False.
            Rst.Update()
        ElseIf i_mode = 500 Then
            Do While Not Rst.EOF
                Rst.Delete()
                Rst.MoveNext()
            Loop
        End If
        Rst.Close()
        If Err.Number = 0 Then UpdateTB_TK_MOVEMENT_RANGE = True
    End Function

    ''' <summary>
    ''' Mode 300 differs here from the format-check and movement-range functions: every matching row
    ''' is changed, not only the first.
    ''' </summary>
    Function UpdateTB_TK_SUBPUNCH(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next
        Dim Fld_Name As String
        Dim SQL As String
        Dim TBname As String
        Dim Rst As RDO.rdoResultset
        TBname = "TB_TK_SUBPUNCH"
        Fld_Name = "Mac_name"
        If i_mode = 200 Then
            SQL = "select * from " & TBname
        Else
            SQL = "select * from " & TBname & " where " & Fld_Name & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
        End If

        Rst = MasinfDB.OpenResultset(SQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        '-- Error DEBUG
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_TK_SUBPUNCH = True
            Exit Function
        End If
        Err.Clear()

        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
            ' An empty result counts as success here. The resultset is closed and True is
            ' returned, so a machine with no sub-punch rows is not reported as an error.
            If Rst.EOF Then
                Rst.Close()
                UpdateTB_TK_SUBPUNCH = True
                Exit Function
            End If
            ' Each row is edited, given Station_type from gl_AS_C1 through MyVal, and updated
            ' before MoveNext. Moving off an edited row without Update would drop its change.
            Do While Not Rst.EOF
                Rst.Edit()
                Rst.rdoColumns("Station_type").Value = MyVal(gl_AS_C1)
                Rst.Update()
                Rst.MoveNext()
            Loop
        ElseIf i_mode = 500 Then
            ' Deletion follows the same Delete then MoveNext order as in the other tables, so that
            ' every row of the machine is visited.
            Do While Not Rst.EOF
                Rst.Delete()
                Rst.MoveNext()
            Loop
        End If

        ' Reached by modes 200, 300 with rows, 500 and any other mode. The empty mode-300 case has
        ' already closed the resultset and returned.
        Rst.Close()
        If Err.Number = 0 Then UpdateTB_TK_SUBPUNCH = True
    End Function

End Class
