' Writes rows of TB_MACHINE_OPTION for one machine name through an RDO resultset opened on
' MasinfDB, with i_mode choosing the work. Mode 300 inserts or updates the row for a name and
' kind, copying values from gl_CLPChkCmb into Mcode_1 to Mcode_8. Mode 500 deletes every row for
' the name, and mode 200 opens the whole table and writes nothing. The query is built first, then
' checked through the engine's first rdoError; after that the branch runs and Err decides the
' result. True means the resultset opened and the chosen work raised no error.
Option Strict Off
Option Explicit On
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
	'==================================================================================
	'   Descriotion : TB_MACHINE_OPTIONÇÇà∏ÅÀçXêV
	'----------------------------------------------------------------------------------
	'   Parameter   : ≈ºâ∫ócégóp
	'   Return      : True  - ê≥èÌèIóπ
	'               : False - à ä¶çÄÇÕÉGÉâÅ[
	'----------------------------------------------------------------------------------
	'   Comment     : i_mode
	'==================================================================================
	Public Function UpdateTB_MACHINE_OPTION(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_kind As Short) As Boolean
		' No error raises here, so the rdoErrors check after opening the resultset and the Err
		' check at the end are the failure tests.
		On Error Resume Next
		
		Dim sql_str As String
		Dim TBL_name As String
		Dim ITEM_name As String
		Dim UpdateTB_MACHINE_OPTION_rs As RDO.rdoResultset
		
		' Starts as False so that every early exit reports failure.
		UpdateTB_MACHINE_OPTION = False
		
		TBL_name = "TB_MACHINE_OPTION"
		ITEM_name = "Mac_name"
		
		If i_mode = 200 Then
			sql_str = "select * from " & TBL_name
		Else
			' Every mode except 200 starts from this name filter, and mode 500 deletes on it.
			' Single quotes are doubled, so a name like AB'C becomes 'AB''C' in the SQL. Appending
			' a space before Trim leaves the same trimmed name.
			sql_str = "select * from " & TBL_name & _
					  " where " & ITEM_name & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
		End If
		
		'   SQLWORK
		'   ï°çáone_to_manyÇµÇΩè⁄ç◊ï\é¶
		If i_mode = 300 Then
			' Mode 300 filters on both name and kind, so EOF below means no row for this pair
			' exists yet.
			sql_str = "select * from TB_MACHINE_OPTION " & _
					  "where Mac_name = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "'" & _
					  " AND " & _
					  "Kind" & " = " & MyVal(i_kind)
			
		End If
		
		' The resultset is opened dynamic and with locking so that AddNew, Edit and Delete can
		' write through it.
		UpdateTB_MACHINE_OPTION_rs = MasinfDB.OpenResultset(sql_str, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		
		'   SQLWORK
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			' Any SQLRetcode other than 0 or 1 on the engine's first error shows its text and
			' returns False.
			MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
			UpdateTB_MACHINE_OPTION_rs.Close()
			UpdateTB_MACHINE_OPTION = False
			Exit Function
		End If
		' Clears errors left from opening so that the final Err test reflects only the write
		' steps.
		Err.Clear()
		
		' Mode 200 writes nothing and succeeds if the open did.
		If i_mode = 200 Then
		ElseIf i_mode = 300 Then
			'   SQLWORK
			'   TB_MACHINE_OPTIONÇ…ÇªÇÃëºÇÃè⁄ç◊Çìoò^Ç∑ÇÈ
			If UpdateTB_MACHINE_OPTION_rs.EOF Then
				' A new row gets the trimmed name, the kind, a zero Excuse_flag, and zero sizes
				' and positions.
				UpdateTB_MACHINE_OPTION_rs.AddNew()
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("mac_name").Value = Trim(i_mcnk)
				
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Kind").Value = MyVal(i_kind)
				
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Excuse_flag").Value = 0
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Size_x").Value = 0.0
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Size_y").Value = 0.0
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Position_x").Value = 0.0
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Position_y").Value = 0.0
				
				'   SQLWORK
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_1").Value = MyVal(gl_CLPChkCmb(0))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_2").Value = MyVal(gl_CLPChkCmb(1))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_3").Value = MyVal(gl_CLPChkCmb(2))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_4").Value = MyVal(gl_CLPChkCmb(3))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_5").Value = MyVal(gl_CLPChkCmb(4))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_6").Value = MyVal(gl_CLPChkCmb(5))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_7").Value = MyVal(gl_CLPChkCmb(6))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_8").Value = MyVal(gl_CLPChkCmb(7))
				' Only indexes 0 to 7 of gl_CLPChkCmb are used. The ninth and tenth codes start at
				' zero on insert and are left as they are on edit.
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_9").Value = 0
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_10").Value = 0
				
			Else
				' Editing keeps the row's other columns and overwrites only Mcode_1 to Mcode_8.
				UpdateTB_MACHINE_OPTION_rs.Edit()
				
				'   SQLWORK
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_1").Value = MyVal(gl_CLPChkCmb(0))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_2").Value = MyVal(gl_CLPChkCmb(1))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_3").Value = MyVal(gl_CLPChkCmb(2))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_4").Value = MyVal(gl_CLPChkCmb(3))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_5").Value = MyVal(gl_CLPChkCmb(4))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_6").Value = MyVal(gl_CLPChkCmb(5))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_7").Value = MyVal(gl_CLPChkCmb(6))
				UpdateTB_MACHINE_OPTION_rs.rdoColumns("Mcode_8").Value = MyVal(gl_CLPChkCmb(7))
			End If
			
			' A single Update commits either the new row or the edit.
			UpdateTB_MACHINE_OPTION_rs.Update()
			
			'   SQLWORK
		ElseIf i_mode = 500 Then
			' Deletes each row under the name filter in turn, moving past each deleted row until
			' EOF.
			While Not UpdateTB_MACHINE_OPTION_rs.EOF
				UpdateTB_MACHINE_OPTION_rs.Delete()
				UpdateTB_MACHINE_OPTION_rs.MoveNext()
			End While
			
		End If
		
		' Any error in the branch closes the resultset and leaves the result False.
		If Err.Number <> 0 Then
			UpdateTB_MACHINE_OPTION_rs.Close()
			Exit Function
		End If
		UpdateTB_MACHINE_OPTION_rs.Close()
		UpdateTB_MACHINE_OPTION = True
		
	End Function
End Class
