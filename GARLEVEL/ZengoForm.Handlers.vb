' Handles the keyboard, focus and text-change events for a set of numeric text boxes on the form,
' and sends each event to shared helpers. Each box uses the same three handlers. Enter calls
' EventGotFocus with the box and 2. KeyPress sets the shared TB_LULPT_Touched flag and lets
' EventKeyPress vet the typed key code. TextChanged passes the box to Input2Num. Among the
' TextChanged handlers here, the boxes with "cx" or "Rm" in their names give Input2Num 0 as the
' third argument, and the "nx" and "xx" boxes give it gl_keta, read when each change fires. Option
' Strict Off lets the Short key code be filled from Asc without an explicit conversion.
Option Strict Off
Option Explicit On
Partial Friend Class ZengoForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Every KeyPress handler in this file has the same body, so a change to key filtering must be
	''' repeated in each copy or made once inside EventKeyPress.
	''' </summary>
	Private Sub LULm2xxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM2xxTxt.KeyPress
		' Asc returns an Integer character code; Option Strict Off lets it narrow into a Short
		' without an explicit conversion.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The flag is set before the key is vetted, so a key that EventKeyPress rejects still
		' marks the fields as touched. Text that changes without a KeyPress, such as a
		' context-menu paste or code assigning Text, does not set it.
		TB_LULPT_Touched = True
		' KeyAscii is read back after this call, so any value EventKeyPress leaves in it decides
		' the character the box receives.
		EventKeyPress(KeyAscii)
		' Writing the code back replaces the typed character. Typing "5" gives 53, and if 53 comes
		' back, Chr(53) restores "5" unchanged.
		eventArgs.KeyChar = Chr(KeyAscii)
		' A code of 0 means the key is dropped. Handled = True stops the TextBox from inserting
		' the null character that Chr(0) would otherwise produce.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Input2Num runs on every change to Text, whether from typing or from code. This box passes it
	''' the fixed arguments 3, 0, 0 rather than gl_keta.
	''' </summary>
	Private Sub LULm3cxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM3cxTxt.TextChanged
		Input2Num(LULM3cxTxt, 3, 0, 0)
		
	End Sub
	
	''' <summary>
	''' Enter fires when the box becomes the active control, by mouse or by Tab. Every Enter handler
	''' in this file passes 2 along with the box.
	''' </summary>
	Private Sub LULm3cxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM3cxTxt.Enter
		EventGotFocus(LULM3cxTxt, 2)
		
	End Sub
	
	''' <summary>
	''' TB_LULPT_Touched is one field shared by all these handlers, so it records that some box got
	''' a key, not which one.
	''' </summary>
	Private Sub LULm3cxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM3cxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' This box passes gl_keta where the cx box passes 0. Its handling follows whatever gl_keta
	''' holds when each change fires. Nothing in these handlers reruns Input2Num when only gl_keta
	''' changes.
	''' </summary>
	Private Sub LULm3nxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM3nxTxt.TextChanged
		Input2Num(LULM3nxTxt, 3, gl_keta, 0)
		
	End Sub
	
	''' <summary>
	''' Enter runs before any KeyPress in the box, so EventGotFocus has already seen the box by the
	''' time EventKeyPress is called for it.
	''' </summary>
	Private Sub LULm3nxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM3nxTxt.Enter
		EventGotFocus(LULM3nxTxt, 2)
		
	End Sub
	
	Private Sub LULm3nxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM3nxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Same arguments as the nx box of this row: 3, gl_keta, 0.
	''' </summary>
	Private Sub LULm3xxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM3xxTxt.TextChanged
		Input2Num(LULM3xxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULm3xxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM3xxTxt.Enter
		EventGotFocus(LULM3xxTxt, 2)
		
	End Sub
	
	Private Sub LULm3xxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM3xxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The row-4 boxes repeat the row-3 arrangement: 0 for the cx box and gl_keta for the nx and xx
	''' boxes.
	''' </summary>
	Private Sub LULm4cxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM4cxTxt.TextChanged
		Input2Num(LULM4cxTxt, 3, 0, 0)
		
	End Sub
	
	Private Sub LULm4cxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM4cxTxt.Enter
		EventGotFocus(LULM4cxTxt, 2)
		
	End Sub
	
	''' <summary>
	''' KeyPress gets only character keys. Keys such as Delete or the arrows raise no KeyPress, so
	''' they neither set the flag nor pass through EventKeyPress.
	''' </summary>
	Private Sub LULm4cxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM4cxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' gl_keta is read on every call, so the same typed text may be handled differently if gl_keta
	''' changes between edits.
	''' </summary>
	Private Sub LULm4nxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM4nxTxt.TextChanged
		Input2Num(LULM4nxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULm4nxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM4nxTxt.Enter
		EventGotFocus(LULM4nxTxt, 2)
		
	End Sub
	
	Private Sub LULm4nxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM4nxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub LULm4xxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM4xxTxt.TextChanged
		Input2Num(LULM4xxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULm4xxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM4xxTxt.Enter
		EventGotFocus(LULM4xxTxt, 2)
		
	End Sub
	
	Private Sub LULm4xxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM4xxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Row 5 follows the same argument pattern: the cx box gets 0 in the third position.
	''' </summary>
	Private Sub LULm5cxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM5cxTxt.TextChanged
		Input2Num(LULM5cxTxt, 3, 0, 0)
		
	End Sub
	
	Private Sub LULm5cxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM5cxTxt.Enter
		EventGotFocus(LULM5cxTxt, 2)
		
	End Sub
	
	''' <summary>
	''' Backspace does raise KeyPress with code 8, so deleting with it also marks the fields as
	''' touched and passes through EventKeyPress.
	''' </summary>
	Private Sub LULm5cxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM5cxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The nx box of row 5 passes gl_keta like the other nx boxes.
	''' </summary>
	Private Sub LULm5nxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM5nxTxt.TextChanged
		Input2Num(LULM5nxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULm5nxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM5nxTxt.Enter
		EventGotFocus(LULM5nxTxt, 2)
		
	End Sub
	
	Private Sub LULm5nxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM5nxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub LULm5xxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM5xxTxt.TextChanged
		Input2Num(LULM5xxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULm5xxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM5xxTxt.Enter
		EventGotFocus(LULM5xxTxt, 2)
		
	End Sub
	
	Private Sub LULm5xxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM5xxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Row 6 keeps the pattern: 3, 0, 0 for the cx box.
	''' </summary>
	Private Sub LULm6cxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM6cxTxt.TextChanged
		Input2Num(LULM6cxTxt, 3, 0, 0)
		
	End Sub
	
	Private Sub LULm6cxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM6cxTxt.Enter
		EventGotFocus(LULM6cxTxt, 2)
		
	End Sub
	
	Private Sub LULm6cxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM6cxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Row 6's nx box, like the xx box below, passes gl_keta as the third argument.
	''' </summary>
	Private Sub LULm6nxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM6nxTxt.TextChanged
		Input2Num(LULM6nxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULm6nxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM6nxTxt.Enter
		EventGotFocus(LULM6nxTxt, 2)
		
	End Sub
	
	''' <summary>
	''' Replacing eventArgs.KeyChar, rather than editing Text directly, keeps the caret and
	''' selection handling of the TextBox intact.
	''' </summary>
	Private Sub LULm6nxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM6nxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub LULm6xxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM6xxTxt.TextChanged
		Input2Num(LULM6xxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULm6xxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM6xxTxt.Enter
		EventGotFocus(LULM6xxTxt, 2)
		
	End Sub
	
	Private Sub LULm6xxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM6xxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Row 7's cx box passes 0 in the third position.
	''' </summary>
	Private Sub LULm7cxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM7cxTxt.TextChanged
		Input2Num(LULM7cxTxt, 3, 0, 0)
		
	End Sub
	
	Private Sub LULm7cxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM7cxTxt.Enter
		EventGotFocus(LULM7cxTxt, 2)
		
	End Sub
	
	Private Sub LULm7cxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM7cxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Row 7's nx and xx boxes pass gl_keta.
	''' </summary>
	Private Sub LULm7nxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM7nxTxt.TextChanged
		Input2Num(LULM7nxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULm7nxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM7nxTxt.Enter
		EventGotFocus(LULM7nxTxt, 2)
		
	End Sub
	
	Private Sub LULm7nxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM7nxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub LULm7xxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM7xxTxt.TextChanged
		Input2Num(LULM7xxTxt, 3, gl_keta, 0)
		
	End Sub
	
	''' <summary>
	''' All Enter handlers share one call shape, so a change to the second argument would have to be
	''' made in each of them.
	''' </summary>
	Private Sub LULm7xxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM7xxTxt.Enter
		EventGotFocus(LULM7xxTxt, 2)
		
	End Sub
	
	Private Sub LULm7xxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM7xxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Row 8's cx box passes 0 in the third position.
	''' </summary>
	Private Sub LULm8cxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM8cxTxt.TextChanged
		Input2Num(LULM8cxTxt, 3, 0, 0)
		
	End Sub
	
	Private Sub LULm8cxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM8cxTxt.Enter
		EventGotFocus(LULM8cxTxt, 2)
		
	End Sub
	
	Private Sub LULm8cxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM8cxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Row 8's nx and xx boxes pass gl_keta.
	''' </summary>
	Private Sub LULm8nxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM8nxTxt.TextChanged
		Input2Num(LULM8nxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULm8nxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM8nxTxt.Enter
		EventGotFocus(LULM8nxTxt, 2)
		
	End Sub
	
	Private Sub LULm8nxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM8nxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub LULm8xxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM8xxTxt.TextChanged
		Input2Num(LULM8xxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULm8xxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM8xxTxt.Enter
		EventGotFocus(LULM8xxTxt, 2)
		
	End Sub
	
	Private Sub LULm8xxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM8xxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Row 9 has the same split: 0 for cx, gl_keta for nx and xx.
	''' </summary>
	Private Sub LULm9cxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM9cxTxt.TextChanged
		Input2Num(LULM9cxTxt, 3, 0, 0)
		
	End Sub
	
	Private Sub LULm9cxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM9cxTxt.Enter
		EventGotFocus(LULM9cxTxt, 2)
		
	End Sub
	
	Private Sub LULm9cxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM9cxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		' Handled is set only when the code is 0, so any non-zero code, even one EventKeyPress
		' changed, is inserted as the new character.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub LULm9nxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM9nxTxt.TextChanged
		Input2Num(LULM9nxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULm9nxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM9nxTxt.Enter
		EventGotFocus(LULM9nxTxt, 2)
		
	End Sub
	
	Private Sub LULm9nxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM9nxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub LULm9xxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM9xxTxt.TextChanged
		Input2Num(LULM9xxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULm9xxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULM9xxTxt.Enter
		EventGotFocus(LULM9xxTxt, 2)
		
	End Sub
	
	Private Sub LULm9xxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULM9xxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The "a" row follows the numbered rows: its cx box passes 0.
	''' </summary>
	Private Sub LULmacxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULMacxTxt.TextChanged
		Input2Num(LULMacxTxt, 3, 0, 0)
		
	End Sub
	
	Private Sub LULmacxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULMacxTxt.Enter
		EventGotFocus(LULMacxTxt, 2)
		
	End Sub
	
	Private Sub LULmacxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULMacxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The "a" row's nx and xx boxes pass gl_keta.
	''' </summary>
	Private Sub LULmanxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULManxTxt.TextChanged
		Input2Num(LULManxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULmanxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULManxTxt.Enter
		EventGotFocus(LULManxTxt, 2)
		
	End Sub
	
	Private Sub LULmanxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULManxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub LULmaxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULMaxxTxt.TextChanged
		Input2Num(LULMaxxTxt, 3, gl_keta, 0)
		
	End Sub
	
	Private Sub LULmaxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULMaxxTxt.Enter
		EventGotFocus(LULMaxxTxt, 2)
		
	End Sub
	
	Private Sub LULmaxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULMaxxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The Rm boxes all pass 0 as the third argument, like the cx boxes, so gl_keta never affects
	''' them.
	''' </summary>
	Private Sub LULrm1xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULRm1xTxt.TextChanged
		Input2Num(LULRm1xTxt, 3, 0, 0)
		
	End Sub
	
	Private Sub LULrm1xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULRm1xTxt.Enter
		EventGotFocus(LULRm1xTxt, 2)
		
	End Sub
	
	''' <summary>
	''' Same key handling as every other box; the Rm boxes set the same TB_LULPT_Touched flag.
	''' </summary>
	Private Sub LULrm1xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULRm1xTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Second Rm box, again with fixed arguments 3, 0, 0.
	''' </summary>
	Private Sub LULrm2xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULRm2xTxt.TextChanged
		Input2Num(LULRm2xTxt, 3, 0, 0)
		
	End Sub
	
	Private Sub LULrm2xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULRm2xTxt.Enter
		EventGotFocus(LULRm2xTxt, 2)
		
	End Sub
	
	Private Sub LULrm2xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LULRm2xTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LULPT_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Third Rm box, with the same fixed arguments as the other two.
	''' </summary>
	Private Sub LULrm3xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULRm3xTxt.TextChanged
		Input2Num(LULRm3xTxt, 3, 0, 0)
		
	End Sub
	
	''' <summary>
	''' The Rm boxes pass the same 2 to EventGotFocus as every other box here.
	''' </summary>
	Private Sub LULrm3xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LULRm3xTxt.Enter
		EventGotFocus(LULRm3xTxt, 2)
	End Sub
End Class
