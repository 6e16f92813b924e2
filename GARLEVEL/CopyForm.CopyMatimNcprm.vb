' Copies all parameter rows that belong to one machine key into new rows under another key, for
' the tables TB_MATIM and TB_NCPRM, through the MasinfDB connection. Both functions take the same
' path: they open a forward-only, read-only resultset of the source rows, check
' rdoErrors(0).SQLRetcode, open a second resultset on the whole table for inserting, then AddNew,
' assign and Update once per source row. Because On Error Resume Next is active, failures show up
' only through these checks, and each failure leads to DspErrMsg message 32000 and a False result.
' Rows that were inserted before a failed Update are not removed by this code.
Partial Friend Class CopyForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Copies every TB_MATIM row of machine i_from_mcnk into new rows keyed by i_to_mcnk. It
    ''' returns False when one of the two resultsets fails to open or a row cannot be written,
    ''' after showing message 32000.
    ''' </summary>
    Public Function CopyMATIM(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean 'copy produced 
        'MATIM entries
        Dim ModelMatim As RDO.rdoResultset
        Dim MatimRS As RDO.rdoResultset
        Dim stSql As String
        Dim stMatim_table As String
        Dim stmcnk As String

        ' Runtime errors do not stop the function. Failures are detected by the rdoErrors
        ' checks after each OpenResultset and by the Err check after each Update.
        On Error Resume Next
        ' The result stays True unless an open or update check sets it to False.
        CopyMATIM = True

        ' The table and its key column are held in variables so that the query text below is built
        ' from them.
        stMatim_table = "TB_MATIM"
        stmcnk = "TIMmcnk"

        ' The source key is trimmed and each single quote is doubled, so a key such as A'B becomes
        ' the literal 'A''B' and cannot end the string early.
        stSql = "select * from " & stMatim_table & " where " & stmcnk & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"

        ' The source is only read once, front to back, so a forward-only, read-only resultset is
        ' enough.
        ModelMatim = MasinfDB.OpenResultset(stSql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        ' Return codes 0 and 1 are the ODBC success and success-with-info codes, and both are
        ' accepted. Any other code returns False, and nothing is closed because the open did not
        ' succeed.
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'ok
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            CopyMATIM = False
            Exit Function
        End If

        ' If the source key has no rows, the result is success and nothing is written. The target
        ' table is never opened in this case.
        If ModelMatim.EOF Then
            ModelMatim.Close()
            CopyMATIM = True
            Exit Function
        End If

        ' The whole table is selected without a WHERE clause because this resultset is used only
        ' to add rows. It needs a dynamic, locking resultset so that AddNew and Update are
        ' allowed.
        stSql = "select * from " & stMatim_table
        MatimRS = MasinfDB.OpenResultset(stSql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'ok
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            ' The source resultset did open, so it is closed before leaving.
            ModelMatim.Close()
            CopyMATIM = False
            Exit Function
        End If
        ' Clears any error left by earlier statements under Resume Next, so that the Err check
        ' after Update reacts only to errors raised inside the loop.
        Err.Clear()

        While ModelMatim.EOF = False

            MatimRS.AddNew()

            ' Only the key column takes the new value, trimmed. Each other listed column is copied
            ' unchanged, so each new row matches its source row apart from TIMmcnk. Columns that
            ' are not listed here are not copied.
            MatimRS("TIMmcnk").Value = Trim(i_to_mcnk)
            MatimRS("TIMtblsx").Value = ModelMatim("TIMtblsx").Value
            MatimRS("TIMlodtx").Value = ModelMatim("TIMlodtx").Value
            MatimRS("TIMprttx").Value = ModelMatim("TIMprttx").Value
            MatimRS("TIMtoltx").Value = ModelMatim("TIMtoltx").Value
            MatimRS("TIMshttx").Value = ModelMatim("TIMshttx").Value
            MatimRS("TIMstktx").Value = ModelMatim("TIMstktx").Value
            MatimRS("TIMg2527x").Value = ModelMatim("TIMg2527x").Value
            MatimRS("TIMg05x").Value = ModelMatim("TIMg05x").Value
            MatimRS("TIMtaptx").Value = ModelMatim("TIMtaptx").Value
            MatimRS("TIMtapvx").Value = ModelMatim("TIMtapvx").Value
            MatimRS("TIMpchtx").Value = ModelMatim("TIMpchtx").Value
            MatimRS("TIMwtimx").Value = ModelMatim("TIMwtimx").Value
            MatimRS("TIMfmaxx").Value = ModelMatim("TIMfmaxx").Value
            MatimRS("TIMctimx").Value = ModelMatim("TIMctimx").Value
            MatimRS("TIMaiptx").Value = ModelMatim("TIMaiptx").Value
            MatimRS("TIMcuttx").Value = ModelMatim("TIMcuttx").Value
            MatimRS("TIMshtox").Value = ModelMatim("TIMshtox").Value
            MatimRS("TIMshtcx").Value = ModelMatim("TIMshtcx").Value
            MatimRS("TIMagasx").Value = ModelMatim("TIMagasx").Value
            MatimRS("TIMxspdx").Value = ModelMatim("TIMxspdx").Value
            MatimRS("TIMyspdx").Value = ModelMatim("TIMyspdx").Value
            MatimRS("TIMxtimx").Value = ModelMatim("TIMxtimx").Value
            MatimRS("TIMytimx").Value = ModelMatim("TIMytimx").Value
            MatimRS("TIMyoffx").Value = ModelMatim("TIMyoffx").Value
            MatimRS("TIMzspdx").Value = ModelMatim("TIMzspdx").Value
            MatimRS("TIMztimx").Value = ModelMatim("TIMztimx").Value
            MatimRS("TIMzcutx").Value = ModelMatim("TIMzcutx").Value
            MatimRS("TIMram1x").Value = ModelMatim("TIMram1x").Value
            MatimRS("TIMram2x").Value = ModelMatim("TIMram2x").Value
            MatimRS("TIMram3x").Value = ModelMatim("TIMram3x").Value
            MatimRS("TIMram4x").Value = ModelMatim("TIMram4x").Value
            MatimRS("TIMram5x").Value = ModelMatim("TIMram5x").Value
            MatimRS("TIMrepox").Value = ModelMatim("TIMrepox").Value
            MatimRS("TIMwrktx").Value = ModelMatim("TIMwrktx").Value
            MatimRS("TIMnoztx").Value = ModelMatim("TIMnoztx").Value
            MatimRS("TIMclntx").Value = ModelMatim("TIMclntx").Value
            MatimRS("TIMalmtx").Value = ModelMatim("TIMalmtx").Value
            MatimRS("TIMg31tx").Value = ModelMatim("TIMg31tx").Value
            MatimRS("TIMg31sx").Value = ModelMatim("TIMg31sx").Value
            MatimRS("TIMtc1x").Value = ModelMatim("TIMtc1x").Value
            MatimRS("TIMtc2x").Value = ModelMatim("TIMtc2x").Value
            MatimRS("TIMtf1x").Value = ModelMatim("TIMtf1x").Value
            MatimRS("TIMtf2x").Value = ModelMatim("TIMtf2x").Value
            MatimRS("TIMtf3x").Value = ModelMatim("TIMtf3x").Value
            MatimRS("TIMtf4x").Value = ModelMatim("TIMtf4x").Value
            MatimRS("TIMrptx").Value = ModelMatim("TIMrptx").Value
            MatimRS("TIMstux").Value = ModelMatim("TIMstux").Value

            ' Under Resume Next, a failed field assignment above or a failed Update both leave
            ' Err.Number nonzero. Err is not cleared between rows, so any error in the loop is
            ' caught at the next check.
            MatimRS.Update()
            ' The first failure stops the copy. Both resultsets are closed and False is returned,
            ' while rows already written stay in the table.
            If Err.Number <> 0 Then
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                MatimRS.Close()
                ModelMatim.Close()
                CopyMATIM = False
                Exit Function
            End If

            ' Advances the source. The loop ends when EOF becomes True after the last row.
            ModelMatim.MoveNext()
        End While

        MatimRS.Close()
        ModelMatim.Close()
        ' The result is still True from the start of the function, because no check set it to
        ' False.
        Exit Function
    End Function
    ''' <summary>
    ''' Works like CopyMATIM but on TB_NCPRM, keyed by NCPmcnk. It has the same return rules: True
    ''' when the source is empty or all rows are written, False after message 32000 on a failed open
    ''' or a failed write.
    ''' </summary>
    Public Function CopyNCPRM(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean 'copy produced 
        'NCPRM entries
        Dim ModelNCPRM As RDO.rdoResultset
        Dim NCPRMRS As RDO.rdoResultset
        Dim stSql As String
        Dim stNCPRM_table As String
        Dim stmcnk As String

        On Error Resume Next
        CopyNCPRM = True

        stNCPRM_table = "TB_NCPRM"
        stmcnk = "NCPmcnk"

        ' The quote doubling and trimming match the TB_MATIM query, so both tables read the same
        ' source key.
        stSql = "select * from " & stNCPRM_table & " where " & stmcnk & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"

        ModelNCPRM = MasinfDB.OpenResultset(stSql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'ok
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            CopyNCPRM = False
            Exit Function
        End If

        ' An empty source counts as success, and TB_NCPRM is left untouched.
        If ModelNCPRM.EOF Then
            ModelNCPRM.Close()
            CopyNCPRM = True
            Exit Function
        End If

        stSql = "select * from " & stNCPRM_table
        ' The whole table is opened dynamic and locked only so that new rows can be added.
        NCPRMRS = MasinfDB.OpenResultset(stSql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'ok
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            ModelNCPRM.Close()
            CopyNCPRM = False
            Exit Function
        End If
        ' Stale errors from before the loop are cleared so that the per-row Err check reports only
        ' insert failures.
        Err.Clear()

        While ModelNCPRM.EOF = False

            NCPRMRS.AddNew()

            ' The new rows take the trimmed target key. The remaining columns listed below are
            ' copied as they are from the source row.
            NCPRMRS("NCPmcnk").Value = Trim(i_to_mcnk)

            NCPRMRS("NCPncnx").Value = ModelNCPRM("NCPncnx").Value
            NCPRMRS("NCPnctx").Value = ModelNCPRM("NCPnctx").Value
            NCPRMRS("NCPuntx").Value = ModelNCPRM("NCPuntx").Value
            NCPRMRS("NCPptox").Value = ModelNCPRM("NCPptox").Value
            NCPRMRS("NCPumnx").Value = ModelNCPRM("NCPumnx").Value
            NCPRMRS("NCPummx").Value = ModelNCPRM("NCPummx").Value
            NCPRMRS("NCPmxfx").Value = ModelNCPRM("NCPmxfx").Value
            NCPRMRS("NCParcx").Value = ModelNCPRM("NCParcx").Value
            NCPRMRS("NCPumvx").Value = ModelNCPRM("NCPumvx").Value
            NCPRMRS("NCPinfx").Value = ModelNCPRM("NCPinfx").Value
            NCPRMRS("NCPmcxx").Value = ModelNCPRM("NCPmcxx").Value
            NCPRMRS("NCPptnx").Value = ModelNCPRM("NCPptnx").Value
            NCPRMRS("NCPadrx").Value = ModelNCPRM("NCPadrx").Value
            NCPRMRS("NCPg25x").Value = ModelNCPRM("NCPg25x").Value
            NCPRMRS("NCPcpux").Value = ModelNCPRM("NCPcpux").Value
            NCPRMRS("NCPpmxx").Value = ModelNCPRM("NCPpmxx").Value
            NCPRMRS("NCPcodx").Value = ModelNCPRM("NCPcodx").Value
            NCPRMRS("NCP50wx").Value = ModelNCPRM("NCP50wx").Value
            NCPRMRS("NCPblkx").Value = ModelNCPRM("NCPblkx").Value
            NCPRMRS("NCPg06x").Value = ModelNCPRM("NCPg06x").Value
            NCPRMRS("NCPbbcx").Value = ModelNCPRM("NCPbbcx").Value
            NCPRMRS("NCPtplx").Value = ModelNCPRM("NCPtplx").Value
            NCPRMRS("NCPmcmx").Value = ModelNCPRM("NCPmcmx").Value
            NCPRMRS("NCPshaft_typex").Value = ModelNCPRM("NCPshaft_typex").Value
            ' An error from this Update, or from any assignment above it, ends the copy at this
            ' row.
            NCPRMRS.Update()
            If Err.Number <> 0 Then
                ErrArgCnt = 0
                DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                NCPRMRS.Close()
                ModelNCPRM.Close()
                CopyNCPRM = False
                Exit Function
            End If

            ' Moves to the next source row. The loop stops at EOF.
            ModelNCPRM.MoveNext()
        End While

        NCPRMRS.Close()
        ModelNCPRM.Close()
        ' The function reaches this line only after every source row was written, so the initial
        ' True is returned.
        Exit Function
    End Function
End Class
