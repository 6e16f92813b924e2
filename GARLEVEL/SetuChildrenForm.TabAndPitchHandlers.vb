' Handles page switches on a tabbed form and the events of three numeric text-box arrays. On a tab
' change, four panels are hidden, except on the second page, where each is shown only if its Tag
' reads "True". Focus then moves to a control on the new page. Each text box is re-checked by
' Input2Num when its text changes and goes through EventGotFocus on entry. On every keystroke it
' sets a section's touched flag and passes the key through EventKeyPress, which can cancel it.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Compatibility = Microsoft.VisualBasic.Compatibility
Partial Friend Class SetuChildrenForm
	Inherits System.Windows.Forms.Form

	Private Sub SSTab1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.SelectedIndexChanged
		Static PreviousTab As Short = SSTab1.SelectedIndex

		If SSTab1.SelectedIndex = 0 Then 
			BasePicCPROC1.Visible = False
			BasePicCPROC2.Visible = False
			BasePicCPROC3.Visible = False
			BasePicCPROC4.Visible = False
			MySetFocus(DECtype1xCmb(1))
		ElseIf SSTab1.SelectedIndex = 1 Then 
			' Tag is compared as trimmed text, so " True " also shows the panel. Any other value,
			' including an empty Tag, hides it.
			If Trim(CStr(BasePicCPROC1.Tag)) = "True" Then
				BasePicCPROC1.Visible = True
			Else
				BasePicCPROC1.Visible = False
			End If
			If Trim(CStr(BasePicCPROC2.Tag)) = "True" Then
				BasePicCPROC2.Visible = True
			Else
				BasePicCPROC2.Visible = False
			End If
			If Trim(CStr(BasePicCPROC3.Tag)) = "True" Then
				BasePicCPROC3.Visible = True
			Else
				BasePicCPROC3.Visible = False
			End If
			If Trim(CStr(BasePicCPROC4.Tag)) = "True" Then
				BasePicCPROC4.Visible = True
			Else
				BasePicCPROC4.Visible = False
			End If
			' Focus is requested on element 2 of each of the four K arrays in turn, one call after
			' another.
			MySetFocus(K1SpdxTxt(2))
			MySetFocus(K2SpdxTxt(2))
			MySetFocus(K3SpdxTxt(2))
			MySetFocus(K4SpdxTxt(2))
		ElseIf SSTab1.SelectedIndex = 2 Then 
			BasePicCPROC1.Visible = False
			BasePicCPROC2.Visible = False
			BasePicCPROC3.Visible = False
			BasePicCPROC4.Visible = False
			MySetFocus(PASOutxTxt(0))
		ElseIf SSTab1.SelectedIndex = 3 Then 
			BasePicCPROC1.Visible = False
			BasePicCPROC2.Visible = False
			BasePicCPROC3.Visible = False
			BasePicCPROC4.Visible = False
			MySetFocus(EGEAnlxTxt(0))
		End If
		
		PreviousTab = SSTab1.SelectedIndex
	End Sub

	Private Sub K4PpicTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4PpicTxt.TextChanged
		' GetIndex maps the sender back to its slot in the control array, so one handler serves
		' every box in the array.
		Dim Index As Short = K4PpicTxt.GetIndex(eventSender)
		Input2Num(K4PpicTxt(Index), 4, 0, 0)
	End Sub

	Private Sub K4PpicTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4PpicTxt.Enter
		Dim Index As Short = K4PpicTxt.GetIndex(eventSender)
		EventGotFocus(K4PpicTxt(Index), 2)
	End Sub
	
	Private Sub K4PpicTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4PpicTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = K4PpicTxt.GetIndex(eventSender)
		' The flag is set before EventKeyPress runs, so a key that the filter then rejects still
		' marks the fourth section as touched.
		TB_CPROC4_Touched = True
		EventKeyPress(KeyAscii)
		' The possibly changed code is written back into KeyChar. If the filter turned it into 0,
		' Handled is set so the character never reaches the box.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub K4PhedTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4PhedTxt.TextChanged
		Dim Index As Short = K4PhedTxt.GetIndex(eventSender)
		Input2Num(K4PhedTxt(Index), 4, 0, 0)
	End Sub
	
	Private Sub K4PhedTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4PhedTxt.Enter
		Dim Index As Short = K4PhedTxt.GetIndex(eventSender)
		EventGotFocus(K4PhedTxt(Index), 2)
	End Sub
	
	Private Sub K4PhedTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4PhedTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = K4PhedTxt.GetIndex(eventSender)
		' This array sets the same TB_CPROC4_Touched flag as K4PpicTxt, so an edit in either one
		' marks the same section.
		TB_CPROC4_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub PASPPicxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASPPicxTxt.TextChanged
		Dim Index As Short = PASPPicxTxt.GetIndex(eventSender)
		Input2Num(PASPPicxTxt(Index), 4, 0, 0)
	End Sub
	
	Private Sub PASPPicxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASPPicxTxt.Enter
		Dim Index As Short = PASPPicxTxt.GetIndex(eventSender)
		EventGotFocus(PASPPicxTxt(Index), 2)
	End Sub
	
	Private Sub PASPPicxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASPPicxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = PASPPicxTxt.GetIndex(eventSender)
		' Unlike the two K4 arrays, keystrokes here set TB_CPIAS_Touched, not TB_CPROC4_Touched.
		TB_CPIAS_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
