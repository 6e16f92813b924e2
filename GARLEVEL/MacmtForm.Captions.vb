' Builds display text for a numeric machine type code and fills the form's control captions from
' localized resource strings. GetDspMcnTypeStr turns a code into text: codes 20000–29999 are
' handed to GetDspMcnTypeStr_MD for a prefixed name, some codes in 11000–13999 get a prefix from
' fixed ranges, and any code outside 20000–29999 can be replaced by an entry in the shared
' DspMcnTypeStrTbl table. SetCaptions reads each caption by numeric ID through MyLoadResString
' from the resource handle hLib, and several controls share one ID so their texts stay identical.
Partial Class MacmtForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	''' <summary>
	''' Starts from the bare number, applies at most one prefix rule, and then, outside 20000–29999,
	''' lets a matching table entry replace the result. Although i_type is passed ByRef, it is only
	''' read here.
	''' </summary>
	Public Overloads Function GetDspMcnTypeStr(ByRef i_type As Short) As String
		Dim DspStr As String
		Dim ic As Short

		' Str puts a leading space before non-negative numbers, so Trim is needed; 11500 becomes
		' "11500" rather than " 11500".
		DspStr = Trim(Str(i_type))
		' The sub-ranges below are half-open and leave gaps that keep the bare number:
		' 11300–11749, 11799–11999, 12100–13099, 13600–13699 and 13749–13999. For example, 11799
		' fails the test against 11799 and stays "11799".
		If (11000 <= i_type And i_type <= 13999) Then
			If (11000 <= i_type And i_type < 11100) Then
				DspStr = "Murata-" & Trim(Str(i_type))
			ElseIf (11100 <= i_type And i_type < 11200) Then 
				DspStr = "Komatsu-" & Trim(Str(i_type))
			ElseIf (11200 <= i_type And i_type < 11300) Then 
				DspStr = "Mazak-" & Trim(Str(i_type))
			ElseIf (11750 <= i_type And i_type < 11799) Then 
				DspStr = "Anritsu-" & Trim(Str(i_type))
			ElseIf (12000 <= i_type And i_type < 12100) Then 
				DspStr = "Murata-" & Trim(Str(i_type))
			ElseIf (13100 <= i_type And i_type < 13200) Then 
				DspStr = "Komatsu-" & Trim(Str(i_type))
			ElseIf (13200 <= i_type And i_type < 13300) Then 
				DspStr = "Mazak-" & Trim(Str(i_type))
			ElseIf (13300 <= i_type And i_type < 13400) Then 
				DspStr = "Mitsubishi-" & Trim(Str(i_type))
			ElseIf (13400 <= i_type And i_type < 13500) Then 
				DspStr = "Panasonic-" & Trim(Str(i_type))
			ElseIf (13500 <= i_type And i_type < 13600) Then 
				DspStr = "Shibuya-" & Trim(Str(i_type))
			ElseIf (13700 <= i_type And i_type < 13749) Then 
				DspStr = "Nippei-" & Trim(Str(i_type))
			End If
		End If

		' For the 20000–29999 range, DspStr is replaced outright and the table is skipped. Every
		' other code, including one already prefixed above, can still be overwritten by the table:
		' 13450 keeps its prefixed form only if no table key equals 13450.
		If (20000 <= i_type And i_type <= 29999) Then
			DspStr = GetDspMcnTypeStr_MD(i_type)
		Else
			' Scans the table from index 1 to DspMcnTypeStrTblCnt, converting each text key with
			' MyVal. The first match wins because of Exit For, so a duplicate key later in the
			' table is never used. With a count of zero, the bare or prefixed text is returned
			' unchanged.
			For ic = 1 To DspMcnTypeStrTblCnt
				If MyVal(DspMcnTypeStrTbl(ic).key) = i_type Then
					DspStr = Trim(DspMcnTypeStrTbl(ic).Data)
					Exit For
				End If
			Next ic
		End If

		GetDspMcnTypeStr = DspStr
	End Function
	''' <summary>
	''' Maps 20000–29999 to a prefixed name using inclusive 100-wide bands, and one prefix may own
	''' up to three bands (in 20xxx–21xxx, 24xxx–26xxx and 28xxx). Unlisted bands return the bare
	''' number: 21600–23999, 26200–27999 and 28700–29999, so 22000 gives "22000".
	''' </summary>
	Public Overloads Function GetDspMcnTypeStr_MD(ByRef i_type As Short) As String
		Dim DspStr As String


		DspStr = Trim(Str(i_type))
		' Bands are tested in source order rather than numeric order. None of them overlap, so
		' reordering the branches would not change any result.
		If (20000 <= i_type And i_type <= 20099) Or (24000 <= i_type And i_type <= 24099) Or (28000 <= i_type And i_type <= 28099) Then
			DspStr = "AMADA-" & Trim(Str(i_type))
		ElseIf (20100 <= i_type And i_type <= 20199) Then 
			DspStr = "BALTEC-" & Trim(Str(i_type))
		ElseIf (20200 <= i_type And i_type <= 20299) Or (24100 <= i_type And i_type <= 24199) Then 
			DspStr = "BEHRENS-" & Trim(Str(i_type))
		ElseIf (24200 <= i_type And i_type <= 24299) Then 
			DspStr = "BURNY-" & Trim(Str(i_type))
		ElseIf (24300 <= i_type And i_type <= 24399) Then 
			DspStr = "BYSTRRONIC-" & Trim(Str(i_type))
		ElseIf (24400 <= i_type And i_type <= 24499) Then 
			DspStr = "CINCINNATI-" & Trim(Str(i_type))
		ElseIf (20300 <= i_type And i_type <= 20399) Then 
			DspStr = "DIACRO-" & Trim(Str(i_type))
		ElseIf (24500 <= i_type And i_type <= 24599) Then 
			DspStr = "ESAB-" & Trim(Str(i_type))
		ElseIf (20400 <= i_type And i_type <= 20499) Or (24600 <= i_type And i_type <= 24699) Or (28100 <= i_type And i_type <= 28199) Then 
			DspStr = "FINN-POWER-" & Trim(Str(i_type))
		ElseIf (24700 <= i_type And i_type <= 24799) Then 
			DspStr = "FLOW-INTERNATIONAL-" & Trim(Str(i_type))
		ElseIf (20500 <= i_type And i_type <= 20599) Then 
			DspStr = "GOITI-" & Trim(Str(i_type))
		ElseIf (24800 <= i_type And i_type <= 24899) Then 
			DspStr = "INGERSOLL-RAND-" & Trim(Str(i_type))
		ElseIf (24900 <= i_type And i_type <= 24999) Then 
			DspStr = "KOMATSU-" & Trim(Str(i_type))
		ElseIf (25000 <= i_type And i_type <= 25099) Then 
			DspStr = "L-TEC-" & Trim(Str(i_type))
		ElseIf (25100 <= i_type And i_type <= 25199) Then 
			DspStr = "LASERCUT-" & Trim(Str(i_type))
		ElseIf (25200 <= i_type And i_type <= 25299) Then 
			DspStr = "LINDE-" & Trim(Str(i_type))
		ElseIf (20600 <= i_type And i_type <= 20699) Or (25300 <= i_type And i_type <= 25399) Or (28200 <= i_type And i_type <= 28299) Then 
			DspStr = "LVD-" & Trim(Str(i_type))
		ElseIf (25400 <= i_type And i_type <= 25499) Then 
			DspStr = "MAZAK-" & Trim(Str(i_type))
		ElseIf (25500 <= i_type And i_type <= 25599) Then 
			DspStr = "MG-SYSTEMS-" & Trim(Str(i_type))
		ElseIf (25600 <= i_type And i_type <= 25699) Then 
			DspStr = "MITSUBISHI-" & Trim(Str(i_type))
		ElseIf (20700 <= i_type And i_type <= 20799) Or (25700 <= i_type And i_type <= 25799) Then 
			DspStr = "NISSHINBO-" & Trim(Str(i_type))
		ElseIf (20800 <= i_type And i_type <= 20899) Then 
			DspStr = "RHODES-PIERCE-ALL-" & Trim(Str(i_type))
		ElseIf (20900 <= i_type And i_type <= 20999) Then 
			DspStr = "RASKIN-" & Trim(Str(i_type))
		ElseIf (21000 <= i_type And i_type <= 21099) Then 
			DspStr = "SALVAGNINI-" & Trim(Str(i_type))
		ElseIf (21100 <= i_type And i_type <= 21199) Then 
			DspStr = "SLICER-CONTROLS-" & Trim(Str(i_type))
		ElseIf (21200 <= i_type And i_type <= 21299) Or (25800 <= i_type And i_type <= 25899) Or (28300 <= i_type And i_type <= 28399) Then 
			DspStr = "STRIPPIT-" & Trim(Str(i_type))
		ElseIf (21300 <= i_type And i_type <= 21399) Or (25900 <= i_type And i_type <= 25999) Or (28400 <= i_type And i_type <= 28499) Then 
			DspStr = "TRUMPF-" & Trim(Str(i_type))
		ElseIf (21400 <= i_type And i_type <= 21499) Or (26000 <= i_type And i_type <= 26099) Or (28500 <= i_type And i_type <= 28599) Then 
			DspStr = "WHITNEY-" & Trim(Str(i_type))
		ElseIf (21500 <= i_type And i_type <= 21599) Or (26100 <= i_type And i_type <= 26199) Or (28600 <= i_type And i_type <= 28699) Then 
			DspStr = "MAZAK-" & Trim(Str(i_type))
		End If

		GetDspMcnTypeStr_MD = DspStr
	End Function

	''' <summary>
	''' Runs SetUpFontName on the whole form first, with the strings for IDs 10000 and 10001, and
	''' then sets each caption from its resource ID.
	''' </summary>
	Public Overloads Sub SetCaptions()

		Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))

		Me.PunchingFrm.Text = MyLoadResString(hLib, 301)
		Me.AxixMaxLbl.Text = MyLoadResString(hLib, 304)
		Me.AxixMinLbl.Text = MyLoadResString(hLib, 305)
		Me.Frame1.Text = MyLoadResString(hLib, 306)
		Me.OgxxLbl.Text = MyLoadResString(hLib, 307)
		' Some IDs are shared so paired labels always show the same text. IDs 307 and 308 each
		' serve two labels here, and IDs 311–313 are reused for the matching labels in each of the
		' later frames.
		Me.AxixXLbl.Text = MyLoadResString(hLib, 307)
		Me.OgyxLbl.Text = MyLoadResString(hLib, 308)
		Me.AxixYLbl.Text = MyLoadResString(hLib, 308)
		Me.OgzxLbl.Text = MyLoadResString(hLib, 309)
		Me.EneFrm.Text = MyLoadResString(hLib, 310)
		Me.AirMCodeLbl.Text = MyLoadResString(hLib, 311)
		Me.EneMCodeLbl.Text = MyLoadResString(hLib, 311)
		Me.AsmxLbl.Text = MyLoadResString(hLib, 312)
		Me.EsmxLbl.Text = MyLoadResString(hLib, 312)
		Me.AemxLbl.Text = MyLoadResString(hLib, 313)
		Me.EemxLbl.Text = MyLoadResString(hLib, 313)
		Me.AirBlowFrm.Text = MyLoadResString(hLib, 314)
		Me.Frame2.Text = MyLoadResString(hLib, 318)
		' Label6 is a control array addressed by index. Only indices 16–19, 21 and 22 receive
		' captions in this method.
		Me.Label6(22).Text = MyLoadResString(hLib, 319)
		Me.Label6(21).Text = MyLoadResString(hLib, 320)
		Me.CyoxLbl.Text = MyLoadResString(hLib, 321)
		Me.Label6(19).Text = MyLoadResString(hLib, 322)
		Me.Label6(18).Text = MyLoadResString(hLib, 323)
		Me.Label6(17).Text = MyLoadResString(hLib, 324)
		Me.Label6(16).Text = MyLoadResString(hLib, 325)
		Me.DaixLbl.Text = MyLoadResString(hLib, 326)
		Me.Label1.Text = MyLoadResString(hLib, 327)
		Me.MtpxLbl.Text = MyLoadResString(hLib, 328)
		Me.NbaxLbl.Text = MyLoadResString(hLib, 329)
		Me.NbpxLbl.Text = MyLoadResString(hLib, 330)
		Me.PrsxLbl.Text = MyLoadResString(hLib, 331)
		Me.HitxLbl.Text = MyLoadResString(hLib, 332)
		Me.MwtxLbl.Text = MyLoadResString(hLib, 333)
		Me.PfmxLbl.Text = MyLoadResString(hLib, 334)
		Me.TonxLbl.Text = MyLoadResString(hLib, 335)
		Me.AddTimeBtn.Text = MyLoadResString(hLib, 2500)
		Me.TableUpFrm.Text = MyLoadResString(hLib, 340)
		Me.TableMCodeLbl.Text = MyLoadResString(hLib, 311)
		Me.TsmxLbl.Text = MyLoadResString(hLib, 312)
		Me.TemxLbl.Text = MyLoadResString(hLib, 313)
		Me.Table_MPT_TAP.Text = MyLoadResString(hLib, 2503)
		Me.MPTMCodeLbl.Text = MyLoadResString(hLib, 311)
		Me.TMPTsLbl.Text = MyLoadResString(hLib, 312)
		Me.TMPTeLbl.Text = MyLoadResString(hLib, 313)
		' Option arrays follow one pattern throughout: index 1 takes ID 3 and index 0 takes ID 4.
		' The same pairing is repeated for the option groups further down.
		Me.MPTTAPOpt(1).Text = MyLoadResString(hLib, 3)
		Me.MPTTAPOpt(0).Text = MyLoadResString(hLib, 4)
		' The unit label text is chosen by SIUnitsIsOn at the time of the call: 338 when the flag
		' is set and 339 otherwise. Calling SetCaptions again after the flag changes refreshes
		' this label along with every other caption.
		If SIUnitsIsOn Then
			Me.SIUnitsLbl.Text = MyLoadResString(hLib, 338)
		Else
			Me.SIUnitsLbl.Text = MyLoadResString(hLib, 339)
		End If
		Me.StgxCmbLbl.Text = MyLoadResString(hLib, 336)
		Me.TfmxCmbLbl.Text = MyLoadResString(hLib, 337)
		Me.PfmxOpt(1).Text = MyLoadResString(hLib, 3)
		Me.MtpxOpt(1).Text = MyLoadResString(hLib, 3)
		Me.CpfxOpt(1).Text = MyLoadResString(hLib, 3)
		Me.CatxOpt(1).Text = MyLoadResString(hLib, 3)
		Me.CrfxOpt(1).Text = MyLoadResString(hLib, 3)
		Me.AirxOpt(1).Text = MyLoadResString(hLib, 3)
		Me.EnexOpt(1).Text = MyLoadResString(hLib, 3)
		Me.TableUpOpt(1).Text = MyLoadResString(hLib, 3)
		Me.PfmxOpt(0).Text = MyLoadResString(hLib, 4)
		Me.MtpxOpt(0).Text = MyLoadResString(hLib, 4)
		Me.CpfxOpt(0).Text = MyLoadResString(hLib, 4)
		Me.CatxOpt(0).Text = MyLoadResString(hLib, 4)
		Me.CrfxOpt(0).Text = MyLoadResString(hLib, 4)
		Me.AirxOpt(0).Text = MyLoadResString(hLib, 4)
		Me.EnexOpt(0).Text = MyLoadResString(hLib, 4)
		Me.TableUpOpt(0).Text = MyLoadResString(hLib, 4)
		' NonDataLbl takes ID 5, which is set after all the option captions.
		Me.NonDataLbl.Text = MyLoadResString(hLib, 5)
	End Sub
#End Region 
End Class
