' Loads this program's settings from one section of FL_GARLEVEL.ini into shared form-level
' variables and lookup tables, logging each value read through WriteDebugFile. GetIniFileInf pulls
' the whole section at once and then runs three kinds of pass over it. Single-value keys are read
' directly. Repeatable keys are collected into one-based key/data tables. The UnsupportFUNC list
' is turned into permission flags. A missing section, or a required table that ends up empty,
' shows error 31003 naming the INI path and makes the function return False.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
	
	
	'========================================================================
	' 関数名 : BOOL MDIForm1_GetIniFileInf()
	'
	' 機能 : INIﾌｧｲﾙの内容を読込む
	'
	' 返り値 : TRUE  - 読込み成功
	'          FALSE - 読込み失敗
	'
	' 機能説明 : INIﾌｧｲﾙの内容を読込む
	'
	' 備考 :
	'========================================================================
	Function GetIniFileInf(ByRef i_proc As String) As Boolean
		' Buffer that receives the whole section text; its 10240-character length must match the
		' size argument passed to GetPrivateProfileSection, and any section text beyond that size
		' is cut off by the API.
		Dim PrMcnRecData As New VB6.FixedLengthString(10240)
		Dim wk_INIFile As String
		Dim wk_CNT, wk_CNT2, wk_RecLen As Short
		Dim wk_ReadData(10) As String
		Dim wk_ItemCNT As Short
		Dim wk_str As String
		Dim RtnCode As Short
		
		' The result starts as True and is only set to False on the two error paths, so every key
		' that is merely absent still lets the function succeed.
		GetIniFileInf = True
		
		' The file is always looked for in the bin folder under ASISRootDir; i_proc only chooses
		' which section inside it is read.
		wk_INIFile = ASISRootDir & "bin\FL_GARLEVEL.ini"
		PrMcnRecData.Value = ""
		
		' GetPrivateProfileSection returns the number of characters copied, with each key=value
		' entry separated by a null character; every later lookup searches this one captured
		' string instead of reopening the file.
		wk_RecLen = GetPrivateProfileSection(i_proc, PrMcnRecData.Value, 10240, wk_INIFile)
		
		' A length of zero covers a missing file, a missing section and an empty section alike;
		' all three report message 31003 with the trimmed path as its single argument, then return
		' False before any variable is touched.
		If wk_RecLen = 0 Then
			ErrArgCnt = 1
			ErrArgTbl(0) = Trim(wk_INIFile)
			DspErrMsg(31003, ErrArgCnt, ErrArgTbl)
			GetIniFileInf = False
			Exit Function
		End If
		
		' DivideIniFileData is handed the section text and a key name, and fills wk_ItemCNT and
		' wk_ReadData; the code here reads the values from index 1 upward, leaving index 0 unused.
		Call DivideIniFileData(PrMcnRecData.Value, "MainWindowPos", wk_ItemCNT, wk_ReadData)
		' The first two items become the window X and Y positions through MyVal; the raw text of
		' both is logged joined by a comma.
		MainWindowPosX = MyVal(wk_ReadData(1))
		MainWindowPosY = MyVal(wk_ReadData(2))
		wk_str = "MainWindowPos = "
		Call WriteDebugFile(wk_str, wk_ReadData(1) & "," & wk_ReadData(2))
		
		Call DivideIniFileData(PrMcnRecData.Value, "DefFileDir", wk_ItemCNT, wk_ReadData)
		' Only the first item is kept for the directory keys, with surrounding spaces trimmed.
		DefFileDir = Trim(wk_ReadData(1))
		wk_str = "DefFileDir = "
		Call WriteDebugFile(wk_str, DefFileDir)
		
		Call DivideIniFileData(PrMcnRecData.Value, "DefFileDir_PDL", wk_ItemCNT, wk_ReadData)
		DefFileDir_PDL = Trim(wk_ReadData(1))
		wk_str = "DefFileDir_PDL = "
		Call WriteDebugFile(wk_str, DefFileDir_PDL)
		
		Call DivideIniFileData(PrMcnRecData.Value, "DefFileDir_MACHINE_D", wk_ItemCNT, wk_ReadData)
		DefFileDir_MACHINE_D = Trim(wk_ReadData(1))
		wk_str = "DefFileDir_MACHINE_D = "
		Call WriteDebugFile(wk_str, DefFileDir_MACHINE_D)
		
		' Each repeatable-key pass starts from a fresh copy of the section text, because the loop
		' shortens wk_str as it consumes entries.
		wk_str = PrMcnRecData.Value
		
		' Matching uses plain substring search, so every place the text appears in the section
		' counts as one more entry, wherever it sits.
		wk_CNT = InStr(1, wk_str, "PLPRMplsx")
		PLPRMplsxTblCnt = 0
		Do While wk_CNT > 0
			' Because wk_str has already had the earlier occurrences cut away, this call sees the
			' next unread entry for the key first.
			Call DivideIniFileData(wk_str, "PLPRMplsx", wk_ItemCNT, wk_ReadData)
			' Drops the text up to and including the found key name. For example, with wk_str =
			' "PLPRMplsx=a,b" & Chr(0) & "PLPRMplsx=c,d", wk_CNT is 1 and Mid starts at 10. That
			' leaves "=a,b" & Chr(0) & "PLPRMplsx=c,d", so the next InStr finds the second entry.
			' The length argument is larger than what remains, and Mid simply returns the rest.
			wk_str = Mid(wk_str, wk_CNT + Len("PLPRMplsx"), Len(wk_str) - Len("PLPRMplsx"))
			wk_CNT = InStr(1, wk_str, "PLPRMplsx")
			
			' Tables are filled from index 1, and the count is raised before storing. This table
			' is not resized here, so the number of entries in the file must fit the bounds it was
			' declared with.
			PLPRMplsxTblCnt = PLPRMplsxTblCnt + 1
			PLPRMplsxTbl(PLPRMplsxTblCnt).key = wk_ReadData(1)
			PLPRMplsxTbl(PLPRMplsxTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("PLPRMplsx = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		' PLPRMplsx and the thirteen tables after it, through LASHDtbtypx, are required. An empty
		' one jumps to the shared error exit, and the tables later in the list keep whatever they
		' held before this call.
		If PLPRMplsxTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		' Restart from the full section, since the previous loop consumed its copy of wk_str.
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "HOLDRtypx")
		HOLDRtypxTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "HOLDRtypx", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("HOLDRtypx"), Len(wk_str) - Len("HOLDRtypx"))
			wk_CNT = InStr(1, wk_str, "HOLDRtypx")
			
			HOLDRtypxTblCnt = HOLDRtypxTblCnt + 1
			HOLDRtypxTbl(HOLDRtypxTblCnt).key = wk_ReadData(1)
			HOLDRtypxTbl(HOLDRtypxTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("HOLDRtypx = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If HOLDRtypxTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "CLUMPcltx")
		CLUMPcltxTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "CLUMPcltx", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("CLUMPcltx"), Len(wk_str) - Len("CLUMPcltx"))
			wk_CNT = InStr(1, wk_str, "CLUMPcltx")
			
			CLUMPcltxTblCnt = CLUMPcltxTblCnt + 1
			CLUMPcltxTbl(CLUMPcltxTblCnt).key = wk_ReadData(1)
			CLUMPcltxTbl(CLUMPcltxTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("CLUMPcltx = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If CLUMPcltxTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "CLUMPspox")
		CLUMPspoxTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "CLUMPspox", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("CLUMPspox"), Len(wk_str) - Len("CLUMPspox"))
			wk_CNT = InStr(1, wk_str, "CLUMPspox")
			
			CLUMPspoxTblCnt = CLUMPspoxTblCnt + 1
			CLUMPspoxTbl(CLUMPspoxTblCnt).key = wk_ReadData(1)
			CLUMPspoxTbl(CLUMPspoxTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("CLUMPspox = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If CLUMPspoxTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "CLUMPchk")
		CLUMPchkTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "CLUMPchk", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("CLUMPchk"), Len(wk_str) - Len("CLUMPchk"))
			wk_CNT = InStr(1, wk_str, "CLUMPchk")
			
			CLUMPchkTblCnt = CLUMPchkTblCnt + 1
			CLUMPchkTbl(CLUMPchkTblCnt).key = wk_ReadData(1)
			CLUMPchkTbl(CLUMPchkTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("CLUMPchk = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If CLUMPchkTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		wk_str = PrMcnRecData.Value
		
		' Entries for WSHOT_Open_Direction go into WSHOTopenTbl and its count, not into names
		' spelled after the key.
		wk_CNT = InStr(1, wk_str, "WSHOT_Open_Direction")
		WSHOTopenTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "WSHOT_Open_Direction", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("WSHOT_Open_Direction"), Len(wk_str) - Len("WSHOT_Open_Direction"))
			wk_CNT = InStr(1, wk_str, "WSHOT_Open_Direction")
			
			WSHOTopenTblCnt = WSHOTopenTblCnt + 1
			WSHOTopenTbl(WSHOTopenTblCnt).key = wk_ReadData(1)
			WSHOTopenTbl(WSHOTopenTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("WSHOT_Open_Direction = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If WSHOTopenTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "CDECStypx")
		CDECStypxTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "CDECStypx", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("CDECStypx"), Len(wk_str) - Len("CDECStypx"))
			wk_CNT = InStr(1, wk_str, "CDECStypx")
			
			CDECStypxTblCnt = CDECStypxTblCnt + 1
			CDECStypxTbl(CDECStypxTblCnt).key = wk_ReadData(1)
			CDECStypxTbl(CDECStypxTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("CDECStypx = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If CDECStypxTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "CDECSchkx")
		CDECSchkxTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "CDECSchkx", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("CDECSchkx"), Len(wk_str) - Len("CDECSchkx"))
			wk_CNT = InStr(1, wk_str, "CDECSchkx")
			
			CDECSchkxTblCnt = CDECSchkxTblCnt + 1
			CDECSchkxTbl(CDECSchkxTblCnt).key = wk_ReadData(1)
			CDECSchkxTbl(CDECSchkxTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("CDECSchkx = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If CDECSchkxTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "CDECSmifx")
		CDECSmifxTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "CDECSmifx", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("CDECSmifx"), Len(wk_str) - Len("CDECSmifx"))
			wk_CNT = InStr(1, wk_str, "CDECSmifx")
			
			CDECSmifxTblCnt = CDECSmifxTblCnt + 1
			CDECSmifxTbl(CDECSmifxTblCnt).key = wk_ReadData(1)
			CDECSmifxTbl(CDECSmifxTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("CDECSmifx = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If CDECSmifxTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "LULPTbbtx")
		LULPTbbtxTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "LULPTbbtx", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("LULPTbbtx"), Len(wk_str) - Len("LULPTbbtx"))
			wk_CNT = InStr(1, wk_str, "LULPTbbtx")
			
			LULPTbbtxTblCnt = LULPTbbtxTblCnt + 1
			LULPTbbtxTbl(LULPTbbtxTblCnt).key = wk_ReadData(1)
			LULPTbbtxTbl(LULPTbbtxTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("LULPTbbtx = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If LULPTbbtxTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "NCPRMumnx")
		NCPRMumnxTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "NCPRMumnx", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("NCPRMumnx"), Len(wk_str) - Len("NCPRMumnx"))
			wk_CNT = InStr(1, wk_str, "NCPRMumnx")
			
			NCPRMumnxTblCnt = NCPRMumnxTblCnt + 1
			NCPRMumnxTbl(NCPRMumnxTblCnt).key = wk_ReadData(1)
			NCPRMumnxTbl(NCPRMumnxTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("NCPRMumnx = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If NCPRMumnxTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "NCPRMcpux")
		NCPRMcpuxTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "NCPRMcpux", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("NCPRMcpux"), Len(wk_str) - Len("NCPRMcpux"))
			wk_CNT = InStr(1, wk_str, "NCPRMcpux")
			
			NCPRMcpuxTblCnt = NCPRMcpuxTblCnt + 1
			NCPRMcpuxTbl(NCPRMcpuxTblCnt).key = wk_ReadData(1)
			NCPRMcpuxTbl(NCPRMcpuxTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("NCPRMcpux = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If NCPRMcpuxTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "NCPRMcodx")
		NCPRMcodxTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "NCPRMcodx", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("NCPRMcodx"), Len(wk_str) - Len("NCPRMcodx"))
			wk_CNT = InStr(1, wk_str, "NCPRMcodx")
			
			NCPRMcodxTblCnt = NCPRMcodxTblCnt + 1
			NCPRMcodxTbl(NCPRMcodxTblCnt).key = wk_ReadData(1)
			NCPRMcodxTbl(NCPRMcodxTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("NCPRMcodx = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If NCPRMcodxTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "LASHDzatx")
		LASHDzatxTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "LASHDzatx", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("LASHDzatx"), Len(wk_str) - Len("LASHDzatx"))
			wk_CNT = InStr(1, wk_str, "LASHDzatx")
			
			LASHDzatxTblCnt = LASHDzatxTblCnt + 1
			LASHDzatxTbl(LASHDzatxTblCnt).key = wk_ReadData(1)
			LASHDzatxTbl(LASHDzatxTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("LASHDzatx = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If LASHDzatxTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "LASHDtbtypx")
		LASHDtbtypxTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "LASHDtbtypx", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("LASHDtbtypx"), Len(wk_str) - Len("LASHDtbtypx"))
			wk_CNT = InStr(1, wk_str, "LASHDtbtypx")
			
			LASHDtbtypxTblCnt = LASHDtbtypxTblCnt + 1
			LASHDtbtypxTbl(LASHDtbtypxTblCnt).key = wk_ReadData(1)
			LASHDtbtypxTbl(LASHDtbtypxTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("LASHDtbtypx = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		If LASHDtbtypxTblCnt = 0 Then
			GoTo SddiniLoadErrExit
		End If
		
		' From here on, the tables have no empty check, so a section without these keys still
		' loads successfully with a count of zero.
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "DspMcnTypeStr")
		DspMcnTypeStrTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "DspMcnTypeStr", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("DspMcnTypeStr"), Len(wk_str) - Len("DspMcnTypeStr"))
			wk_CNT = InStr(1, wk_str, "DspMcnTypeStr")
			
			DspMcnTypeStrTblCnt = DspMcnTypeStrTblCnt + 1
			' This table is grown by one element per entry with ReDim Preserve, so its size
			' follows the file. Any stale elements from an earlier, longer load stay beyond the
			' new count.
			ReDim Preserve DspMcnTypeStrTbl(DspMcnTypeStrTblCnt)
			DspMcnTypeStrTbl(DspMcnTypeStrTblCnt).key = wk_ReadData(1)
			DspMcnTypeStrTbl(DspMcnTypeStrTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("DspMcnTypeStr = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		' UL_INFKind, AdPad_Kind and the SUBPUNCH and RAIL_CON tables are optional but fixed-size,
		' so they share the capacity rule of the required tables.
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "UL_INFKind")
		UL_INFKindTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "UL_INFKind", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("UL_INFKind"), Len(wk_str) - Len("UL_INFKind"))
			wk_CNT = InStr(1, wk_str, "UL_INFKind")
			
			UL_INFKindTblCnt = UL_INFKindTblCnt + 1
			UL_INFKindTbl(UL_INFKindTblCnt).key = wk_ReadData(1)
			UL_INFKindTbl(UL_INFKindTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("UL_INFKind = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "AdPad_Kind")
		AdPad_KindTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "AdPad_Kind", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("AdPad_Kind"), Len(wk_str) - Len("AdPad_Kind"))
			wk_CNT = InStr(1, wk_str, "AdPad_Kind")
			
			AdPad_KindTblCnt = AdPad_KindTblCnt + 1
			AdPad_KindTbl(AdPad_KindTblCnt).key = wk_ReadData(1)
			AdPad_KindTbl(AdPad_KindTblCnt).Data = wk_ReadData(2)
			' The debug label here is "AdPad_KindTbl = ", so log lines for this key do not match
			' the key text in the file.
			Call WriteDebugFile("AdPad_KindTbl = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "SUBPUNCH_Use")
		' The SUBPUNCH_Use, SUBPUNCH_Shape, SUBPUNCH_Range and SUBPUNCH_Station_type entries fill
		' tables whose names drop the SUBPUNCH prefix.
		Sub_UseTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "SUBPUNCH_Use", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("SUBPUNCH_Use"), Len(wk_str) - Len("SUBPUNCH_Use"))
			wk_CNT = InStr(1, wk_str, "SUBPUNCH_Use")
			
			Sub_UseTblCnt = Sub_UseTblCnt + 1
			Sub_UseTbl(Sub_UseTblCnt).key = wk_ReadData(1)
			Sub_UseTbl(Sub_UseTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("SUBPUNCH_Use = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "SUBPUNCH_Shape")
		ShapeTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "SUBPUNCH_Shape", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("SUBPUNCH_Shape"), Len(wk_str) - Len("SUBPUNCH_Shape"))
			wk_CNT = InStr(1, wk_str, "SUBPUNCH_Shape")
			
			ShapeTblCnt = ShapeTblCnt + 1
			ShapeTbl(ShapeTblCnt).key = wk_ReadData(1)
			ShapeTbl(ShapeTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("SUBPUNCH_Shape = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "SUBPUNCH_Range")
		RangeTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "SUBPUNCH_Range", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("SUBPUNCH_Range"), Len(wk_str) - Len("SUBPUNCH_Range"))
			wk_CNT = InStr(1, wk_str, "SUBPUNCH_Range")
			
			RangeTblCnt = RangeTblCnt + 1
			RangeTbl(RangeTblCnt).key = wk_ReadData(1)
			RangeTbl(RangeTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("SUBPUNCH_Range = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		wk_str = PrMcnRecData.Value
		
		' This one is logged under the shorter label "Station_type = ".
		wk_CNT = InStr(1, wk_str, "SUBPUNCH_Station_type")
		Station_typeTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "SUBPUNCH_Station_type", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("SUBPUNCH_Station_type"), Len(wk_str) - Len("SUBPUNCH_Station_type"))
			wk_CNT = InStr(1, wk_str, "SUBPUNCH_Station_type")
			
			Station_typeTblCnt = Station_typeTblCnt + 1
			Station_typeTbl(Station_typeTblCnt).key = wk_ReadData(1)
			Station_typeTbl(Station_typeTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("Station_type = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "RAIL_CON_Tk_kind")
		RAIL_CON_Tk_kindTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "RAIL_CON_Tk_kind", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("RAIL_CON_Tk_kind"), Len(wk_str) - Len("RAIL_CON_Tk_kind"))
			wk_CNT = InStr(1, wk_str, "RAIL_CON_Tk_kind")
			
			RAIL_CON_Tk_kindTblCnt = RAIL_CON_Tk_kindTblCnt + 1
			RAIL_CON_Tk_kindTbl(RAIL_CON_Tk_kindTblCnt).key = wk_ReadData(1)
			RAIL_CON_Tk_kindTbl(RAIL_CON_Tk_kindTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("RAIL_CON_Tk_kind = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "RAIL_CON_Final_cut_dev")
		RAIL_CON_Final_cut_devTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "RAIL_CON_Final_cut_dev", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("RAIL_CON_Final_cut_dev"), Len(wk_str) - Len("RAIL_CON_Final_cut_dev"))
			wk_CNT = InStr(1, wk_str, "RAIL_CON_Final_cut_dev")
			
			RAIL_CON_Final_cut_devTblCnt = RAIL_CON_Final_cut_devTblCnt + 1
			RAIL_CON_Final_cut_devTbl(RAIL_CON_Final_cut_devTblCnt).key = wk_ReadData(1)
			RAIL_CON_Final_cut_devTbl(RAIL_CON_Final_cut_devTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("RAIL_CON_Final_cut_dev = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		wk_str = PrMcnRecData.Value
		
		wk_CNT = InStr(1, wk_str, "ADD_MACHINE_Maker")
		Add_Machine_MakerTblCnt = 0
		Do While wk_CNT > 0
			Call DivideIniFileData(wk_str, "ADD_MACHINE_Maker", wk_ItemCNT, wk_ReadData)
			wk_str = Mid(wk_str, wk_CNT + Len("ADD_MACHINE_Maker"), Len(wk_str) - Len("ADD_MACHINE_Maker"))
			wk_CNT = InStr(1, wk_str, "ADD_MACHINE_Maker")
			
			Add_Machine_MakerTblCnt = Add_Machine_MakerTblCnt + 1
			' Like DspMcnTypeStrTbl, this table is resized on every entry, so its upper bound
			' always equals Add_Machine_MakerTblCnt after the loop.
			ReDim Preserve Add_Machine_MakerTbl(Add_Machine_MakerTblCnt)
			Add_Machine_MakerTbl(Add_Machine_MakerTblCnt).key = wk_ReadData(1)
			Add_Machine_MakerTbl(Add_Machine_MakerTblCnt).Data = wk_ReadData(2)
			Call WriteDebugFile("ADD_MACHINE_Maker = ", wk_ReadData(1) & "," & wk_ReadData(2))
		Loop 
		' Fifteen numeric settings, in Line, Arc and Etc groups of five Type/Max pairs, are each
		' read as the first item of their key through MyVal. No entry is required, and the code
		' checks none for range.
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_LineDefType1x", wk_ItemCNT, wk_ReadData)
		CDECS_LineDefType1x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_LineDefMax1x", wk_ItemCNT, wk_ReadData)
		CDECS_LineDefMax1x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_LineDefType2x", wk_ItemCNT, wk_ReadData)
		CDECS_LineDefType2x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_LineDefMax2x", wk_ItemCNT, wk_ReadData)
		CDECS_LineDefMax2x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_LineDefType3x", wk_ItemCNT, wk_ReadData)
		CDECS_LineDefType3x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_LineDefMax3x", wk_ItemCNT, wk_ReadData)
		CDECS_LineDefMax3x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_LineDefType4x", wk_ItemCNT, wk_ReadData)
		CDECS_LineDefType4x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_LineDefMax4x", wk_ItemCNT, wk_ReadData)
		CDECS_LineDefMax4x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_LineDefType5x", wk_ItemCNT, wk_ReadData)
		CDECS_LineDefType5x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_LineDefMax5x", wk_ItemCNT, wk_ReadData)
		CDECS_LineDefMax5x = MyVal(wk_ReadData(1))
		
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_ArcDefType1x", wk_ItemCNT, wk_ReadData)
		CDECS_ArcDefType1x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_ArcDefMax1x", wk_ItemCNT, wk_ReadData)
		CDECS_ArcDefMax1x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_ArcDefType2x", wk_ItemCNT, wk_ReadData)
		CDECS_ArcDefType2x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_ArcDefMax2x", wk_ItemCNT, wk_ReadData)
		CDECS_ArcDefMax2x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_ArcDefType3x", wk_ItemCNT, wk_ReadData)
		CDECS_ArcDefType3x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_ArcDefMax3x", wk_ItemCNT, wk_ReadData)
		CDECS_ArcDefMax3x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_ArcDefType4x", wk_ItemCNT, wk_ReadData)
		CDECS_ArcDefType4x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_ArcDefMax4x", wk_ItemCNT, wk_ReadData)
		CDECS_ArcDefMax4x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_ArcDefType5x", wk_ItemCNT, wk_ReadData)
		CDECS_ArcDefType5x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_ArcDefMax5x", wk_ItemCNT, wk_ReadData)
		CDECS_ArcDefMax5x = MyVal(wk_ReadData(1))
		
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_EtcDefType1x", wk_ItemCNT, wk_ReadData)
		CDECS_EtcDefType1x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_EtcDefMax1x", wk_ItemCNT, wk_ReadData)
		CDECS_EtcDefMax1x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_EtcDefType2x", wk_ItemCNT, wk_ReadData)
		CDECS_EtcDefType2x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_EtcDefMax2x", wk_ItemCNT, wk_ReadData)
		CDECS_EtcDefMax2x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_EtcDefType3x", wk_ItemCNT, wk_ReadData)
		CDECS_EtcDefType3x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_EtcDefMax3x", wk_ItemCNT, wk_ReadData)
		CDECS_EtcDefMax3x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_EtcDefType4x", wk_ItemCNT, wk_ReadData)
		CDECS_EtcDefType4x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_EtcDefMax4x", wk_ItemCNT, wk_ReadData)
		CDECS_EtcDefMax4x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_EtcDefType5x", wk_ItemCNT, wk_ReadData)
		CDECS_EtcDefType5x = MyVal(wk_ReadData(1))
		Call DivideIniFileData(PrMcnRecData.Value, "CDECS_EtcDefMax5x", wk_ItemCNT, wk_ReadData)
		CDECS_EtcDefMax5x = MyVal(wk_ReadData(1))
		
		' The key read here is spelled CDESS, not CDECS, and must appear that way in the file for
		' the value to be read.
		Call DivideIniFileData(PrMcnRecData.Value, "CDESS_EtcDefChekx", wk_ItemCNT, wk_ReadData)
		CDESS_EtcDefChekx = MyVal(wk_ReadData(1))
		
		' The optional list of functions to switch off is parsed into wk_ReadData, and wk_ItemCNT
		' tells the loop below how many items to inspect.
		Call DivideIniFileData(PrMcnRecData.Value, "UnsupportFUNC", wk_ItemCNT, wk_ReadData)
		' All five permissions are reset to allowed on every load, so only functions named in the
		' current file end up disabled.
		UserCanAddFlg = True
		UserCanChgFlg = True
		UserCanDelFlg = True
		UserCanCpyFlg = True
		UserCanPrntFlg = True
		' Each trimmed item is compared with the five fixed codes. For example, if the items come
		' back as "DEL" and "PRNT", only UserCanDelFlg and UserCanPrntFlg become False, and the
		' other three stay True. Unknown codes change nothing.
		For wk_CNT = 1 To wk_ItemCNT
			Select Case Trim(wk_ReadData(wk_CNT))
				Case Trim("ADD")
					UserCanAddFlg = False
				Case Trim("CHG")
					UserCanChgFlg = False
				Case Trim("DEL")
					UserCanDelFlg = False
				Case Trim("COPY")
					UserCanCpyFlg = False
				Case Trim("PRNT")
					UserCanPrntFlg = False
			End Select
			' Blank items are not logged, but any other item is logged, whether or not it matched
			' a code.
			If Trim(wk_ReadData(wk_CNT)) <> "" Then
				wk_str = "UnsupportFUNC = "
				Call WriteDebugFile(wk_str, wk_ReadData(wk_CNT))
			End If
		Next 
		
		' Needed so the success path does not fall through into the error block below.
		Exit Function
		
' Reached only from the empty-table checks above. It reports the same message 31003 with the INI
' path as a missing section does, so the message alone does not tell the two cases apart.
SddiniLoadErrExit: 
		
		ErrArgCnt = 1
		ErrArgTbl(0) = Trim(wk_INIFile)
		DspErrMsg(31003, ErrArgCnt, ErrArgTbl)
		' Tables filled before the failing one, and the single values read before the loops, stay
		' updated even though the function reports failure.
		GetIniFileInf = False
	End Function
End Class
