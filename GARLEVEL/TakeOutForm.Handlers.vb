' Wires the take-out form's numeric text boxes, combo boxes and detail buttons to shared input
' helpers, and records which groups of settings the user has edited. Each numeric box follows one
' pattern: TextChanged passes the box to Input2Num, Enter passes it to EventGotFocus, and KeyPress
' sends the key through EventKeyPress before setting one of three Touched flags. The Add_ boxes
' set TB_TK_FORMAT_CHK_Touched, the FTR_, PUP_, RRR_ and RTR_ boxes set
' TB_TK_MOVEMENT_RANGE_Touched, and the three combo boxes set TB_TK_RAIL_CON_Touched unless
' IgnoreEvent is on. The Load handler clears all three flags before it builds captions, combo
' contents and enable states. The detail buttons open modal forms and then give focus to the tree
' view on MDIForm1.
Partial Class TakeOutForm
    Inherits System.Windows.Forms.Form
#Region "¥Ç¥¶¥¤¥ó¥µ¡¼¤¬É¬ÍýÍü¤ò´í¤·ºí¤Ê¤¤µ­½Ò¤·¤Û¤¦¤Ê ¥Õ¥¡¥¤¥ë¤ÏÊÑ¹¹¤·¤Ê¤¤¤Ç¤¯¤À¤µ¤¤"
#End Region

#Region "Add_h_stdTxt eventArgs.keyAscii->KeyChar"
    ''' <summary>
    ''' Turns the typed character into its character code so EventKeyPress can work on it as a
    ''' number, then writes the code back into KeyChar. If the code is 0 after the call, Handled is
    ''' set, which stops the text box from inserting the character. Unlike the other Add_ boxes,
    ''' Add_h_stdTxt has only this key handler in this class, so it gets no Input2Num call on text
    ''' change and no EventGotFocus call on entry.
    ''' </summary>
    Private Sub Add_h_stdTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_h_stdTxt.KeyPress
        Dim keyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(keyAscii)
        ' The flag is set before the zero check, so even a keystroke that ends up rejected marks
        ' the format-check settings as edited. Only KeyPress sets it, so text assigned from code,
        ' which raises only TextChanged, does not.
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(keyAscii)
        If keyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
#End Region

#Region "Add_iTxt To TextBoxEx"
    ''' <summary>
    ''' Every numeric box in this class passes the same arguments, 4, gl_keta and 0, to Input2Num,
    ''' so a change to gl_keta affects all of them at once. The call runs on every text change,
    ''' including changes made from code.
    ''' </summary>
    Private Sub Add_iTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_iTxt.TextChanged
        Input2Num(Add_iTxt, 4, gl_keta, 0)
    End Sub
    ''' <summary>
    ''' Enter fires whenever the box gains focus, by mouse or by keyboard. Every box in this class
    ''' passes 2 as the second argument to EventGotFocus.
    ''' </summary>
    Private Sub Add_iTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_iTxt.Enter
        EventGotFocus(Add_iTxt, 2)
    End Sub
    ''' <summary>
    ''' Uses the same key path as Add_h_stdTxt: the code goes through EventKeyPress and is written
    ''' back, and a 0 marks the key handled. The box belongs to the format-check group, so it sets
    ''' TB_TK_FORMAT_CHK_Touched.
    ''' </summary>
    Private Sub Add_iTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_iTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
#End Region

#Region "Add_j_maxTxt To TextBoxEx"
    ''' <summary>
    ''' The max and min boxes below, together with their _LC counterparts, repeat the Add_iTxt
    ''' handlers unchanged. The only difference between them is the control passed in.
    ''' </summary>
    Private Sub Add_j_maxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_j_maxTxt.TextChanged
        Input2Num(Add_j_maxTxt, 4, gl_keta, 0)
    End Sub
    Private Sub Add_j_maxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_j_maxTxt.Enter
        EventGotFocus(Add_j_maxTxt, 2)
    End Sub
    ''' <summary>
    ''' A rejected key, one left at code 0, still counts as a format-check edit, because the flag is
    ''' set first.
    ''' </summary>
    Private Sub Add_j_maxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_j_maxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
#End Region

#Region "Add_j_maxTxt_LC To TextBoxEx"
    ''' <summary>
    ''' Uses the same Input2Num arguments as Add_j_maxTxt, so the _LC box accepts exactly the same
    ''' input as its counterpart.
    ''' </summary>
    Private Sub Add_j_maxTxt_LC_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_j_maxTxt_LC.TextChanged
        Input2Num(Add_j_maxTxt_LC, 4, gl_keta, 0)
    End Sub
    ''' <summary>
    ''' This method's name places its underscores differently from the other Enter handlers. The
    ''' Handles clause, not the name, is what binds it to Add_j_maxTxt_LC.Enter.
    ''' </summary>
    Private Sub Add_j_maxTxt__LCEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_j_maxTxt_LC.Enter
        EventGotFocus(Add_j_maxTxt_LC, 2)
    End Sub
    ''' <summary>
    ''' Sets the format-check flag, as the non-_LC boxes do, so an edit in either box of the pair
    ''' marks the same group.
    ''' </summary>
    Private Sub Add_j_maxTxt_LC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_j_maxTxt_LC.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
#End Region

#Region "Add_j_minTxt To TextBoxEx"
    ''' <summary>
    ''' Gets the same numeric handling as the other Add_ boxes.
    ''' </summary>
    Private Sub Add_j_minTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_j_minTxt.TextChanged
        Input2Num(Add_j_minTxt, 4, gl_keta, 0)
    End Sub
    Private Sub Add_j_minTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_j_minTxt.Enter
        EventGotFocus(Add_j_minTxt, 2)
    End Sub
    Private Sub Add_j_minTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_j_minTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
