' Handles keyboard, focus, text and selection events for the form's input text boxes, combo boxes
' and option arrays. Each text box follows the same three-handler pattern: Enter calls
' Module1.EventGotFocus, KeyPress routes the character through Module1.EventKeyPress, and
' TextChanged hands the box to Input2Num with field-specific numeric arguments. Key presses, combo
' selections and option checks set the shared TB_MACMT_Touched flag, and TfmxCmb also sets
' TfmxCmbChg. Option Strict Off is needed because the option handlers read eventSender.Checked
' through late binding on an Object.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MacmtForm
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
#End Region 

	''' <summary>
	''' The KeyPress handlers on every text box share this body: the character is converted to a
	''' Short code, the form is flagged as touched, and the code is run through
	''' Module1.EventKeyPress before being written back.
	''' </summary>
	Private Sub OgyxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles OgyxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Module1.EventKeyPress(KeyAscii)
		' The code is written back into KeyChar, so any change EventKeyPress makes to it replaces
		' the character the user typed.
		eventArgs.KeyChar = Chr(KeyAscii)
		' A code of 0 marks the key as handled, so the text box discards the keystroke. Any other
		' value is inserted as the possibly altered character.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The TextChanged handlers do not set TB_MACMT_Touched themselves; only the KeyPress handlers
	''' flag text boxes as changed.
	''' </summary>
	Private Sub OgzxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OgzxTxt.TextChanged
        ' The third argument is computed from SelectMcnKind on every change, so it follows the
        ' selection current at the moment of editing. The other text boxes pass a fixed 0 or
        ' gl_keta.
        Input2Num(OgzxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	
	Private Sub OgzxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OgzxTxt.Enter
		' Every Enter handler in this file passes 2 as the second argument.
		Module1.EventGotFocus(OgzxTxt, 2)
	End Sub
	
	Private Sub OgzxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles OgzxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Module1.EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Sets two flags, so other code can tell a TfmxCmb change apart from other edits.
	''' </summary>
	Private Sub TfmxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TfmxCmb.SelectedIndexChanged
		' While Module1.IgnoreEvent is True, a change to the selected index leaves both flags
		' untouched. StgxCmb's handler has no such check and always sets the flag.
		If Module1.IgnoreEvent Then Exit Sub
		TB_MACMT_Touched = True
		TfmxCmbChg = True
	End Sub
	
	Private Sub TonxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TonxTxt.TextChanged
        Input2Num(TonxTxt, 3, 0, 0)
	End Sub
	
	Private Sub TonxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TonxTxt.Enter
		Module1.EventGotFocus(TonxTxt, 2)
	End Sub
	
	Private Sub TonxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TonxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Module1.EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    ''' <summary>
    ''' CheckedChanged fires both for the button being cleared and for the one being set. Testing
    ''' Checked makes only the newly selected button count as an edit.
    ''' </summary>
    Private Sub MtpxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MtpxOpt.CheckedChanged
		If eventSender.Checked Then
            Dim Index As Short = MtpxOpt.GetIndex(eventSender)
            TB_MACMT_Touched = True
        End If
	End Sub
	
    Private Sub MwtxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MwtxTxt.TextChanged
        ' MwtxTxt, NbaxTxt and NbpxTxt all pass 2 and gl_keta, so these three fields are handled
        ' by Input2Num with the same settings.
        Input2Num(MwtxTxt, 2, gl_keta, 0)
	End Sub
	
	Private Sub MwtxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MwtxTxt.Enter
		Module1.EventGotFocus(MwtxTxt, 2)
	End Sub
	
	Private Sub MwtxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MwtxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Module1.EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    Private Sub NbaxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NbaxTxt.TextChanged
        Input2Num(NbaxTxt, 2, gl_keta, 0)
	End Sub
	
	Private Sub NbaxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NbaxTxt.Enter
		Module1.EventGotFocus(NbaxTxt, 2)
	End Sub
	
	Private Sub NbaxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles NbaxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Module1.EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    Private Sub NbpxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NbpxTxt.TextChanged
        Input2Num(NbpxTxt, 2, gl_keta, 0)
	End Sub
	
	Private Sub NbpxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NbpxTxt.Enter
		Module1.EventGotFocus(NbpxTxt, 2)
	End Sub
	
	Private Sub NbpxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles NbpxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Module1.EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    Private Sub PfmxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PfmxOpt.CheckedChanged
		If eventSender.Checked Then
            Dim Index As Short = PfmxOpt.GetIndex(eventSender)
            TB_MACMT_Touched = True
        End If
	End Sub
	
	Private Sub PrsxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PrsxTxt.TextChanged
        ' Takes 4 with a fixed 0, matching OgzxTxt's first numeric argument but not its computed
        ' one.
        Input2Num(PrsxTxt, 4, 0, 0)
	End Sub
	
	Private Sub PrsxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PrsxTxt.Enter
		Module1.EventGotFocus(PrsxTxt, 2)
	End Sub
	
	Private Sub PrsxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PrsxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Module1.EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Sets the flag on every index change, including while Module1.IgnoreEvent is True, unlike
	''' TfmxCmb.
	''' </summary>
	Private Sub StgxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles StgxCmb.SelectedIndexChanged
		TB_MACMT_Touched = True
	End Sub
	
    Private Sub TMPTsTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMPTsTxt.TextChanged
        ' TMPTsTxt and TMPTeTxt use the same arguments as TonxTxt, namely 3 and 0.
        Input2Num(TMPTsTxt, 3, 0, 0)
    End Sub

    Private Sub TMPTsTxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMPTsTxt.Enter
        Module1.EventGotFocus(TMPTsTxt, 2)
    End Sub

    ''' <summary>
    ''' Follows the shared KeyPress body. A code of 0 returned from EventKeyPress suppresses the
    ''' key.
    ''' </summary>
    Private Sub TMPTsTxt_KeyPress(ByVal sender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TMPTsTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_MACMT_Touched = True
        Module1.EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TMPTeTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMPTeTxt.TextChanged
        Input2Num(TMPTeTxt, 3, 0, 0)
    End Sub

    Private Sub TMPTeTxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMPTeTxt.Enter
        Module1.EventGotFocus(TMPTeTxt, 2)
    End Sub

    Private Sub TMPTeTxt_KeyPress(ByVal sender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TMPTeTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_MACMT_Touched = True
        Module1.EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub MPTTApOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MPTTAPOpt.CheckedChanged
        ' Follows the same pattern as MtpxOpt and PfmxOpt: only the button that becomes checked
        ' marks the form as touched.
        If eventSender.Checked Then
            Dim Index As Short = MPTTAPOpt.GetIndex(eventSender)
            TB_MACMT_Touched = True
        End If
    End Sub
End Class
