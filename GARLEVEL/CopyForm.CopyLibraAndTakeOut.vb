' Copies the per-machine rows of seven tables from one machine name to another, with one function
' per table. Each function reads the source rows through a read-only, forward-only resultset
' filtered on Mac_name. It then opens a second, locked dynamic resultset over the whole table and
' appends one new row per source row, with mac_name replaced by the trimmed target name. Every
' failure is reported through DspErrMsg with the same code and makes the function return False.
' The functions share only the MasinfDB connection and the ErrArgCnt and ErrArgTbl values passed
' to DspErrMsg, and none calls another.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports RDO
Partial Friend Class CopyForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Copies every TB_LB_MACHINE row of the source machine to the target machine name. Returns
	''' False when opening a resultset reports an error or a row cannot be copied. The functions below follow the same
	''' steps and give the same results.
	''' </summary>
	Function CopyTB_LB_MACHINE(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		' With On Error Resume Next, runtime errors in AddNew, Update or a column lookup do not
		' stop the row; after each row Err is checked, and a failed row ends the copy with False.
		On Error Resume Next
		' cpy_Col holds the result. It starts True and is set False only when an open or a row
		' fails.
		Dim cpy_Col As Boolean
		cpy_Col = True
		Dim Master_Rs As RDO.rdoResultset
		Dim sSQL As String
		Dim New_Rs As RDO.rdoResultset
		Dim table_name As String
		Dim column_name As String
		Dim i_rdc As Integer
		
		' The table and key column names are the only inputs to the query text that differ from
		' one function to the next.
		table_name = "TB_LB_MACHINE"
		column_name = "Mac_name"
		
		' The source name is trimmed and each single quote is doubled, so it stays one string
		' literal in the WHERE clause: " AB'1 " becomes 'AB''1'.
		sSQL = "select * from " & table_name & " where " & column_name & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		' Forward-only and read-only are enough because the source rows are read once, in order,
		' and never changed.
		Master_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		' Only ODBC return codes 0 (success) and 1 (success with info) count as a good open. Any
		' other code shows the error and returns False before the target table is opened.
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			cpy_Col = False
			CopyTB_LB_MACHINE = cpy_Col
			Exit Function
		End If
		
		' With no source rows there is nothing to copy, so the function returns True and never
		' opens the target resultset.
		If Master_Rs.EOF = True Then
			Master_Rs.Close()
			cpy_Col = True
			CopyTB_LB_MACHINE = cpy_Col
			Exit Function
		End If
		
		sSQL = "select * from " & table_name
		' The target resultset covers the whole table without a filter because it is used only for
		' AddNew, never for reading. The dynamic cursor with rdConcurLock lets new rows be
		' inserted through it.
		New_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			' The source resultset is already open at this point, so it is closed before returning
			' False.
			Master_Rs.Close()
			cpy_Col = False
			CopyTB_LB_MACHINE = cpy_Col
			Exit Function
		End If

		' Clearing Err here stops an error left over from the open steps from failing the first
		' row's check.
		Err.Clear()
		Do Until Master_Rs.EOF
			New_Rs.AddNew()
			' Only the machine name changes. Every other listed column is taken from the current
			' source row, and columns not listed are not set by this code.
			New_Rs.rdoColumns.Item("mac_name").Value = Trim(i_to_mcnk)
			New_Rs.rdoColumns.Item("CL_T_Width").Value = Master_Rs.rdoColumns.Item("CL_T_Width").Value
			New_Rs.rdoColumns.Item("CL_B_Width").Value = Master_Rs.rdoColumns.Item("CL_B_Width").Value
			New_Rs.rdoColumns.Item("CL_Gen_Fix").Value = Master_Rs.rdoColumns.Item("CL_Gen_Fix").Value
			New_Rs.rdoColumns.Item("CL_Gen_Sld").Value = Master_Rs.rdoColumns.Item("CL_Gen_Sld").Value
			New_Rs.rdoColumns.Item("Spare_CL_Dist").Value = Master_Rs.rdoColumns.Item("Spare_CL_Dist").Value
			New_Rs.rdoColumns.Item("Atc_Flag").Value = Master_Rs.rdoColumns.Item("Atc_Flag").Value
			New_Rs.rdoColumns.Item("Position_y").Value = Master_Rs.rdoColumns.Item("Position_y").Value
			
			New_Rs.Update()
			' MoveNext runs before the check, so the single check covers errors from AddNew, the
			' column assignments, Update and MoveNext alike.
			Master_Rs.MoveNext()
			' The loop stops on the first failed row. Rows already added are not removed here, so
			' the target machine can be left holding only the earlier rows.
			If Err.Number <> 0 Then
				ErrArgCnt = 0
				DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				cpy_Col = False
				Exit Do
			End If
		Loop 
		
		' Both resultsets are closed on the normal path and after a failed row. cpy_Col then tells
		' the caller which of the two happened.
		New_Rs.Close()
		Master_Rs.Close()
		CopyTB_LB_MACHINE = cpy_Col
	End Function
	
	''' <summary>
	''' Copies the TB_LB_SHAFT rows of the source machine to the target name, carrying Shaft_name
	''' with Origin, Minus_OT, Stroke and Plus_OT. It follows the same steps and returns as
	''' CopyTB_LB_MACHINE.
	''' </summary>
	Function CopyTB_LB_SHAFT(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		On Error Resume Next
		Dim cpy_Col As Boolean
		cpy_Col = True
		Dim Master_Rs As RDO.rdoResultset
		Dim sSQL As String
		Dim New_Rs As RDO.rdoResultset
		Dim table_name As String
		Dim column_name As String
		Dim i_rdc As Integer
		
		table_name = "TB_LB_SHAFT"
		column_name = "Mac_name"
		
		' The filter matches the trimmed source name exactly, and the target name is trimmed the
		' same way when it is written.
		sSQL = "select * from " & table_name & " where " & column_name & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		Master_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			cpy_Col = False
			CopyTB_LB_SHAFT = cpy_Col
			Exit Function
		End If
		
		' Because of this check, the locked target resultset below is opened only when there is at
		' least one row to copy.
		If Master_Rs.EOF = True Then
			Master_Rs.Close()
			cpy_Col = True
			CopyTB_LB_SHAFT = cpy_Col
			Exit Function
		End If
		
		sSQL = "select * from " & table_name
		New_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			Master_Rs.Close()
			cpy_Col = False
			CopyTB_LB_SHAFT = cpy_Col
			Exit Function
		End If

		Err.Clear()
		Do Until Master_Rs.EOF
			New_Rs.AddNew()
			New_Rs.rdoColumns.Item("mac_name").Value = Trim(i_to_mcnk)
			' Shaft_name comes from the source row, so a source machine with three shaft rows
			' gives three new rows with the same shaft names under the target machine.
			New_Rs.rdoColumns.Item("Shaft_name").Value = Master_Rs.rdoColumns.Item("Shaft_name").Value
			New_Rs.rdoColumns.Item("Origin").Value = Master_Rs.rdoColumns.Item("Origin").Value
			New_Rs.rdoColumns.Item("Minus_OT").Value = Master_Rs.rdoColumns.Item("Minus_OT").Value
			New_Rs.rdoColumns.Item("Stroke").Value = Master_Rs.rdoColumns.Item("Stroke").Value
			New_Rs.rdoColumns.Item("Plus_OT").Value = Master_Rs.rdoColumns.Item("Plus_OT").Value
			
			New_Rs.Update()
			Master_Rs.MoveNext()
			If Err.Number <> 0 Then
				ErrArgCnt = 0
				' The literal code passed here is the same value that i_rdc carries in the
				' open-failure branches.
				DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				cpy_Col = False
				Exit Do
			End If
		Loop 
		
		New_Rs.Close()
		Master_Rs.Close()
		CopyTB_LB_SHAFT = cpy_Col
	End Function
	
	''' <summary>
	''' Copies TB_LB_SLIDE_CLAMP rows, which carry Stroke_head and the three Space columns, with
	''' mac_name set to the target.
	''' </summary>
	Function CopyTB_LB_SLIDE_CLAMP(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		On Error Resume Next
		Dim cpy_Col As Boolean
		cpy_Col = True
		Dim Master_Rs As RDO.rdoResultset
		Dim sSQL As String
		Dim New_Rs As RDO.rdoResultset
		Dim table_name As String
		Dim column_name As String
		Dim i_rdc As Integer
		
		table_name = "TB_LB_SLIDE_CLAMP"
		column_name = "Mac_name"
		
		sSQL = "select * from " & table_name & " where " & column_name & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		Master_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			cpy_Col = False
			CopyTB_LB_SLIDE_CLAMP = cpy_Col
			Exit Function
		End If
		
		' A source machine with no clamp rows returns True, the same result as a complete copy.
		If Master_Rs.EOF = True Then
			Master_Rs.Close()
			cpy_Col = True
			CopyTB_LB_SLIDE_CLAMP = cpy_Col
			Exit Function
		End If
		
		sSQL = "select * from " & table_name
		New_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			' If the target open fails, the source resultset is closed here, because the normal
			' close at the end is never reached.
			Master_Rs.Close()
			cpy_Col = False
			CopyTB_LB_SLIDE_CLAMP = cpy_Col
			Exit Function
		End If

		Err.Clear()
		Do Until Master_Rs.EOF
			New_Rs.AddNew()
			New_Rs.rdoColumns.Item("mac_name").Value = Trim(i_to_mcnk)
			' Stroke_head and the Space values are assigned one by one. Under On Error Resume
			' Next, a missing column only sets Err, and that row still reaches Update.
			New_Rs.rdoColumns.Item("Stroke_head").Value = Master_Rs.rdoColumns.Item("Stroke_head").Value
			New_Rs.rdoColumns.Item("Space_1").Value = Master_Rs.rdoColumns.Item("Space_1").Value
			New_Rs.rdoColumns.Item("Space_2").Value = Master_Rs.rdoColumns.Item("Space_2").Value
			New_Rs.rdoColumns.Item("Space_3").Value = Master_Rs.rdoColumns.Item("Space_3").Value
			
			New_Rs.Update()
			Master_Rs.MoveNext()
			' A failed row reports the error once and ends the loop, and the remaining source rows
			' are not tried.
			If Err.Number <> 0 Then
				ErrArgCnt = 0
				DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				cpy_Col = False
				Exit Do
			End If
		Loop 
		
		New_Rs.Close()
		Master_Rs.Close()
		CopyTB_LB_SLIDE_CLAMP = cpy_Col
	End Function
	
	''' <summary>
	''' Copies TB_LB_UL_INF rows: Kind, the three *_Std_Ps values, UL_Safety and the two Carr_Parts
	''' sizes.
	''' </summary>
	Function CopyTB_LB_UL_INF(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		On Error Resume Next
		Dim cpy_Col As Boolean
		cpy_Col = True
		Dim Master_Rs As RDO.rdoResultset
		Dim sSQL As String
		Dim New_Rs As RDO.rdoResultset
		Dim table_name As String
		Dim column_name As String
		Dim i_rdc As Integer
		
		table_name = "TB_LB_UL_INF"
		column_name = "Mac_name"
		
		sSQL = "select * from " & table_name & " where " & column_name & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		Master_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			cpy_Col = False
			CopyTB_LB_UL_INF = cpy_Col
			Exit Function
		End If
		
		' An empty result here means the source machine has no TB_LB_UL_INF rows, which is not an
		' error.
		If Master_Rs.EOF = True Then
			Master_Rs.Close()
			cpy_Col = True
			CopyTB_LB_UL_INF = cpy_Col
			Exit Function
		End If
		
		sSQL = "select * from " & table_name
		' The same success test on the ODBC return code guards this second open. A lock failure
		' reported by the driver lands in the Else branch.
		New_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			Master_Rs.Close()
			cpy_Col = False
			CopyTB_LB_UL_INF = cpy_Col
			Exit Function
		End If

		Err.Clear()
		Do Until Master_Rs.EOF
			New_Rs.AddNew()
			New_Rs.rdoColumns.Item("mac_name").Value = Trim(i_to_mcnk)
			' Kind is copied unchanged, so each new row keeps the source row's Kind alongside the
			' new machine name.
			New_Rs.rdoColumns.Item("Kind").Value = Master_Rs.rdoColumns.Item("Kind").Value
			New_Rs.rdoColumns.Item("End_Std_Ps").Value = Master_Rs.rdoColumns.Item("End_Std_Ps").Value
			New_Rs.rdoColumns.Item("Center_Std_Ps").Value = Master_Rs.rdoColumns.Item("Center_Std_Ps").Value
			New_Rs.rdoColumns.Item("Tip_Std_Ps").Value = Master_Rs.rdoColumns.Item("Tip_Std_Ps").Value
			New_Rs.rdoColumns.Item("UL_Safety").Value = Master_Rs.rdoColumns.Item("UL_Safety").Value
			New_Rs.rdoColumns.Item("Carr_Parts_l").Value = Master_Rs.rdoColumns.Item("Carr_Parts_l").Value
			New_Rs.rdoColumns.Item("Carr_Parts_w").Value = Master_Rs.rdoColumns.Item("Carr_Parts_w").Value
			
			' Update commits the row built by AddNew. Any error it raises is left in Err for the
			' check after MoveNext.
			New_Rs.Update()
			Master_Rs.MoveNext()
			If Err.Number <> 0 Then
				ErrArgCnt = 0
				DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				cpy_Col = False
				Exit Do
			End If
		Loop 
		
		New_Rs.Close()
		Master_Rs.Close()
		CopyTB_LB_UL_INF = cpy_Col
	End Function
	
	''' <summary>
	''' Copies TB_TK_ADPAD_CON rows, which hold only Group_number and Sensor_number besides the
	''' machine name.
	''' </summary>
	Function CopyTB_TK_ADPAD_CON(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		On Error Resume Next
		Dim cpy_Col As Boolean
		cpy_Col = True
		Dim Master_Rs As RDO.rdoResultset
		Dim sSQL As String
		Dim New_Rs As RDO.rdoResultset
		Dim table_name As String
		Dim column_name As String
		Dim i_rdc As Integer
		
		table_name = "TB_TK_ADPAD_CON"
		column_name = "Mac_name"
		
		sSQL = "select * from " & table_name & " where " & column_name & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		Master_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			cpy_Col = False
			CopyTB_TK_ADPAD_CON = cpy_Col
			Exit Function
		End If
		
		' With no rows for the source name, the function closes the source resultset and reports
		' success.
		If Master_Rs.EOF = True Then
			Master_Rs.Close()
			cpy_Col = True
			CopyTB_TK_ADPAD_CON = cpy_Col
			Exit Function
		End If
		
		sSQL = "select * from " & table_name
		New_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			Master_Rs.Close()
			cpy_Col = False
			CopyTB_TK_ADPAD_CON = cpy_Col
			Exit Function
		End If

		Err.Clear()
		Do Until Master_Rs.EOF
			New_Rs.AddNew()
			New_Rs.rdoColumns.Item("mac_name").Value = Trim(i_to_mcnk)
			' Group_number and Sensor_number are copied unchanged, so pairings between groups and
			' sensors carry over to the target machine as they were.
			New_Rs.rdoColumns.Item("Group_number").Value = Master_Rs.rdoColumns.Item("Group_number").Value
			New_Rs.rdoColumns.Item("Sensor_number").Value = Master_Rs.rdoColumns.Item("Sensor_number").Value
			
			New_Rs.Update()
			Master_Rs.MoveNext()
			' Err is not cleared inside the loop. Since any nonzero value ends the loop at once,
			' the check never sees an earlier row's error.
			If Err.Number <> 0 Then
				ErrArgCnt = 0
				DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				cpy_Col = False
				Exit Do
			End If
		Loop 
		
		New_Rs.Close()
		Master_Rs.Close()
		CopyTB_TK_ADPAD_CON = cpy_Col
	End Function
	
	''' <summary>
	''' Copies TB_TK_GROUP_INF rows: Group_name, Pad_number and Ad_limit_x.
	''' </summary>
	Function CopyTB_TK_GROUP_INF(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		On Error Resume Next
		Dim cpy_Col As Boolean
		cpy_Col = True
		Dim Master_Rs As RDO.rdoResultset
		Dim sSQL As String
		Dim New_Rs As RDO.rdoResultset
		Dim table_name As String
		Dim column_name As String
		Dim i_rdc As Integer
		
		table_name = "TB_TK_GROUP_INF"
		column_name = "Mac_name"
		
		sSQL = "select * from " & table_name & " where " & column_name & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		Master_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			cpy_Col = False
			CopyTB_TK_GROUP_INF = cpy_Col
			Exit Function
		End If
		
		If Master_Rs.EOF = True Then
			Master_Rs.Close()
			cpy_Col = True
			CopyTB_TK_GROUP_INF = cpy_Col
			Exit Function
		End If
		
		' Opening the unfiltered table keeps the insert path identical across all these functions.
		sSQL = "select * from " & table_name
		New_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			Master_Rs.Close()
			cpy_Col = False
			CopyTB_TK_GROUP_INF = cpy_Col
			Exit Function
		End If

		Err.Clear()
		Do Until Master_Rs.EOF
			New_Rs.AddNew()
			New_Rs.rdoColumns.Item("mac_name").Value = Trim(i_to_mcnk)
			' Each source group becomes one new row, for example two groups for the source machine
			' give two rows under the target.
			New_Rs.rdoColumns.Item("Group_name").Value = Master_Rs.rdoColumns.Item("Group_name").Value
			New_Rs.rdoColumns.Item("Pad_number").Value = Master_Rs.rdoColumns.Item("Pad_number").Value
			New_Rs.rdoColumns.Item("Ad_limit_x").Value = Master_Rs.rdoColumns.Item("Ad_limit_x").Value
			
			New_Rs.Update()
			Master_Rs.MoveNext()
			If Err.Number <> 0 Then
				ErrArgCnt = 0
				DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				cpy_Col = False
				Exit Do
			End If
		Loop 
		
		' The target resultset is closed first, then the source, in the same order as in the other
		' functions.
		New_Rs.Close()
		Master_Rs.Close()
		CopyTB_TK_GROUP_INF = cpy_Col
	End Function
	
	''' <summary>
	''' Copies TB_TK_SENSOR_INF rows with each sensor's number, size and position values.
	''' </summary>
	Function CopyTB_TK_SENSOR_INF(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		On Error Resume Next
		Dim cpy_Col As Boolean
		cpy_Col = True
		Dim Master_Rs As RDO.rdoResultset
		Dim sSQL As String
		Dim New_Rs As RDO.rdoResultset
		Dim table_name As String
		Dim column_name As String
		Dim i_rdc As Integer
		
		table_name = "TB_TK_SENSOR_INF"
		column_name = "Mac_name"
		
		sSQL = "select * from " & table_name & " where " & column_name & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		Master_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			cpy_Col = False
			CopyTB_TK_SENSOR_INF = cpy_Col
			Exit Function
		End If
		
		' The empty-source return happens before any locked resultset exists, so only the source
		' resultset needs closing.
		If Master_Rs.EOF = True Then
			Master_Rs.Close()
			cpy_Col = True
			CopyTB_TK_SENSOR_INF = cpy_Col
			Exit Function
		End If
		
		sSQL = "select * from " & table_name
		New_Rs = MasinfDB.OpenResultset(sSQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			i_rdc = 32000
			DspErrMsg(i_rdc, ErrArgCnt, ErrArgTbl)
			Master_Rs.Close()
			cpy_Col = False
			CopyTB_TK_SENSOR_INF = cpy_Col
			Exit Function
		End If

		Err.Clear()
		Do Until Master_Rs.EOF
			New_Rs.AddNew()
			New_Rs.rdoColumns.Item("mac_name").Value = Trim(i_to_mcnk)
			' Sensor_number, the two Size values and the two Position values are copied unchanged,
			' so each sensor keeps its geometry under the target machine.
			New_Rs.rdoColumns.Item("Sensor_number").Value = Master_Rs.rdoColumns.Item("Sensor_number").Value
			New_Rs.rdoColumns.Item("Size_x").Value = Master_Rs.rdoColumns.Item("Size_x").Value
			New_Rs.rdoColumns.Item("Size_y").Value = Master_Rs.rdoColumns.Item("Size_y").Value
			New_Rs.rdoColumns.Item("Position_x").Value = Master_Rs.rdoColumns.Item("Position_x").Value
			New_Rs.rdoColumns.Item("Position_y").Value = Master_Rs.rdoColumns.Item("Position_y").Value
			
			' Update stores the row, then MoveNext advances the source. An error from either one
			' ends the loop at the check below.
			New_Rs.Update()
			Master_Rs.MoveNext()
			If Err.Number <> 0 Then
				ErrArgCnt = 0
				DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				cpy_Col = False
				Exit Do
			End If
		Loop 
		
		New_Rs.Close()
		Master_Rs.Close()
		' True means every source row was appended, or that there was none, and False means an
		' open failed or the copy stopped partway.
		CopyTB_TK_SENSOR_INF = cpy_Col
	End Function
End Class
