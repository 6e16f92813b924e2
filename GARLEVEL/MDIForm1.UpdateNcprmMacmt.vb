' Writes values held in gl_ globals back to three database tables through RDO resultsets, choosing
' the action by a numeric mode. Mode 300 edits rows from the globals, mode 500 deletes rows, and
' mode 200 changes nothing. UpdateNCPRM opens its own resultset on TB_NCPRM before acting, either
' the whole table or only the rows matching the key passed in. UpdateMACMT and UpdateMACMT2 act on
' MacmtRS and Machine_OpRS as they stand, so those must already be open and positioned before the
' call. Numeric globals pass through MyVal before assignment, while a few text columns take the
' global as is.
Option Strict Off
Option Explicit On
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Returns True when the mode's work ends with no error set. In mode 300 with no matching row
    ''' it returns True at once without editing.
    ''' </summary>
    Function UpdateNCPRM(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        ' Any failing statement below is skipped and the next one runs; a failed Edit, Update or
        ' Delete makes the function return False at the end.
        On Error Resume Next

        Dim SQLX As String

        Dim w_table As String
        Dim w_key As String
        UpdateNCPRM = False

        w_table = "TB_NCPRM"
        w_key = "NCPmcnk"

        ' Mode 200 selects the whole table; modes 300 and 500 both filter on NCPmcnk.
        If i_mode = 200 Then
            SQLX = "select * from " & w_table
        Else
            ' Appending a space before Trim turns a Nothing key into an empty string instead of
            ' failing. Doubling quotes keeps the literal closed, so O'K becomes 'O''K' in the
            ' where clause.
            SQLX = "select * from " & w_table & " where " & w_key & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "'"
        End If

        ' Opened dynamic with concurrency locking so that Edit, Update and Delete below can write
        ' through it. NcprmRS is shared state and stays open after return.
        NcprmRS = MasinfDB.OpenResultset(SQLX, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)

        ' Return codes 0 and 1 are ODBC success and success with information. Any other code shows
        ' the driver message and returns False.
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
        Else
            MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).Description)
            UpdateNCPRM = False
            Exit Function
        End If
        ' Clearing here means only errors from the edit or delete steps decide the result at the
        ' end.
        Err.Clear()

        If i_mode = 200 Then

        ElseIf i_mode = 300 Then
            If NcprmRS.EOF Then
                UpdateNCPRM = True
                Exit Function
            End If
            ' Every row matched by the key receives the same global values, so a key that matches
            ' several rows overwrites them all alike.
            Do While Not NcprmRS.EOF
                NcprmRS.Edit()
                NcprmRS.rdoColumns.Item("NCPncnx").Value = gl_NCPncnx
                NcprmRS.rdoColumns.Item("NCPuntx").Value = MyVal(gl_NCPuntx)
                NcprmRS.rdoColumns.Item("NCPptox").Value = MyVal(gl_NCPptox)
                NcprmRS.rdoColumns.Item("NCPumnx").Value = MyVal(gl_NCPumnx)
                NcprmRS.rdoColumns.Item("NCPummx").Value = MyVal(gl_NCPummx)
                NcprmRS.rdoColumns.Item("NCPmxfx").Value = MyVal(gl_NCPmxfx)
                NcprmRS.rdoColumns.Item("NCParcx").Value = MyVal(gl_NCParcx)
                NcprmRS.rdoColumns.Item("NCPumvx").Value = MyVal(gl_NCPumvx)
                NcprmRS.rdoColumns.Item("NCPinfx").Value = MyVal(gl_NCPinfx)
                NcprmRS.rdoColumns.Item("NCPmcxx").Value = MyVal(gl_NCPmcxx)
                NcprmRS.rdoColumns.Item("NCPptnx").Value = MyVal(gl_NCPptnx)
                NcprmRS.rdoColumns.Item("NCPadrx").Value = MyVal(gl_NCPadrx)
                NcprmRS.rdoColumns.Item("NCPg25x").Value = MyVal(gl_NCPg25x)
                NcprmRS.rdoColumns.Item("NCPcpux").Value = MyVal(gl_NCPcpux)
                NcprmRS.rdoColumns.Item("NCPpmxx").Value = MyVal(gl_NCPpmxx)
                NcprmRS.rdoColumns.Item("NCPcodx").Value = MyVal(gl_NCPcodx)
                NcprmRS.rdoColumns.Item("NCP50wx").Value = MyVal(gl_NCP50wx)
                NcprmRS.rdoColumns.Item("NCPblkx").Value = MyVal(gl_NCPblkx)
                NcprmRS.rdoColumns.Item("NCPg06x").Value = MyVal(gl_NCPg06x)
                NcprmRS.rdoColumns.Item("NCPbbcx").Value = MyVal(gl_NCPbbcx)
                NcprmRS.rdoColumns.Item("NCPtplx").Value = MyVal(gl_NCPtplx)
                NcprmRS.rdoColumns.Item("NCPmcmx").Value = MyVal(gl_NCPmcmx)
                NcprmRS.rdoColumns.Item("NCPshaft_typex").Value = MyVal(gl_NCPshax)
                NcprmRS.rdoColumns.Item("NCPdriver_filex").Value = gl_NCPdriver_filex

                NcprmRS.Update()
                NcprmRS.MoveNext()
            Loop
        ElseIf i_mode = 500 Then
            ' Mode 500 uses the keyed query, so only rows matching i_mcnk are deleted, one by one,
            ' until EOF.
            Do While Not NcprmRS.EOF
                NcprmRS.Delete()
                NcprmRS.MoveNext()
            Loop
        End If

        UpdateNCPRM = (Err.Number = 0)

        Exit Function

    End Function
    ''' <summary>
    ''' In mode 300 this edits only the current row of MacmtRS, so the caller must have it
    ''' positioned on the target row. There is no On Error here, so a failed Edit or Update raises
    ''' to the caller instead of returning False.
    ''' </summary>
    Function UpdateMACMT(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        UpdateMACMT = False

        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
            MacmtRS.Edit()
            MacmtRS.rdoColumns.Item("MACtfmx").Value = gl_MACtfmx
            MacmtRS.rdoColumns.Item("MACstgx").Value = gl_MACstgx
            MacmtRS.rdoColumns.Item("MACogxx").Value = MyVal(gl_MACogxx)
            MacmtRS.rdoColumns.Item("MACogyx").Value = MyVal(gl_MACogyx)
            MacmtRS.rdoColumns.Item("MACogzx").Value = MyVal(gl_MACogzx)
            MacmtRS.rdoColumns.Item("MACaxix").Value = MyVal(gl_MACaxix)
            MacmtRS.rdoColumns.Item("MACaxax").Value = MyVal(gl_MACaxax)
            MacmtRS.rdoColumns.Item("MACayix").Value = MyVal(gl_MACayix)
            MacmtRS.rdoColumns.Item("MACayax").Value = MyVal(gl_MACayax)
            If SIUnitsIsOn = True Then
                ' With SIUnitsIsOn the entered tonnage is divided by ten before storage: an entry
                ' of 250 is stored as 25.
                MacmtRS.rdoColumns.Item("MACtonx").Value = MyVal(gl_MACtonx) / 10
            Else
                MacmtRS.rdoColumns.Item("MACtonx").Value = MyVal(gl_MACtonx)
            End If
            MacmtRS.rdoColumns.Item("MACpfmx").Value = MyVal(gl_MACpfmx)
            MacmtRS.rdoColumns.Item("MACmwtx").Value = MyVal(gl_MACmwtx)
            MacmtRS.rdoColumns.Item("MAChitx").Value = MyVal(gl_MAChitx)
            MacmtRS.rdoColumns.Item("MACprsx").Value = MyVal(gl_MACprsx)
            MacmtRS.rdoColumns.Item("MACnbpx").Value = MyVal(gl_MACnbpx)
            MacmtRS.rdoColumns.Item("MACnbax").Value = MyVal(gl_MACnbax)
            MacmtRS.rdoColumns.Item("MACcmxx").Value = MyVal(gl_MACcmxx)
            MacmtRS.rdoColumns.Item("MACcpfx").Value = MyVal(gl_MACcpfx)
            MacmtRS.rdoColumns.Item("MACcmix").Value = MyVal(gl_MACcmix)
            MacmtRS.rdoColumns.Item("MACcatx").Value = MyVal(gl_MACcatx)
            MacmtRS.rdoColumns.Item("MACcyox").Value = MyVal(gl_MACcyox)
            MacmtRS.rdoColumns.Item("MACcydx").Value = MyVal(gl_MACcydx)
            MacmtRS.rdoColumns.Item("MACcrfx").Value = MyVal(gl_MACcrfx)
            MacmtRS.rdoColumns.Item("MACairx").Value = MyVal(gl_MACairx)
            MacmtRS.rdoColumns.Item("MACasmx").Value = MyVal(gl_MACasmx)
            MacmtRS.rdoColumns.Item("MACaemx").Value = MyVal(gl_MACaemx)
            MacmtRS.rdoColumns.Item("MACenex").Value = MyVal(gl_MACenex)
            MacmtRS.rdoColumns.Item("MACesmx").Value = MyVal(gl_MACesmx)
            MacmtRS.rdoColumns.Item("MACeemx").Value = MyVal(gl_MACeemx)
            MacmtRS.rdoColumns.Item("MACmtpx").Value = MyVal(gl_MACmtpx)
            MacmtRS.Update()
        ElseIf i_mode = 500 Then
            ' Unlike mode 300, mode 500 removes every row from the current position to the end.
            Do While Not MacmtRS.EOF
                MacmtRS.Delete()
                MacmtRS.MoveNext()
            Loop
        End If
        UpdateMACMT = True

        Exit Function

    End Function
    ''' <summary>
    ''' In mode 300 this walks Machine_OpRS from its current position to EOF. Only Kind 3 and Kind 5
    ''' rows get new values, each from its own set of globals.
    ''' </summary>
    Function UpdateMACMT2(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        UpdateMACMT2 = False

        If i_mode = 200 Then


        ElseIf i_mode = 300 Then
            Do While Not Machine_OpRS.EOF
                Machine_OpRS.Edit()

                ' Rows of any other Kind still go through Edit and Update with no column changed.
                If Machine_OpRS.rdoColumns.Item("Kind").Value = "3" Then
                    Machine_OpRS.rdoColumns.Item("Excuse_flag").Value = MyVal(gl_Excuse_flag)
                    Machine_OpRS.rdoColumns.Item("Mcode_1").Value = MyVal(gl_Mcode_1)
                    Machine_OpRS.rdoColumns.Item("Mcode_2").Value = MyVal(gl_Mcode_2)
                ElseIf Machine_OpRS.rdoColumns.Item("Kind").Value = "5" Then
                    Machine_OpRS.rdoColumns.Item("Excuse_flag").Value = MyVal(gl_MTPExcuse_flag)
                    Machine_OpRS.rdoColumns.Item("Mcode_1").Value = MyVal(gl_MTPMcode_1)
                    Machine_OpRS.rdoColumns.Item("Mcode_2").Value = MyVal(gl_MTPMcode_2)
                End If

                Machine_OpRS.Update()
                Machine_OpRS.MoveNext()
            Loop
        ElseIf i_mode = 500 Then
            Do While Not Machine_OpRS.EOF
                Machine_OpRS.Delete()
                Machine_OpRS.MoveNext()
            Loop
        End If

        ' True is returned whenever the loops finish; any error raises to the caller instead.
        UpdateMACMT2 = True

        Exit Function

    End Function
End Class
