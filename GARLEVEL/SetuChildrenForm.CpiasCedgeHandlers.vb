' Handles input in two groups of indexed text-box arrays on this form, and loads TB_CEDGE rows
' into global arrays and then into one of those groups. Each array gets up to three handlers:
' KeyPress marks its group as touched and filters the key through EventKeyPress, TextChanged
' reformats the box through Input2Num, and Enter passes the box to EventGotFocus. GetCurDBCEDGE
' reads the rows for one machine kind and one lascrmk value in EGEenok order. It fills the gl_EGE*
' string arrays through SetDBToGlobalCEDGE and sets CedgeCnt. SetGlobalToGamenCEDGE reads CedgeCnt
' and those arrays, so it must run after a successful load.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class SetuChildrenForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' KeyPress handlers here all follow one pattern. The character goes to EventKeyPress as a
	''' numeric code, and the possibly changed code is written back to KeyChar, so any change
	''' EventKeyPress makes to Keycode reaches the text box.
	''' </summary>
	Private Sub PASGspsxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASGspsxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = PASGspsxTxt.GetIndex(eventSender)
		' The touched flag is set before the key is filtered, so even a key that EventKeyPress
		' rejects marks the CPIAS group as changed.
		TB_CPIAS_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		' A code of 0 means the key was rejected; marking the event handled stops the control from
		' inserting the NUL character.
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Every change to the text reformats the box through Input2Num. The integer and decimal counts
	''' passed differ per array and must stay in step with how the same field is formatted when it
	''' is loaded.
	''' </summary>
	Private Sub PASOfstxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASOfstxTxt.TextChanged
		Dim Index As Short = PASOfstxTxt.GetIndex(eventSender)
		Input2Num(PASOfstxTxt(Index), 1, gl_keta, 0)
	End Sub

	''' <summary>
	''' Enter handlers in both groups pass mode 2 to EventGotFocus, so every box here gets the same
	''' focus behaviour.
	''' </summary>
	Private Sub PASOfstxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASOfstxTxt.Enter
		Dim Index As Short = PASOfstxTxt.GetIndex(eventSender)
		EventGotFocus(PASOfstxTxt(Index), 2)
	End Sub

	Private Sub PASOfstxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASOfstxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = PASOfstxTxt.GetIndex(eventSender)
		' Offset boxes belong to the CPIAS group, so edits here set the same flag as the other
		' PAS* arrays.
		TB_CPIAS_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' The output field allows four integer digits and no decimals, the same counts used for
	''' EGEOutxTxt.
	''' </summary>
	Private Sub PASOutxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASOutxTxt.TextChanged
		Dim Index As Short = PASOutxTxt.GetIndex(eventSender)
		Input2Num(PASOutxTxt(Index), 4, 0, 0)
	End Sub

	Private Sub PASOutxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASOutxTxt.Enter
		Dim Index As Short = PASOutxTxt.GetIndex(eventSender)
		EventGotFocus(PASOutxTxt(Index), 2)
	End Sub

	Private Sub PASOutxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASOutxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = PASOutxTxt.GetIndex(eventSender)
		TB_CPIAS_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Uses two integer digits with the shared gl_keta decimal count, unlike PASSttmxTxt, which
	''' uses one integer digit with gl_keta.
	''' </summary>
	Private Sub PASPatmxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASPatmxTxt.TextChanged
		Dim Index As Short = PASPatmxTxt.GetIndex(eventSender)
		Input2Num(PASPatmxTxt(Index), 2, gl_keta, 0)
	End Sub

	Private Sub PASPatmxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASPatmxTxt.Enter
		Dim Index As Short = PASPatmxTxt.GetIndex(eventSender)
		EventGotFocus(PASPatmxTxt(Index), 2)
	End Sub

	Private Sub PASPatmxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASPatmxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = PASPatmxTxt.GetIndex(eventSender)
		TB_CPIAS_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Three integer digits and no decimals.
	''' </summary>
	Private Sub PASPltpxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASPltpxTxt.TextChanged
		Dim Index As Short = PASPltpxTxt.GetIndex(eventSender)
		Input2Num(PASPltpxTxt(Index), 3, 0, 0)
	End Sub

	Private Sub PASPltpxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASPltpxTxt.Enter
		Dim Index As Short = PASPltpxTxt.GetIndex(eventSender)
		EventGotFocus(PASPltpxTxt(Index), 2)
	End Sub

	Private Sub PASPltpxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASPltpxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = PASPltpxTxt.GetIndex(eventSender)
		TB_CPIAS_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Two integer digits and no decimals; unlike PASPatmxTxt, this array takes no gl_keta
	''' decimals.
	''' </summary>
	Private Sub PASStnmxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASStnmxTxt.TextChanged
		Dim Index As Short = PASStnmxTxt.GetIndex(eventSender)
		Input2Num(PASStnmxTxt(Index), 2, 0, 0)
	End Sub

	Private Sub PASStnmxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASStnmxTxt.Enter
		Dim Index As Short = PASStnmxTxt.GetIndex(eventSender)
		EventGotFocus(PASStnmxTxt(Index), 2)
	End Sub

	Private Sub PASStnmxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASStnmxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = PASStnmxTxt.GetIndex(eventSender)
		TB_CPIAS_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' One integer digit with gl_keta decimals, the same counts as PASOfstxTxt.
	''' </summary>
	Private Sub PASSttmxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASSttmxTxt.TextChanged
		Dim Index As Short = PASSttmxTxt.GetIndex(eventSender)
		Input2Num(PASSttmxTxt(Index), 1, gl_keta, 0)
	End Sub

	Private Sub PASSttmxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASSttmxTxt.Enter
		Dim Index As Short = PASSttmxTxt.GetIndex(eventSender)
		EventGotFocus(PASSttmxTxt(Index), 2)
	End Sub

	Private Sub PASSttmxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASSttmxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = PASSttmxTxt.GetIndex(eventSender)
		TB_CPIAS_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' For every EGE* array, the counts passed to Input2Num match the counts SetDBToGlobalCEDGE
	''' passes to DecimalFormat for the same column. Typed and loaded values are therefore shaped
	''' the same way; here the value has three integer digits and no decimals.
	''' </summary>
	Private Sub EGEAnlxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGEAnlxTxt.TextChanged
		Dim Index As Short = EGEAnlxTxt.GetIndex(eventSender)
		Input2Num(EGEAnlxTxt(Index), 3, 0, 0)
	End Sub

	Private Sub EGEAnlxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGEAnlxTxt.Enter
		Dim Index As Short = EGEAnlxTxt.GetIndex(eventSender)
		EventGotFocus(EGEAnlxTxt(Index), 2)
	End Sub

	''' <summary>
	''' EGE* boxes set TB_CEDGE_Touched rather than TB_CPIAS_Touched, which keeps edits to the two
	''' groups apart.
	''' </summary>
	Private Sub EGEAnlxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EGEAnlxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = EGEAnlxTxt.GetIndex(eventSender)
		TB_CEDGE_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub EGEDutxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGEDutxTxt.TextChanged
		Dim Index As Short = EGEDutxTxt.GetIndex(eventSender)
		Input2Num(EGEDutxTxt(Index), 3, 0, 0)
	End Sub

	Private Sub EGEDutxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGEDutxTxt.Enter
		Dim Index As Short = EGEDutxTxt.GetIndex(eventSender)
		EventGotFocus(EGEDutxTxt(Index), 2)
	End Sub

	Private Sub EGEDutxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EGEDutxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = EGEDutxTxt.GetIndex(eventSender)
		TB_CEDGE_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Five integer digits, matching the EGEfrqx column load.
	''' </summary>
	Private Sub EGEFrqxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGEFrqxTxt.TextChanged
		Dim Index As Short = EGEFrqxTxt.GetIndex(eventSender)
		Input2Num(EGEFrqxTxt(Index), 5, 0, 0)
	End Sub

	Private Sub EGEFrqxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGEFrqxTxt.Enter
		Dim Index As Short = EGEFrqxTxt.GetIndex(eventSender)
		EventGotFocus(EGEFrqxTxt(Index), 2)
	End Sub

	Private Sub EGEFrqxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EGEFrqxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = EGEFrqxTxt.GetIndex(eventSender)
		TB_CEDGE_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' A single integer digit and no decimals, matching the EGEgkdx column load.
	''' </summary>
	Private Sub EGEGkdxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGEGkdxTxt.TextChanged
		Dim Index As Short = EGEGkdxTxt.GetIndex(eventSender)
		Input2Num(EGEGkdxTxt(Index), 1, 0, 0)
	End Sub

	Private Sub EGEGkdxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGEGkdxTxt.Enter
		Dim Index As Short = EGEGkdxTxt.GetIndex(eventSender)
		EventGotFocus(EGEGkdxTxt(Index), 2)
	End Sub

	Private Sub EGEGkdxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EGEGkdxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = EGEGkdxTxt.GetIndex(eventSender)
		TB_CEDGE_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Two integer digits with gl_keta decimals. In SI mode SetGlobalToGamenCEDGE puts a value
	''' divided by 10 in this box, and that value is then reformatted here with the same counts.
	''' </summary>
	Private Sub EGEGpsxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGEGpsxTxt.TextChanged
		Dim Index As Short = EGEGpsxTxt.GetIndex(eventSender)
		Input2Num(EGEGpsxTxt(Index), 2, gl_keta, 0)
	End Sub

	Private Sub EGEGpsxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGEGpsxTxt.Enter
		Dim Index As Short = EGEGpsxTxt.GetIndex(eventSender)
		EventGotFocus(EGEGpsxTxt(Index), 2)
	End Sub

	Private Sub EGEGpsxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EGEGpsxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = EGEGpsxTxt.GetIndex(eventSender)
		TB_CEDGE_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub EGEOutxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGEOutxTxt.TextChanged
		Dim Index As Short = EGEOutxTxt.GetIndex(eventSender)
		Input2Num(EGEOutxTxt(Index), 4, 0, 0)
	End Sub

	Private Sub EGEOutxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGEOutxTxt.Enter
		Dim Index As Short = EGEOutxTxt.GetIndex(eventSender)
		EventGotFocus(EGEOutxTxt(Index), 2)
	End Sub

	Private Sub EGEOutxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EGEOutxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = EGEOutxTxt.GetIndex(eventSender)
		TB_CEDGE_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' The decimal count is taken from GetUnderKetaByMctx(SelectMcnKind) on every text change. A
	''' change of SelectMcnKind therefore affects the next reformat of these boxes, as it does the
	''' load at SetDBToGlobalCEDGE.
	''' </summary>
	Private Sub EGERdsxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGERdsxTxt.TextChanged
		Dim Index As Short = EGERdsxTxt.GetIndex(eventSender)
		Input2Num(EGERdsxTxt(Index), 2, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub

	Private Sub EGERdsxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGERdsxTxt.Enter
		Dim Index As Short = EGERdsxTxt.GetIndex(eventSender)
		EventGotFocus(EGERdsxTxt(Index), 2)
	End Sub

	Private Sub EGERdsxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EGERdsxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = EGERdsxTxt.GetIndex(eventSender)
		TB_CEDGE_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub EGERdtxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGERdtxTxt.TextChanged
		Dim Index As Short = EGERdtxTxt.GetIndex(eventSender)
		Input2Num(EGERdtxTxt(Index), 3, 0, 0)
	End Sub

	Private Sub EGERdtxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGERdtxTxt.Enter
		Dim Index As Short = EGERdtxTxt.GetIndex(eventSender)
		EventGotFocus(EGERdtxTxt(Index), 2)
	End Sub

	Private Sub EGERdtxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EGERdtxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = EGERdtxTxt.GetIndex(eventSender)
		TB_CEDGE_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Five integer digits and no decimals, the same as EGEFrqxTxt.
	''' </summary>
	Private Sub EGERfqxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGERfqxTxt.TextChanged
		Dim Index As Short = EGERfqxTxt.GetIndex(eventSender)
		Input2Num(EGERfqxTxt(Index), 5, 0, 0)
	End Sub

	Private Sub EGERfqxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGERfqxTxt.Enter
		Dim Index As Short = EGERfqxTxt.GetIndex(eventSender)
		EventGotFocus(EGERfqxTxt(Index), 2)
	End Sub

	Private Sub EGERfqxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EGERfqxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = EGERfqxTxt.GetIndex(eventSender)
		TB_CEDGE_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Four integer digits and no decimals, matching the EGErspx column load.
	''' </summary>
	Private Sub EGERspxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGERspxTxt.TextChanged
		Dim Index As Short = EGERspxTxt.GetIndex(eventSender)
		Input2Num(EGERspxTxt(Index), 4, 0, 0)
	End Sub

	Private Sub EGERspxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGERspxTxt.Enter
		Dim Index As Short = EGERspxTxt.GetIndex(eventSender)
		EventGotFocus(EGERspxTxt(Index), 2)
	End Sub

	Private Sub EGERspxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EGERspxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = EGERspxTxt.GetIndex(eventSender)
		TB_CEDGE_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Two integer digits with gl_keta decimals, the same as EGEGpsxTxt.
	''' </summary>
	Private Sub EGETimxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGETimxTxt.TextChanged
		Dim Index As Short = EGETimxTxt.GetIndex(eventSender)
		Input2Num(EGETimxTxt(Index), 2, gl_keta, 0)
	End Sub

	Private Sub EGETimxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EGETimxTxt.Enter
		Dim Index As Short = EGETimxTxt.GetIndex(eventSender)
		EventGotFocus(EGETimxTxt(Index), 2)
	End Sub

	Private Sub EGETimxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EGETimxTxt.KeyPress
		Dim Keycode As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = EGETimxTxt.GetIndex(eventSender)
		TB_CEDGE_Touched = True
		EventKeyPress(Keycode)
		eventArgs.KeyChar = Chr(Keycode)
		If Keycode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub


	''' <summary>
	''' Loads every TB_CEDGE row for the given machine kind and lascrmk into the gl_EGE* arrays, in
	''' ascending EGEenok order, and returns whether any rows were loaded without an unaccepted
	''' error.
	''' </summary>
	Public Function GetCurDBCEDGE(ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean

		' With errors resumed, a failing statement does not raise; the outcome of the query is
		' judged from rdoErrors instead.
		On Error Resume Next

		Dim li_idx As Short
		' The result starts as True and becomes False only on an unaccepted return code or an
		' empty result set.
		GetCurDBCEDGE = True
		Dim wSql As String
		' Single quotes are doubled so the values can sit inside the SQL string literals.
		' Appending a space before Trim gives the same text as Trim alone, and it turns a Nothing
		' lascrmk into an empty string.
		wSql = "select * from " & _
		       "TB_CEDGE where EGEmcnk = '" & Replace(Trim(i_mcnk), "'", "''") & _
		       "' and EGElascrmk = '" & Replace(Trim(i_lascrmk & Space(1)), "'", "''") & _
		       "' order by EGEenok "

		CedgeRS = MasinfDB.OpenResultset(wSql, _
		                                 rdOpenForwardOnly, _
		                                 rdConcurReadOnly)
		' Only these four SQLRetcode values let the load continue; any other shows message 32000
		' with no arguments and returns False.
		If rdoErrors.Item(0).SQLRetcode = -3114 Or _
		      rdoErrors.Item(0).SQLRetcode = -526 Or _
		      rdoErrors.Item(0).SQLRetcode = 0 Or _
		      rdoErrors.Item(0).SQLRetcode = 1 Then

		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			GetCurDBCEDGE = False
			' The result set is closed on this early exit as well as on the normal path at the
			' end.
			CedgeRS.Close()
			Exit Function
		End If
		' On an empty result, CedgeCnt keeps whatever value it had before, and the gl_EGE* arrays
		' are left untouched.
		If CedgeRS.EOF Then
			GetCurDBCEDGE = False
		Else
			' Rows are copied into consecutive slots from index 0. For example, three rows fill
			' slots 0, 1 and 2 and leave CedgeCnt at 3.
			Do Until CedgeRS.EOF
				' SetDBToGlobalCEDGE reads its columns through CurRS, so CurRS must point at the
				' current record before each call.
				CurRS = CedgeRS
				Call SetDBToGlobalCEDGE(li_idx)
				li_idx = li_idx + 1
				CedgeRS.MoveNext()
			Loop
			CedgeCnt = li_idx
		End If
		CedgeRS.Close()

	End Function

	''' <summary>
	''' Converts the current record's columns to formatted strings and stores them at slot i_idx of
	''' the gl_EGE* arrays. The caller must make sure i_idx fits those arrays.
	''' </summary>
	Private Sub SetDBToGlobalCEDGE(ByRef i_idx As Short)
		gl_EGEenok(i_idx) = DecimalFormat(CurRS.rdoColumns.Item("EGEenok"), 3, 0)
		gl_EGEanlx(i_idx) = DecimalFormat(CurRS.rdoColumns.Item("EGEanlx"), 3, 0)
		gl_EGEoutx(i_idx) = DecimalFormat(CurRS.rdoColumns.Item("EGEoutx"), 4, 0)
		gl_EGEfrqx(i_idx) = DecimalFormat(CurRS.rdoColumns.Item("EGEfrqx"), 5, 0)
		gl_EGEdutx(i_idx) = DecimalFormat(CurRS.rdoColumns.Item("EGEdutx"), 3, 0)
		' Time and EGEgpsx use two integer digits and the shared gl_keta decimal count.
		gl_EGEtimx(i_idx) = DecimalFormat(CurRS.rdoColumns.Item("EGEtimx"), 2, gl_keta)
		gl_EGEgpsx(i_idx) = DecimalFormat(CurRS.rdoColumns.Item("EGEgpsx"), 2, gl_keta)
		gl_EGEgkdx(i_idx) = DecimalFormat(CurRS.rdoColumns.Item("EGEgkdx"), 1, 0)
		' The EGErdsx decimal count depends on the selected machine kind, the same rule the
		' EGERdsxTxt TextChanged handler applies.
		gl_EGErdsx(i_idx) = DecimalFormat(CurRS.rdoColumns.Item("EGErdsx"), 2, GetUnderKetaByMctx(SelectMcnKind))
		gl_EGErspx(i_idx) = DecimalFormat(CurRS.rdoColumns.Item("EGErspx"), 4, 0)
		gl_EGErfqx(i_idx) = DecimalFormat(CurRS.rdoColumns.Item("EGErfqx"), 5, 0)
		gl_EGErdtx(i_idx) = DecimalFormat(CurRS.rdoColumns.Item("EGErdtx"), 3, 0)
	End Sub

	''' <summary>
	''' Copies the loaded gl_EGE* values onto the EGE* controls, row by row. When a value differs
	''' from the box's current text, the assignment raises that box's TextChanged handler, so the
	''' value passes through Input2Num as well.
	''' </summary>
	Private Sub SetGlobalToGamenCEDGE()

		Dim li_idx As Short
		' At most ten rows are shown, and the loop stops at CedgeCnt. With CedgeCnt = 4, rows 0 to
		' 3 are written and rows 4 to 9 keep their previous text.
		For li_idx = 0 To 9
			If li_idx >= CedgeCnt Then Exit For
			EnokLbl(li_idx).Text = gl_EGEenok(li_idx)
			EGEAnlxTxt(li_idx).Text = gl_EGEanlx(li_idx)
			EGEOutxTxt(li_idx).Text = gl_EGEoutx(li_idx)
			EGEFrqxTxt(li_idx).Text = gl_EGEfrqx(li_idx)
			EGEDutxTxt(li_idx).Text = gl_EGEdutx(li_idx)
			EGETimxTxt(li_idx).Text = gl_EGEtimx(li_idx)
			' In SI mode the stored EGEgpsx value is divided by 10 for display and reformatted to
			' gl_keta decimals. For example, a stored 25 is shown as 2.5, padded to that decimal
			' count; the global array itself keeps the stored value.
			If SIUnitsIsOn Then
				EGEGpsxTxt(li_idx).Text = DecimalFormat(MyVal(gl_EGEgpsx(li_idx)) / 10, 2, gl_keta)
			Else
				EGEGpsxTxt(li_idx).Text = gl_EGEgpsx(li_idx)
			End If
			EGEGkdxTxt(li_idx).Text = gl_EGEgkdx(li_idx)
			' EGErdsx already carries the machine-kind decimal count from the load, so it is
			' copied unchanged.
			EGERdsxTxt(li_idx).Text = gl_EGErdsx(li_idx)
			EGERspxTxt(li_idx).Text = gl_EGErspx(li_idx)
			EGERfqxTxt(li_idx).Text = gl_EGErfqx(li_idx)
			EGERdtxTxt(li_idx).Text = gl_EGErdtx(li_idx)
		Next li_idx

	End Sub

End Class
