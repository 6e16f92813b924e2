' AddForm: adds a machine from a machine definition file, and imports cutting conditions from a
' converted NC file (NCReadForm). Both files have one format, the definition format:
'
'   - Plain text, UTF-8 (ASCII is enough), one item per line; blank lines and lines starting with
'     ";" are ignored, as is anything before the first section.
'   - "[TB_xxxx]" starts one new row of the MASINF table TB_xxxx. A table name may appear any
'     number of times, one row per section.
'   - "column=value" sets one column of that row: the column name as in the table, the value is
'     the rest of the line after the first "=", trimmed. An empty value stores NULL, a column
'     not given stays NULL. Numbers use "." as the decimal point.
'   - The value "*" stands for the machine's name: each row gives its machine column this way,
'     e.g. "MACmcnk=*", "NCPmcnk=*", "CUTmcnk=*", "Mac_name=*".
'   - Cutting-condition part: [TB_CUTHD] sections (one per condition: CUTmtlk, CUTthnk,
'     CUTlascrmk, ...) and the child sections [TB_CDECS], [TB_CPROC], [TB_CPIAS], [TB_CEDGE],
'     [TB_CPINF] (tied to their condition by the *lascrmk column). A converted NC file holds only
'     this part; NCReadForm imports it with AddNewCUTHDAndEtc(m, file, 0) (the TB_CUTHD rows) and
'     then AddNewChildOfCUTHD(m, file) (the child rows).
'   - A machine definition (".def" in the folder of INI key DefFileDir, DefFileDir_PDL or
'     DefFileDir_MACHINE_D, relative to ASISRootDir unless rooted; for the machine-driver kind in
'     its subfolder named by the chosen ADD_MACHINE_Maker key) holds [TB_MACMT] with MACmctx, the
'     machine kind, [TB_NCPRM] and any other machine table, and may hold a cutting-condition part.
'
' Example:
'   [TB_MACMT]
'   MACmcnk=*
'   MACmctx=11
'   [TB_NCPRM]
'   NCPmcnk=*
'   NCPnctx=40
'   [TB_CUTHD]
'   CUTmcnk=*
'   CUTmtlk=SPC
'   CUTthnk=1.0
'   CUTlascrmk=A1
'   [TB_CDECS]
'   DECmcnk=*
'   DEClascrmk=A1
'   DECshapek=0
Friend Class AddForm
	Inherits System.Windows.Forms.Form

	Private Const CUTHD_CHILDREN As String = " TB_CDECS TB_CPROC TB_CPIAS TB_CEDGE TB_CPINF "

	''' <summary>
	''' Set up on each showing (the three Add items share this form, and the default instance is
	''' shown again).
	''' </summary>
	Private Sub AddForm_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.VisibleChanged
		Dim i As Short
		If Not Me.Visible Then Exit Sub

		Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		Me.Text = MyLoadResString(hLib, IIf(MACHINE_D_Mode, 216, 201))
		Label1.Text = MyLoadResString(hLib, 212)
		Maker_Lbl.Text = MyLoadResString(hLib, 217)
		Label2.Text = MyLoadResString(hLib, 209)
		OkBtn.Text = MyLoadResString(hLib, 1)
		CancelBtn.Text = MyLoadResString(hLib, 2)

		BtnStatus = False
		McnkTxt.Text = ""

		Maker_Cmb.Items.Clear()
		If MACHINE_D_Mode Then
			For i = 1 To Add_Machine_MakerTblCnt
				Maker_Cmb.Items.Add(Add_Machine_MakerTbl(i).Data)
			Next i
		End If
		If Maker_Cmb.Items.Count > 0 Then
			Maker_Cmb.SelectedIndex = 0
		Else
			Call CreDefLst()
		End If
		Call MySetFocus(McnkTxt)
	End Sub

	''' <summary>
	''' The folder of the definitions for the kind being added, ending in "\".
	''' </summary>
	Private Function DefFolder() As String
		Dim dir As String = Trim(IIf(MACHINE_D_Mode, DefFileDir_MACHINE_D, IIf(PDLMode, DefFileDir_PDL, DefFileDir)))
		If Not System.IO.Path.IsPathRooted(dir) Then dir = ASISRootDir & dir
		If Not dir.EndsWith("\") Then dir = dir & "\"
		If MACHINE_D_Mode And Maker_Cmb.SelectedIndex >= 0 Then dir = dir & Trim(Add_Machine_MakerTbl(Maker_Cmb.SelectedIndex + 1).key) & "\"
		DefFolder = dir
	End Function

	Private Sub CreDefLst()
		DefLst.Items.Clear()
		If System.IO.Directory.Exists(DefFolder()) Then
			For Each f As String In System.IO.Directory.GetFiles(DefFolder(), "*.def")
				DefLst.Items.Add(System.IO.Path.GetFileName(f))
			Next
		End If
		If DefLst.Items.Count > 0 Then DefLst.SelectedIndex = 0
	End Sub

	Private Sub Maker_Cmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Maker_Cmb.SelectedIndexChanged
		Call CreDefLst()
	End Sub

	Private Sub McnkTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles McnkTxt.KeyPress
		Dim KeyAscii As Short = Asc(UCase(eventArgs.KeyChar))
		Call EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub CancelBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelBtn.Click
		BtnStatus = False
		Me.Close()
	End Sub

	''' <summary>
	''' Checks the name as CopyForm does (blank 30073, characters 30074, existing 30076; a missing
	''' definition gives 31002), then writes every row of the chosen definition in one transaction.
	''' </summary>
	Private Sub OkBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OkBtn.Click
		Dim ls_mcnk As String = Trim(McnkTxt.Text)
		Dim ls_file As String

		If ls_mcnk = "" Then
			ErrArgCnt = 0
			DspErrMsg(30073, ErrArgCnt, ErrArgTbl)
			Call MySetFocus(McnkTxt)
			Exit Sub
		ElseIf Not ChkValidChr_2(McnkTxt.Text) Then
			ErrArgCnt = 1
			ErrArgTbl(0) = McnkTxt.Text
			DspErrMsg(30074, ErrArgCnt, ErrArgTbl)
			Call MySetFocus(McnkTxt)
			Exit Sub
		ElseIf ChkDuplicated(ls_mcnk) Then
			ErrArgCnt = 0
			DspErrMsg(30076, ErrArgCnt, ErrArgTbl)
			Call MySetFocus(McnkTxt)
			Exit Sub
		ElseIf DefLst.SelectedIndex < 0 Then
			ErrArgCnt = 1
			ErrArgTbl(0) = DefFolder() & "*.def"
			DspErrMsg(31002, ErrArgCnt, ErrArgTbl)
			Exit Sub
		End If

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		ls_file = DefFolder() & DefLst.Text
		MasinfDB.BeginTrans()
		If AddNewCUTHDAndEtc(ls_mcnk, ls_file, 1) AndAlso AddNewChildOfCUTHD(ls_mcnk, ls_file) Then
			MasinfDB.CommitTrans()
			SelectMcnk = ls_mcnk
			BtnStatus = True
		Else
			MasinfDB.RollbackTrans()
			BtnStatus = False
		End If
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		Me.Close()
	End Sub

	''' <summary>
	''' True when TB_MACMT already holds the name (compared as the database compares, without case),
	''' or when the table cannot be read.
	''' </summary>
	Public Function ChkDuplicated(ByVal i_mcnk As String) As Boolean
		Dim rs As RDO.rdoResultset
		On Error Resume Next
		ChkDuplicated = True
		rs = OpenQuery(MasinfDB, "select MACmcnk from TB_MACMT where trim(MACmcnk) = ?", RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly, Trim(i_mcnk))
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = OtherErr0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = OtherErr1 Then
			'処理を継続
		Else
			ErrArgCnt = 0
			Call DspErrMsg(ConnectFaildMSG, ErrArgCnt, ErrArgTbl)
			Exit Function
		End If
		ChkDuplicated = False
		Do Until rs.EOF
			If StrComp(Trim(rs.rdoColumns("MACmcnk").Value & ""), Trim(i_mcnk), CompareMethod.Text) = 0 Then ChkDuplicated = True
			rs.MoveNext()
		Loop
		rs.Close()
	End Function

	''' <summary>
	''' With i_mode 0, writes the file's TB_CUTHD rows for machine i_mcnk (NC import); otherwise
	''' every row except the cutting-condition child rows (adding a machine).
	''' </summary>
	Public Function AddNewCUTHDAndEtc(ByRef i_mcnk As String, ByRef i_file As String, ByVal i_mode As Short) As Boolean
		If i_mode = 0 Then
			AddNewCUTHDAndEtc = AddDefRows(i_mcnk, i_file, " TB_CUTHD ", True)
		Else
			AddNewCUTHDAndEtc = AddDefRows(i_mcnk, i_file, CUTHD_CHILDREN, False)
		End If
	End Function

	''' <summary>
	''' Writes the file's TB_CDECS, TB_CPROC, TB_CPIAS, TB_CEDGE and TB_CPINF rows for machine i_mcnk.
	''' </summary>
	Public Function AddNewChildOfCUTHD(ByRef i_mcnk As String, ByRef i_file As String) As Boolean
		AddNewChildOfCUTHD = AddDefRows(i_mcnk, i_file, CUTHD_CHILDREN, True)
	End Function

	''' <summary>
	''' Adds one row per section of the definition file i_file whose table is (i_pick True) or is not
	''' (i_pick False) listed in i_tables (" TB_A TB_B "). On failure shows 32000 and returns False;
	''' the caller's transaction decides what stays.
	''' </summary>
	Private Function AddDefRows(ByVal i_mcnk As String, ByVal i_file As String, ByVal i_tables As String, ByVal i_pick As Boolean) As Boolean
		Dim rs As RDO.rdoResultset = Nothing
		Dim ls_line As String
		Dim ls_val As String
		Dim p As Integer
		On Error GoTo DB_PROC_ERR
		For Each ls_line In System.IO.File.ReadAllLines(i_file)
			ls_line = Trim(ls_line)
			If ls_line.StartsWith("[") And ls_line.EndsWith("]") Then
				If rs IsNot Nothing Then rs.Update() : rs.Close() : rs = Nothing
				ls_line = Trim(Mid(ls_line, 2, Len(ls_line) - 2))
				If (InStr(i_tables, " " & UCase(ls_line) & " ") > 0) = i_pick Then
					rs = MasinfDB.OpenResultset("select * from " & ls_line & " where 1 = 0", RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
					rs.AddNew()
				End If
			ElseIf rs IsNot Nothing And ls_line <> "" And Not ls_line.StartsWith(";") Then
				p = InStr(ls_line, "=")
				ls_val = Trim(Mid(ls_line, p + 1))
				rs.rdoColumns(Trim(ls_line.Substring(0, p - 1))).Value = IIf(ls_val = "*", Trim(i_mcnk), IIf(ls_val = "", DBNull.Value, ls_val))
			End If
		Next
		If rs IsNot Nothing Then rs.Update() : rs.Close()
		AddDefRows = True
		Exit Function

' A file that cannot be read, an unknown table or column, or a row the database refuses lands here.
DB_PROC_ERR:
		ErrArgCnt = 0
		Call DspErrMsg(ConnectFaildMSG, ErrArgCnt, ErrArgTbl)
		AddDefRows = False
	End Function
End Class
