' Copies rows of four tables from one code value to another. Each function filters on its table's
' code column and writes a copy of every matching row, with that column set to the target code.
' Each follows the same sequence: it opens a forward-only, read-only result set over the source
' rows and returns True at once if that set is empty; otherwise it opens an updatable result set
' over the whole table and uses it only to add the new rows. Every failure shows message 32000
' through Module1.DspErrMsg with Module1.ErrArgCnt reset to zero, and returns False. None of the
' functions removes rows it has already added when a later row fails.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class CopyForm
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Copies every TB_CPIAS row whose PASmcnk equals the trimmed source code into new rows under
    ''' the trimmed target code. It returns False when one of the two result sets fails to open or
    ''' a row cannot be written, and True when the source has no rows. Rows already stored under the target code are
    ''' left in place, and the copies are added beside them.
    ''' </summary>
    Public Function CopyCPIAS(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        ' Under On Error Resume Next a failing statement is skipped and the next line runs. Errors
        ' raised by AddNew, Update or a column assignment inside the loop are checked through Err,
        ' and the row is cancelled and the result set to False.
        On Error Resume Next
        Dim i_rtrn_value As Boolean
        Dim i_rdo_resultset1 As RDO.rdoResultset

        Dim i_rdo_resultset2 As RDO.rdoResultset
        Dim i_sql As String
        Dim i_work_field As String

        Dim i_table_name As String

        i_rtrn_value = True

        i_table_name = "TB_CPIAS"
        i_work_field = "PASmcnk"
        ' Single quotes in the source code are doubled so the value stays inside the SQL string
        ' literal; for example, a trimmed code A'B becomes the literal 'A''B'. Leading and
        ' trailing spaces are removed first, so ' M1 ' and 'M1' select the same rows.
        i_sql = "select * from " & i_table_name & " where " & i_work_field & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"

        i_rdo_resultset1 = Module1.MasinfDB.OpenResultset(i_sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        ' SQLRetcode 0 and 1 are the ODBC success and success-with-information codes. Any other
        ' code in the first entry of the engine's error collection is taken as a failed open, so
        ' no result set is closed on this path.
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            Module1.ErrArgCnt = 0
            Module1.DspErrMsg(32000, Module1.ErrArgCnt, Module1.ErrArgTbl)
            i_rtrn_value = False
            CopyCPIAS = i_rtrn_value
            Exit Function
        End If

        ' No matching rows means there is nothing to copy. The source set is closed and True is
        ' returned without opening the updatable set, so an empty source is not treated as an
        ' error.
        If (i_rdo_resultset1.EOF = True) Then
            i_rdo_resultset1.Close()
            i_rtrn_value = True
            CopyCPIAS = i_rtrn_value
            Exit Function
        End If

        i_sql = "select * from " & i_table_name
        ' The second set selects the whole table with a dynamic, locking cursor. It is never read,
        ' only used as the target of AddNew and Update, so the new rows do not need to match any
        ' filter.
        i_rdo_resultset2 = Module1.MasinfDB.OpenResultset(i_sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            Module1.ErrArgCnt = 0
            Module1.DspErrMsg(32000, Module1.ErrArgCnt, Module1.ErrArgTbl)
            i_rtrn_value = False
            ' Only the source set is open at this point, so it alone is closed before returning
            ' False.
            i_rdo_resultset1.Close()
            CopyCPIAS = i_rtrn_value
            Exit Function
        End If

        Do Until i_rdo_resultset1.EOF = True
            ' Err is cleared for each row so the checks below see only errors raised while
            ' building and saving this row, not one left over from an earlier statement.
            Err.Clear()
            i_rdo_resultset2.AddNew()
            ' The key column takes the trimmed target code instead of the source value. Every
            ' other column listed below is copied unchanged, and columns not named here are not
            ' assigned in the new row.
            i_rdo_resultset2.rdoColumns("PASmcnk").Value = Trim(i_to_mcnk)
            i_rdo_resultset2.rdoColumns("PASlascrmk").Value = i_rdo_resultset1.rdoColumns("PASlascrmk").Value
            i_rdo_resultset2.rdoColumns("PASpnok").Value = i_rdo_resultset1.rdoColumns("PASpnok").Value
            i_rdo_resultset2.rdoColumns("PASoutx").Value = i_rdo_resultset1.rdoColumns("PASoutx").Value
            i_rdo_resultset2.rdoColumns("PASfrqix").Value = i_rdo_resultset1.rdoColumns("PASfrqix").Value
            i_rdo_resultset2.rdoColumns("PASdutix").Value = i_rdo_resultset1.rdoColumns("PASdutix").Value
            i_rdo_resultset2.rdoColumns("PASfrqpx").Value = i_rdo_resultset1.rdoColumns("PASfrqpx").Value
            i_rdo_resultset2.rdoColumns("PASdutpx").Value = i_rdo_resultset1.rdoColumns("PASdutpx").Value
            i_rdo_resultset2.rdoColumns("PASsttmx").Value = i_rdo_resultset1.rdoColumns("PASsttmx").Value
            i_rdo_resultset2.rdoColumns("PASstnmx").Value = i_rdo_resultset1.rdoColumns("PASstnmx").Value
            i_rdo_resultset2.rdoColumns("PASpatmx").Value = i_rdo_resultset1.rdoColumns("PASpatmx").Value
            i_rdo_resultset2.rdoColumns("PASgskdx").Value = i_rdo_resultset1.rdoColumns("PASgskdx").Value
            i_rdo_resultset2.rdoColumns("PASgspsx").Value = i_rdo_resultset1.rdoColumns("PASgspsx").Value
            i_rdo_resultset2.rdoColumns("PASgsgsx").Value = i_rdo_resultset1.rdoColumns("PASgsgsx").Value
            i_rdo_resultset2.rdoColumns("PASofstx").Value = i_rdo_resultset1.rdoColumns("PASofstx").Value
            i_rdo_resultset2.rdoColumns("PASfcusx").Value = i_rdo_resultset1.rdoColumns("PASfcusx").Value
            i_rdo_resultset2.rdoColumns("PASpltpx").Value = i_rdo_resultset1.rdoColumns("PASpltpx").Value
            i_rdo_resultset2.rdoColumns("PASpstpx").Value = i_rdo_resultset1.rdoColumns("PASpstpx").Value
            ' Update runs only if AddNew and all the assignments succeeded. If Update itself
            ' fails, Err.Number becomes non-zero and the next check handles it just like a failed
            ' assignment.
            If Err.Number = 0 Then i_rdo_resultset2.Update()
            If Err.Number <> 0 Then
                ' CancelUpdate discards the pending new row, then the loop stops. For example,
                ' with three source rows and a failure on the second, the first copy stays in the
                ' table, the third is never tried, and the function returns False.
                i_rdo_resultset2.CancelUpdate()
                Module1.ErrArgCnt = 0
                Module1.DspErrMsg(32000, Module1.ErrArgCnt, Module1.ErrArgTbl)
                i_rtrn_value = False
                Exit Do
            End If
            ' Advancing only after a successful write keeps the loop at one new row per source
            ' row; the loop ends when the forward-only source reaches EOF.
            i_rdo_resultset1.MoveNext()
        Loop
        ' Both result sets are closed after the loop, at EOF on the source or at a failed row.
        i_rdo_resultset2.Close()
        i_rdo_resultset1.Close()
        CopyCPIAS = i_rtrn_value
    End Function

    ''' <summary>
    ''' Does the same as CopyCPIAS for TB_CPINF, matching on PNFmcnk, with the same result rules:
    ''' False when an open or a row write fails, and True when the source has no rows.
    ''' </summary>
    Public Function CopyCPINF(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        On Error Resume Next
        Dim i_rtrn_value As Boolean
        Dim i_rdo_resultset1 As RDO.rdoResultset

        Dim i_rdo_resultset2 As RDO.rdoResultset

        Dim i_sql As String
        Dim i_work_field As String

        Dim i_table_name As String
        i_rtrn_value = True

        i_table_name = "TB_CPINF"
        i_work_field = "PNFmcnk"

        ' The quoting and trimming are the same as in the other copy functions; here the filter
        ' column is PNFmcnk.
        i_sql = "select * from " & i_table_name & " where " & i_work_field & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"

        i_rdo_resultset1 = Module1.MasinfDB.OpenResultset(i_sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            Module1.ErrArgCnt = 0
            Module1.DspErrMsg(32000, Module1.ErrArgCnt, Module1.ErrArgTbl)
            i_rtrn_value = False
            CopyCPINF = i_rtrn_value
            Exit Function
        End If

        If (i_rdo_resultset1.EOF = True) Then
            i_rdo_resultset1.Close()
            i_rtrn_value = True
            CopyCPINF = i_rtrn_value
            Exit Function
        End If

        i_sql = "select * from " & i_table_name
        ' As in CopyCPIAS, the updatable set spans the whole table and is opened only after the
        ' source set is known to hold rows.
        i_rdo_resultset2 = Module1.MasinfDB.OpenResultset(i_sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            Module1.ErrArgCnt = 0
            Module1.DspErrMsg(32000, Module1.ErrArgCnt, Module1.ErrArgTbl)
            i_rtrn_value = False
            i_rdo_resultset1.Close()
            CopyCPINF = i_rtrn_value
            Exit Function
        End If

        Do Until i_rdo_resultset1.EOF = True
            Err.Clear()
            i_rdo_resultset2.AddNew()
            ' Only PNFmcnk is replaced, with the trimmed target code. The function does not check
            ' for existing target rows, so copying M1 to M2 twice leaves two identical sets of M2
            ' rows.
            i_rdo_resultset2.rdoColumns("PNFmcnk").Value = Trim(i_to_mcnk)
            i_rdo_resultset2.rdoColumns("PNFlascrmk").Value = i_rdo_resultset1.rdoColumns("PNFlascrmk").Value
            i_rdo_resultset2.rdoColumns("PNFaaddflgx").Value = i_rdo_resultset1.rdoColumns("PNFaaddflgx").Value
            i_rdo_resultset2.rdoColumns("PNFaaddressx").Value = i_rdo_resultset1.rdoColumns("PNFaaddressx").Value
            i_rdo_resultset2.rdoColumns("PNFbaddflgx").Value = i_rdo_resultset1.rdoColumns("PNFbaddflgx").Value
            i_rdo_resultset2.rdoColumns("PNFbaddressx").Value = i_rdo_resultset1.rdoColumns("PNFbaddressx").Value
            i_rdo_resultset2.rdoColumns("PNFa99x").Value = i_rdo_resultset1.rdoColumns("PNFa99x").Value
            ' A failed assignment skips Update. A failed Update is caught by the check below,
            ' which cancels the pending row and ends the copy with False.
            If Err.Number = 0 Then i_rdo_resultset2.Update()
            If Err.Number <> 0 Then
                i_rdo_resultset2.CancelUpdate()
                Module1.ErrArgCnt = 0
                Module1.DspErrMsg(32000, Module1.ErrArgCnt, Module1.ErrArgTbl)
                i_rtrn_value = False
                Exit Do
            End If
            i_rdo_resultset1.MoveNext()
        Loop
        ' This point is reached after the source reaches EOF or after a failed row; both sets are
        ' open in either case, and both are closed.
        i_rdo_resultset2.Close()
        i_rdo_resultset1.Close()
        CopyCPINF = i_rtrn_value
    End Function

    ''' <summary>
    ''' Copies every TB_CPROC row whose PROmcnk equals the trimmed source code into new rows under
    ''' the trimmed target code, with the same steps and result rules as CopyCPIAS. It returns False
    ''' when either result set cannot be opened or a row cannot be written, and True when nothing
    ''' matches or every row is copied.
    ''' </summary>
    Public Function CopyCPROC(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        On Error Resume Next
        Dim i_rtrn_value As Boolean
        Dim i_rdo_resultset1 As RDO.rdoResultset

        Dim i_rdo_resultset2 As RDO.rdoResultset
        Dim i_sql As String
        Dim i_work_field As String

        Dim i_table_name As String

        i_rtrn_value = True

        i_table_name = "TB_CPROC"
        i_work_field = "PROmcnk"

        i_sql = "select * from " & i_table_name & " where " & i_work_field & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"

        i_rdo_resultset1 = Module1.MasinfDB.OpenResultset(i_sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            Module1.ErrArgCnt = 0
            Module1.DspErrMsg(32000, Module1.ErrArgCnt, Module1.ErrArgTbl)
            i_rtrn_value = False
            CopyCPROC = i_rtrn_value
            Exit Function
        End If

        If (i_rdo_resultset1.EOF = True) Then
            i_rdo_resultset1.Close()
            i_rtrn_value = True
            CopyCPROC = i_rtrn_value
            Exit Function
        End If

        i_sql = "select * from " & i_table_name
        i_rdo_resultset2 = Module1.MasinfDB.OpenResultset(i_sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            Module1.ErrArgCnt = 0
            Module1.DspErrMsg(32000, Module1.ErrArgCnt, Module1.ErrArgTbl)
            i_rtrn_value = False
            i_rdo_resultset1.Close()
            CopyCPROC = i_rtrn_value
            Exit Function
        End If

        Do Until i_rdo_resultset1.EOF = True
            Err.Clear()
            i_rdo_resultset2.AddNew()
            ' PROmcnk is the only column that changes; the nineteen columns after it are copied
            ' from the source row as they are.
            i_rdo_resultset2.rdoColumns("PROmcnk").Value = Trim(i_to_mcnk)
            i_rdo_resultset2.rdoColumns("PROlascrmk").Value = i_rdo_resultset1.rdoColumns("PROlascrmk").Value
            i_rdo_resultset2.rdoColumns("PROtypk").Value = i_rdo_resultset1.rdoColumns("PROtypk").Value
            i_rdo_resultset2.rdoColumns("PROspdx").Value = i_rdo_resultset1.rdoColumns("PROspdx").Value
            i_rdo_resultset2.rdoColumns("PROoutx").Value = i_rdo_resultset1.rdoColumns("PROoutx").Value
            i_rdo_resultset2.rdoColumns("PROfrqx").Value = i_rdo_resultset1.rdoColumns("PROfrqx").Value
            i_rdo_resultset2.rdoColumns("PROdutx").Value = i_rdo_resultset1.rdoColumns("PROdutx").Value
            i_rdo_resultset2.rdoColumns("PROgkdx").Value = i_rdo_resultset1.rdoColumns("PROgkdx").Value
            i_rdo_resultset2.rdoColumns("PROgpsx").Value = i_rdo_resultset1.rdoColumns("PROgpsx").Value
            i_rdo_resultset2.rdoColumns("PROgstx").Value = i_rdo_resultset1.rdoColumns("PROgstx").Value
            i_rdo_resultset2.rdoColumns("PROgflx").Value = i_rdo_resultset1.rdoColumns("PROgflx").Value
            i_rdo_resultset2.rdoColumns("PROostx").Value = i_rdo_resultset1.rdoColumns("PROostx").Value
            i_rdo_resultset2.rdoColumns("PRObmax").Value = i_rdo_resultset1.rdoColumns("PRObmax").Value
            i_rdo_resultset2.rdoColumns("PROapsx").Value = i_rdo_resultset1.rdoColumns("PROapsx").Value
            i_rdo_resultset2.rdoColumns("PROegsx").Value = i_rdo_resultset1.rdoColumns("PROegsx").Value
            i_rdo_resultset2.rdoColumns("PROfcsx").Value = i_rdo_resultset1.rdoColumns("PROfcsx").Value
            i_rdo_resultset2.rdoColumns("PROptmx").Value = i_rdo_resultset1.rdoColumns("PROptmx").Value
            i_rdo_resultset2.rdoColumns("PROpnox").Value = i_rdo_resultset1.rdoColumns("PROpnox").Value
            i_rdo_resultset2.rdoColumns("PROptpx").Value = i_rdo_resultset1.rdoColumns("PROptpx").Value
            i_rdo_resultset2.rdoColumns("PROhdcx").Value = i_rdo_resultset1.rdoColumns("PROhdcx").Value
            ' The per-row error handling is the same as in the other copy functions: Update is
            ' attempted only when no assignment raised an error.
            If Err.Number = 0 Then i_rdo_resultset2.Update()
            If Err.Number <> 0 Then
                i_rdo_resultset2.CancelUpdate()
                Module1.ErrArgCnt = 0
                Module1.DspErrMsg(32000, Module1.ErrArgCnt, Module1.ErrArgTbl)
                i_rtrn_value = False
                Exit Do
            End If
            i_rdo_resultset1.MoveNext()
        Loop
        i_rdo_resultset2.Close()
        i_rdo_resultset1.Close()
        CopyCPROC = i_rtrn_value
    End Function

    ''' <summary>
    ''' Copies TB_CUTHD rows from one CUTmcnk value to another in the same way as the other copy
    ''' functions in this class. It returns False on a failed open or row write, and True when the
    ''' source code has no rows.
    ''' </summary>
    Public Function CopyCUTHD(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
        On Error Resume Next
        Dim i_rtrn_value As Boolean
        Dim i_rdo_resultset1 As RDO.rdoResultset
        Dim i_rdo_resultset2 As RDO.rdoResultset
        Dim i_sql As String
        Dim i_work_field As String
        Dim i_table_name As String


        i_rtrn_value = True

        i_table_name = "TB_CUTHD"
        i_work_field = "CUTmcnk"

        ' The filter uses only CUTmcnk, so every source row under that code is copied, whatever
        ' its other column values.
        i_sql = "select * from " & i_table_name & " where " & i_work_field & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"

        i_rdo_resultset1 = Module1.MasinfDB.OpenResultset(i_sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            Module1.ErrArgCnt = 0
            Module1.DspErrMsg(32000, Module1.ErrArgCnt, Module1.ErrArgTbl)
            i_rtrn_value = False
            CopyCUTHD = i_rtrn_value
            Exit Function
        End If

        If (i_rdo_resultset1.EOF = True) Then
            i_rdo_resultset1.Close()
            i_rtrn_value = True
            CopyCUTHD = i_rtrn_value
            Exit Function
        End If

        i_sql = "select * from " & i_table_name
        i_rdo_resultset2 = Module1.MasinfDB.OpenResultset(i_sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            Module1.ErrArgCnt = 0
            Module1.DspErrMsg(32000, Module1.ErrArgCnt, Module1.ErrArgTbl)
            i_rtrn_value = False
            i_rdo_resultset1.Close()
            CopyCUTHD = i_rtrn_value
            Exit Function
        End If

        Do Until i_rdo_resultset1.EOF = True
            Err.Clear()
            i_rdo_resultset2.AddNew()
            ' Only CUTmcnk takes the target value; the remaining nine columns, including CUTmtlk,
            ' CUTthnk and CUTtohk, are copied from the source row as they are.
            i_rdo_resultset2.rdoColumns("CUTmcnk").Value = Trim(i_to_mcnk)
            i_rdo_resultset2.rdoColumns("CUTmtlk").Value = i_rdo_resultset1.rdoColumns("CUTmtlk").Value
            i_rdo_resultset2.rdoColumns("CUTthnk").Value = i_rdo_resultset1.rdoColumns("CUTthnk").Value
            i_rdo_resultset2.rdoColumns("CUTtohk").Value = i_rdo_resultset1.rdoColumns("CUTtohk").Value
            i_rdo_resultset2.rdoColumns("CUTlascrmk").Value = i_rdo_resultset1.rdoColumns("CUTlascrmk").Value
            i_rdo_resultset2.rdoColumns("CUTmtinfx").Value = i_rdo_resultset1.rdoColumns("CUTmtinfx").Value
            i_rdo_resultset2.rdoColumns("CUTwnozinfx").Value = i_rdo_resultset1.rdoColumns("CUTwnozinfx").Value
            i_rdo_resultset2.rdoColumns("CUTpiasnox").Value = i_rdo_resultset1.rdoColumns("CUTpiasnox").Value
            i_rdo_resultset2.rdoColumns("CUTapproachx").Value = i_rdo_resultset1.rdoColumns("CUTapproachx").Value
            i_rdo_resultset2.rdoColumns("CUTmanuconnox").Value = i_rdo_resultset1.rdoColumns("CUTmanuconnox").Value
            ' As above, an error from any assignment skips Update. An error from AddNew, an
            ' assignment or Update leads to CancelUpdate, message 32000 and an early end of the
            ' loop.
            If Err.Number = 0 Then i_rdo_resultset2.Update()
            If Err.Number <> 0 Then
                i_rdo_resultset2.CancelUpdate()
                Module1.ErrArgCnt = 0
                Module1.DspErrMsg(32000, Module1.ErrArgCnt, Module1.ErrArgTbl)
                i_rtrn_value = False
                Exit Do
            End If
            i_rdo_resultset1.MoveNext()
        Loop
        ' Both sets are closed whether the loop ended at EOF or at a failed row; the return value
        ' then shows which of the two happened.
        i_rdo_resultset2.Close()
        i_rdo_resultset1.Close()
        CopyCUTHD = i_rtrn_value
    End Function
End Class
