' Copies the values entered on the NC parameter, clamp, holder, tape, transfer point and workshot
' screens into shared gl_ globals by reading each form's controls directly, mostly as trimmed
' strings. Option buttons become "0" when the first button is checked and "1" otherwise, combo
' boxes are stored as their selected index, and slot check boxes become a slot number that is
' positive when on and negative when off. The remaining routines look up a machine name in
' TB_NCPRM through the shared MasinfDB connection and NcprmRS recordset, map a machine type code
' to a kind code, and split a delimited settings string into a 1-based array.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
	' 
	' * To Set Machine Name to Machine
	' 
	Public Sub SetGamenToGlobalNCPRM()
		' Text fields are trimmed before storage, so a blank box gives an empty global.
		gl_NCPncnx = Trim(NCForm.NCPNcnxTxt.Text)
		If NCForm.NCPUntxOpt(0).Checked = True Then
			gl_NCPuntx = "0"
		Else
			gl_NCPuntx = "1"
		End If
		If NCForm.NCPPtoxOpt(0).Checked = True Then
			gl_NCPptox = "0"
		Else
			gl_NCPptox = "1"
		End If
		' SelectedIndex is stored as is, so no selection gives "-1" and the first entry gives "0".
		gl_NCPumnx = Trim(CStr(NCForm.NCPUmnxCmb.SelectedIndex))
		gl_NCPummx = Trim(NCForm.NCPUmmxTxt.Text)
		gl_NCPmxfx = Trim(NCForm.NCPMxfxTxt.Text)
		If NCForm.NCPArcxOpt(0).Checked = True Then
			gl_NCParcx = "0"
		Else
			gl_NCParcx = "1"
		End If
		If NCForm.NCPshaxOpt(0).Checked = True Then
			gl_NCPshax = "0"
		Else
			gl_NCPshax = "1"
		End If
		gl_NCPumvx = Trim(NCForm.NCPUmvxTxt.Text)
		If NCForm.NCPInfxOpt(0).Checked = True Then
			gl_NCPinfx = "0"
		Else
			gl_NCPinfx = "1"
		End If
		gl_NCPmcxx = Trim(NCForm.NCPMcxxTxt.Text)
		gl_NCPptnx = Trim(NCForm.NCPPtnxTxt.Text)
		gl_NCPadrx = Trim(NCForm.NCPAdrxTxt.Text)
		If NCForm.NCPG25xOpt(0).Checked = True Then
			gl_NCPg25x = "0"
		Else
			gl_NCPg25x = "1"
		End If
		' Unlike the other combos, the CPU choice is stored 1-based, and no selection gives an
		' empty string rather than "-1"; for example, the third entry gives "3".
		If NCForm.NCPCpuxCmb.SelectedIndex < 0 Then
			gl_NCPcpux = ""
		Else
			gl_NCPcpux = Trim(CStr(NCForm.NCPCpuxCmb.SelectedIndex + 1))
		End If
		gl_NCPpmxx = Trim(NCForm.NCPPmxxTxt.Text)
		gl_NCPmcmx = Trim(NCForm.NCPMcmxTxt.Text)
		' The driver file name is stored untrimmed, exactly as the combo text reads.
		gl_NCPdriver_filex = NCForm.NCPdriver_filexCmb.Text
	End Sub
	' 
	' * To Set Clamp Data
	' 
	Public Sub SetGamenToGlobalCLUMP()
		Dim j As Short
		' Eight clamp slots, 0 to 7, index both the control arrays and the gl_CLP arrays.
		For j = 0 To 7
			' Store Program Number
			If ClumpForm.ClumpChk.Item(j).CheckState = System.Windows.Forms.CheckState.Checked Then
				' The slot number is j+1 when enabled and its negative otherwise; for j=2 this
				' gives "3" or "-3".
				gl_CLPpnok(j) = VB6.Format(j + 1, "")
			Else
				gl_CLPpnok(j) = VB6.Format(0 - (j + 1), "")
			End If
			' Store Program Number
			If gl_CLPChkCmb(j) = 0 Then
				' This assignment replaces the one above, so the sign finally stored follows
				' gl_CLPChkCmb(j): zero gives -(j+1), anything else gives j+1.
				gl_CLPpnok(j) = VB6.Format(0 - (j + 1), "")
			Else
				gl_CLPpnok(j) = VB6.Format(j + 1, "")
			End If
			' Store Cutting Correction Data
			gl_CLPcltx(j) = Trim(CStr(ClumpForm.CLPCltxCmb(j).SelectedIndex))
			gl_CLPpsxx(j) = Trim(ClumpForm.CLPPsxxTxt(j).Text)
			gl_CLPpsyx(j) = Trim(ClumpForm.CLPPsyxTxt(j).Text)
			gl_CLPszxx(j) = Trim(ClumpForm.CLPSzxxTxt(j).Text)
			gl_CLPszyx(j) = Trim(ClumpForm.CLPSzyxTxt(j).Text)
			gl_CLPcoxx(j) = Trim(ClumpForm.CLPCoxxTxt(j).Text)
			gl_CLPcoyx(j) = Trim(ClumpForm.CLPCoyxTxt(j).Text)
			' Set Sub Machine Origon Data
			gl_CLPspox(j) = Trim(CStr(ClumpForm.CLPSpoxCmb(j).SelectedIndex))
			gl_CLPssxx(j) = Trim(ClumpForm.CLPSsxxTxt(j).Text)
			gl_CLPssyx(j) = Trim(ClumpForm.CLPSsyxTxt(j).Text)
			' Set Dead Zone Data
			gl_CLPdzxx(j) = Trim(ClumpForm.CLPDzxxTxt(j).Text)
			gl_CLPdzyx(j) = Trim(ClumpForm.CLPDzyxTxt(j).Text)
		Next j
	End Sub
	' 
	' * To Set Holder Data
	' 
	Public Sub SetGamenToGlobalHOLDR()
		Dim j As Short
		' Three holder slots use the same signed numbering, 1 to 3 or -1 to -3, taken from the
		' check box.
		For j = 0 To 2
			If HoldrForm.HoldrChk.Item(j).CheckState = System.Windows.Forms.CheckState.Checked Then
				gl_HLDhnok(j) = VB6.Format(j + 1, "")
			Else
				gl_HLDhnok(j) = VB6.Format(0 - (j + 1), "")
			End If
			gl_HLDtypx(j) = Trim(CStr(HoldrForm.HLDTypxCmb.Item(j).SelectedIndex))
			gl_HLDszxx(j) = Trim(HoldrForm.HLDSzxxTxt.Item(j).Text)
			gl_HLDszyx(j) = Trim(HoldrForm.HLDSzyxTxt.Item(j).Text)
			gl_HLDpsxx(j) = Trim(HoldrForm.HLDPsxxTxt.Item(j).Text)
			gl_HLDpsyx(j) = Trim(HoldrForm.HLDPsyxTxt.Item(j).Text)
		Next j
	End Sub
	' 
	' * To Set Tape Installing Data
	' 
	Private Sub SetGamenToGlobalTAPIN()
		Dim j As Short
		' Eight tape slots are numbered like the clamp slots, with the sign taken from the check
		' box alone.
		For j = 0 To 7
			' Store Program Number
			If TapinForm.TapinChk.Item(j).CheckState = System.Windows.Forms.CheckState.Checked Then
				gl_TAPtnok(j) = VB6.Format(j + 1, "")
			Else
				gl_TAPtnok(j) = VB6.Format(0 - (j + 1), "")
			End If
			gl_TAPsizx(j) = Trim(TapinForm.TAPSizxTxt.Item(j).Text)
			gl_TAPpsxx(j) = Trim(TapinForm.TAPPsxxTxt.Item(j).Text)
			gl_TAPpsyx(j) = Trim(TapinForm.TAPPsyxTxt.Item(j).Text)
			gl_TAPdzxx(j) = Trim(TapinForm.TAPDzxxTxt.Item(j).Text)
			gl_TAPdzyx(j) = Trim(TapinForm.TAPDzyxTxt.Item(j).Text)
			gl_TAPsmcx(j) = Trim(TapinForm.TAPSmcxTxt.Item(j).Text)
			gl_TAPemcx(j) = Trim(TapinForm.TAPEmcxTxt.Item(j).Text)
			gl_TAPdzlx(j) = Trim(TapinForm.TAPDzlxTxt.Item(j).Text)
			gl_TAPdzrx(j) = Trim(TapinForm.TAPDzrxTxt.Item(j).Text)
		Next j
	End Sub
	' 
	' * To Set Transfer Point Data
	' 
	Public Sub SetGamenToGlobalTRNPT()
		' The first option checked gives "0"; any other state gives "1".
		If TrnptForm.TRNFlgxOpt.Item(0).Checked = True Then
			gl_TRNflgx = "0"
		Else
			gl_TRNflgx = "1"
		End If
		gl_TRNcutx = Trim(TrnptForm.TRNCutxTxt.Text)
		gl_TRNdezx = Trim(TrnptForm.TRNDezxTxt.Text)
		gl_TRNtsyx = Trim(TrnptForm.TRNTsyxTxt.Text)
		gl_TRNtbyx = Trim(TrnptForm.TRNTbyxTxt.Text)
		gl_TRNtszx = Trim(TrnptForm.TRNTszxTxt.Text)
		gl_TRNtbzx = Trim(TrnptForm.TRNTbzxTxt.Text)
		gl_TRNnozx = Trim(TrnptForm.TRNNozxTxt.Text)
		gl_TRNpsix = Trim(TrnptForm.TRNPsixTxt.Text)
		gl_TRNpsxx = Trim(TrnptForm.TRNPsxxTxt.Text)
		gl_TRNpbix = Trim(TrnptForm.TRNPbixTxt.Text)
		gl_TRNpbxx = Trim(TrnptForm.TRNPbxxTxt.Text)
		gl_TRNpasx = Trim(TrnptForm.TRNPasxTxt.Text)
		gl_TRNrlbx = Trim(TrnptForm.TRNRlbxTxt.Text)
		gl_TRNrolx = Trim(TrnptForm.TRNRolxTxt.Text)
		If TrnptForm.TRNChkxOpt.Item(0).Checked = True Then
			gl_TRNchkx = "0"
		Else
			gl_TRNchkx = "1"
		End If
		gl_TRNgeax = Trim(TrnptForm.TRNGeaxTxt.Text)
		gl_TRNpipx = Trim(TrnptForm.TRNPipxTxt.Text)
	End Sub
	' 
	' * To Set Divisional WorkShot Data to Machine
	' 
	Public Sub SetGamenToGlobalWSHOT()
		Dim j As Short
		' Two workshot slots; CStr gives the same text as VB6.Format here, "1" or "2" when checked
		' and "-1" or "-2" when not.
		For j = 0 To 1
			' Store Workshot Number
			If WshotForm.WshotChk.Item(j).CheckState = System.Windows.Forms.CheckState.Checked Then
				gl_WSTwnok(j) = CStr((j + 1))
			Else
				gl_WSTwnok(j) = CStr(0 - (j + 1))
			End If
			gl_WSTszxx(j) = Trim(WshotForm.WSTSzxxTxt.Item(j).Text)
			gl_WSTszyx(j) = Trim(WshotForm.WSTSzyxTxt.Item(j).Text)
			gl_WSTpsxx(j) = Trim(WshotForm.WSTPsxxTxt.Item(j).Text)
			gl_WSTpsyx(j) = Trim(WshotForm.WSTPsyxTxt.Item(j).Text)
			gl_WSTdtix(j) = Trim(WshotForm.WSTDtixTxt.Item(j).Text)
			gl_WSTsmcx(j) = Trim(WshotForm.WSTSmcxTxt.Item(j).Text)
			gl_WSTemcx(j) = Trim(WshotForm.WSTEmcxTxt.Item(j).Text)
			gl_WSTdpxx(j) = Trim(WshotForm.WSTDpxxTxt.Item(j).Text)
			gl_WSTdpyx(j) = Trim(WshotForm.WSTDpyxTxt.Item(j).Text)
			gl_WSTdexx(j) = Trim(WshotForm.WSTDexxTxt.Item(j).Text)
			gl_WSTdeyx(j) = Trim(WshotForm.WSTDeyxTxt.Item(j).Text)
			' The opening choice is stored as the selected index, "-1" when nothing is selected.
			gl_WSTopen(j) = Trim(CStr(WshotForm.WSTOpenCmb.Item(j).SelectedIndex))
		Next j
	End Sub
	' *
	' *
	' *
	' *
	' * To Get Machine Kind from Machine Name
	' *
	' *
	' *
	' *
	' 
	Public Sub GetMachineKind(ByRef i_mcnk As String, ByRef i_mctx As Short, ByRef o_mcn_kind As String, ByRef o_nc_type As String)
		' Failing statements are skipped rather than raised to the caller, so the outputs are
		' still set from whatever values were reached.
		On Error Resume Next
		Dim nc_type As Short
		Dim sSqlWk As String

		' The 20-space padding is removed again by Trim, so the key compared is the trimmed name;
		' single quotes are doubled so the name stays inside the SQL literal.
		sSqlWk = "select * from TB_NCPRM where NCPmcnk = '" & Replace(Trim(i_mcnk & Space(20)), "'", "''") & "'"
		NcprmRS = MasinfDB.OpenResultset(sSqlWk, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		' Return codes 0 and 1 from the first RDO error entry count as success; any other code
		' shows its description and leaves the NC type at 0.
		If RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
			' No matching row and a null NCPnctx both give NC type 0.
			If NcprmRS.EOF = True Then
				nc_type = 0
			Else
				If IsDBNull(NcprmRS.rdoColumns("NCPnctx").Value) = True Then
					nc_type = 0
				Else
					nc_type = NcprmRS.rdoColumns("NCPnctx").Value
				End If
			End If
		Else
			MsgBox(RDOrdoEngine_definst.rdoErrors.Item(0).Description)
			nc_type = 0
		End If
		' Close ResultSet 
		NcprmRS.Close()
		' The NC type is returned as text, for example "0" when the machine is not found.
		o_nc_type = VB6.Format(nc_type, "")
		' Select Machine Name by Machine Type
		Select Case i_mctx
			' The kind comes only from i_mctx, not from the row read above; the first matching
			' case wins and codes outside every list fall to "ETCX", so 135 gives "LASR", 206 and
			' 240 give "ETCX", and 12500 gives "APE2".
			Case 7, 9
				o_mcn_kind = "LIBR"
			Case 11
				o_mcn_kind = "APE1"
			Case 10, 12 To 19, 110 To 119, 160 To 169
				o_mcn_kind = "APE2"
			Case 30 To 49, 130 To 139, 150 To 159, 230 To 239, 241 To 244
				o_mcn_kind = "LASR"
			Case 204
				o_mcn_kind = "SNGH"
			Case 205, 207 To 208
				o_mcn_kind = "VLLS"
			Case 11000 To 11999
				o_mcn_kind = "ETCX"
			Case 12000 To 12999
				o_mcn_kind = "APE2"
			Case 13000 To 13999
				o_mcn_kind = "LASR"
			Case 20000 To 23999
				o_mcn_kind = "ETCX"
			Case 28000 To 29999
				o_mcn_kind = "APE2"
			Case 24000 To 27999
				o_mcn_kind = "LASR"
			Case Else
				o_mcn_kind = "ETCX"
		End Select
	End Sub
	' *
	' *
	' *
	' *
	' * Check Machine Name in TB_NCPrm
	' *
	' *
	' *
	' *
	' 	
	Public Function IsExistInNCPRM(ByRef i_mcnk As String) As Boolean
		On Error Resume Next
		Dim RecordCnt As Integer
		Dim sSqlWk As String

		' The key is built as in GetMachineKind, trimmed and with quotes doubled.
		sSqlWk = "select NCPmcnk from TB_NCPRM " & "where NCPmcnk = '" & Replace(Trim(i_mcnk & Space(20)), "'", "''") & "'"
		NcprmRS = MasinfDB.OpenResultset(sSqlWk, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		' On a non-success return code the message is shown and False is returned before the
		' recordset is closed.
		If RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			MsgBox(RDOrdoEngine_definst.rdoErrors.Item(0).Description)
			IsExistInNCPRM = False
			Exit Function
		End If
		' Any matching row makes the result True; several rows give the same answer.
		If NcprmRS.EOF = True Then
			IsExistInNCPRM = False
		Else
			IsExistInNCPRM = True
		End If
		' Close ResultSet
		NcprmRS.Close()
	End Function
	' *
	' *
	' *
	' *
	' * Divide Ini File Data
	' *
	' *
	' *
	' *
	' 
	Public Sub DivideIniFileData(ByRef i_data As String, ByRef i_obj As String, ByRef o_item_cnt As Short, ByRef o_item() As String)
		' o_item is filled from index 1, leaving index 0 unused, so the caller's array must reach
		' the final item count.
		Dim j As Short
		Dim start_pos As Short
		Dim sTmpWk As String
		Dim pickup_data As String

		pickup_data = PickUpItems(i_data, i_obj)
		' Null characters in the picked-up text become commas, so both act as separators; only the
		' whole string is trimmed, not each item.
		sTmpWk = Replace(Trim(pickup_data), vbNullChar, ",")
		j = InStr(1, sTmpWk, ",")
		' With no comma the whole text is one item, so an empty input still yields count 1 with an
		' empty item.
		If j = 0 Then
			o_item_cnt = 1
			o_item(o_item_cnt) = sTmpWk
		Else
			o_item_cnt = 0
			start_pos = 1
			' Each pass takes the text before the first comma and keeps what follows it: "A,B,C"
			' yields "A" leaving "B,C", then "B" leaving "C", and the final "C" gives count 3;
			' adjacent commas yield an empty item.
			Do While j > 0
				o_item_cnt = o_item_cnt + 1
				start_pos = j - 1
				o_item(o_item_cnt) = Mid(sTmpWk, 1, start_pos)
				start_pos = j + 1
				' The length passed can exceed what remains, and Mid then returns only the
				' available characters, so the rest after the comma is kept whole.
				sTmpWk = Mid(sTmpWk, start_pos, Len(sTmpWk) - Len(","))
				j = InStr(1, sTmpWk, ",")
			Loop 
			' The text after the last comma is always added, so a trailing comma yields an empty
			' last item.
			o_item_cnt = o_item_cnt + 1
			o_item(o_item_cnt) = sTmpWk
		End If
	End Sub
End Class
