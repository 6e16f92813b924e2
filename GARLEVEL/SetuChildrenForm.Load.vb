' Builds a setup screen on load and, when EditMode is 300, fills it from database rows for the
' selected machine and key. The Load handler sets captions, shows or hides the detail buttons by
' mode, and prepares the controls and combos. It then calls the GetCurDB functions in turn; each
' runs one query, passes every row through CurRS to a SetDBToGlobal routine that fills gl_ arrays,
' and a SetGlobalToGamen routine copies those arrays into control arrays. FormLoadFlg stays True
' during all of this, so change handlers ignore values set by code. Keystroke handlers set the
' Touched flags and pass each key through EventKeyPress.
Option Strict Off
Option Explicit On
Partial Friend Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The wait cursor is set first and restored at the end. FormLoadFlg is raised before any
	''' control is filled and lowered only after the last fill, so change events raised during
	''' loading do not set the Touched flags.
	''' </summary>
	Private Sub SetuChildrenForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Short
		Dim s_selectSetudanLascrmk, s_selectSetudanMtlk, s_selectSetudanThnk As String
		' erFlg is a Short that receives Boolean results: True is stored as -1, and the later
		' "erFlg = True" tests compare -1 with -1, so they hold only for a True result.
		Dim erFlg As Short
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		
		SetCaptions()
		Dock = System.Windows.Forms.DockStyle.Fill
		
		FormLoadFlg = True
		TB_CDECS_Touched = False
		SSTab1.TabPages.Item(0).Text = TAB0_CAPTION
		SSTab1.TabPages.Item(1).Text = TAB1_CAPTION
		SSTab1.TabPages.Item(2).Text = TAB2_CAPTION
		SSTab1.TabPages.Item(3).Text = TAB3_CAPTION
		
		DRIVER_FILE_NAME = SMmGetDriverFileName(SelectMcnk)
		
		' The two button arrays are indexed differently: Cproc4DetailBtn is walked from 1 to Count
		' and CpiasDetailBtn from 0 to Count-1, so each loop must keep its own bounds.
		If PDLMode = True Or MACHINE_D_Mode = True Then
			For i = 1 To Cproc4DetailBtn.Count
				Cproc4DetailBtn.Item(i).Visible = True
			Next 
			For i = 0 To CpiasDetailBtn.Count - 1
				CpiasDetailBtn.Item(i).Visible = True
			Next 
		Else
			For i = 1 To Cproc4DetailBtn.Count
				Cproc4DetailBtn.Item(i).Visible = False
			Next 
			For i = 0 To CpiasDetailBtn.Count - 1
				CpiasDetailBtn.Item(i).Visible = False
			Next 
		End If 
		Refresh()
		
		SetUpControls(Me, EditMode)
		
		CreCmbsCDECS()
		
		' Only EditMode 300 loads stored data; in any other mode the screen keeps what
		' SetUpControls and CreCmbsCDECS produced.
		If EditMode = 300 Then
			erFlg = GetCurDBCDECS(SelectMcnk, SelectSetudanLascrmk)
			If erFlg = True Then
				SetGlobalToGamenCDECS()
			End If 
			' The three key values are copied to locals, shown in the labels and used as the
			' lookup keys for the cutting-head row.
			s_selectSetudanLascrmk = SelectSetudanLascrmk
			s_selectSetudanMtlk = SelectSetudanMtlk
			s_selectSetudanThnk = SelectSetudanThnk
			SelectLascrmkLbl.Text = s_selectSetudanLascrmk
			SelectMtlxLbl.Text = s_selectSetudanMtlk
			SelectThnxLbl.Text = s_selectSetudanThnk
			erFlg = GetCurDBCUTHD(SelectMcnk, s_selectSetudanMtlk, s_selectSetudanThnk, s_selectSetudanLascrmk)
			If erFlg = True Then
				SetGlobalToGamenCUTHD()
                SSTab1.TabPages.Item(0).Visible = True
			End If 
			
			' All four process panels start hidden and tagged with the string "False"; at most one
			' branch below re-tags its panel "True".
			BasePicCPROC1.Visible = False
			BasePicCPROC1.Tag = "False"
			BasePicCPROC2.Visible = False
			BasePicCPROC2.Tag = "False"
			BasePicCPROC3.Visible = False
			BasePicCPROC3.Tag = "False"
			BasePicCPROC4.Visible = False
			BasePicCPROC4.Tag = "False"
			
			erFlg = GetCurDBCPROC(SelectMcnk, SelectSetudanLascrmk)
			If erFlg = True Then 
				' The NC type alone picks the layout, and only when process rows were found. For
				' example, 1103 or 12500 takes this branch and shows four tabs, while 1104 or
				' 14000 falls to the Else branch.
				If SelectMcnNCType = 40 Or SelectMcnNCType = 41 Or SelectMcnNCType = 1101 Or SelectMcnNCType = 1102 Or SelectMcnNCType = 1103 Or SelectMcnNCType = 1201 Or SelectMcnNCType = 1202 Or SelectMcnNCType = 1203 Or (SelectMcnNCType >= 11000 And SelectMcnNCType <= 13999) Or (SelectMcnNCType >= 24000 And SelectMcnNCType <= 29999) Then
					SetGlobalToGamenCPROC4()
					BasePicCPROC4.Tag = "True"
                    SSTab1.TabPages.Item(0).Visible = True
                    SSTab1.TabPages.Item(1).Visible = True
                    SSTab1.TabPages.Item(2).Visible = True
                    SSTab1.TabPages.Item(3).Visible = True
					
					' Pias
					erFlg = GetCurDBCPIAS(SelectMcnk, SelectSetudanLascrmk)
					If erFlg = True Then 
						SetGlobalToGamenCPIAS()
					End If 
					' The second pierce panel appears only for NC types 1103 and 1203, and only
					' when exactly five pierce rows were loaded.
					If SelectMcnNCType = 1103 Or SelectMcnNCType = 1203 Then
						If CpiasCnt = 5 Then
							BasePicCPIAS_2.Visible = True
						End If 
					End If 
					
					' Edge
					erFlg = GetCurDBCEDGE(SelectMcnk, SelectSetudanLascrmk)
					If erFlg = True Then 
						SetGlobalToGamenCEDGE()
					End If 
					' In the same way, the second edge panel needs NC type 1103 or 1203 and
					' exactly ten edge rows.
					If SelectMcnNCType = 1103 Or SelectMcnNCType = 1203 Then
						If CedgeCnt = 10 Then
							BasePicCEDGE_2.Visible = True
						End If 
					End If 
				Else
                    SSTab1.TabPages.Item(0).Visible = True
                    SSTab1.TabPages.Item(1).Visible = True
                    ' Index 3 is removed before index 2 because removing 2 first would shift the
                    ' old tab 3 down to index 2.
                    SSTab1.TabPages.RemoveAt(3)
                    SSTab1.TabPages.RemoveAt(2)
					' The machine kind chooses the panel. For example, kind 13 fills CPROC2 and
					' kind 233 fills CPROC3, while kind 50 matches no case and leaves every panel
					' tagged "False".
					Select Case SelectMcnKind
						Case 11
							SetGlobalToGamenCPROC1()
							BasePicCPROC1.Tag = "True"
						Case 12, 13, 14
							SetGlobalToGamenCPROC2()
							BasePicCPROC2.Tag = "True"
						Case 31 To 49, 231 To 235, 241 To 244
							SetGlobalToGamenCPROC3()
							BasePicCPROC3.Tag = "True"
						Case Else
					End Select 
				End If 
			End If 
		End If 
		FormLoadFlg = False
		
		SSTab1.SelectedIndex = 0
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		
	End Sub
	
	''' <summary>
	''' Reads every TB_CPIAS row for the machine and key, ordered by PASpnok, into the gl_PAS arrays
	''' at 0, 1, 2 and so on, and stores the count in CpiasCnt. Single quotes in the keys are
	''' doubled before they go into the SQL. The function returns False on a query error, after
	''' showing message 32000, or when there are no rows.
	''' </summary>
	Function GetCurDBCPIAS(ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
		
		On Error Resume Next
		Dim i As Short
		Dim sqlStr As String
		
		GetCurDBCPIAS = True
		
		sqlStr = "select * from TB_CPIAS where PASmcnk = '" & Replace(Trim(i_mcnk), "'", "''") & "' and PASlascrmk = '" & Replace(Trim(i_lascrmk & Space(1)), "'", "''") & "' order by PASpnok "
		CpiasRS = MasinfDB.OpenResultset(sqlStr, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		' With On Error Resume Next active, success is judged by the first rdoErrors entry: a
		' SQLRetcode of 0 or 1 is accepted, and any other value aborts.
		If RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			GetCurDBCPIAS = False
			CpiasRS.Close()
			Exit Function
		End If 
		
		If CpiasRS.EOF = True Then
			GetCurDBCPIAS = False
		Else
			Do Until CpiasRS.EOF
				' SetDBToGlobalCPIAS reads from the shared CurRS, so CurRS must point at this
				' resultset before each call.
				CurRS = CpiasRS
				SetDBToGlobalCPIAS(i)
				i = i + 1
				CpiasRS.MoveNext()
			Loop 
			CpiasCnt = i
			If i = 0 Then
				GetCurDBCPIAS = False
			End If 
		End If 
		
		CpiasRS.Close()
		
	End Function
	
	''' <summary>
	''' Formats each column of the current CurRS row with DecimalFormat and stores it at slot i_idx.
	''' Some columns use gl_keta as the third argument and others use 0. gl_PASpictx is filled from
	''' the PASpstpx column.
	''' </summary>
	Private Sub SetDBToGlobalCPIAS(ByRef i_idx As Short)
		
		gl_PASpnok(i_idx) = DecimalFormat(CurRS.rdoColumns("PASpnok"), 3, 0)
		gl_PASoutx(i_idx) = DecimalFormat(CurRS.rdoColumns("PASoutx"), 4, 0)
		gl_PASfrqix(i_idx) = DecimalFormat(CurRS.rdoColumns("PASfrqix"), 5, 0)
		gl_PASdutix(i_idx) = DecimalFormat(CurRS.rdoColumns("PASdutix"), 3, 0)
		gl_PASfrqpx(i_idx) = DecimalFormat(CurRS.rdoColumns("PASfrqpx"), 5, 0)
		gl_PASdutpx(i_idx) = DecimalFormat(CurRS.rdoColumns("PASdutpx"), 2, 0)
		gl_PASsttmx(i_idx) = DecimalFormat(CurRS.rdoColumns("PASsttmx"), 1, gl_keta)
		gl_PASstnmx(i_idx) = DecimalFormat(CurRS.rdoColumns("PASstnmx"), 2, 0)
		gl_PASpatmx(i_idx) = DecimalFormat(CurRS.rdoColumns("PASpatmx"), 2, gl_keta)
		gl_PASgskdx(i_idx) = DecimalFormat(CurRS.rdoColumns("PASgskdx"), 1, 0)
		gl_PASgspsx(i_idx) = DecimalFormat(CurRS.rdoColumns("PASgspsx"), 2, gl_keta)
		gl_PASgsgsx(i_idx) = DecimalFormat(CurRS.rdoColumns("PASgsgsx"), 1, gl_keta)
		gl_PASofstx(i_idx) = DecimalFormat(CurRS.rdoColumns("PASofstx"), 1, gl_keta)
		gl_PASfcusx(i_idx) = DecimalFormat(CurRS.rdoColumns("PASfcusx"), 1, gl_keta)
		gl_PASpltpx(i_idx) = DecimalFormat(CurRS.rdoColumns("PASpltpx"), 3, 0)
		gl_PASpictx(i_idx) = DecimalFormat(CurRS.rdoColumns("PASpstpx"), 3, 0)
		
	End Sub
	
	''' <summary>
	''' Copies at most five rows, slots 0 to 4, and stops at CpiasCnt. For example, with CpiasCnt =
	''' 3, rows 0 to 2 are filled and rows 3 to 4 keep their previous text.
	''' </summary>
	Private Sub SetGlobalToGamenCPIAS()
		
		Dim i As Short
		
		For i = 0 To 4
			If i >= CpiasCnt Then
				Exit For
			End If
			PnokLbl(i).Text = gl_PASpnok(i)
			PASOutxTxt(i).Text = gl_PASoutx(i)
			PASFrqixTxt(i).Text = gl_PASfrqix(i)
			PASDutixTxt(i).Text = gl_PASdutix(i)
			PASFrqpxTxt(i).Text = gl_PASfrqpx(i)
			PASDutpxTxt(i).Text = gl_PASdutpx(i)
			PASSttmxTxt(i).Text = gl_PASsttmx(i)
			PASStnmxTxt(i).Text = gl_PASstnmx(i)
			PASPatmxTxt(i).Text = gl_PASpatmx(i)
			PASGskdxTxt(i).Text = gl_PASgskdx(i)
			If SIUnitsIsOn = True Then
				' With SI units on, the stored value is divided by 10 before it is formatted. For
				' example, "15" becomes 1.5, which is then formatted with gl_keta.
				PASGspsxTxt(i).Text = DecimalFormat(MyVal(gl_PASgspsx(i)) / 10, 2, gl_keta)
			Else
				PASGspsxTxt(i).Text = gl_PASgspsx(i)
			End If 
			PASGsgsxTxt(i).Text = gl_PASgsgsx(i)
			PASOfstxTxt(i).Text = gl_PASofstx(i)
			PASFcusxTxt(i).Text = gl_PASfcusx(i)
			PASPltpxTxt(i).Text = gl_PASpltpx(i)
			PASPPicxTxt(i).Text = gl_PASpictx(i)
		Next 
		
	End Sub
	
	''' <summary>
	''' Fills rows 1 to 10 from the PRO arrays, which GetCurDBCPROC indexes by PROtypk. A slot with
	''' no database row shows whatever its array element already held.
	''' </summary>
	Private Sub SetGlobalToGamenCPROC4()
		
		Dim i As Short
		For i = 1 To 10
			K4SpdxTxt(i).Text = gl_PROspdx(i)
			K4BmaxTxt(i).Text = gl_PRObmax(i)
			K4OutxTxt(i).Text = gl_PROoutx(i)
			K4FrqxTxt(i).Text = gl_PROfrqx(i)
			K4DutxTxt(i).Text = gl_PROdutx(i)
			K4GkdxTxt(i).Text = gl_PROgkdx(i)
			If SIUnitsIsOn = True Then
				K4GpsxTxt(i).Text = DecimalFormat((MyVal(gl_PROgpsx(i)) / 10), 2, gl_keta)
			Else
				K4GpsxTxt(i).Text = gl_PROgpsx(i)
			End If 
			K4GstxTxt(i).Text = gl_PROgstx(i)
			K4OstxTxt(i).Text = gl_PROostx(i)
			K4ApsxTxt(i).Text = gl_PROapsx(i)
			K4EgsxTxt(i).Text = gl_PROegsx(i)
			K4FcsxTxt(i).Text = gl_PROfcsx(i)
			K4PtpxTxt(i).Text = gl_PROptpx(i)
			K4PpicTxt(i).Text = gl_PROpierce(i)
			K4PhedTxt(i).Text = gl_PROHeadCot(i)
		Next 
	End Sub
	
	''' <summary>
	''' i_idx is the row's PROtypk value. PROpnox is read twice, into gl_PROpnox and gl_PROpierce,
	''' and a formatted value of "199" is turned into "0" in both.
	''' </summary>
	Private Sub SetDBToGlobalPROC(ByRef i_idx As Short)
		
		gl_PROtypk(i_idx) = DecimalFormat(CurRS.rdoColumns("PROtypk"), 2, 0)
		gl_PROspdx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROspdx"), 5, 0)
		gl_PROoutx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROoutx"), 4, 0)
		gl_PROfrqx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROfrqx"), 5, 0)
		gl_PROdutx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROdutx"), 3, 0)
		gl_PROgkdx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROgkdx"), 4, 0)
		gl_PROgpsx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROgpsx"), 2, gl_keta)
		gl_PROgstx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROgstx"), 1, gl_keta)
		gl_PROgflx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROgflx"), 1, 0)
		gl_PROostx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROostx"), 1, gl_keta)
		' The fraction setting for bmax depends on the machine kind; K4BmaxTxt_TextChanged uses
		' the same call, so loaded and typed values match.
		gl_PRObmax(i_idx) = DecimalFormat(CurRS.rdoColumns("PRObmax"), 2, GetUnderKetaByMctx(SelectMcnKind))
		gl_PROapsx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROapsx"), 3, 0)
		gl_PROegsx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROegsx"), 3, 0)
		gl_PROfcsx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROfcsx"), 2, gl_keta)
		gl_PROptmx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROptmx"), 2, gl_keta)
		gl_PROpnox(i_idx) = DecimalFormat(CurRS.rdoColumns("PROpnox"), 4, 0)
		gl_PROptpx(i_idx) = DecimalFormat(CurRS.rdoColumns("PROptpx"), 4, 0)
        gl_PROpierce(i_idx) = DecimalFormat(CurRS.rdoColumns("PROpnox"), 4, 0)
		gl_PROHeadCot(i_idx) = DecimalFormat(CurRS.rdoColumns("PROhdcx"), 4, 0)
		
		If gl_PROpnox(i_idx) = "199" Then
			gl_PROpnox(i_idx) = "0"
            gl_PROpierce(i_idx) = "0"
		End If 
		
	End Sub
	
	''' <summary>
	''' Reads every TB_CPROC row for the machine and key. Each row goes to the array slot named by
	''' its PROtypk; for example, a row with PROtypk 3 fills slot 3. Rows with a null PROtypk are
	''' skipped, yet the function still returns True when rows exist.
	''' </summary>
	Function GetCurDBCPROC(ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
		
		On Error Resume Next
		Dim Tmptyp As Short
		Dim sqlStr As String
		
		GetCurDBCPROC = True
		
		sqlStr = "select * from TB_CPROC where PROmcnk = '" & Replace(Trim(i_mcnk), "'", "''") & "' and PROlascrmk = '" & Replace(Trim(i_lascrmk & Space(1)), "'", "''") & "' order by PROtypk "
		CprocRS = MasinfDB.OpenResultset(sqlStr, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			GetCurDBCPROC = False
			CprocRS.Close()
			Exit Function
		End If 
		
		If CprocRS.EOF = True Then
			GetCurDBCPROC = False
		Else
			Do Until CprocRS.EOF
				' if Unused chuck, Next process.
				If Not IsDBNull(CprocRS.rdoColumns("PROtypk").Value) Then 
					Tmptyp = CprocRS.rdoColumns("PROtypk").Value
					CurRS = CprocRS
					SetDBToGlobalPROC(Tmptyp)
				End If 
				CprocRS.MoveNext()
			Loop 
		End If 
		
		CprocRS.Close()
		
	End Function
	
	''' <summary>
	''' Changes raised while the form loads are ignored; any later selection marks the cutting-head
	''' data as touched.
	''' </summary>
	Private Sub CUTmtinfxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CUTmtinfxCmb.SelectedIndexChanged
		If FormLoadFlg = True Then
			Exit Sub
		End If 
		
		TB_CUTHD_Touched = True
	End Sub
	
	Private Sub CUTpiasnoxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CUTpiasnoxTxt.Enter
		EventGotFocus(CUTpiasnoxTxt, 2)
	End Sub
	
	''' <summary>
	''' Every keystroke marks the data touched. EventKeyPress may change the key code, and a code of
	''' 0 cancels the key by setting Handled.
	''' </summary>
	Private Sub CUTpiasnoxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles CUTpiasnoxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TB_CUTHD_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If 
	End Sub
	
	''' <summary>
	''' Each text change passes the box through Input2Num with this field's arguments (3, 0, 0).
	''' </summary>
	Private Sub CUTpiasnoxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CUTpiasnoxTxt.TextChanged
		Input2Num(CUTpiasnoxTxt, 3, 0, 0)
	End Sub
	
	Private Sub CUTwnozinfxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CUTwnozinfxOpt.CheckedChanged
        ' CheckedChanged fires for the option being cleared as well as the one being set; acting
        ' only on the checked sender records one touch per change.
        If eventSender.Checked Then
            Dim Index As Short = CUTwnozinfxOpt.GetIndex(eventSender)
		
            If FormLoadFlg = True Then
                Exit Sub
            End If

            TB_CUTHD_Touched = True
        End If
	End Sub    
    
	''' <summary>
	''' The K4 handlers take the row from the control array's GetIndex, so a single handler serves
	''' all ten rows.
	''' </summary>
	Private Sub K4ApsxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4ApsxTxt.TextChanged
		Dim Index As Short = K4ApsxTxt.GetIndex(eventSender)
		Input2Num(K4ApsxTxt(Index), 3, 0, 0)
	End Sub
	
	Private Sub K4ApsxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4ApsxTxt.Enter
		Dim Index As Short = K4ApsxTxt.GetIndex(eventSender)
		EventGotFocus(K4ApsxTxt(Index), 2)
	End Sub
	
	Private Sub K4ApsxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4ApsxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = K4ApsxTxt.GetIndex(eventSender)
		' The Touched flag is set only on keystrokes, not on TextChanged, so values filled in by
		' code during loading do not mark the process data as changed.
		TB_CPROC4_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If 
	End Sub
	
	Private Sub K4BmaxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4BmaxTxt.TextChanged
		Dim Index As Short = K4BmaxTxt.GetIndex(eventSender)
		Input2Num(K4BmaxTxt(Index), 2, GetUnderKetaByMctx(SelectMcnKind), 0)
	End Sub
	
	Private Sub K4BmaxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4BmaxTxt.Enter
		Dim Index As Short = K4BmaxTxt.GetIndex(eventSender)
		EventGotFocus(K4BmaxTxt(Index), 2)
	End Sub
	
	Private Sub K4BmaxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles K4BmaxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = K4BmaxTxt.GetIndex(eventSender)
		TB_CPROC4_Touched = True
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If 
	End Sub
	
	''' <summary>
	''' Same handling as the other K4 fields, with this field's own Input2Num arguments.
	''' </summary>
	Private Sub K4DutxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4DutxTxt.TextChanged
		Dim Index As Short = K4DutxTxt.GetIndex(eventSender)
		Input2Num(K4DutxTxt(Index), 3, 0, 0)
	End Sub
	
	Private Sub K4DutxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles K4DutxTxt.Enter
		Dim Index As Short = K4DutxTxt.GetIndex(eventSender)
		EventGotFocus(K4DutxTxt(Index), 2)
	End Sub
	
End Class
