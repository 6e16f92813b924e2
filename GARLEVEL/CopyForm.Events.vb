' Lets the user copy an existing machine's setup to a new machine name. Load sets the captions,
' centres the form and raises FormLoadFlg, so the first Activated fills McnkLst from TB_MACMT. The
' OK handler checks the new name, copies the source machine's files under ParentComputerRoot\DATA,
' and then calls CopyProc. BtnStatus tells the caller the outcome: it is True only when OK
' finishes every step. Errors go through DspErrMsg, using the shared ErrArgCnt/ErrArgTbl pair, and
' are never raised. CopyWSHOT copies one table's rows from one machine key to another.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class CopyForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Copies every TB_WSHOT row of i_from_mcnk to i_to_mcnk. Returns False when a resultset
	''' fails to open or a row cannot be inserted; a source machine with no rows returns True.
	''' </summary>
	Public Function CopyWSHOT(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean
		
		' Errors never throw here. Open failures are found through rdoErrors(0).SQLRetcode, where
		' 0 and 1 (success and success-with-info) are accepted, and insert failures through
		' Err.Number.
		On Error Resume Next
		
		CopyWSHOT = True
		
		Dim ls_sql As String
		
		Dim lw_RS1 As RDO.rdoResultset
		Dim lw_RS2 As RDO.rdoResultset
		
		Dim ls_tbl As String
		Dim ls_key As String
		
		ls_tbl = "TB_WSHOT"
		
		ls_key = "WSTmcnk"
		
		' Single quotes are doubled so that the key stays a literal, e.g. a key of A'B is sent as
		' 'A''B'.
		ls_sql = "select * from " & ls_tbl & " where " & ls_key & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
		lw_RS1 = masInfDB.OpenResultset(ls_sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			CopyWSHOT = False
			Exit Function
		End If
		' When the source has no rows, the insert resultset is never opened.
		If lw_RS1.EOF = True Then
			lw_RS1.Close()
			CopyWSHOT = True
			Exit Function
		End If
		
		' The whole table is opened as a dynamic, locked set only so that AddNew can be used; no
		' rows are read from it.
		ls_sql = "select * from " & ls_tbl
		lw_RS2 = masInfDB.OpenResultset(ls_sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			lw_RS1.Close()
			CopyWSHOT = False
			Exit Function
		End If
		
		' Each source row becomes one new row under the trimmed target key, with every other
		' listed column copied unchanged.
		Do Until lw_RS1.EOF
			' Clearing first means the check after Update sees only errors from this row's AddNew,
			' assignments and Update, not ones already ignored earlier.
			Err.Clear()
			lw_RS2.AddNew()
			lw_RS2.rdoColumns("WSTmcnk").Value = Trim(i_to_mcnk)
			lw_RS2.rdoColumns("WSTwnok").Value = lw_RS1.rdoColumns("WSTwnok").Value
			lw_RS2.rdoColumns("WSTszxx").Value = lw_RS1.rdoColumns("WSTszxx").Value
			lw_RS2.rdoColumns("WSTszyx").Value = lw_RS1.rdoColumns("WSTszyx").Value
			lw_RS2.rdoColumns("WSTpsxx").Value = lw_RS1.rdoColumns("WSTpsxx").Value
			lw_RS2.rdoColumns("WSTpsyx").Value = lw_RS1.rdoColumns("WSTpsyx").Value
			lw_RS2.rdoColumns("WSTdtix").Value = lw_RS1.rdoColumns("WSTdtix").Value
			lw_RS2.rdoColumns("WSTsmcx").Value = lw_RS1.rdoColumns("WSTsmcx").Value
			lw_RS2.rdoColumns("WSTemcx").Value = lw_RS1.rdoColumns("WSTemcx").Value
			lw_RS2.rdoColumns("WSTdpxx").Value = lw_RS1.rdoColumns("WSTdpxx").Value
			lw_RS2.rdoColumns("WSTdpyx").Value = lw_RS1.rdoColumns("WSTdpyx").Value
			lw_RS2.rdoColumns("WSTdexx").Value = lw_RS1.rdoColumns("WSTdexx").Value
			lw_RS2.rdoColumns("WSTdeyx").Value = lw_RS1.rdoColumns("WSTdeyx").Value
			lw_RS2.rdoColumns("Open_Direction").Value = lw_RS1.rdoColumns("Open_Direction").Value
			
			lw_RS2.Update()
			' Rows added in earlier passes are not removed when a later row fails.
			If Err.Number <> 0 Then
				ErrArgCnt = 0
				DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				lw_RS2.CancelUpdate()
				lw_RS2.Close()
				lw_RS1.Close()
				CopyWSHOT = False
				Exit Function
			End If
			
			lw_RS1.MoveNext()
		Loop 
		
		lw_RS2.Close()
		lw_RS1.Close()
		
	End Function
	''' <summary>
	''' Loads all machine keys, sorted, into McnkLst through the shared MacmtRS. If the open fails,
	''' the list is left untouched rather than cleared.
	''' </summary>
	Public Sub CreMcnkLst()
		
		On Error Resume Next
		
		Dim ls_sql As String
		Dim ls_data As String
		
		ls_sql = "select MACmcnk" & " from TB_MACMT" & " order by MACmcnk"
		
		MacmtRS = masInfDB.OpenResultset(ls_sql, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			Exit Sub
		End If
		
		McnkLst.Items.Clear()
		
		Do Until MacmtRS.EOF = True
			ls_data = Trim(MacmtRS.rdoColumns("MACmcnk").Value & Space(1))
			McnkLst.Items.Add((ls_data))
			MacmtRS.MoveNext()
		Loop 
		
		MacmtRS.Close()
		
	End Sub
	''' <summary>
	''' BtnStatus False tells the caller that nothing was copied.
	''' </summary>
	Private Sub CancelBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelBtn.Click
		BtnStatus = False
		Me.Close()
	End Sub
	
	Private Sub CopyToMcnkTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CopyToMcnkTxt.Enter
		EventGotFocus(CopyToMcnkTxt, (2))
	End Sub
	
	''' <summary>
	''' Every typed character is uppercased before EventKeyPress sees it. If that routine sets
	''' KeyAscii to 0, the key is marked handled and dropped.
	''' </summary>
	Private Sub CopyToMcnkTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles CopyToMcnkTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = Asc(UCase(Chr(KeyAscii)))
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Activated fires on every activation, so the flag set in Load limits the list build to the
	''' first one.
	''' </summary>
	Private Sub CopyForm_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		If FormLoadFlg = True Then
			Call CreMcnkLst()
			FormLoadFlg = False
		End If
	End Sub
	
	Private Sub CopyForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Call SetCaptions()
		
		Call gs_FormFloat(Me)
		
		' The twips conversions cancel out, so the result is (screen − form) / 2. For example, a
		' 1080-pixel screen and a 400-pixel form give a Top of 340.
		Me.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2)
		Me.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2)
		
		BtnStatus = False
		
		FormLoadFlg = True
		
		CopyToMcnkTxt.Text = ""
		
	End Sub
	
	Public Sub SetCaptions()
		Call SetUpFontName((Me), MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		Me.Text = MyLoadResString(hLib, 500)
		Label1.Text = MyLoadResString(hLib, 501)
		OkBtn.Text = MyLoadResString(hLib, 1)
		CancelBtn.Text = MyLoadResString(hLib, 2)
	End Sub
	
	Private Sub OkBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OkBtn.Click
		
		Dim lb_ret As Boolean
		Dim ls_fnam_from As String
		Dim ls_fnam_to As String
		
		' The checks run in order: empty, then invalid characters, then a duplicate name via
		' AddForm.ChkDuplicated. Each failure refocuses the box and stops before any file is
		' touched.
		If Trim(CopyToMcnkTxt.Text) = "" Then
			ErrArgCnt = 0
			DspErrMsg(30073, ErrArgCnt, ErrArgTbl)
			Call MySetFocus(CopyToMcnkTxt)
			Exit Sub
		ElseIf Not ChkValidChr_2(CopyToMcnkTxt.Text) Then 
			ErrArgCnt = 1
			ErrArgTbl(0) = CopyToMcnkTxt.Text
			DspErrMsg(30074, ErrArgCnt, ErrArgTbl)
			Call MySetFocus(CopyToMcnkTxt)
			Exit Sub
		ElseIf AddForm.ChkDuplicated((CopyToMcnkTxt.Text)) Then 
			ErrArgCnt = 0
			DspErrMsg(30076, ErrArgCnt, ErrArgTbl)
			Call MySetFocus(CopyToMcnkTxt)
			Exit Sub
		End If
		
		'P.WAIT
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		
		' The .mjc, .ijp and TIME-PARA .ini files are optional. Each is copied only when Dir finds
		' the source, and a missing one is skipped without a message.
		ls_fnam_from = ParentComputerRoot & "DATA\MJC\" & Trim(SelectMcnk) & ".mjc"
		ls_fnam_to = ParentComputerRoot & "DATA\MJC\" & Trim(CopyToMcnkTxt.Text) & ".mjc"
		
		If Trim(Dir(ls_fnam_from, FileAttribute.Normal)) = "" Then
		Else 
			FileCopy(ls_fnam_from, ls_fnam_to)
		End If
		
		ls_fnam_from = ParentComputerRoot & "DATA\IJP\" & Trim(SelectMcnk) & ".ijp"
		ls_fnam_to = ParentComputerRoot & "DATA\IJP\" & Trim(CopyToMcnkTxt.Text) & ".ijp"
		
		If Trim(Dir(ls_fnam_from, FileAttribute.Normal)) = "" Then
		Else 
			FileCopy(ls_fnam_from, ls_fnam_to)
		End If
		
		ls_fnam_from = ParentComputerRoot & "DATA\TIME-PARA\" & Trim(SelectMcnk) & ".ini"
		ls_fnam_to = ParentComputerRoot & "DATA\TIME-PARA\" & Trim(CopyToMcnkTxt.Text) & ".ini"
		
		If Trim(Dir(ls_fnam_from, FileAttribute.Normal)) = "" Then
		Else 
			FileCopy(ls_fnam_from, ls_fnam_to)
		End If
		
		' For machine kinds 205, 207 and 208, the .def, .tim and .vpl files are required. The
		' first one missing shows message 31002 with its path and closes the form with BtnStatus
		' False. Files copied before that point stay at the target.
		If SelectMcnKind = 205 Or SelectMcnKind = 207 Or SelectMcnKind = 208 Then
			ls_fnam_from = ParentComputerRoot & "DATA\OTHMCN\VL\" & Trim(SelectMcnk) & ".def"
			ls_fnam_to = ParentComputerRoot & "DATA\OTHMCN\VL\" & Trim(CopyToMcnkTxt.Text) & ".def"
			
			If Trim(Dir(ls_fnam_from, FileAttribute.Normal)) = "" Then
				ErrArgCnt = 1
				ErrArgTbl(0) = ls_fnam_from
				DspErrMsg((31002), ErrArgCnt, ErrArgTbl)
				BtnStatus = False
				Me.Close()
				Exit Sub
			Else 
				FileCopy(ls_fnam_from, ls_fnam_to)
			End If
			
			ls_fnam_from = ParentComputerRoot & "DATA\OTHMCN\VL\" & Trim(SelectMcnk) & ".tim"
			ls_fnam_to = ParentComputerRoot & "DATA\OTHMCN\VL\" & Trim(CopyToMcnkTxt.Text) & ".tim"
			
			If Trim(Dir(ls_fnam_from, FileAttribute.Normal)) = "" Then
				ErrArgCnt = 1
				ErrArgTbl(0) = ls_fnam_from
				DspErrMsg((31002), ErrArgCnt, ErrArgTbl)
				BtnStatus = False
				Me.Close()
				Exit Sub
			Else 
				FileCopy(ls_fnam_from, ls_fnam_to)
			End If
			
			ls_fnam_from = ParentComputerRoot & "DATA\OTHMCN\VL\" & Trim(SelectMcnk) & ".vpl"
			ls_fnam_to = ParentComputerRoot & "DATA\OTHMCN\VL\" & Trim(CopyToMcnkTxt.Text) & ".vpl"
			
			If Trim(Dir(ls_fnam_from, FileAttribute.Normal)) = "" Then
				ErrArgCnt = 1
				ErrArgTbl(0) = ls_fnam_from
				DspErrMsg((31002), ErrArgCnt, ErrArgTbl)
				BtnStatus = False
				Me.Close()
				Exit Sub
			Else 
				FileCopy(ls_fnam_from, ls_fnam_to)
			End If
		End If
		
		' The database copy runs only after every file step has passed. The name is passed as
		' typed, while the file names above use the trimmed text.
		lb_ret = CopyProc(SelectMcnk, (CopyToMcnkTxt.Text))
		If lb_ret = False Then
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			BtnStatus = False
			Me.Close()
			Exit Sub
		End If
		
		'P.WAIT
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		
		' This is the only path that sets BtnStatus True.
		BtnStatus = True
		Me.Close()
		
	End Sub
End Class
