' Reads, rewrites or deletes the rows of four tables that belong to one key value. Each function
' opens a dynamic, concurrency-locked RDO resultset on MasinfDB and keeps it in a shared
' form-level field (WshotRS, TapinRS, TrnptRS or PlprmRS), so later code can still read it. It
' then acts on i_mode: 200 selects the whole table and only leaves the resultset open, 300 copies
' values from the matching gl_ globals into the selected rows, and 500 deletes every selected row.
' The gl_ arrays or scalars must be filled before mode 300 is called.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports System.ComponentModel
Partial Friend Class MDIForm1
    Inherits System.Windows.Forms.Form

#Region "WSHOT"
    ''' <summary>
    ''' i_mode chooses the action (200 select all, 300 update, 500 delete). i_mcnk is the WSTmcnk
    ''' key value for 300 and 500. Any other mode runs the keyed select and returns True without
    ''' changing anything.
    ''' </summary>
    Public Function UpdateWSHOT(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        Dim l_cnt As Short
        ' Because errors resume at the next statement, a failing Edit, Update or Delete does not
        ' stop the function. Execution continues, so the final True can still be reached.
        On Error Resume Next

        Dim l_cmd_str As String
        Dim l_key_str, l_list_str As String

        ' Stays False only when the select-error check below exits early.
        UpdateWSHOT = False

        l_list_str = "TB_WSHOT"
        l_key_str = "WSTmcnk"

        '----- 执行Select 命令
        If (i_mode = 200) Then
            ' Mode 200 ignores i_mcnk, so the shared resultset holds every row of the table.
            l_cmd_str = "select * from " & l_list_str
        Else
            ' Appending a space before Trim turns a Nothing key into an empty string. Replace
            ' doubles each single quote so the value stays inside its SQL literal. For example,
            ' O'K becomes 'O''K'.
            l_cmd_str = "select * from " & l_list_str & " where " & l_key_str & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
        End If

        ' The resultset is dynamic and concurrency-locked so that Edit, Delete and AddNew can
        ' write back through it. It replaces whatever WshotRS held before.
        WshotRS = MasinfDB.OpenResultset(l_cmd_str, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)

        ' rdoErrors(0) is inspected directly. Return codes 0 and 1 (ODBC success and
        ' success-with-info) are accepted, and any other code shows its description and returns
        ' False.
        If (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateWSHOT = False
            Exit Function
        End If

        '----- 执行 Select 命令
        If (i_mode = 200) Then
            'Do Nothing...

            '----- 执行 Update 命令
        ElseIf (i_mode = 300) Then

            '----- 查收到的状态为 空

            If WshotRS.EOF Then
                ' If no rows exist for the key, the function returns True without inserting
                ' anything. Update mode only touches rows that already exist.
                UpdateWSHOT = True
                Exit Function
            End If

            ' Processes the two gl_WST entries in turn. MoveFirst rescans the whole resultset for
            ' each entry, because the previous pass left the cursor at EOF.
            For l_cnt = 0 To 1

                WshotRS.MoveFirst()

                Do While Not WshotRS.EOF
                    ' Rows are matched on the absolute value of WSTwnok, so a stored -3 matches an
                    ' incoming 3 as well as -3.
                    If Math.Abs(WshotRS.rdoColumns("WSTwnok").Value) = Math.Abs(MyVal(gl_WSTwnok(l_cnt))) Then

                        If WshotRS.rdoColumns("WSTwnok").Value = MyVal(gl_WSTwnok(l_cnt)) Then
                            WshotRS.Edit()
                        Else
                            ' If only the sign differs, the row is deleted and a new row is added
                            ' in its place. For example, a stored -3 with an incoming 3 is
                            ' replaced by a row keyed Trim(i_mcnk) with WSTwnok set to 3.
                            WshotRS.Delete()
                            WshotRS.AddNew()
                            WshotRS.rdoColumns("WSTmcnk").Value = Trim(i_mcnk)
                        End If

                        ' These assignments fill either the row being edited or the freshly added
                        ' one. WSTwnok always takes the incoming signed value.
                        WshotRS.rdoColumns("WSTwnok").Value = MyVal(gl_WSTwnok(l_cnt))
                        WshotRS.rdoColumns("WSTszxx").Value = MyVal(gl_WSTszxx(l_cnt))
                        WshotRS.rdoColumns("WSTszyx").Value = MyVal(gl_WSTszyx(l_cnt))
                        WshotRS.rdoColumns("WSTpsxx").Value = MyVal(gl_WSTpsxx(l_cnt))
                        WshotRS.rdoColumns("WSTpsyx").Value = MyVal(gl_WSTpsyx(l_cnt))
                        WshotRS.rdoColumns("WSTdtix").Value = MyVal(gl_WSTdtix(l_cnt))
                        WshotRS.rdoColumns("WSTsmcx").Value = MyVal(gl_WSTsmcx(l_cnt))
                        WshotRS.rdoColumns("WSTemcx").Value = MyVal(gl_WSTemcx(l_cnt))
                        WshotRS.rdoColumns("WSTdpxx").Value = MyVal(gl_WSTdpxx(l_cnt))
                        WshotRS.rdoColumns("WSTdpyx").Value = MyVal(gl_WSTdpyx(l_cnt))
                        WshotRS.rdoColumns("WSTdexx").Value = MyVal(gl_WSTdexx(l_cnt))
                        WshotRS.rdoColumns("WSTdeyx").Value = MyVal(gl_WSTdeyx(l_cnt))
                        WshotRS.rdoColumns("Open_Direction").Value = MyVal(gl_WSTopen(l_cnt))

                        ' Update commits the pending Edit or AddNew. It must come before MoveNext,
                        ' or the pending change is lost.
                        WshotRS.Update()
                    End If

                    WshotRS.MoveNext()
                Loop
            Next l_cnt


            '----- 执行 Delete 命令
        ElseIf (i_mode = 500) Then

            ' Deletes each row matched by the keyed select. MoveNext steps past the deleted
            ' current row until EOF is reached.
            Do While Not WshotRS.EOF
                WshotRS.Delete()
                WshotRS.MoveNext()
            Loop

        End If

        ' True is returned for every mode that gets past the select check, including unrecognised
        ' ones.
        UpdateWSHOT = True

    End Function

#End Region

#Region "TAPIN"
    ''' <summary>
    ''' Works the same way as UpdateWSHOT, but on TB_TAPIN keyed by TAPmcnk, with eight gl_TAP
    ''' entries matched on TAPtnok.
    ''' </summary>
    Public Function UpdateTAPIN(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        Dim l_cnt As Short
        On Error Resume Next

        Dim l_cmd_str As String
        Dim l_key_str, l_list_str As String

        UpdateTAPIN = False

        l_list_str = "TB_TAPIN"
        l_key_str = "TAPmcnk"

        '----- 执行Select 命令
        If (i_mode = 200) Then
            l_cmd_str = "select * from " & l_list_str
        Else
            l_cmd_str = "select * from " & l_list_str & " where " & l_key_str & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
        End If

        TapinRS = MasinfDB.OpenResultset(l_cmd_str, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)

        If (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTAPIN = False
            Exit Function
        End If

        '----- 执行 Select 命令
        If (i_mode = 200) Then
            'Do Nothing...

            '----- 执行 Update 命令
        ElseIf (i_mode = 300) Then

            '----- 查收到的状态为 空

            If TapinRS.EOF Then
                UpdateTAPIN = True
                Exit Function
            End If

            ' Eight entries, indexes 0 to 7. Each one rescans all selected rows from the first.
            For l_cnt = 0 To 7
                TapinRS.MoveFirst()
                While Not TapinRS.EOF
                    ' Same matching rule as WSHOT: rows match when the absolute values are equal,
                    ' and are edited only when the signs are also equal.
                    If Math.Abs(TapinRS.rdoColumns("TAPtnok").Value) = Math.Abs(MyVal(gl_TAPtnok(l_cnt))) Then

                        If TapinRS.rdoColumns("TAPtnok").Value = MyVal(gl_TAPtnok(l_cnt)) Then
                            TapinRS.Edit()
                        Else
                            TapinRS.Delete()
                            TapinRS.AddNew()
                            ' A replacement row only gets its key set here. Its other columns come
                            ' from the assignments below.
                            TapinRS.rdoColumns("TAPmcnk").Value = Trim(i_mcnk)
                        End If

                        TapinRS.rdoColumns("TAPtnok").Value = MyVal(gl_TAPtnok(l_cnt))
                        TapinRS.rdoColumns("TAPsizx").Value = MyVal(gl_TAPsizx(l_cnt))
                        TapinRS.rdoColumns("TAPpsxx").Value = MyVal(gl_TAPpsxx(l_cnt))
                        TapinRS.rdoColumns("TAPpsyx").Value = MyVal(gl_TAPpsyx(l_cnt))

                        ' TAPdzxx stores twice the larger of the left and right values. For
                        ' example, dzlx 4 and dzrx 6 give 12. When the two are equal, the Else
                        ' branch gives the same result.
                        If (MyVal(gl_TAPdzlx(l_cnt)) > MyVal(gl_TAPdzrx(l_cnt))) Then
                            TapinRS.rdoColumns("TAPdzxx").Value = 2 * MyVal(gl_TAPdzlx(l_cnt))
                        Else
                            TapinRS.rdoColumns("TAPdzxx").Value = 2 * MyVal(gl_TAPdzrx(l_cnt))
                        End If

                        TapinRS.rdoColumns("TAPdzyx").Value = MyVal(gl_TAPdzyx(l_cnt))
                        TapinRS.rdoColumns("TAPsmcx").Value = MyVal(gl_TAPsmcx(l_cnt))
                        TapinRS.rdoColumns("TAPemcx").Value = MyVal(gl_TAPemcx(l_cnt))
                        TapinRS.rdoColumns("TAPdzlx").Value = MyVal(gl_TAPdzlx(l_cnt))
                        TapinRS.rdoColumns("TAPdzrx").Value = MyVal(gl_TAPdzrx(l_cnt))

                        TapinRS.Update()
                    End If

                    TapinRS.MoveNext()
                End While
            Next l_cnt


            '----- 执行 Delete 命令
        ElseIf (i_mode = 500) Then

            Do While Not TapinRS.EOF
                TapinRS.Delete()
                TapinRS.MoveNext()
            Loop

        End If

        UpdateTAPIN = True

    End Function

#End Region

#Region "TRNPT"
    ''' <summary>
    ''' Works on TB_TRNPT keyed by TRNmcnk. In update mode it writes one set of scalar gl_TRN values
    ''' into every selected row.
    ''' </summary>
    Public Function UpdateTRNPT(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next

        Dim l_cmd_str As String
        Dim l_key_str, l_list_str As String

        UpdateTRNPT = False

        l_list_str = "TB_TRNPT"
        l_key_str = "TRNmcnk"

        '----- 执行Select 命令
        If (i_mode = 200) Then
            l_cmd_str = "select * from " & l_list_str
        Else
            l_cmd_str = "select * from " & l_list_str & " where " & l_key_str & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "'"
        End If

        TrnptRS = MasinfDB.OpenResultset(l_cmd_str, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)

        If (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTRNPT = False
            Exit Function
        End If

        '----- 执行 Select 命令
        If (i_mode = 200) Then
            'Do Nothing...

            '----- 执行 Update 命令
        ElseIf (i_mode = 300) Then

            '----- 查收到的状态为 空

            If TrnptRS.EOF Then
                UpdateTRNPT = True
                Exit Function
            End If

            ' There is no matching step here. Every row selected for the key is edited and
            ' receives identical values.
            While Not TrnptRS.EOF

                TrnptRS.Edit()

                TrnptRS.rdoColumns("TRNflgx").Value = MyVal(gl_TRNflgx)
                TrnptRS.rdoColumns("TRNcutx").Value = MyVal(gl_TRNcutx)
                TrnptRS.rdoColumns("TRNdezx").Value = MyVal(gl_TRNdezx)
                TrnptRS.rdoColumns("TRNtsyx").Value = MyVal(gl_TRNtsyx)
                TrnptRS.rdoColumns("TRNtbyx").Value = MyVal(gl_TRNtbyx)
                TrnptRS.rdoColumns("TRNtszx").Value = MyVal(gl_TRNtszx)
                TrnptRS.rdoColumns("TRNtbzx").Value = MyVal(gl_TRNtbzx)
                TrnptRS.rdoColumns("TRNnozx").Value = MyVal(gl_TRNnozx)
                TrnptRS.rdoColumns("TRNpsix").Value = MyVal(gl_TRNpsix)
                TrnptRS.rdoColumns("TRNpsxx").Value = MyVal(gl_TRNpsxx)
                TrnptRS.rdoColumns("TRNpbix").Value = MyVal(gl_TRNpbix)
                TrnptRS.rdoColumns("TRNpbxx").Value = MyVal(gl_TRNpbxx)
                TrnptRS.rdoColumns("TRNpasx").Value = MyVal(gl_TRNpasx)
                TrnptRS.rdoColumns("TRNrlbx").Value = MyVal(gl_TRNrlbx)
                TrnptRS.rdoColumns("TRNrolx").Value = MyVal(gl_TRNrolx)
                TrnptRS.rdoColumns("TRNchkx").Value = MyVal(gl_TRNchkx)
                TrnptRS.rdoColumns("TRNgeax").Value = MyVal(gl_TRNgeax)
                TrnptRS.rdoColumns("TRNpipx").Value = MyVal(gl_TRNpipx)

                TrnptRS.Update()
                TrnptRS.MoveNext()
            End While

            '----- 执行 Delete 命令
        ElseIf (i_mode = 500) Then

            Do While Not TrnptRS.EOF
                TrnptRS.Delete()
                TrnptRS.MoveNext()
            Loop
        End If

        UpdateTRNPT = True

    End Function

#End Region

#Region "PLPRM"
    ''' <summary>
    ''' Works on TB_PLPRM keyed by PLPmcnk. In update mode each selected row is overwritten from
    ''' scalar gl_PLP values.
    ''' </summary>
    Public Function UpdatePLPRM(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next
        Dim l_cmd_str As String
        Dim l_key_str, l_list_str As String

        UpdatePLPRM = False

        l_list_str = "TB_PLPRM"
        l_key_str = "PLPmcnk"

        '----- 执行Select 命令
        If (i_mode = 200) Then
            l_cmd_str = "select * from " & l_list_str
        Else
            l_cmd_str = "select * from " & l_list_str & " where " & l_key_str & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "'"
        End If


        PlprmRS = MasinfDB.OpenResultset(l_cmd_str, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdatePLPRM = False
            Exit Function
        End If

        '----- 执行 Select 命令
        If (i_mode = 200) Then
            'Do Nothing...

            '----- 执行 Update 命令
        ElseIf (i_mode = 300) Then

            '----- 查收到的状态为 空


            If PlprmRS.EOF Then
                UpdatePLPRM = True
                Exit Function
            End If

            While Not PlprmRS.EOF

                ' Rows are rewritten only when gl_PLPplnx is not blank after trimming. When it is
                ' blank, every row is skipped and the function still returns True.
                If (Trim(gl_PLPplnx) <> "") Then

                    PlprmRS.Edit()

                    ' PLPplnx is stored as given, untrimmed and not passed through MyVal, unlike
                    ' the numeric columns below.
                    PlprmRS.rdoColumns("PLPplnx").Value = gl_PLPplnx
                    PlprmRS.rdoColumns("PLPpkminx").Value = MyVal(gl_PLPpkminx)
                    PlprmRS.rdoColumns("PLPpkmaxx").Value = MyVal(gl_PLPpkmaxx)
                    PlprmRS.rdoColumns("PLPplsx").Value = MyVal(gl_PLPplsx)

                    PlprmRS.rdoColumns("PLPfqminx").Value = MyVal(gl_PLPfqminx)
                    PlprmRS.rdoColumns("PLPfqmaxx").Value = MyVal(gl_PLPfqmaxx)

                    PlprmRS.rdoColumns("PLPdtminx").Value = MyVal(gl_PLPdtminx)
                    PlprmRS.rdoColumns("PLPdtmaxx").Value = MyVal(gl_PLPdtmaxx)

                    PlprmRS.Update()
                End If

                PlprmRS.MoveNext()
            End While

            '----- 执行 Delete 命令
        ElseIf (i_mode = 500) Then
            ' Deletes each row selected for PLPmcnk, in the same way as the other delete branches.
            Do While Not PlprmRS.EOF
                PlprmRS.Delete()
                PlprmRS.MoveNext()
            Loop
        End If

        ' Reached after any of the three modes, or after an unrecognised mode.
        UpdatePLPRM = True

    End Function

#End Region

End Class
