' Copies one machine's setup rows to a new machine name across four tables: TB_MACHINE_OPTION,
' TB_MACMT, TB_RDZON and TB_TAPIN. Each copy function follows the same path. It reads the source
' rows whose key column equals the trimmed source name. If there are any, it opens the whole table
' as an updatable target and adds one new row per source row, with the key column replaced by the
' trimmed target name. The functions do not call each other. They share only the MasinfDB
' connection, the RDO engine's error collection and the ErrArgCnt/ErrArgTbl/DspErrMsg error
' display, and each returns its own Boolean without undoing work done by the others.
Option Strict Off
Option Explicit On
Partial Friend Class CopyForm
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Copies every TB_MACHINE_OPTION row whose Mac_name matches i_from_mcnk into new rows under
	''' i_to_mcnk. It returns False when opening a resultset reports an error or a row cannot be
	''' copied, and True otherwise, including when there is nothing to copy.
	''' </summary>
	Public Function CopyTB_MACHINE_OPTION(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		' With Resume Next, a failing statement does not stop the function. Only the retcode
		' checks after each OpenResultset and the Err check in the loop can turn a failure into a
		' False result.
		On Error Resume Next
		
		' The result starts as True, and only the error branches set False. Every path that never
		' hits an error therefore reports success.
		CopyTB_MACHINE_OPTION = True
		
		Dim x_TB_MACHINE_OPTION As String
		Dim x_ins_on As String
		Dim x_sql As String
		Dim r_rdoResultset_MACHINE_OPTION As RDO.rdoResultset
		Dim r_rdoResultset_MACHINE_OPTION_to As RDO.rdoResultset
		
		
		' The table and key column names are kept in variables so that both SELECT statements are
		' built from the same pair.
		x_TB_MACHINE_OPTION = "TB_MACHINE_OPTION"
		x_ins_on = "Mac_name"
		
		' Single quotes in the trimmed name are doubled so the name stays inside the SQL literal.
		' For example, "  O'K " becomes where Mac_name = 'O''K'.
		x_sql = "select * from " & x_TB_MACHINE_OPTION & " where " & x_ins_on & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		' The source is opened forward-only and read-only because it is read once, from start to
		' end, while rows are added through a separate resultset.
		r_rdoResultset_MACHINE_OPTION = MasinfDB.OpenResultset(x_sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		
		' A return code of 0 or 1 in the first entry of the engine's error collection counts as
		' success. Any other code shows message 32000 and returns False; nothing has been opened
		' yet that needs closing.
		If RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
			
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyTB_MACHINE_OPTION = False
			Exit Function
		End If
		
		' When no row matches the source name, the source is closed and True is returned without
		' opening the target table. Copying from an unknown name is therefore not an error.
		If r_rdoResultset_MACHINE_OPTION.EOF = True Then
			r_rdoResultset_MACHINE_OPTION.Close()
			CopyTB_MACHINE_OPTION = True
			Exit Function
		End If
		
		
		' The target resultset spans the whole table with no WHERE clause. It is used only for
		' AddNew, so its existing rows are never read. It is dynamic with lock concurrency so that
		' it can accept new rows.
		x_sql = "select * from " & x_TB_MACHINE_OPTION
		r_rdoResultset_MACHINE_OPTION_to = MasinfDB.OpenResultset(x_sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		
		' If the target cannot be opened, the already-open source resultset is closed before
		' returning False.
		If RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
			
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyTB_MACHINE_OPTION = False
			r_rdoResultset_MACHINE_OPTION.Close()
			Exit Function
		End If
		
		With r_rdoResultset_MACHINE_OPTION
			
			' Any error left in Err by the earlier statements is cleared here, so the check inside
			' the loop reacts only to failures within the copy itself.
			Err.Clear()
			Do Until r_rdoResultset_MACHINE_OPTION.EOF = True
				
				'Message of Machine
				
				r_rdoResultset_MACHINE_OPTION_to.AddNew()
				
				' Only the key column takes the new name. Every other listed column is copied as
				' is, and the code neither checks nor removes rows that already exist under
				' i_to_mcnk.
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("mac_name").Value = Trim(i_to_mcnk)
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Kind").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Kind").Value
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Excuse_flag").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Excuse_flag").Value
				'Message of area
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Size_x").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Size_x").Value
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Size_y").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Size_y").Value
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Position_x").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Position_x").Value
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Position_y").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Position_y").Value
				
				
				'Message of Merge
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Mcode_1").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Mcode_1").Value
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Mcode_2").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Mcode_2").Value
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Mcode_3").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Mcode_3").Value
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Mcode_4").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Mcode_4").Value
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Mcode_5").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Mcode_5").Value
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Mcode_6").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Mcode_6").Value
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Mcode_7").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Mcode_7").Value
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Mcode_8").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Mcode_8").Value
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Mcode_9").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Mcode_9").Value
				r_rdoResultset_MACHINE_OPTION_to.rdoColumns.Item("Mcode_10").Value = r_rdoResultset_MACHINE_OPTION.rdoColumns.Item("Mcode_10").Value
				
				
				' Each row is written as soon as its columns are set. A failure ends the loop; rows written
				' before it stay in the table.
				r_rdoResultset_MACHINE_OPTION_to.Update()
				' Err is checked only after Update and MoveNext. Because Err keeps the last error
				' until it is cleared, a failure in AddNew, in any column assignment, in Update or
				' in MoveNext during this pass is caught by this single check.
				r_rdoResultset_MACHINE_OPTION.MoveNext()
				If Err.Number <> 0 Then
					ErrArgCnt = 0
					DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
					CopyTB_MACHINE_OPTION = False
					Exit Do
				End If
				
			Loop 
			
		End With
		
		' Both resultsets are closed after a full copy and after an Exit Do. The result keeps
		' whatever value the loop left: True, or False after a failed row.
		r_rdoResultset_MACHINE_OPTION_to.Close()
		r_rdoResultset_MACHINE_OPTION.Close()
		
	End Function
	
	''' <summary>
	''' Copies TB_MACMT rows keyed by MACmcnk from i_from_mcnk to i_to_mcnk, following the same
	''' steps and returning the same values as CopyTB_MACHINE_OPTION.
	''' </summary>
	Public Function CopyMACMT(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		On Error Resume Next
		
		CopyMACMT = True
		Dim x_TB_MACMT As String
		Dim x_ins_on As String
		Dim x_sql As String
		Dim r_rdoResultset_TB_MACMT As RDO.rdoResultset
		Dim r_rdoResultset_TB_MACMT_to As RDO.rdoResultset
		
		x_TB_MACMT = "TB_MACMT"
		x_ins_on = "MACmcnk"
		
		' Builds the source query in the same way, doubling single quotes in the trimmed name.
		x_sql = "select * from " & x_TB_MACMT & " where " & x_ins_on & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		r_rdoResultset_TB_MACMT = MasinfDB.OpenResultset(x_sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
			
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyMACMT = False
			Exit Function
		End If
		
		If r_rdoResultset_TB_MACMT.EOF = True Then
			r_rdoResultset_TB_MACMT.Close()
			CopyMACMT = True
			Exit Function
		End If
		
		x_sql = "select * from " & x_TB_MACMT
		' The whole TB_MACMT table is opened as the updatable target for the new rows.
		r_rdoResultset_TB_MACMT_to = MasinfDB.OpenResultset(x_sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		
		If RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
			
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyMACMT = False
			r_rdoResultset_TB_MACMT.Close()
			Exit Function
		End If
		
		With r_rdoResultset_TB_MACMT
			
			Err.Clear()
			' Each pass adds one target row per source row until the forward-only source reaches
			' EOF, or until the first error ends the loop.
			Do Until r_rdoResultset_TB_MACMT.EOF = True
				
				r_rdoResultset_TB_MACMT_to.AddNew()
				
				' MACmcnk receives the trimmed target name. Columns that are not assigned below
				' are left to the database on the new row.
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACmcnk").Value = Trim(i_to_mcnk)
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACmctx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACmctx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACtfmx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACtfmx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACstgx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACstgx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACogxx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACogxx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACogyx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACogyx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACogzx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACogzx").Value
				
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACaxix").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACaxix").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACaxax").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACaxax").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACayix").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACayix").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACayax").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACayax").Value
				
				
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACtonx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACtonx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACpfmx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACpfmx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACmwtx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACmwtx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MAChitx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MAChitx").Value
				
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACprsx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACprsx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACnbpx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACnbpx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACnbax").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACnbax").Value
				
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACcmxx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACcmxx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACcpfx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACcpfx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACcmix").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACcmix").Value
				
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACcatx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACcatx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACcyox").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACcyox").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACcydx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACcydx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACcrfx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACcrfx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACairx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACairx").Value
				
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACasmx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACasmx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACaemx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACaemx").Value
				
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACenex").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACenex").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACesmx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACesmx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACeemx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACeemx").Value
				
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACmtpx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACmtpx").Value
				r_rdoResultset_TB_MACMT_to.rdoColumns.Item("MACbitx").Value = r_rdoResultset_TB_MACMT.rdoColumns.Item("MACbitx").Value
				
				
				r_rdoResultset_TB_MACMT_to.Update()
				
				r_rdoResultset_TB_MACMT.MoveNext()
				' This one check covers every statement since the previous pass, so a failing
				' column copy or Update ends the copy here. Rows already added are kept.
				If Err.Number <> 0 Then
					ErrArgCnt = 0
					DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
					CopyMACMT = False
					Exit Do
				End If
			Loop 
			
		End With
		
		' The target is closed before the source, just as in the other copy functions.
		r_rdoResultset_TB_MACMT_to.Close()
		r_rdoResultset_TB_MACMT.Close()
		
	End Function
	
	''' <summary>
	''' Copies TB_RDZON rows keyed by RDZmcnk from i_from_mcnk to i_to_mcnk, with the same early
	''' returns and True/False results as the other copy functions.
	''' </summary>
	Public Function CopyRDZON(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		
		On Error Resume Next
		
		CopyRDZON = True
		Dim x_TB_RDZON As String
		Dim x_ins_on As String
		Dim x_sql As String
		Dim r_rdoResultset_RDZON As RDO.rdoResultset
		Dim r_rdoResultset_RDZON_to As RDO.rdoResultset
		
		x_TB_RDZON = "TB_RDZON"
		x_ins_on = "RDZmcnk"
		
		' Selects only the source machine's TB_RDZON rows, with quotes in the trimmed name
		' doubled.
		x_sql = "select * from " & x_TB_RDZON & " where " & x_ins_on & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		r_rdoResultset_RDZON = MasinfDB.OpenResultset(x_sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
			
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyRDZON = False
			Exit Function
		End If
		
		' An empty source returns True without opening TB_RDZON for writing.
		If r_rdoResultset_RDZON.EOF = True Then
			r_rdoResultset_RDZON.Close()
			CopyRDZON = True
			Exit Function
		End If
		
		x_sql = "select * from " & x_TB_RDZON
		r_rdoResultset_RDZON_to = MasinfDB.OpenResultset(x_sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		
		If RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
			
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyRDZON = False
			r_rdoResultset_RDZON.Close()
			Exit Function
		End If
		
		With r_rdoResultset_RDZON
			
			Err.Clear()
			Do Until r_rdoResultset_RDZON.EOF = True
				
				r_rdoResultset_RDZON_to.AddNew()
				
				' Only RDZmcnk changes on the new row. The four other listed columns are carried
				' over unchanged.
				r_rdoResultset_RDZON_to.rdoColumns.Item("RDZmcnk").Value = Trim(i_to_mcnk)
				r_rdoResultset_RDZON_to.rdoColumns.Item("RDZrszk").Value = r_rdoResultset_RDZON.rdoColumns.Item("RDZrszk").Value
				r_rdoResultset_RDZON_to.rdoColumns.Item("RDZdxlx").Value = r_rdoResultset_RDZON.rdoColumns.Item("RDZdxlx").Value
				r_rdoResultset_RDZON_to.rdoColumns.Item("RDZdxrx").Value = r_rdoResultset_RDZON.rdoColumns.Item("RDZdxrx").Value
				r_rdoResultset_RDZON_to.rdoColumns.Item("RDZdyx").Value = r_rdoResultset_RDZON.rdoColumns.Item("RDZdyx").Value
				
				
				r_rdoResultset_RDZON_to.Update()
				r_rdoResultset_RDZON.MoveNext()
				' An error raised anywhere in this pass shows message 32000, sets False and leaves
				' the loop. Rows added on earlier passes stay in the table.
				If Err.Number <> 0 Then
					ErrArgCnt = 0
					DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
					CopyRDZON = False
					Exit Do
				End If
			Loop 
			
		End With
		
		r_rdoResultset_RDZON_to.Close()
		r_rdoResultset_RDZON.Close()
		
	End Function
	''' <summary>
	''' Copies TB_TAPIN rows keyed by TAPmcnk from i_from_mcnk to i_to_mcnk in the same way as the
	''' other copy functions, returning False only when a resultset fails to open or a row fails.
	''' </summary>
	Public Function CopyTAPIN(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		
		On Error Resume Next
		
		CopyTAPIN = True
		Dim x_TB_TAPIN As String
		Dim x_ins_on As String
		Dim x_sql As String
		Dim r_rdoResultset_TAPIN As RDO.rdoResultset
		Dim r_rdoResultset_TAPIN_to As RDO.rdoResultset
		
		x_TB_TAPIN = "TB_TAPIN"
		x_ins_on = "TAPmcnk"
		
		' Builds the source query for TB_TAPIN on TAPmcnk, with the trimmed name's single quotes
		' doubled.
		x_sql = "select * from " & x_TB_TAPIN & " where " & x_ins_on & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		r_rdoResultset_TAPIN = MasinfDB.OpenResultset(x_sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
			
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyTAPIN = False
			Exit Function
		End If
		
		If r_rdoResultset_TAPIN.EOF = True Then
			r_rdoResultset_TAPIN.Close()
			CopyTAPIN = True
			Exit Function
		End If
		
		x_sql = "select * from " & x_TB_TAPIN
		r_rdoResultset_TAPIN_to = MasinfDB.OpenResultset(x_sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		
		' As in the other functions, the source resultset is closed here because it is already
		' open when the target fails.
		If RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
			
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyTAPIN = False
			r_rdoResultset_TAPIN.Close()
			Exit Function
		End If
		
		With r_rdoResultset_TAPIN
			
			Err.Clear()
			Do Until r_rdoResultset_TAPIN.EOF = True
				
				r_rdoResultset_TAPIN_to.AddNew()
				
				' TAPmcnk takes the trimmed target name. The ten other listed columns are copied
				' unchanged from the source row.
				r_rdoResultset_TAPIN_to.rdoColumns.Item("TAPmcnk").Value = Trim(i_to_mcnk)
				r_rdoResultset_TAPIN_to.rdoColumns.Item("TAPtnok").Value = r_rdoResultset_TAPIN.rdoColumns.Item("TAPtnok").Value
				r_rdoResultset_TAPIN_to.rdoColumns.Item("TAPsizx").Value = r_rdoResultset_TAPIN.rdoColumns.Item("TAPsizx").Value
				r_rdoResultset_TAPIN_to.rdoColumns.Item("TAPpsxx").Value = r_rdoResultset_TAPIN.rdoColumns.Item("TAPpsxx").Value
				r_rdoResultset_TAPIN_to.rdoColumns.Item("TAPpsyx").Value = r_rdoResultset_TAPIN.rdoColumns.Item("TAPpsyx").Value
				r_rdoResultset_TAPIN_to.rdoColumns.Item("TAPdzxx").Value = r_rdoResultset_TAPIN.rdoColumns.Item("TAPdzxx").Value
				r_rdoResultset_TAPIN_to.rdoColumns.Item("TAPdzyx").Value = r_rdoResultset_TAPIN.rdoColumns.Item("TAPdzyx").Value
				r_rdoResultset_TAPIN_to.rdoColumns.Item("TAPsmcx").Value = r_rdoResultset_TAPIN.rdoColumns.Item("TAPsmcx").Value
				r_rdoResultset_TAPIN_to.rdoColumns.Item("TAPemcx").Value = r_rdoResultset_TAPIN.rdoColumns.Item("TAPemcx").Value
				r_rdoResultset_TAPIN_to.rdoColumns.Item("TAPdzlx").Value = r_rdoResultset_TAPIN.rdoColumns.Item("TAPdzlx").Value
				r_rdoResultset_TAPIN_to.rdoColumns.Item("TAPdzrx").Value = r_rdoResultset_TAPIN.rdoColumns.Item("TAPdzrx").Value
				
				
				r_rdoResultset_TAPIN_to.Update()
				r_rdoResultset_TAPIN.MoveNext()
				If Err.Number <> 0 Then
					ErrArgCnt = 0
					DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
					CopyTAPIN = False
					Exit Do
				End If
			Loop 
			
		End With
		
		' Both resultsets are closed whether the loop ended at EOF or at an error, so neither
		' stays open on the MasinfDB connection after this function.
		r_rdoResultset_TAPIN_to.Close()
		r_rdoResultset_TAPIN.Close()
		
	End Function
End Class
