' Manages a form with two list views for one machine key: AriLst shows the TB_CUTHD header rows
' that already exist, and NasiLst shows material and thickness pairs from TB_RAWMA that have no
' header yet. The buttons copy, delete, add or edit a header together with its child rows in
' TB_CDECS, TB_CEDGE, TB_CPROC, TB_CPIAS and TB_CPINF, each keyed by machine key and lascrmk, and
' the copy and delete paths wrap those writes in one transaction on MasinfDB. Before child rows
' are copied, deleted or updated, ReserchBeUsedOther counts the headers sharing the lascrmk, and a
' shared lascrmk leaves the child rows alone. State passes through module-level globals such as
' SelectMcnk, SelectSetudanLascrmk, the CopyFrom and SetudanCpyTo values, BtnStatus and EditMode,
' several of which are read back after modal dialogs close. Load must run SetCaptions before the
' first Activated event builds the lists, since the column titles come from fields it fills.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class SetudanForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Set True by Load and cleared by the first Activated event, so the lists are built once per
	''' load rather than on every reactivation.
	''' </summary>
	Dim FormLoadFlg As Boolean
	
	''' <summary>
	''' ChgBtn caption while a row of AriLst is selected; ADD_CAPTION replaces it while NasiLst is
	''' selected. Both stay empty until SetCaptions runs.
	''' </summary>
	Dim CHG_CAPTION As String
	Dim ADD_CAPTION As String
	''' <summary>
	''' Column titles for the two list views, loaded from resource strings in SetCaptions and read
	''' by SetUpBothLists.
	''' </summary>
	Dim TITLE_NC_DEV_NAME As String 'KeyNcDevName
	Dim TITLE_ZAISITU As String 'KeyZaisitu
	Dim TITLE_ITAATU As String 'KeyItaatu
	Dim TITLE_ZAIRYO As String
	
	''' <summary>
	''' Native editor routine called by LaserPiasBtn_Click with the machine key and the selected
	''' row's lascrmk; its Integer result is not inspected.
	''' </summary>
	Private Declare Function SMmCpinfEdit Lib "SDDMDH2.DLL" (ByVal lpszMachiName As String, ByVal lpszLasCrName As String) As Integer
	
	''' <summary>
	''' Doubles every single quote so the value can sit inside a quoted SQL literal; for example O'K
	''' becomes O''K.
	''' </summary>
	Private Function SqlStr(ByVal s As String) As String
		SqlStr = Replace(s, "'", "''")
	End Function
	
	''' <summary>
	''' Turns text into a bare number for unquoted SQL: Val reads the leading numeric part and Str
	''' pads positives with a space that Trim removes, so "1.5mm" gives "1.5" and text with no
	''' leading number gives "0".
	''' </summary>
	Private Function SqlNum(ByVal s As String) As String
		SqlNum = Trim(Str(Val(s)))
	End Function
	
	''' <summary>
	''' Copies every TB_CPINF row of one machine key from the source lascrmk to the target lascrmk,
	''' keeping the machine key and copying the remaining columns unchanged. It returns False only
	''' when one of the two result sets fails to open, after showing message 32000; a source with no
	''' rows returns True without opening the target set.
	''' </summary>
	Public Function CopyCPINF(ByRef i_mcnk As String, ByRef i_from_lascrmx As String, ByRef i_to_lascrmx As String) As Boolean
		On Error Resume Next
		
		Dim FromRS As RDO.rdoResultset
		Dim sql As String
		Dim ToRS As RDO.rdoResultset
		Dim KeyMcnk, KeyLascrmk As String
		Dim TblName As String
		
		CopyCPINF = True
		
		TblName = "TB_CPINF"
		KeyMcnk = "PNFmcnk"
		KeyLascrmk = "PNFlascrmk"
		
		' Both keys are trimmed and quote-escaped; the machine key is the same on both sides, so
		' rows only move from one lascrmk to another within one machine.
		sql = "select * from " & TblName & " where " & KeyMcnk & " = '" & SqlStr(Trim(i_mcnk)) & "' and " & KeyLascrmk & " = '" & SqlStr(Trim(i_from_lascrmx)) & "'"
		FromRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		' A return code of 0 or 1 on the first RDO error entry is taken as success and anything
		' else as a failed open; the same test follows every OpenResultset in this form.
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			CopyCPINF = False
			Exit Function
		End If
		
		' No source rows means nothing to copy, which still counts as success.
		If FromRS.EOF Then
			FromRS.Close()
			CopyCPINF = True
			Exit Function
		End If
		
		' The target is the whole table opened dynamic with a concurrency lock, which AddNew and
		' Update need; no where clause is used because the set only receives appended rows.
		sql = "select * from " & TblName
		ToRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			CopyCPINF = False
			FromRS.Close()
			Exit Function
		End If
		
		' Each source row becomes one new row: the two key columns come from the parameters and
		' every other column from the current source row.
		Do While Not FromRS.EOF
			ToRS.AddNew()
			ToRS.rdoColumns("PNFmcnk").Value = Trim(i_mcnk)
			ToRS.rdoColumns("PNFlascrmk").Value = Trim(i_to_lascrmx)
			ToRS.rdoColumns("PNFaaddflgx").Value = FromRS.rdoColumns("PNFaaddflgx").Value
			ToRS.rdoColumns("PNFaaddressx").Value = FromRS.rdoColumns("PNFaaddressx").Value
			ToRS.rdoColumns("PNFbaddflgx").Value = FromRS.rdoColumns("PNFbaddflgx").Value
			ToRS.rdoColumns("PNFbaddressx").Value = FromRS.rdoColumns("PNFbaddressx").Value
			ToRS.rdoColumns("PNFa99x").Value = FromRS.rdoColumns("PNFa99x").Value
			ToRS.Update()
			FromRS.MoveNext()
		Loop
		
		ToRS.Close()
		FromRS.Close()
	End Function
	
	''' <summary>
	''' Writes default values into the gl_DEC arrays at indexes 1 to 6 and into the gl_CUT header
	''' globals, all as strings formatted from default constants. Index 1 takes the CDECS_LineDef
	''' constants, index 2 the CDECS_ArcDef constants and indexes 3 to 6 share the CDECS_EtcDef
	''' ones; index 0 is not touched here.
	''' </summary>
	Public Sub DefaultToGlobalCDECS()
		Dim i As Short
		Dim j As Short
		
		i = 1
		gl_DECshapek(i) = "1"
		gl_DECtype1x(i) = VB6.Format(CDECS_LineDefType1x)
		gl_DECmax1x(i) = VB6.Format(CDECS_LineDefMax1x)
		gl_DECtype2x(i) = VB6.Format(CDECS_LineDefType2x)
		gl_DECmax2x(i) = VB6.Format(CDECS_LineDefMax2x)
		gl_DECtype3x(i) = VB6.Format(CDECS_LineDefType3x)
		gl_DECmax3x(i) = VB6.Format(CDECS_LineDefMax3x)
		gl_DECtype4x(i) = VB6.Format(CDECS_LineDefType4x)
		gl_DECmax4x(i) = VB6.Format(CDECS_LineDefMax4x)
		gl_DECtype5x(i) = VB6.Format(CDECS_LineDefType5x)
		gl_DECmax5x(i) = VB6.Format(CDECS_LineDefMax5x)
		
		i = 2
		gl_DECshapek(i) = "2"
		gl_DECtype1x(i) = VB6.Format(CDECS_ArcDefType1x)
		gl_DECmax1x(i) = VB6.Format(CDECS_ArcDefMax1x)
		gl_DECtype2x(i) = VB6.Format(CDECS_ArcDefType2x)
		gl_DECmax2x(i) = VB6.Format(CDECS_ArcDefMax2x)
		gl_DECtype3x(i) = VB6.Format(CDECS_ArcDefType3x)
		gl_DECmax3x(i) = VB6.Format(CDECS_ArcDefMax3x)
		gl_DECtype4x(i) = VB6.Format(CDECS_ArcDefType4x)
		gl_DECmax4x(i) = VB6.Format(CDECS_ArcDefMax4x)
		gl_DECtype5x(i) = VB6.Format(CDECS_ArcDefType5x)
		gl_DECmax5x(i) = VB6.Format(CDECS_ArcDefMax5x)
		
		' Indexes 3 to 6 use their own index as shape key, "3" to "6", and only these four get
		' gl_DECchekx from CDESS_EtcDefChekx; gl_DECchekx at 1 and 2 keeps whatever it held.
		For j = 3 To 6
			gl_DECshapek(j) = VB6.Format(j)
			gl_DECtype1x(j) = VB6.Format(CDECS_EtcDefType1x)
			gl_DECmax1x(j) = VB6.Format(CDECS_EtcDefMax1x)
			gl_DECtype2x(j) = VB6.Format(CDECS_EtcDefType2x)
			gl_DECmax2x(j) = VB6.Format(CDECS_EtcDefMax2x)
			gl_DECtype3x(j) = VB6.Format(CDECS_EtcDefType3x)
			gl_DECmax3x(j) = VB6.Format(CDECS_EtcDefMax3x)
			gl_DECtype4x(j) = VB6.Format(CDECS_EtcDefType4x)
			gl_DECmax4x(j) = VB6.Format(CDECS_EtcDefMax4x)
			gl_DECtype5x(j) = VB6.Format(CDECS_EtcDefType5x)
			gl_DECmax5x(j) = VB6.Format(CDECS_EtcDefMax5x)
			gl_DECchekx(j) = VB6.Format(CDESS_EtcDefChekx)
		Next j
		
		' Header defaults: four settings start at "0" and gl_CUTmanuconnox at "1".
		gl_CUTmtinfx = "0"
		gl_CUTwnozinfx = "0"
		gl_CUTpiasnox = "0"
		gl_CUTapproachx = "0"
		gl_CUTmanuconnox = "1"
	End Sub
	
	''' <summary>
	''' Resets ten gl_EGE entries, indexes 0 to 9, giving each a key of i + 201, so "201" to "210",
	''' and "0" in every other field.
	''' </summary>
	Public Sub DefaultToGlobalCEDGE()
		Dim i As Short
		
		For i = 0 To 9
			gl_EGEenok(i) = Trim(CStr(i + 201))
			gl_EGEanlx(i) = "0"
			gl_EGEoutx(i) = "0"
			gl_EGEfrqx(i) = "0"
			gl_EGEdutx(i) = "0"
			gl_EGEtimx(i) = "0"
			gl_EGEgpsx(i) = "0"
			gl_EGEgkdx(i) = "0"
			gl_EGErdsx(i) = "0"
			gl_EGErspx(i) = "0"
			gl_EGErfqx(i) = "0"
			gl_EGErdtx(i) = "0"
		Next i
	End Sub
	
	''' <summary>
	''' Resets five gl_PAS entries, indexes 0 to 4; the key is "10" followed by i + 1, so index 0
	''' gets "101" and index 4 gets "105", and every other field gets "0".
	''' </summary>
	Public Sub DefaultToGlobalCPIAS()
		Dim i As Short
		
		For i = 0 To 4
			gl_PASpnok(i) = "10" & Trim(CStr(i + 1))
			gl_PASoutx(i) = "0"
			gl_PASfrqix(i) = "0"
			gl_PASdutix(i) = "0"
			gl_PASfrqpx(i) = "0"
			gl_PASdutpx(i) = "0"
			gl_PASsttmx(i) = "0"
			gl_PASstnmx(i) = "0"
			gl_PASpatmx(i) = "0"
			gl_PASgskdx(i) = "0"
			gl_PASgspsx(i) = "0"
			gl_PASgsgsx(i) = "0"
			gl_PASofstx(i) = "0"
			gl_PASfcusx(i) = "0"
			gl_PASpltpx(i) = "0"
			gl_PASpictx(i) = "0"
		Next i
	End Sub
	
	''' <summary>
	''' Resets eleven gl_PRO entries, indexes 0 to 10; the type key equals the index as text,
	''' gl_PROHeadCot starts at "1" and every other field at "0".
	''' </summary>
	Public Sub DefaultToGlobalCPROC()
		Dim i As Short
		
		For i = 0 To 10
			gl_PROtypk(i) = Trim(CStr(i))
			gl_PROspdx(i) = "0"
			gl_PROoutx(i) = "0"
			gl_PROfrqx(i) = "0"
			gl_PROdutx(i) = "0"
			gl_PROgkdx(i) = "0"
			gl_PROgpsx(i) = "0"
			gl_PROgstx(i) = "0"
			gl_PROgflx(i) = "0"
			gl_PROostx(i) = "0"
			gl_PRObmax(i) = "0"
			gl_PROapsx(i) = "0"
			gl_PROegsx(i) = "0"
			gl_PROfcsx(i) = "0"
			gl_PROptmx(i) = "0"
			gl_PROpnox(i) = "0"
			gl_PROptpx(i) = "0"
			gl_PROHeadCot(i) = "1"
		Next i
	End Sub
	
	''' <summary>
	''' Fills all four groups of globals with defaults; each group writes its own arrays, so the
	''' call order does not matter. AddDefaultToSetudanFamily calls this just before
	''' UpdateSetudanFamily with mode 200.
	''' </summary>
	Public Sub DefaultToGlobals()
		DefaultToGlobalCDECS()
		DefaultToGlobalCEDGE()
		DefaultToGlobalCPROC()
		DefaultToGlobalCPIAS()
	End Sub
	
	''' <summary>
	''' Counts the TB_CUTHD rows of this machine key that carry the given lascrmk and returns True
	''' when there are two or more, meaning the child rows under that lascrmk serve more than one
	''' header. A failed query shows message 32000 and returns False, the same answer as the
	''' not-shared case, so callers go on to the child tables.
	''' </summary>
	Public Function ReserchBeUsedOther(ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
		On Error Resume Next
		Err.Clear()
		
		Dim cnt As Integer
		Dim sql As String
		
		ReserchBeUsedOther = True
		
		sql = "select * from TB_CUTHD where CUTmcnk = '" & SqlStr(Trim(i_mcnk)) & "' and CUTlascrmk = '" & SqlStr(Trim(i_lascrmk)) & "'"
		' CuthdRS is also used by DelCUTHD and GetCurDBForAriLst, so this call replaces whatever
		' it held; it is closed at the end of this method.
		CuthdRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			ReserchBeUsedOther = False
			Exit Function
		End If
		
		' Rows are counted by walking the static set; only whether the total exceeds one matters.
		cnt = 0
		Do While Not CuthdRS.EOF
			cnt = cnt + 1
			CuthdRS.MoveNext()
		Loop
		
		' Example: with headers A and B both on lascrmk X, cnt is 2 and the result is True; with
		' only A, cnt is 1 and the result is False.
		If cnt > 1 Then
			ReserchBeUsedOther = True
		Else
			ReserchBeUsedOther = False
		End If
		
		CuthdRS.Close()
	End Function
	
	''' <summary>
	''' Copies one header and, unless its target lascrmk is shared, the rows of all five child
	''' tables; returns False at the first failing step and leaves the rollback to CpyProc. The
	''' sharing check runs after CopyCUTHD has inserted the new header, so the count includes it: a
	''' target lascrmk used by no other header counts 1 and its child rows are copied, while one
	''' already used elsewhere counts 2 and the existing child rows are kept.
	''' </summary>
	Public Function CopySetudanFamily(ByRef i_mcnk As String, ByRef i_from_mtlk As String, ByRef i_from_thnk As String, ByRef i_from_lascrmx As String, ByRef i_to_mtlk As String, ByRef i_to_thnk As String, ByRef i_to_lascrmx As String) As Boolean
		Dim ret As Boolean
		
		CopySetudanFamily = False
		
		ret = CopyCUTHD(i_mcnk, i_from_mtlk, i_from_thnk, i_from_lascrmx, i_to_mtlk, i_to_thnk, i_to_lascrmx)
		If ret = False Then GoTo LOOP_ERR
		
		ret = ReserchBeUsedOther(i_mcnk, i_to_lascrmx)
		If ret = True Then
			CopySetudanFamily = True
			Exit Function
		End If
		
		' Child tables are copied in a fixed order; a failure part way leaves the earlier tables
		' copied until the caller rolls back.
		ret = CopyCDECS(i_mcnk, i_from_lascrmx, i_to_lascrmx)
		If ret = False Then GoTo LOOP_ERR
		ret = CopyCEDGE(i_mcnk, i_from_lascrmx, i_to_lascrmx)
		If ret = False Then GoTo LOOP_ERR
		ret = CopyCPROC(i_mcnk, i_from_lascrmx, i_to_lascrmx)
		If ret = False Then GoTo LOOP_ERR
		ret = CopyCPIAS(i_mcnk, i_from_lascrmx, i_to_lascrmx)
		If ret = False Then GoTo LOOP_ERR
		ret = CopyCPINF(i_mcnk, i_from_lascrmx, i_to_lascrmx)
		If ret = False Then GoTo LOOP_ERR
		
		CopySetudanFamily = True
		Exit Function
		
LOOP_ERR: 
	End Function
	
	''' <summary>
	''' Copies the TB_CUTHD rows that match machine key, source material, source thickness and
	''' source lascrmk into new rows carrying the target material, thickness and lascrmk. The tohk
	''' column and the five header settings are copied as they are and the machine key never
	''' changes. No match returns True without inserting anything, so the sharing check that follows
	''' may count zero.
	''' </summary>
	Public Function CopyCUTHD(ByRef i_mcnk As String, ByRef i_from_mtlk As String, ByRef i_from_thnk As String, ByRef i_from_lascrmx As String, ByRef i_to_mtlk As String, ByRef i_to_thnk As String, ByRef i_to_lascrmx As String) As Boolean
		On Error Resume Next
		
		Dim FromRS As RDO.rdoResultset
		Dim sql As String
		Dim ToRS As RDO.rdoResultset
		Dim KeyMcnk, KeyLascrmk As String
		Dim TblName As String
		
		CopyCUTHD = True
		
		TblName = "TB_CUTHD"
		KeyMcnk = "CUTmcnk"
		KeyLascrmk = "CUTlascrmk"
		
		sql = "select * from " & TblName & " where " & KeyMcnk & " = '" & SqlStr(Trim(i_mcnk)) & "'"
		sql = sql & " and CUTmtlk = '" & SqlStr(Trim(i_from_mtlk)) & "'"
		' Thickness is compared as an unquoted number, so SqlNum reduces it to its numeric part; a
		' thickness shown as "  1.50" in AriLst is trimmed and compared as 1.5.
		sql = sql & " and CUTthnk = " & SqlNum(Trim(i_from_thnk))
		sql = sql & " and " & KeyLascrmk & " = '" & SqlStr(Trim(i_from_lascrmx)) & "'"
		FromRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			CopyCUTHD = False
			Exit Function
		End If
		
		If FromRS.EOF Then
			FromRS.Close()
			CopyCUTHD = True
			Exit Function
		End If
		
		sql = "select * from " & TblName
		ToRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			CopyCUTHD = False
			FromRS.Close()
			Exit Function
		End If
		
		Do While Not FromRS.EOF
			ToRS.AddNew()
			ToRS.rdoColumns("CUTmcnk").Value = Trim(i_mcnk)
			ToRS.rdoColumns("CUTmtlk").Value = Trim(i_to_mtlk)
			' MyVal converts the target thickness text for the numeric column, while material and
			' lascrmk are stored trimmed.
			ToRS.rdoColumns("CUTthnk").Value = MyVal(i_to_thnk)
			ToRS.rdoColumns("CUTtohk").Value = FromRS.rdoColumns("CUTtohk").Value
			ToRS.rdoColumns("CUTlascrmk").Value = Trim(i_to_lascrmx)
			ToRS.rdoColumns("CUTmtinfx").Value = FromRS.rdoColumns("CUTmtinfx").Value
			ToRS.rdoColumns("CUTwnozinfx").Value = FromRS.rdoColumns("CUTwnozinfx").Value
			ToRS.rdoColumns("CUTpiasnox").Value = FromRS.rdoColumns("CUTpiasnox").Value
			ToRS.rdoColumns("CUTapproachx").Value = FromRS.rdoColumns("CUTapproachx").Value
			ToRS.rdoColumns("CUTmanuconnox").Value = FromRS.rdoColumns("CUTmanuconnox").Value
			ToRS.Update()
			FromRS.MoveNext()
		Loop
		
		ToRS.Close()
		FromRS.Close()
	End Function
	
	''' <summary>
	''' Copies every TB_CPIAS row of the machine key from the source lascrmk to the target lascrmk
	''' with the same open, check and append steps as CopyCPINF; PASpnok and all the value columns
	''' are copied unchanged.
	''' </summary>
	Public Function CopyCPIAS(ByRef i_mcnk As String, ByRef i_from_lascrmx As String, ByRef i_to_lascrmx As String) As Boolean
		On Error Resume Next
		
		Dim FromRS As RDO.rdoResultset
		Dim sql As String
		Dim ToRS As RDO.rdoResultset
		Dim KeyMcnk, KeyLascrmk As String
		Dim TblName As String
		
		CopyCPIAS = True
		
		TblName = "TB_CPIAS"
		KeyMcnk = "PASmcnk"
		KeyLascrmk = "PASlascrmk"
		
		sql = "select * from " & TblName & " where " & KeyMcnk & " = '" & SqlStr(Trim(i_mcnk)) & "' and " & KeyLascrmk & " = '" & SqlStr(Trim(i_from_lascrmx)) & "'"
		FromRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			CopyCPIAS = False
			Exit Function
		End If
		
		If FromRS.EOF Then
			FromRS.Close()
			CopyCPIAS = True
			Exit Function
		End If
		
		sql = "select * from " & TblName
		ToRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			CopyCPIAS = False
			FromRS.Close()
			Exit Function
		End If
		
		Do While Not FromRS.EOF
			ToRS.AddNew()
			ToRS.rdoColumns("PASmcnk").Value = Trim(i_mcnk)
			ToRS.rdoColumns("PASlascrmk").Value = Trim(i_to_lascrmx)
			ToRS.rdoColumns("PASpnok").Value = FromRS.rdoColumns("PASpnok").Value
			ToRS.rdoColumns("PASoutx").Value = FromRS.rdoColumns("PASoutx").Value
			ToRS.rdoColumns("PASfrqix").Value = FromRS.rdoColumns("PASfrqix").Value
			ToRS.rdoColumns("PASdutix").Value = FromRS.rdoColumns("PASdutix").Value
			ToRS.rdoColumns("PASfrqpx").Value = FromRS.rdoColumns("PASfrqpx").Value
			ToRS.rdoColumns("PASdutpx").Value = FromRS.rdoColumns("PASdutpx").Value
			ToRS.rdoColumns("PASsttmx").Value = FromRS.rdoColumns("PASsttmx").Value
			ToRS.rdoColumns("PASstnmx").Value = FromRS.rdoColumns("PASstnmx").Value
			ToRS.rdoColumns("PASpatmx").Value = FromRS.rdoColumns("PASpatmx").Value
			ToRS.rdoColumns("PASgskdx").Value = FromRS.rdoColumns("PASgskdx").Value
			ToRS.rdoColumns("PASgspsx").Value = FromRS.rdoColumns("PASgspsx").Value
			ToRS.rdoColumns("PASgsgsx").Value = FromRS.rdoColumns("PASgsgsx").Value
			ToRS.rdoColumns("PASofstx").Value = FromRS.rdoColumns("PASofstx").Value
			ToRS.rdoColumns("PASfcusx").Value = FromRS.rdoColumns("PASfcusx").Value
			ToRS.rdoColumns("PASpltpx").Value = FromRS.rdoColumns("PASpltpx").Value
			ToRS.rdoColumns("PASpstpx").Value = FromRS.rdoColumns("PASpstpx").Value
			ToRS.Update()
			FromRS.MoveNext()
		Loop
		
		ToRS.Close()
		FromRS.Close()
	End Function
	
	''' <summary>
	''' Same pattern for TB_CDECS: each row keeps its DECshapek, its check value and its five type
	''' and max pairs, and only the machine key and lascrmk columns come from the parameters.
	''' </summary>
	Public Function CopyCDECS(ByRef i_mcnk As String, ByRef i_from_lascrmx As String, ByRef i_to_lascrmx As String) As Boolean
		On Error Resume Next
		
		Dim FromRS As RDO.rdoResultset
		Dim sql As String
		Dim ToRS As RDO.rdoResultset
		Dim KeyMcnk, KeyLascrmk As String
		Dim TblName As String
		
		CopyCDECS = True
		
		TblName = "TB_CDECS"
		KeyMcnk = "DECmcnk"
		KeyLascrmk = "DEClascrmk"
		
		sql = "select * from " & TblName & " where " & KeyMcnk & " = '" & SqlStr(Trim(i_mcnk)) & "' and " & KeyLascrmk & " = '" & SqlStr(Trim(i_from_lascrmx)) & "'"
		FromRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			CopyCDECS = False
			Exit Function
		End If
		
		If FromRS.EOF Then
			FromRS.Close()
			CopyCDECS = True
			Exit Function
		End If
		
		sql = "select * from " & TblName
		ToRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			CopyCDECS = False
			FromRS.Close()
			Exit Function
		End If
		
		Do While Not FromRS.EOF
			ToRS.AddNew()
			ToRS.rdoColumns("DECmcnk").Value = Trim(i_mcnk)
			ToRS.rdoColumns("DEClascrmk").Value = Trim(i_to_lascrmx)
			ToRS.rdoColumns("DECshapek").Value = FromRS.rdoColumns("DECshapek").Value
			ToRS.rdoColumns("DECchekx").Value = FromRS.rdoColumns("DECchekx").Value
			ToRS.rdoColumns("DECtype1x").Value = FromRS.rdoColumns("DECtype1x").Value
			ToRS.rdoColumns("DECmax1x").Value = FromRS.rdoColumns("DECmax1x").Value
			ToRS.rdoColumns("DECtype2x").Value = FromRS.rdoColumns("DECtype2x").Value
			ToRS.rdoColumns("DECmax2x").Value = FromRS.rdoColumns("DECmax2x").Value
			ToRS.rdoColumns("DECtype3x").Value = FromRS.rdoColumns("DECtype3x").Value
			ToRS.rdoColumns("DECmax3x").Value = FromRS.rdoColumns("DECmax3x").Value
			ToRS.rdoColumns("DECtype4x").Value = FromRS.rdoColumns("DECtype4x").Value
			ToRS.rdoColumns("DECmax4x").Value = FromRS.rdoColumns("DECmax4x").Value
			ToRS.rdoColumns("DECtype5x").Value = FromRS.rdoColumns("DECtype5x").Value
			ToRS.rdoColumns("DECmax5x").Value = FromRS.rdoColumns("DECmax5x").Value
			ToRS.Update()
			FromRS.MoveNext()
		Loop
		
		ToRS.Close()
		FromRS.Close()
	End Function
	
	''' <summary>
	''' Same pattern for TB_CEDGE: each row keeps its EGEenok key and all value columns, and only
	''' the machine key and lascrmk come from the parameters.
	''' </summary>
	Public Function CopyCEDGE(ByRef i_mcnk As String, ByRef i_from_lascrmx As String, ByRef i_to_lascrmx As String) As Boolean
		On Error Resume Next
		
		Dim FromRS As RDO.rdoResultset
		Dim sql As String
		Dim ToRS As RDO.rdoResultset
		Dim KeyMcnk, KeyLascrmk As String
		Dim TblName As String
		
		CopyCEDGE = True
		
		TblName = "TB_CEDGE"
		KeyMcnk = "EGEmcnk"
		KeyLascrmk = "EGElascrmk"
		
		sql = "select * from " & TblName & " where " & KeyMcnk & " = '" & SqlStr(Trim(i_mcnk)) & "' and " & KeyLascrmk & " = '" & SqlStr(Trim(i_from_lascrmx)) & "'"
		FromRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			CopyCEDGE = False
			Exit Function
		End If
		
		If FromRS.EOF Then
			FromRS.Close()
			CopyCEDGE = True
			Exit Function
		End If
		
		sql = "select * from " & TblName
		ToRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			CopyCEDGE = False
			FromRS.Close()
			Exit Function
		End If
		
		Do While Not FromRS.EOF
			ToRS.AddNew()
			ToRS.rdoColumns("EGEmcnk").Value = Trim(i_mcnk)
			ToRS.rdoColumns("EGElascrmk").Value = Trim(i_to_lascrmx)
			ToRS.rdoColumns("EGEenok").Value = FromRS.rdoColumns("EGEenok").Value
			ToRS.rdoColumns("EGEanlx").Value = FromRS.rdoColumns("EGEanlx").Value
			ToRS.rdoColumns("EGEoutx").Value = FromRS.rdoColumns("EGEoutx").Value
			ToRS.rdoColumns("EGEfrqx").Value = FromRS.rdoColumns("EGEfrqx").Value
			ToRS.rdoColumns("EGEdutx").Value = FromRS.rdoColumns("EGEdutx").Value
			ToRS.rdoColumns("EGEtimx").Value = FromRS.rdoColumns("EGEtimx").Value
			ToRS.rdoColumns("EGEgpsx").Value = FromRS.rdoColumns("EGEgpsx").Value
			ToRS.rdoColumns("EGEgkdx").Value = FromRS.rdoColumns("EGEgkdx").Value
			ToRS.rdoColumns("EGErdsx").Value = FromRS.rdoColumns("EGErdsx").Value
			ToRS.rdoColumns("EGErspx").Value = FromRS.rdoColumns("EGErspx").Value
			ToRS.rdoColumns("EGErfqx").Value = FromRS.rdoColumns("EGErfqx").Value
			ToRS.rdoColumns("EGErdtx").Value = FromRS.rdoColumns("EGErdtx").Value
			ToRS.Update()
			FromRS.MoveNext()
		Loop
		
		ToRS.Close()
		FromRS.Close()
	End Function
	
	''' <summary>
	''' Same pattern for TB_CPROC: each row keeps its PROtypk key, PROhdcx and all other value
	''' columns, and only the machine key and lascrmk come from the parameters.
	''' </summary>
	Public Function CopyCPROC(ByRef i_mcnk As String, ByRef i_from_lascrmx As String, ByRef i_to_lascrmx As String) As Boolean
		On Error Resume Next
		
		Dim FromRS As RDO.rdoResultset
		Dim sql As String
		Dim ToRS As RDO.rdoResultset
		Dim KeyMcnk, KeyLascrmk As String
		Dim TblName As String
		
		CopyCPROC = True
		
		TblName = "TB_CPROC"
		KeyMcnk = "PROmcnk"
		KeyLascrmk = "PROlascrmk"
		
		sql = "select * from " & TblName & " where " & KeyMcnk & " = '" & SqlStr(Trim(i_mcnk)) & "' and " & KeyLascrmk & " = '" & SqlStr(Trim(i_from_lascrmx)) & "'"
		FromRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			CopyCPROC = False
			Exit Function
		End If
		
		If FromRS.EOF Then
			FromRS.Close()
			CopyCPROC = True
			Exit Function
		End If
		
		sql = "select * from " & TblName
		ToRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			CopyCPROC = False
			FromRS.Close()
			Exit Function
		End If
		
		Do While Not FromRS.EOF
			ToRS.AddNew()
			ToRS.rdoColumns("PROmcnk").Value = Trim(i_mcnk)
			ToRS.rdoColumns("PROlascrmk").Value = Trim(i_to_lascrmx)
			ToRS.rdoColumns("PROtypk").Value = FromRS.rdoColumns("PROtypk").Value
			ToRS.rdoColumns("PROspdx").Value = FromRS.rdoColumns("PROspdx").Value
			ToRS.rdoColumns("PROoutx").Value = FromRS.rdoColumns("PROoutx").Value
			ToRS.rdoColumns("PROfrqx").Value = FromRS.rdoColumns("PROfrqx").Value
			ToRS.rdoColumns("PROdutx").Value = FromRS.rdoColumns("PROdutx").Value
			ToRS.rdoColumns("PROgkdx").Value = FromRS.rdoColumns("PROgkdx").Value
			ToRS.rdoColumns("PROgpsx").Value = FromRS.rdoColumns("PROgpsx").Value
			ToRS.rdoColumns("PROgstx").Value = FromRS.rdoColumns("PROgstx").Value
			ToRS.rdoColumns("PROgflx").Value = FromRS.rdoColumns("PROgflx").Value
			ToRS.rdoColumns("PROostx").Value = FromRS.rdoColumns("PROostx").Value
			ToRS.rdoColumns("PRObmax").Value = FromRS.rdoColumns("PRObmax").Value
			ToRS.rdoColumns("PROapsx").Value = FromRS.rdoColumns("PROapsx").Value
			ToRS.rdoColumns("PROegsx").Value = FromRS.rdoColumns("PROegsx").Value
			ToRS.rdoColumns("PROfcsx").Value = FromRS.rdoColumns("PROfcsx").Value
			ToRS.rdoColumns("PROptmx").Value = FromRS.rdoColumns("PROptmx").Value
			ToRS.rdoColumns("PROpnox").Value = FromRS.rdoColumns("PROpnox").Value
			ToRS.rdoColumns("PROptpx").Value = FromRS.rdoColumns("PROptpx").Value
			ToRS.rdoColumns("PROhdcx").Value = FromRS.rdoColumns("PROhdcx").Value
			ToRS.Update()
			FromRS.MoveNext()
		Loop
		
		ToRS.Close()
		FromRS.Close()
	End Function
	
	''' <summary>
	''' Runs the whole copy inside one transaction on MasinfDB: a True from CopySetudanFamily
	''' commits, a False rolls every table back, and CloseAllDB runs on both paths. In PDL mode it
	''' then copies the matching file through BrirevanPDLOthMacLasCutFileCopy, with the same machine
	''' key as source and target; a non-zero result shows message 30501 naming that call and returns
	''' False, while the database copy stays committed.
	''' </summary>
	Public Function CpyProc(ByRef i_mcnk As String, ByRef i_from_mtlk As String, ByRef i_fromthnk As String, ByRef i_from_lascrmx As String, ByRef i_to_mtlk As String, ByRef i_to_thnk As String, ByRef i_to_lascrmx As String) As Boolean
		Dim ret As Boolean
		Dim ret2 As Integer
		
		Err.Clear()
		On Error Resume Next
		
		CpyProc = True
		
		MasinfDB.BeginTrans()
		ret = CopySetudanFamily(i_mcnk, i_from_mtlk, i_fromthnk, i_from_lascrmx, i_to_mtlk, i_to_thnk, i_to_lascrmx)
		If ret = True Then
			MasinfDB.CommitTrans()
			Call CloseAllDB()
		Else
			MasinfDB.RollbackTrans()
			Call CloseAllDB()
			GoTo LOOP_ERR
		End If
		
		If PDLMode = True Then
			ret2 = BrirevanPDLOthMacLasCutFileCopy(i_mcnk, i_from_lascrmx, i_mcnk, i_to_lascrmx)
			If ret2 <> 0 Then
				ErrArgCnt = 1
				ErrArgTbl(0) = "BrirevanPDLOthMacLasCutFileCopy()"
				Call DspErrMsg((30501), ErrArgCnt, ErrArgTbl)
				GoTo LOOP_ERR
			End If
		End If
		
		Exit Function
		
LOOP_ERR: 
		CpyProc = False
	End Function
	
	''' <summary>
	''' Deletes every TB_CUTHD row matching machine key, material, thickness and lascrmk through
	''' CuthdRS, opened dynamic with a lock so Delete is allowed. Returns False only when the open
	''' fails; zero matching rows still returns True. CuthdRS is left open here.
	''' </summary>
	Public Function DelCUTHD(ByRef i_mcnk As String, ByRef i_mtlk As String, ByRef i_thnk As String, ByRef i_lascrmx As String) As Boolean
		On Error Resume Next
		
		Dim sql As String
		
		DelCUTHD = False
		
		sql = "select * from TB_CUTHD where CUTmcnk = '" & SqlStr(Trim(i_mcnk)) & "'"
		sql = sql & " and CUTmtlk = '" & SqlStr(Trim(i_mtlk)) & "'"
		sql = sql & " and CUTthnk = " & SqlNum(Trim(i_thnk))
		sql = sql & " and CUTlascrmk = '" & SqlStr(Trim(i_lascrmx)) & "'"
		CuthdRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			DelCUTHD = False
			Exit Function
		End If
		
		' MoveNext after Delete steps past the removed row to the next match.
		Do While Not CuthdRS.EOF
			CuthdRS.Delete()
			CuthdRS.MoveNext()
		Loop
		
		DelCUTHD = True
	End Function
	
	''' <summary>
	''' Deletes one header and, when no other header shares its lascrmk, calls the five child-table
	''' updates with mode 500, the value DelBtn_Click puts in EditMode. The sharing count is taken
	''' before the header is deleted, so it still includes the row being removed: with two headers
	''' on lascrmk X the count is 2 and the child rows stay for the other header, with one header
	''' the count is 1 and they are processed. Any False returns False so DelBtn_Click can roll
	''' back.
	''' </summary>
	Public Function DeleteSetudanFamily(ByRef i_mcnk As String, ByRef i_mtlk As String, ByRef i_thnk As String, ByRef i_lascrmx As String) As Boolean
		Dim ret As Boolean
		Dim usedOther As Boolean
		
		DeleteSetudanFamily = False
		
		usedOther = ReserchBeUsedOther(i_mcnk, i_lascrmx)
		
		ret = DelCUTHD(i_mcnk, i_mtlk, i_thnk, i_lascrmx)
		If ret = False Then GoTo LOOP_ERR
		
		If usedOther = True Then
			DeleteSetudanFamily = True
			Exit Function
		End If
		
		ret = UpdateCDECS(500, i_mcnk, i_lascrmx)
		If ret = False Then GoTo LOOP_ERR
		ret = UpdateCEDGE(500, i_mcnk, i_lascrmx)
		If ret = False Then GoTo LOOP_ERR
		' The TB_CPROC step always uses UpdateCPROC1 here, whatever the machine kind, unlike
		' UpdateSetudanFamily.
		ret = UpdateCPROC1(500, i_mcnk, i_lascrmx)
		If ret = False Then GoTo LOOP_ERR
		ret = UpdateCPIAS(500, i_mcnk, i_lascrmx)
		If ret = False Then GoTo LOOP_ERR
		ret = UpdateCPINF(500, i_mcnk, i_lascrmx)
		If ret = False Then GoTo LOOP_ERR
		
		DeleteSetudanFamily = True
		Exit Function
		
LOOP_ERR: 
	End Function
	
	''' <summary>
	''' Brings the selection and the button states in line with the list WhichListSelected names,
	''' defaulting to the first row when nothing is chosen. For AriLst it finds the row by
	''' SelectSetudanLascrmk; for NasiLst by CopyFromMtlk. Call it after CreBothLists so the lookups
	''' see the current rows.
	''' </summary>
	Public Sub SetBtnEnabled()
		Dim itmX As ComctlLib.ListItem
		
		If Trim(WhichListSelected) = AriLst.Name Then
			' An empty selection with rows present takes the first row's lascrmk, material and
			' thickness, so a freshly loaded or just-deleted list still ends with a selection.
			If Trim(SelectSetudanLascrmk) = "" AndAlso AriLst.ListItems.Count > 0 Then
				SelectSetudanLascrmk = AriLst.ListItems(1).Text
				SelectSetudanMtlk = AriLst.ListItems(1).SubItems(1)
				SelectSetudanThnk = AriLst.ListItems(1).SubItems(2)
			End If
			
			' FindItem matches the row text, which is the lascrmk; when the remembered lascrmk is
			' no longer listed the selection is cleared and the block below turns the buttons off.
			itmX = AriLst.FindItem(SelectSetudanLascrmk)
			If itmX Is Nothing Then
				SelectSetudanLascrmk = ""
				SelectSetudanMtlk = ""
				SelectSetudanThnk = ""
			Else
				itmX.EnsureVisible()
				itmX.Selected = True
				AriLst.SelectedItem = itmX
				SelectSetudanMtlk = AriLst.SelectedItem.SubItems(1)
				SelectSetudanThnk = AriLst.SelectedItem.SubItems(2)
				Call MySetFocus(AriLst)
				ChgBtn.Enabled = True
				DelBtn.Enabled = True
				CpyBtn.Enabled = True
			End If
			
			ChgBtn.Text = CHG_CAPTION
			
			' This block sets the final state: with no selection Change, Delete and Copy are off;
			' EtcNCSetBtn is shown only when SelectMcnEtc is "OK" and enabled only with a
			' selection.
			If Trim(SelectSetudanLascrmk) = "" Then
				If SelectMcnEtc = "OK" Then
					EtcNCSetBtn.Visible = True
					EtcNCSetBtn.Enabled = False
				Else
					EtcNCSetBtn.Visible = False
				End If
				ChgBtn.Enabled = False
				DelBtn.Enabled = False
				CpyBtn.Enabled = False
			Else
				If SelectMcnEtc = "OK" Then
					EtcNCSetBtn.Visible = True
					EtcNCSetBtn.Enabled = True
				Else
					EtcNCSetBtn.Visible = False
				End If
				ChgBtn.Enabled = True
				DelBtn.Enabled = True
				CpyBtn.Enabled = True
			End If
		Else
			ChgBtn.Text = ADD_CAPTION
			
			' NasiLst rows are found by material text only, so CopyFromMtlk defaults to the first
			' row's material.
			If Trim(CopyFromMtlk) = "" AndAlso NasiLst.ListItems.Count > 0 Then
				CopyFromMtlk = NasiLst.ListItems(1).Text
			End If
			
			If NasiLst.ListItems.Count = 0 Then
				CopyFromMtlk = ""
				ChgBtn.Enabled = False
				DelBtn.Enabled = False
				CpyBtn.Enabled = False
			Else
				itmX = NasiLst.FindItem(CopyFromMtlk)
				' A material that is not listed falls back to the first row, which is also
				' selected.
				If itmX Is Nothing Then
					CopyFromMtlk = Trim(NasiLst.ListItems.Item(1).Text)
					NasiLst.ListItems.Item(1).Selected = True
				Else
					itmX.EnsureVisible()
					itmX.Selected = True
					NasiLst.SelectedItem = itmX
					Call MySetFocus(NasiLst)
					ChgBtn.Enabled = True
					DelBtn.Enabled = True
					CpyBtn.Enabled = True
				End If
				
				' Whatever the branch above enabled, in NasiLst only ChgBtn, captioned for adding,
				' stays on; Delete and Copy need an existing header and stay off.
				If CopyFromMtlk = "" Then
					ChgBtn.Enabled = False
					DelBtn.Enabled = False
					CpyBtn.Enabled = False
				Else
					ChgBtn.Enabled = True
					DelBtn.Enabled = False
					CpyBtn.Enabled = False
				End If
			End If
			
			' EtcNCSetBtn is never enabled while NasiLst is the active list.
			If SelectMcnEtc = "OK" Then
				EtcNCSetBtn.Visible = True
				EtcNCSetBtn.Enabled = False
			Else
				EtcNCSetBtn.Visible = False
				EtcNCSetBtn.Enabled = False
			End If
		End If
	End Sub
	
	''' <summary>
	''' Loads the form's font and every caption from the resource library hLib; CHG_CAPTION,
	''' ADD_CAPTION and the TITLE fields are only stored here and applied later by SetBtnEnabled,
	''' the item click handlers and SetUpBothLists.
	''' </summary>
	Public Sub SetCaptions()
		Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		
		AriListLbl.Text = MyLoadResString(hLib, 1105)
		NasiListLbl.Text = MyLoadResString(hLib, 1106)
		NCReadBtn.Text = MyLoadResString(hLib, 1113)
		LaserPiasBtn.Text = MyLoadResString(hLib, 1115)
		EtcNCSetBtn.Text = MyLoadResString(hLib, 1114)
		DelBtn.Text = MyLoadResString(hLib, 1103)
		CpyBtn.Text = MyLoadResString(hLib, 1102)
		CHG_CAPTION = MyLoadResString(hLib, 1107)
		ADD_CAPTION = MyLoadResString(hLib, 1108)
		TITLE_NC_DEV_NAME = MyLoadResString(hLib, 1109)
		TITLE_ZAISITU = MyLoadResString(hLib, 1110)
		TITLE_ITAATU = MyLoadResString(hLib, 1111)
		TITLE_ZAIRYO = MyLoadResString(hLib, 1112)
		Button_ChgMat.Text = MyLoadResString(hLib, 2501)
	End Sub
	
	''' <summary>
	''' Asks SetuChildrenForm to read the CPIAS, CEDGE, CDECS and CPROC data for a machine key and
	''' lascrmk, stopping at the first False; returns True only when all four succeed.
	''' </summary>
	Public Function SetDBToGlobal(ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
		Dim ret As Boolean
		
		SetDBToGlobal = False
		
		ret = SetuChildrenForm.GetCurDBCPIAS(i_mcnk, i_lascrmk)
		If ret = False Then GoTo LOOP_ERR
		ret = SetuChildrenForm.GetCurDBCEDGE(i_mcnk, i_lascrmk)
		If ret = False Then GoTo LOOP_ERR
		ret = SetuChildrenForm.GetCurDBCDECS(i_mcnk, i_lascrmk)
		If ret = False Then GoTo LOOP_ERR
		ret = SetuChildrenForm.GetCurDBCPROC(i_mcnk, i_lascrmk)
		If ret = False Then GoTo LOOP_ERR
		
		SetDBToGlobal = True
		Exit Function
		
LOOP_ERR: 
	End Function
	
	''' <summary>
	''' Reloads both lists for SelectMcnk. The loaders return Boolean, and with Option Strict Off a
	''' True stored into a Short becomes -1, so BasePicSetudan is shown when at least one list
	''' loaded a row and hidden when both returned False, whether empty or failed.
	''' </summary>
	Public Sub CreBothLists()
		Dim AriRet As Short
		Dim NasiRet As Short
		
		AriRet = GetCurDBForAriLst(SelectMcnk)
		NasiRet = GetCurDBForNasiLst(SelectMcnk)
		
		If AriRet = -1 Or NasiRet = -1 Then
			BasePicSetudan.Visible = True
		Else
			BasePicSetudan.Visible = False
		End If
	End Sub
	
	Public Function GetCUTmodekStrByDB(ByRef i_modek As Short) As String
	End Function
	
	''' <summary>
	''' Refills AriLst with every TB_CUTHD row of the machine key, ordered by material: one item per
	''' row with lascrmk as text, material as subitem 1 and padded thickness as subitem 2. Returns
	''' False when the query fails or finds no rows, True otherwise.
	''' </summary>
	Public Function GetCurDBForAriLst(ByRef i_mcnk As String) As Boolean
		On Error Resume Next
		
		Dim cnt As Short
		Dim lascrmk, mtlk, thnk As String
		Dim itmX As ComctlLib.ListItem
		Dim sql As String
		Dim itemKey, tohk As String
		
		GetCurDBForAriLst = True
		
		' Trim removes the appended spaces again, so the value compared is the trimmed machine
		' key.
		sql = "select * from TB_CUTHD where CUTmcnk = '" & SqlStr(Trim(i_mcnk & Space(20))) & "' order by CUTmtlk "
		CuthdRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			GetCurDBForAriLst = False
			Exit Function
		End If
		
		cnt = 0
		AriLst.ListItems.Clear()
		Do While Not CuthdRS.EOF
			' The added space gives the concatenation a string operand, so a null column ends as
			' an empty string after Trim.
			lascrmk = Trim(CuthdRS.rdoColumns("CUTlascrmk").Value & Space(1))
			mtlk = Trim(CuthdRS.rdoColumns("CUTmtlk").Value & Space(1))
			' Taking the right six characters of a 20-space prefix right-aligns the formatted
			' thickness to exactly six characters, so "1.50" becomes "  1.50"; a longer value
			' loses its leftmost characters.
			thnk = Strings.Right(Space(20) & DecimalFormat(CuthdRS.rdoColumns("CUTthnk"), 2, gl_keta), 6)
			tohk = Trim(CuthdRS.rdoColumns("CUTtohk").Value & Space(1))
			' The key joins machine key, lascrmk, material, thickness and tohk, so rows differing
			' in any of them get different keys; the leading K keeps the key from being numeric,
			' which ListView keys must not be.
			itemKey = "K" & i_mcnk & lascrmk & mtlk & thnk & tohk
			itmX = AriLst.ListItems.Add(, itemKey, lascrmk)
			itmX.SubItems(1) = mtlk
			itmX.SubItems(2) = thnk
			CuthdRS.MoveNext()
			cnt = cnt + 1
		Loop
		
		If cnt = 0 Then
			GetCurDBForAriLst = False
		End If
		
		CuthdRS.Close()
	End Function
	
	''' <summary>
	''' Refills NasiLst with the distinct material and thickness pairs in TB_RAWMA that have no
	''' TB_CUTHD row for the machine key, the candidates for a new header. Rows with an empty
	''' material are skipped. Returns False when the query fails or no pair is listed.
	''' </summary>
	Public Function GetCurDBForNasiLst(ByRef i_mcnk As String) As Boolean
		On Error Resume Next
		
		Dim cnt As Short
		Dim mtlx, thnx As String
		Dim itmX As ComctlLib.ListItem
		Dim sql As String
		
		GetCurDBForNasiLst = True
		
		sql = "select distinct RAWmtlx,RAWthnx from TB_RAWMA "
		sql = sql & " where RAWmtlx not in "
		sql = sql & " (select CUTmtlk from TB_CUTHD "
		sql = sql & " where CUTmcnk = '" & SqlStr(Trim(i_mcnk & Space(1))) & "'"
		' The subquery is correlated on the outer thickness: a raw pair is excluded only when a
		' header for this machine has the same material and a thickness within 0.00001 of it,
		' avoiding exact float equality. Example: a header for material S at 1.5 hides raw S at
		' 1.5 but not raw S at 2.0.
		sql = sql & " and (CUTthnk - RAWthnx between -0.00001 and 0.00001)) group by RAWmtlx,RAWthnx "
		RawmtRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg((32000), ErrArgCnt, ErrArgTbl)
			GetCurDBForNasiLst = False
			Exit Function
		End If
		
		cnt = 0
		NasiLst.ListItems.Clear()
		Do While Not RawmtRS.EOF
			mtlx = Trim(RawmtRS.rdoColumns("RAWmtlx").Value & Space(1))
			If mtlx <> "" Then
				thnx = Strings.Right(Space(20) & DecimalFormat(RawmtRS.rdoColumns("RAWthnx"), 2, gl_keta), 6)
				' The running count keeps each key unique when one material appears with several
				' thicknesses, and only counts rows actually added.
				itmX = NasiLst.ListItems.Add(, "K" & mtlx & CStr(cnt), mtlx)
				itmX.SubItems(1) = thnx
				cnt = cnt + 1
			End If
			RawmtRS.MoveNext()
		Loop
		
		If cnt = 0 Then
			GetCurDBForNasiLst = False
		End If
		
		RawmtRS.Close()
	End Function
	
	''' <summary>
	''' Clears rows and columns of both lists and recreates the report-view columns. Column order
	''' must match the subitem indexes the loaders and click handlers use: AriLst text lascrmk, 1
	''' material, 2 thickness; NasiLst text material, 1 thickness. Needs SetCaptions to have filled
	''' the TITLE fields first.
	''' </summary>
	Public Sub SetUpBothLists()
		AriLst.ListItems.Clear()
		AriLst.ColumnHeaders.Clear()
		
		Dim colX As ComctlLib.ColumnHeader
		
		With AriLst
			colX = .ColumnHeaders.Add(, "KeyNcDevName", TITLE_NC_DEV_NAME, 180)
			colX = .ColumnHeaders.Add(, "KeyZaisitu", TITLE_ZAISITU, 60)
			colX = .ColumnHeaders.Add(, "KeyItaatu", TITLE_ITAATU, 50)
			.View = ComctlLib.ListViewConstants.lvwReport
		End With
		
		NasiLst.ListItems.Clear()
		NasiLst.ColumnHeaders.Clear()
		
		With NasiLst
			colX = .ColumnHeaders.Add(, "KeyZaisutu", TITLE_ZAISITU, 150)
			colX = .ColumnHeaders.Add(, "KeyItaatu", TITLE_ITAATU, 80)
			.View = ComctlLib.ListViewConstants.lvwReport
		End With
	End Sub
	
	''' <summary>
	''' Routes a click to AriLst_ItemClick with the current SelectedItem and reselects it, so a
	''' click and an item click take the same path.
	''' </summary>
	Private Sub AriLst_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AriLst.ClickEvent
		'UPGRADE_WARNING: Event AriLst.Click does not fire when a column header is clicked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="86C4EBB6-9899-48F8-99B0-806E170C71FF"'
		
		On Error Resume Next
		
		If AriLst.SelectedItem Is Nothing Then Exit Sub
		AriLst_ItemClick(AriLst, New AxComctlLib.ListViewEvents_ItemClickEvent(AriLst.SelectedItem))
		
		AriLst.SelectedItem.Selected = True
	End Sub
	
	Private Sub AriLst_ColumnClick(ByVal eventSender As System.Object, ByVal eventArgs As AxComctlLib.ListViewEvents_ColumnClickEvent) Handles AriLst.ColumnClick
		With AriLst
			' ColumnHeader.Index starts at 1 while SortKey starts at 0, so the first column sorts
			' by item text; each header click flips the order.
			.SortKey = eventArgs.columnHeader.Index - 1
			If .SortOrder = ComctlLib.ListSortOrderConstants.lvwAscending Then
				.SortOrder = ComctlLib.ListSortOrderConstants.lvwDescending
			Else
				.SortOrder = ComctlLib.ListSortOrderConstants.lvwAscending
			End If
			.Sorted = True
		End With
	End Sub
	
	''' <summary>
	''' A double-click acts like the Change button for the selected header, but only when the list
	''' has rows.
	''' </summary>
	Private Sub AriLst_DblClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AriLst.DblClick
		
		If AriLst.ListItems.Count = 0 Then Exit Sub
		
		ChgBtn_Click(ChgBtn, New System.EventArgs())
	End Sub
	
	'UPGRADE_WARNING: Event AriLst.Enter may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub AriLst_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AriLst.Enter
		
		' Entering AriLst reapplies its already selected row through AriLst_ItemClick, which also
		' switches WhichListSelected to AriLst.
		On Error Resume Next
		
		If AriLst.SelectedItem Is Nothing Then Exit Sub
		AriLst_ItemClick(AriLst, New AxComctlLib.ListViewEvents_ItemClickEvent(AriLst.SelectedItem))
		AriLst.SelectedItem.Selected = True
	End Sub
	
	''' <summary>
	''' Records the selected header in the shared globals and switches the form to change mode for
	''' it; it reads SelectedItem rather than the item in eventArgs. EtcNCSetBtn is enabled here,
	''' but its visibility stays as SetBtnEnabled left it.
	''' </summary>
	Private Sub AriLst_ItemClick(ByVal eventSender As System.Object, ByVal eventArgs As AxComctlLib.ListViewEvents_ItemClickEvent) Handles AriLst.ItemClick
		
		Err.Clear()
		
		WhichListSelected = AriLst.Name
		SelectSetudanLascrmk = AriLst.SelectedItem.Default
		SelectSetudanMtlk = AriLst.SelectedItem.SubItems(1)
		SelectSetudanThnk = AriLst.SelectedItem.SubItems(2)
		EtcNCSetBtn.Enabled = True
		ChgBtn.Text = CHG_CAPTION
		ChgBtn.Enabled = True
		DelBtn.Enabled = True
		CpyBtn.Enabled = True
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	
	
	Private Sub Command1_Click()
		
		
	End Sub
	
	''' <summary>
	''' Copies the selected header to keys chosen in SetudanCpyForm. The source keys go into the
	''' CopyFrom globals before the dialog opens with SetudanCpyFormKeyEnable True, and BtnStatus
	''' and the SetudanCpyTo globals are read after it closes. CpyProc runs only when BtnStatus and
	''' then StatusForSetuChildren are True; on success the copy becomes the selection and both
	''' lists are rebuilt.
	''' </summary>
	Private Sub CpyBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CpyBtn.Click
		
		Dim ret As Boolean
		
		Err.Clear()
		
		StatusBar1.Panels(1).Text = ""
		CopyFromLASCRMK = Trim(AriLst.SelectedItem.Default) '複写元境界Ｋ
		CopyFromMtlk = Trim(AriLst.SelectedItem.SubItems(1)) '複写元材質K
		CopyFromThnk = Trim(AriLst.SelectedItem.SubItems(2)) '複写元板厚K
		
		SetudanCpyFormKeyEnable = True
		SetudanCpyForm.ShowDialog()
		
		If BtnStatus = True Then
			
			' The main form's B_Chg_Click runs first and its result comes back through
			' StatusForSetuChildren; False skips the copy and also the mode reset below.
			MDIForm1.B_Chg_Click(Nothing, New System.EventArgs())
			
			If StatusForSetuChildren = True Then
				
				ret = CpyProc(SelectMcnk, CopyFromMtlk, CopyFromThnk, CopyFromLASCRMK, SetudanCpyToMtlk, SetudanCpyToThnk, SetudanCpyToLASCRMK)
				
				If ret = True Then
					
					SelectSetudanLascrmk = SetudanCpyToLASCRMK
					SelectSetudanMtlk = SetudanCpyToMtlk
					SelectSetudanThnk = SetudanCpyToThnk
					
					CreBothLists()
					
					WhichListSelected = AriLst.Name
					SetBtnEnabled()
					
					' NCReadBtn and LaserPiasBtn are shown only for NC types 40, 41, 1101 to 1103,
					' 1201 to 1203, 11000 to 13999 and 24000 to 29999; DelBtn_Click and
					' UpdateSetudanFamily test the same set.
					If (SelectMcnNCType = 40) Or (SelectMcnNCType = 41) Or (SelectMcnNCType = 1101) Or (SelectMcnNCType = 1102) Or (SelectMcnNCType = 1103) Or (SelectMcnNCType = 1201) Or (SelectMcnNCType = 1202) Or (SelectMcnNCType = 1203) Or ((SelectMcnNCType >= 11000) And (SelectMcnNCType <= 13999)) Or ((SelectMcnNCType >= 24000) And (SelectMcnNCType <= 29999)) Then
						NCReadBtn.Visible = True
						LaserPiasBtn.Visible = True
					Else
						NCReadBtn.Visible = False
						LaserPiasBtn.Visible = False
					End If
					
				End If
				
			Else
				GoTo LOOP_ERR
			End If
		End If
		
		' Back to EditMode 100 with Change and Delete off, toolbar buttons 3 and 4 mirroring them,
		' and the panels enabled again; a cancelled dialog also ends here.
		EditMode = 100
		MDIForm1.SetUpMainFormControls(EditMode)
		MDIForm1.B_Chg.Enabled = False
		MDIForm1.B_Del.Enabled = False
		MDIForm1.Toolbar1.Buttons(CShort(3)).Enabled = MDIForm1.B_Chg.Enabled
		MDIForm1.Toolbar1.Buttons(CShort(4)).Enabled = MDIForm1.B_Del.Enabled
		
		BasePicSetudan.Enabled = True
		Picture1.Enabled = True
		Picture2.Enabled = True
		
		Exit Sub
LOOP_ERR: 
	End Sub
	
	''' <summary>
	''' Deletes the selected header after ChkMacmtDBLock allows it and the user confirms. The
	''' database delete runs in one transaction: a True from DeleteSetudanFamily commits, a False
	''' rolls back. Whatever the outcome after confirmation, the form returns to EditMode 100.
	''' </summary>
	Private Sub DelBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DelBtn.Click
		
		
		Dim i As Short
		Dim mtlk, thnk, lascrmk As String
		Dim ret As Boolean
		Dim hEizi As String
		Dim ret2 As Integer
		
		Err.Clear()
		On Error Resume Next
		
		StatusBar1.Panels(1).Text = ""
		
		' A refused lock leaves EditMode unchanged and returns at once.
		ret = ChkMacmtDBLock(EditMode, SelectMcnk)
		If ret = False Then
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			Exit Sub
		End If
		
		' EditMode 500 is set before the question, so the main form is in delete mode while the
		' user decides.
		EditMode = 500
		MDIForm1.SetUpMainFormControls(EditMode)
		
		lascrmk = Trim(AriLst.SelectedItem.Default)
		mtlk = Trim(AriLst.SelectedItem.SubItems(1))
		thnk = Trim(AriLst.SelectedItem.SubItems(2))
		
		' The three keys fill the placeholders of message 30033; a No answer restores EditMode 100
		' and the controls without touching the database.
		ErrArgCnt = 3
		ErrArgTbl(0) = Trim(lascrmk)
		ErrArgTbl(1) = Trim(mtlk)
		ErrArgTbl(2) = Trim(thnk)
		
		ErrMsgString = GetErrMsg((30033), ErrLevel, ErrArgCnt, ErrArgTbl)
		i = CShort(MsgBox(ErrMsgString, MsgBoxStyle.Question + MsgBoxStyle.YesNo, MDIForm1.Text))
		If i = MsgBoxResult.No Then
			EditMode = 100
			MDIForm1.SetUpMainFormControls(EditMode)
			MDIForm1.B_Chg.Enabled = False
			MDIForm1.B_Del.Enabled = False
			MDIForm1.Toolbar1.Buttons(CShort(3)).Enabled = MDIForm1.B_Chg.Enabled
			MDIForm1.Toolbar1.Buttons(CShort(4)).Enabled = MDIForm1.B_Del.Enabled
			
			BasePicSetudan.Enabled = True
			Picture1.Enabled = True
			Picture2.Enabled = True
			Exit Sub
		End If
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		
		MasinfDB.BeginTrans()
		ret = DeleteSetudanFamily(SelectMcnk, mtlk, thnk, lascrmk)
		If ret = True Then
			MasinfDB.CommitTrans()
			' The PDL file delete runs after the commit, so its failure only shows message 30501
			' and the database delete stands.
			If PDLMode = True Then
				ret2 = BrirevanPDLOthMacLasCutFileDelete(SelectMcnk, lascrmk)
				If ret2 <> 0 Then
					ErrArgCnt = 1
					ErrArgTbl(0) = "BrirevanPDLOthMacLasCutFileDelete()"
					Call DspErrMsg((30501), ErrArgCnt, ErrArgTbl)
				End If
			End If
			ErrArgCnt = 2
			ErrArgTbl(0) = Trim(SelectMcnk)
			ErrArgTbl(1) = Trim(lascrmk)
			' The status text is built now from message 30070 with machine key and lascrmk, and
			' shown once the lists are rebuilt.
			hEizi = GetErrMsg((30070), ErrLevel, ErrArgCnt, ErrArgTbl)
			
			' Clearing the selection makes SetBtnEnabled below select the first row left and enable
			' the buttons for it, or disable them when the list is empty.
			SelectSetudanLascrmk = ""
			
			' Columns are recreated before CreBothLists refills the rows, and SetBtnEnabled runs
			' last so it sees the new rows.
			SetUpBothLists()
			CreBothLists()
			SetBtnEnabled()
			
			StatusBar1.Panels(1).Text = hEizi
		Else
			MasinfDB.RollbackTrans()
		End If
		
		EditMode = 100
		Call SetUpControls(Me, EditMode)
		MDIForm1.SetUpMainFormControls(EditMode)
		MDIForm1.B_Chg.Enabled = False
		MDIForm1.B_Del.Enabled = False
		MDIForm1.Toolbar1.Buttons(CShort(3)).Enabled = MDIForm1.B_Chg.Enabled
		MDIForm1.Toolbar1.Buttons(CShort(4)).Enabled = MDIForm1.B_Del.Enabled
		
		BasePicSetudan.Enabled = True
		Picture1.Enabled = True
		Picture2.Enabled = True
		
		If (SelectMcnNCType = 40) Or (SelectMcnNCType = 41) Or (SelectMcnNCType = 1101) Or (SelectMcnNCType = 1102) Or (SelectMcnNCType = 1103) Or (SelectMcnNCType = 1201) Or (SelectMcnNCType = 1202) Or (SelectMcnNCType = 1203) Or ((SelectMcnNCType >= 11000) And (SelectMcnNCType <= 13999)) Or ((SelectMcnNCType >= 24000) And (SelectMcnNCType <= 29999)) Then
			NCReadBtn.Visible = True
			LaserPiasBtn.Visible = True
		Else
			NCReadBtn.Visible = False
			LaserPiasBtn.Visible = False
		End If
		
		' EtcNCSetBtn follows the selection SetBtnEnabled left: enabled only when one remains.
		If SelectMcnEtc = "OK" Then
			If Trim(SelectSetudanLascrmk) = "" Then
				EtcNCSetBtn.Enabled = False
			Else
				EtcNCSetBtn.Enabled = True
			End If
		Else
			EtcNCSetBtn.Visible = False
		End If
		
		Call CloseAllDB()
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	
	''' <summary>
	''' Applies mode i_mode to the header and, unless its lascrmk is shared, to the child tables.
	''' The header step uses the SelectSetudanMtlk and SelectSetudanThnk globals, not parameters, so
	''' they must name the intended header before the call. Returns False at the first failing step.
	''' </summary>
	Public Function UpdateSetudanFamily(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
		Dim ret As Boolean
		
		UpdateSetudanFamily = True
		
		ret = UpdateCUTHD(i_mode, i_mcnk, SelectSetudanMtlk, SelectSetudanThnk, i_lascrmk)
		If ret = False Then GoTo LOOP_ERR
		
		' Checked after the header step; a count of two or more leaves the child tables as they
		' are and still returns True.
		ret = ReserchBeUsedOther(i_mcnk, i_lascrmk)
		If ret = True Then
			UpdateSetudanFamily = True
			Exit Function
		End If
		
		ret = UpdateCDECS(i_mode, i_mcnk, i_lascrmk)
		If ret = False Then GoTo LOOP_ERR
		
		' The TB_CPROC update depends on the machine: the listed NC types use UpdateCPROC4;
		' otherwise SelectMcnKind 11 uses UpdateCPROC1, 12 to 14 UpdateCPROC2, and 31 to 49, 231
		' to 235 or 241 to 244 UpdateCPROC3. Example: NC type 50 with kind 13 gives UpdateCPROC2;
		' any other kind skips the CPROC step.
		If (SelectMcnNCType = 40) Or (SelectMcnNCType = 41) Or (SelectMcnNCType = 1101) Or (SelectMcnNCType = 1102) Or (SelectMcnNCType = 1103) Or (SelectMcnNCType = 1201) Or (SelectMcnNCType = 1202) Or (SelectMcnNCType = 1203) Or ((SelectMcnNCType >= 11000) And (SelectMcnNCType <= 13999)) Or ((SelectMcnNCType >= 24000) And (SelectMcnNCType <= 29999)) Then
			ret = UpdateCPROC4(i_mode, i_mcnk, i_lascrmk)
			If ret = False Then GoTo LOOP_ERR
		Else
			Select Case SelectMcnKind
				Case 11
					ret = UpdateCPROC1(i_mode, i_mcnk, i_lascrmk)
					If ret = False Then GoTo LOOP_ERR
				Case 12 To 14
					ret = UpdateCPROC2(i_mode, i_mcnk, i_lascrmk)
					If ret = False Then GoTo LOOP_ERR
				Case 31 To 49, 231 To 235, 241 To 244
					ret = UpdateCPROC3(i_mode, i_mcnk, i_lascrmk)
					If ret = False Then GoTo LOOP_ERR
			End Select
		End If
		
		ret = UpdateCPIAS(i_mode, i_mcnk, i_lascrmk)
		If ret = False Then GoTo LOOP_ERR
		ret = UpdateCEDGE(i_mode, i_mcnk, i_lascrmk)
		If ret = False Then GoTo LOOP_ERR
		ret = UpdateCPINF(i_mode, i_mcnk, i_lascrmk)
		If ret = False Then GoTo LOOP_ERR
		
		Exit Function
		
LOOP_ERR: 
		UpdateSetudanFamily = False
	End Function
	
	''' <summary>
	''' Opens the external condition dialog for the selected header, passing the machine kind,
	''' machine key, lascrmk, material, the thickness converted by MyVal and a 500-character fixed
	''' buffer; the result is not used here.
	''' </summary>
	Private Sub EtcNCSetBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EtcNCSetBtn.Click
		Dim ret As Integer
		Dim hRet As Integer
		Dim DmyLin As VB6.FixedLengthString
		
		DmyLin = New VB6.FixedLengthString(500)
		hRet = SelectMcnKind
		
		ret = BrirevanOthMacCondDLG(1, 1, hRet, SelectMcnk, SelectSetudanLascrmk, SelectSetudanMtlk, MyVal(SelectSetudanThnk), DmyLin.Value)

	End Sub
	
	''' <summary>
	''' Builds the lists only on the first activation after Load; docking and Refresh come first so
	''' the form is laid out and painted before the queries run.
	''' </summary>
	Private Sub SetudanForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
		If FormLoadFlg = True Then
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			Me.Dock = System.Windows.Forms.DockStyle.Fill
			Me.Refresh()
			
			SetUpBothLists()
			CreBothLists()
			SetBtnEnabled()
			FormLoadFlg = False
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		End If
	End Sub
	
	
	'UPGRADE_WARNING: Event SetudanForm.Load may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub SetudanForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' SetCaptions must come first because SetUpBothLists, run on the first Activated event,
		' reads the titles it stores. The main form's OK and Cancel buttons stay hidden until a
		' change starts.
		SetCaptions()
		
		Me.Dock = System.Windows.Forms.DockStyle.Fill
		
		FormLoadFlg = True
		
		MDIForm1.OkBtn.Visible = False
		MDIForm1.CancelBtn.Visible = False
		
	End Sub
	
	''' <summary>
	''' Starts editing either the selected header from AriLst or a new header built from the
	''' selected raw row in NasiLst. In both cases MDIForm1.B_Chg_Click runs first, and a False
	''' StatusForSetuChildren stops here. An existing header opens SetuChildrenForm at once; a new
	''' one first takes target keys from SetudanCpyForm, writes default rows through
	''' AddDefaultToSetudanFamily, rebuilds the lists and opens SetuChildrenForm in EditMode 300.
	''' </summary>
	Private Sub ChgBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChgBtn.Click
		
		
		Dim ret As Boolean
		
		Err.Clear()
		On Error Resume Next
		StatusBar1.Panels(1).Text = ""
		
		MDIForm1.OkBtn.Visible = True
		MDIForm1.CancelBtn.Visible = True
		
		If WhichListSelected = AriLst.Name Then
			MDIForm1.B_Chg_Click(Nothing, New System.EventArgs())
			If StatusForSetuChildren = False Then
				Exit Sub
			End If
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			SetudanCpyFormKeyEnable = True
			SetuChildrenForm.Show()
			
		Else
			' NasiLst text is the material and subitem 1 the thickness; the source lascrmk is left
			' empty for the add path.
			CopyFromMtlk = Trim(NasiLst.SelectedItem.Default) '複写元材質K
			CopyFromThnk = Trim(NasiLst.SelectedItem.SubItems(1)) '複写元板厚K
			
			CopyFromLASCRMK = "" '複写元境界Ｋ
			
			MDIForm1.B_Chg_Click(Nothing, New System.EventArgs())
			
			If StatusForSetuChildren = False Then
				Exit Sub
			End If
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

			' OK and Cancel are hidden while the key dialog is open and shown again only after the
			' add succeeds.
			MDIForm1.OkBtn.Visible = False
			MDIForm1.CancelBtn.Visible = False
			
			' The add path opens the dialog with SetudanCpyFormKeyEnable False, whereas
			' CpyBtn_Click and the AriLst path set it True.
			SetudanCpyFormKeyEnable = False
			
			SetudanCpyForm.ShowDialog()
			
			' A cancelled dialog restores EditMode 100 and the controls, reselects through
			' SetBtnEnabled, then leaves through LOOP_ERR.
			If BtnStatus = False Then
				EditMode = 100
				MDIForm1.SetUpMainFormControls(EditMode)
				MDIForm1.B_Chg.Enabled = False
				MDIForm1.B_Del.Enabled = False
				MDIForm1.Toolbar1.Buttons(CShort(3)).Enabled = MDIForm1.B_Chg.Enabled
				MDIForm1.Toolbar1.Buttons(CShort(4)).Enabled = MDIForm1.B_Del.Enabled
				
				BasePicSetudan.Enabled = True
				Picture1.Enabled = True
				Picture2.Enabled = True
				SetBtnEnabled()
				
				GoTo LOOP_ERR
			End If

			' The new header's keys come from the dialog results; gl_CUTtohk gets the fixed value
			' "AAAA".
			gl_CUTmtlk = SetudanCpyToMtlk
			gl_CUTthnk = SetudanCpyToThnk
			gl_CUTlascrmk = SetudanCpyToLASCRMK
			
			gl_CUTtohk = "AAAA"

			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			' Resets all child globals to defaults and writes them with mode 200; a False leaves
			' through LOOP_ERR.
			ret = AddDefaultToSetudanFamily(SelectMcnk, gl_CUTlascrmk)
			If ret = False Then
				GoTo LOOP_ERR
			End If
			
			Call CloseAllDB()
			CreBothLists()
			' The new keys become the selection before SetuChildrenForm is shown in EditMode 300.
			SelectSetudanLascrmk = SetudanCpyToLASCRMK
			SelectSetudanMtlk = SetudanCpyToMtlk
			SelectSetudanThnk = SetudanCpyToThnk
			EditMode = 300
			SetuChildrenForm.Show()
			
			MDIForm1.OkBtn.Visible = True
			MDIForm1.CancelBtn.Visible = True
		End If
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		Exit Sub
		
' Failure and cancel paths roll back on MasinfDB, close the connections and reset the cursor.
LOOP_ERR: 
		MasinfDB.RollbackTrans()
		Call CloseAllDB()
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		
	End Sub
	
	''' <summary>
	''' Fills the globals with defaults and writes them through UpdateSetudanFamily with mode 200;
	''' CloseAllDB runs on success and failure alike, and a False from the update returns False.
	''' </summary>
	Function AddDefaultToSetudanFamily(ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
		Dim ret As Boolean
		
		
		AddDefaultToSetudanFamily = True
		
		Call DefaultToGlobals()
		
		ret = UpdateSetudanFamily(200, i_mcnk, i_lascrmk)
		If ret = False Then
			GoTo LOOP_ERR
		End If
		
		Call CloseAllDB()
		Exit Function
		
LOOP_ERR: 
		Call CloseAllDB()
		AddDefaultToSetudanFamily = False
	End Function
	
	
	
	''' <summary>
	''' Does nothing without a selected header; otherwise hands the machine key and that header's
	''' lascrmk to SMmCpinfEdit.
	''' </summary>
	Private Sub LaserPiasBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LaserPiasBtn.Click
		Dim ret As Integer
		
		Dim hNco2 As String
		If AriLst.SelectedItem Is Nothing Then Exit Sub
		hNco2 = Trim(AriLst.SelectedItem.Default)
		
		ret = SMmCpinfEdit(SelectMcnk, hNco2)
		
	End Sub
	
	''' <summary>
	''' Mirrors AriLst_ClickEvent: the selected raw row goes through NasiLst_ItemClick and is
	''' reselected.
	''' </summary>
	Private Sub NasiLst_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NasiLst.ClickEvent
		'UPGRADE_WARNING: Event NasiLst.Click does not fire when a column header is clicked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="86C4EBB6-9899-48F8-99B0-806E170C71FF"'
		
		On Error Resume Next
		
		If NasiLst.SelectedItem Is Nothing Then Exit Sub
		NasiLst_ItemClick(NasiLst, New AxComctlLib.ListViewEvents_ItemClickEvent(NasiLst.SelectedItem))
		NasiLst.SelectedItem.Selected = True
	End Sub
	
	Private Sub NasiLst_ColumnClick(ByVal eventSender As System.Object, ByVal eventArgs As AxComctlLib.ListViewEvents_ColumnClickEvent) Handles NasiLst.ColumnClick
		
		With NasiLst
			' Same sort toggle as AriLst: column 1 sorts on text, column 2 on subitem 1.
			.SortKey = eventArgs.columnHeader.Index - 1
			If .SortOrder = ComctlLib.ListSortOrderConstants.lvwAscending Then
				.SortOrder = ComctlLib.ListSortOrderConstants.lvwDescending
			Else
				.SortOrder = ComctlLib.ListSortOrderConstants.lvwAscending
			End If
			.Sorted = True
		End With
		
	End Sub
	
	''' <summary>
	''' A double-click on a raw row starts an add, as the Change button does, but only when the list
	''' has rows.
	''' </summary>
	Private Sub NasiLst_DblClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NasiLst.DblClick
		
		If NasiLst.ListItems.Count = 0 Then Exit Sub
		ChgBtn_Click(ChgBtn, New System.EventArgs())
	End Sub
	
	Private Sub NasiLst_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NasiLst.Enter
		
		' Entering NasiLst reapplies its selected row, which switches WhichListSelected to
		' NasiLst.
		On Error Resume Next
		
		If NasiLst.SelectedItem Is Nothing Then Exit Sub
		NasiLst_ItemClick(NasiLst, New AxComctlLib.ListViewEvents_ItemClickEvent(NasiLst.SelectedItem))
		NasiLst.SelectedItem.Selected = True
	End Sub
	
	''' <summary>
	''' Switches to add mode: ChgBtn gets ADD_CAPTION and is the only button left on, since Delete,
	''' Copy and EtcNCSetBtn need an existing header. The chosen row itself is read later by
	''' ChgBtn_Click from SelectedItem.
	''' </summary>
	Private Sub NasiLst_ItemClick(ByVal eventSender As System.Object, ByVal eventArgs As AxComctlLib.ListViewEvents_ItemClickEvent) Handles NasiLst.ItemClick
		
		
		Err.Clear()
		StatusBar1.Panels(1).Text = ""
		
		WhichListSelected = Trim(NasiLst.Name)
		EtcNCSetBtn.Enabled = False
		ChgBtn.Text = ADD_CAPTION
		ChgBtn.Enabled = True
		DelBtn.Enabled = False
		CpyBtn.Enabled = False
		
	End Sub
	
	
	''' <summary>
	''' Prepares NCReadForm on drive C:, refreshes its file list through File1_PathChange and opens
	''' it with OK disabled; a True BtnStatus afterwards rebuilds the lists. A False from
	''' SetDriveProc leaves without opening the dialog.
	''' </summary>
	Private Sub NCReadBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCReadBtn.Click
		
		Dim ret As Boolean
		
		ret = NCReadForm.SetDriveProc("C:")
		If ret = True Then
			Call NCReadForm.File1_PathChange(Nothing, New System.EventArgs())
		Else
			GoTo LOOP_ERR
		End If
		NCReadForm.OkBtn.Enabled = False
		NCReadForm.ShowDialog()
		
		If BtnStatus = True Then
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			CreBothLists()
			SetBtnEnabled()
		End If
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		Exit Sub
		
LOOP_ERR: 
		Exit Sub
	End Sub
	
	
	''' <summary>
	''' BtnStatus is cleared before the dialog so a True left by an earlier dialog cannot trigger
	''' the rebuild; the selected lascrmk is passed in as the default, and the lists are rebuilt
	''' only when BtnStatus is True after the dialog closes.
	''' </summary>
	Private Sub Button_ChgMat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ChgMat.Click
		
		Dim chkString As String
		
		BtnStatus = False
		If AriLst.SelectedItem Is Nothing Then Exit Sub
		chkString = Trim(AriLst.SelectedItem.Default) '境界K
		
		BRIREVANLaserMaterialChg.SetMatDefault(chkString)
		BRIREVANLaserMaterialChg.ShowDialog()
		
		If BtnStatus = True Then
			Call CreBothLists()
			SetBtnEnabled()
		End If
		
	End Sub
End Class
