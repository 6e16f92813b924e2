' Wires the form's indexed text-box arrays for three groups of numeric fields to shared input
' helpers. The K2 boxes set TB_CPROC2_Touched, the K3 boxes set TB_CPROC3_Touched and the PAS
' boxes set TB_CPIAS_Touched. Each handler first maps the sender back to its array slot with
' GetIndex, then hands that box to a helper. TextChanged passes it to Input2Num with per-field
' arguments, Enter passes it to EventGotFocus with 2, and KeyPress runs the typed key through
' EventKeyPress before Windows Forms inserts it. The touched flags are set here only from key
' presses, so text assigned in code raises TextChanged and reaches Input2Num without these
' handlers setting any flag.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Math

Partial Friend Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Raised on every change to the text, including each keystroke and any value assigned in code,
    ''' so Input2Num sees every intermediate value. This box uses the 1, 0, 0 pattern that
    ''' PASGskdxTxt also uses, while the other boxes passing 1 pass gl_keta as the third argument.
    ''' </summary>
    Private Sub K2GkdxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2GkdxTxt.TextChanged
        ' GetIndex returns the position of the raising box inside the control array, so one
        ' handler serves every element and K2GkdxTxt(Index) refers to the same box as eventSender.
        Dim Index As Short = K2GkdxTxt.GetIndex(eventSender)
        Call Input2Num(K2GkdxTxt(Index), 1, 0, 0)
    End Sub
    ''' <summary>
    ''' Raised when the box gains focus by mouse or keyboard. Every Enter handler here passes the
    ''' constant 2, so all these fields get the same focus treatment from EventGotFocus.
    ''' </summary>
    Private Sub K2GkdxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2GkdxTxt.Enter
        Dim Index As Short = K2GkdxTxt.GetIndex(eventSender)
        Call EventGotFocus(K2GkdxTxt(Index), 2)
    End Sub
    ''' <summary>
    ''' KeyPress fires before the character is inserted into the box, which is why the key can still
    ''' be replaced or dropped in this handler.
    ''' </summary>
    Private Sub K2GkdxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K2GkdxTxt.KeyPress
        ' Asc yields the character code of the typed key, and the code is kept in a variable so
        ' EventKeyPress can receive it and any change it makes can be read back.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K2GkdxTxt.GetIndex(eventSender)
        ' The flag is set before the key is filtered, so even a keystroke that EventKeyPress
        ' rejects marks the CPROC2 group as touched. Control keys such as Backspace also arrive
        ' through KeyPress and set it too.
        TB_CPROC2_Touched = True
        ' Whatever value KeyAscii holds after this call is what the next lines apply to the box.
        Call EventKeyPress(KeyAscii)
        ' Writing the code back lets a substitute character chosen by EventKeyPress replace the
        ' typed one. When the value is unchanged, the same character is simply reassigned.
        eventArgs.KeyChar = Chr(KeyAscii)
        ' Zero is the rejection signal. Handled = True makes Windows Forms discard the key, so
        ' with KeyAscii 0 the box text stays as it was and TextChanged is not raised for this key.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' This box differs from K2GkdxTxt only in the second argument, 4 instead of 1. The third
    ''' argument stays 0.
    ''' </summary>
    Private Sub K2OutxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2OutxTxt.TextChanged
        Dim Index As Short = K2OutxTxt.GetIndex(eventSender)
        Call Input2Num(K2OutxTxt(Index), 4, 0, 0)
    End Sub
    Private Sub K2OutxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2OutxTxt.Enter
        Dim Index As Short = K2OutxTxt.GetIndex(eventSender)
        Call EventGotFocus(K2OutxTxt(Index), 2)
    End Sub
    ''' <summary>
    ''' K2OutxTxt shares the CPROC2 flag with the other K2 arrays. A key in any of them counts as a
    ''' change to the whole group, because the flag is not kept per field.
    ''' </summary>
    Private Sub K2OutxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K2OutxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K2OutxTxt.GetIndex(eventSender)
        TB_CPROC2_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub K2PtmxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2PtmxTxt.TextChanged
        Dim Index As Short = K2PtmxTxt.GetIndex(eventSender)
        ' Unlike the K2 boxes above, the third argument is the shared gl_keta, so this field is
        ' handled with whatever gl_keta holds at the moment of each edit. A later change to
        ' gl_keta affects only edits made after it.
        Call Input2Num(K2PtmxTxt(Index), 2, gl_keta, 0)
    End Sub
    Private Sub K2PtmxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2PtmxTxt.Enter
        Dim Index As Short = K2PtmxTxt.GetIndex(eventSender)
        Call EventGotFocus(K2PtmxTxt(Index), 2)
    End Sub
    Private Sub K2PtmxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K2PtmxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K2PtmxTxt.GetIndex(eventSender)
        ' Setting the flag again is harmless. Once it is True, further keys leave it True, and
        ' none of these handlers resets it to False.
        TB_CPROC2_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub K2SpdxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2SpdxTxt.TextChanged
        Dim Index As Short = K2SpdxTxt.GetIndex(eventSender)
        ' The second argument 5 with a third argument of 0 is shared with K3SpdxTxt, K3FrqxTxt,
        ' PASFrqixTxt and PASFrqpxTxt.
        Call Input2Num(K2SpdxTxt(Index), 5, 0, 0)
    End Sub
    Private Sub K2SpdxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2SpdxTxt.Enter
        Dim Index As Short = K2SpdxTxt.GetIndex(eventSender)
        Call EventGotFocus(K2SpdxTxt(Index), 2)
    End Sub
    Private Sub K2SpdxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K2SpdxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K2SpdxTxt.GetIndex(eventSender)
        TB_CPROC2_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' This is the one TextChanged handler here that works out its third argument at run time
    ''' instead of passing 0 or gl_keta.
    ''' </summary>
    Private Sub K3BmaxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3BmaxTxt.TextChanged
        Dim Index As Short = K3BmaxTxt.GetIndex(eventSender)
        Dim keta2 As Short

        ' The value is recomputed on every change, so switching SelectMcnKind takes effect for
        ' this box at its next edit without any re-binding. For example, if GetUnderKetaByMctx
        ' returned 3 for the current kind, Input2Num would receive the box, 2, 3 and 0.
        keta2 = GetUnderKetaByMctx(SelectMcnKind)

        ' The second argument 2 matches the other boxes passing 2, but here it is paired with the
        ' computed keta2 rather than gl_keta or 0.
        Call Input2Num(K3BmaxTxt(Index), 2, keta2, 0)

    End Sub

    Private Sub K3BmaxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3BmaxTxt.Enter
        Dim Index As Short = K3BmaxTxt.GetIndex(eventSender)
        Call EventGotFocus(K3BmaxTxt(Index), 2)
    End Sub
    ''' <summary>
    ''' From here on, the K3 arrays raise TB_CPROC3_Touched instead of the CPROC2 flag. Pasting one
    ''' of these handlers into a K2 or PAS array without changing the flag would credit edits to the
    ''' wrong group.
    ''' </summary>
    Private Sub K3BmaxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K3BmaxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K3BmaxTxt.GetIndex(eventSender)
        ' Set before EventKeyPress runs, as in the K2 handlers, so rejected keys still count as
        ' touching the CPROC3 group.
        TB_CPROC3_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub K3DutxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3DutxTxt.TextChanged
        Dim Index As Short = K3DutxTxt.GetIndex(eventSender)
        ' The second argument 3 appears only here and in PASDutixTxt, both with 0 as the third
        ' argument.
        Call Input2Num(K3DutxTxt(Index), 3, 0, 0)
    End Sub
    Private Sub K3DutxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3DutxTxt.Enter
        Dim Index As Short = K3DutxTxt.GetIndex(eventSender)
        Call EventGotFocus(K3DutxTxt(Index), 2)
    End Sub
    Private Sub K3DutxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K3DutxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K3DutxTxt.GetIndex(eventSender)
        TB_CPROC3_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub K3FcsxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3FcsxTxt.TextChanged
        Dim Index As Short = K3FcsxTxt.GetIndex(eventSender)
        ' The 2 and gl_keta pairing is the same as in K2PtmxTxt, K3GpsxTxt, K3PtmxTxt and
        ' PASGspsxTxt, so Input2Num treats all five alike.
        Call Input2Num(K3FcsxTxt(Index), 2, gl_keta, 0)
    End Sub

    Private Sub K3FcsxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3FcsxTxt.Enter
        Dim Index As Short = K3FcsxTxt.GetIndex(eventSender)
        Call EventGotFocus(K3FcsxTxt(Index), 2)
    End Sub
    Private Sub K3FcsxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K3FcsxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K3FcsxTxt.GetIndex(eventSender)
        TB_CPROC3_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub K3FrqxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3FrqxTxt.TextChanged
        Dim Index As Short = K3FrqxTxt.GetIndex(eventSender)
        Call Input2Num(K3FrqxTxt(Index), 5, 0, 0)
    End Sub
    Private Sub K3FrqxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3FrqxTxt.Enter
        Dim Index As Short = K3FrqxTxt.GetIndex(eventSender)
        Call EventGotFocus(K3FrqxTxt(Index), 2)
    End Sub
    Private Sub K3FrqxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K3FrqxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K3FrqxTxt.GetIndex(eventSender)
        TB_CPROC3_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub K3GkdxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3GkdxTxt.TextChanged
        Dim Index As Short = K3GkdxTxt.GetIndex(eventSender)
        ' K3GkdxTxt shares its suffix with K2GkdxTxt but passes 4 instead of 1, so the two boxes
        ' are not handled alike by Input2Num.
        Call Input2Num(K3GkdxTxt(Index), 4, 0, 0)
    End Sub
    Private Sub K3GkdxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3GkdxTxt.Enter
        Dim Index As Short = K3GkdxTxt.GetIndex(eventSender)
        Call EventGotFocus(K3GkdxTxt(Index), 2)
    End Sub
    Private Sub K3GkdxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K3GkdxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K3GkdxTxt.GetIndex(eventSender)
        ' A key typed in this box marks CPROC3, not CPROC2, even though the box has the same
        ' suffix as a K2 field.
        TB_CPROC3_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub K3GpsxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3GpsxTxt.TextChanged
        Dim Index As Short = K3GpsxTxt.GetIndex(eventSender)
        ' Shares the 2 and gl_keta pairing with K3FcsxTxt, so both fields follow the current
        ' gl_keta.
        Call Input2Num(K3GpsxTxt(Index), 2, gl_keta, 0)
    End Sub

    Private Sub K3GpsxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3GpsxTxt.Enter
        Dim Index As Short = K3GpsxTxt.GetIndex(eventSender)
        Call EventGotFocus(K3GpsxTxt(Index), 2)
    End Sub
    Private Sub K3GpsxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K3GpsxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K3GpsxTxt.GetIndex(eventSender)
        TB_CPROC3_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub K3GstxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3GstxTxt.TextChanged
        Dim Index As Short = K3GstxTxt.GetIndex(eventSender)
        ' The 1 and gl_keta pairing is also used by PASFcusxTxt and PASGsgsxTxt. K2GkdxTxt and
        ' PASGskdxTxt pass 1 with 0 instead.
        Call Input2Num(K3GstxTxt(Index), 1, gl_keta, 0)
    End Sub

    Private Sub K3GstxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3GstxTxt.Enter
        Dim Index As Short = K3GstxTxt.GetIndex(eventSender)
        Call EventGotFocus(K3GstxTxt(Index), 2)
    End Sub
    Private Sub K3GstxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K3GstxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K3GstxTxt.GetIndex(eventSender)
        TB_CPROC3_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub K3OutxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3OutxTxt.TextChanged
        Dim Index As Short = K3OutxTxt.GetIndex(eventSender)
        ' Same arguments as K2OutxTxt. The two Outx boxes are told apart only by which touched
        ' flag their KeyPress handlers set.
        Call Input2Num(K3OutxTxt(Index), 4, 0, 0)
    End Sub
    Private Sub K3OutxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3OutxTxt.Enter
        Dim Index As Short = K3OutxTxt.GetIndex(eventSender)
        Call EventGotFocus(K3OutxTxt(Index), 2)
    End Sub
    Private Sub K3OutxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K3OutxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K3OutxTxt.GetIndex(eventSender)
        TB_CPROC3_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub K3PnoxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3PnoxTxt.TextChanged
        Dim Index As Short = K3PnoxTxt.GetIndex(eventSender)
        ' Passes 4 with 0, the pairing also used by K2OutxTxt, K3GkdxTxt, K3OutxTxt and K3PtpxTxt.
        Call Input2Num(K3PnoxTxt(Index), 4, 0, 0)
    End Sub
    Private Sub K3PnoxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3PnoxTxt.Enter
        Dim Index As Short = K3PnoxTxt.GetIndex(eventSender)
        Call EventGotFocus(K3PnoxTxt(Index), 2)
    End Sub
    Private Sub K3PnoxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K3PnoxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K3PnoxTxt.GetIndex(eventSender)
        TB_CPROC3_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub K3PtmxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3PtmxTxt.TextChanged
        Dim Index As Short = K3PtmxTxt.GetIndex(eventSender)
        ' Same arguments as K2PtmxTxt, so the CPROC2 and CPROC3 Ptmx boxes are handled alike apart
        ' from their touched flags.
        Call Input2Num(K3PtmxTxt(Index), 2, gl_keta, 0)
    End Sub
    Private Sub K3PtmxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3PtmxTxt.Enter
        Dim Index As Short = K3PtmxTxt.GetIndex(eventSender)
        Call EventGotFocus(K3PtmxTxt(Index), 2)
    End Sub
    Private Sub K3PtmxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K3PtmxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K3PtmxTxt.GetIndex(eventSender)
        TB_CPROC3_Touched = True

        ' The flag assignment above must stay ahead of this call so the group is marked even when
        ' the key is cleared to zero.
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub K3PtpxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3PtpxTxt.TextChanged
        Dim Index As Short = K3PtpxTxt.GetIndex(eventSender)
        ' The pairing 4 and 0 matches K3PnoxTxt, its neighbour in the CPROC3 group.
        Call Input2Num(K3PtpxTxt(Index), 4, 0, 0)
    End Sub
    Private Sub K3PtpxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3PtpxTxt.Enter
        Dim Index As Short = K3PtpxTxt.GetIndex(eventSender)
        Call EventGotFocus(K3PtpxTxt(Index), 2)
    End Sub
    Private Sub K3PtpxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K3PtpxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K3PtpxTxt.GetIndex(eventSender)
        TB_CPROC3_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub K3SpdxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3SpdxTxt.TextChanged
        Dim Index As Short = K3SpdxTxt.GetIndex(eventSender)
        Call Input2Num(K3SpdxTxt(Index), 5, 0, 0)
    End Sub
    Private Sub K3SpdxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K3SpdxTxt.Enter
        Dim Index As Short = K3SpdxTxt.GetIndex(eventSender)
        Call EventGotFocus(K3SpdxTxt(Index), 2)
    End Sub
    Private Sub K3SpdxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K3SpdxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = K3SpdxTxt.GetIndex(eventSender)
        ' The last CPROC3 handler before the PAS arrays, which switch to TB_CPIAS_Touched.
        TB_CPROC3_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub PASDutixTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASDutixTxt.TextChanged
        Dim Index As Short = PASDutixTxt.GetIndex(eventSender)
        ' The second argument 3 with 0 matches K3DutxTxt, the other box handled with 3.
        Call Input2Num(PASDutixTxt(Index), 3, 0, 0)
    End Sub
    Private Sub PASDutixTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASDutixTxt.Enter
        Dim Index As Short = PASDutixTxt.GetIndex(eventSender)
        Call EventGotFocus(PASDutixTxt(Index), 2)
    End Sub
    Private Sub PASDutixTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASDutixTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = PASDutixTxt.GetIndex(eventSender)
        ' The PAS boxes raise a third flag, TB_CPIAS_Touched, so edits here are tracked separately
        ' from both the CPROC2 and CPROC3 groups.
        TB_CPIAS_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub PASDutpxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASDutpxTxt.TextChanged
        Dim Index As Short = PASDutpxTxt.GetIndex(eventSender)
        ' Passes 2 with a fixed 0, whereas the other boxes passing 2 use gl_keta or, for
        ' K3BmaxTxt, the computed keta2.
        Call Input2Num(PASDutpxTxt(Index), 2, 0, 0)
    End Sub
    Private Sub PASDutpxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASDutpxTxt.Enter
        Dim Index As Short = PASDutpxTxt.GetIndex(eventSender)
        Call EventGotFocus(PASDutpxTxt(Index), 2)
    End Sub
    Private Sub PASDutpxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASDutpxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = PASDutpxTxt.GetIndex(eventSender)
        TB_CPIAS_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub PASFcusxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASFcusxTxt.TextChanged
        Dim Index As Short = PASFcusxTxt.GetIndex(eventSender)
        ' The 1 and gl_keta pairing matches K3GstxTxt and PASGsgsxTxt.
        Call Input2Num(PASFcusxTxt(Index), 1, gl_keta, 0)
    End Sub
    Private Sub PASFcusxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASFcusxTxt.Enter
        Dim Index As Short = PASFcusxTxt.GetIndex(eventSender)
        Call EventGotFocus(PASFcusxTxt(Index), 2)
    End Sub
    Private Sub PASFcusxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASFcusxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = PASFcusxTxt.GetIndex(eventSender)
        TB_CPIAS_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub PASFrqixTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASFrqixTxt.TextChanged
        Dim Index As Short = PASFrqixTxt.GetIndex(eventSender)
        ' PASFrqixTxt and PASFrqpxTxt are separate control arrays with identical TextChanged,
        ' Enter and KeyPress handling, including the same touched flag.
        Call Input2Num(PASFrqixTxt(Index), 5, 0, 0)
    End Sub
    Private Sub PASFrqixTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASFrqixTxt.Enter
        Dim Index As Short = PASFrqixTxt.GetIndex(eventSender)
        Call EventGotFocus(PASFrqixTxt(Index), 2)
    End Sub
    Private Sub PASFrqixTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASFrqixTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = PASFrqixTxt.GetIndex(eventSender)
        TB_CPIAS_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub PASFrqpxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASFrqpxTxt.TextChanged
        Dim Index As Short = PASFrqpxTxt.GetIndex(eventSender)
        ' Same 5 and 0 arguments as PASFrqixTxt above.
        Call Input2Num(PASFrqpxTxt(Index), 5, 0, 0)
    End Sub
    Private Sub PASFrqpxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASFrqpxTxt.Enter
        Dim Index As Short = PASFrqpxTxt.GetIndex(eventSender)
        Call EventGotFocus(PASFrqpxTxt(Index), 2)
    End Sub
    Private Sub PASFrqpxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASFrqpxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = PASFrqpxTxt.GetIndex(eventSender)
        TB_CPIAS_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub PASGsgsxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASGsgsxTxt.TextChanged
        Dim Index As Short = PASGsgsxTxt.GetIndex(eventSender)
        ' Follows gl_keta, like PASFcusxTxt, although both pass 1 as the second argument just as
        ' PASGskdxTxt does with 0.
        Call Input2Num(PASGsgsxTxt(Index), 1, gl_keta, 0)
    End Sub
    Private Sub PASGsgsxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASGsgsxTxt.Enter
        Dim Index As Short = PASGsgsxTxt.GetIndex(eventSender)
        Call EventGotFocus(PASGsgsxTxt(Index), 2)
    End Sub
    Private Sub PASGsgsxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASGsgsxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = PASGsgsxTxt.GetIndex(eventSender)
        TB_CPIAS_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub PASGskdxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASGskdxTxt.TextChanged
        Dim Index As Short = PASGskdxTxt.GetIndex(eventSender)
        ' The 1 and 0 pairing matches K2GkdxTxt, while the PAS boxes on either side that pass 1
        ' use gl_keta instead.
        Call Input2Num(PASGskdxTxt(Index), 1, 0, 0)
    End Sub
    Private Sub PASGskdxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASGskdxTxt.Enter
        Dim Index As Short = PASGskdxTxt.GetIndex(eventSender)
        Call EventGotFocus(PASGskdxTxt(Index), 2)
    End Sub
    Private Sub PASGskdxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PASGskdxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = PASGskdxTxt.GetIndex(eventSender)
        ' Any key in this box, accepted or not, marks the CPIAS group as touched before
        ' EventKeyPress decides its fate.
        TB_CPIAS_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub PASGspsxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASGspsxTxt.TextChanged
        Dim Index As Short = PASGspsxTxt.GetIndex(eventSender)
        ' Passes 2 with gl_keta, the same arguments as K3FcsxTxt, K3GpsxTxt and both Ptmx boxes.
        Call Input2Num(PASGspsxTxt(Index), 2, gl_keta, 0)
    End Sub
    ''' <summary>
    ''' Focus handling for this box matches every other array here, passing 2 to EventGotFocus.
    ''' </summary>
    Private Sub PASGspsxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PASGspsxTxt.Enter
        Dim Index As Short = PASGspsxTxt.GetIndex(eventSender)
        Call EventGotFocus(PASGspsxTxt(Index), 2)
    End Sub

End Class
