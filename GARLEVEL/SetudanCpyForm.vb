' A dialog for choosing the target material, thickness and name key when copying an entry. On
' load, the material combo is filled with distinct TB_RAWMA values, and the thickness combo with
' the thicknesses for the chosen material. When the key is editable, the first items are
' preselected; otherwise the source values CopyFromMtlk and CopyFromThnk are selected and both
' combos are disabled. OK checks the choices and writes the SetudanCpyTo* globals, setting
' BtnStatus True only on success. FormLoadFlg stops the combo change handlers from reacting until
' the first Activated event clears it.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports RDO

Friend Class SetudanCpyForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' True from Load until the first Activated event, so that selections made in code during Load
	''' do not cascade.
	''' </summary>
	Private FormLoadFlg As Boolean
	
	Public Sub CreModekCmb()
	End Sub
	
	''' <summary>
	''' Fills i_cmb with distinct values of one TB_RAWMA column. It returns False only when opening
	''' the query reports an error.
	''' </summary>
	Public Function CreRAWMACmbs(ByRef i_cmb As System.Windows.Forms.ComboBox, ByRef i_keyname As String) As Boolean
		Dim wstr As String
		Dim sqlstr As String
		Dim RtnFlg As Boolean
		Dim dec As Double
		
		Err.Clear()
		On Error Resume Next
		RtnFlg = True
		
		'板厚と材質を読む
		sqlstr = "select distinct " & i_keyname & " from TB_RAWMA "
		'材質及び、板厚をセット
		RawmtRS = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		
		' Return codes 0 and 1 are accepted, which in ODBC mean success and success with
		' information. Any other code shows message 32000 and leaves the combo untouched.
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			RtnFlg = False
			CreRAWMACmbs = RtnFlg
			Exit Function
		End If
		
		i_cmb.Items.Clear()
		Do While Not RawmtRS.EOF
			wstr = ""
			If Trim(i_keyname) = "RAWmtlx" Then
				' Appending a space before trimming turns a null material into an empty string,
				' which the blank check below then skips.
				wstr = Trim(RawmtRS.rdoColumns("RAWmtlx").Value & Space(1))
			ElseIf Trim(i_keyname) = "RAWthnx" Then 
				If IsDBNull(RawmtRS.rdoColumns("RAWthnx").Value) Then
					wstr = ""
				Else
					wstr = DecimalFormat(RawmtRS.rdoColumns("RAWthnx"), 2, gl_keta)
				End If
			End If
			' Blank values are dropped, so the combo can end up empty even when the table has
			' rows.
			If Trim(wstr) <> "" Then
				i_cmb.Items.Add(wstr)
			End If
			RawmtRS.MoveNext()
		Loop 
		RawmtRS.Close()
		
		CreRAWMACmbs = RtnFlg
	End Function
	''' <summary>
	''' Builds the name key as an optional prefix, then the material text, then the thickness, and
	''' puts the result in NccrmxTxt.
	''' </summary>
	Public Sub MakeNccrmxKey()
		Dim D_NCPRM17 As Integer
		Dim wstr_nccrmx_key As String
		Dim wstr As String
		Dim wk_thnx As Single
		Dim WthnxI As Short
		
		' レーザ用材料名称を作る場合は文字列の先頭に記号をつける
		Select Case D_NCPRM17
			Case 1
				wstr_nccrmx_key = "C-"
			Case 2
				wstr_nccrmx_key = "A-"
			Case 3
				wstr_nccrmx_key = "E-"
			Case Else
				wstr_nccrmx_key = ""
		End Select
		
		' 材質が選択されていなければキーは空文字にする（板厚はすべての材質で共通の値をもつため）
		If MtlxCmb.SelectedIndex < 0 Then
			wstr = ""
		Else
			wstr = Trim(MtlxCmb.Text)
		End If
		wstr_nccrmx_key = wstr_nccrmx_key & wstr
		
		' 板厚が選択されていなければキーは空文字にする
		If ThnxCmb.SelectedIndex < 0 Then
			wstr = ""
		Else
			' The thickness is cut to one decimal rather than rounded. For example, 2.35 becomes
			' 23 after multiplying by ten and truncating, then 2.3, then it is formatted with
			' DecimalFormat.
			wk_thnx = MyVal(Trim(ThnxCmb.Text))
			WthnxI = CShort(Fix(wk_thnx * 10))
			wstr = CStr(WthnxI / 10)
			wstr = DecimalFormat(wstr, 2, 1)
		End If
		wstr_nccrmx_key = wstr_nccrmx_key & wstr
		
		NccrmxTxt.Text = wstr_nccrmx_key
	End Sub
	Public Sub SetCaptions()
		SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		
		Me.Text = MyLoadResString(hLib, 801)
		
		' ラベルの設定
		Label1(0).Text = MyLoadResString(hLib, 804)
		Label1(1).Text = MyLoadResString(hLib, 803)
		Label1(2).Text = MyLoadResString(hLib, 802)
		
		' ボタンの設定
		OkBtn.Text = MyLoadResString(hLib, 1)
		CancelBtn.Text = MyLoadResString(hLib, 2)
		
	End Sub
	Private Sub CancelBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelBtn.Click
		BtnStatus = False
		Me.Close()
	End Sub
	
	Private Sub SetudanCpyForm_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		If FormLoadFlg = False Then Exit Sub
		
		If SetudanCpyFormKeyEnable Then
			MySetFocus(MtlxCmb)
		Else
			MySetFocus(NccrmxTxt)
		End If
		
		FormLoadFlg = False
	End Sub
	
	Private Sub SetudanCpyForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		SetCaptions()
		gs_FormFloat(Me)
		' Centres the dialog over MDIForm1 by converting to twips. For example, a parent top of
		' 100, a parent height of 600 and a dialog height of 200 give 100 + (600 - 200) / 2 = 300.
		Me.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(MDIForm1.Top) + (VB6.PixelsToTwipsY(MDIForm1.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2)
		Me.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIForm1.Left) + (VB6.PixelsToTwipsX(MDIForm1.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2)
		FormLoadFlg = True
		
		BtnStatus = False
		
		If CreRAWMACmbs(MtlxCmb, "RAWmtlx") = False Then
			OkBtn.Enabled = False
		Else
			If SetudanCpyFormKeyEnable Then
				If MtlxCmb.Items.Count > 0 Then
					MtlxCmb.SelectedIndex = 0
				Else
					MtlxCmb.SelectedIndex = -1
				End If
			Else
				' In fixed-key mode the combos show the copy source. GetCmbIdx finds the index of
				' that source value in the list.
				MtlxCmb.SelectedIndex = GetCmbIdx(MtlxCmb, CopyFromMtlk)
			End If
			
			' The thickness list depends on the material, so it must be rebuilt after the material
			' index is set.
			CreThnxCmb((MtlxCmb.Text))
			
			If SetudanCpyFormKeyEnable Then
				If ThnxCmb.Items.Count > 0 Then
					ThnxCmb.SelectedIndex = 0
				Else
					ThnxCmb.SelectedIndex = -1
					' When no thickness exists for the first material, OK is disabled and Load
					' returns before the name text and the enabled states are set.
					OkBtn.Enabled = False
					Exit Sub
				End If
			Else
				ThnxCmb.SelectedIndex = GetCmbIdx(ThnxCmb, CopyFromThnk)
			End If
			
			CreModekCmb()
			
			NccrmxTxt.Text = CopyFromLASCRMK
			MtlxCmb.Enabled = SetudanCpyFormKeyEnable
			ThnxCmb.Enabled = SetudanCpyFormKeyEnable
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			
		End If
	End Sub
	
	Private Sub MtlxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MtlxCmb.SelectedIndexChanged
		' Skipped during Load, because Load rebuilds the thickness list itself and picks its own
		' selection.
		If FormLoadFlg = True Then Exit Sub
		
		CreThnxCmb((MtlxCmb.Text))
		
		' 材質が選択されている場合に厚さのコンボボックスに項目がなければ処理を抜ける
		If ThnxCmb.Items.Count <= 0 Then
			Exit Sub
		End If
		' 厚さのコンボボックスで先頭の項目を選択する
		ThnxCmb.SelectedIndex = 0
		
	End Sub
	''' <summary>
	''' Lists the thicknesses for one material in ascending order, so index 0 is the thinnest.
	''' </summary>
	Public Sub CreThnxCmb(ByRef i_mtlx As String)
		Dim wstr As String
		Dim sqlstr As String
		Dim wk_RAWthn As String
		Dim RawthnRS As RDO.rdoResultset
		
		On Error Resume Next
		
		'材質及び、板厚をセット
		sqlstr = "select distinct RAWthnx from TB_RAWMA where RAWmtlx = '" & Replace(Trim(i_mtlx), "'", "''") & "' order by RAWthnx"
		
		RawthnRS = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			Exit Sub
		End If
		
		ThnxCmb.Items.Clear()
		Do While Not RawthnRS.EOF
			If Not IsDBNull(RawthnRS.rdoColumns("RAWthnx").Value) Then
				wstr = DecimalFormat(RawthnRS.rdoColumns("RAWthnx"), 2, gl_keta)
				ThnxCmb.Items.Add(wstr)
			End If
			RawthnRS.MoveNext()
		Loop 
		RawthnRS.Close()
		
	End Sub
	
	Private Sub NccrmxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NccrmxTxt.Enter
		EventGotFocus(NccrmxTxt, 2)
	End Sub
	
	Private Sub NccrmxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles NccrmxTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Input is upper-cased before EventKeyPress sees it. A key code of 0 coming back means the
		' key is rejected, so Handled is set to suppress it.
		KeyAscii = Asc(UCase(Chr(KeyAscii)))
		EventKeyPress(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub OkBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OkBtn.Click
		
		Dim ChkAria As Boolean
		Dim wstr As String
		Dim msg_cd As Integer
		
		' Checked in order: material, thickness, then a non-blank name. The first failure shows
		' its message, and the code falls through to refocus the name box.
		If MtlxCmb.SelectedIndex < 0 Then
			ErrArgCnt = 0
			DspErrMsg(30078, ErrArgCnt, ErrArgTbl)
		ElseIf ThnxCmb.SelectedIndex < 0 Then 
			ErrArgCnt = 0
			DspErrMsg(30079, ErrArgCnt, ErrArgTbl)
		ElseIf Trim(NccrmxTxt.Text) = "" Then 
			ErrArgCnt = 0
			DspErrMsg(30081, ErrArgCnt, ErrArgTbl)
		Else
			' 仕上データキャラクタチェック
			wstr = (NccrmxTxt.Text)
			If ChkValidChr(wstr) = False Then
				ErrArgCnt = 1
				msg_cd = 30074
				ErrArgTbl(0) = NccrmxTxt.Text
				DspErrMsg(msg_cd, ErrArgCnt, ErrArgTbl)
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
				MySetFocus(NccrmxTxt)
				Exit Sub
			End If
			
			SetudanCpyToMtlk = Trim(MtlxCmb.Text)
			SetudanCpyToThnk = Trim(ThnxCmb.Text)
			SetudanCpyToLASCRMK = Trim(NccrmxTxt.Text)
			
			' Copying onto an identical material, thickness and name is refused with message
			' 30058.
			If Trim(CopyFromMtlk) = Trim(SetudanCpyToMtlk) And Trim(CopyFromThnk) = Trim(SetudanCpyToThnk) And Trim(CopyFromLASCRMK) = Trim(SetudanCpyToLASCRMK) Then
				ErrArgCnt = 0
				DspErrMsg(30058, ErrArgCnt, ErrArgTbl)
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
				MySetFocus(NccrmxTxt)
				Exit Sub
			End If
			' A name already shown in SetudanForm's list is refused with message 30082, and
			' BtnStatus stays False.
			ChkAria = ChkDuplCUTHD(SelectMcnk, SetudanCpyToMtlk, SetudanCpyToThnk, SetudanCpyToLASCRMK, "AAAA")
			If ChkAria = True Then
				ErrArgCnt = 0
				DspErrMsg(30082, ErrArgCnt, ErrArgTbl)
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
				MySetFocus(NccrmxTxt)
				Exit Sub
			End If
			BtnStatus = True
			Me.Close()
			Exit Sub
		End If
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		MySetFocus(NccrmxTxt)
		
	End Sub
	
	''' <summary>
	''' Walks the 1-based rows of SetudanForm.AriLst and returns True as soon as a row's main text
	''' equals i_lascrmk after trimming both. It returns False for an empty list.
	''' </summary>
	Public Function ChkDuplCUTHD(ByRef i_mcnk As String, ByRef i_mtlk As String, ByRef i_thnk As String, ByRef i_lascrmk As String, ByRef i_tohk As String) As Boolean
		Dim i As Short
		Dim wstr_lascrmk As String
		Dim wstr_mtlk As String
		Dim wstr_thnk As String
		Dim ilist_cnt As Short
		ilist_cnt = SetudanForm.AriLst.ListItems.Count
		For i = 1 To ilist_cnt
			wstr_lascrmk = SetudanForm.AriLst.ListItems(i).Default
			wstr_mtlk = SetudanForm.AriLst.ListItems(i).SubItems(1)
			wstr_thnk = SetudanForm.AriLst.ListItems(i).SubItems(2)
			If Trim(wstr_lascrmk) = Trim(i_lascrmk) Then
				ChkDuplCUTHD = True
				Exit Function
			End If
		Next i
		ChkDuplCUTHD = False
	End Function
	
	Private Sub ThnxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ThnxCmb.SelectedIndexChanged
		If FormLoadFlg = True Then Exit Sub
		
	End Sub
End Class
