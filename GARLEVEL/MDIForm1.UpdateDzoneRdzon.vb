' Stands in for the lost slice of MDIForm1 with UpdateDZONE, UpdateRDZON, UpdateREFMCN and UpdateDZoneRdzon.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' TB_DZONE rows of a machine, with the modes of the sibling Update* routines: 200 opens the whole
	''' table and changes nothing, 300 has no page values to write, 500 deletes the machine's rows.
	''' </summary>
	Function UpdateDZONE(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		UpdateDZONE = UpdateByMcnk(i_mode, MasinfDB, "TB_DZONE", "DZEmcnk", i_mcnk)
	End Function

	''' <summary>
	''' TB_RDZON rows of a machine, as UpdateDZONE.
	''' </summary>
	Function UpdateRDZON(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		UpdateRDZON = UpdateByMcnk(i_mode, MasinfDB, "TB_RDZON", "RDZmcnk", i_mcnk)
	End Function

	''' <summary>
	''' TB_REFMCN rows of a machine in the PRCMNG database, as UpdateDZONE. Like CopyREFMCN it opens
	''' and closes its own connection, so its delete is not part of the MasinfDB transaction.
	''' </summary>
	Function UpdateREFMCN(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		On Error Resume Next
		Dim PRCDB As RDO.rdoConnection
		UpdateREFMCN = False
		PRCDB = RDOrdoEngine_definst.rdoEnvironments(0).OpenConnection("", RDO.PromptConstants.rdDriverNoPrompt, True, "DSN=PRCMNG;" & SqlConnect)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			UpdateREFMCN = UpdateByMcnk(i_mode, PRCDB, "TB_REFMCN", "RMC_MachineName", i_mcnk)
			PRCDB.Close()
		Else
			MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
		End If
	End Function

	Private Function UpdateByMcnk(ByVal i_mode As Short, ByVal i_db As RDO.rdoConnection, ByVal i_tbl As String, ByVal i_col As String, ByVal i_mcnk As String) As Boolean
		On Error Resume Next
		Dim rs As RDO.rdoResultset
		UpdateByMcnk = False
		If i_mode = 200 Then
			rs = OpenLockRS("select * from " & i_tbl, i_db)
		Else
			rs = OpenLockRS("select * from " & i_tbl & " where " & i_col & " = ?", i_db, VB.Trim(i_mcnk & Space(1)))
		End If
		If rs Is Nothing Then Exit Function
		If i_mode = 500 Then DelRows(rs)
		rs.Close()
		UpdateByMcnk = True
	End Function

	''' <summary>
	''' After the turret form of the machine changed: the dead zones (TB_DZONE, TB_RDZON) kept under the
	''' turret form's name replace the machine's own, table by table, by way of CopyForm's copies.
	''' A table holding none for that turret form keeps the machine's rows.
	''' </summary>
	Function UpdateDZoneRdzon(ByRef i_mcnk As String, ByRef i_tfmx As String) As Boolean
		UpdateDZoneRdzon = False
		If HasRowsOf("TB_DZONE", "DZEmcnk", i_tfmx) Then
			If Not (UpdateDZONE(500, i_mcnk) AndAlso CopyForm.CopyDZONE(i_tfmx, i_mcnk)) Then Exit Function
		End If
		If HasRowsOf("TB_RDZON", "RDZmcnk", i_tfmx) Then
			If Not (UpdateRDZON(500, i_mcnk) AndAlso CopyForm.CopyRDZON(i_tfmx, i_mcnk)) Then Exit Function
		End If
		UpdateDZoneRdzon = True
	End Function

	Private Function HasRowsOf(ByVal i_tbl As String, ByVal i_col As String, ByVal i_key As String) As Boolean
		On Error Resume Next
		Dim rs As RDO.rdoResultset
		HasRowsOf = False
		If VB.Trim(i_key & "") = "" Then Exit Function
		rs = OpenQuery(MasinfDB, "select * from " & i_tbl & " where " & i_col & " = ?", RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly, VB.Trim(i_key))
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			HasRowsOf = Not rs.EOF
			rs.Close()
		End If
	End Function
End Class