#End Region

#Region "Add_j_minTxt_LC To TextBoxEx"
    ''' <summary>
    ''' Gets the same numeric handling as Add_j_minTxt.
    ''' </summary>
    Private Sub Add_j_minTxt_LC_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_j_minTxt_LC.TextChanged
        Input2Num(Add_j_minTxt_LC, 4, gl_keta, 0)
    End Sub
    Private Sub Add_j_minTxt_LC_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_j_minTxt_LC.Enter
        EventGotFocus(Add_j_minTxt_LC, 2)
    End Sub
    ''' <summary>
    ''' Sets TB_TK_FORMAT_CHK_Touched, as every Add_ key handler does.
    ''' </summary>
    Private Sub Add_j_minTxt_LC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_j_minTxt_LC.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
#End Region

#Region "Add_v_maxTxt To TextBoxEx"
    ''' <summary>
    ''' The v_ boxes below repeat the j_ pattern, with the same Input2Num arguments and the same
    ''' format-check flag.
    ''' </summary>
    Private Sub Add_v_maxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_v_maxTxt.TextChanged
        Input2Num(Add_v_maxTxt, 4, gl_keta, 0)
    End Sub
    Private Sub Add_v_maxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_v_maxTxt.Enter
        EventGotFocus(Add_v_maxTxt, 2)
    End Sub
    Private Sub Add_v_maxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_v_maxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
#End Region

#Region "Add_v_minTxt To TextBoxEx"
    ''' <summary>
    ''' Same handling as Add_v_maxTxt.
    ''' </summary>
    Private Sub Add_v_minTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_v_minTxt.TextChanged
        Input2Num(Add_v_minTxt, 4, gl_keta, 0)
    End Sub
    Private Sub Add_v_minTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_v_minTxt.Enter
        EventGotFocus(Add_v_minTxt, 2)
    End Sub
    Private Sub Add_v_minTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_v_minTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
#End Region

#Region "Add_v_stdTxt To TextBoxEx"
    ''' <summary>
    ''' Same handling as the other v_ boxes.
    ''' </summary>
    Private Sub Add_v_stdTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_v_stdTxt.TextChanged
        Input2Num(Add_v_stdTxt, 4, gl_keta, 0)
    End Sub
    Private Sub Add_v_stdTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_v_stdTxt.Enter
        EventGotFocus(Add_v_stdTxt, 2)
    End Sub
    ''' <summary>
    ''' Last of the Add_ key handlers. The Add_ key handlers are the only ones here that set
    ''' TB_TK_FORMAT_CHK_Touched.
    ''' </summary>
    Private Sub Add_v_stdTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_v_stdTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
