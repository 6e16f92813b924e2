Option Explicit On

Friend Module UpgradeSupport
	
	''' <summary>
	''' Shared engine whose error collection CreGrid1 checks after each query.
	''' </summary>
	Friend RDOrdoEngine_definst As RDO.rdoEngine = New RDO.rdoEngineClass
	
	''' <summary>
	''' Opens i_sql on i_db as a query whose ? markers take i_vals in order.
	''' </summary>
	Friend Function OpenQuery(ByVal i_db As RDO.rdoConnection, ByVal i_sql As String, ByVal i_type As RDO.ResultsetTypeConstants, ByVal i_lock As RDO.LockTypeConstants, ByVal ParamArray i_vals() As Object) As RDO.rdoResultset
		Dim qy As RDO.rdoQuery = i_db.CreateQuery("", i_sql)
		For i As Integer = 0 To UBound(i_vals)
			qy.rdoParameters(i).Value = i_vals(i)
		Next
		OpenQuery = qy.OpenResultset(i_type, i_lock)
	End Function
	
End Module
