' Copies every TB_LASHD row whose LASmcnk equals a source key into new rows under a target key.
' Matching rows are read through a forward-only, read-only resultset, and a second, updatable
' resultset over the whole table receives the inserts. Each listed column is copied across, with
' LASmcnk replaced by the trimmed target key. A query or row failure shows message 32000 through
' DspErrMsg and returns False. A source key with no rows returns True without opening the insert
' resultset.
Option Strict Off
Option Explicit On
Partial Friend Class CopyForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Neither ByRef argument is modified. The source key is trimmed and quote-escaped for the SQL
	''' literal, and the target key is trimmed before it is stored.
	''' </summary>
	Function CopyLASHD(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		' With On Error Resume Next a failing statement is skipped, so query failures are caught
		' only by the rdoErrors checks below and row failures by the Err checks in the loop.
		On Error Resume Next
		
		' Setting True first makes both the empty-source exit and a clean loop end report success.
		CopyLASHD = True

        Dim rs As RDO.rdoResultset
        Dim sql As String
        Dim rs_TB_LASHD As RDO.rdoResultset

        Dim TABLENAME, KEYNAME As String

        TABLENAME = "TB_LASHD"
        KEYNAME = "LASmcnk"

        ' Doubling single quotes keeps the key inside the literal: O'K becomes 'O''K'.
        sql = "select * from " & TABLENAME & " where " & KEYNAME & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"

        rs = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)

        ' Only the first rdoErrors entry is examined. ODBC return codes 0 (success) and 1 (success
        ' with info) pass, and any other code is treated as a failed query.
        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            ' ErrArgCnt is reset to 0 before every DspErrMsg call in this function.
            ErrArgCnt = 0
            Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            CopyLASHD = False
            Exit Function
        End If

        ' EOF straight after opening means there is nothing to copy, which counts as success.
        If rs.EOF Then
            rs.Close()
            CopyLASHD = True
            Exit Function
        End If

        sql = "select * from " & TABLENAME
        ' This resultset is never read; it exists only to give AddNew an updatable cursor on the
        ' table.
        rs_TB_LASHD = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)

        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            ErrArgCnt = 0
            Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            CopyLASHD = False
            ' The source resultset is already open here, so it must be closed before leaving.
            rs.Close()
            Exit Function
        End If

        ' Clearing Err stops an error left by an earlier skipped statement from rejecting the
        ' first row.
        Err.Clear()
        While Not rs.EOF

            rs_TB_LASHD.AddNew()

            ' Only the key changes. Table columns not assigned here get whatever the database
            ' supplies for new rows.
            rs_TB_LASHD.rdoColumns("LASmcnk").Value = Trim(i_to_mcnk)
            rs_TB_LASHD.rdoColumns("LASaxix").Value = rs.rdoColumns("LASaxix").Value
            rs_TB_LASHD.rdoColumns("LASaxax").Value = rs.rdoColumns("LASaxax").Value
            rs_TB_LASHD.rdoColumns("LASayix").Value = rs.rdoColumns("LASayix").Value
            rs_TB_LASHD.rdoColumns("LASayax").Value = rs.rdoColumns("LASayax").Value
            rs_TB_LASHD.rdoColumns("LASazix").Value = rs.rdoColumns("LASazix").Value
            rs_TB_LASHD.rdoColumns("LASazax").Value = rs.rdoColumns("LASazax").Value
            rs_TB_LASHD.rdoColumns("LASrf1x").Value = rs.rdoColumns("LASrf1x").Value
            rs_TB_LASHD.rdoColumns("LASrf2x").Value = rs.rdoColumns("LASrf2x").Value
            rs_TB_LASHD.rdoColumns("LASrf3x").Value = rs.rdoColumns("LASrf3x").Value
            rs_TB_LASHD.rdoColumns("LASrf4x").Value = rs.rdoColumns("LASrf4x").Value
            rs_TB_LASHD.rdoColumns("LASwnox").Value = rs.rdoColumns("LASwnox").Value
            rs_TB_LASHD.rdoColumns("LASclcx").Value = rs.rdoColumns("LASclcx").Value
            rs_TB_LASHD.rdoColumns("LASalcx").Value = rs.rdoColumns("LASalcx").Value
            rs_TB_LASHD.rdoColumns("LASzacx").Value = rs.rdoColumns("LASzacx").Value
            rs_TB_LASHD.rdoColumns("LASmcsx").Value = rs.rdoColumns("LASmcsx").Value
            rs_TB_LASHD.rdoColumns("LASvrpx").Value = rs.rdoColumns("LASvrpx").Value
            rs_TB_LASHD.rdoColumns("LASzatx").Value = rs.rdoColumns("LASzatx").Value
            rs_TB_LASHD.rdoColumns("LAShedx").Value = rs.rdoColumns("LAShedx").Value
            rs_TB_LASHD.rdoColumns("LASidux").Value = rs.rdoColumns("LASidux").Value
            rs_TB_LASHD.rdoColumns("LASov3x").Value = rs.rdoColumns("LASov3x").Value
            rs_TB_LASHD.rdoColumns("LASov6x").Value = rs.rdoColumns("LASov6x").Value
            rs_TB_LASHD.rdoColumns("LASwhyx").Value = rs.rdoColumns("LASwhyx").Value
            rs_TB_LASHD.rdoColumns("LASncfx").Value = rs.rdoColumns("LASncfx").Value
            rs_TB_LASHD.rdoColumns("LASagsx").Value = rs.rdoColumns("LASagsx").Value
            rs_TB_LASHD.rdoColumns("LASxpbp1xx").Value = rs.rdoColumns("LASxpbp1xx").Value
            rs_TB_LASHD.rdoColumns("LASxpbp1yx").Value = rs.rdoColumns("LASxpbp1yx").Value
            rs_TB_LASHD.rdoColumns("LASxpbp2xx").Value = rs.rdoColumns("LASxpbp2xx").Value
            rs_TB_LASHD.rdoColumns("LASxpbp2yx").Value = rs.rdoColumns("LASxpbp2yx").Value
            rs_TB_LASHD.rdoColumns("LASph1xx").Value = rs.rdoColumns("LASph1xx").Value
            rs_TB_LASHD.rdoColumns("LASph1yx").Value = rs.rdoColumns("LASph1yx").Value
            rs_TB_LASHD.rdoColumns("LASph2xx").Value = rs.rdoColumns("LASph2xx").Value
            rs_TB_LASHD.rdoColumns("LASph2yx").Value = rs.rdoColumns("LASph2yx").Value
            rs_TB_LASHD.rdoColumns("LASovpxx").Value = rs.rdoColumns("LASovpxx").Value
            rs_TB_LASHD.rdoColumns("LASovpyx").Value = rs.rdoColumns("LASovpyx").Value
            rs_TB_LASHD.rdoColumns("LASsbpx").Value = rs.rdoColumns("LASsbpx").Value
            rs_TB_LASHD.rdoColumns("LAStbtypx").Value = rs.rdoColumns("LAStbtypx").Value
            rs_TB_LASHD.rdoColumns("LASholeix").Value = rs.rdoColumns("LASholeix").Value
            rs_TB_LASHD.rdoColumns("LASholeax").Value = rs.rdoColumns("LASholeax").Value
            rs_TB_LASHD.rdoColumns("LAScameraxx").Value = rs.rdoColumns("LAScameraxx").Value
            rs_TB_LASHD.rdoColumns("LAScamerayx").Value = rs.rdoColumns("LAScamerayx").Value

            ' Update runs only if every assignment succeeded. The next check then catches either a
            ' failed assignment or a failed Update.
            If Err.Number = 0 Then rs_TB_LASHD.Update()
            If Err.Number <> 0 Then
                ' CancelUpdate drops the half-filled row. Rows inserted on earlier passes stay,
                ' because this function does not undo them.
                rs_TB_LASHD.CancelUpdate()
                ErrArgCnt = 0
                Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                CopyLASHD = False
                Exit While
            End If
            ' The cursor advances only after a row has been inserted successfully.
            rs.MoveNext()
        End While

        ' CopyLASHD keeps the True set at the start unless a column copy or Update failed in the loop.
        rs_TB_LASHD.Close()

        ' Both resultsets are closed whether the loop finished or stopped at a failed row.
        rs.Close()

	End Function
End Class
