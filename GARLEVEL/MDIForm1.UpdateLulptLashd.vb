' Loads rows of TB_LULPT or TB_LASHD that match a key into a form-level RDO resultset opened
' dynamic with concurrency locking on the Masinfdb connection, then acts on them according to a
' mode code. Mode 300 overwrites each matched row's columns with values taken from gl_ variables,
' each passed through MyVal, so those variables must be filled before the call; mode 500 deletes
' every matched row; mode 200 selects the whole table and changes nothing. The two TB_LASHD
' functions share LashdRS and write overlapping columns: both set LASovpxx and LASovpyx, while
' only UpdateLASHDOVS sets the LAShole columns. Because On Error Resume Next is active, a failing
' Edit, Update or Delete does not stop the loop or change the True result.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Returns False only when the open reports a return code other than 0 or 1; otherwise it
	''' reaches the end and returns True, including for modes other than 200, 300 and 500, which
	''' open the filtered rows and do nothing.
	''' </summary>
	Function UpdateLULPT(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		On Error Resume Next
		
		Dim sql, tblname, fldname As String
		UpdateLULPT = False
		tblname = "TB_LULPT"
		fldname = "LULmcnk"
		If i_mode = 200 Then
			sql = "select * from " & tblname
		Else
			' Appending a space before trimming turns a Nothing key into an empty string, and
			' doubling single quotes keeps the key a valid SQL literal, e.g. "AB'C " becomes
			' 'AB''C'.
			sql = "select * from " & tblname & " where " & fldname & " = '" & Replace(VB.Trim(i_mcnk & Space(1)), "'", "''") & "'"
		End If
		' LulptRS is replaced on every call, so whatever resultset it held before is no longer
		' referenced here.
		LulptRS = Masinfdb.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		' SQL return codes 0 and 1 both count as success; any other code shows the first error's
		' description and exits with False.
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			'general success
		Else
			MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
			UpdateLULPT = False
			Exit Function
		End If
		
		' Mode 200 deliberately leaves LulptRS open on the whole table with no row edited.
		If i_mode = 200 Then
			'user what to insert a new record
		ElseIf i_mode = 300 Then 
			'user what to amend the record
			If LulptRS.EOF Then
				' No matching row in amend mode is not an error; the function reports success
				' without writing anything.
				UpdateLULPT = True
				Exit Function
			End If
			' Every row sharing the key receives the same values, since the loop has no per-row
			' distinction.
			Do While Not LulptRS.EOF
				LulptRS.Edit() 
				' Each column is assigned the MyVal result of its matching global, in groups of
				' related column names.
				LulptRS.rdoColumns("LULbbtx").Value = MyVal(gl_LULbbtx)
				LulptRS.rdoColumns("LULm1cx").Value = MyVal(gl_LULm1cx)
				LulptRS.rdoColumns("LULm2cx").Value = MyVal(gl_LULm2cx)
				LulptRS.rdoColumns("LULm3cx").Value = MyVal(gl_LULm3cx)
				LulptRS.rdoColumns("LULm4cx").Value = MyVal(gl_LULm4cx)
				LulptRS.rdoColumns("LULm5cx").Value = MyVal(gl_LULm5cx)
				LulptRS.rdoColumns("LULm6cx").Value = MyVal(gl_LULm6cx)
				LulptRS.rdoColumns("LULm7cx").Value = MyVal(gl_LULm7cx)
				LulptRS.rdoColumns("LULm8cx").Value = MyVal(gl_LULm8cx)
				LulptRS.rdoColumns("LULm9cx").Value = MyVal(gl_LULm9cx)
				LulptRS.rdoColumns("LULmacx").Value = MyVal(gl_LULmacx)

				LulptRS.rdoColumns("LULm2nx").Value = MyVal(gl_LULm2nx)
				LulptRS.rdoColumns("LULm3nx").Value = MyVal(gl_LULm3nx)
				LulptRS.rdoColumns("LULm4nx").Value = MyVal(gl_LULm4nx)
				LulptRS.rdoColumns("LULm5nx").Value = MyVal(gl_LULm5nx)
				LulptRS.rdoColumns("LULm6nx").Value = MyVal(gl_LULm6nx)
				LulptRS.rdoColumns("LULm7nx").Value = MyVal(gl_LULm7nx)
				LulptRS.rdoColumns("LULm8nx").Value = MyVal(gl_LULm8nx)
				LulptRS.rdoColumns("LULm9nx").Value = MyVal(gl_LULm9nx)
				LulptRS.rdoColumns("LULmanx").Value = MyVal(gl_LULmanx)

				LulptRS.rdoColumns("LULm2xx").Value = MyVal(gl_LULm2xx)
				LulptRS.rdoColumns("LULm3xx").Value = MyVal(gl_LULm3xx)
				LulptRS.rdoColumns("LULm4xx").Value = MyVal(gl_LULm4xx)
				LulptRS.rdoColumns("LULm5xx").Value = MyVal(gl_LULm5xx)
				LulptRS.rdoColumns("LULm6xx").Value = MyVal(gl_LULm6xx)
				LulptRS.rdoColumns("LULm7xx").Value = MyVal(gl_LULm7xx)
				LulptRS.rdoColumns("LULm8xx").Value = MyVal(gl_LULm8xx)
				LulptRS.rdoColumns("LULm9xx").Value = MyVal(gl_LULm9xx)
				LulptRS.rdoColumns("LULmaxx").Value = MyVal(gl_LULmaxx)

				LulptRS.rdoColumns("LULrm1x").Value = MyVal(gl_LULrm1x)
				LulptRS.rdoColumns("LULrm2x").Value = MyVal(gl_LULrm2x)
				LulptRS.rdoColumns("LULrm3x").Value = MyVal(gl_LULrm3x)
				LulptRS.rdoColumns("LULrm4x").Value = MyVal(gl_LULrm4x)
				LulptRS.rdoColumns("LULrm5x").Value = MyVal(gl_LULrm5x)

				LulptRS.rdoColumns("LULrn1x").Value = MyVal(gl_LULrn1x)
				LulptRS.rdoColumns("LULrn2x").Value = MyVal(gl_LULrn2x)
				LulptRS.rdoColumns("LULrn3x").Value = MyVal(gl_LULrn3x)
				LulptRS.rdoColumns("LULrn4x").Value = MyVal(gl_LULrn4x)
				LulptRS.rdoColumns("LULrn5x").Value = MyVal(gl_LULrn5x)
				
				LulptRS.rdoColumns("LULrx1x").Value = MyVal(gl_LULrx1x)
				LulptRS.rdoColumns("LULrx2x").Value = MyVal(gl_LULrx2x)
				LulptRS.rdoColumns("LULrx3x").Value = MyVal(gl_LULrx3x)
				LulptRS.rdoColumns("LULrx4x").Value = MyVal(gl_LULrx4x)
				LulptRS.rdoColumns("LULrx5x").Value = MyVal(gl_LULrx5x)

				' Update must come before MoveNext so the edit is committed to this row before the
				' cursor leaves it.
				LulptRS.Update() 
				LulptRS.MoveNext() 
			Loop 
		ElseIf i_mode = 500 Then 
			' Delete then MoveNext removes every row matching the key; an empty match deletes
			' nothing and still returns True.
			Do While Not LulptRS.EOF
				LulptRS.Delete()
				LulptRS.MoveNext()
			Loop
			
		End If
		
		' Reached after any mode, including an amend or delete whose individual row operations
		' raised errors that were skipped.
		UpdateLULPT = True
		
	End Function
	
	''' <summary>
	''' Touches only four TB_LASHD columns, so it can update the oval and hole positions of existing
	''' rows without overwriting the rest written by UpdateLASHD.
	''' </summary>
	Function UpdateLASHDOVS(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		On Error Resume Next
		
		Dim sql, tblname, fldname As String
		UpdateLASHDOVS = False
		tblname = "TB_LASHD"
		fldname = "LASmcnk"
		If i_mode = 200 Then
			sql = "select * from " & tblname
		Else
			' Same key handling as in the TB_LULPT function: trim, Nothing becomes empty, single
			' quotes doubled.
			sql = "select * from " & tblname & " where " & fldname & " = '" & Replace(VB.Trim(i_mcnk & Space(1)), "'", "''") & "'"
		End If
		' Shares LashdRS with UpdateLASHD; calling either replaces the resultset the other left
		' there.
		LashdRS = Masinfdb.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			'general success
		Else
			MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
			UpdateLASHDOVS = False
			Exit Function
		End If
		
		' Modes behave as in UpdateLULPT: 200 opens all rows without changes, 300 amends, 500
		' deletes.
		If i_mode = 200 Then
			'user what to insert a new record
		ElseIf i_mode = 300 Then 
			'user what to amend the record
			If LashdRS.EOF Then
				UpdateLASHDOVS = True
				Exit Function
			End If
			Do While Not LashdRS.EOF
				LashdRS.Edit() 
				' LASovpxx and LASovpyx are also written by UpdateLASHD from the same globals, so
				' both functions store identical values for them.
				LashdRS.rdoColumns("LASovpxx").Value = MyVal(gl_LASovpxx)
				LashdRS.rdoColumns("LASovpyx").Value = MyVal(gl_LASovpyx)
				
				LashdRS.rdoColumns("LASholeix").Value = MyVal(gl_LASholeix)
				LashdRS.rdoColumns("LASholeax").Value = MyVal(gl_LASholeax)
				
				' Commits the four columns of this row before moving on.
				LashdRS.Update() 
				LashdRS.MoveNext() 
			Loop 
		ElseIf i_mode = 500 Then 
			' Removes every TB_LASHD row for the key, the same rows UpdateLASHD would delete.
			Do While Not LashdRS.EOF
				LashdRS.Delete()
				LashdRS.MoveNext()
			Loop
			
		End If
		
		' Returns True after any mode whose resultset opened with an accepted return code.
		UpdateLASHDOVS = True
		
	End Function

	''' <summary>
	''' Full amend of TB_LASHD rows for a key; it writes every column UpdateLASHDOVS writes except
	''' LASholeix and LASholeax, which it leaves as they are.
	''' </summary>
	Function UpdateLASHD(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		On Error Resume Next
		
		Dim sql, tblname, fldname As String
		UpdateLASHD = False
		tblname = "TB_LASHD"
		fldname = "LASmcnk"
		If i_mode = 200 Then
			sql = "select * from " & tblname
		Else
			' Key is normalised exactly as in the other two functions.
			sql = "select * from " & tblname & " where " & fldname & " = '" & Replace(VB.Trim(i_mcnk & Space(1)), "'", "''") & "'"
		End If
		' Opening here replaces LashdRS, so a resultset left by UpdateLASHDOVS is no longer
		' referenced afterwards.
		LashdRS = Masinfdb.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			'general success
		Else
			MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
			UpdateLASHD = False
			Exit Function
		End If
		
		If i_mode = 200 Then
			'user what to insert a new record
		ElseIf i_mode = 300 Then 
			'user what to amend the record
			If LashdRS.EOF Then
				UpdateLASHD = True
				Exit Function
			End If
			' Each matched row is edited in place and given the same set of global values.
			Do While Not LashdRS.EOF
				LashdRS.Edit() 
				' Columns are grouped in pairs and sets; each is assigned MyVal of the global
				' named after it.
				LashdRS.rdoColumns("LASaxix").Value = MyVal(gl_LASaxix)
				LashdRS.rdoColumns("LASaxax").Value = MyVal(gl_LASaxax)
				
				LashdRS.rdoColumns("LASayix").Value = MyVal(gl_LASayix)
				LashdRS.rdoColumns("LASayax").Value = MyVal(gl_LASayax)
				
				LashdRS.rdoColumns("LASazix").Value = MyVal(gl_LASazix)
				LashdRS.rdoColumns("LASazax").Value = MyVal(gl_LASazax)
				
				LashdRS.rdoColumns("LASrf1x").Value = MyVal(gl_LASrf1x)
				LashdRS.rdoColumns("LASrf2x").Value = MyVal(gl_LASrf2x)
				LashdRS.rdoColumns("LASrf3x").Value = MyVal(gl_LASrf3x)
				LashdRS.rdoColumns("LASrf4x").Value = MyVal(gl_LASrf4x)
				
				LashdRS.rdoColumns("LASwnox").Value = MyVal(gl_LASwnox)
				LashdRS.rdoColumns("LASclcx").Value = MyVal(gl_LASclcx)
				LashdRS.rdoColumns("LASalcx").Value = MyVal(gl_LASalcx)
				LashdRS.rdoColumns("LASzacx").Value = MyVal(gl_LASzacx)
				LashdRS.rdoColumns("LASmcsx").Value = MyVal(gl_LASmcsx)
				LashdRS.rdoColumns("LASvrpx").Value = MyVal(gl_LASvrpx)
				LashdRS.rdoColumns("LASzatx").Value = MyVal(gl_LASzatx)
				LashdRS.rdoColumns("LAStbtypx").Value = MyVal(gl_LAStbtypx) 
				LashdRS.rdoColumns("LAShedx").Value = MyVal(gl_LAShedx) 
				
				LashdRS.rdoColumns("LASidux").Value = MyVal(gl_LASidux)
				LashdRS.rdoColumns("LASov3x").Value = MyVal(gl_LASov3x)
				LashdRS.rdoColumns("LASov6x").Value = MyVal(gl_LASov6x)
				
				LashdRS.rdoColumns("LASwhyx").Value = MyVal(gl_LASwhyx)
				LashdRS.rdoColumns("LASncfx").Value = MyVal(gl_LASncfx)
				LashdRS.rdoColumns("LASagsx").Value = MyVal(gl_LASagsx)

				'paper bladder
				LashdRS.rdoColumns("LASxpbp1xx").Value = MyVal(gl_LASxpbp1xx)
				' The four paper bladder values form two x and y pairs.
				LashdRS.rdoColumns("LASxpbp1yx").Value = MyVal(gl_LASxpbp1yx)
				LashdRS.rdoColumns("LASxpbp2xx").Value = MyVal(gl_LASxpbp2xx)
				LashdRS.rdoColumns("LASxpbp2yx").Value = MyVal(gl_LASxpbp2yx)

				'power head
				LashdRS.rdoColumns("LASph1xx").Value = MyVal(gl_LASph1xx)
				LashdRS.rdoColumns("LASph1yx").Value = MyVal(gl_LASph1yx)
				LashdRS.rdoColumns("LASph2xx").Value = MyVal(gl_LASph2xx)
				LashdRS.rdoColumns("LASph2yx").Value = MyVal(gl_LASph2yx)

				'oval hole
				LashdRS.rdoColumns("LASovpxx").Value = MyVal(gl_LASovpxx)
				' Same oval hole pair that UpdateLASHDOVS writes.
				LashdRS.rdoColumns("LASovpyx").Value = MyVal(gl_LASovpyx)

				'linear bearing
				LashdRS.rdoColumns("LASsbpx").Value = MyVal(gl_LASsbpx)
				
				' Update commits the row before MoveNext; skipping it would leave the row's edits
				' uncommitted.
				LashdRS.Update() 
				LashdRS.MoveNext() 
			Loop 
		ElseIf i_mode = 500 Then 
			' Delete mode removes each matched row in turn until EOF.
			Do While Not LashdRS.EOF
				LashdRS.Delete()
				LashdRS.MoveNext()
			Loop
			
		End If
		
		' Success is reported even when the amend loop ran over zero rows in modes other than 300.
		UpdateLASHD = True
		
	End Function
	
End Class
