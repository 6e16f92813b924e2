Option Strict Off
Option Explicit On
Partial Friend Class LibraForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Every numeric field on this form uses the same three handlers. Enter calls EventGotFocus,
	''' TextChanged calls Input2Num, and KeyPress marks the form as edited and passes the key
	''' through EventKeyPress. A new field needs all three, with the same arguments, to behave like
	''' the others.
	''' </summary>
	Private Sub MCN_CL_B_WidthTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MCN_CL_B_WidthTxt.KeyPress
		' Asc maps the character through the system ANSI code page, so EventKeyPress works with
		' ANSI codes rather than Unicode code points. Chr below maps back through the same page.
		' Option Strict Off lets the Integer from Asc narrow to Short here without a cast.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The flag is set before the key is filtered, so a key that EventKeyPress rejects still
		' counts as a change. No TextChanged handler sets it, so text assigned from code while
		' loading values leaves both flags as they were.
		TB_LB_MACHINE_Touched = True
		' EventKeyPress is handed only the key code, never the field it came from, so every field
		' in both groups gets the same key rules. A field that needs different keys would need its
		' own check around this call.
		Call EventKeyPress(KeyAscii)
		' If EventKeyPress changes KeyAscii, the change reaches the TextBox only through this
		' line. Dropping it would let the original key through regardless of what EventKeyPress
		' decided.
		eventArgs.KeyChar = Chr(KeyAscii)
		' A zero left in KeyAscii means the key is rejected. Handled = True keeps the TextBox from
		' inserting the character.
		If KeyAscii = 0 Then
			' Typing the digit 5 gives KeyAscii 53. If EventKeyPress leaves it at 53, Chr returns
			' "5", Handled stays False and the TextBox inserts it. If EventKeyPress sets 0,
			' KeyChar has already become Chr(0), and only this line stops that character from
			' reaching the text.
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Input2Num runs on every text change, including text set from code, so loaded values go
	''' through the same handling as typed ones. If Input2Num assigns Text, this handler runs again,
	''' so its result must come back unchanged on the second pass for the repetition to stop.
	''' </summary>
	Private Sub MCN_CL_GenFixTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MCN_CL_GenFixTxt.TextChanged
		' gl_keta is read on each call, so changing it affects every field the next time its text
		' changes.
		Call Input2Num(MCN_CL_GenFixTxt, 4, gl_keta, 0)
	End Sub
	
	''' <summary>
	''' Enter is raised for focus gained by keyboard or mouse, so EventGotFocus runs however the
	''' field is reached.
	''' </summary>
	Private Sub MCN_CL_GenFixTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MCN_CL_GenFixTxt.Enter
		' The control is passed by name, not through eventSender, so each handler is bound to one
		' field. A copy made for a new field must change both the Handles clause and this
		' argument, or the new field will act on the old one.
		Call EventGotFocus(MCN_CL_GenFixTxt, 2)
	End Sub
	
	''' <summary>
	''' MCN_CL_GenFixTxt is in the MCN group, so its key handler sets TB_LB_MACHINE_Touched like
	''' MCN_CL_B_WidthTxt above and follows the same filtering steps.
	''' </summary>
	Private Sub MCN_CL_GenFixTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MCN_CL_GenFixTxt.KeyPress
		' Asc has a Char overload, so KeyChar is passed directly and never as an empty string,
		' which is the one input Asc rejects.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_MACHINE_Touched = True
		' KeyPress is raised before the TextBox changes its text, so EventKeyPress can judge only
		' this one key. The whole resulting string reaches Input2Num afterwards, when TextChanged
		' fires.
		Call EventKeyPress(KeyAscii)
		' For an accepted plain ASCII key, Asc and Chr round-trip to the same character, so
		' writing KeyChar back leaves the typed key as it was.
		eventArgs.KeyChar = Chr(KeyAscii)
		' Only an exact zero cancels the key. Any other value left by EventKeyPress is inserted as
		' whatever character Chr gives for it.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' MCN_CL_GenSldTxt is wired exactly as MCN_CL_GenFixTxt, with the same Input2Num arguments, so
	''' Input2Num handles the two fields alike.
	''' </summary>
	Private Sub MCN_CL_GenSldTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MCN_CL_GenSldTxt.TextChanged
		Call Input2Num(MCN_CL_GenSldTxt, 4, gl_keta, 0)
	End Sub
	
	''' <summary>
	''' Every Enter handler here passes 2 as the second argument of EventGotFocus, so EventGotFocus
	''' can tell the fields apart only by the control it receives, not by that value.
	''' </summary>
	Private Sub MCN_CL_GenSldTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MCN_CL_GenSldTxt.Enter
		Call EventGotFocus(MCN_CL_GenSldTxt, 2)
	End Sub
	
	''' <summary>
	''' Nothing in this body refers to its own field, so the six MCN key handlers differ only in
	''' name and Handles clause. A change to the key steps has to be made in all six.
	''' </summary>
	Private Sub MCN_CL_GenSldTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MCN_CL_GenSldTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_MACHINE_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Input2Num gets the TextBox itself, so it can read and rewrite this field's text. Of the
	''' other three arguments, 4 and 0 are fixed literals and gl_keta is the only one that can
	''' change at run time.
	''' </summary>
	Private Sub MCN_CL_T_WidthTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MCN_CL_T_WidthTxt.TextChanged
		Call Input2Num(MCN_CL_T_WidthTxt, 4, gl_keta, 0)
	End Sub
	
	''' <summary>
	''' Enter fires when the field becomes the active control, before any key reaches its KeyPress
	''' handler, so whatever EventGotFocus does to the field is already in place when typing starts.
	''' </summary>
	Private Sub MCN_CL_T_WidthTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MCN_CL_T_WidthTxt.Enter
		Call EventGotFocus(MCN_CL_T_WidthTxt, 2)
	End Sub
	
	''' <summary>
	''' MCN_CL_T_WidthTxt sets TB_LB_MACHINE_Touched like the other MCN_CL fields, so that flag
	''' alone cannot show which MCN field was edited.
	''' </summary>
	Private Sub MCN_CL_T_WidthTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MCN_CL_T_WidthTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_MACHINE_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' MCN_Position_YTxt and MCN_Spare_CL_DistTxt below do not share the MCN_CL names but are wired
	''' as MCN fields, with the same Input2Num arguments.
	''' </summary>
	Private Sub MCN_Position_YTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MCN_Position_YTxt.TextChanged
		Call Input2Num(MCN_Position_YTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub MCN_Position_YTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MCN_Position_YTxt.Enter
		Call EventGotFocus(MCN_Position_YTxt, 2)
	End Sub
	
	''' <summary>
	''' The key handler for MCN_Position_YTxt marks the MCN group and not the SHAFT group, so an
	''' edit here does not set TB_LB_SHAFT_Touched even though SHAFTY fields exist below.
	''' </summary>
	Private Sub MCN_Position_YTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MCN_Position_YTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_MACHINE_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Text pasted through the TextBox context menu raises no KeyPress. It reaches Input2Num
	''' through this handler while TB_LB_MACHINE_Touched stays as it was.
	''' </summary>
	Private Sub MCN_Spare_CL_DistTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MCN_Spare_CL_DistTxt.TextChanged
		Call Input2Num(MCN_Spare_CL_DistTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub MCN_Spare_CL_DistTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MCN_Spare_CL_DistTxt.Enter
		Call EventGotFocus(MCN_Spare_CL_DistTxt, 2)
	End Sub
	
	''' <summary>
	''' This is the last handler that sets TB_LB_MACHINE_Touched. Every KeyPress handler after it
	''' sets TB_LB_SHAFT_Touched instead.
	''' </summary>
	Private Sub MCN_Spare_CL_DistTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MCN_Spare_CL_DistTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_MACHINE_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The twenty SHAFT fields form five sets, SHAFTA, SHAFTCF, SHAFTCR, SHAFTX and SHAFTY. Each
	''' set has Minus_OT, Origin, Plus_OT and Stroke fields, and all of them use the same Input2Num
	''' and EventGotFocus arguments as the MCN fields.
	''' </summary>
	Private Sub SHAFTAMinus_OTTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTAMinus_OTTxt.TextChanged
		Call Input2Num(SHAFTAMinus_OTTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTAMinus_OTTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTAMinus_OTTxt.Enter
		Call EventGotFocus(SHAFTAMinus_OTTxt, 2)
	End Sub
	
	Private Sub SHAFTAMinus_OTTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTAMinus_OTTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The fields from here on set TB_LB_SHAFT_Touched, while the MCN_ fields above set
		' TB_LB_MACHINE_Touched. A field added to either group must set that group's flag, or its
		' edits are recorded against the wrong settings.
		TB_LB_SHAFT_Touched = True
		' Apart from the flag, the key path through EventKeyPress, Chr and Handled is the same as
		' in the MCN handlers.
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Origin, Stroke and both _OT fields get identical Input2Num arguments, so these handlers give
	''' none of them a rule of its own.
	''' </summary>
	Private Sub SHAFTAOriginTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTAOriginTxt.TextChanged
		Call Input2Num(SHAFTAOriginTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTAOriginTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTAOriginTxt.Enter
		Call EventGotFocus(SHAFTAOriginTxt, 2)
	End Sub
	
	Private Sub SHAFTAOriginTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTAOriginTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' SHAFTAPlus_OTTxt mirrors SHAFTAMinus_OTTxt handler for handler. The two differ only in which
	''' control they are bound to.
	''' </summary>
	Private Sub SHAFTAPlus_OTTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTAPlus_OTTxt.TextChanged
		Call Input2Num(SHAFTAPlus_OTTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTAPlus_OTTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTAPlus_OTTxt.Enter
		Call EventGotFocus(SHAFTAPlus_OTTxt, 2)
	End Sub
	
	Private Sub SHAFTAPlus_OTTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTAPlus_OTTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' SHAFTAStrokeTxt completes the SHAFTA set, the first of the five identical four-field sets.
	''' </summary>
	Private Sub SHAFTAStrokeTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTAStrokeTxt.TextChanged
		Call Input2Num(SHAFTAStrokeTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTAStrokeTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTAStrokeTxt.Enter
		Call EventGotFocus(SHAFTAStrokeTxt, 2)
	End Sub
	
	Private Sub SHAFTAStrokeTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTAStrokeTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The SHAFTCF set repeats the SHAFTA set field for field. A change to how one set is handled
	''' has to be copied into the other four sets to keep all twenty fields consistent.
	''' </summary>
	Private Sub SHAFTCFMinus_OTTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCFMinus_OTTxt.TextChanged
		Call Input2Num(SHAFTCFMinus_OTTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTCFMinus_OTTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCFMinus_OTTxt.Enter
		Call EventGotFocus(SHAFTCFMinus_OTTxt, 2)
	End Sub
	
	Private Sub SHAFTCFMinus_OTTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTCFMinus_OTTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Each TextChanged handler passes only its own control, so Input2Num is never given another
	''' field's text to compare against when this Origin field changes.
	''' </summary>
	Private Sub SHAFTCFOriginTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCFOriginTxt.TextChanged
		Call Input2Num(SHAFTCFOriginTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTCFOriginTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCFOriginTxt.Enter
		Call EventGotFocus(SHAFTCFOriginTxt, 2)
	End Sub
	
	Private Sub SHAFTCFOriginTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTCFOriginTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub SHAFTCFPlus_OTTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCFPlus_OTTxt.TextChanged
		Call Input2Num(SHAFTCFPlus_OTTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTCFPlus_OTTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCFPlus_OTTxt.Enter
		Call EventGotFocus(SHAFTCFPlus_OTTxt, 2)
	End Sub
	
	Private Sub SHAFTCFPlus_OTTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTCFPlus_OTTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub SHAFTCFStrokeTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCFStrokeTxt.TextChanged
		Call Input2Num(SHAFTCFStrokeTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTCFStrokeTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCFStrokeTxt.Enter
		Call EventGotFocus(SHAFTCFStrokeTxt, 2)
	End Sub
	
	Private Sub SHAFTCFStrokeTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTCFStrokeTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' SHAFTCR edits set the same TB_LB_SHAFT_Touched as every other SHAFT set. The flag therefore
	''' shows only that some SHAFT field was keyed, not which set or field.
	''' </summary>
	Private Sub SHAFTCRMinus_OTTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCRMinus_OTTxt.TextChanged
		Call Input2Num(SHAFTCRMinus_OTTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTCRMinus_OTTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCRMinus_OTTxt.Enter
		Call EventGotFocus(SHAFTCRMinus_OTTxt, 2)
	End Sub
	
	Private Sub SHAFTCRMinus_OTTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTCRMinus_OTTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub SHAFTCROriginTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCROriginTxt.TextChanged
		Call Input2Num(SHAFTCROriginTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTCROriginTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCROriginTxt.Enter
		Call EventGotFocus(SHAFTCROriginTxt, 2)
	End Sub
	
	Private Sub SHAFTCROriginTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTCROriginTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The Plus_OT and Minus_OT fields of a set are wired with no link between them, so nothing
	''' here compares a pair's values. Each field is checked only on its own text.
	''' </summary>
	Private Sub SHAFTCRPlus_OTTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCRPlus_OTTxt.TextChanged
		Call Input2Num(SHAFTCRPlus_OTTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTCRPlus_OTTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCRPlus_OTTxt.Enter
		Call EventGotFocus(SHAFTCRPlus_OTTxt, 2)
	End Sub
	
	Private Sub SHAFTCRPlus_OTTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTCRPlus_OTTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub SHAFTCRStrokeTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCRStrokeTxt.TextChanged
		Call Input2Num(SHAFTCRStrokeTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTCRStrokeTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTCRStrokeTxt.Enter
		Call EventGotFocus(SHAFTCRStrokeTxt, 2)
	End Sub
	
	Private Sub SHAFTCRStrokeTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTCRStrokeTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The SHAFTX set follows the same four-field pattern as SHAFTA, SHAFTCF and SHAFTCR, with the
	''' same literals 4, 0 and 2 and the shared gl_keta.
	''' </summary>
	Private Sub SHAFTXMinus_OTTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTXMinus_OTTxt.TextChanged
		Call Input2Num(SHAFTXMinus_OTTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTXMinus_OTTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTXMinus_OTTxt.Enter
		Call EventGotFocus(SHAFTXMinus_OTTxt, 2)
	End Sub
	
	Private Sub SHAFTXMinus_OTTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTXMinus_OTTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub SHAFTXOriginTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTXOriginTxt.TextChanged
		Call Input2Num(SHAFTXOriginTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTXOriginTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTXOriginTxt.Enter
		Call EventGotFocus(SHAFTXOriginTxt, 2)
	End Sub
	
	Private Sub SHAFTXOriginTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTXOriginTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub SHAFTXPlus_OTTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTXPlus_OTTxt.TextChanged
		Call Input2Num(SHAFTXPlus_OTTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTXPlus_OTTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTXPlus_OTTxt.Enter
		Call EventGotFocus(SHAFTXPlus_OTTxt, 2)
	End Sub
	
	Private Sub SHAFTXPlus_OTTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTXPlus_OTTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub SHAFTXStrokeTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTXStrokeTxt.TextChanged
		Call Input2Num(SHAFTXStrokeTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTXStrokeTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTXStrokeTxt.Enter
		Call EventGotFocus(SHAFTXStrokeTxt, 2)
	End Sub
	
	Private Sub SHAFTXStrokeTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTXStrokeTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' SHAFTY is the fifth and last set and is wired the same way as SHAFTX.
	''' </summary>
	Private Sub SHAFTYMinus_OTTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTYMinus_OTTxt.TextChanged
		Call Input2Num(SHAFTYMinus_OTTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTYMinus_OTTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTYMinus_OTTxt.Enter
		Call EventGotFocus(SHAFTYMinus_OTTxt, 2)
	End Sub
	
	Private Sub SHAFTYMinus_OTTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTYMinus_OTTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub SHAFTYOriginTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTYOriginTxt.TextChanged
		Call Input2Num(SHAFTYOriginTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTYOriginTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTYOriginTxt.Enter
		Call EventGotFocus(SHAFTYOriginTxt, 2)
	End Sub
	
	Private Sub SHAFTYOriginTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTYOriginTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub SHAFTYPlus_OTTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTYPlus_OTTxt.TextChanged
		Call Input2Num(SHAFTYPlus_OTTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTYPlus_OTTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTYPlus_OTTxt.Enter
		Call EventGotFocus(SHAFTYPlus_OTTxt, 2)
	End Sub
	
	Private Sub SHAFTYPlus_OTTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTYPlus_OTTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' SHAFTYStrokeTxt is the last field wired here. A TextBox left out of every Handles clause
	''' gets no key filtering and no Input2Num pass, and it sets no Touched flag.
	''' </summary>
	Private Sub SHAFTYStrokeTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTYStrokeTxt.TextChanged
		Call Input2Num(SHAFTYStrokeTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub SHAFTYStrokeTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SHAFTYStrokeTxt.Enter
		Call EventGotFocus(SHAFTYStrokeTxt, 2)
	End Sub
	
	''' <summary>
	''' Backspace arrives here as KeyAscii 8 and is kept or dropped as EventKeyPress decides, and it
	''' sets the flag either way. The Delete key raises no KeyPress, so text removed with it reaches
	''' only TextChanged and leaves TB_LB_SHAFT_Touched as it was.
	''' </summary>
	Private Sub SHAFTYStrokeTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SHAFTYStrokeTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LB_SHAFT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
End Class
