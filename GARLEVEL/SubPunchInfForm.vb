' Edits the TB_TK_SUBPUNCH row for the machine named by SelectMcnk in a dialog. On load the form
' centres itself and fills the shape, range, use and station-type combo boxes from shared lookup
' tables. SetTK_SUBPUNCH then copies the stored row into the controls, or clears and disables them
' when no row exists. Key presses and user combo changes enable the OK button, while IgnoreEvent
' stops the selections made during loading from doing so. OK runs ChkProc and then
' UpdateTB_TK_SUBPUNCH with the shared EditMode, and closes the form only when both succeed.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
''' <summary>
''' Relies on state it does not declare: the lookup tables and their counts, MasinfDB, EditMode,
''' SelectMcnk, IgnoreEvent, gl_keta, hLib and the shared ErrArgCnt and ErrArgTbl.
''' </summary>
Friend Class SubPunchInfForm
	Inherits System.Windows.Forms.Form


	''' <summary>
	''' Only TnoTxt and Press_abilityTxt are range-checked here. The checks stop at the first
	''' failure, so with TnoTxt "50" only the TnoTxt message appears and focus goes there, even if
	''' the capacity is also out of range.
	''' </summary>
	Public Function ChkProc() As Boolean
		
		'入力されたデータの整合性をｶｸﾆﾝ
		
		'戻り値:True  True:整合性あり  False:整合性なし
		
		'条件
		
		'100≦ﾏｼﾝNo≦999   TnoTxt
		'0≦押し付け能力≦999   Press_abilityTxt
		
		ChkProc = True
		
		'ﾏｼﾝNo
		If 100 <= MyVal(TnoTxt.Text) And MyVal(TnoTxt.Text) <= 999 Then
			
		Else
			' Message 33020 gets three arguments: the field's label text, then the lower and upper
			' bounds as strings. They are placed in the shared ErrArgTbl before the call.
			ErrArgCnt = 3
			ErrArgTbl(0) = TnoLbl.Text
			ErrArgTbl(1) = "100"
			ErrArgTbl(2) = "999"
			DspErrMsg(33020, ErrArgCnt, ErrArgTbl)
			' Focus returns to the rejected box so it can be corrected. The False result makes
			' OkBtn_Click stop before any database write.
			MySetFocus(TnoTxt)
			ChkProc = False
			Exit Function
		End If
		
		'押し付け能力
		If 0 <= MyVal(Press_abilityTxt.Text) And MyVal(Press_abilityTxt.Text) <= 999 Then
		Else
			' Uses the same message as the TnoTxt check, here with bounds 0 and 999. No Exit
			' Function is needed because this is the last check.
			ErrArgCnt = 3
			ErrArgTbl(0) = Press_abilityLbl.Text
			ErrArgTbl(1) = "0"
			ErrArgTbl(2) = "999"
			DspErrMsg(33020, ErrArgCnt, ErrArgTbl)
			MySetFocus(Press_abilityTxt)
			ChkProc = False
		End If
		
	End Function
	
	''' <summary>
	''' Each entry shows the table's Data text and carries its key, converted by MyVal, as item
	''' data. SetTK_SUBPUNCH finds a stored Range code by that item data, and UpdateTB_TK_SUBPUNCH
	''' reads it back from the selected item.
	''' </summary>
	Public Sub CreRangeCmb()
		
		'TB_LM_RANGEﾃｰﾌﾞﾙのデーター(Data,Key)をRangeCmbに設定する
		
		'ｺﾝﾎﾞを初期化
		RangeCmb.Items.Clear()
		
		' The table is read from index 1 through RangeTblCnt. A count of 0 leaves the combo empty,
		' so no stored Range can be selected.
		For cnt_id As Short = 1 To RangeTblCnt
			RangeCmb.Items.Add(New Microsoft.VisualBasic.Compatibility.VB6.ListBoxItem(RangeTbl(cnt_id).Data, CInt(MyVal(RangeTbl(cnt_id).key))))
		Next 
		
	End Sub
	
	''' <summary>
	''' Follows the same pattern as CreRangeCmb for the Shape column: display text from ShapeTbl
	''' Data, numeric key as item data.
	''' </summary>
	Public Sub CreShapeCmb()
		'
		'ShapeCmbに設定するための処理
		'
		
		'ｺﾝﾎﾞを初期化
		ShapeCmb.Items.Clear()
		
		' Items are added in table order; the stored item data, not the position, is what links an
		' item to a Shape code.
		For cnt_id As Short = 1 To ShapeTblCnt
			ShapeCmb.Items.Add(New Microsoft.VisualBasic.Compatibility.VB6.ListBoxItem(ShapeTbl(cnt_id).Data, CInt(MyVal(ShapeTbl(cnt_id).key))))
		Next 
		
	End Sub
	
	''' <summary>
	''' Follows the same pattern as CreRangeCmb for the Station_type column.
	''' </summary>
	Public Sub CreStationCmb()
		'
		'Station_typeCmbを設定するための処理
		'
		
		'Station_type設定
		Station_typeCmb.Items.Clear()
		
		For cnt_id As Short = 1 To Station_typeTblCnt
			Station_typeCmb.Items.Add(New Microsoft.VisualBasic.Compatibility.VB6.ListBoxItem(Station_typeTbl(cnt_id).Data, CInt(MyVal(Station_typeTbl(cnt_id).key))))
		Next 
		
	End Sub
	
	''' <summary>
	''' Unlike the other combos, this one stores no item data. The only link to Sub_UseTbl is
	''' position: table row i becomes item index i-1. GetUsesCmbIdxByDB and the Sub_Use write in
	''' UpdateTB_TK_SUBPUNCH both depend on this, so reordering or skipping items here would break
	''' both.
	''' </summary>
	Public Sub CreUseCmb()
		'
		'Sub_UseCmbに設定するための処理
		'
		
		'Use設定
		Sub_UseCmb.Items.Clear()
		
		'個々のIDは１から始まる
		For cnt_id As Short = 1 To Sub_UseTblCnt
			Sub_UseCmb.Items.Add(Sub_UseTbl(cnt_id).Data)
		Next 
		
	End Sub
	
	''' <summary>
	''' Every caption is loaded from hLib by numeric id. The font set-up runs first, using ids 10000
	''' and 10001; the OK and Cancel buttons use ids 1 and 2.
	''' </summary>
	Public Sub SetCaptions()
		'
		'画面タイトルｷｬﾌﾟｼｮﾝ設定処理
		'
		
		RESDEFINE.SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		Me.Text = MyLoadResString(hLib, 2400)
		TnoLbl.Text = MyLoadResString(hLib, 2401)
		ProcFrm.Text = MyLoadResString(hLib, 2402)
		MinLbl.Text = MyLoadResString(hLib, 2403)
		MaxLbl.Text = MyLoadResString(hLib, 2404)
		InstFrm.Text = MyLoadResString(hLib, 2405)
		ShapeLbl.Text = MyLoadResString(hLib, 2406)
		RangeLbl.Text = MyLoadResString(hLib, 2407)
		SizeFrm.Text = MyLoadResString(hLib, 2408)
		Proc_angleLbl.Text = MyLoadResString(hLib, 2409)
		Sub_UseLbl.Text = MyLoadResString(hLib, 2410)
		Station_typeLbl.Text = MyLoadResString(hLib, 2411)
		Press_abilityLbl.Text = MyLoadResString(hLib, 2412)
		OkBtn.Text = MyLoadResString(hLib, 1)
		CancelBtn.Text = MyLoadResString(hLib, 2)
	End Sub
	
	''' <summary>
	''' Loads the row for machine i_mcnk into the controls. Returns False only when the query
	''' reports an error, after showing message 32000; a missing row is not an error. The combo
	''' selections work only if the combos were filled beforehand.
	''' </summary>
	Public Function SetTK_SUBPUNCH(ByRef i_mcnk As String) As Boolean
		'
		'穴加工情報を設定する処理
		'
		'[return] True:正常終了   False:異常終了
		'
		
		On Error Resume Next
		
		Dim rs_tksub As RDO.rdoResultset
		
		' The query below doubles any single quote in the trimmed name so it stays inside the SQL
		' literal; for example, A'B becomes 'A''B'. Because On Error Resume Next hides runtime
		' errors, success is judged from the return code of the first rdoErrors entry.
		SetTK_SUBPUNCH = True
		
		'抽出条件に一致する項目取得
		rs_tksub = MasinfDB.OpenResultset("select * from TB_TK_SUBPUNCH where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "'", RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		
		'SQLの実行結果を確認
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = SQL_SUCCESS Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = SQL_SUCCESS_WITH_INFO Then
		Else
			'SQL失敗の場合
			ErrArgCnt = 0
			' The function leaves here before IgnoreEvent or any control is touched, so the form
			' keeps the state Load gave it.
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			SetTK_SUBPUNCH = False
			Exit Function
		End If
		
		'一度に設定される
		IgnoreEvent = True
		
		' With no row, every field is blanked and the entry controls are disabled, so the user
		' cannot type values for a missing record.
		If rs_tksub.EOF = True Then
			'データなしの時はNULL値を設定
			TnoTxt.Text = ""
			TnoTxt.Enabled = False
			ProcFrm.Enabled = False
			InstFrm.Enabled = False
			ShapeCmb.Enabled = False
			RangeCmb.Enabled = False
			SizeFrm.Enabled = False
			Proc_angleTxt.Enabled = False
			Sub_UseCmb.Enabled = False
			Station_typeCmb.Enabled = False
			Press_abilityTxt.Enabled = False
			Proc_x_minTxt.Text = ""
			Proc_x_maxTxt.Text = ""
			Proc_y_minTxt.Text = ""
			Proc_y_maxTxt.Text = ""
			Inst_position_xTxt.Text = ""
			Inst_position_yTxt.Text = ""
			' Index -1 clears the combo selection. IgnoreEvent, already True, keeps the
			' SelectedIndexChanged handlers from enabling OK.
			ShapeCmb.SelectedIndex = - 1
			RangeCmb.SelectedIndex = - 1
			Size_xTxt.Text = ""
			Size_yTxt.Text = ""
			Proc_angleTxt.Text = ""
			Sub_UseCmb.SelectedIndex = - 1
			Station_typeCmb.SelectedIndex = - 1
			Press_abilityTxt.Text = ""
		Else
			'データがあればデータベースから取得
			TnoTxt.Text = VB6.Format(rs_tksub.rdoColumns("Tno").Value, "")
			' DecimalFormat is given 4 and gl_keta, the same digit arguments the matching
			' TextChanged handler passes to Input2Num. This keeps loaded text and typed text in
			' one format.
			Proc_x_minTxt.Text = DecimalFormat((rs_tksub.rdoColumns("Proc_x_min")), 4, gl_keta)
			Proc_x_maxTxt.Text = DecimalFormat((rs_tksub.rdoColumns("Proc_x_max")), 4, gl_keta)
			Proc_y_minTxt.Text = DecimalFormat((rs_tksub.rdoColumns("Proc_y_min")), 4, gl_keta)
			Proc_y_maxTxt.Text = DecimalFormat((rs_tksub.rdoColumns("Proc_y_max")), 4, gl_keta)
			Inst_position_xTxt.Text = DecimalFormat((rs_tksub.rdoColumns("Inst_position_x")), 4, gl_keta)
			Inst_position_yTxt.Text = DecimalFormat((rs_tksub.rdoColumns("Inst_position_y")), 4, gl_keta)
			' GetCmbIdxByItemData finds the item whose item data equals the stored code, which is
			' the key that CreShapeCmb attached.
			ShapeCmb.SelectedIndex = GetCmbIdxByItemData(ShapeCmb, CInt(rs_tksub.rdoColumns("Shape").Value))
			RangeCmb.SelectedIndex = GetCmbIdxByItemData(RangeCmb, CInt(rs_tksub.rdoColumns("Range").Value))
			Size_xTxt.Text = DecimalFormat((rs_tksub.rdoColumns("Size_x")), 4, gl_keta)
			Size_yTxt.Text = DecimalFormat((rs_tksub.rdoColumns("Size_y")), 4, gl_keta)
			Proc_angleTxt.Text = DecimalFormat((rs_tksub.rdoColumns("Proc_angle")), 4, gl_keta)
			' Sub_Use is matched by trimmed key text rather than by item data; see
			' GetUsesCmbIdxByDB.
			Sub_UseCmb.SelectedIndex = GetUsesCmbIdxByDB(rs_tksub.rdoColumns("Sub_Use").Value)
			Station_typeCmb.SelectedIndex = GetCmbIdxByItemData(Station_typeCmb, CInt(rs_tksub.rdoColumns("Station_type").Value))
			' Press_ability uses 3 and 0, the same as Press_abilityTxt's Input2Num arguments, so
			' it shows as a whole number.
			Press_abilityTxt.Text = DecimalFormat((rs_tksub.rdoColumns("Press_ability")), 3, 0)
		End If
		
		' Reset after all assignments so later user selections enable OK again. Text set in code
		' never raises KeyPress, so OK stays disabled after loading until the user edits
		' something.
		IgnoreEvent = False
		
		' The resultset is read-only and used only here, so it is closed once the controls are
		' filled.
		rs_tksub.Close()
		
		Exit Function
		
	End Function
	
	''' <summary>
	''' Scans Sub_UseTbl from row 1 and maps row i to combo index i-1, matching the order in which
	''' CreUseCmb added the items. Keys are compared after trimming on both sides. When keys repeat,
	''' the first match wins; with no match the result stays -1, which means no selection.
	''' </summary>
	Public Function GetUsesCmbIdxByDB(ByRef i_usesx As String) As Short
		'
		'ﾃﾞｰﾀﾍﾞｰｽ値を基にｺﾝﾎﾞボックスのインデックスを取得するための処理
		'
		Dim i As Short
		
		'入力を不定とする
		GetUsesCmbIdxByDB = - 1
		
		' For example, a stored key equal to row 3's key returns index 2.
		For i = 1 To Sub_UseTblCnt
			If Trim(Sub_UseTbl(i).key) = Trim(i_usesx) Then
				GetUsesCmbIdxByDB = i - 1
				Exit For
			End If
		Next 
		
	End Function
	
	''' <summary>
	''' Writes the form back to TB_TK_SUBPUNCH according to i_mode: 300 edits the machine's row with
	''' the control values, and 500 deletes every row for the machine. On a query failure the first
	''' rdoErrors description is shown and False is returned.
	''' </summary>
	Public Function UpdateTB_TK_SUBPUNCH(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		'
		'穴加工情報を更新する処理
		'
		
		On Error Resume Next
		
		Dim key_name, rs_name, tbl_name As String
		Dim rs_tksub As RDO.rdoResultset
		
		' The result stays False on every early exit and becomes True only after the resultset is
		' closed at the end.
		UpdateTB_TK_SUBPUNCH = False
		
		'========  検索  ========
		tbl_name = "TB_TK_SUBPUNCH"
		key_name = "Group_name"
		
		'抽出条件による値取得（追加の時）
		If i_mode = 200 Then
			rs_name = "select * from " & tbl_name
		Else
			'更新、または削除の時
			rs_name = "select * from " & tbl_name & " where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "'"
		End If
		
		'========  更新可能な結果セット(Dynaset)を作る  ========
		rs_tksub = MasinfDB.OpenResultset(rs_name, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		' A dynamic resultset with lock concurrency is used above because rows are edited or
		' deleted in place through it.
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = SQL_SUCCESS Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = SQL_SUCCESS_WITH_INFO Then
		Else
			'SQL失敗の場合
			MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).Description)
			UpdateTB_TK_SUBPUNCH = False
			Exit Function
		End If
		
		'登録モードによって分岐
		If i_mode = 200 Then
			'追加の時
		ElseIf i_mode = 300 Then 
			'更新の時
			
			'更新するデータの変数への設定
			rs_tksub.Edit()
			' Text fields are converted with MyVal before being stored. Combo fields store the
			' code held as item data by the selected entry.
			rs_tksub.rdoColumns("Tno").Value = MyVal(TnoTxt.Text)
			rs_tksub.rdoColumns("Proc_x_min").Value = MyVal(Proc_x_minTxt.Text)
			rs_tksub.rdoColumns("Proc_x_max").Value = MyVal(Proc_x_maxTxt.Text)
			rs_tksub.rdoColumns("Proc_y_min").Value = MyVal(Proc_y_minTxt.Text)
			rs_tksub.rdoColumns("Proc_y_max").Value = MyVal(Proc_y_maxTxt.Text)
			rs_tksub.rdoColumns("Inst_position_x").Value = MyVal(Inst_position_xTxt.Text)
			rs_tksub.rdoColumns("Inst_position_y").Value = MyVal(Inst_position_yTxt.Text)
			rs_tksub.rdoColumns("Shape").Value = VB6.GetItemData(ShapeCmb, ShapeCmb.SelectedIndex)
			rs_tksub.rdoColumns("Range").Value = VB6.GetItemData(RangeCmb, RangeCmb.SelectedIndex)
			rs_tksub.rdoColumns("Size_x").Value = MyVal(Size_xTxt.Text)
			rs_tksub.rdoColumns("Size_y").Value = MyVal(Size_yTxt.Text)
			rs_tksub.rdoColumns("Proc_angle").Value = MyVal(Proc_angleTxt.Text)
			' Stores the key text of table row SelectedIndex+1, the inverse of the index mapping
			' in GetUsesCmbIdxByDB.
			rs_tksub.rdoColumns("Sub_Use").Value = Trim(Sub_UseTbl(Sub_UseCmb.SelectedIndex + 1).key)
			rs_tksub.rdoColumns("Station_type").Value = VB6.GetItemData(Station_typeCmb, Station_typeCmb.SelectedIndex)
			rs_tksub.rdoColumns("Press_ability").Value = MyVal(Press_abilityTxt.Text)
			' A failed Edit leaves nothing to write, so this Update fails too.
			Err.Clear()
			' Err was cleared just before, so a non-zero Err.Number here comes from Update itself.
			rs_tksub.Update()
			' On failure the message is shown and the resultset closed, and the function returns
			' with its result still False, so OkBtn_Click keeps the dialog open.
			If Err.Number <> 0 Then
				MsgBox(Err.Description)
				rs_tksub.Close()
				Exit Function
			End If
		ElseIf i_mode = 500 Then 
			'削除の時
			
			'削除するデータの検索
			Do While (rs_tksub.EOF = False)  'データが無くなるまで繰り返し
				' Delete removes the current row and MoveNext advances past it. The loop therefore
				' ends at EOF once every row for the machine has been removed.
				rs_tksub.Delete()
				rs_tksub.MoveNext()
			Loop 
		End If
		
		rs_tksub.Close()
		
		UpdateTB_TK_SUBPUNCH = True
		
		Exit Function
		
	End Function
	
	''' <summary>
	''' Closes without saving; writes happen only through OkBtn_Click.
	''' </summary>
	Private Sub CancelBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelBtn.Click
		Me.Close()
	End Sub
	
	''' <summary>
	''' The order matters here: the combos must be filled before SetTK_SUBPUNCH, because its
	''' selections search the combo items. Captions are applied last.
	''' </summary>
	Private Sub SubPunchInfForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim fFirstCall As Boolean
		
		'フォームを中央表示
		Me.Top = CInt(VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2))
		Me.Left = CInt(VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2))
		
		' OK starts disabled and is enabled only by user key presses or combo choices.
		OkBtn.Enabled = False
		
		'画面項目の値設定/使用不可設定
		SetUpControls(Me, EditMode)
		
		'ｺﾝﾎﾞに値を設定
        CreShapeCmb()
        ' CreRangeCmb must run before SetTK_SUBPUNCH, which searches these items for the stored
        ' Range code.
        CreRangeCmb()
        CreUseCmb()
        CreStationCmb()
		
		'取り付け穴情報を設定する
		fFirstCall = SetTK_SUBPUNCH(SelectMcnk)
		If fFirstCall = False Then
		End If
		
		' Captions are set after the data is loaded; they do not affect the field values.
		SetCaptions()
		
	End Sub
	
	''' <summary>
	''' Reformats the X install position as it is typed, using the same digit arguments that
	''' DecimalFormat uses when loading it.
	''' </summary>
	Private Sub Inst_position_xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Inst_position_xTxt.TextChanged
		Input2Num(Inst_position_xTxt, 4, gl_keta, 0)
	End Sub
	
	'UPGRADE_WARNING: イベント Inst_position_xTxt.Enter の優先順位の設定がサポートされなくなりました。クリックイベントを処理する場合は Click を O に変更してください。
	Private Sub Inst_position_xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Inst_position_xTxt.Enter
		' Runs the shared focus handling with 2; the comment on the Y box's handler says the text
		' is selected on entry.
		EventGotFocus(Inst_position_xTxt, 2)
	End Sub
    ''' <summary>
    ''' The character is passed to EventKeyPress as a numeric code and written back afterwards. If
    ''' EventKeyPress turns it into 0, the key is marked handled so the box drops it.
    ''' </summary>
    Private Sub Inst_position_xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Inst_position_xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        EventKeyPress(KeyAscii)

        ' Any key press counts as an edit, even one that EventKeyPress then cancels.
        OkBtn.Enabled = True

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

	''' <summary>
	''' Applies the same formatting rule to the Y install position as to the X one.
	''' </summary>
	Private Sub Inst_position_yTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Inst_position_yTxt.TextChanged
		
		'数値(浮動小数点)の入力チェック処理
		
		Input2Num(Inst_position_yTxt, 4, gl_keta, 0)
		
	End Sub
	
	'UPGRADE_WARNING: イベント Inst_position_yTxt.Enter の優先順位の設定がサポートされなくなりました。クリックイベントを処理する場合は Click を O に変更してください。
	Private Sub Inst_position_yTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Inst_position_yTxt.Enter
		'テキストボックスにフォーカスがあるとき選択状態とする
		EventGotFocus(Inst_position_yTxt, 2)
	End Sub
    ''' <summary>
    ''' Same key filtering as the X box; any key press enables OK.
    ''' </summary>
    Private Sub Inst_position_yTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Inst_position_yTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        EventKeyPress(KeyAscii)

        OkBtn.Enabled = True

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

	''' <summary>
	''' Both called functions show their own messages, so this handler adds none. The form closes
	''' only when validation and the database write both succeed.
	''' </summary>
	Private Sub OkBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OkBtn.Click
		
		Dim ret As Boolean
		
		'入力されたデータの整合性をｶｸﾆﾝ
		ret = ChkProc()
		If ret = False Then Exit Sub
		
		'DBに既存データ更新（変更）
		ret = UpdateTB_TK_SUBPUNCH(EditMode, SelectMcnk)
		' UpdErr is an empty label at the end of the handler, so a failed update leaves the dialog
		' open for another try.
		If ret = False Then GoTo UpdErr
		
		Me.Close()
		Exit Sub
		
UpdErr: 
	End Sub
	
	''' <summary>
	''' Whole-number field: 3 and 0 are the same arguments used to format Press_ability on load, and
	''' ChkProc limits the value to 0 through 999.
	''' </summary>
	Private Sub Press_abilityTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Press_abilityTxt.TextChanged
		
		Input2Num(Press_abilityTxt, 3, 0, 0)
		
	End Sub
	
	'UPGRADE_WARNING: イベント Press_abilityTxt.Enter の優先順位の設定がサポートされなくなりました。クリックイベントを処理する場合は Click を O に変更してください。
	Private Sub Press_abilityTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Press_abilityTxt.Enter
		EventGotFocus(Press_abilityTxt, 2)
	End Sub
	
	''' <summary>
	''' Same key filtering as the other text boxes.
	''' </summary>
	Private Sub Press_abilityTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Press_abilityTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        EventKeyPress(KeyAscii)

        OkBtn.Enabled = True

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

	''' <summary>
	''' Reformats the angle with 4 and gl_keta, matching its DecimalFormat call in SetTK_SUBPUNCH.
	''' </summary>
	Private Sub Proc_angleTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Proc_angleTxt.TextChanged
		Input2Num(Proc_angleTxt, 4, gl_keta, 0)
	End Sub
	
	'UPGRADE_WARNING: イベント Proc_angleTxt.Enter の優先順位の設定がサポートされなくなりました。クリックイベントを処理する場合は Click を O に変更してください。
	Private Sub Proc_angleTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Proc_angleTxt.Enter
		EventGotFocus(Proc_angleTxt, 2)
	End Sub
	Private Sub Proc_angleTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Proc_angleTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        EventKeyPress(KeyAscii)

        OkBtn.Enabled = True

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

	''' <summary>
	''' Same typed-text formatting as the other decimal boxes, applied to Proc_x_max.
	''' </summary>
	Private Sub Proc_x_maxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Proc_x_maxTxt.TextChanged
		Input2Num(Proc_x_maxTxt, 4, gl_keta, 0)
	End Sub
	
	'UPGRADE_WARNING: イベント Proc_x_maxTxt.Enter の優先順位の設定がサポートされなくなりました。クリックイベントを処理する場合は Click を O に変更してください。
	Private Sub Proc_x_maxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Proc_x_maxTxt.Enter
		EventGotFocus(Proc_x_maxTxt, 2)
	End Sub
	Private Sub Proc_x_maxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Proc_x_maxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        EventKeyPress(KeyAscii)

        OkBtn.Enabled = True

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

	''' <summary>
	''' Same formatting applied to Proc_x_min. No check compares the minimum with the maximum before
	''' saving.
	''' </summary>
	Private Sub Proc_x_minTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Proc_x_minTxt.TextChanged
		Input2Num(Proc_x_minTxt, 4, gl_keta, 0)
	End Sub
	
	'UPGRADE_WARNING: イベント Proc_x_minTxt.Enter の優先順位の設定がサポートされなくなりました。クリックイベントを処理する場合は Click を O に変更してください。
	Private Sub Proc_x_minTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Proc_x_minTxt.Enter
		EventGotFocus(Proc_x_minTxt, 2)
	End Sub
	Private Sub Proc_x_minTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Proc_x_minTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        EventKeyPress(KeyAscii)

        OkBtn.Enabled = True

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

	''' <summary>
	''' Same formatting applied to Proc_y_max.
	''' </summary>
	Private Sub Proc_y_maxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Proc_y_maxTxt.TextChanged
		Input2Num(Proc_y_maxTxt, 4, gl_keta, 0)
	End Sub
	
	'UPGRADE_WARNING: イベント Proc_y_maxTxt.Enter の優先順位の設定がサポートされなくなりました。クリックイベントを処理する場合は Click を O に変更してください。
	Private Sub Proc_y_maxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Proc_y_maxTxt.Enter
		EventGotFocus(Proc_y_maxTxt, 2)
	End Sub
	Private Sub Proc_y_maxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Proc_y_maxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        EventKeyPress(KeyAscii)

        OkBtn.Enabled = True

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

	''' <summary>
	''' Same formatting applied to Proc_y_min.
	''' </summary>
	Private Sub Proc_y_minTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Proc_y_minTxt.TextChanged
		Input2Num(Proc_y_minTxt, 4, gl_keta, 0)
	End Sub
	
	'UPGRADE_WARNING: イベント Proc_y_minTxt.Enter の優先順位の設定がサポートされなくなりました。クリックイベントを処理する場合は Click を O に変更してください。
	Private Sub Proc_y_minTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Proc_y_minTxt.Enter
		EventGotFocus(Proc_y_minTxt, 2)
	End Sub
    Private Sub Proc_y_minTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Proc_y_minTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        EventKeyPress(KeyAscii)

        OkBtn.Enabled = True

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

	''' <summary>
	''' Returns early while SetTK_SUBPUNCH sets selections under IgnoreEvent, so only user choices
	''' enable OK.
	''' </summary>
	Private Sub RangeCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RangeCmb.SelectedIndexChanged
		If IgnoreEvent = True Then
			Exit Sub
		End If
		OkBtn.Enabled = True
	End Sub
	
	''' <summary>
	''' Same guard as RangeCmb: loading a stored Shape does not count as an edit.
	''' </summary>
	Private Sub ShapeCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ShapeCmb.SelectedIndexChanged
		If IgnoreEvent = True Then
			Exit Sub
		End If
		OkBtn.Enabled = True
	End Sub
	
	''' <summary>
	''' Reformats Size_x with the arguments used when it is loaded.
	''' </summary>
	Private Sub Size_xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_xTxt.TextChanged
		Input2Num(Size_xTxt, 4, gl_keta, 0)
	End Sub
	
	'UPGRADE_WARNING: イベント Size_xTxt.Enter の優先順位の設定がサポートされなくなりました。クリックイベントを処理する場合は Click を O に変更してください。
	Private Sub Size_xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_xTxt.Enter
		EventGotFocus(Size_xTxt, 2)
	End Sub
	Private Sub Size_xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Size_xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        EventKeyPress(KeyAscii)

        OkBtn.Enabled = True

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

	''' <summary>
	''' Reformats Size_y with the arguments used when it is loaded.
	''' </summary>
	Private Sub Size_yTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_yTxt.TextChanged
		Input2Num(Size_yTxt, 4, gl_keta, 0)
	End Sub
	
	'UPGRADE_WARNING: イベント Size_yTxt.Enter の優先順位の設定がサポートされなくなりました。クリックイベントを処理する場合は Click を O に変更してください。
	Private Sub Size_yTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_yTxt.Enter
		EventGotFocus(Size_yTxt, 2)
	End Sub
    Private Sub Size_yTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Size_yTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        EventKeyPress(KeyAscii)

        OkBtn.Enabled = True

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

	''' <summary>
	''' Same guard as the other combos, applied to Station_type.
	''' </summary>
	Private Sub Station_typeCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Station_typeCmb.SelectedIndexChanged
		If IgnoreEvent = True Then
			Exit Sub
		End If
		OkBtn.Enabled = True
	End Sub
	
	''' <summary>
	''' Same guard applied to Sub_Use. An index of -1 set during loading is ignored as well.
	''' </summary>
	Private Sub Sub_UseCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Sub_UseCmb.SelectedIndexChanged
		If IgnoreEvent = True Then
			Exit Sub
		End If
		OkBtn.Enabled = True
	End Sub
	
	''' <summary>
	''' Whole-number field with 3 and 0. ChkProc still requires 100 through 999 at save time,
	''' because input formatting alone does not enforce that range.
	''' </summary>
	Private Sub TnoTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TnoTxt.TextChanged
		
		Input2Num(TnoTxt, 3, 0, 0)
		
	End Sub
	
	'UPGRADE_WARNING: イベント TnoTxt.Enter の優先順位の設定がサポートされなくなりました。クリックイベントを処理する場合は Click を O に変更してください。
	Private Sub TnoTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TnoTxt.Enter
		EventGotFocus(TnoTxt, 2)
	End Sub
	''' <summary>
	''' Same key filtering as the other text boxes. Typing here is the usual way OK gets enabled
	''' when the record is edited.
	''' </summary>
	Private Sub TnoTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TnoTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        EventKeyPress(KeyAscii)

        OkBtn.Enabled = True

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

End Class
