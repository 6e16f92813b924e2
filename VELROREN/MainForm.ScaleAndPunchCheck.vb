Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
' MainForm members that its callers use and the first commit does not hold.
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The modes ChkPunchDBLock tells apart. TblList and Disp take the values that ChkDaiifDBLock
	''' treats the same way: 100 opens the whole table as a check only, 400 opens one key.
	''' </summary>
	Private Enum E_MODE As Short
		TblList = 100
		Add = 200
		Update = 300
		Disp = 400
		Delete = 500
	End Enum
	
	Private Const EDIT_MODE_ADD As Short = EDIT_ADD
	Private Const EDIT_MODE_CHG As Short = EDIT_CHG
	
	''' <summary>
	''' Sets the bounds DrawPic scales the 2-D file to: a square round 0 whose side is the station
	''' size named by the first letter of the size text (A/L, B/G, C/H, D/I, E/J, F/K), in the
	''' drawing unit (times SpPara like the file's points). Any other text (M has no fixed size)
	''' gives no bounds, and DrawPic leaves the picture blank.
	''' </summary>
	Public Sub SetDrawScaleSize(ByRef i_size As String)
		Dim w_size As Double
		
		Select Case VB.UCase(VB.Left(VB.Trim(i_size), 1))
			Case "A", "L" : w_size = RSZX_A_L_VALUE
			Case "B", "G" : w_size = RSZX_B_G_VALUE
			Case "C", "H" : w_size = RSZX_C_H_VALUE
			Case "D", "I" : w_size = RSZX_D_I_VALUE
			Case "E", "J" : w_size = RSZX_E_J_VALUE
			Case "F", "K" : w_size = RSZX_F_K_VALUE
			Case Else : w_size = 0
		End Select
		PicScaleMaxX = w_size * SpPara / 2
		PicScaleMinX = -PicScaleMaxX
		PicScaleMaxY = PicScaleMaxX
		PicScaleMinY = PicScaleMinX
	End Sub
	
	''' <summary>
	''' The punch checks before UpdatePunch, in the manner of DIFChkAndReplaceProc. Returns 0 after
	''' showing the first failed check, -9 in change mode when the punch has setting-status rows
	''' (TB_TOLCR / TB_TOLIF) so the caller asks 30200 before overwriting it, else 1. The size boxes
	''' the shape hides are replaced by 0.
	''' </summary>
	Public Function PNHChkAndReplaceProc() As Short
		Dim w_tnmk As String
		Dim w_txt() As System.Windows.Forms.Control = {TxtPNHxsgx, TxtPNHysgx, TxtPNHrsgx}
		Dim w_lbl() As System.Windows.Forms.Control = {PNHxsgxLbl, PNHysgxLbl, PNHrsgxLbl}
		Dim w_tbl As String
		Dim w_rs As RDO.rdoResultset
		Dim i As Short
		
		PNHChkAndReplaceProc = 0
		
		If EditMode = 200 Then
			w_tnmk = VB.Trim(TxtPNHtnmk.Text)
			ErrArgCnt = 0
			If w_tnmk = "" Then
				DspErrMsg(30031, ErrArgCnt, ErrArgTbl)
				MySetFocus(TxtPNHtnmk)
				Exit Function
			End If
			If ChkValidChr(w_tnmk) = False Then
				DspErrMsg(30065, ErrArgCnt, ErrArgTbl)
				MySetFocus(TxtPNHtnmk)
				Exit Function
			End If
			If ChkDuplTnmk(w_tnmk) = False Then
				ErrArgCnt = 2
				ErrArgTbl(0) = w_tnmk
				ErrArgTbl(1) = NL
				MsgBox(GetErrMsg(30033, ErrLevel, ErrArgCnt, ErrArgTbl))
				MySetFocus(TxtPNHtnmk)
				Exit Function
			End If
		End If
		
		ErrArgCnt = 0
		If CmbPNHshapex.SelectedIndex < 0 Then
			MsgBox(GetErrMsg(30063, ErrLevel, ErrArgCnt, ErrArgTbl))
			MySetFocus(CmbPNHshapex)
			Exit Function
		End If
		If CmbPNHrszx.Items.Count > 0 And CmbPNHrszx.SelectedIndex < 0 Then
			MsgBox(GetErrMsg(30062, ErrLevel, ErrArgCnt, ErrArgTbl))
			MySetFocus(CmbPNHrszx)
			Exit Function
		End If
		
		' X, Y and R: a shown, enabled box needs a value above 0; a hidden one is stored as 0.
		For i = 0 To 2
			If Not w_txt(i).Visible Then
				w_txt(i).Text = DecimalFormat(0, 3, gl_keta)
			ElseIf w_txt(i).Enabled And MyVal(w_txt(i).Text) <= 0 Then
				ErrArgCnt = 1
				ErrArgTbl(0) = w_lbl(i).Text
				MsgBox(GetErrMsg(30061, ErrLevel, ErrArgCnt, ErrArgTbl))
				MySetFocus(w_txt(i))
				Exit Function
			End If
		Next
		If PNHysgxCmb.Visible And PNHysgxCmb.SelectedIndex < 0 Then
			ErrArgCnt = 1
			ErrArgTbl(0) = PNHysgxLbl.Text
			MsgBox(GetErrMsg(30061, ErrLevel, ErrArgCnt, ErrArgTbl))
			MySetFocus(PNHysgxCmb)
			Exit Function
		End If
		
		PNHChkAndReplaceProc = 1
		If EditMode <> 300 Then Exit Function
		
		w_tnmk = VB.Trim(LblPNHtnmk.Text)
		For Each w_tbl In New String() {"TB_TOLCR", "TB_TOLIF"}
			w_rs = OpenQuery(MasinfDB, "select TLItnmx from " & w_tbl & " where TLItnmx = ?", RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly, w_tnmk)
			If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			Else
				ErrArgCnt = 0
				DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
				PNHChkAndReplaceProc = 0
				Exit Function
			End If
			If Not w_rs.EOF Then PNHChkAndReplaceProc = -9
			w_rs.Close()
			If PNHChkAndReplaceProc = -9 Then Exit Function
		Next
	End Function
	
End Class