#End Region

    ''' <summary>
    ''' IgnoreEvent lets code change the selection without the change counting as an edit. While it
    ''' is True, TB_TK_RAIL_CON_Touched keeps its current value. Otherwise any index change sets the
    ''' flag, including a change to no selection.
    ''' </summary>
    Private Sub Final_cut_devCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Final_cut_devCmb.SelectedIndexChanged
        If IgnoreEvent Then Exit Sub
        TB_TK_RAIL_CON_Touched = True
    End Sub
    ''' <summary>
    ''' Load runs before the form is first shown. It resets the edit flags and then builds the form
    ''' in a fixed order: captions, combo contents, enable states, and finally SetUpControls with
    ''' the current EditMode.
    ''' </summary>
    Private Sub TakeOutForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'MDIƒtƒH[ƒ€he“\‚è•t‚¯
        Me.Dock = System.Windows.Forms.DockStyle.Fill
        ' FormLoadFlg stays True across all the setup calls below and is cleared only after
        ' SetUpControls returns. There is no error handling here, so an exception in any of those
        ' calls leaves it True.
        FormLoadFlg = True

        'Ï‚¿”ÍˆÍ(“_×)Žæ“¾‚Ìs‚íê‡ ƒtƒ‰ƒO‚ÅŽw’è2005.08.16
        TB_TK_FORMAT_CHK_Touched = False
        TB_TK_RAIL_CON_Touched = False
        TB_TK_MOVEMENT_RANGE_Touched = False
        'END 2005.08.16

        '•W€Žº‚ÌÝ’è
        SetCaptions()

        '‚±‚ÌƒtƒH[ƒ€‚ÌComboBoxƒI[ƒvƒI
        Call CreCmb()

        ' ŠeƒRƒ“ƒgƒ[ƒ‹‚ÌEnableÝ’è
        Call SetEnable()

        ' Runs after SetEnable, and receives this form together with EditMode.
        Call SetUpControls(Me, EditMode)

        FormLoadFlg = False
    End Sub
    ''' <summary>
    ''' The FTR_, PUP_, RRR_ and RTR_ boxes form the movement-range group. They get the same
    ''' Input2Num and EventGotFocus arguments as the Add_ boxes but set a different flag.
    ''' </summary>
    Private Sub FTR_Mcon_xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FTR_Mcon_xTxt.TextChanged
        Input2Num(FTR_Mcon_xTxt, 4, gl_keta, 0)
    End Sub
    Private Sub FTR_Mcon_xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FTR_Mcon_xTxt.Enter
        EventGotFocus(FTR_Mcon_xTxt, 2)
    End Sub
    Private Sub FTR_Mcon_xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FTR_Mcon_xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        ' Set before the zero check, so a key that EventKeyPress rejects still marks the movement
        ' range as edited.
        TB_TK_MOVEMENT_RANGE_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same numeric handling as FTR_Mcon_xTxt.
    ''' </summary>
    Private Sub FTR_MquantTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FTR_MquantTxt.TextChanged
        Input2Num(FTR_MquantTxt, 4, gl_keta, 0)
    End Sub
    Private Sub FTR_MquantTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FTR_MquantTxt.Enter
        EventGotFocus(FTR_MquantTxt, 2)
    End Sub
    Private Sub FTR_MquantTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FTR_MquantTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        ' Sets TB_TK_MOVEMENT_RANGE_Touched, like every FTR_ key handler.
        TB_TK_MOVEMENT_RANGE_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same numeric handling as the other FTR_ boxes.
    ''' </summary>
    Private Sub FTR_Parts_dTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FTR_Parts_dTxt.TextChanged
        Input2Num(FTR_Parts_dTxt, 4, gl_keta, 0)
    End Sub
    Private Sub FTR_Parts_dTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FTR_Parts_dTxt.Enter
        EventGotFocus(FTR_Parts_dTxt, 2)
    End Sub
    Private Sub FTR_Parts_dTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FTR_Parts_dTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_MOVEMENT_RANGE_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' ShowDialog blocks until the detail form closes, so the focus call runs only after the dialog
    ''' is dismissed. Focus then moves to the tree view on MDIForm1, not back to this form.
    ''' </summary>
    Private Sub PadInfBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PadInfBtn.Click
        PadInfForm.ShowDialog()
        MDIForm1.TreeView_window.Focus()
    End Sub
    ''' <summary>
    ''' The PUP_ boxes follow the movement-range pattern of the FTR_ boxes.
    ''' </summary>
    Private Sub PUP_Mcon_xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PUP_Mcon_xTxt.TextChanged
        Input2Num(PUP_Mcon_xTxt, 4, gl_keta, 0)
    End Sub
    Private Sub PUP_Mcon_xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PUP_Mcon_xTxt.Enter
        EventGotFocus(PUP_Mcon_xTxt, 2)
    End Sub
    Private Sub PUP_Mcon_xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PUP_Mcon_xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_MOVEMENT_RANGE_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same handling as PUP_Mcon_xTxt, for the second coordinate box.
    ''' </summary>
    Private Sub PUP_Mcon_yTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PUP_Mcon_yTxt.TextChanged
        Input2Num(PUP_Mcon_yTxt, 4, gl_keta, 0)
    End Sub
    Private Sub PUP_Mcon_yTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PUP_Mcon_yTxt.Enter
        EventGotFocus(PUP_Mcon_yTxt, 2)
    End Sub
    Private Sub PUP_Mcon_yTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PUP_Mcon_yTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        ' Marks the movement range as edited, even when the key is rejected.
        TB_TK_MOVEMENT_RANGE_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same numeric handling as the other PUP_ boxes.
    ''' </summary>
    Private Sub PUP_MquantTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PUP_MquantTxt.TextChanged
        Input2Num(PUP_MquantTxt, 4, gl_keta, 0)
    End Sub
    Private Sub PUP_MquantTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PUP_MquantTxt.Enter
        EventGotFocus(PUP_MquantTxt, 2)
    End Sub
    Private Sub PUP_MquantTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PUP_MquantTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_MOVEMENT_RANGE_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Opens the rail detail form modally, then, like PadInfBtn, moves focus to the tree view on
    ''' MDIForm1 once it closes.
    ''' </summary>
    Private Sub RailInfBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RailInfBtn.Click
        RailInfForm.ShowDialog()
        MDIForm1.TreeView_window.Focus()
    End Sub
    ''' <summary>
    ''' The RRR_ boxes also belong to the movement-range group.
    ''' </summary>
    Private Sub RRR_Mcon_xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RRR_Mcon_xTxt.TextChanged
        Input2Num(RRR_Mcon_xTxt, 4, gl_keta, 0)
    End Sub
    Private Sub RRR_Mcon_xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RRR_Mcon_xTxt.Enter
        EventGotFocus(RRR_Mcon_xTxt, 2)
    End Sub
    Private Sub RRR_Mcon_xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles RRR_Mcon_xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_MOVEMENT_RANGE_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same numeric handling as RRR_Mcon_xTxt.
    ''' </summary>
    Private Sub RRR_MquantTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RRR_MquantTxt.TextChanged
        Input2Num(RRR_MquantTxt, 4, gl_keta, 0)
    End Sub
    Private Sub RRR_MquantTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RRR_MquantTxt.Enter
        EventGotFocus(RRR_MquantTxt, 2)
    End Sub
    Private Sub RRR_MquantTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles RRR_MquantTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_MOVEMENT_RANGE_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The RTR_ Y limit boxes are also movement-range inputs, with the same Input2Num arguments as
    ''' every other box here.
    ''' </summary>
    Private Sub RTR_Y_MaxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RTR_Y_MaxTxt.TextChanged
        Input2Num(RTR_Y_MaxTxt, 4, gl_keta, 0)
    End Sub
    Private Sub RTR_Y_MaxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RTR_Y_MaxTxt.Enter
        EventGotFocus(RTR_Y_MaxTxt, 2)
    End Sub
    Private Sub RTR_Y_MaxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles RTR_Y_MaxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        ' Set before the zero check, as in the other movement-range handlers.
        TB_TK_MOVEMENT_RANGE_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same numeric handling as RTR_Y_MaxTxt. The two limits are formatted the same way and are not
    ''' compared with each other here.
    ''' </summary>
    Private Sub RTR_Y_MinTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RTR_Y_MinTxt.TextChanged
        Input2Num(RTR_Y_MinTxt, 4, gl_keta, 0)
    End Sub
    Private Sub RTR_Y_MinTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RTR_Y_MinTxt.Enter
        EventGotFocus(RTR_Y_MinTxt, 2)
    End Sub
    Private Sub RTR_Y_MinTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles RTR_Y_MinTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_MOVEMENT_RANGE_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Opens the sensor detail form modally, then moves focus to the tree view on MDIForm1.
    ''' </summary>
    Private Sub SensorBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SensorBtn.Click
        SensorInfForm.ShowDialog()
        MDIForm1.TreeView_window.Focus()
    End Sub
    ''' <summary>
    ''' Same modal-then-focus sequence as the other detail buttons.
    ''' </summary>
    Private Sub SubPunchInfBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SubPunchInfBtn.Click
        SubPunchInfForm.ShowDialog()
        MDIForm1.TreeView_window.Focus()
    End Sub
    Private Sub BasePicTkout_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles BasePicTkout.Paint

    End Sub
    ''' <summary>
    ''' Like Final_cut_devCmb, this combo marks the rail settings as edited unless IgnoreEvent is
    ''' set.
    ''' </summary>
    Private Sub Tk_kindDspCmb_LC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tk_kindDspCmb_LC.SelectedIndexChanged
        If IgnoreEvent Then Exit Sub
        TB_TK_RAIL_CON_Touched = True
    End Sub
    ''' <summary>
    ''' Same IgnoreEvent guard and flag as the _LC combo. A selection change in either combo of the
    ''' pair sets the same flag.
    ''' </summary>
    Private Sub Tk_kindDspCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tk_kindDspCmb.SelectedIndexChanged
        If IgnoreEvent Then Exit Sub
        TB_TK_RAIL_CON_Touched = True
    End Sub
End Class
