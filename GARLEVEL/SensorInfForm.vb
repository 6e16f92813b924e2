' Loads the size and position rows for one machine from TB_TK_SENSOR_INF into a 1-based array,
' shows one row per tab, and copies text box edits back into that array as they are typed. Loading
' runs GetTK_SENSOR_INF, then CreTabStrip, then DspCurSensorFrmData for the selected tab. The
' tab's Index is used directly as the array subscript, so tab n must match row n in Sensor_number
' order. Clicking OK runs ChkProc, then UpdateTB_TK_SENSOR_INF with EditMode and SelectMcnk. That
' update walks the same Sensor_number order to write the array rows back, or it deletes the rows,
' depending on the mode.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class SensorInfForm
	Inherits System.Windows.Forms.Form
	'
	' *** ｾﾝｻ情報設定 ***
	'
	'
	'テーブル$TB_TK_SENSOR_INFそのままのレイアウトの配列
	Private TB_TK_SENSOR_INFTbl() As TK_SENSOR_INFType
	'テーブル$TB_TK_SENSOR_INFの行数
	Private TB_TK_SENSOR_INFTblCnt As Short

	'ｾﾝｻ情報の1行分
	Private Structure TK_SENSOR_INFType
		Dim Size_x As Single
		Dim Size_y As Single
		Dim Position_x As Single
		Dim Position_y As Single
	End Structure

	Private Sub CancelBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelBtn.Click
		Me.Close()
	End Sub

	Private Sub SensorInfForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim ret As Boolean
		
		With Me 
			' Centres the form on the primary screen by halving the leftover height. For example,
			' a 1024-pixel screen and a 400-pixel form give a Top of 312. The twip round trip
			' leaves that value unchanged.
			.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2)
			.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2)
		End With
		
		'使用している言語に合わせたフォントに設定
		SetUpControls(Me, EditMode)
		
		'OKﾎﾞﾀﾝを使用不可に設定
		Me.OkBtn.Enabled = False
		
		'現在登録されているｾﾝｻの情報を取得
		ret = GetTK_SENSOR_INF(SelectMcnk)
		' If loading fails, no tabs are built and the boxes keep their designer contents, but the
		' captions are still set below.
		If ret = False Then
		Else
			'Crt作成に失敗してもプログラムが落ちないようにする
			Try
				' Any exception from building the tabs or showing the first row is swallowed, so
				' the form still opens even if it is empty.
				CreTabStrip()
				
				'最初のﾀﾌﾞｸﾘｯｸと同じｲﾍﾞﾝﾄを発生させる
				DspCurSensorFrmData((TabStrip1.SelectedItem.Index))
			Catch ex As Exception
			End Try
		End If
		
		SetCaptions()
	End Sub
	
	Private Sub OkBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OkBtn.Click
		Dim ret As Boolean
		
		ret = ChkProc()
		If ret = False Then
			Exit Sub
		End If
		
		ret = UpdateTB_TK_SENSOR_INF(EditMode, SelectMcnk)
		If ret = False Then
			Exit Sub
		End If
		
		Me.Close()
	End Sub
	
	Private Sub Position_xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Position_xTxt.TextChanged
		'ｵﾘｼﾞﾅﾙの数値入力関数を使用
		'入力文字列の数値かどうか調べる
		Input2Num(Position_xTxt, 4, gl_keta, 0)
		
		'ｾﾝｻ設定位置ｘ座標の変換
		'入力文字列を位置(X)の変数に読み込む
		If TabStrip1.SelectedItem Is Nothing Then Exit Sub
		' Input2Num runs before the tab check, so input is validated even when no tab exists yet.
		' Filling the boxes in DspCurSensorFrmData also fires this handler, which copies the
		' formatted value back into the same row.
		TB_TK_SENSOR_INFTbl(TabStrip1.SelectedItem.Index).Position_x = CSng(MyVal((Position_xTxt.Text)))
	End Sub
	Private Sub Position_xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Position_xTxt.Enter
		EventGotFocus(Position_xTxt, 2)
	End Sub
	Private Sub Position_xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Position_xTxt.KeyPress
		' EventKeyPress may rewrite or zero the key code. A zero suppresses the key, yet OK is
		' enabled for any key press, even a rejected one.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		EventKeyPress(KeyAscii)
		'キー入力があったのでOKﾎﾞﾀﾝを使用可に設定
		OkBtn.Enabled = True
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub Position_yTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Position_yTxt.TextChanged
		'ｵﾘｼﾞﾅﾙの数値入力関数を使用
		'入力文字列の数値かどうか調べる
		Input2Num(Position_yTxt, 4, gl_keta, 0)
		
		'ｾﾝｻ設定位置ｙ座標の変換
		'入力文字列を位置(Y)の変数に読み込む
		If TabStrip1.SelectedItem Is Nothing Then Exit Sub
		' Same pattern as position X: the Y box text is converted with MyVal and CSng into the
		' selected row.
		TB_TK_SENSOR_INFTbl(TabStrip1.SelectedItem.Index).Position_y = CSng(MyVal((Position_yTxt.Text)))
	End Sub
	Private Sub Position_yTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Position_yTxt.Enter
		EventGotFocus(Position_yTxt, 2)
	End Sub
	Private Sub Position_yTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Position_yTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		EventKeyPress(KeyAscii)
		'キー入力があったのでOKﾎﾞﾀﾝを使用可に設定
		OkBtn.Enabled = True
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub Size_xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_xTxt.TextChanged
		'ｾﾝｻｻｲｽﾞの数字かどうかの入力チェック
		'入力文字列の数値かどうか調べる
		Input2Num(Size_xTxt, 4, gl_keta, 0)
		
		'入力文字列をサイズ(X)の変数に読み込む
		If TabStrip1.SelectedItem Is Nothing Then Exit Sub
		' Edits live only in the array until OK is clicked, so switching tabs loses nothing
		' already typed.
		TB_TK_SENSOR_INFTbl(TabStrip1.SelectedItem.Index).Size_x = CSng(MyVal((Size_xTxt.Text)))
	End Sub
	Private Sub Size_xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_xTxt.Enter
		EventGotFocus(Size_xTxt, 2)
	End Sub
	Private Sub Size_xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Size_xTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		EventKeyPress(KeyAscii)
		'キー入力があったのでOKﾎﾞﾀﾝを使用可に設定
		OkBtn.Enabled = True
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub Size_yTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_yTxt.TextChanged
		'入力文字列の数値かどうか調べる
		Input2Num(Size_yTxt, 4, gl_keta, 0)
		
		'入力文字列をサイズ(Y)の変数に読み込む
		If TabStrip1.SelectedItem Is Nothing Then Exit Sub
		TB_TK_SENSOR_INFTbl(TabStrip1.SelectedItem.Index).Size_y = CSng(MyVal((Size_yTxt.Text)))
	End Sub
	Private Sub Size_yTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_yTxt.Enter
		EventGotFocus(Size_yTxt, 2)
	End Sub
	Private Sub Size_yTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Size_yTxt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		EventKeyPress(KeyAscii)
		'キー入力があったのでOKﾎﾞﾀﾝを使用可に設定
		OkBtn.Enabled = True
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TabStrip1_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TabStrip1.ClickEvent
		' Focus moves to Cancel before the boxes are refilled from the newly selected row.
		MySetFocus(CancelBtn)
		DspCurSensorFrmData((TabStrip1.SelectedItem.Index))
	End Sub
	
	'======================================================================
	'機能    :言語に合ったキャプションを設定する
	'履歴    :2001/06/07 1.00
	'======================================================================
	Sub SetCaptions()
		' The font names come from resource strings 10000 and 10001 before the captions are
		' loaded.
		Call SetUpFontName(Me, _
			MyLoadResString(hLib, 10000), _
			MyLoadResString(hLib, 10001))
		
		Me.Text = MyLoadResString(hLib, 2300)
		SizeFrm.Text = MyLoadResString(hLib, 2301)
		PositionFrm.Text = MyLoadResString(hLib, 2302)
		OkBtn.Text = MyLoadResString(hLib, 1)
		CancelBtn.Text = MyLoadResString(hLib, 2)
	End Sub
	
	'ｾﾝｻ情報設定(TB_TK_SENSOR_INF)の取得
	Public Function GetTK_SENSOR_INF(ByRef i_mcnk As String) As Boolean
		Dim TK_SENSOR_INFSql As RDO.rdoResultset
		On Error Resume Next
		
		'戻り値をTrueにする
		GetTK_SENSOR_INF = True
		
		' Single quotes in the machine name are doubled so the name is embedded literally. The
		' resultset is static and read-only, and ordering by Sensor_number fixes the row order
		' that tabs and updates rely on.
		TK_SENSOR_INFSql = MasinfDB.OpenResultset("select * from TB_TK_SENSOR_INF where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "' order by Sensor_number", RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		' Under On Error Resume Next, success is judged only by the first RDO error entry's return
		' code being 0 or 1.
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			' A count of zero shows message 32000 with no arguments.
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			'戻り値をFalseにする
			GetTK_SENSOR_INF = False
			Exit Function
		End If
		
		'取得した行数分、繰り返し処理を行う
		TB_TK_SENSOR_INFTblCnt = 0
		' Each row grows the array by one. For example, three rows leave the count at 3 and the
		' array bounds at 0 to 3. With no rows the count stays 0 and the array is left as it was.
		Do Until TK_SENSOR_INFSql.EOF = True
			'ﾃｰﾌﾞﾙの行数を＋１
			TB_TK_SENSOR_INFTblCnt = TB_TK_SENSOR_INFTblCnt + 1
			'構造体の配列数を増やす
			ReDim Preserve TB_TK_SENSOR_INFTbl(TB_TK_SENSOR_INFTblCnt)
			
			'ｻｲｽﾞ(x)のｾｯﾄ
			TB_TK_SENSOR_INFTbl(TB_TK_SENSOR_INFTblCnt).Size_x = TK_SENSOR_INFSql.rdoColumns("Size_x").Value
			'ｻｲｽﾞ(y)のｾｯﾄ
			TB_TK_SENSOR_INFTbl(TB_TK_SENSOR_INFTblCnt).Size_y = TK_SENSOR_INFSql.rdoColumns("Size_y").Value
			'位置(x)のｾｯﾄ
			TB_TK_SENSOR_INFTbl(TB_TK_SENSOR_INFTblCnt).Position_x = TK_SENSOR_INFSql.rdoColumns("Position_x").Value
			'位置(y)のｾｯﾄ
			TB_TK_SENSOR_INFTbl(TB_TK_SENSOR_INFTblCnt).Position_y = TK_SENSOR_INFSql.rdoColumns("Position_y").Value
			
			'次のレコードへ
			TK_SENSOR_INFSql.MoveNext()
		Loop 
		'RDO種類をクローズする
		TK_SENSOR_INFSql.Close()
		
		Exit Function
	End Function
	
	'センサフォームへ情報を設定する
	Public Sub DspCurSensorFrmData(ByVal i_cur_tab_idx As Short)
		
		' IgnoreEvent is raised while the four boxes are filled and lowered afterwards.
		IgnoreEvent = True
		'サイズ(X)のセット
		Size_xTxt.Text = DecimalFormat((TB_TK_SENSOR_INFTbl(i_cur_tab_idx).Size_x), 4.0#, gl_keta)
		'サイズ(y)のセット
		Size_yTxt.Text = DecimalFormat((TB_TK_SENSOR_INFTbl(i_cur_tab_idx).Size_y), 4.0#, gl_keta)
		'位置(x)のセット
		Position_xTxt.Text = DecimalFormat((TB_TK_SENSOR_INFTbl(i_cur_tab_idx).Position_x), 4.0#, gl_keta)
		'位置(y)のセット
		Position_yTxt.Text = DecimalFormat((TB_TK_SENSOR_INFTbl(i_cur_tab_idx).Position_y), 4.0#, gl_keta)
		IgnoreEvent = False
	End Sub
	
	'ｾﾝｻ情報設定(TB_TK_SENSOR_INF)の更新
	Public Function UpdateTB_TK_SENSOR_INF(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		On Error Resume Next
		
		Dim col_nam As String
		Dim cnt As Short
		Dim sql_text As String
		Dim tbl_nam As String
		Dim TK_SENSOR_INFSql As RDO.rdoResultset
		UpdateTB_TK_SENSOR_INF = False
		
		'  ＳＥＬＥＣＴ文作成処理
		'  共通するテーブル、項目名
		tbl_nam = "TB_TK_SENSOR_INF"
		col_nam = "Group_name"
		
		' Mode 200 opens the whole table without a filter and then changes nothing. Modes other
		' than 300 and 500 likewise change nothing and return True.
		If i_mode = 200 Then
			sql_text = "select * from " & tbl_nam
		Else
			sql_text = "select * from " & tbl_nam & " where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "' order by Sensor_number"
		End If
		' A dynamic, locking resultset is needed here because rows are edited or deleted through
		' it.
		TK_SENSOR_INFSql = MasinfDB.OpenResultset(sql_text, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
			'戻り値をFalseにする
			UpdateTB_TK_SENSOR_INF = False
			Exit Function
		End If
		' The error state is cleared so that the check after the loops sees only failures from
		' Edit, Update, Delete or MoveNext.
		Err.Clear()
		'テーブル更新（テーブルのALL保存)
		If i_mode = 200 Then
		ElseIf i_mode = 300 Then 
			'ﾚｺｰﾄﾞがある限りの処理(変更)
			For cnt = 1 To TB_TK_SENSOR_INFTblCnt
				' Array row cnt is written to whatever row the cursor is on. This pairing holds
				' only while the table still has the same rows, in the same Sensor_number order,
				' as when the form loaded.
				TK_SENSOR_INFSql.Edit()
				TK_SENSOR_INFSql.rdoColumns("Size_x").Value = TB_TK_SENSOR_INFTbl(cnt).Size_x
				TK_SENSOR_INFSql.rdoColumns("Size_y").Value = TB_TK_SENSOR_INFTbl(cnt).Size_y
				TK_SENSOR_INFSql.rdoColumns("Position_x").Value = TB_TK_SENSOR_INFTbl(cnt).Position_x
				TK_SENSOR_INFSql.rdoColumns("Position_y").Value = TB_TK_SENSOR_INFTbl(cnt).Position_y
				TK_SENSOR_INFSql.Update()
				' The loop stops at the first failed update, and that error is reported after the
				' loop.
				If Err.Number <> 0 Then Exit For
				TK_SENSOR_INFSql.MoveNext()
			Next cnt
		ElseIf i_mode = 500 Then 
			'ﾚｺｰﾄﾞがある限りの処理(削除)
			Do Until TK_SENSOR_INFSql.EOF = True
				' Mode 500 deletes every row for this machine, one at a time, stopping at the
				' first failure.
				TK_SENSOR_INFSql.Delete()
				If Err.Number <> 0 Then Exit Do
				TK_SENSOR_INFSql.MoveNext()
			Loop 
		End If
		' On failure the error text is shown, the resultset is closed, and the function keeps its
		' initial False.
		If Err.Number <> 0 Then
			MsgBox(Err.Description)
			TK_SENSOR_INFSql.Close()
			Exit Function
		End If
		'RDO.rdoResultsetオブジェクトをクローズ
		TK_SENSOR_INFSql.Close()
		
		'戻り値をTrueにする
		UpdateTB_TK_SENSOR_INF = True
	End Function
	
End Class
