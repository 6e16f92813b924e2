' Switches the controls of a data-entry screen on, off, visible or hidden from a numeric code, and
' gives its numeric text boxes one shared set of handlers. SetEnabledByMctx runs four independent
' tests on the code in order, so a later test can override what an earlier one set for the same
' control. The load handler sets captions, fills the parent and sets the FormLoadFlg and
' TfmxCmbChg flags. Each text box runs Input2Num on change, EventGotFocus on entry and
' EventKeyPress on each key. Key presses and option changes set the shared TB_MACMT_Touched flag.
Partial Friend Class MacmtForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Applies the control states for code i_mctx and only reads the argument, so the caller's
	''' variable stays as it was despite ByRef. Because the four If blocks run one after another, a
	''' control ends in the state set by the last block that touches it. For example, with 7 the
	''' first block disables StgxLbl, but the third block's final branch then shows and re-enables
	''' it.
	''' </summary>
	Public Sub SetEnabledByMctx(ByRef i_mctx As Short)
        ' Codes 7 and 9 disable every control listed in this branch. Any other code takes the Else
        ' branch, which enables the same controls except the table-up group, whose state that
        ' branch leaves unchanged.
        If i_mctx = 7 Or i_mctx = 9 Then

            StgxCmb.Enabled = False
            StgxLbl.Enabled = False
            OgzxLbl.Enabled = False

            ' OgzxTxt stays enabled only when this block's Else enables it and the range test
            ' below also matches; otherwise that test's Else disables it again.
            OgzxTxt.Enabled = False

            PunchingFrm.Enabled = False
            AxixMinLbl.Enabled = False
            AxixMaxLbl.Enabled = False
            AxixXLbl.Enabled = False
            AxixTxt.Enabled = False
            AxaxTxt.Enabled = False
            AxixYLbl.Enabled = False
            AyixTxt.Enabled = False
            AyaxTxt.Enabled = False
            TonxLbl.Enabled = False
            TonxTxt.Enabled = False
            SIUnitsLbl.Enabled = False

            Frame2.Enabled = False

            Label6(16).Enabled = False
            CmxxTxt.Enabled = False
            Label6(17).Enabled = False
            Frame4(1).Enabled = False
            CpfxOpt(1).Enabled = False
            CpfxOpt(0).Enabled = False
            Label6(18).Enabled = False
            CmixTxt.Enabled = False
            Label6(19).Enabled = False
            Frame4(2).Enabled = False
            CatxOpt(1).Enabled = False
            CatxOpt(0).Enabled = False
            CyoxLbl.Enabled = False
            CyoxTxt.Enabled = False
            Label6(21).Enabled = False
            CydxTxt.Enabled = False
            Label6(22).Enabled = False
            Frame4(2).Enabled = False
            CrfxOpt(1).Enabled = False
            CrfxOpt(0).Enabled = False
            Label6(22).Enabled = False
            Frame4(3).Enabled = False
            AirBlowFrm.Enabled = False
            Frame4(4).Enabled = False
            AirxOpt(1).Enabled = False
            AirxOpt(0).Enabled = False
            AirMCodeLbl.Enabled = False
            AsmxLbl.Enabled = False
            AsmxTxt.Enabled = False
            AemxLbl.Enabled = False
            AemxTxt.Enabled = False
            TableUpFrm.Enabled = False
            TableUpOpt(0).Enabled = False
            TableUpOpt(1).Enabled = False
            TableMCodeLbl.Enabled = False
            TsmxTxt.Enabled = False
            TsmxLbl.Enabled = False
            TemxTxt.Enabled = False
            TemxLbl.Enabled = False
        Else

            StgxCmb.Enabled = True
            StgxLbl.Enabled = True
            OgzxLbl.Enabled = True
            OgzxTxt.Enabled = True

            PunchingFrm.Enabled = True
            AxixMinLbl.Enabled = True
            AxixMaxLbl.Enabled = True
            AxixXLbl.Enabled = True
            AxixTxt.Enabled = True
            AxaxTxt.Enabled = True
            AxixYLbl.Enabled = True
            AyixTxt.Enabled = True
            AyaxTxt.Enabled = True
            TonxLbl.Enabled = True
            TonxTxt.Enabled = True
            SIUnitsLbl.Enabled = True

            Frame2.Enabled = True

            Label6(16).Enabled = True
            CmxxTxt.Enabled = True
            Label6(17).Enabled = True
            Frame4(1).Enabled = True
            CpfxOpt(1).Enabled = True
            CpfxOpt(0).Enabled = True
            Label6(18).Enabled = True
            CmixTxt.Enabled = True
            Label6(19).Enabled = True
            Frame4(2).Enabled = True
            CatxOpt(1).Enabled = True
            CatxOpt(0).Enabled = True
            CyoxLbl.Enabled = True
            CyoxTxt.Enabled = True
            Label6(21).Enabled = True
            CydxTxt.Enabled = True
            Label6(22).Enabled = True
            Frame4(2).Enabled = True
            CrfxOpt(1).Enabled = True
            CrfxOpt(0).Enabled = True

            Label6(22).Enabled = True
            Frame4(3).Enabled = True
            AirBlowFrm.Enabled = True
            Frame4(4).Enabled = True
            AirxOpt(1).Enabled = True
            AirxOpt(0).Enabled = True
            AirMCodeLbl.Enabled = True
            AsmxLbl.Enabled = True
            AsmxTxt.Enabled = True
            AemxLbl.Enabled = True
            AemxTxt.Enabled = True
        End If

        ' Short holds up to 32767, so the largest range, ending at 27999, fits. A code in any of
        ' these ranges, such as 35 or 13500, disables the punching group, the fields from PfmxOpt
        ' to NbaxLbl, both combos, and the air, ene and table-up groups. OgzxTxt keeps whatever
        ' the first block set. With 35 the first block enables it and it stays enabled; with 100
        ' no range matches, so the Else below disables it.
        If (i_mctx >= 31 And i_mctx <= 49) Or (i_mctx >= 213 And i_mctx <= 239) Or i_mctx = 151 Or (i_mctx >= 241 And i_mctx <= 244) Or (i_mctx >= 24000 And i_mctx <= 27999) Or (i_mctx >= 13000 And i_mctx <= 13999) Then

            PunchingFrm.Enabled = False
            AxixTxt.Enabled = False
            AyixTxt.Enabled = False
            AxaxTxt.Enabled = False
            AyaxTxt.Enabled = False
            AxixXLbl.Enabled = False
            AxixYLbl.Enabled = False
            AxixMinLbl.Enabled = False
            AxixMaxLbl.Enabled = False
            TonxTxt.Enabled = False
            TonxLbl.Enabled = False

            PfmxOpt(0).Enabled = False
            PfmxOpt(1).Enabled = False
            PfmxLbl.Enabled = False
            MwtxTxt.Enabled = False
            MwtxLbl.Enabled = False
            HitxTxt.Enabled = False
            HitxLbl.Enabled = False
            PrsxTxt.Enabled = False
            PrsxLbl.Enabled = False
            NbpxTxt.Enabled = False
            NbpxLbl.Enabled = False
            NbaxTxt.Enabled = False
            NbaxLbl.Enabled = False

            TfmxCmb.Enabled = False
            TfmxCmbLbl.Enabled = False
            StgxCmb.Enabled = False
            StgxCmbLbl.Enabled = False

            MtpxOpt(0).Enabled = False
            MtpxOpt(1).Enabled = False
            MtpxLbl.Enabled = False
            CyoxTxt.Enabled = False
            CyoxLbl.Enabled = False

            AirBlowFrm.Enabled = False
            AirxOpt(0).Enabled = False
            AirxOpt(1).Enabled = False
            AirMCodeLbl.Enabled = False
            AsmxTxt.Enabled = False
            AsmxLbl.Enabled = False
            AemxTxt.Enabled = False
            AemxLbl.Enabled = False

            EneFrm.Enabled = False
            EnexOpt(0).Enabled = False
            EnexOpt(1).Enabled = False
            EneMCodeLbl.Enabled = False
            EsmxTxt.Enabled = False
            EsmxLbl.Enabled = False
            EemxTxt.Enabled = False
            EemxLbl.Enabled = False

            TableUpFrm.Enabled = False
            TableUpOpt(0).Enabled = False
            TableUpOpt(1).Enabled = False
            TableMCodeLbl.Enabled = False
            TsmxTxt.Enabled = False
            TsmxLbl.Enabled = False
            TemxTxt.Enabled = False
            TemxLbl.Enabled = False

            TfmxCmb.Enabled = False
        Else
            ' Outside the ranges the Ogzx field and its label are always disabled, even after the
            ' first block enabled them.
            OgzxTxt.Enabled = False
            OgzxLbl.Enabled = False
        End If

        ' None of these codes falls inside the ranges tested above, so enabling the combos here
        ' undoes nothing that block did. The combos are shown, and their plain labels and the Daix
        ' pair are hidden.
        If i_mctx = 6 Or i_mctx = 8 Or i_mctx = 202 Or i_mctx = 19 Or i_mctx = 206 Then
            TfmxCmb.Visible = True
            TfmxCmb.Enabled = True

            ' Here the plain Tfmx and Stgx labels are hidden and disabled, with the combos shown
            ' in their place.
            TfmxLbl.Visible = False
            TfmxLbl.Enabled = False
            StgxCmb.Visible = True
            StgxCmb.Enabled = True

            StgxLbl.Visible = False
            StgxLbl.Enabled = False

            DaixLbl.Visible = False
            DaixTxt.Visible = False

        ElseIf i_mctx = 204 Then
            ' Code 204 hides the Tfmx combo together with its caption label and keeps only the
            ' Stgx combo visible and enabled.
            TfmxCmbLbl.Visible = False
            TfmxCmb.Visible = False
            TfmxCmb.Enabled = False
            TfmxLbl.Visible = False
            TfmxLbl.Enabled = False
            StgxCmb.Visible = True
            StgxCmb.Enabled = True

            StgxLbl.Visible = False
            StgxLbl.Enabled = False

        Else
            ' Every other code shows the Tfmx combo without changing its Enabled value, so a code
            ' in the ranges above leaves it visible but disabled. The Stgx combo is replaced by
            ' its label, which is re-enabled here even for codes 7 and 9.
            TfmxCmbLbl.Visible = True
            TfmxCmb.Visible = True
            TfmxLbl.Visible = False
            TfmxLbl.Enabled = False
            StgxCmb.Visible = False
            StgxCmb.Enabled = False
            StgxLbl.Visible = True
            StgxLbl.Enabled = True
        End If

        ' The button is hidden for 11000 to 13999 and for 20000 to 29999, bands wider than the
        ' 13000–13999 and 24000–27999 ranges above. For example, 12000 hides the button but, being
        ' outside those ranges, leaves the punching group enabled.
        If (i_mctx >= 11000 And i_mctx <= 13999) Or (i_mctx >= 20000 And i_mctx <= 29999) Then
            AddTimeBtn.Visible = False
        Else
            AddTimeBtn.Visible = True
        End If
    End Sub
	
	''' <summary>
	''' Sets only captions, layout and flags. Control enable and visible states are applied by
	''' SetEnabledByMctx, not here.
	''' </summary>
	Private Sub MacmtForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Call SetCaptions()
        Me.Dock = System.Windows.Forms.DockStyle.Fill '全画面化
        ' The flags are set after SetCaptions, so any change raised while the captions are set
        ' still sees their earlier values.
        FormLoadFlg = True
        TfmxCmbChg = False

    End Sub
	
	'U-11700
	Private Sub OgxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OgxxTxt.TextChanged
		' The third argument is recomputed from GetUnderKetaByMctx(SelectMcnKind) on every change,
		' so it follows the current SelectMcnKind rather than a fixed value.
		Call Input2Num(OgxxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	
	Private Sub AemxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AemxTxt.TextChanged
		' AemxTxt passes 3 and 0, where the axis fields pass 4 and gl_keta; each text box fixes
		' its own arguments to Input2Num.
		Call Input2Num(AemxTxt, 3, 0, 0)
	End Sub
	
	Private Sub AemxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AemxTxt.Enter
		Call EventGotFocus(AemxTxt, 2)
	End Sub
	
	Private Sub AemxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles AemxTxt.KeyPress
		' The key character becomes a numeric code so it can go through EventKeyPress.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The touched flag is set for every key before filtering, so even a key that is later
		' dropped marks the screen as touched.
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		' Writing KeyAscii back means any change EventKeyPress makes to it reaches the text box in
		' place of the typed character.
		eventArgs.KeyChar = Chr(KeyAscii)
		' A zero code marks the event handled, so the text box drops the key.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub AirxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AirxOpt.CheckedChanged
		' CheckedChanged fires both for the option being cleared and for the one being set.
		' Testing Checked sets the touched flag once per switch, on the newly chosen option.
		If eventSender.Checked Then
			Dim Index As Short = AirxOpt.GetIndex(eventSender)
			TB_MACMT_Touched = True
		End If
	End Sub
	
	Private Sub AsmxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AsmxTxt.TextChanged
		Call Input2Num(AsmxTxt, 3, 0, 0)
	End Sub
	
	Private Sub AsmxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AsmxTxt.Enter
		Call EventGotFocus(AsmxTxt, 2)
	End Sub
	
	Private Sub AsmxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles AsmxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TemxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TemxTxt.TextChanged
		Call Input2Num(TemxTxt, 3, 0, 0)
	End Sub
	
	''' <summary>
	''' Every text box on this screen calls EventGotFocus on entry with the same second argument, 2.
	''' </summary>
	Private Sub TemxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TemxTxt.Enter
		Call EventGotFocus(TemxTxt, 2)
	End Sub
	
	Private Sub TemxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TemxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TableUpOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TableUpOpt.CheckedChanged
		' As with the other option arrays, only the option that becomes checked sets the touched
		' flag.
		If eventSender.Checked Then
			Dim Index As Short = TableUpOpt.GetIndex(eventSender)
			TB_MACMT_Touched = True
		End If
	End Sub
	
	Private Sub TsmxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TsmxTxt.TextChanged
		Call Input2Num(TsmxTxt, 3, 0, 0)
	End Sub
	
	Private Sub TsmxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TsmxTxt.Enter
		Call EventGotFocus(TsmxTxt, 2)
	End Sub
	
	Private Sub TsmxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TsmxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub AxaxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AxaxTxt.TextChanged
		' The axis limit fields pass the shared gl_keta, read at each change, so all of them
		' follow its current value on their next edit.
		Call Input2Num(AxaxTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub AxaxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AxaxTxt.Enter
		Call EventGotFocus(AxaxTxt, 2)
	End Sub
	
	Private Sub AxaxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles AxaxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub AxixTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AxixTxt.TextChanged
		Call Input2Num(AxixTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub AxixTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AxixTxt.Enter
		Call EventGotFocus(AxixTxt, 2)
	End Sub
	
	Private Sub AxixTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles AxixTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub AyaxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AyaxTxt.TextChanged
		Call Input2Num(AyaxTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub AyaxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AyaxTxt.Enter
		Call EventGotFocus(AyaxTxt, 2)
	End Sub
	
	Private Sub AyaxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles AyaxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub AyixTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AyixTxt.TextChanged
		Call Input2Num(AyixTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub AyixTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AyixTxt.Enter
		Call EventGotFocus(AyixTxt, 2)
	End Sub
	
	Private Sub AyixTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles AyixTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub CatxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CatxOpt.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = CatxOpt.GetIndex(eventSender)
			TB_MACMT_Touched = True
		End If
	End Sub
	
	Private Sub CmixTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmixTxt.TextChanged
		Call Input2Num(CmixTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub CmixTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmixTxt.Enter
		Call EventGotFocus(CmixTxt, 2)
	End Sub
	
	Private Sub CmixTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles CmixTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub CpfxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CpfxOpt.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = CpfxOpt.GetIndex(eventSender)
			TB_MACMT_Touched = True
		End If
	End Sub
	
	Private Sub CrfxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CrfxOpt.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = CrfxOpt.GetIndex(eventSender)
			TB_MACMT_Touched = True
		End If
	End Sub
	
	Private Sub CydxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CydxTxt.TextChanged
		' CydxTxt and CyoxTxt pass 3 with gl_keta, unlike the axis fields (4 with gl_keta) and the
		' Asmx, Aemx, Tsmx and Temx fields (3 with 0).
		Call Input2Num(CydxTxt, 3, gl_keta, 0)
	End Sub
	
	Private Sub CydxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CydxTxt.Enter
		Call EventGotFocus(CydxTxt, 2)
	End Sub
	
	Private Sub CydxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles CydxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub CyoxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CyoxTxt.TextChanged
		Call Input2Num(CyoxTxt, 3, gl_keta, 0)
	End Sub
	
	Private Sub CyoxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CyoxTxt.Enter
		Call EventGotFocus(CyoxTxt, 2)
	End Sub
	
	Private Sub CyoxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles CyoxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub CmxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmxxTxt.TextChanged
		Call Input2Num(CmxxTxt, 4, gl_keta, 0)
	End Sub
	
	Private Sub CmxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmxxTxt.Enter
		Call EventGotFocus(CmxxTxt, 2)
	End Sub
	
	Private Sub CmxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles CmxxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' EemxTxt and EsmxTxt use the fixed pair 3 and 0, the same as the air and table fields.
	''' </summary>
	Private Sub EemxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EemxTxt.TextChanged
		Call Input2Num(EemxTxt, 3, 0, 0)
	End Sub
	
	Private Sub EemxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EemxTxt.Enter
		Call EventGotFocus(EemxTxt, 2)
	End Sub
	
	Private Sub EemxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EemxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub EnexOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnexOpt.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = EnexOpt.GetIndex(eventSender)
			TB_MACMT_Touched = True
		End If
	End Sub
	
	Private Sub EsmxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EsmxTxt.TextChanged
		Call Input2Num(EsmxTxt, 3, 0, 0)
	End Sub
	
	Private Sub EsmxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EsmxTxt.Enter
		Call EventGotFocus(EsmxTxt, 2)
	End Sub
	
	Private Sub EsmxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EsmxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub HitxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HitxTxt.TextChanged
		' HitxTxt passes 4 with a fixed 0 rather than gl_keta, so changes to that shared value do
		' not affect it.
		Call Input2Num(HitxTxt, 4, 0, 0)
	End Sub
	
	Private Sub HitxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HitxTxt.Enter
		Call EventGotFocus(HitxTxt, 2)
	End Sub
	
	Private Sub HitxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles HitxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Handlers are wired by their Handles clauses, so this Enter handler works even though it sits
	''' apart from OgxxTxt's TextChanged handler above.
	''' </summary>
	Private Sub OgxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OgxxTxt.Enter
		Call EventGotFocus(OgxxTxt, 2)
	End Sub
	
	''' <summary>
	''' OgxxTxt follows the same key path as the other fields: set the flag, filter through
	''' EventKeyPress, write the code back, and drop the key on zero.
	''' </summary>
	Private Sub OgxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles OgxxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_MACMT_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	'U-11700
	Private Sub OgyxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OgyxTxt.TextChanged
		' OgyxTxt uses the same third argument as OgxxTxt, so both fields follow the current
		' SelectMcnKind.
		Call Input2Num(OgyxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	
	Private Sub OgyxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OgyxTxt.Enter
		Call EventGotFocus(OgyxTxt, 2)
	End Sub
End Class
