' Event handlers and loaders for the LASHD settings on this form. The numeric text boxes share one
' pattern. TextChanged re-runs Input2Num with width 4 and a decimal count from
' GetUnderKetaByMctx(SelectMcnKind). Enter calls EventGotFocus. KeyPress sets TB_LASHD_Touched and
' filters the key through EventKeyPress. Option and combo changes also set TB_LASHD_Touched.
' Loading runs in order: GetCurDBLASHD queries TB_LASHD by machine key and calls
' SetDBToGlobalLASHD for each row to fill the gl_LAS* globals, and SetGlobalToGamenLASHD then
' copies those globals onto the controls.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class LashdForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Every Enter handler in this file passes its own box and the same fixed 2 to EventGotFocus,
	''' so focus behaviour is uniform across these fields.
	''' </summary>
	Private Sub LASRf2xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASRf2xTxt.Enter
		'MOV β①(気筒容積比)
		Call EventGotFocus(LASRf2xTxt, 2)
	End Sub
	''' <summary>
	''' The key code goes to EventKeyPress and is then written back into KeyChar, so any change
	''' EventKeyPress makes to the code replaces the typed character. A code of 0 marks the key
	''' handled so the box ignores it. TB_LASHD_Touched is set before filtering, so even a rejected
	''' key counts as a user edit.
	''' </summary>
	Private Sub LASRf2xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASRf2xTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Input2Num receives the same 4 and decimal count that SetDBToGlobalLASHD gives DecimalFormat
	''' for this field, so typed text follows the format used when loading. TextChanged does not set
	''' TB_LASHD_Touched, so text assigned from code, as in SetGlobalToGamenLASHD, does not mark the
	''' form as edited through this handler.
	''' </summary>
	Private Sub LASRf3xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASRf3xTxt.TextChanged
		Call Input2Num(LASRf3xTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASRf3xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASRf3xTxt.Enter
		'MOV β②(気筒容積比)
		Call EventGotFocus(LASRf3xTxt, 2)
	End Sub
	Private Sub LASRf3xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASRf3xTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub LASRf4xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASRf4xTxt.TextChanged
		Call Input2Num(LASRf4xTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASRf4xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASRf4xTxt.Enter
		'MOV β③(気筒容積比)
		Call EventGotFocus(LASRf4xTxt, 2)
	End Sub
	Private Sub LASRf4xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASRf4xTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' CheckedChanged fires on both the button being cleared and the one being set in the group.
	''' Testing Checked keeps the work to one run per switch. eventSender is late-bound here, which
	''' Option Strict Off allows.
	''' </summary>
	Private Sub LASSbpxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASSbpxOpt.CheckedChanged
		If eventSender.Checked Then
			
			Dim Index As Short = LASSbpxOpt.GetIndex(eventSender)

			TB_LASHD_Touched = True
			
		End If
	End Sub
	
	''' <summary>
	''' This fires for any index change, including the assignment in SetGlobalToGamenLASHD, so
	''' loading a different selection also sets TB_LASHD_Touched.
	''' </summary>
	Private Sub LAStbtypxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LAStbtypxCmb.SelectedIndexChanged
		TB_LASHD_Touched = True
	End Sub
	Private Sub LASVrpxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASVrpxTxt.TextChanged
		Call Input2Num(LASVrpxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASVrpxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASVrpxTxt.Enter
		'MOV Vp(吸込み弁の隙間容積比)
		Call EventGotFocus(LASVrpxTxt, 2)
	End Sub
	Private Sub LASVrpxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASVrpxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub LASWhyxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASWhyxTxt.TextChanged
		Call Input2Num(LASWhyxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASWhyxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASWhyxTxt.Enter
		'MOV Wh(H頂点からピストン上死点までの距離)
		Call EventGotFocus(LASWhyxTxt, 2)
	End Sub
	Private Sub LASWhyxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASWhyxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub LASWnoxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASWnoxOpt.CheckedChanged
		If eventSender.Checked Then
			
			Dim Index As Short = LASWnoxOpt.GetIndex(eventSender)

			TB_LASHD_Touched = True
			
		End If
	End Sub
	Private Sub LASXpbp1xxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASXpbp1xxTxt.TextChanged
		Call Input2Num(LASXpbp1xxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASXpbp1xxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASXpbp1xxTxt.Enter
		'MOV 部分弁軸①の座標
		Call EventGotFocus(LASXpbp1xxTxt, 2)
	End Sub
	Private Sub LASXpbp1xxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASXpbp1xxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub LASXpbp1yxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASXpbp1yxTxt.TextChanged
		Call Input2Num(LASXpbp1yxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASXpbp1yxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASXpbp1yxTxt.Enter
		'MOV 部分弁軸①の座標
		Call EventGotFocus(LASXpbp1yxTxt, 2)
	End Sub
	Private Sub LASXpbp1yxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASXpbp1yxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub LASXpbp2xxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASXpbp2xxTxt.TextChanged
		Call Input2Num(LASXpbp2xxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASXpbp2xxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASXpbp2xxTxt.Enter
		'MOV 部分弁軸②の座標
		Call EventGotFocus(LASXpbp2xxTxt, 2)
	End Sub
	Private Sub LASXpbp2xxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASXpbp2xxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub LASXpbp2yxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASXpbp2yxTxt.TextChanged
		Call Input2Num(LASXpbp2yxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	Private Sub LASXpbp2yxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASXpbp2yxTxt.Enter
		'MOV 部分弁軸②の座標
		Call EventGotFocus(LASXpbp2yxTxt, 2)
	End Sub
	Private Sub LASXpbp2yxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LASXpbp2yxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_LASHD_Touched = True
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub LASZacxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASZacxOpt.CheckedChanged
		If eventSender.Checked Then
			
			Dim Index As Short = LASZacxOpt.GetIndex(eventSender)

			TB_LASHD_Touched = True
			
		End If
	End Sub
	
	Private Sub LASZatxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LASZatxCmb.SelectedIndexChanged
		TB_LASHD_Touched = True
	End Sub
	
	''' <summary>
	''' Copies the gl_LAS* globals onto the controls, so it must run after GetCurDBLASHD or
	''' SetDBToGlobalLASHD has filled them. Setting Checked or SelectedIndex here can raise the
	''' CheckedChanged and SelectedIndexChanged handlers above, which set TB_LASHD_Touched.
	''' </summary>
	Public Sub SetGlobalToGamenLASHD()
		'aXi
        LASAxixTxt.Text = Trim(gl_LASaxix)
		'aXa
        LASAxaxTxt.Text = Trim(gl_LASaxax)
		'aYi
        LASAyixTxt.Text = Trim(gl_LASayix)
		'aYa
        LASAyaxTxt.Text = Trim(gl_LASayax)
		'aZi
        LASAzixTxt.Text = Trim(gl_LASazix)
		'aZa
        LASAzaxTxt.Text = Trim(gl_LASazax)
		'β1
        LASRf1xTxt.Text = Trim(gl_LASrf1x)
		'β2
        LASRf2xTxt.Text = Trim(gl_LASrf2x)
		'β3
        LASRf3xTxt.Text = Trim(gl_LASrf3x)
		'β4
        LASRf4xTxt.Text = Trim(gl_LASrf4x)
		'鉛直dir.
		Select Case MyVal(Trim(gl_LASwnox))
			' Each two-button option group maps a stored 0 to button 0 and any other value to
			' button 1. For example, gl_LASwnox "1" and "2" both check LASWnoxOpt(1).
			Case 0
                LASWnoxOpt(0).Checked = True
            Case Else
                LASWnoxOpt(1).Checked = True
        End Select
		'軸平行
		Select Case MyVal(Trim(gl_LASclcx))
			' Same 0 versus other mapping as the other option groups, applied to LASClcxOpt.
			Case 0
                LASClcxOpt(0).Checked = True
            Case Else
                LASClcxOpt(1).Checked = True
        End Select
		'軸傾角
		Select Case MyVal(Trim(gl_LASalcx))
			' Same 0 versus other mapping, applied to LASAlcxOpt.
			Case 0
                LASAlcxOpt(0).Checked = True
            Case Else
                LASAlcxOpt(1).Checked = True
        End Select
		'有・無
		Select Case MyVal(Trim(gl_LASzacx))
			' Same 0 versus other mapping, applied to LASZacxOpt.
			Case 0
                LASZacxOpt(0).Checked = True
            Case Else
                LASZacxOpt(1).Checked = True
        End Select
		'MCSM
        LASMcsxTxt.Text = Trim(gl_LASmcsx)
		'Vp
        LASVrpxTxt.Text = Trim(gl_LASvrpx)
		'Zat
		If Trim(gl_LASzatx) = "" Then
            ' A blank value clears the selection with -1. Otherwise the stored number is used
            ' directly as the list index, so "2" selects the third item. The value must lie within
            ' the combo's item count, or assigning SelectedIndex throws.
            LASZatxCmb.SelectedIndex = -1
        Else
            LASZatxCmb.SelectedIndex = MyVal(gl_LASzatx)
        End If
		'Tb,Type
		If Trim(gl_LAStbtypx) = "" Then
            ' Same blank-or-index rule as LASZatxCmb: a stored "0" selects the first type entry.
            LAStbtypxCmb.SelectedIndex = -1
        Else
            LAStbtypxCmb.SelectedIndex = MyVal(gl_LAStbtypx)
        End If
		'Hed
        LASHedxTxt.Text = Trim(gl_LAShedx)
		'idu
        LASIduxTxt.Text = Trim(gl_LASidux)
		'Wh
        LASWhyxTxt.Text = Trim(gl_LASwhyx)
		'Ncf
		Select Case MyVal(Trim(gl_LASncfx))
			' Same 0 versus other mapping, applied to LASNcfxOpt.
			Case 0
                LASNcfxOpt(0).Checked = True
            Case Else
                LASNcfxOpt(1).Checked = True
        End Select
		'Ags
		Select Case MyVal(Trim(gl_LASagsx))
			' Same 0 versus other mapping, applied to LASAgsxOpt.
			Case 0
                LASAgsxOpt(0).Checked = True
            Case Else
                LASAgsxOpt(1).Checked = True
        End Select
		'Xpbp1xx
        LASXpbp1xxTxt.Text = Trim(gl_LASxpbp1xx)
		'Xpbp1yx
        LASXpbp1yxTxt.Text = Trim(gl_LASxpbp1yx)
		'Xpbp2xx
        LASXpbp2xxTxt.Text = Trim(gl_LASxpbp2xx)
		'Xpbp2yx
        LASXpbp2yxTxt.Text = Trim(gl_LASxpbp2yx)
		'座標
        LASPh1xxTxt.Text = Trim(gl_LASph1xx)
        ' The point coordinates are copied as text; their format was already fixed by
        ' DecimalFormat when loaded.
        LASPh1yxTxt.Text = Trim(gl_LASph1yx)
        LASPh2xxTxt.Text = Trim(gl_LASph2xx)
        LASPh2yxTxt.Text = Trim(gl_LASph2yx)
		'SBP
		Select Case MyVal(Trim(gl_LASsbpx))
			' Same 0 versus other mapping, applied to LASSbpxOpt.
			Case 0
                LASSbpxOpt(0).Checked = True
            Case Else
				LASSbpxOpt(1).Checked = True
		End Select
	End Sub
	
	''' <summary>
	''' Reads the current row of CurRS into the gl_LAS* string globals, so CurRS must point at a
	''' TB_LASHD row before the call. Measurement fields use width 4 with the machine-dependent
	''' decimal count. Flag and selector fields use width 1 with no decimals, and MCSM uses width 5.
	''' The results are the strings SetGlobalToGamenLASHD later trims and shows.
	''' </summary>
	Public Sub SetDBToGlobalLASHD(ByRef i_idx As Short)
		
		gl_LASaxix = DecimalFormat(CurRS.rdoColumns("LASaxix"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASaxax = DecimalFormat(CurRS.rdoColumns("LASaxax"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASayix = DecimalFormat(CurRS.rdoColumns("LASayix"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASayax = DecimalFormat(CurRS.rdoColumns("LASayax"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASazix = DecimalFormat(CurRS.rdoColumns("LASazix"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASazax = DecimalFormat(CurRS.rdoColumns("LASazax"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASrf1x = DecimalFormat(CurRS.rdoColumns("LASrf1x"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASrf2x = DecimalFormat(CurRS.rdoColumns("LASrf2x"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASrf3x = DecimalFormat(CurRS.rdoColumns("LASrf3x"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASrf4x = DecimalFormat(CurRS.rdoColumns("LASrf4x"), 4, GetUnderKetaByMctx(SelectMcnKind))
		' These single-digit flags feed the 0 versus other Select Case tests in
		' SetGlobalToGamenLASHD.
		gl_LASwnox = DecimalFormat(CurRS.rdoColumns("LASwnox"), 1, 0)
		gl_LASclcx = DecimalFormat(CurRS.rdoColumns("LASclcx"), 1, 0)
		gl_LASalcx = DecimalFormat(CurRS.rdoColumns("LASalcx"), 1, 0)
		gl_LASzacx = DecimalFormat(CurRS.rdoColumns("LASzacx"), 1, 0)
		gl_LASmcsx = DecimalFormat(CurRS.rdoColumns("LASmcsx"), 5, 0)
		gl_LASvrpx = DecimalFormat(CurRS.rdoColumns("LASvrpx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		' LASzatx and LAStbtypx become whole numbers that SetGlobalToGamenLASHD uses directly as
		' combo indexes.
		gl_LASzatx = DecimalFormat(CurRS.rdoColumns("LASzatx"), 1, 0)
		gl_LAStbtypx = DecimalFormat(CurRS.rdoColumns("LAStbtypx"), 1, 0)
		gl_LAShedx = DecimalFormat(CurRS.rdoColumns("LAShedx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASidux = DecimalFormat(CurRS.rdoColumns("LASidux"), 1, GetUnderKetaByMctx(SelectMcnKind))
		' LASov3x and LASov6x are loaded into globals but SetGlobalToGamenLASHD does not show
		' them.
		gl_LASov3x = DecimalFormat(CurRS.rdoColumns("LASov3x"), 1, 0)
		gl_LASov6x = DecimalFormat(CurRS.rdoColumns("LASov6x"), 1, 0)
		gl_LASwhyx = DecimalFormat(CurRS.rdoColumns("LASwhyx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASncfx = DecimalFormat(CurRS.rdoColumns("LASncfx"), 1, 0)
		gl_LASagsx = DecimalFormat(CurRS.rdoColumns("LASagsx"), 1, 0)
		gl_LASxpbp1xx = DecimalFormat(CurRS.rdoColumns("LASxpbp1xx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASxpbp1yx = DecimalFormat(CurRS.rdoColumns("LASxpbp1yx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASxpbp2xx = DecimalFormat(CurRS.rdoColumns("LASxpbp2xx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASxpbp2yx = DecimalFormat(CurRS.rdoColumns("LASxpbp2yx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASph1xx = DecimalFormat(CurRS.rdoColumns("LASph1xx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASph1yx = DecimalFormat(CurRS.rdoColumns("LASph1yx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASph2xx = DecimalFormat(CurRS.rdoColumns("LASph2xx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASph2yx = DecimalFormat(CurRS.rdoColumns("LASph2yx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		' LASovpxx and LASovpyx are likewise held only in globals and are not copied to any
		' control in this file.
		gl_LASovpxx = DecimalFormat(CurRS.rdoColumns("LASovpxx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASovpyx = DecimalFormat(CurRS.rdoColumns("LASovpyx"), 4, GetUnderKetaByMctx(SelectMcnKind))
        gl_LASsbpx = DecimalFormat(CurRS.rdoColumns("LASsbpx"), 1, 0)
    End Sub
	
	''' <summary>
	''' Returns True when at least one TB_LASHD row matches i_mcnk. It returns False when none match
	''' or the query fails. With several matches, each row overwrites the same globals, so the last
	''' row read wins.
	''' </summary>
	Function GetCurDBLASHD(ByRef i_mcnk As String) As Object
		
		' Errors do not throw here; success is judged only by the rdoErrors return-code check
		' after the query.
		On Error Resume Next
		
		Dim QRY As String
		Dim rec As Short
		
		GetCurDBLASHD = True
		
		' Apostrophes in the key are doubled so they stay inside the SQL literal: a key ab'c
		' becomes 'ab''c'.
		QRY = "select * from TB_LASHD where LASmcnk = '" & Replace(Trim(i_mcnk & Space(20)), "'", "''") & "'"
        LashdRS = MasinfDB.OpenResultset(QRY, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		
		' Only return codes 0 and 1 continue; any other code jumps to DBErrHND.
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			GoTo DBErrHND
		End If
		
		rec = 0
		Do While Not LashdRS.EOF
			
			' SetDBToGlobalLASHD reads from CurRS, so CurRS must be pointed at this resultset
			' before each call.
			CurRS = LashdRS
			
			'TB_LASHD TABLE の  row @index
			Call SetDBToGlobalLASHD(rec)
			
			LashdRS.MoveNext()
			
			rec = rec + 1
			
		Loop 
		
		' With no matching rows, SetDBToGlobalLASHD never ran, so the globals keep whatever values
		' they held before.
		If rec = 0 Then
			GetCurDBLASHD = False
		End If
		
		LashdRS.Close()
		
		Exit Function
		
DBErrHND: 
		'ERRHND処理....
		
		ErrArgCnt = 0
		' Shows message 32000 with zero extra arguments. Because of On Error Resume Next, the
		' Close that follows continues even if the resultset never opened.
		Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
		GetCurDBLASHD = False
		LashdRS.Close()
		Exit Function
	End Function
End Class
