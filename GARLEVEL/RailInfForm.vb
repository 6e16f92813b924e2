' Edits the per-rail ON/OFF flag and three pairs of X/Y sizes stored in TB_TK_RAIL_INF for the
' machine named in SelectMcnk. On load, GetTK_RAIL_INF copies that machine's rows, ordered by
' Rail_number, into an in-memory table that starts at position 1. The tab strip picks which entry
' DspCurSizeFrmData shows in the option buttons and six text boxes. The option and text-change
' handlers write straight back into the entry at the selected tab's Index, and OK stays disabled
' until a key press or an option change. OK calls UpdateTB_TK_RAIL_INF with EditMode, and the form
' closes only when that returns True.
Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class RailInfForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' One entry per TB_TK_RAIL_INF row; an On_Off value of 1 is shown as the On button, and any
	''' other value is shown as Off.
	''' </summary>
	Private Structure TK_RAIL_INFType
		Dim On_Off As Short
		Dim Size_x1 As Single
		Dim Size_y1 As Single
		Dim Size_x2 As Single
		Dim Size_y2 As Single
		Dim Size_x3 As Single
		Dim Size_y3 As Single
	End Structure
	''' <summary>
	''' Filled from position 1 upward, so position 0 is never used; position k holds the kth row in
	''' Rail_number order and is addressed by the selected tab's Index.
	''' </summary>
	Dim TB_TK_RAIL_INFTbl() As TK_RAIL_INFType
	''' <summary>
	''' Number of loaded rows, which is also the highest used position; mode 300 of
	''' UpdateTB_TK_RAIL_INF writes exactly this many rows.
	''' </summary>
	Dim TB_TK_RAIL_INFTblCnt As Short
	
	''' <summary>
	''' Shows entry i_cur_tab_idx, which must lie between 1 and TB_TK_RAIL_INFTblCnt or the array
	''' access raises.
	''' </summary>
	Public Sub DspCurSizeFrmData(ByVal i_cur_tab_idx As Short)
		
        ' Raising IgnoreEvent keeps the option handlers from treating this programmatic check as a
        ' user edit, which would set On_Off and enable OK. Filling the text boxes below still runs
        ' their TextChanged handlers, which store MyVal of the shown text back into this same
        ' entry.
        IgnoreEvent = True
        'UPGRADE_WARNING: オブジェクト TB_TK_RAIL_INFTbl() の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
        If TB_TK_RAIL_INFTbl(i_cur_tab_idx).On_Off = 1 Then
            OnOpt.Checked = True
        Else
            OffOpt.Checked = True
        End If
        Size_x1Txt.Text = DecimalFormat(TB_TK_RAIL_INFTbl(i_cur_tab_idx).Size_x1, 4, gl_keta)
        Size_y1Txt.Text = DecimalFormat(TB_TK_RAIL_INFTbl(i_cur_tab_idx).Size_y1, 4, gl_keta)
        Size_x2Txt.Text = DecimalFormat(TB_TK_RAIL_INFTbl(i_cur_tab_idx).Size_x2, 4, gl_keta)
        Size_y2Txt.Text = DecimalFormat(TB_TK_RAIL_INFTbl(i_cur_tab_idx).Size_y2, 4, gl_keta)
        Size_x3Txt.Text = DecimalFormat(TB_TK_RAIL_INFTbl(i_cur_tab_idx).Size_x3, 4, gl_keta)
        Size_y3Txt.Text = DecimalFormat(TB_TK_RAIL_INFTbl(i_cur_tab_idx).Size_y3, 4, gl_keta)
        ' Cleared only after all six boxes are filled, so no option change made while filling
        ' counts as an edit.
        IgnoreEvent = False
		
	End Sub
	
	''' <summary>
	''' Sets False only when the query reports an error; an empty result returns True with a count
	''' of 0 and leaves the array as it was.
	''' </summary>
	Public Function GetTK_RAIL_INF(ByRef i_mcnk As String) As Boolean
		On Error Resume Next
		Dim sql As String
		Dim wrk0_rs As RDO.rdoResultset
		
		GetTK_RAIL_INF = True
		
		' Trims the machine name and doubles each single quote so it fits inside the SQL literal,
		' e.g. A'B becomes 'A''B'. The ordering is what ties each row to a tab position.
		sql = "select * from TB_TK_RAIL_INF where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "'" & " order by Rail_number"
		
		wrk0_rs = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		' Return codes 0 and 1 count as success; any other code shows message 32000 and returns
		' False before the table is touched.
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			GetTK_RAIL_INF = False
			Exit Function
		End If
		
		' The count is raised before ReDim Preserve, so the first row lands at position 1; three
		' rows leave the array with bounds 0 to 3 and a count of 3.
		TB_TK_RAIL_INFTblCnt = 0
		Do Until wrk0_rs.EOF
			TB_TK_RAIL_INFTblCnt = TB_TK_RAIL_INFTblCnt + 1
			ReDim Preserve TB_TK_RAIL_INFTbl(TB_TK_RAIL_INFTblCnt)
			
			TB_TK_RAIL_INFTbl(TB_TK_RAIL_INFTblCnt).On_Off = wrk0_rs.rdoColumns("On_Off").Value
			TB_TK_RAIL_INFTbl(TB_TK_RAIL_INFTblCnt).Size_x1 = wrk0_rs.rdoColumns("Size_x1").Value
			TB_TK_RAIL_INFTbl(TB_TK_RAIL_INFTblCnt).Size_y1 = wrk0_rs.rdoColumns("Size_y1").Value
			TB_TK_RAIL_INFTbl(TB_TK_RAIL_INFTblCnt).Size_x2 = wrk0_rs.rdoColumns("Size_x2").Value
			TB_TK_RAIL_INFTbl(TB_TK_RAIL_INFTblCnt).Size_y2 = wrk0_rs.rdoColumns("Size_y2").Value
			TB_TK_RAIL_INFTbl(TB_TK_RAIL_INFTblCnt).Size_x3 = wrk0_rs.rdoColumns("Size_x3").Value
			TB_TK_RAIL_INFTbl(TB_TK_RAIL_INFTblCnt).Size_y3 = wrk0_rs.rdoColumns("Size_y3").Value
			
			wrk0_rs.MoveNext()
		Loop 
		wrk0_rs.Close()
		
	End Function
	
	''' <summary>
	''' Sets the font and the form, label, frame and button captions from strings in hLib; the
	''' option buttons and size boxes get no caption here.
	''' </summary>
	Public Sub SetCaptions()
		Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		Me.Text = MyLoadResString(hLib, 2100)
		Me.On_OffLbl.Text = MyLoadResString(hLib, 2101)
		Me.SizeFrm.Text = MyLoadResString(hLib, 2102)
		Me.OkBtn.Text = MyLoadResString(hLib, 1)
		Me.CancelBtn.Text = MyLoadResString(hLib, 2)
	End Sub
	
	''' <summary>
	''' Closes without calling UpdateTB_TK_RAIL_INF, so changes held in the table are not written to
	''' the database.
	''' </summary>
	Private Sub CancelBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelBtn.Click
		Me.Close()
	End Sub
	
	Private Sub RailInfForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim Ret As Boolean

        ' Centres the form on the primary screen by halving the free height and width in twips and
        ' converting back to pixels; a 400-pixel-high form on a 1080-pixel screen gets Top 340.
        Me.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) _
         - VB6.PixelsToTwipsY(Me.Height)) / 2)
        Me.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) _
        - VB6.PixelsToTwipsX(Me.Width)) / 2)

        ' OK starts disabled and is enabled only by a key press in a size box or a user change of
        ' On/Off.
        SetUpControls(Me, EditMode)
        OkBtn.Enabled = False

        ' SelectMcnk picks the machine. If loading fails, no tabs are built, yet the frame and
        ' option buttons stay enabled with no data loaded.
        Ret = GetTK_RAIL_INF(SelectMcnk)
        SizeFrm.Enabled = True
        OnOpt.Enabled = True
        OffOpt.Enabled = True
        If Ret = False Then
        Else
            ' Errors from building the tabs or filling the first page are swallowed, so the form
            ' still opens, with the size boxes and ON/OFF buttons disabled until the next open.
            Try
                'ＴＡＢストリップ生成
                CreTabStrip()
                'サイズ入力フレーム件数明細表示
                'UPGRADE_WARNING: オブジェクト TabStrip1.SelectedItem.Index の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                DspCurSizeFrmData(TabStrip1.SelectedItem.Index)
            Catch excep As Exception
                SizeFrm.Enabled = False
                OnOpt.Enabled = False
                OffOpt.Enabled = False
            End Try
        End If

        ' Runs on every path, including a failed load, so the captions are always set.
        Call SetCaptions()
	End Sub
	
	''' <summary>
	''' Reports failure only through the return value. Mode 300 writes the table back and mode 500
	''' deletes the machine's rows. Mode 200, or any other value, writes nothing but still returns
	''' True once the resultset opens.
	''' </summary>
	Public Function UpdateTB_TK_RAIL_INF(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		'TB_TK_RAIL_INF テーブル更新関数
		'i_mode   処理ﾓｰﾄﾞ
		'i_mcnk   制御点記号
		'戻り値   正常:true, 異常:false
		On Error Resume Next
		Dim wrk_rs As RDO.rdoResultset
		Dim i As Short
		Dim Table As String
		Dim keyCol As String
		
		Dim sql As String
		
		UpdateTB_TK_RAIL_INF = False
		Table = "TB_TK_RAIL_INF"
		keyCol = "Group_name"
		
		' Mode 200 opens the whole table with no machine filter and no ordering.
		If i_mode = 200 Then 
			'コピー時
			sql = "select * from " & Table
		Else
			' Uses the same filter and ordering as GetTK_RAIL_INF, so the nth row here matches
			' table position n as long as the rows have not changed since loading.
			sql = "select * from " & Table & " where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "'" & " order by Rail_number"
		End If
		
		' A dynamic, locking resultset is needed because rows are edited or deleted in place
		' through it.
		wrk_rs = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1 Then
		Else
			MsgBox(UpgradeSupport.RDOrdoEngine_definst.rdoErrors.Item(0).Description)
			' Returns False on this path, so OkBtn_Click keeps the form open after the message.
			UpdateTB_TK_RAIL_INF = False
			Exit Function
		End If
		
		' Clears any error left by the lines above under Resume Next, so the check after the mode
		' branches reflects only the writes.
		Err.Clear()
		If i_mode = 200 Then 
		ElseIf i_mode = 300 Then 
			' Writes by position: entry i goes to the current row and then the cursor advances.
			' Nothing compares Rail_number.
			For i = 1 To TB_TK_RAIL_INFTblCnt
				wrk_rs.Edit()
				wrk_rs.rdoColumns("On_Off").Value = TB_TK_RAIL_INFTbl(i).On_Off
				wrk_rs.rdoColumns("Size_x1").Value = TB_TK_RAIL_INFTbl(i).Size_x1
				wrk_rs.rdoColumns("Size_y1").Value = TB_TK_RAIL_INFTbl(i).Size_y1
				wrk_rs.rdoColumns("Size_x2").Value = TB_TK_RAIL_INFTbl(i).Size_x2
				wrk_rs.rdoColumns("Size_y2").Value = TB_TK_RAIL_INFTbl(i).Size_y2
				wrk_rs.rdoColumns("Size_x3").Value = TB_TK_RAIL_INFTbl(i).Size_x3
				wrk_rs.rdoColumns("Size_y3").Value = TB_TK_RAIL_INFTbl(i).Size_y3
				wrk_rs.Update()
				' Stops at the first failing row; rows already updated are not undone here, and
				' the error is reported by the check below.
				If Err.Number <> 0 Then Exit For
				wrk_rs.MoveNext()
			Next 
		ElseIf i_mode = 500 Then 
			' Deletes the machine's rows one at a time until end of file.
			Do Until wrk_rs.EOF
				wrk_rs.Delete()
				wrk_rs.MoveNext()
			Loop 
		End If
		' On an error the resultset is closed and the function exits with the False it was given
		' at the start.
		If Err.Number <> 0 Then
			MsgBox(Err.Description)
			wrk_rs.Close()
			Exit Function
		End If
		
		wrk_rs.Close()
		
		UpdateTB_TK_RAIL_INF = True
		
	End Function
	
	''' <summary>
	''' CheckedChanged fires on both the button being cleared and the one being set; only the newly
	''' checked Off button acts, storing 0 in the selected entry.
	''' </summary>
	Private Sub OffOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OffOpt.CheckedChanged
		'UPGRADE_WARNING: オブジェクト eventSender.Checked の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
		If eventSender.Checked Then
			If IgnoreEvent Then
				Exit Sub
			End If
			'UPGRADE_WARNING: オブジェクト TabStrip1.SelectedItem.Index の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
			'UPGRADE_WARNING: オブジェクト TB_TK_RAIL_INFTbl() の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
			TB_TK_RAIL_INFTbl(TabStrip1.SelectedItem.Index).On_Off = 0
			OkBtn.Enabled = True
		End If
	End Sub
	
	''' <summary>
	''' EditMode and SelectMcnk choose the operation and the machine; on False the form stays open
	''' so the user can retry or cancel.
	''' </summary>
	Private Sub OkBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OkBtn.Click
		'UPGRADE_WARNING: オブジェクト UpdateTB_TK_RAIL_INF() の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
		Dim Ret As Boolean
		Ret = UpdateTB_TK_RAIL_INF(EditMode, SelectMcnk)
		If Ret = False Then
			Exit Sub
		End If
		Me.Close()
	End Sub
	
	''' <summary>
	''' Mirror of the Off handler: only the newly checked On button stores 1 in the selected entry
	''' and enables OK.
	''' </summary>
	Private Sub OnOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OnOpt.CheckedChanged
		'UPGRADE_WARNING: オブジェクト eventSender.Checked の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
		If eventSender.Checked Then
			If IgnoreEvent Then
				Exit Sub
			End If
			'UPGRADE_WARNING: オブジェクト TabStrip1.SelectedItem.Index の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
			'UPGRADE_WARNING: オブジェクト TB_TK_RAIL_INFTbl() の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
			TB_TK_RAIL_INFTbl(TabStrip1.SelectedItem.Index).On_Off = 1
			OkBtn.Enabled = True
		End If
	End Sub
	
	''' <summary>
	''' Runs both when the user types and when DspCurSizeFrmData fills the box. Input2Num is applied
	''' first, then MyVal of the text goes into the entry for the selected tab.
	''' </summary>
	Private Sub Size_x1Txt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_x1Txt.TextChanged
		Call Input2Num(Size_x1Txt, 4, gl_keta, 0)
        'UPGRADE_WARNING: オブジェクト TabStrip1.SelectedItem.Index の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
		'UPGRADE_WARNING: オブジェクト TB_TK_RAIL_INFTbl() の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
		TB_TK_RAIL_INFTbl(TabStrip1.SelectedItem.Index).Size_x1 = MyVal(Size_x1Txt.Text)
	End Sub
	Private Sub Size_x1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_x1Txt.Enter
		Call EventGotFocus(Size_x1Txt, 2)
		
	End Sub
	
	''' <summary>
	''' The key code is passed through EventKeyPress and written back; a code of 0 marks the key as
	''' handled, so the box never receives it. OK is enabled for any key, even one that is then
	''' rejected.
	''' </summary>
	Private Sub Size_x1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Size_x1Txt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call EventKeyPress(KeyAscii)
		OkBtn.Enabled = True
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Same flow as the Size_x1Txt handler, storing into Size_x2.
	''' </summary>
	Private Sub Size_x2Txt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_x2Txt.TextChanged
        Call Input2Num(Size_x2Txt, 4, gl_keta, 0)
        'UPGRADE_WARNING: オブジェクト TabStrip1.SelectedItem.Index の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
        'UPGRADE_WARNING: オブジェクト TB_TK_RAIL_INFTbl() の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
        TB_TK_RAIL_INFTbl(TabStrip1.SelectedItem.Index).Size_x2 = MyVal(Size_x2Txt.Text)
    End Sub
	Private Sub Size_x2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_x2Txt.Enter
		Call EventGotFocus(Size_x2Txt, 2)
		
	End Sub
	
	''' <summary>
	''' Same key handling as Size_x1Txt.
	''' </summary>
	Private Sub Size_x2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Size_x2Txt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call EventKeyPress(KeyAscii)
		OkBtn.Enabled = True
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Same flow as the Size_x1Txt handler, storing into Size_x3.
	''' </summary>
	Private Sub Size_x3Txt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_x3Txt.TextChanged
        Call Input2Num(Size_x3Txt, 4, gl_keta, 0)
        'UPGRADE_WARNING: オブジェクト TabStrip1.SelectedItem.Index の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
        'UPGRADE_WARNING: オブジェクト TB_TK_RAIL_INFTbl() の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
        TB_TK_RAIL_INFTbl(TabStrip1.SelectedItem.Index).Size_x3 = MyVal(Size_x3Txt.Text)
    End Sub
	Private Sub Size_x3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_x3Txt.Enter
		Call EventGotFocus(Size_x3Txt, 2)
		
	End Sub
	
	Private Sub Size_x3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Size_x3Txt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call EventKeyPress(KeyAscii)
		OkBtn.Enabled = True
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Same flow as the Size_x1Txt handler, storing into Size_y1.
	''' </summary>
	Private Sub Size_y1Txt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_y1Txt.TextChanged
        Call Input2Num(Size_y1Txt, 4, gl_keta, 0)
        'UPGRADE_WARNING: オブジェクト TabStrip1.SelectedItem.Index の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
        'UPGRADE_WARNING: オブジェクト TB_TK_RAIL_INFTbl() の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
        TB_TK_RAIL_INFTbl(TabStrip1.SelectedItem.Index).Size_y1 = MyVal(Size_y1Txt.Text)
    End Sub
	Private Sub Size_y1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_y1Txt.Enter
		Call EventGotFocus(Size_y1Txt, 2)
		
	End Sub
	
	Private Sub Size_y1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Size_y1Txt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call EventKeyPress(KeyAscii)
		OkBtn.Enabled = True
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Same flow as the Size_x1Txt handler, storing into Size_y2.
	''' </summary>
	Private Sub Size_y2Txt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_y2Txt.TextChanged
        Call Input2Num(Size_y2Txt, 4, gl_keta, 0)
        'UPGRADE_WARNING: オブジェクト TabStrip1.SelectedItem.Index の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
        'UPGRADE_WARNING: オブジェクト TB_TK_RAIL_INFTbl() の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
        TB_TK_RAIL_INFTbl(TabStrip1.SelectedItem.Index).Size_y2 = MyVal(Size_y2Txt.Text)
    End Sub
	Private Sub Size_y2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_y2Txt.Enter
		Call EventGotFocus(Size_y2Txt, 2)
		
	End Sub
	
	Private Sub Size_y2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Size_y2Txt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call EventKeyPress(KeyAscii)
		OkBtn.Enabled = True
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Same flow as the Size_x1Txt handler, storing into Size_y3.
	''' </summary>
	Private Sub Size_y3Txt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_y3Txt.TextChanged
        Call Input2Num(Size_y3Txt, 4, gl_keta, 0)
        'UPGRADE_WARNING: オブジェクト TabStrip1.SelectedItem.Index の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
        'UPGRADE_WARNING: オブジェクト TB_TK_RAIL_INFTbl() の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
        TB_TK_RAIL_INFTbl(TabStrip1.SelectedItem.Index).Size_y3 = MyVal(Size_y3Txt.Text)
    End Sub
	Private Sub Size_y3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_y3Txt.Enter
		Call EventGotFocus(Size_y3Txt, 2)
		
	End Sub
	
	Private Sub Size_y3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Size_y3Txt.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call EventKeyPress(KeyAscii)
		OkBtn.Enabled = True
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Focus moves to CancelBtn first, then the boxes and option buttons are refilled from the
	''' newly selected entry. Because the tab has already changed, the TextChanged handlers write
	''' into the new entry, not the old one.
	''' </summary>
	Private Sub TabStrip1_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TabStrip1.ClickEvent
		
        'CancelBtnにフォーカスを移して各入力枠のCausesValidationをTrue
        MySetFocus(CancelBtn)
        'サイズ入力フレーム件数明細表示
        'UPGRADE_WARNING: オブジェクト TabStrip1.SelectedItem.Index の既定のプロパティが新しいプロパティに変わりました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
        DspCurSizeFrmData(((TabStrip1.SelectedItem.Index)))
    End Sub
End Class
