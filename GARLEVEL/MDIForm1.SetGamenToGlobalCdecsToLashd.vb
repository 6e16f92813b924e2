' Copies what the user has entered on several settings forms into global string variables, with
' one method per form: a six-column table on SetuChildrenForm, and fields on ZengoForm, MacmtForm,
' HassinkiForm, OVSForm and LashdForm. Every value is stored as text. Most text boxes are trimmed,
' combo boxes become either the selected entry's item data or its index, and option button pairs
' become "0" or "1". None of the methods checks the input or reads the globals back. A form's
' globals reflect its controls only after its method has run.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6.Support

Partial Friend Class MDIForm1
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Reads six columns. For each one it takes four type/max pairs and a fifth type; no fifth max
	''' is read here.
	''' </summary>
	Public Sub SetGamenToGlobalCDECS()
		Dim i_col As Short
		
		' The loop runs from 1 to 6, so the control arrays and global arrays are used from index 1
		' upward, and any slot 0 is never touched.
		For i_col = 1 To 6 Step 1
			
			' SelectedIndex is -1 when no entry is chosen. In that case "-1" is stored, so the
			' GetItemData lookup only runs with a valid index.
			If SetuChildrenForm.DECtype1xCmb(i_col).SelectedIndex < 0 Then
				gl_DECtype1x(i_col) = "-1"
			Else
				' Stores the item data attached to the chosen entry, not its text or position. For
				' example, if the entry at index 2 carries item data 7, the result is "7".
				gl_DECtype1x(i_col) = Trim(CStr(VB6.GetItemData(SetuChildrenForm.DECtype1xCmb(i_col), SetuChildrenForm.DECtype1xCmb(i_col).SelectedIndex)))
			End If
			gl_DECmax1x(i_col) = Trim(SetuChildrenForm.DECmax1xTxt(i_col).Text)
			
			If SetuChildrenForm.DECtype2xCmb(i_col).SelectedIndex < 0 Then
				gl_DECtype2x(i_col) = "-1"
			Else
				gl_DECtype2x(i_col) = Trim(CStr(VB6.GetItemData(SetuChildrenForm.DECtype2xCmb(i_col), SetuChildrenForm.DECtype2xCmb(i_col).SelectedIndex)))
			End If
			gl_DECmax2x(i_col) = Trim(SetuChildrenForm.DECmax2xTxt(i_col).Text)
			
			If SetuChildrenForm.DECtype3xCmb(i_col).SelectedIndex < 0 Then
				gl_DECtype3x(i_col) = "-1"
			Else
				gl_DECtype3x(i_col) = Trim(CStr(VB6.GetItemData(SetuChildrenForm.DECtype3xCmb(i_col), SetuChildrenForm.DECtype3xCmb(i_col).SelectedIndex)))
			End If
			gl_DECmax3x(i_col) = Trim(SetuChildrenForm.DECmax3xTxt(i_col).Text)
			
			If SetuChildrenForm.DECtype4xCmb(i_col).SelectedIndex < 0 Then
				gl_DECtype4x(i_col) = "-1"
			Else
				gl_DECtype4x(i_col) = Trim(CStr(VB6.GetItemData(SetuChildrenForm.DECtype4xCmb(i_col), SetuChildrenForm.DECtype4xCmb(i_col).SelectedIndex)))
			End If
			gl_DECmax4x(i_col) = Trim(SetuChildrenForm.DECmax4xTxt(i_col).Text)
			
			If SetuChildrenForm.DECtype5xCmb(i_col).SelectedIndex < 0 Then
				gl_DECtype5x(i_col) = "-1"
			Else
				gl_DECtype5x(i_col) = Trim(CStr(VB6.GetItemData(SetuChildrenForm.DECtype5xCmb(i_col), SetuChildrenForm.DECtype5xCmb(i_col).SelectedIndex)))
			End If
			
			' Only columns 3 to 6 have a check flag, so gl_DECchekx(1) and (2) keep their earlier
			' values. The flag is "0" only when DECchekx0Opt is checked; any other state gives
			' "1".
			If i_col >= 3 Then
				If SetuChildrenForm.DECchekx0Opt(i_col).Checked Then
					gl_DECchekx(i_col) = "0"
				Else
					gl_DECchekx(i_col) = "1"
				End If
			End If
		Next 
	End Sub
	
	Public Sub SetGamenToGlobalLULPT()
		
		' This stores the position of the selection rather than item data, so no selection gives
		' "-1".
		gl_LULbbtx = Trim(CStr(ZengoForm.LULBbtxCmb.SelectedIndex))
		gl_LULm1cx = Trim(ZengoForm.LULM1cxTxt.Text)
		gl_LULm2cx = Trim(ZengoForm.LULM2cxTxt.Text)
		gl_LULm3cx = Trim(ZengoForm.LULM3cxTxt.Text)
		gl_LULm4cx = Trim(ZengoForm.LULM4cxTxt.Text)
		gl_LULm5cx = Trim(ZengoForm.LULM5cxTxt.Text)
		gl_LULm6cx = Trim(ZengoForm.LULM6cxTxt.Text)
		gl_LULm7cx = Trim(ZengoForm.LULM7cxTxt.Text)
		gl_LULm8cx = Trim(ZengoForm.LULM8cxTxt.Text)
		gl_LULm9cx = Trim(ZengoForm.LULM9cxTxt.Text)
		gl_LULmacx = Trim(ZengoForm.LULMacxTxt.Text)
		gl_LULm2nx = Trim(ZengoForm.LULM2nxTxt.Text)
		gl_LULm3nx = Trim(ZengoForm.LULM3nxTxt.Text)
		gl_LULm4nx = Trim(ZengoForm.LULM4nxTxt.Text)
		gl_LULm5nx = Trim(ZengoForm.LULM5nxTxt.Text)
		gl_LULm6nx = Trim(ZengoForm.LULM6nxTxt.Text)
		gl_LULm7nx = Trim(ZengoForm.LULM7nxTxt.Text)
		gl_LULm8nx = Trim(ZengoForm.LULM8nxTxt.Text)
		gl_LULm9nx = Trim(ZengoForm.LULM9nxTxt.Text)
		gl_LULmanx = Trim(ZengoForm.LULManxTxt.Text)
		gl_LULm2xx = Trim(ZengoForm.LULM2xxTxt.Text)
		gl_LULm3xx = Trim(ZengoForm.LULM3xxTxt.Text)
		gl_LULm4xx = Trim(ZengoForm.LULM4xxTxt.Text)
		gl_LULm5xx = Trim(ZengoForm.LULM5xxTxt.Text)
		gl_LULm6xx = Trim(ZengoForm.LULM6xxTxt.Text)
		gl_LULm7xx = Trim(ZengoForm.LULM7xxTxt.Text)
		gl_LULm8xx = Trim(ZengoForm.LULM8xxTxt.Text)
		gl_LULm9xx = Trim(ZengoForm.LULM9xxTxt.Text)
		gl_LULmaxx = Trim(ZengoForm.LULMaxxTxt.Text)
		gl_LULrm1x = Trim(ZengoForm.LULRm1xTxt.Text)
		gl_LULrm2x = Trim(ZengoForm.LULRm2xTxt.Text)
		gl_LULrm3x = Trim(ZengoForm.LULRm3xTxt.Text)
		gl_LULrm4x = Trim(ZengoForm.LULRm4xTxt.Text)
		gl_LULrm5x = Trim(ZengoForm.LULRm5xTxt.Text)
		gl_LULrn1x = Trim(ZengoForm.LULRn1xTxt.Text)
		gl_LULrn2x = Trim(ZengoForm.LULRn2xTxt.Text)
		gl_LULrn3x = Trim(ZengoForm.LULRn3xTxt.Text)
		gl_LULrn4x = Trim(ZengoForm.LULRn4xTxt.Text)
		gl_LULrn5x = Trim(ZengoForm.LULRn5xTxt.Text)
		gl_LULrx1x = Trim(ZengoForm.LULRx1xTxt.Text)
		gl_LULrx2x = Trim(ZengoForm.LULRx2xTxt.Text)
		gl_LULrx3x = Trim(ZengoForm.LULRx3xTxt.Text)
		gl_LULrx4x = Trim(ZengoForm.LULRx4xTxt.Text)
		gl_LULrx5x = Trim(ZengoForm.LULRx5xTxt.Text)
		
		' The checkbox state is stored as "1" when checked and "0" otherwise.
		If ZengoForm.CheckBox_AS_C1.Checked = True Then
			gl_AS_C1 = "1"
		Else
			gl_AS_C1 = "0"
		End If
		
	End Sub
	
	Public Sub SetGamenToGlobalMACMT()
		' i_idx is shared by every option pair below and is never reset. If neither button of a
		' pair is checked, that pair inherits the previous pair's value. For the first pair, the
		' value falls back to 0.
		Dim i_idx As Short
		
		
		' When the combo box is hidden, the label's text is used instead, so the global follows
		' whichever control is on show.
		If MacmtForm.TfmxCmb.Visible = True Then
			gl_MACtfmx = Trim(MacmtForm.TfmxCmb.Text)
		Else
			gl_MACtfmx = Trim(MacmtForm.TfmxLbl.Text)
		End If
		
		If MacmtForm.StgxCmb.Visible = True Then
			gl_MACstgx = Trim(MacmtForm.StgxCmb.Text)
		Else
			gl_MACstgx = Trim(MacmtForm.StgxLbl.Text)
		End If
		
		gl_MACogxx = Trim(MacmtForm.OgxxTxt.Text)
		gl_MACogyx = Trim(MacmtForm.OgyxTxt.Text)
		gl_MACogzx = Trim(MacmtForm.OgzxTxt.Text)
		
		gl_MACaxix = Trim(MacmtForm.AxixTxt.Text)
		gl_MACaxax = Trim(MacmtForm.AxaxTxt.Text)
		gl_MACayix = Trim(MacmtForm.AyixTxt.Text)
		gl_MACayax = Trim(MacmtForm.AyaxTxt.Text)
		gl_MACtonx = Trim(MacmtForm.TonxTxt.Text)
		
		' Button 0 gives 0 and button 1 gives 1. The number is stored as text, for example "1".
		If MacmtForm.PfmxOpt(0).Checked Then
			i_idx = 0
		ElseIf MacmtForm.PfmxOpt(1).Checked Then 
			i_idx = 1
		End If
		gl_MACpfmx = Trim(CStr(i_idx))
		
		' These text boxes are stored without Trim, so leading and trailing spaces are kept,
		' unlike most neighbouring fields.
		gl_MACmwtx = MacmtForm.MwtxTxt.Text
		gl_MAChitx = MacmtForm.HitxTxt.Text
		gl_MACprsx = MacmtForm.PrsxTxt.Text
		
		gl_MACnbpx = MacmtForm.NbpxTxt.Text
		gl_MACnbax = MacmtForm.NbaxTxt.Text
		gl_MACcmxx = MacmtForm.CmxxTxt.Text
		
		If MacmtForm.CpfxOpt(0).Checked Then
			i_idx = 0
		ElseIf MacmtForm.CpfxOpt(1).Checked Then 
			i_idx = 1
		End If
		gl_MACcpfx = Trim(CStr(i_idx))
		
		' Stored untrimmed, like the block of text boxes above.
		gl_MACcmix = MacmtForm.CmixTxt.Text
		
		If MacmtForm.CatxOpt(0).Checked Then
			i_idx = 0
		ElseIf MacmtForm.CatxOpt(1).Checked Then 
			i_idx = 1
		End If
		gl_MACcatx = Trim(CStr(i_idx))
		
		gl_MACcyox = MacmtForm.CyoxTxt.Text
		gl_MACcydx = MacmtForm.CydxTxt.Text
		
		If MacmtForm.CrfxOpt(0).Checked Then
			i_idx = 0
		ElseIf MacmtForm.CrfxOpt(1).Checked Then 
			i_idx = 1
		End If
		gl_MACcrfx = Trim(CStr(i_idx))
		
		If MacmtForm.AirxOpt(0).Checked Then
			i_idx = 0
		ElseIf MacmtForm.AirxOpt(1).Checked Then 
			i_idx = 1
		End If
		gl_MACairx = Trim(CStr(i_idx))
		
		gl_MACasmx = Trim(MacmtForm.AsmxTxt.Text)
		gl_MACaemx = Trim(MacmtForm.AemxTxt.Text)
		
		If MacmtForm.EnexOpt(0).Checked Then
			i_idx = 0
		ElseIf MacmtForm.EnexOpt(1).Checked Then 
			i_idx = 1
		End If
		gl_MACenex = Trim(CStr(i_idx))
		
		gl_MACesmx = Trim(MacmtForm.EsmxTxt.Text)
		gl_MACeemx = Trim(MacmtForm.EemxTxt.Text)
		
		If MacmtForm.MtpxOpt(0).Checked Then
			i_idx = 0
		ElseIf MacmtForm.MtpxOpt(1).Checked Then 
			i_idx = 1
		End If
		gl_MACmtpx = Trim(CStr(i_idx))
		
		' The value of the TableUpOpt pair goes into gl_Excuse_flag, and the two text boxes after
		' it fill gl_Mcode_1 and gl_Mcode_2.
		If MacmtForm.TableUpOpt(0).Checked Then
			i_idx = 0
		ElseIf MacmtForm.TableUpOpt(1).Checked Then 
			i_idx = 1
		End If
		gl_Excuse_flag = Trim(CStr(i_idx))
		gl_Mcode_1 = Trim(MacmtForm.TsmxTxt.Text)
		gl_Mcode_2 = Trim(MacmtForm.TemxTxt.Text)
		
		' Same pattern as TableUpOpt: the MPTTAPOpt pair fills gl_MTPExcuse_flag, and TMPTsTxt and
		' TMPTeTxt fill the two code globals.
		If MacmtForm.MPTTAPOpt(0).Checked Then
			i_idx = 0
		ElseIf MacmtForm.MPTTAPOpt(1).Checked Then 
			i_idx = 1
		End If
		gl_MTPExcuse_flag = Trim(CStr(i_idx))
		gl_MTPMcode_1 = Trim(MacmtForm.TMPTsTxt.Text)
		gl_MTPMcode_2 = Trim(MacmtForm.TMPTeTxt.Text)
		
	End Sub
	
	''' <summary>
	''' Copies eight HassinkiForm values. Seven are trimmed text box values, and the combo is stored
	''' as its selected index, which is "-1" when nothing is chosen.
	''' </summary>
	Public Sub SetGamenToGlobalPLPRM()
		
		gl_PLPplnx = Trim(HassinkiForm.PLPPlnxTxt.Text)
		gl_PLPpkminx = Trim(HassinkiForm.PLPPkminxTxt.Text)
		gl_PLPpkmaxx = Trim(HassinkiForm.PLPPkmaxxTxt.Text)
		gl_PLPplsx = Trim(CStr(HassinkiForm.PLPPlsxCmb.SelectedIndex))
		gl_PLPfqminx = Trim(HassinkiForm.PLPFqminxTxt.Text)
		gl_PLPfqmaxx = Trim(HassinkiForm.PLPFqmaxxTxt.Text)
		gl_PLPdtminx = Trim(HassinkiForm.PLPDtminxTxt.Text)
		gl_PLPdtmaxx = Trim(HassinkiForm.PLPDtmaxxTxt.Text)
		
	End Sub
	
	''' <summary>
	''' Copies the four OVSForm text boxes: X and Y, plus a minimum and maximum, all trimmed.
	''' </summary>
	Public Sub SetGamenToGlobalLASHDOVS()
		
		gl_LASovpxx = Trim(OVSForm.Txt_InstallPos_X.Text)
		gl_LASovpyx = Trim(OVSForm.Txt_InstallPos_Y.Text)
		gl_LASholeix = Trim(OVSForm.Txt_DetHoleSize_Min.Text)
		gl_LASholeax = Trim(OVSForm.Txt_DetHoleSize_Max.Text)
		
	End Sub
	
	''' <summary>
	''' Copies LashdForm, mixing trimmed text boxes, two combo indexes and several option pairs.
	''' </summary>
	Public Sub SetGamenToGlobalLASHD()
		
		gl_LASaxix = Trim(LashdForm.LASAxixTxt.Text)
		gl_LASaxax = Trim(LashdForm.LASAxaxTxt.Text)
		gl_LASayix = Trim(LashdForm.LASAyixTxt.Text)
		gl_LASayax = Trim(LashdForm.LASAyaxTxt.Text)
		gl_LASazix = Trim(LashdForm.LASAzixTxt.Text)
		gl_LASazax = Trim(LashdForm.LASAzaxTxt.Text)
		gl_LASrf1x = Trim(LashdForm.LASRf1xTxt.Text)
		gl_LASrf2x = Trim(LashdForm.LASRf2xTxt.Text)
		gl_LASrf3x = Trim(LashdForm.LASRf3xTxt.Text)
		gl_LASrf4x = Trim(LashdForm.LASRf4xTxt.Text)
		
		' Each option pair here gives "0" only when button 0 is checked. Button 1, or neither
		' button, gives "1", so there is no carry-over as there is in SetGamenToGlobalMACMT.
		If LashdForm.LASWnoxOpt(0).Checked Then
			gl_LASwnox = "0"
		Else
			gl_LASwnox = "1"
		End If
		
		If LashdForm.LASClcxOpt(0).Checked Then
			gl_LASclcx = "0"
		Else
			gl_LASclcx = "1"
		End If
		
		If LashdForm.LASAlcxOpt(0).Checked Then
			gl_LASalcx = "0"
		Else
			gl_LASalcx = "1"
		End If
		
		If LashdForm.LASZacxOpt(0).Checked Then
			gl_LASzacx = "0"
		Else
			gl_LASzacx = "1"
		End If
		
		gl_LASmcsx = Trim(LashdForm.LASMcsxTxt.Text)
		gl_LASvrpx = Trim(LashdForm.LASVrpxTxt.Text)
		
		' Both combos are stored as their selected positions, which are "-1" when nothing is
		' chosen.
		gl_LASzatx = Trim(CStr(LashdForm.LASZatxCmb.SelectedIndex))
		gl_LAStbtypx = Trim(CStr(LashdForm.LAStbtypxCmb.SelectedIndex))
		
		gl_LAShedx = Trim(LashdForm.LASHedxTxt.Text)
		gl_LASidux = Trim(LashdForm.LASIduxTxt.Text)
		gl_LASwhyx = Trim(LashdForm.LASWhyxTxt.Text)
		
		
		If LashdForm.LASNcfxOpt(0).Checked Then
			gl_LASncfx = "0"
		Else
			gl_LASncfx = "1"
		End If
		
		If LashdForm.LASAgsxOpt(0).Checked Then
			gl_LASagsx = "0"
		Else
			gl_LASagsx = "1"
		End If
		
		gl_LASxpbp1xx = Trim(LashdForm.LASXpbp1xxTxt.Text)
		gl_LASxpbp1yx = Trim(LashdForm.LASXpbp1yxTxt.Text)
		gl_LASxpbp2xx = Trim(LashdForm.LASXpbp2xxTxt.Text)
		gl_LASxpbp2yx = Trim(LashdForm.LASXpbp2yxTxt.Text)
		gl_LASph1xx = Trim(LashdForm.LASPh1xxTxt.Text)
		gl_LASph1yx = Trim(LashdForm.LASPh1yxTxt.Text)
		gl_LASph2xx = Trim(LashdForm.LASPh2xxTxt.Text)
		gl_LASph2yx = Trim(LashdForm.LASPh2yxTxt.Text)
		
		' The last option pair is treated the same way: "0" for button 0, "1" otherwise.
		If LashdForm.LASSbpxOpt(0).Checked Then
			gl_LASsbpx = "0"
		Else
			gl_LASsbpx = "1"
		End If
		
	End Sub
End Class
