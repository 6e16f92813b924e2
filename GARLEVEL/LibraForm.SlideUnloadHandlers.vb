' Handles input events for the numeric text boxes of the slide clamp and unload info sections,
' plus the unload kind combo box. Each text box gets the same three handlers: TextChanged passes
' the box to Input2Num with 4, gl_keta and 0, Enter passes it to EventGotFocus with 2, and
' KeyPress runs the typed character through EventKeyPress. Key presses set
' TB_LB_SLIDE_CLAMP_Touched for the slide clamp boxes and TB_LB_UL_INF_Touched for the unload
' boxes, so each flag records that the user typed in that section. These TextChanged handlers set
' no flag, so assigning Text from code does not mark a section through them.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class LibraForm
    Inherits System.Windows.Forms.Form

#Region " LostFocus処理 "

    '*************************************************************************************
    '* 機能   : フォームのコントロールがフォーカスを受け取った時の処理～スリードクランプ～
    '*
    '* 返り値 : なし
    '*
    '* 機能説明 : フォームのコントロールがフォーカスを受け取った時の処理をおこなう。
    '*
    '*************************************************************************************
    Private Sub SLID_CLUMPStrock_headTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SLID_CLUMPStrock_headTxt.TextChanged
        ' This runs on every change to Text, including changes made by code, so whatever Input2Num
        ' does to the box also happens when values are loaded into it.
        Input2Num(SLID_CLUMPStrock_headTxt, 4, gl_keta, 0)
    End Sub
    Private Sub SLID_CLUMPStrock_headTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SLID_CLUMPStrock_headTxt.Enter
        EventGotFocus(SLID_CLUMPStrock_headTxt, 2)
    End Sub
    Private Sub SLID_CLUMPStrock_headTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SLID_CLUMPStrock_headTxt.KeyPress
        ' KeyChar is converted to a Short code so EventKeyPress can work on it. The code is then
        ' written back to KeyChar, so if EventKeyPress changes the code, the box receives the new
        ' character instead.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' The flag is set before filtering, so even a key that EventKeyPress rejects still marks
        ' the slide clamp section as touched.
        TB_LB_SLIDE_CLAMP_Touched = True
        EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' A code of 0 after EventKeyPress means the key is rejected. Setting Handled stops the
        ' text box from inserting it.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub SLIDE_CLUMPSpaceTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SLIDE_CLUMPSpaceTxt.TextChanged
        ' SLIDE_CLUMPSpaceTxt is a control array whose elements share one handler. GetIndex maps
        ' the sender back to its element, so Input2Num acts on the box that changed and not on a
        ' fixed one.
        Dim Index As Short = SLIDE_CLUMPSpaceTxt.GetIndex(eventSender)
        Input2Num(SLIDE_CLUMPSpaceTxt(Index), 4, gl_keta, 0)
    End Sub
    Private Sub SLIDE_CLUMPSpaceTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SLIDE_CLUMPSpaceTxt.Enter
        Dim Index As Short = SLIDE_CLUMPSpaceTxt.GetIndex(eventSender)
        ' The same indexing as in TextChanged applies here, so focus handling works on whichever
        ' array element was entered.
        EventGotFocus(SLIDE_CLUMPSpaceTxt(Index), 2)
    End Sub
    Private Sub SLIDE_CLUMPSpaceTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SLIDE_CLUMPSpaceTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = SLIDE_CLUMPSpaceTxt.GetIndex(eventSender)
        ' The array boxes share the slide clamp flag with SLID_CLUMPStrock_headTxt, so typing in
        ' any of them marks the same section.
        TB_LB_SLIDE_CLAMP_Touched = True
        EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub UL_INFCarr_Parts_lTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UL_INFCarr_Parts_lTxt.TextChanged
        Input2Num(UL_INFCarr_Parts_lTxt, 4, gl_keta, 0)
    End Sub
    Private Sub UL_INFCarr_Parts_lTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UL_INFCarr_Parts_lTxt.Enter
        EventGotFocus(UL_INFCarr_Parts_lTxt, 2)
    End Sub
    Private Sub UL_INFCarr_Parts_lTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles UL_INFCarr_Parts_lTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' The unload info boxes use TB_LB_UL_INF_Touched instead, which keeps the two sections'
        ' touched states separate. This handler and the other unload handlers follow the same
        ' filter-and-write-back steps as the slide clamp ones.
        TB_LB_UL_INF_Touched = True
        EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub UL_INFCarr_Parts_wTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UL_INFCarr_Parts_wTxt.TextChanged
        Input2Num(UL_INFCarr_Parts_wTxt, 4, gl_keta, 0)
    End Sub
    Private Sub UL_INFCarr_Parts_wTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UL_INFCarr_Parts_wTxt.Enter
        EventGotFocus(UL_INFCarr_Parts_wTxt, 2)
    End Sub
    Private Sub UL_INFCarr_Parts_wTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles UL_INFCarr_Parts_wTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_LB_UL_INF_Touched = True
        EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub UL_INFCenter_Std_PsTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UL_INFCenter_Std_PsTxt.TextChanged
        Input2Num(UL_INFCenter_Std_PsTxt, 4, gl_keta, 0)
    End Sub
    Private Sub UL_INFCenter_Std_PsTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UL_INFCenter_Std_PsTxt.Enter
        EventGotFocus(UL_INFCenter_Std_PsTxt, 2)
    End Sub
    Private Sub UL_INFCenter_Std_PsTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles UL_INFCenter_Std_PsTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_LB_UL_INF_Touched = True
        EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub UL_INFEnd_Std_PsTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UL_INFEnd_Std_PsTxt.TextChanged
        Input2Num(UL_INFEnd_Std_PsTxt, 4, gl_keta, 0)
    End Sub
    Private Sub UL_INFEnd_Std_PsTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UL_INFEnd_Std_PsTxt.Enter
        EventGotFocus(UL_INFEnd_Std_PsTxt, 2)
    End Sub
    Private Sub UL_INFEnd_Std_PsTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles UL_INFEnd_Std_PsTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_LB_UL_INF_Touched = True
        EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub UL_INFKindCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UL_INFKindCmb.SelectedIndexChanged
        ' While IgnoreEvent is True, a selection change does not count as a user edit. While it is
        ' False, any selection change marks the unload section touched.
        If IgnoreEvent = True Then Exit Sub
        ' The combo box has no KeyPress handler here, so the selection change is where the unload
        ' section is marked touched.
        TB_LB_UL_INF_Touched = True
    End Sub
    Private Sub UL_INFTipStd_PsTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UL_INFTipStd_PsTxt.TextChanged
        Input2Num(UL_INFTipStd_PsTxt, 4, gl_keta, 0)
    End Sub
    Private Sub UL_INFTipStd_PsTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UL_INFTipStd_PsTxt.Enter
        EventGotFocus(UL_INFTipStd_PsTxt, 2)
    End Sub
    Private Sub UL_INFTipStd_PsTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles UL_INFTipStd_PsTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_LB_UL_INF_Touched = True
        EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The arguments passed here are the same as for every other box in this file: 4, gl_keta and 0
    ''' to Input2Num, and 2 to EventGotFocus. A change to one box's input rules therefore has to be
    ''' made in each handler separately.
    ''' </summary>
    Private Sub UL_INFUL_SafetyTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UL_INFUL_SafetyTxt.TextChanged
        Input2Num(UL_INFUL_SafetyTxt, 4, gl_keta, 0)
    End Sub
    Private Sub UL_INFUL_SafetyTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UL_INFUL_SafetyTxt.Enter
        EventGotFocus(UL_INFUL_SafetyTxt, 2)
    End Sub
    ''' <summary>
    ''' As in the other unload handlers, the flag is set before EventKeyPress runs, so a rejected
    ''' key still counts as touching the unload section.
    ''' </summary>
    Private Sub UL_INFUL_SafetyTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles UL_INFUL_SafetyTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_LB_UL_INF_Touched = True
        EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

#End Region

End Class
