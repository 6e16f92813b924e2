' Shows and edits one record of settings for the current selection. On load, the form applies
' localized captions, prepares its controls for the current EditMode and fills two combo boxes
' from global tables. It then reads the record for SelectMcnk and shows either the data panel or a
' no-data label. While the user edits, numeric text boxes are reformatted on every change, and key
' presses or newly checked option buttons set the shared TB_LASHD_Touched flag. FormLoadFlg is
' True for the whole of the load sequence and False again once the record has been shown.
Partial Class LashdForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナが生成したコード "
	''' <summary>
	''' Sets every caption from string resources in hLib, so this must run after hLib is available
	''' and before the form is shown. Several controls share one resource id, so editing that string
	''' changes all of them.
	''' </summary>
	Public Sub SetCaptions()
		' The font is set up from resource ids 10000 and 10001 before any text is assigned, so
		' every caption below is drawn with the localized font.
		RESDEFINE.SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		Frame2.Text = MyLoadResString(hLib, 1601)
		Label11(7).Text = MyLoadResString(hLib, 1602)
		Label11(8).Text = MyLoadResString(hLib, 1603)
		Label11(9).Text = MyLoadResString(hLib, 1604)
		Label11(10).Text = MyLoadResString(hLib, 1605)
		Frame1.Text = MyLoadResString(hLib, 1606)
		Label11(32).Text = MyLoadResString(hLib, 1607)
		Label11(29).Text = MyLoadResString(hLib, 1608)
		' Id 1629 is used here out of the running 1601–1628 sequence, so ids cannot be inferred
		' from label order.
		Label11(11).Text = MyLoadResString(hLib, 1629)
		Label11(18).Text = MyLoadResString(hLib, 1609)
		' Id 1609 is also used for Label11(1) below, so these three labels always show identical
		' text.
		Label11(27).Text = MyLoadResString(hLib, 1609)
		Label11(2).Text = MyLoadResString(hLib, 1610)
		Label11(19).Text = MyLoadResString(hLib, 1610)
		Label11(26).Text = MyLoadResString(hLib, 1610)
		Label11(3).Text = MyLoadResString(hLib, 1611)
		Frame17(8).Text = MyLoadResString(hLib, 1612)
		Frame18(1).Text = MyLoadResString(hLib, 1613)
		Label11(17).Text = MyLoadResString(hLib, 1614)
		Label11(28).Text = MyLoadResString(hLib, 1614)
		Label11(20).Text = MyLoadResString(hLib, 1615)
		Label11(25).Text = MyLoadResString(hLib, 1615)
		Frame18(0).Text = MyLoadResString(hLib, 1616)
		Frame17(7).Text = MyLoadResString(hLib, 1617)
		Frame17(6).Text = MyLoadResString(hLib, 1618)
		Frame17(3).Text = MyLoadResString(hLib, 1619)
		Frame17(2).Text = MyLoadResString(hLib, 1620)
		Frame17(1).Text = MyLoadResString(hLib, 1621)
		Frame17(0).Text = MyLoadResString(hLib, 1622)
		Label11(0).Text = MyLoadResString(hLib, 1623)
		Label11(16).Text = MyLoadResString(hLib, 1624)
		Label11(15).Text = MyLoadResString(hLib, 1625)
		Label11(14).Text = MyLoadResString(hLib, 1626)
		Label11(13).Text = MyLoadResString(hLib, 1627)
		Label11(12).Text = MyLoadResString(hLib, 1628)
		Label11(1).Text = MyLoadResString(hLib, 1609)
		' Each of the seven option-button pairs gets the same two captions: index 1 takes string 3
		' and index 0 takes string 4. A new pair must follow the same index-to-id mapping to match
		' the others.
		LASWnoxOpt(1).Text = MyLoadResString(hLib, 3)
		LASAlcxOpt(1).Text = MyLoadResString(hLib, 3)
		LASZacxOpt(1).Text = MyLoadResString(hLib, 3)
		LASSbpxOpt(1).Text = MyLoadResString(hLib, 3)
		LASClcxOpt(1).Text = MyLoadResString(hLib, 3)
		LASNcfxOpt(1).Text = MyLoadResString(hLib, 3)
		LASAgsxOpt(1).Text = MyLoadResString(hLib, 3)
		LASWnoxOpt(0).Text = MyLoadResString(hLib, 4)
		LASAlcxOpt(0).Text = MyLoadResString(hLib, 4)
		LASZacxOpt(0).Text = MyLoadResString(hLib, 4)
		LASSbpxOpt(0).Text = MyLoadResString(hLib, 4)
		LASClcxOpt(0).Text = MyLoadResString(hLib, 4)
		LASNcfxOpt(0).Text = MyLoadResString(hLib, 4)
		LASAgsxOpt(0).Text = MyLoadResString(hLib, 4)
		' NonDataLbl gets its text here even though Load decides whether it is visible.
		NonDataLbl.Text = MyLoadResString(hLib, 5)
	End Sub
	''' <summary>
	''' The order of steps matters: captions, control setup, combo lists, then the record. The lists
	''' therefore already hold their items when the record's values are written to the screen.
	''' </summary>
	Private Sub LashdForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim RcdCnt As Short
		
		SetCaptions()
		
		Me.Dock = System.Windows.Forms.DockStyle.Fill
		
		' Raised for the whole load sequence and lowered at the end, so other code can tell
		' programmatic filling apart from user edits.
		FormLoadFlg = True
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		
		' Repaints immediately so the wait cursor and captions appear before the database read
		' starts.
		Me.Refresh()
		
		' Enables or locks the controls according to the shared EditMode before any values are
		' placed in them.
		SetUpControls(Me, EditMode)
		
		
		
		Call CreCmbsLASHD()
		
		' A result of -1 is the case in which the record is shown. Any other value, including 0,
		' hides the data panel and shows the no-data label. For example, -1 makes BasePicLaser
		' visible and fills it, while 0 leaves the panel hidden and the controls unfilled.
		RcdCnt = GetCurDBLASHD(SelectMcnk)
		If RcdCnt = -1 Then
			
			NonDataLbl.Visible = False
			BasePicLaser.Visible = True
			
			' Copies the values just read into the on-screen controls. It is only reached in the
			' -1 branch, so with no data the controls keep whatever SetUpControls left.
			SetGlobalToGamenLASHD()
		Else
			NonDataLbl.Visible = True
			BasePicLaser.Visible = False
		End If
		
		
		' Lowered only after the screen is filled, so change events raised while values were
		' written still see the flag set.
		FormLoadFlg = False
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	''' <summary>
	''' Rebuilds both combo lists from 1-based global tables, clearing first so repeated calls do
	''' not duplicate items. Item position follows table order: with a count of 3, entries 1, 2 and
	''' 3 become list indexes 0, 1 and 2. A count of 0 leaves the list empty.
	''' </summary>
	Public Sub CreCmbsLASHD()
		Dim inx As Short
		
		LASZatxCmb.Items.Clear()
		For inx = 1 To LASHDzatxTblCnt
			LASZatxCmb.Items.Add(LASHDzatxTbl(inx).DATA)
		Next 
		
		LAStbtypxCmb.Items.Clear()
		For inx = 1 To LASHDtbtypxTblCnt
			LAStbtypxCmb.Items.Add(LASHDtbtypxTbl(inx).DATA)
		Next 
		
	End Sub
	''' <summary>
	''' CheckedChanged fires for both the button being cleared and the one being set. The Checked
	''' test, read late-bound from the sender, lets only the newly selected button mark the record
	''' as touched, once per switch.
	''' </summary>
	Private Sub LASAgsxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAgsxOpt.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = LASAgsxOpt.GetIndex(eventSender)
			TB_LASHD_Touched = True
		End If
	End Sub
	''' <summary>
	''' Same rule as the other option groups: only the button that becomes checked sets the touched
	''' flag.
	''' </summary>
	Private Sub LASAlcxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAlcxOpt.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = LASAlcxOpt.GetIndex(eventSender)
			TB_LASHD_Touched = True
		End If
	End Sub
	''' <summary>
	''' Reformats the text after every change. The second argument is re-read from
	''' GetUnderKetaByMctx(SelectMcnKind) on each call, so a change to SelectMcnKind affects the
	''' next edit without reloading the form.
	''' </summary>
	Private Sub LASAxaxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAxaxTxt.TextChanged
		Input2Num(LASAxaxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	''' <summary>
	''' Every text box passes the same mode value 2 to EventGotFocus, so they all behave alike on
	''' entry.
	''' </summary>
	Private Sub LASAxaxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAxaxTxt.Enter
		EventGotFocus(LASAxaxTxt, 2)
	End Sub
	''' <summary>
	''' The touched flag is set before filtering, so even a key that EventKeyPress rejects marks the
	''' record as changed. The key code is passed through EventKeyPress and written back to KeyChar.
	''' If it comes back as 0, Handled is set and no character is inserted; otherwise the possibly
	''' replaced character is typed.
	''' </summary>
	Private Sub LASAxaxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASAxaxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Same formatting rule as the other four-argument coordinate boxes, tied to SelectMcnKind.
	''' </summary>
	Private Sub LASAxixTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAxixTxt.TextChanged
		Input2Num(LASAxixTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASAxixTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAxixTxt.Enter
		EventGotFocus(LASAxixTxt, 2)
	End Sub
	''' <summary>
	''' Same key filtering as the other numeric boxes; the touched flag is set whether or not the
	''' key is accepted.
	''' </summary>
	Private Sub LASAxixTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASAxixTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Formatting depends on SelectMcnKind in the same way as the other boxes.
	''' </summary>
	Private Sub LASAyaxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAyaxTxt.TextChanged
		Input2Num(LASAyaxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASAyaxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAyaxTxt.Enter
		EventGotFocus(LASAyaxTxt, 2)
	End Sub
	Private Sub LASAyaxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASAyaxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Uses the same first argument 4 and SelectMcnKind-dependent second argument as its sibling
	''' boxes.
	''' </summary>
	Private Sub LASAyixTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAyixTxt.TextChanged
		Input2Num(LASAyixTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASAyixTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAyixTxt.Enter
		EventGotFocus(LASAyixTxt, 2)
	End Sub
	Private Sub LASAyixTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASAyixTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Reformatted on each change with the same argument pattern.
	''' </summary>
	Private Sub LASAzaxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAzaxTxt.TextChanged
		Input2Num(LASAzaxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASAzaxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAzaxTxt.Enter
		EventGotFocus(LASAzaxTxt, 2)
	End Sub
	Private Sub LASAzaxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASAzaxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Same formatting rule as the other coordinate boxes.
	''' </summary>
	Private Sub LASAzixTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAzixTxt.TextChanged
		Input2Num(LASAzixTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASAzixTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASAzixTxt.Enter
		EventGotFocus(LASAzixTxt, 2)
	End Sub
	Private Sub LASAzixTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASAzixTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Only a newly checked button in this group marks the record as touched.
	''' </summary>
	Private Sub LASClcxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASClcxOpt.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = LASClcxOpt.GetIndex(eventSender)
			TB_LASHD_Touched = True
		End If
	End Sub
	''' <summary>
	''' Same argument pattern as the coordinate boxes, so this box follows SelectMcnKind as well.
	''' </summary>
	Private Sub LASHedxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASHedxTxt.TextChanged
		Input2Num(LASHedxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASHedxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASHedxTxt.Enter
		EventGotFocus(LASHedxTxt, 2)
	End Sub
	Private Sub LASHedxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASHedxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Differs from its neighbours only in the first argument, 1 instead of 4; the second still
	''' follows SelectMcnKind.
	''' </summary>
	Private Sub LASIduxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASIduxTxt.TextChanged
		Input2Num(LASIduxTxt, 1, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASIduxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASIduxTxt.Enter
		EventGotFocus(LASIduxTxt, 2)
	End Sub
	Private Sub LASIduxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASIduxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' This box passes fixed arguments 6, 0, 0, so its formatting does not change with
	''' SelectMcnKind.
	''' </summary>
	Private Sub LASMcsxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASMcsxTxt.TextChanged
		Input2Num(LASMcsxTxt, 6, 0, 0)
	End Sub
	Private Sub LASMcsxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASMcsxTxt.Enter
		EventGotFocus(LASMcsxTxt, 2)
	End Sub
	''' <summary>
	''' Key filtering is identical to the other boxes, so typing here also sets the touched flag.
	''' </summary>
	Private Sub LASMcsxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASMcsxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Only a newly checked button in this group marks the record as touched.
	''' </summary>
	Private Sub LASNcfxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASNcfxOpt.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = LASNcfxOpt.GetIndex(eventSender)
			TB_LASHD_Touched = True
		End If
	End Sub
	''' <summary>
	''' Follows the same SelectMcnKind-dependent formatting as the coordinate boxes.
	''' </summary>
	Private Sub LASPh1xxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASPh1xxTxt.TextChanged
		Input2Num(LASPh1xxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASPh1xxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASPh1xxTxt.Enter
		EventGotFocus(LASPh1xxTxt, 2)
	End Sub
	Private Sub LASPh1xxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASPh1xxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Same formatting arguments as LASPh1xxTxt.
	''' </summary>
	Private Sub LASPh1yxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASPh1yxTxt.TextChanged
		Input2Num(LASPh1yxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASPh1yxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASPh1yxTxt.Enter
		EventGotFocus(LASPh1yxTxt, 2)
	End Sub
	Private Sub LASPh1yxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASPh1yxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Same formatting arguments as the other Ph boxes.
	''' </summary>
	Private Sub LASPh2xxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASPh2xxTxt.TextChanged
		Input2Num(LASPh2xxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASPh2xxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASPh2xxTxt.Enter
		EventGotFocus(LASPh2xxTxt, 2)
	End Sub
	Private Sub LASPh2xxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASPh2xxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Same formatting arguments as the other Ph boxes, tied to SelectMcnKind.
	''' </summary>
	Private Sub LASPh2yxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASPh2yxTxt.TextChanged
		Input2Num(LASPh2yxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASPh2yxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASPh2yxTxt.Enter
		EventGotFocus(LASPh2yxTxt, 2)
	End Sub
	Private Sub LASPh2yxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASPh2yxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Same formatting rule, first argument 4 and second from SelectMcnKind.
	''' </summary>
	Private Sub LASRf1xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASRf1xTxt.TextChanged
		Input2Num(LASRf1xTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASRf1xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASRf1xTxt.Enter
		EventGotFocus(LASRf1xTxt, 2)
	End Sub
	Private Sub LASRf1xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASRf1xTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Same formatting rule as LASRf1xTxt, re-evaluated from SelectMcnKind on every change.
	''' </summary>
	Private Sub LASRf2xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASRf2xTxt.TextChanged
		Input2Num(LASRf2xTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
#End Region 
End Class
