' Form start-up for the main window: loads VelrorenRc.dll, reads connection, unit and folder
' settings from the registry, and reads one section of bin\FL_VELROREN.ini into shared tables
' before the database check decides which controls to enable. Control flows from MainForm_Load to
' InitProc, then GetIniFileInf, which calls DivideIniFileData for each key it wants. The order
' matters because GetIniFileInf builds its path from ASISRootDir, which InitProc sets first, and
' the window position comes from the INI. E_Del_Click deletes the record selected on the active
' tab.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
#Region "Windows フォーム デザイナで生成されたコード "
	
#End Region
	
	''' <summary>
	''' Load handler that ends the whole process with End when the DLL is missing or InitProc fails,
	''' so later steps can assume both succeeded.
	''' </summary>
	Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim WkStr As String
		Dim RtnCode As Boolean
		
		' The same flag is raised while the four search combos get their first selection, so a
		' Load arriving during that setting does nothing.
		If DBToGamenSettingNow = True Then
			Exit Sub
		End If
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		gs_FormFloat(Me)
		TouchedFlg = False
		FormLoadFlg = True
		
		' hLib is shared form state; a zero handle means the library could not be loaded, and End
		' then stops the process with no further start-up.
		hLib = LoadLibrary("VelrorenRc.dll")
		If hLib = 0 Then
			MsgBox("[VelrorenRc.dll] was not found." & vbCrLf & "This dll must be exist in the same folder as EXE, or system path.", MsgBoxStyle.Critical, Me.Text)
			End
		End If
		
		GetResources()
		SSTab1.TabPages.Item(0).Text = TAB0_CAPTION
		SSTab1.TabPages.Item(1).Text = TAB1_CAPTION
		
		NL = vbLf
		
		E_Add.Enabled = False
		E_Chg.Enabled = False
		E_Del.Enabled = False
		F_PrintPrev.Enabled = False
		F_PrintOut.Enabled = False
		
		' Toolbar buttons 2, 3, 4 and 6 follow the Add, Change, Delete and Print Out menu items;
		' Print Preview has no toolbar button updated here.
		Toolbar1.Buttons.Item(2).Enabled = E_Add.Enabled
		Toolbar1.Buttons.Item(3).Enabled = E_Chg.Enabled
		Toolbar1.Buttons.Item(4).Enabled = E_Del.Enabled
		Toolbar1.Buttons.Item(6).Enabled = F_PrintOut.Enabled
		
		' InitProc returns an Object; with Option Strict Off it is converted to Boolean, and False
		' ends the program.
		RtnCode = InitProc
		
		If RtnCode = False Then
			End
		End If
		
		' The INI stores the window position in twips, so it is converted to pixels; this must
		' come after InitProc, which reads those values.
		Me.Top = VB6.TwipsToPixelsY(MainWindowPosY)
		Me.Left = VB6.TwipsToPixelsX(MainWindowPosX)
		
		' 100 is the same mode that is passed to SetUpControls and GetModeStr and restored after a
		' delete.
		EditMode = 100
		KanrenBtn.Enabled = False
		SituationBtn.Enabled = True
		OkBtn.Enabled = False
		CancelBtn.Enabled = False
		ApplyBtn.Enabled = False
		
		SetGamenItemsByIniFile()
		
		OutputDestination = 0 'OutputDestination = Screen
		
		SelectTnmk = ""
		SelectDnmk = ""
		
		' Only when the database check passes are editing, grids and search combos prepared;
		' otherwise the menus are cut back and FormLoadFlg is cleared.
		RtnCode = ChkDBStartUp
		
		If RtnCode = True Then
			' Add follows UserCanAddFlg, which GetIniFileInf clears when UnsupportFUNC lists PADD;
			' Change and Delete stay off until a row is chosen elsewhere.
			E_Add.Enabled = UserCanAddFlg
			E_Chg.Enabled = False
			E_Del.Enabled = False
			F_PrintPrev.Enabled = False
			F_PrintOut.Enabled = False
			
			Toolbar1.Buttons.Item(2).Enabled = E_Add.Enabled
			Toolbar1.Buttons.Item(3).Enabled = E_Chg.Enabled
			Toolbar1.Buttons.Item(4).Enabled = E_Del.Enabled
			Toolbar1.Buttons.Item(6).Enabled = F_PrintOut.Enabled
			
			EditMode = 100
			
			CreSeaCmbs()
			
			SetUpPNHGrid()
			
			SetUpDIFGrid()
			
			DBToGamenSettingNow = True
			PNHSeaShapeCmb.SelectedIndex = 0
			PNHSeaRangeCmb.SelectedIndex = 0
			DIFSeaShapeCmb.SelectedIndex = 0
			DIFSeaRangeCmb.SelectedIndex = 0
			DBToGamenSettingNow = False
			
			SetUpControls(Me, EditMode)
			
			LblPNHtnmk.Visible = True
			TxtPNHtnmk.Visible = False
			LblDIFdnmk.Visible = True
			TxtDIFdnmk.Visible = False
			
			ModeLbl.Text = GetModeStr(EditMode)
		Else
			DoMenuStatusOnlyEnd()
			FormLoadFlg = False
		End If
		
		' Runs on both branches, including after a failed database check.
		CrePNHGrid()
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		
	End Sub
	
	''' <summary>
	''' Only a failed GetIniFileInf can make this return False; the registry reads are not checked.
	''' </summary>
	Function InitProc() As Object
		
		Dim BufferString As String
		Dim keystr As String
		Dim Param As String
		Dim data As String
		Dim UserId As String
		Dim SQLPassword As String
		Dim ReadResult As Short
		
		InitProc = True
		gl_fromproc = "VELROREN01"
		WriteDebugFile("自プロセス = ", gl_fromproc)
		
		'USER ID
		BRIREVANRegQueryValueEx("COMMON", "SystemInformation", "SQLUserName", UserId)
		BRIREVANRegQueryValueEx("COMMON", "SystemInformation", "SQLUserPassword", SQLPassword)
		' The user name and password come straight from the registry into SqlConnect.
		SqlConnect = "UID=" & UserId & ";PWD=" & SQLPassword
		WriteDebugFile("USER ID = ", UserId)
		
		'単位取得
		'Unit
		BRIREVANRegQueryValueEx("COMMON", "SystemInformation", "MeasureUnit", data)
		' Only the first six characters after trimming are compared, so "metric" followed by
		' anything counts as metric. Each metric RSZX value is 25.4 times the other branch's: 0.5
		' becomes 12.7 and 6 becomes 152.4, matching SpPara of 1 against 25.4.
		If VB.Left(VB.Trim(data), Len("metric")) = "metric" Then
			gl_keta = 2
			RSZX_A_L_VALUE = 12.7
			RSZX_B_G_VALUE = 31.75
			RSZX_C_H_VALUE = 50.8
			RSZX_D_I_VALUE = 88.9
			RSZX_E_J_VALUE = 114.3
			RSZX_F_K_VALUE = 152.4
			RSZX_M_VALUE = -1
			SpPara = 1
			
		Else
			gl_keta = 3
			RSZX_A_L_VALUE = 0.5
			RSZX_B_G_VALUE = 1.25
			RSZX_C_H_VALUE = 2
			RSZX_D_I_VALUE = 3.5
			RSZX_E_J_VALUE = 4.5
			RSZX_F_K_VALUE = 6
			RSZX_M_VALUE = 999.999
			SpPara = 25.4
		End If
		WriteDebugFile("使用単位 = ", data)
		
		BRIREVANRegQueryValueEx("COMMON", "SystemInformation", "ASISSystemRoot", data)
		' Makes sure the root ends in a backslash so "bin\FL_VELROREN.ini" can be appended
		' directly, e.g. "C:\X" becomes "C:\X\".
		If VB.Right(VB.Trim(data), 1) <> "\" Then
			ASISRootDir = VB.Trim(data) & "\"
		Else
			ASISRootDir = data
		End If
		WriteDebugFile("ＡＳＩＳシステムルートディレクトリー = ", ASISRootDir)
		
		BRIREVANRegQueryValueEx("COMMON", "SystemInformation", "Language", data)
		Language = data
		WriteDebugFile("ＡＳＩＳシステムルートディレクトリー = ", Language)
		
		' GetIniFileInf returns True or False as an Object; True becomes -1 as a Short, and only 0
		' counts as failure here.
		ReadResult = GetIniFileInf(gl_fromproc)
		If ReadResult = False Then
			InitProc = False
		End If
		
	End Function
	
	''' <summary>
	''' Returns False when a runtime error reaches gcw_err, or when the connection handle cannot be
	''' allocated or the connect fails: each shows a message first and leaves the outputs unchanged.
	''' </summary>
	Function GetDataBaseInfo(ByRef i_dbname As String, ByRef o_connect_string As String, ByRef o_db_name As String) As Boolean
		
		Dim rc As Short
		Dim henv As Integer
		Dim hdbc As Integer
		
		'DBへの接続
		
		On Error GoTo gcw_err
		
		'エラー時の戻り値初期化
		GetDataBaseInfo = True
		
		'環境ハンドルを割り当て。
		If SQLAllocEnv(henv) <> SQL_SUCCESS Then
			MsgBox("Unable to allocate memory for ODBC operations. You may not be able", MsgBoxStyle.OKOnly)
		End If
		
		'コネクト文字列。DBは固定で SQLUSR
		Dim connectString As New VB6.FixedLengthString(101)
		' The fixed-length string keeps Value at 101 characters, so a longer DSN name is cut off
		' and the length passed to SQLDriverConnect is always 101.
		connectString.Value = "DSN=" & i_dbname & ";UID=" & "SQLUSR"
		
		'コネクション文字列の出力バッファ
		Dim outstring As String
		outstring = New String(vbNullChar, 255)
		
		'コネクションハンドルを割り当て。
		If SQLAllocConnect(henv, hdbc) <> SQL_SUCCESS Then
			MsgBox("Unable to allocate a Handle for ODBC connection. ", MsgBoxStyle.OKOnly)
			GetDataBaseInfo = False
			rc = SQLFreeEnv(henv)
		Else
			Dim outstrlen As Short
			'DBのオープン
			rc = SQLDriverConnect(hdbc, Me.Handle.ToInt32, connectString.Value, Len(connectString.Value), outstring, Len(outstring), outstrlen, 1)
			' SQL_ERROR, -2 (invalid handle) and 100 (no data) count as failure; any other code,
			' including success with info, is treated as connected.
			If rc = SQL_ERROR Or rc = -2 Or rc = 100 Then
				MsgBox("Unable to connect to a data source. ", MsgBoxStyle.OKOnly)
				GetDataBaseInfo = False
				rc = SQLFreeConnect(hdbc)
				rc = SQLFreeEnv(henv)
			Else
				'不要ハンドル開放
				If henv Then
					If hdbc Then
						rc = SQLDisconnect(hdbc)
						rc = SQLFreeConnect(hdbc)
					End If
					rc = SQLFreeEnv(henv)
				End If
				
				Dim outstrlen2, temp As Short
				Dim temps As String
				
				'outstringは参照前半が4バイト欠落している。
				'１：１ファイル(.mdb)について接続  " DSN=... ; DBQ=C:\    ;Uid='...
				'２：統合DB         について接続  " DSN=... ; Server=... ; Uid='...
				outstrlen2 = Len(outstring)
				
				' The value after "DBQ=" up to the next ";" becomes the database name. For
				' "DSN=a;DBQ=C:\d\x.mdb;UID=u", "DBQ=" is at 7, Right keeps the text after those
				' four characters, and o_db_name is "C:\d\x.mdb". A server connection has no DBQ,
				' so the outputs stay unchanged and the result stays True.
				temp = InStr(outstring, "DBQ=")
				If temp > 0 And outstrlen2 > 0 And outstrlen2 > temp Then
					'" C:\    ,;Uid='... に差し替え
					temps = VB.Right(outstring, outstrlen2 - temp - 3)
					'" ,;Uid='... より " Uid=...の位置
					temp = InStr(temps, ";")
					' o_connect_string receives the input connect string, not the driver's output.
					If temp <> 0 Then
						'接続文字列
						o_connect_string = connectString.Value
						'データベースネーム
						o_db_name = VB.Left(temps, temp - 1)
					End If
				End If
			End If
		End If
gcw_exit: 
		Exit Function
		
' Any runtime error lands here, so the result is False and the message names ConnectDatabase.
gcw_err: 
		GetDataBaseInfo = False
		MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Routine: ConnectDatabase")
		Resume gcw_exit
	End Function
	
	''' <summary>
	''' Reads every setting from the section named i_proc in bin\FL_VELROREN.ini under ASISRootDir.
	''' Returns False only when that section is missing or empty.
	''' </summary>
	Function GetIniFileInf(ByRef i_proc As String) As Object
		
		Dim item_cnt As Short
		' The 5120-character buffer holds the whole section, which GetPrivateProfileSection
		' returns as key=value entries separated by null characters.
		Dim wk_IniFileData As New VB6.FixedLengthString(5120)
		Dim wk_item_cnt1, i As Short
		Dim wk_IniFile, wk_IniFileData1, wk_IniFileData2 As String
		Dim item(10) As String
		Dim wk_item_cnt2 As Short
		
		GetIniFileInf = True
		
		wk_IniFile = ASISRootDir & "bin\FL_VELROREN.ini"
		wk_IniFileData.Value = ""
		
		wk_item_cnt1 = GetPrivateProfileSection(i_proc, wk_IniFileData.Value, 5120, wk_IniFile)
		
		' Zero characters read means the section is missing or empty; message 31003 gets the INI
		' path as its one argument.
		If wk_item_cnt1 = 0 Then
			ErrArgCnt = 1
			ErrArgTbl(0) = wk_IniFile
			ErrMsgString = GetErrMsg(31003, ErrLevel, ErrArgCnt, ErrArgTbl)
			MsgBox(ErrMsgString)
			GetIniFileInf = False
			Exit Function
		End If
		
		'メイン画面座標を取得する
		DivideIniFileData(wk_IniFileData.Value, "MainWindowPos", item_cnt, item)
		' item(1) and item(2) are the first two comma-separated fields of the MainWindowPos entry.
		MainWindowPosX = MyVal(item(1))
		MainWindowPosY = MyVal(item(2))
		WriteDebugFile("MainWindowPos = ", item(1) & "," & item(2))
		
		'シェイプＸコントロール項目の取得
		wk_IniFileData1 = wk_IniFileData.Value
		wk_IniFileData2 = "Shapex"
		
		wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
		ShapexTblCnt = 0
		
		' Each pass parses one occurrence, then drops the text up to the end of that tag so the
		' next InStr finds the next occurrence. Tags match as substrings, and the counter rises
		' before storing, so the tables fill from index 1.
		Do While wk_item_cnt1 > 0
			DivideIniFileData(wk_IniFileData1, wk_IniFileData2, item_cnt, item)
			' The Mid length is never shorter than what remains, so this just keeps the rest of
			' the text.
			wk_IniFileData1 = Mid(wk_IniFileData1, wk_item_cnt1 + Len(wk_IniFileData2), Len(wk_IniFileData1) - Len(wk_IniFileData2))
			wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
			ShapexTblCnt = ShapexTblCnt + 1
			ShapexTbl(ShapexTblCnt).key = item(1)
			ShapexTbl(ShapexTblCnt).Data = item(2)
			WriteDebugFile("Shapex = ", item(1) & "," & item(2))
		Loop 
		
		'Arrayコントロール項目の取得
		wk_IniFileData1 = wk_IniFileData.Value
		wk_IniFileData2 = "Airbswx"
		
		wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
		AirbswxTblCnt = 0
		
		Do While wk_item_cnt1 > 0
			DivideIniFileData(wk_IniFileData1, wk_IniFileData2, item_cnt, item)
			wk_IniFileData1 = Mid(wk_IniFileData1, wk_item_cnt1 + Len(wk_IniFileData2), Len(wk_IniFileData1) - Len(wk_IniFileData2))
			wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
			AirbswxTblCnt = AirbswxTblCnt + 1
			AirbswxTbl(AirbswxTblCnt).key = item(1)
			AirbswxTbl(AirbswxTblCnt).Data = item(2)
			WriteDebugFile("Airbswx = ", item(1) & "," & item(2))
		Loop 
		
		'Enableコントロール項目の取得
		wk_IniFileData1 = wk_IniFileData.Value
		wk_IniFileData2 = "Ectlswx"
		
		wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
		EctlswxTblCnt = 0
		
		Do While wk_item_cnt1 > 0
			DivideIniFileData(wk_IniFileData1, wk_IniFileData2, item_cnt, item)
			wk_IniFileData1 = Mid(wk_IniFileData1, wk_item_cnt1 + Len(wk_IniFileData2), Len(wk_IniFileData1) - Len(wk_IniFileData2))
			wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
			
			EctlswxTblCnt = EctlswxTblCnt + 1
			EctlswxTbl(EctlswxTblCnt).key = item(1)
			EctlswxTbl(EctlswxTblCnt).Data = item(2)
			WriteDebugFile("Ectlswx = ", item(1) & "," & item(2))
		Loop 
		
		'Listコントロール項目の取得
		wk_IniFileData1 = wk_IniFileData.Value
		wk_IniFileData2 = "Usesx"
		
		wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
		UsesxTblCnt = 0
		
		Do While wk_item_cnt1 > 0
			DivideIniFileData(wk_IniFileData1, wk_IniFileData2, item_cnt, item)
			wk_IniFileData1 = Mid(wk_IniFileData1, wk_item_cnt1 + Len(wk_IniFileData2), Len(wk_IniFileData1) - Len(wk_IniFileData2))
			wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
			
			UsesxTblCnt = UsesxTblCnt + 1
			UsesxTbl(UsesxTblCnt).key = item(1)
			UsesxTbl(UsesxTblCnt).Data = item(2)
			WriteDebugFile("Usesx = ", item(1) & "," & item(2))
		Loop 
		
		'選択値コンボボックスの選択肢項目の取得
		wk_IniFileData1 = wk_IniFileData.Value
		wk_IniFileData2 = "Rszx"
		
		wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
		RszxTblCnt = 0
		
		Do While wk_item_cnt1 > 0
			DivideIniFileData(wk_IniFileData1, wk_IniFileData2, item_cnt, item)
			wk_IniFileData1 = Mid(wk_IniFileData1, wk_item_cnt1 + Len(wk_IniFileData2), Len(wk_IniFileData1) - Len(wk_IniFileData2))
			wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
			
			RszxTblCnt = RszxTblCnt + 1
			RszxTbl(RszxTblCnt).key = item(1)
			RszxTbl(RszxTblCnt).Data = item(2)
			WriteDebugFile("Rszx = ", item(1) & "," & item(2))
		Loop 
		
		'シェードビットコンボボックスの選択肢項目の取得
		For wk_item_cnt1 = 1 To 16
			For i = 0 To 10
				ShasbcdxTbl(wk_item_cnt1, i) = ""
			Next 
		Next 
		
		For wk_item_cnt1 = 1 To 16
			wk_IniFileData1 = wk_IniFileData.Value
			' The tags are Shasbcdx01 through Shasbcdx16; within each, item(1) picks the column,
			' so an entry whose first field is 3 fills ShasbcdxTbl(n, 3).
			wk_IniFileData2 = "Shasbcdx" & VB6.Format(wk_item_cnt1, "00")
			
			wk_item_cnt2 = InStr(1, wk_IniFileData1, wk_IniFileData2)
			
			Do While wk_item_cnt2 > 0
				DivideIniFileData(wk_IniFileData1, wk_IniFileData2, item_cnt, item)
				wk_IniFileData1 = Mid(wk_IniFileData1, wk_item_cnt2 + Len(wk_IniFileData2), Len(wk_IniFileData1) - Len(wk_IniFileData2))
				wk_item_cnt2 = InStr(1, wk_IniFileData1, wk_IniFileData2)
				
				i = MyVal(item(1))
				ShasbcdxTbl(wk_item_cnt1, i) = item(2)
				WriteDebugFile("Shasbcdx" & VB6.Format(wk_item_cnt1, "00") & " = ", item(1) & "," & item(2))
			Loop 
		Next 
		
		'キーコンボ項目の取得
		wk_IniFileData1 = wk_IniFileData.Value
		wk_IniFileData2 = "Kidx"
		
		wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
		KidxTblCnt = 0
		
		Do While wk_item_cnt1 > 0
			DivideIniFileData(wk_IniFileData1, wk_IniFileData2, item_cnt, item)
			wk_IniFileData1 = Mid(wk_IniFileData1, wk_item_cnt1 + Len(wk_IniFileData2), Len(wk_IniFileData1) - Len(wk_IniFileData2))
			wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
			
			KidxTblCnt = KidxTblCnt + 1
			KidxTbl(KidxTblCnt).key = item(1)
			KidxTbl(KidxTblCnt).Data = item(2)
			WriteDebugFile("Kidx = ", item(1) & "," & item(2))
		Loop 
		
		''Ysgx
		wk_IniFileData1 = wk_IniFileData.Value
		wk_IniFileData2 = "YsgxCmb"
		
		wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
		YsgxCmbTblCnt = 0
		
		Do While wk_item_cnt1 > 0
			DivideIniFileData(wk_IniFileData1, wk_IniFileData2, item_cnt, item)
			wk_IniFileData1 = Mid(wk_IniFileData1, wk_item_cnt1 + Len(wk_IniFileData2), Len(wk_IniFileData1) - Len(wk_IniFileData2))
			wk_item_cnt1 = InStr(1, wk_IniFileData1, wk_IniFileData2)
			
			YsgxCmbTblCnt = YsgxCmbTblCnt + 1
			YsgxCmbTbl(YsgxCmbTblCnt).key = item(1)
			YsgxCmbTbl(YsgxCmbTblCnt).Data = item(2)
			WriteDebugFile("Ysgx = ", item(1) & "," & item(2))
		Loop 
		
		'Ypnhgrid
		wk_IniFileData1 = wk_IniFileData.Value
		wk_item_cnt2 = 0
		
		' Tags have no zero padding (PNHGridCol0 to PNHGridCol20), and every lookup searches the
		' whole section. A width changes only when its key is found; otherwise the earlier value
		' stays.
		For wk_item_cnt1 = 0 To 20
			wk_IniFileData2 = "PNHGridCol" & wk_item_cnt1
			DivideIniFileData(wk_IniFileData1, wk_IniFileData2, item_cnt, item)
			If item_cnt > 0 Then
				PHGridColWidth(wk_item_cnt1) = MyVal(item(1))
			End If
		Next 
		
		'Ydaiifgrid
		wk_IniFileData1 = wk_IniFileData.Value
		wk_item_cnt2 = 0
		For wk_item_cnt1 = 0 To 8
			wk_IniFileData2 = "DieGridCol" & wk_item_cnt1
			DivideIniFileData(wk_IniFileData1, wk_IniFileData2, item_cnt, item)
			If item_cnt > 0 Then
				DieGridColWidth(wk_item_cnt1) = MyVal(item(1))
			End If
		Next 
		
		'伏図以外の画面機能設定（無し）を取得する
		DivideIniFileData(wk_IniFileData.Value, "UnsupportFUNC", item_cnt, item)
		' All four rights start allowed, and each known code in UnsupportFUNC turns one off.
		' Unknown codes are ignored, and a missing key leaves item_cnt at 0, so everything stays
		' allowed.
		UserCanAddFlg = True
		UserCanChgFlg = True
		UserCanDelFlg = True
		UserCanPrtFlg = True
		For i = 1 To item_cnt
			Select Case Trim(item(i))
				Case "PADD"
					UserCanAddFlg = False
				Case "PCHG"
					UserCanChgFlg = False
				Case "PDEL"
					UserCanDelFlg = False
				Case "PPRT"
					UserCanPrtFlg = False
			End Select
			If Trim(item(i)) <> "" Then
				WriteDebugFile("UnsupportFUNC = ", item(i))
			End If
		Next 
		
	End Function
	
	''' <summary>
	''' Splits the text that PickUpItems returns for i_obj into o_item(1..n), first turning null
	''' characters into commas. Slots above o_item_cnt keep earlier values, so callers must go by
	''' the count.
	''' </summary>
	Sub DivideIniFileData(ByRef i_data As String, ByRef i_obj As String, ByRef o_item_cnt As Short, ByRef o_item() As String)
		
		Dim wk_item_cnt1, wk_item_cnt2 As Short
		Dim wk_IniFileData1, wk_IniFileData2, wk_IniFileData3 As String
		
		wk_item_cnt1 = InStr(1, i_data, i_obj)
		
		If wk_item_cnt1 = 0 Then
			o_item_cnt = 0
			Exit Sub
		Else
			wk_IniFileData1 = PickUpItems(i_data, i_obj)
			
			wk_IniFileData2 = Replace(Trim(wk_IniFileData1), Chr(0), ",")
			wk_item_cnt2 = InStr(1, wk_IniFileData2, ",")
			
			' With no comma, the whole trimmed text is the single item.
			If wk_item_cnt2 = 0 Then
				o_item_cnt = 1
				o_item(o_item_cnt) = wk_IniFileData2
			Else
				o_item_cnt = 0
				wk_item_cnt1 = 1
				
				Dim iLen As Short = wk_item_cnt2 - 1
				' For "a,b,c": comma at 2 gives item(1)="a" and leaves "b,c", then item(2)="b"
				' leaves "c", and the tail after the loop becomes item(3), so the count is 3.
				' Empty fields such as "a,,b" give empty items.
				While wk_item_cnt2 > 0
					o_item_cnt = o_item_cnt + 1
					iLen = wk_item_cnt2 - 1
					o_item(o_item_cnt) = Mid(wk_IniFileData2, 1, iLen)
					wk_item_cnt1 = wk_item_cnt2 + 1
					wk_IniFileData2 = Mid(wk_IniFileData2, wk_item_cnt1, Len(wk_IniFileData2) - Len(","))
					wk_item_cnt2 = InStr(1, wk_IniFileData2, ",")
				End While
				
				o_item_cnt = o_item_cnt + 1
				o_item(o_item_cnt) = wk_IniFileData2
			End If
		End If
	End Sub
	''' <summary>
	''' Tab 0 deletes the punch record named by SelectTnmk and any other tab the Daiif record named
	''' by SelectDnmk. A failed punch delete returns before EditMode is reset, while the Daiif
	''' result does not change the flow.
	''' </summary>
	Public Sub E_Del_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles E_Del.Click
		Dim RtnCode As Boolean
		' Errors raised during either delete are skipped, so execution continues with the next
		' statement.
		On Error Resume Next
		If SSTab1.SelectedIndex = 0 Then
			RtnCode = DelPunch(SelectTnmk)
			If RtnCode = False Then
				Exit Sub
			End If
		Else
			RtnCode = DelDaiif(SelectDnmk)
			If RtnCode = False Then
			End If
		End If
		EditMode = 100
	End Sub
	
End Class
