' Copies one machine number's rows in TB_LULPT and TB_MACAL to a second machine number through the
' shared MasinfDB connection. Each function reads the source rows with a forward-only, read-only
' resultset filtered on the machine-number column. It then opens the whole table as a dynamic,
' locked resultset and appends one new row per source row, with the machine number replaced and
' each listed column copied. Failures are reported through DspErrMsg as message 32000 with no
' arguments, using the shared ErrArgCnt and ErrArgTbl. The two functions share no state with each
' other and may be called in either order.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class CopyForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Copies every TB_LULPT row stored under the source machine number to new rows under the
    ''' target number. It returns True when there is nothing to copy, and False if a resultset
    ''' cannot be opened or a row cannot be copied.
    ''' </summary>
    Function CopyLULPT(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        ' Any runtime error moves on to the next statement; a failed column copy or Update
        ' shows message 32000 after the loop and sets the return value to False.
        On Error Resume Next

        ' The result starts as True, and only the three error paths below change it.
        CopyLULPT = True

        ' LULPT reads the source rows, and LULPT2 is the resultset that new rows are added to.
        Dim LULPT As RDO.rdoResultset
        Dim LULPT2 As RDO.rdoResultset
        Dim sql_stmt As String
        Dim tablename As String = "TB_LULPT"
        Dim fldname As String = "LULmcnk"
        Dim DspErr As Integer

        ' Trim drops surrounding spaces, and each single quote is doubled so that the SQL literal
        ' stays closed; for example, A'1 becomes 'A''1'.
        sql_stmt = "select * from " & tablename & _
                    " where " & fldname & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"

        LULPT = MasinfDB.OpenResultset(sql_stmt, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        ' ODBC return codes 0 and 1 mean success and success with information, so any other code
        ' on the first error entry is treated as a failed open.
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then

        Else
            ' A count of zero means message 32000 is shown without substituted arguments.
            ErrArgCnt = 0
            DspErr = 32000
            Call DspErrMsg(DspErr, ErrArgCnt, ErrArgTbl)
            CopyLULPT = False
            Exit Function
        End If

        ' If there are no source rows, the target resultset is never opened and the function
        ' reports success.
        If LULPT.EOF = True Then
            LULPT.Close()
            CopyLULPT = True
            Exit Function
        End If

        ' The unfiltered select is used only as a target for AddNew; none of its existing rows are
        ' read.
        sql_stmt = "select * from " & tablename

        ' A dynamic cursor with concurrency locking is opened so that the resultset accepts AddNew
        ' and Update.
        LULPT2 = MasinfDB.OpenResultset(sql_stmt, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then

        Else
            ErrArgCnt = 0
            DspErr = 32000
            Call DspErrMsg(DspErr, ErrArgCnt, ErrArgTbl)
            ' The source resultset is already open here, so it is closed before leaving.
            LULPT.Close()
            CopyLULPT = False
            Exit Function
        End If

        ' Clearing first means the check after the loop counts only errors raised while copying
        ' rows, not leftovers from the open steps.
        Err.Clear()
        Do While LULPT.EOF = False
            ' AddNew starts an empty buffer row, and nothing is written to the table until Update
            ' is called.
            LULPT2.AddNew()

            ' The new machine number is assigned as a column value, not placed in SQL text, so no
            ' quote doubling is needed here.
            LULPT2.rdoColumns("LULmcnk").Value = Trim(i_to_mcnk)

            ' Only the columns named in this loop are set on the new row; a column added to
            ' TB_LULPT needs its own line here to be copied.
            LULPT2.rdoColumns("LULbbtx").Value = LULPT.rdoColumns("LULbbtx").Value
            LULPT2.rdoColumns("LULm1cx").Value = LULPT.rdoColumns("LULm1cx").Value
            LULPT2.rdoColumns("LULm2cx").Value = LULPT.rdoColumns("LULm2cx").Value
            LULPT2.rdoColumns("LULm3cx").Value = LULPT.rdoColumns("LULm3cx").Value
            LULPT2.rdoColumns("LULm4cx").Value = LULPT.rdoColumns("LULm4cx").Value
            LULPT2.rdoColumns("LULm5cx").Value = LULPT.rdoColumns("LULm5cx").Value
            LULPT2.rdoColumns("LULm6cx").Value = LULPT.rdoColumns("LULm6cx").Value
            LULPT2.rdoColumns("LULm7cx").Value = LULPT.rdoColumns("LULm7cx").Value
            LULPT2.rdoColumns("LULm8cx").Value = LULPT.rdoColumns("LULm8cx").Value
            LULPT2.rdoColumns("LULm9cx").Value = LULPT.rdoColumns("LULm9cx").Value
            LULPT2.rdoColumns("LULmacx").Value = LULPT.rdoColumns("LULmacx").Value

            LULPT2.rdoColumns("LULm1nx").Value = LULPT.rdoColumns("LULm1nx").Value
            LULPT2.rdoColumns("LULm2nx").Value = LULPT.rdoColumns("LULm2nx").Value
            LULPT2.rdoColumns("LULm3nx").Value = LULPT.rdoColumns("LULm3nx").Value
            LULPT2.rdoColumns("LULm4nx").Value = LULPT.rdoColumns("LULm4nx").Value
            LULPT2.rdoColumns("LULm5nx").Value = LULPT.rdoColumns("LULm5nx").Value
            LULPT2.rdoColumns("LULm6nx").Value = LULPT.rdoColumns("LULm6nx").Value
            LULPT2.rdoColumns("LULm7nx").Value = LULPT.rdoColumns("LULm7nx").Value
            LULPT2.rdoColumns("LULm8nx").Value = LULPT.rdoColumns("LULm8nx").Value
            LULPT2.rdoColumns("LULm9nx").Value = LULPT.rdoColumns("LULm9nx").Value
            LULPT2.rdoColumns("LULmanx").Value = LULPT.rdoColumns("LULmanx").Value

            LULPT2.rdoColumns("LULm1xx").Value = LULPT.rdoColumns("LULm1xx").Value
            LULPT2.rdoColumns("LULm2xx").Value = LULPT.rdoColumns("LULm2xx").Value
            LULPT2.rdoColumns("LULm3xx").Value = LULPT.rdoColumns("LULm3xx").Value
            LULPT2.rdoColumns("LULm4xx").Value = LULPT.rdoColumns("LULm4xx").Value
            LULPT2.rdoColumns("LULm5xx").Value = LULPT.rdoColumns("LULm5xx").Value
            LULPT2.rdoColumns("LULm6xx").Value = LULPT.rdoColumns("LULm6xx").Value
            LULPT2.rdoColumns("LULm7xx").Value = LULPT.rdoColumns("LULm7xx").Value
            LULPT2.rdoColumns("LULm8xx").Value = LULPT.rdoColumns("LULm8xx").Value
            LULPT2.rdoColumns("LULm9xx").Value = LULPT.rdoColumns("LULm9xx").Value
            LULPT2.rdoColumns("LULmaxx").Value = LULPT.rdoColumns("LULmaxx").Value

            LULPT2.rdoColumns("LULrm1x").Value = LULPT.rdoColumns("LULrm1x").Value
            LULPT2.rdoColumns("LULrm2x").Value = LULPT.rdoColumns("LULrm2x").Value
            LULPT2.rdoColumns("LULrm3x").Value = LULPT.rdoColumns("LULrm3x").Value
            LULPT2.rdoColumns("LULrm4x").Value = LULPT.rdoColumns("LULrm4x").Value
            LULPT2.rdoColumns("LULrm5x").Value = LULPT.rdoColumns("LULrm5x").Value

            LULPT2.rdoColumns("LULrn1x").Value = LULPT.rdoColumns("LULrn1x").Value
            LULPT2.rdoColumns("LULrn2x").Value = LULPT.rdoColumns("LULrn2x").Value
            LULPT2.rdoColumns("LULrn3x").Value = LULPT.rdoColumns("LULrn3x").Value
            LULPT2.rdoColumns("LULrn4x").Value = LULPT.rdoColumns("LULrn4x").Value
            LULPT2.rdoColumns("LULrn5x").Value = LULPT.rdoColumns("LULrn5x").Value

            LULPT2.rdoColumns("LULrx1x").Value = LULPT.rdoColumns("LULrx1x").Value
            LULPT2.rdoColumns("LULrx2x").Value = LULPT.rdoColumns("LULrx2x").Value
            LULPT2.rdoColumns("LULrx3x").Value = LULPT.rdoColumns("LULrx3x").Value
            LULPT2.rdoColumns("LULrx4x").Value = LULPT.rdoColumns("LULrx4x").Value
            LULPT2.rdoColumns("LULrx5x").Value = LULPT.rdoColumns("LULrx5x").Value


            ' Under Resume Next, a failing Update does not stop the loop, so the later source rows
            ' are still attempted.
            LULPT2.Update()
            ' Each pass moves forward one source row, and the loop ends when the forward-only
            ' cursor reaches EOF.
            LULPT.MoveNext()
        Loop
        ' Err keeps the number of any error raised in the loop, so a single failed column copy or
        ' Update turns the whole result to False. Rows written before that failure stay in the
        ' table, because nothing here removes them.
        If Err.Number <> 0 Then
            ErrArgCnt = 0
            DspErr = 32000
            Call DspErrMsg(DspErr, ErrArgCnt, ErrArgTbl)
            CopyLULPT = False
        End If

        ' Both resultsets are closed on the success path and on the loop-error path alike.
        LULPT2.Close()
        LULPT.Close()

    End Function
    ''' <summary>
    ''' Copies every TB_MACAL row stored under the source machine number to new rows under the
    ''' target number. The return rules are the same as CopyLULPT: True when empty, False when
    ''' a resultset cannot be opened or a row cannot be copied.
    ''' </summary>
    Function CopyMACAL(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        ' Any runtime error falls through to the next statement, just as in CopyLULPT.
        On Error Resume Next

        CopyMACAL = True

        Dim MACAL As RDO.rdoResultset
        Dim MACAL2 As RDO.rdoResultset
        Dim sql_stmt As String
        Dim tablename As String = "TB_MACAL"
        Dim fldname As String = "CALmcnk"
        Dim DspErr As Integer

        ' The source number is trimmed and its quotes are doubled before it is placed in the WHERE
        ' clause, the same way as for TB_LULPT.
        sql_stmt = "select * from " & tablename & _
                    " where " & fldname & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"

        MACAL = MasinfDB.OpenResultset(sql_stmt, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then

        Else
            ErrArgCnt = 0
            DspErr = 32000
            Call DspErrMsg(DspErr, ErrArgCnt, ErrArgTbl)
            CopyMACAL = False
            Exit Function
        End If

        If MACAL.EOF = True Then
            MACAL.Close()
            CopyMACAL = True
            Exit Function
        End If


        ' The whole table is selected only so that new rows can be appended to it.
        sql_stmt = "select * from " & tablename

        MACAL2 = MasinfDB.OpenResultset(sql_stmt, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then

        Else
            ErrArgCnt = 0
            DspErr = 32000
            Call DspErrMsg(DspErr, ErrArgCnt, ErrArgTbl)
            MACAL.Close()
            CopyMACAL = False
            Exit Function
        End If

        ' Clearing here ensures that only failures inside the copy loop affect the return value.
        Err.Clear()
        Do While MACAL.EOF = False
            MACAL2.AddNew()
            ' The trimmed target number goes into CALmcnk, and every other listed column comes
            ' unchanged from the current source row.
            MACAL2.rdoColumns("CALmcnk").Value = Trim(i_to_mcnk)
            ' Columns of TB_MACAL that are not listed here are not set by this loop on the new
            ' row.
            MACAL2.rdoColumns("CALfnok").Value = MACAL.rdoColumns("CALfnok").Value
            MACAL2.rdoColumns("CALmcal1x").Value = MACAL.rdoColumns("CALmcal1x").Value
            MACAL2.rdoColumns("CALmcal2x").Value = MACAL.rdoColumns("CALmcal2x").Value
            MACAL2.rdoColumns("CALmcal3x").Value = MACAL.rdoColumns("CALmcal3x").Value
            MACAL2.rdoColumns("CALmcal4x").Value = MACAL.rdoColumns("CALmcal4x").Value
            MACAL2.rdoColumns("CALmcal5x").Value = MACAL.rdoColumns("CALmcal5x").Value
            MACAL2.rdoColumns("CALmcal6x").Value = MACAL.rdoColumns("CALmcal6x").Value
            MACAL2.rdoColumns("CALmcal7x").Value = MACAL.rdoColumns("CALmcal7x").Value
            MACAL2.rdoColumns("CALmcal8x").Value = MACAL.rdoColumns("CALmcal8x").Value
            MACAL2.rdoColumns("CALtrtx").Value = MACAL.rdoColumns("CALtrtx").Value
            MACAL2.rdoColumns("CALxspdx").Value = MACAL.rdoColumns("CALxspdx").Value
            MACAL2.rdoColumns("CALyspdx").Value = MACAL.rdoColumns("CALyspdx").Value
            MACAL2.rdoColumns("CALaspdx").Value = MACAL.rdoColumns("CALaspdx").Value
            MACAL2.rdoColumns("CALxtimx").Value = MACAL.rdoColumns("CALxtimx").Value
            MACAL2.rdoColumns("CALytimx").Value = MACAL.rdoColumns("CALytimx").Value
            MACAL2.rdoColumns("CALatimx").Value = MACAL.rdoColumns("CALatimx").Value
            MACAL2.Update()
            MACAL.MoveNext()
        Loop
        ' Any error during AddNew, the column copies, Update or MoveNext leaves Err.Number
        ' nonzero, so message 32000 is shown once after the loop.
        If Err.Number <> 0 Then
            ErrArgCnt = 0
            DspErr = 32000
            Call DspErrMsg(DspErr, ErrArgCnt, ErrArgTbl)
            CopyMACAL = False
        End If

        ' The target resultset is closed before the source resultset, matching the order used in
        ' CopyLULPT.
        MACAL2.Close()
        MACAL.Close()

    End Function
 
End Class
