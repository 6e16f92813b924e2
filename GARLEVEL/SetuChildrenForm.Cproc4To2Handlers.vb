' Validates and formats keyboard input for the text box arrays of CPROC steps 4, 1 and 2 on
' SetuChildrenForm, using one repeated per-box pattern. TextChanged hands the changed box to
' Input2Num with numeric arguments fixed per field. Enter hands it to EventGotFocus with 2.
' KeyPress passes the key code through EventKeyPress and drops the key when it comes back as zero.
' Every KeyPress also raises the touched flag of its step (TB_CPROC4_Touched, TB_CPROC1_Touched or
' TB_CPROC2_Touched), which is form state read elsewhere. Each handler serves a whole control
' array and finds the sending box with GetIndex.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class SetuChildrenForm
    Inherits System.Windows.Forms.Form

    '************************************************
    '機能      テキストボックスのイベント
    '          KeyPressはテキストエリア以外の単なる制限なので、ここに記載されている。
    '引数      indexed   :テキストボックスコントロールアレイindex


    'ステップ数４_CPROC_____________________________
    Private Sub K4DutxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4DutxTxt.KeyPress
        ' Asc turns the typed character into a KeyAscii-style number held in a Short.
        ' EventKeyPress inspects and rewrites this number, not the Char itself.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K4DutxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' The flag is raised before EventKeyPress filters the key, so a key that is then rejected
        ' still marks step 4 as touched. None of these handlers resets it.
        TB_CPROC4_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        ' Writing the code back lets EventKeyPress substitute a different character as well as
        ' reject one. Whatever value it left in KeyAscii is what the box receives.
        eventArgs.KeyChar = Chr(KeyAscii)
        ' Zero is the reject signal. KeyChar already holds Chr(0), and Handled = True stops the
        ' box from inserting it, so this key leaves the text unchanged.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change to any box of the K4EgsxTxt array, including text assigned from code,
    ''' so Input2Num sees typed edits and loaded values alike.
    ''' </summary>
    Private Sub K4EgsxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4EgsxTxt.TextChanged
        Dim index As Short = K4EgsxTxt.GetIndex(eventSender)
        ' The box itself is passed, not its text, so Input2Num works on the live control.
        ' K1DutxTxt and K2DutxTxt also pass 3, 0, 0, but each call site holds its own numbers;
        ' changing one field's arguments touches only that call.
        Call Input2Num(K4EgsxTxt(index), 3, 0, 0)
    End Sub

    ''' <summary>
    ''' GetIndex picks the focused element so one handler covers the whole array. EventGotFocus then
    ''' receives that box and 2, the value every Enter handler here passes.
    ''' </summary>
    Private Sub K4EgsxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4EgsxTxt.Enter
        Dim index As Short = K4EgsxTxt.GetIndex(eventSender)
        Call EventGotFocus(K4EgsxTxt(index), 2)
    End Sub

    Private Sub K4EgsxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4EgsxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K4EgsxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' All step-4 boxes share this one flag, so it records that some step-4 field got a key
        ' press, not which field.
        TB_CPROC4_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' A code cleared by EventKeyPress ends here as a swallowed key. Any other value goes
        ' through as the possibly rewritten KeyChar.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K4FcsxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4FcsxTxt.TextChanged
        Dim index As Short = K4FcsxTxt.GetIndex(eventSender)
        ' gl_keta is not declared in this handler, so Input2Num gets whatever value it holds at
        ' the moment of the edit. K4GpsxTxt and K1PtmxTxt use the same 2, gl_keta, 0 set.
        Call Input2Num(K4FcsxTxt(index), 2, gl_keta, 0)
    End Sub


    Private Sub K4FcsxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4FcsxTxt.Enter
        Dim index As Short = K4FcsxTxt.GetIndex(eventSender)
        ' Same focus routine as the other step-4 boxes. Only the control passed differs.
        Call EventGotFocus(K4FcsxTxt(index), 2)
    End Sub


    Private Sub K4FcsxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4FcsxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K4FcsxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Pressing a key in K4FcsxTxt counts as touching step 4, even if EventKeyPress then
        ' rejects the key.
        TB_CPROC4_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' For example, if EventKeyPress turns the code into 0, KeyChar becomes Chr(0) and Handled
        ' is set, so nothing is typed.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K4FrqxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4FrqxTxt.TextChanged
        Dim index As Short = K4FrqxTxt.GetIndex(eventSender)
        ' The Frqx boxes of steps 4, 1 and 2 all pass 5, 0, 0, so they are checked alike.
        Call Input2Num(K4FrqxTxt(index), 5, 0, 0)
    End Sub

    Private Sub K4FrqxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4FrqxTxt.Enter
        Dim index As Short = K4FrqxTxt.GetIndex(eventSender)
        Call EventGotFocus(K4FrqxTxt(index), 2)
    End Sub

    Private Sub K4FrqxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4FrqxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K4FrqxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        TB_CPROC4_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The Gkdx box of step 4 passes 1, 0, 0, while K1GkdxTxt passes 3, 0, 0. A shared name suffix
    ''' does not mean shared arguments across steps, so compare each step's call when editing one.
    ''' </summary>
    Private Sub K4GkdxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4GkdxTxt.TextChanged
        Dim index As Short = K4GkdxTxt.GetIndex(eventSender)
        Call Input2Num(K4GkdxTxt(index), 1, 0, 0)
    End Sub
    Private Sub K4GkdxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4GkdxTxt.Enter
        Dim index As Short = K4GkdxTxt.GetIndex(eventSender)
        Call EventGotFocus(K4GkdxTxt(index), 2)
    End Sub
    ''' <summary>
    ''' Same key filter as every other box in this class. Only the flag it raises depends on the
    ''' step.
    ''' </summary>
    Private Sub K4GkdxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4GkdxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K4GkdxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        TB_CPROC4_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Handled must be set, not just KeyChar changed. Otherwise the box would try to insert
            ' the zero character.
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K4GpsxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4GpsxTxt.TextChanged
        Dim index As Short = K4GpsxTxt.GetIndex(eventSender)
        ' Uses the shared gl_keta like K4FcsxTxt. Both read its current value on each edit, so
        ' changing gl_keta affects the next edit, not text already entered.
        Call Input2Num(K4GpsxTxt(index), 2, gl_keta, 0)
    End Sub

    Private Sub K4GpsxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4GpsxTxt.Enter
        Dim index As Short = K4GpsxTxt.GetIndex(eventSender)
        ' The focus call is identical across fields, so any change to what 2 selects inside
        ' EventGotFocus reaches all of them at once.
        Call EventGotFocus(K4GpsxTxt(index), 2)
    End Sub

    Private Sub K4GpsxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4GpsxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K4GpsxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' The step-4 flag is set again on every key. The assignment is repeated but harmless,
        ' since it only ever sets True.
        TB_CPROC4_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K4GstxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4GstxTxt.TextChanged
        Dim index As Short = K4GstxTxt.GetIndex(eventSender)
        ' K4GstxTxt, K4OstxTxt and K1GstxTxt all pass 1, gl_keta, 0.
        Call Input2Num(K4GstxTxt(index), 1, gl_keta, 0)
    End Sub

    Private Sub K4GstxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4GstxTxt.Enter
        Dim index As Short = K4GstxTxt.GetIndex(eventSender)
        Call EventGotFocus(K4GstxTxt(index), 2)
    End Sub

    Private Sub K4GstxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4GstxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K4GstxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' The flag is set unconditionally, so even control keys routed through this handler count
        ' as a touch.
        TB_CPROC4_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K4OstxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4OstxTxt.TextChanged
        Dim index As Short = K4OstxTxt.GetIndex(eventSender)
        ' Same arguments as K4GstxTxt (1, gl_keta, 0). The two fields differ only in which array
        ' raised the event.
        Call Input2Num(K4OstxTxt(index), 1, gl_keta, 0)
    End Sub

    Private Sub K4OstxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4OstxTxt.Enter
        Dim index As Short = K4OstxTxt.GetIndex(eventSender)
        Call EventGotFocus(K4OstxTxt(index), 2)
    End Sub

    Private Sub K4OstxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4OstxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K4OstxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Raises the step-4 flag like its neighbours. A key here cannot mark steps 1 or 2.
        TB_CPROC4_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K4OutxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4OutxTxt.TextChanged
        Dim index As Short = K4OutxTxt.GetIndex(eventSender)
        ' The Outx and Ptpx boxes of steps 4 and 1 all pass 4, 0, 0.
        Call Input2Num(K4OutxTxt(index), 4, 0, 0)
    End Sub

    Private Sub K4OutxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4OutxTxt.Enter
        Dim index As Short = K4OutxTxt.GetIndex(eventSender)
        Call EventGotFocus(K4OutxTxt(index), 2)
    End Sub

    Private Sub K4OutxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4OutxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K4OutxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Order matters: the flag is set, then EventKeyPress runs, then the result is written
        ' back. Moving the write-back before the call would discard EventKeyPress's change.
        TB_CPROC4_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K4PtpxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4PtpxTxt.TextChanged
        Dim index As Short = K4PtpxTxt.GetIndex(eventSender)
        ' Same 4, 0, 0 as K4OutxTxt and K1PtpxTxt.
        Call Input2Num(K4PtpxTxt(index), 4, 0, 0)
    End Sub

    Private Sub K4PtpxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4PtpxTxt.Enter
        Dim index As Short = K4PtpxTxt.GetIndex(eventSender)
        Call EventGotFocus(K4PtpxTxt(index), 2)
    End Sub

    Private Sub K4PtpxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4PtpxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K4PtpxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Marks step 4 as touched for any key in the K4PtpxTxt array.
        TB_CPROC4_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K4SpdxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4SpdxTxt.TextChanged
        Dim index As Short = K4SpdxTxt.GetIndex(eventSender)
        Call Input2Num(K4SpdxTxt(index), 6, 0, 0)
    End Sub


    Private Sub K4SpdxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4SpdxTxt.Enter
        Dim index As Short = K4SpdxTxt.GetIndex(eventSender)
        Call EventGotFocus(K4SpdxTxt(index), 2)
    End Sub

    Private Sub K4SpdxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4SpdxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K4SpdxTxt.GetIndex(eventSender)
        Dim TextIndex As Short

        ' Last step-4 box. Like the others, it sets TB_CPROC4_Touched before filtering.
        TB_CPROC4_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    'ステップ数１_CPROC_____________________________

    Private Sub K1BmaxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1BmaxTxt.TextChanged
        Dim index As Short = K1BmaxTxt.GetIndex(eventSender)
        Dim Gl_Under_keta As Short

        ' The value is looked up again on every change from the currently selected SelectMcnKind.
        ' Switching the selection changes the argument for the next edit, but existing text is not
        ' revisited until it changes.
        Gl_Under_keta = GetUnderKetaByMctx(SelectMcnKind)

        ' This is the only kind of call here whose third argument comes from a per-change lookup
        ' rather than 0 or the shared gl_keta. K2BmaxTxt repeats the same lookup for step 2.
        Call Input2Num(K1BmaxTxt(index), 2, Gl_Under_keta, 0)
    End Sub

    Private Sub K1BmaxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1BmaxTxt.Enter
        Dim index As Short = K1BmaxTxt.GetIndex(eventSender)
        ' The Bmax box takes focus the same way as the fixed-argument boxes. Only its TextChanged
        ' path differs.
        Call EventGotFocus(K1BmaxTxt(index), 2)
    End Sub

    Private Sub K1BmaxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K1BmaxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K1BmaxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' From here on, key presses mark step 1 instead of step 4. A box copied between sections
        ' must have its flag name changed too.
        TB_CPROC1_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' As in step 4, a zero code from EventKeyPress rejects the key.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub K1DutxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1DutxTxt.TextChanged
        Dim index As Short = K1DutxTxt.GetIndex(eventSender)
        ' 3, 0, 0, the same as the Dutx box of step 2 and the Egsx box of step 4.
        Call Input2Num(K1DutxTxt(index), 3, 0, 0)
    End Sub

    Private Sub K1DutxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1DutxTxt.Enter
        Dim index As Short = K1DutxTxt.GetIndex(eventSender)
        Call EventGotFocus(K1DutxTxt(index), 2)
    End Sub

    Private Sub K1DutxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K1DutxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K1DutxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Step-1 touch flag, shared by every K1 box.
        TB_CPROC1_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K1FrqxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1FrqxTxt.TextChanged
        Dim index As Short = K1FrqxTxt.GetIndex(eventSender)
        ' 5, 0, 0, matching the other Frqx boxes.
        Call Input2Num(K1FrqxTxt(index), 5, 0, 0)
    End Sub

    Private Sub K1FrqxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1FrqxTxt.Enter
        Dim index As Short = K1FrqxTxt.GetIndex(eventSender)
        Call EventGotFocus(K1FrqxTxt(index), 2)
    End Sub

    Private Sub K1FrqxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K1FrqxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K1FrqxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Even a key EventKeyPress cancels sets TB_CPROC1_Touched.
        TB_CPROC1_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K1GkdxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1GkdxTxt.TextChanged
        Dim index As Short = K1GkdxTxt.GetIndex(eventSender)
        ' Passes 3 where K4GkdxTxt passes 1, so step 1 handles this field differently from step 4.
        Call Input2Num(K1GkdxTxt(index), 3, 0, 0)
    End Sub

    Private Sub K1GkdxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1GkdxTxt.Enter
        Dim index As Short = K1GkdxTxt.GetIndex(eventSender)
        Call EventGotFocus(K1GkdxTxt(index), 2)
    End Sub

    Private Sub K1GkdxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K1GkdxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K1GkdxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Marks step 1 as touched.
        TB_CPROC1_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K1GstxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1GstxTxt.TextChanged
        Dim index As Short = K1GstxTxt.GetIndex(eventSender)
        ' 1, gl_keta, 0, the same as the Gstx box of step 4.
        Call Input2Num(K1GstxTxt(index), 1, gl_keta, 0)
    End Sub

    Private Sub K1GstxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1GstxTxt.Enter
        Dim index As Short = K1GstxTxt.GetIndex(eventSender)
        Call EventGotFocus(K1GstxTxt(index), 2)
    End Sub

    Private Sub K1GstxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K1GstxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K1GstxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Step-1 flag is set before the key is filtered.
        TB_CPROC1_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K1OutxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1OutxTxt.TextChanged
        Dim index As Short = K1OutxTxt.GetIndex(eventSender)
        ' 4, 0, 0, like K4OutxTxt.
        Call Input2Num(K1OutxTxt(index), 4, 0, 0)
    End Sub

    Private Sub K1OutxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1OutxTxt.Enter
        Dim index As Short = K1OutxTxt.GetIndex(eventSender)
        Call EventGotFocus(K1OutxTxt(index), 2)
    End Sub

    Private Sub K1OutxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K1OutxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K1OutxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Any key in the K1OutxTxt array flags step 1.
        TB_CPROC1_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K1PtmxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1PtmxTxt.TextChanged
        Dim index As Short = K1PtmxTxt.GetIndex(eventSender)
        ' 2, gl_keta, 0, shared with K4FcsxTxt and K4GpsxTxt. Changing gl_keta affects all three
        ' on their next edit.
        Call Input2Num(K1PtmxTxt(index), 2, gl_keta, 0)
    End Sub

    Private Sub K1PtmxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1PtmxTxt.Enter
        Dim index As Short = K1PtmxTxt.GetIndex(eventSender)
        Call EventGotFocus(K1PtmxTxt(index), 2)
    End Sub

    Private Sub K1PtmxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K1PtmxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K1PtmxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Step-1 flag again. The handler body is the same as the other KeyPress handlers apart
        ' from the array and flag names.
        TB_CPROC1_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K1PtpxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1PtpxTxt.TextChanged
        Dim index As Short = K1PtpxTxt.GetIndex(eventSender)
        ' 4, 0, 0, matching K4PtpxTxt.
        Call Input2Num(K1PtpxTxt(index), 4, 0, 0)
    End Sub

    Private Sub K1PtpxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1PtpxTxt.Enter
        Dim index As Short = K1PtpxTxt.GetIndex(eventSender)
        Call EventGotFocus(K1PtpxTxt(index), 2)
    End Sub

    Private Sub K1PtpxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K1PtpxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K1PtpxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Flags step 1 for keys in K1PtpxTxt.
        TB_CPROC1_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K1SpdxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1SpdxTxt.TextChanged
        Dim index As Short = K1SpdxTxt.GetIndex(eventSender)
        ' 5, 0, 0 here versus 6, 0, 0 for K4SpdxTxt.
        Call Input2Num(K1SpdxTxt(index), 5, 0, 0)
    End Sub


    Private Sub K1SpdxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K1SpdxTxt.Enter
        Dim index As Short = K1SpdxTxt.GetIndex(eventSender)
        Call EventGotFocus(K1SpdxTxt(index), 2)
    End Sub

    Private Sub K1SpdxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K1SpdxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K1SpdxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Last step-1 box. It raises TB_CPROC1_Touched like the rest.
        TB_CPROC1_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    'ステップ数２_CPROC_____________________________
    Private Sub K2BmaxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2BmaxTxt.TextChanged
        Dim index As Short = K2BmaxTxt.GetIndex(eventSender)
        Dim Gl_Under_keta As Short

        ' Same per-change lookup as K1BmaxTxt, driven by the same SelectMcnKind, so both Bmax
        ' boxes follow one selection.
        Gl_Under_keta = GetUnderKetaByMctx(SelectMcnKind)

        ' 2 with the looked-up value and 0, the same call shape as K1BmaxTxt.
        Call Input2Num(K2BmaxTxt(index), 2, Gl_Under_keta, 0)
    End Sub

    Private Sub K2BmaxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2BmaxTxt.Enter
        Dim index As Short = K2BmaxTxt.GetIndex(eventSender)
        Call EventGotFocus(K2BmaxTxt(index), 2)
    End Sub

    Private Sub K2BmaxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K2BmaxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K2BmaxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Step-2 boxes raise TB_CPROC2_Touched, kept separate from the step-1 and step-4 flags.
        TB_CPROC2_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub K2DutxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2DutxTxt.TextChanged
        Dim index As Short = K2DutxTxt.GetIndex(eventSender)
        ' 3, 0, 0, the same as K1DutxTxt.
        Call Input2Num(K2DutxTxt(index), 3, 0, 0)
    End Sub

    Private Sub K2DutxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2DutxTxt.Enter
        Dim index As Short = K2DutxTxt.GetIndex(eventSender)
        Call EventGotFocus(K2DutxTxt(index), 2)
    End Sub

    Private Sub K2DutxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K2DutxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K2DutxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Marks step 2 as touched even when the key is rejected.
        TB_CPROC2_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K2FrqxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2FrqxTxt.TextChanged
        Dim index As Short = K2FrqxTxt.GetIndex(eventSender)
        ' 5, 0, 0, like every other Frqx box.
        Call Input2Num(K2FrqxTxt(index), 5, 0, 0)
    End Sub

    Private Sub K2FrqxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2FrqxTxt.Enter
        Dim index As Short = K2FrqxTxt.GetIndex(eventSender)
        Call EventGotFocus(K2FrqxTxt(index), 2)
    End Sub

    Private Sub K2FrqxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K2FrqxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K2FrqxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Step-2 flag for keys in K2FrqxTxt.
        TB_CPROC2_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub K2GflxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2GflxTxt.TextChanged
        Dim index As Short = K2GflxTxt.GetIndex(eventSender)
        ' 1, 0, 0, the same set as K4GkdxTxt.
        Call Input2Num(K2GflxTxt(index), 1, 0, 0)
    End Sub

    Private Sub K2GflxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K2GflxTxt.Enter
        Dim index As Short = K2GflxTxt.GetIndex(eventSender)
        ' Same focus routine and value 2 as every other box.
        Call EventGotFocus(K2GflxTxt(index), 2)
    End Sub

    Private Sub K2GflxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K2GflxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = K2GflxTxt.GetIndex(eventSender)
        Dim TextIndex As Short


        ' Last handler in the class. It raises TB_CPROC2_Touched before EventKeyPress runs.
        TB_CPROC2_Touched = True '一度でもタッチすればTRUE

        '組み合わせ誤り未チェック

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' Zero from EventKeyPress means the key is dropped. Any other code is typed as returned.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

End Class
