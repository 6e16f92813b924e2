' Copies the per-machine settings held in four tables (TB_TK_RAIL_CON, TB_TK_RAIL_INF, TB_TKOUT
' and TB_TRNPT) from one code to another through the shared MasinfDB connection. Each function
' follows the same path. A forward-only, read-only query picks the source rows by the table's key
' column, and an empty result ends with True. Otherwise a dynamic, locked resultset over the whole
' table receives one AddNew/Update per source row, with the key set to the trimmed target code.
' Failures surface through resumed errors, are reported by DspErrMsg with message 32000 and the
' shared ErrArgCnt/ErrArgTbl, and make the result False. The functions do not call one another,
' and the shown code needs no order among them.
Partial Friend Class CopyForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Copies every TB_TK_RAIL_CON row whose Mac_name equals the trimmed source code into new rows
	''' under the trimmed target code. Neither argument is assigned here. The result is False when
	''' one of the two resultset opens reports an error or a row cannot be copied. Finding no
	''' source rows still returns True.
	''' </summary>
	Public Function CopyTB_TK_RAIL_CON(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		Dim sqlstr As String
		Dim Rs_TB_TK_RAIL_CON As RDO.rdoResultset
		Dim i_TB_TK_RAIL_CON As RDO.rdoResultset
		
		Dim table_name As String
		Dim key_name As String
		
		' Because errors are resumed, a failing call does not stop the function. Each open is
		' therefore judged by the first rdoErrors entry rather than by an exception, each row by Err.
		On Error Resume Next
		
		CopyTB_TK_RAIL_CON = True
		
		table_name = "TB_TK_RAIL_CON"
		key_name = "Mac_name"
		
		' Trim drops surrounding spaces and Replace doubles each single quote so the code stays
		' inside the SQL literal; a source of " A'1 " gives the clause Mac_name = 'A''1'.
		sqlstr = "select * from " & table_name & " where " & key_name & " = " & "'" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		' Forward-only and read-only are enough here because the source rows are only read once,
		' front to back.
		Rs_TB_TK_RAIL_CON = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		' By the ODBC convention, return code 0 means success and 1 means success with
		' information, so both count as a good open and any other code as a failed one.
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyTB_TK_RAIL_CON = False
			Exit Function
		End If
		
		' With no source rows, the function returns before the second resultset is ever opened, so
		' copying a code that has nothing stored counts as success.
		If Rs_TB_TK_RAIL_CON.EOF Then
			Rs_TB_TK_RAIL_CON.Close()
			CopyTB_TK_RAIL_CON = True
			Exit Function
		End If
		
		' The whole table is opened only to get an updatable cursor for AddNew; none of its
		' existing rows are read, and rdConcurLock asks for pessimistic locking while rows are
		' added.
		sqlstr = "select * from " & table_name
		i_TB_TK_RAIL_CON = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			' Only the source resultset is open at this point, so it is the one closed before
			' leaving.
			Rs_TB_TK_RAIL_CON.Close()
			CopyTB_TK_RAIL_CON = False
			Exit Function
		End If
		
		' Err is cleared once before the loop, so an error raised by AddNew, a column assignment,
		' Update or MoveNext in an iteration is caught by the check at the end of that iteration.
		Err.Clear()
		Do While Not Rs_TB_TK_RAIL_CON.EOF
			' Each source row yields exactly one new row: the key column gets the trimmed target
			' code, the listed columns are copied value for value, and any column not named here
			' is left to the table.
			i_TB_TK_RAIL_CON.AddNew()
			i_TB_TK_RAIL_CON.rdoColumns("mac_name").Value = Trim(i_to_mcnk)
			i_TB_TK_RAIL_CON.rdoColumns("Tk_kind").Value = Rs_TB_TK_RAIL_CON.rdoColumns("Tk_kind").Value
			i_TB_TK_RAIL_CON.rdoColumns("Rail_number").Value = Rs_TB_TK_RAIL_CON.rdoColumns("Rail_number").Value
			i_TB_TK_RAIL_CON.rdoColumns("Ad_std_x").Value = Rs_TB_TK_RAIL_CON.rdoColumns("Ad_std_x").Value
			i_TB_TK_RAIL_CON.rdoColumns("Ad_std_y").Value = Rs_TB_TK_RAIL_CON.rdoColumns("Ad_std_y").Value
			i_TB_TK_RAIL_CON.rdoColumns("Final_cut_dev").Value = Rs_TB_TK_RAIL_CON.rdoColumns("Final_cut_dev").Value
			i_TB_TK_RAIL_CON.Update()
			Rs_TB_TK_RAIL_CON.MoveNext()
			' The first failing row ends the copy with False; rows already written by Update are
			' not removed by this function, so part of the source rows can remain under the target
			' code.
			If Err.Number <> 0 Then
				ErrArgCnt = 0
				Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				CopyTB_TK_RAIL_CON = False
				Exit Do
			End If
		Loop 
		
		' When the loop ends without a failed row, the result is still the True set at the start.
		i_TB_TK_RAIL_CON.Close()
		Rs_TB_TK_RAIL_CON.Close()
	End Function
	
	''' <summary>
	''' Repeats the steps of CopyTB_TK_RAIL_CON for TB_TK_RAIL_INF, also keyed by Mac_name. It
	''' returns False on a failed open or row and True otherwise, including when the source code has
	''' no rows.
	''' </summary>
	Public Function CopyTB_TK_RAIL_INF(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		Dim sqlstr As String
		Dim Rs_TB_TK_RAIL_INF As RDO.rdoResultset
		Dim i_TB_TK_RAIL_INF As RDO.rdoResultset
		
		Dim table_name As String
		Dim key_name As String
		
		On Error Resume Next
		
		CopyTB_TK_RAIL_INF = True
		
		table_name = "TB_TK_RAIL_INF"
		key_name = "Mac_name"
		
		sqlstr = "select * from " & table_name & " where " & key_name & " = " & "'" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		Rs_TB_TK_RAIL_INF = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyTB_TK_RAIL_INF = False
			Exit Function
		End If
		
		' An empty source leaves TB_TK_RAIL_INF untouched and reports True.
		If Rs_TB_TK_RAIL_INF.EOF Then
			Rs_TB_TK_RAIL_INF.Close()
			CopyTB_TK_RAIL_INF = True
			Exit Function
		End If
		
		sqlstr = "select * from " & table_name
		i_TB_TK_RAIL_INF = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			Rs_TB_TK_RAIL_INF.Close()
			CopyTB_TK_RAIL_INF = False
			Exit Function
		End If
		
		Err.Clear()
		Do While Not Rs_TB_TK_RAIL_INF.EOF
			' The rail number, On_Off and the three x/y size pairs are copied; because the target
			' is trimmed, " B2" and "B2" both write rows under "B2".
			i_TB_TK_RAIL_INF.AddNew()
			i_TB_TK_RAIL_INF.rdoColumns("mac_name").Value = Trim(i_to_mcnk)
			i_TB_TK_RAIL_INF.rdoColumns("Rail_number").Value = Rs_TB_TK_RAIL_INF.rdoColumns("Rail_number").Value
			i_TB_TK_RAIL_INF.rdoColumns("On_Off").Value = Rs_TB_TK_RAIL_INF.rdoColumns("On_Off").Value
			i_TB_TK_RAIL_INF.rdoColumns("Size_x1").Value = Rs_TB_TK_RAIL_INF.rdoColumns("Size_x1").Value
			i_TB_TK_RAIL_INF.rdoColumns("Size_y1").Value = Rs_TB_TK_RAIL_INF.rdoColumns("Size_y1").Value
			i_TB_TK_RAIL_INF.rdoColumns("Size_x2").Value = Rs_TB_TK_RAIL_INF.rdoColumns("Size_x2").Value
			i_TB_TK_RAIL_INF.rdoColumns("Size_y2").Value = Rs_TB_TK_RAIL_INF.rdoColumns("Size_y2").Value
			i_TB_TK_RAIL_INF.rdoColumns("Size_x3").Value = Rs_TB_TK_RAIL_INF.rdoColumns("Size_x3").Value
			i_TB_TK_RAIL_INF.rdoColumns("Size_y3").Value = Rs_TB_TK_RAIL_INF.rdoColumns("Size_y3").Value
			i_TB_TK_RAIL_INF.Update()
			Rs_TB_TK_RAIL_INF.MoveNext()
			' A failed open or row reports message 32000 through the shared ErrArgCnt/ErrArgTbl,
			' with no arguments, before the result turns False.
			If Err.Number <> 0 Then
				ErrArgCnt = 0
				Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				CopyTB_TK_RAIL_INF = False
				Exit Do
			End If
		Loop 
		
		i_TB_TK_RAIL_INF.Close()
		Rs_TB_TK_RAIL_INF.Close()
	End Function
	
	''' <summary>
	''' Same sequence for TB_TKOUT, but the rows are matched and rewritten through the TKOmcnk
	''' column instead of Mac_name.
	''' </summary>
	Public Function CopyTKOUT(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		Dim sqlstr As String
		Dim Rs_TB_TKOUT As RDO.rdoResultset
		Dim i_TB_TKOUT As RDO.rdoResultset
		
		Dim table_name As String
		Dim key_name As String
		
		On Error Resume Next
		
		CopyTKOUT = True
		
		table_name = "TB_TKOUT"
		key_name = "TKOmcnk"
		
		' The source code is compared with TKOmcnk, so only rows whose TKOmcnk equals the trimmed,
		' quote-doubled source are copied.
		sqlstr = "select * from " & table_name & " where " & key_name & " = " & "'" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		Rs_TB_TKOUT = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyTKOUT = False
			Exit Function
		End If
		
		If Rs_TB_TKOUT.EOF Then
			Rs_TB_TKOUT.Close()
			CopyTKOUT = True
			Exit Function
		End If
		
		sqlstr = "select * from " & table_name
		' The second open targets the same table as the query above, so the new rows land beside
		' the source rows.
		i_TB_TKOUT = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			Rs_TB_TKOUT.Close()
			CopyTKOUT = False
			Exit Function
		End If
		
		Err.Clear()
		' Besides TKOmcnk, twenty-eight data columns are copied one by one; a column added to
		' TB_TKOUT is not copied unless it is listed here.
		Do While Not Rs_TB_TKOUT.EOF
			i_TB_TKOUT.AddNew()
			i_TB_TKOUT.rdoColumns("TKOmcnk").Value = Trim(i_to_mcnk)
			i_TB_TKOUT.rdoColumns("TKOxi1x").Value = Rs_TB_TKOUT.rdoColumns("TKOxi1x").Value
			i_TB_TKOUT.rdoColumns("TKOxi2x").Value = Rs_TB_TKOUT.rdoColumns("TKOxi2x").Value
			i_TB_TKOUT.rdoColumns("TKOxx1x").Value = Rs_TB_TKOUT.rdoColumns("TKOxx1x").Value
			i_TB_TKOUT.rdoColumns("TKOxx2x").Value = Rs_TB_TKOUT.rdoColumns("TKOxx2x").Value
			i_TB_TKOUT.rdoColumns("TKOx1ix").Value = Rs_TB_TKOUT.rdoColumns("TKOx1ix").Value
			i_TB_TKOUT.rdoColumns("TKOx2ix").Value = Rs_TB_TKOUT.rdoColumns("TKOx2ix").Value
			i_TB_TKOUT.rdoColumns("TKOx1xx").Value = Rs_TB_TKOUT.rdoColumns("TKOx1xx").Value
			i_TB_TKOUT.rdoColumns("TKOx2xx").Value = Rs_TB_TKOUT.rdoColumns("TKOx2xx").Value
			i_TB_TKOUT.rdoColumns("TKOy1ix").Value = Rs_TB_TKOUT.rdoColumns("TKOy1ix").Value
			i_TB_TKOUT.rdoColumns("TKOy2ix").Value = Rs_TB_TKOUT.rdoColumns("TKOy2ix").Value
			i_TB_TKOUT.rdoColumns("TKOy1xx").Value = Rs_TB_TKOUT.rdoColumns("TKOy1xx").Value
			i_TB_TKOUT.rdoColumns("TKOy2xx").Value = Rs_TB_TKOUT.rdoColumns("TKOy2xx").Value
			i_TB_TKOUT.rdoColumns("TKOpmix").Value = Rs_TB_TKOUT.rdoColumns("TKOpmix").Value
			i_TB_TKOUT.rdoColumns("TKOpmxx").Value = Rs_TB_TKOUT.rdoColumns("TKOpmxx").Value
			i_TB_TKOUT.rdoColumns("TKOxs1x").Value = Rs_TB_TKOUT.rdoColumns("TKOxs1x").Value
			i_TB_TKOUT.rdoColumns("TKOxs2x").Value = Rs_TB_TKOUT.rdoColumns("TKOxs2x").Value
			i_TB_TKOUT.rdoColumns("TKOwpxx").Value = Rs_TB_TKOUT.rdoColumns("TKOwpxx").Value
			i_TB_TKOUT.rdoColumns("TKOwpyx").Value = Rs_TB_TKOUT.rdoColumns("TKOwpyx").Value
			i_TB_TKOUT.rdoColumns("TKOwscx").Value = Rs_TB_TKOUT.rdoColumns("TKOwscx").Value
			i_TB_TKOUT.rdoColumns("TKOwmix").Value = Rs_TB_TKOUT.rdoColumns("TKOwmix").Value
			i_TB_TKOUT.rdoColumns("TKOwmxx").Value = Rs_TB_TKOUT.rdoColumns("TKOwmxx").Value
			i_TB_TKOUT.rdoColumns("TKOclpx").Value = Rs_TB_TKOUT.rdoColumns("TKOclpx").Value
			i_TB_TKOUT.rdoColumns("TKOvlxx").Value = Rs_TB_TKOUT.rdoColumns("TKOvlxx").Value
			i_TB_TKOUT.rdoColumns("TKOvlyx").Value = Rs_TB_TKOUT.rdoColumns("TKOvlyx").Value
			i_TB_TKOUT.rdoColumns("TKOvxsx").Value = Rs_TB_TKOUT.rdoColumns("TKOvxsx").Value
			i_TB_TKOUT.rdoColumns("TKOvysx").Value = Rs_TB_TKOUT.rdoColumns("TKOvysx").Value
			i_TB_TKOUT.rdoColumns("TKOvxwx").Value = Rs_TB_TKOUT.rdoColumns("TKOvxwx").Value
			i_TB_TKOUT.rdoColumns("TKOvywx").Value = Rs_TB_TKOUT.rdoColumns("TKOvywx").Value
			i_TB_TKOUT.Update()
			' MoveNext runs before the error test, so an error from either Update or the move ends
			' the loop on that row.
			Rs_TB_TKOUT.MoveNext()
			If Err.Number <> 0 Then
				ErrArgCnt = 0
				Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				CopyTKOUT = False
				Exit Do
			End If
		Loop 
		
		i_TB_TKOUT.Close()
		Rs_TB_TKOUT.Close()
	End Function
	
	''' <summary>
	''' Same sequence for TB_TRNPT, keyed by TRNmcnk. The result is True unless an open or a row
	''' write fails.
	''' </summary>
	Public Function CopyTRNPT(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		Dim sqlstr As String
		Dim Rs_TB_TRNPT As RDO.rdoResultset
		Dim i_TB_TRNPT As RDO.rdoResultset
		
		Dim table_name As String
		Dim key_name As String
		
		On Error Resume Next
		
		CopyTRNPT = True
		
		table_name = "TB_TRNPT"
		key_name = "TRNmcnk"
		
		' Matching uses TRNmcnk, with the same trimming and quote doubling as the other three
		' functions.
		sqlstr = "select * from " & table_name & " where " & key_name & " = " & "'" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		Rs_TB_TRNPT = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyTRNPT = False
			Exit Function
		End If
		
		If Rs_TB_TRNPT.EOF Then
			Rs_TB_TRNPT.Close()
			CopyTRNPT = True
			Exit Function
		End If
		
		sqlstr = "select * from " & table_name
		i_TB_TRNPT = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		' If the updatable open fails, the already-open source resultset is closed and False is
		' returned with no rows written.
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			Rs_TB_TRNPT.Close()
			CopyTRNPT = False
			Exit Function
		End If
		
		Err.Clear()
		' Besides TRNmcnk, eighteen data columns are copied unchanged into each new row.
		Do While Not Rs_TB_TRNPT.EOF
			i_TB_TRNPT.AddNew()
			i_TB_TRNPT.rdoColumns("TRNmcnk").Value = Trim(i_to_mcnk)
			i_TB_TRNPT.rdoColumns("TRNflgx").Value = Rs_TB_TRNPT.rdoColumns("TRNflgx").Value
			i_TB_TRNPT.rdoColumns("TRNcutx").Value = Rs_TB_TRNPT.rdoColumns("TRNcutx").Value
			i_TB_TRNPT.rdoColumns("TRNdezx").Value = Rs_TB_TRNPT.rdoColumns("TRNdezx").Value
			i_TB_TRNPT.rdoColumns("TRNtsyx").Value = Rs_TB_TRNPT.rdoColumns("TRNtsyx").Value
			i_TB_TRNPT.rdoColumns("TRNtbyx").Value = Rs_TB_TRNPT.rdoColumns("TRNtbyx").Value
			i_TB_TRNPT.rdoColumns("TRNtszx").Value = Rs_TB_TRNPT.rdoColumns("TRNtszx").Value
			i_TB_TRNPT.rdoColumns("TRNtbzx").Value = Rs_TB_TRNPT.rdoColumns("TRNtbzx").Value
			i_TB_TRNPT.rdoColumns("TRNnozx").Value = Rs_TB_TRNPT.rdoColumns("TRNnozx").Value
			i_TB_TRNPT.rdoColumns("TRNpsix").Value = Rs_TB_TRNPT.rdoColumns("TRNpsix").Value
			i_TB_TRNPT.rdoColumns("TRNpsxx").Value = Rs_TB_TRNPT.rdoColumns("TRNpsxx").Value
			i_TB_TRNPT.rdoColumns("TRNpbix").Value = Rs_TB_TRNPT.rdoColumns("TRNpbix").Value
			i_TB_TRNPT.rdoColumns("TRNpbxx").Value = Rs_TB_TRNPT.rdoColumns("TRNpbxx").Value
			i_TB_TRNPT.rdoColumns("TRNpasx").Value = Rs_TB_TRNPT.rdoColumns("TRNpasx").Value
			i_TB_TRNPT.rdoColumns("TRNrlbx").Value = Rs_TB_TRNPT.rdoColumns("TRNrlbx").Value
			i_TB_TRNPT.rdoColumns("TRNrolx").Value = Rs_TB_TRNPT.rdoColumns("TRNrolx").Value
			i_TB_TRNPT.rdoColumns("TRNchkx").Value = Rs_TB_TRNPT.rdoColumns("TRNchkx").Value
			i_TB_TRNPT.rdoColumns("TRNgeax").Value = Rs_TB_TRNPT.rdoColumns("TRNgeax").Value
			i_TB_TRNPT.rdoColumns("TRNpipx").Value = Rs_TB_TRNPT.rdoColumns("TRNpipx").Value
			i_TB_TRNPT.Update()
			Rs_TB_TRNPT.MoveNext()
			' Stopping at the first error keeps the remaining source rows from being tried after a
			' failed write.
			If Err.Number <> 0 Then
				ErrArgCnt = 0
				Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				CopyTRNPT = False
				Exit Do
			End If
		Loop 
		
		' Exit Do lands here too, so both resultsets are closed whether the loop reached EOF or
		' stopped on an error.
		i_TB_TRNPT.Close()
		Rs_TB_TRNPT.Close()
	End Function
End Class
