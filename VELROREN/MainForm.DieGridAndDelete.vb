' Builds the "DIF" grid from TB_DAIIF and handles deleting and applying those records, plus
' deleting punch and TB_DAICT records. CreDIFGrid turns the three search controls into a WHERE
' clause. It adds one grid row per record whose DIFdnmk is not blank, pointing CurRS at the open
' resultset before each CreDaiifGridDetail call. SelectDnmk and SelectRowDIF carry the selected
' record across rebuilds, and EditMode and TouchedFlg decide what DIFAppyProc does. DelDaiif and
' DelPunch follow the same order: confirm, check the lock, update inside a transaction with
' EditMode 500, then rebuild the grid and reset menu and toolbar enablement.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Fills one grid row from the current record of CurRS, which the caller must set first. The
	''' row written is i_rows - 1 because the caller passes the row count after adding a row. For
	''' example, Rows going from 1 to 2 passes 2 and writes row 1. Columns 1 and 2 hold converted
	''' display text, columns 3 to 6 hold numbers formatted by DecimalFormat with 3 and gl_keta, and
	''' columns 7 and 8 hold plain text.
	''' </summary>
	Public Sub CreDaiifGridDetail(ByRef i_rows As Short)

		'************************************************************************************************
		'*  機能      : 代表入力のグリッドを作成する                                                    *
		'*  返り値    : なし                                                                            *
		'*  備考      : なし                                                                            *
		'************************************************************************************************


		Dim w_rows As Short

		Dim w_strDIF As String

		w_rows = CShort(i_rows - 1)

		' Column alignments are set again on every call, so every row-building pass reapplies
		' them.
		DIFGrid.set_ColAlignment(0, 1)
		DIFGrid.set_TextMatrix(w_rows, 0, VB.Trim(CStr(CurRS.rdoColumns.Item("DIFdnmk").Value)))

		If IsDBNull(CurRS.rdoColumns.Item("DIFshapex").Value) Then
			DIFGrid.set_TextMatrix(w_rows, 1, "")
		Else
			' A failing conversion is swallowed, and the cell then shows whatever w_strDIF already
			' holds, which is nothing on the first use in a call.
			Try
				Call GetShapexStrOfDB(CurRS.rdoColumns.Item("DIFshapex").Value, w_strDIF)
			Catch ex As Exception
			End Try
			DIFGrid.set_TextMatrix(w_rows, 1, w_strDIF)
		End If
		If IsDBNull(CurRS.rdoColumns.Item("DIFrszx").Value) Then
			DIFGrid.set_TextMatrix(w_rows, 2, "")
		Else
			' Cleared so that a failing GetRszxStrOfDB cannot leave the shape text from column 1
			' in column 2.
			w_strDIF = ""
			Try
				Call GetRszxStrOfDB(CurRS.rdoColumns.Item("DIFrszx").Value, w_strDIF)
			Catch ex As Exception
			End Try
			DIFGrid.set_TextMatrix(w_rows, 2, w_strDIF)
		End If
		''''''''''''''''''''''''''''''
		DIFGrid.set_ColAlignment(3, 7)
		If IsDBNull(CurRS.rdoColumns.Item("DIFxsgx").Value) Then
			DIFGrid.set_TextMatrix(w_rows, 3, "")
		Else
			DIFGrid.set_TextMatrix(w_rows, 3, DecimalFormat(CurRS.rdoColumns.Item("DIFxsgx"), 3, gl_keta))
		End If
		''''''''''''''''''''''''''''''
		DIFGrid.set_ColAlignment(4, 7)
		If IsDBNull(CurRS.rdoColumns.Item("DIFysgx").Value) Then
			DIFGrid.set_TextMatrix(w_rows, 4, "")
		Else
			DIFGrid.set_TextMatrix(w_rows, 4, DecimalFormat(CurRS.rdoColumns.Item("DIFysgx"), 3, gl_keta))
		End If
		''''''''''''''''''''''''''''''
		DIFGrid.set_ColAlignment(5, 7)
		If IsDBNull(CurRS.rdoColumns.Item("DIFrsgx").Value) Then
			DIFGrid.set_TextMatrix(w_rows, 5, "")
		Else
			DIFGrid.set_TextMatrix(w_rows, 5, DecimalFormat(CurRS.rdoColumns.Item("DIFrsgx"), 3, gl_keta))
		End If
		''''''''''''''''''''''''''''''
		DIFGrid.set_ColAlignment(6, 7)
		If IsDBNull(CurRS.rdoColumns.Item("DIFangx").Value) Then
			DIFGrid.set_TextMatrix(w_rows, 6, "")
		Else
			DIFGrid.set_TextMatrix(w_rows, 6, DecimalFormat(CurRS.rdoColumns.Item("DIFangx"), 3, gl_keta))
		End If
		''''''''''''''''''''''''''''''
		DIFGrid.set_ColAlignment(7, 7)
		' Appending a space before trimming lets a Null column concatenate to a blank string, so
		' the cell becomes empty without an IsDBNull check.
		DIFGrid.set_TextMatrix(w_rows, 7, VB.Trim(CurRS.rdoColumns.Item("DIFbarx").Value & VB.Space(1)))

		DIFGrid.set_ColAlignment(8, 1)
		DIFGrid.set_TextMatrix(w_rows, 8, VB.Trim(CurRS.rdoColumns.Item("DIFcmtx").Value & VB.Space(1)))


	End Sub

	''' <summary>
	''' Combo index 0 in either search list means no filter on that column, and a name of "*" or
	''' blank means no name filter. The name filter is a LIKE pattern from ReplaceWildCard with
	''' quotes doubled.
	''' </summary>
	Public Sub CreDIFGrid()

		'************************************************************************************************
		'*  機能      : 代表入力グリッドを作成してデータを表示する                                      *
		'*  返り値    : なし                                                                            *
		'*  備考      : なし                                                                            *
		'************************************************************************************************

		Dim w_sql As String
		Dim w_whereSQL As String
		Dim w_andSQL1 As String
		Dim w_andSQL2 As String
		Dim w_andSQL3 As String
		Dim w_andSQL4 As String
		Dim w_addflg As Boolean
		Dim w_DIFdnmk As String


		'---------------------------------------------------'
		On Error Resume Next
		Err.Clear()

		''''First SelectF''''
		If DIFSeaShapeCmb.SelectedIndex = 0 Then
			w_whereSQL = ""
		Else
			w_whereSQL = " DIFshapex = " & CStr(VB6.GetItemData(DIFSeaShapeCmb, DIFSeaShapeCmb.SelectedIndex))
		End If
		If DIFSeaRangeCmb.SelectedIndex = 0 Then
			w_andSQL3 = ""
		Else
			w_andSQL3 = " DIFrszx = " & CStr(VB6.GetItemData(DIFSeaRangeCmb, DIFSeaRangeCmb.SelectedIndex))
		End If

		If VB.Trim(DIFSeaDnmkTxt.Text) = "*" Or VB.Trim(DIFSeaDnmkTxt.Text) = "" Then
			w_andSQL4 = ""
		Else
			w_andSQL4 = " DIFdnmk like '" & VB.Replace(ReplaceWildCard((DIFSeaDnmkTxt.Text)), "'", "''") & "'"
		End If

		' w_andSQL1 joins the shape and range conditions only when both exist, and w_andSQL2 joins
		' the name condition to whichever condition precedes it. Example: shape ItemData 2, range
		' index 0 and a name pattern give " where  DIFshapex = 2 and  DIFdnmk like '...'".
		If w_whereSQL = "" Then
			w_andSQL1 = ""
			If w_andSQL3 = "" Then
				If w_andSQL4 = "" Then
					w_andSQL2 = ""
				Else
					w_andSQL2 = ""
				End If
			Else
				If w_andSQL4 = "" Then
					w_andSQL2 = ""
				Else
					w_andSQL2 = " and "
				End If
			End If
		Else
			If w_andSQL3 = "" Then
				w_andSQL1 = ""
				If w_andSQL4 = "" Then
					w_andSQL2 = ""
				Else
					w_andSQL2 = " and "
				End If
			Else
				w_andSQL1 = " and "
				If w_andSQL4 = "" Then
					w_andSQL2 = ""
				Else
					w_andSQL2 = " and "
				End If
			End If
		End If

		If w_whereSQL = "" And w_andSQL3 = "" And w_andSQL4 = "" Then
			w_sql = ""
		Else
			w_sql = " where " & w_whereSQL & w_andSQL1 & w_andSQL3 & w_andSQL2 & w_andSQL4
		End If

		' With no filters at all there is no WHERE clause, and rows always come back sorted by
		' DIFdnmk.
		w_sql = "select * from TB_DAIIF " & w_sql & " order by DIFdnmk"

		' Forward-only and read-only, because the records are read once, in order, to fill the
		' grid.
		DaiifRS = MasinfDB.OpenResultset(w_sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = RDO.RetCodeConstants.rdSQLSuccess Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = RDO.RetCodeConstants.rdSQLSuccessWithInfo Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			Exit Sub
		End If

		' Drops all data rows and keeps only the header row before refilling.
		DIFGrid.Rows = 1

		w_addflg = False
		' Row 1 is the default selection unless a row's name matches SelectDnmk below.
		SelectRowDIF = 1


		Do Until DaiifRS.EOF

			If VB.Trim(DaiifRS.rdoColumns.Item("DIFdnmk").Value & VB.Space(1)) <> "" Then

				''IF NullかNothingの時は飛ばす
				w_DIFdnmk = VB.Trim(CStr(DaiifRS.rdoColumns.Item("DIFdnmk").Value))

				' The row is added before the detail call so that passing Rows makes
				' CreDaiifGridDetail write this new last row.
				DIFGrid.Rows = DIFGrid.Rows + 1
				DIFGrid.set_RowHeight(DIFGrid.Rows - 1, 250)

				' CreDaiifGridDetail reads from CurRS, not from DaiifRS, so this assignment must
				' come before the call.
				CurRS = DaiifRS
				Call CreDaiifGridDetail(CShort(DIFGrid.Rows))

				w_addflg = True

				' If several rows share the name, the last match becomes the selected row.
				If w_DIFdnmk = SelectDnmk Then
					SelectRowDIF = DIFGrid.Rows - 1
				End If
			End If

			DaiifRS.MoveNext()

		Loop

		DaiifRS.Close()

		'
		If w_addflg = True Then
			' Change, delete and print are enabled from the user's permission flags only in
			' EditMode 100, and toolbar buttons 3, 4 and 6 mirror those menu items.
			If EditMode = 100 Then
				E_Chg.Enabled = UserCanChgFlg
				E_Del.Enabled = UserCanDelFlg
				F_PrintPrev.Enabled = UserCanPrtFlg
				F_PrintOut.Enabled = UserCanPrtFlg
				Toolbar1.Buttons(CShort(3)).Enabled = E_Chg.Enabled
				Toolbar1.Buttons(CShort(4)).Enabled = E_Del.Enabled
				Toolbar1.Buttons(CShort(6)).Enabled = F_PrintOut.Enabled
			End If
		Else
			' With no matching records, one blank data row is kept so that row 1 still exists for
			' the selection below, and change, delete and print are disabled.
			DIFGrid.Rows = 2
			E_Chg.Enabled = False
			E_Del.Enabled = False
			F_PrintPrev.Enabled = False
			F_PrintOut.Enabled = False
			Toolbar1.Buttons(CShort(3)).Enabled = E_Chg.Enabled
			Toolbar1.Buttons(CShort(4)).Enabled = E_Del.Enabled
			Toolbar1.Buttons(CShort(6)).Enabled = F_PrintOut.Enabled
		End If

		DIFGrid.FixedRows = 1

		' With no remembered name, the first row is selected and its name is taken as SelectDnmk;
		' on an empty result that name is blank.
		If VB.Trim(SelectDnmk) = "" Then
			SelectRowDIF = 1
			SelectDnmk = DIFGrid.get_TextMatrix(SelectRowDIF, 0)
		End If
		Call DoGridSelected(DIFGrid, SelectRowDIF)

	End Sub

	''' <summary>
	''' Filters on DICtnmk when i_tnmk is not blank, otherwise on DICdnmk when i_dnmk is not blank.
	''' When both are blank there is no WHERE clause, so every TB_DAICT row is selected and deleted.
	''' </summary>
	Public Function DelDAICT(ByRef i_tnmk As String, ByRef i_dnmk As String) As Boolean

		'***********************************************************************************************
		'*  機能      : 代表入力を削除する                                                             *
		'*  返り値    : True  ・・・ 代表入力を削除した時                                              *
		'*            : False ・・・ 代表入力を削除しなかった時                                        *
		'*  備考                                                                                       *
		'***********************************************************************************************

		Dim w_whereSQL As String
		Dim w_SQL As String


		''TRUE 代表入力を削除した時
		DelDAICT = True

		'----------------------------------------------------------------------'
		Err.Clear()
		On Error Resume Next

		If VB.Trim(i_tnmk) = "" Then
			If VB.Trim(i_dnmk) = "" Then
			Else
				w_whereSQL = " where DICdnmk = '" & VB.Replace(VB.Trim(i_dnmk), "'", "''") & "'"
			End If
		Else
			If VB.Trim(i_tnmk) = "" Then
			Else
				w_whereSQL = " where DICtnmk = '" & VB.Replace(VB.Trim(i_tnmk), "'", "''") & "'"
			End If
		End If

		w_SQL = "select * from TB_DAICT " & w_whereSQL

		' A dynamic, locking resultset is opened because rows are deleted through it.
		DaictRS = MasinfDB.OpenResultset(w_SQL, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = RDO.RetCodeConstants.rdSQLSuccess Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = RDO.RetCodeConstants.rdSQLSuccessWithInfo Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			DelDAICT = False
			Exit Function
		End If

		' A failed delete sets the result to False but the loop carries on with the remaining
		' rows. A key matching no rows still returns True.
		Do Until DaictRS.EOF
			'''DAICT DELETE''

			Err.Clear()
			DaictRS.Delete()
			If Err.Number <> 0 Then
				DelDAICT = False
			End If

			DaictRS.MoveNext()

		Loop

		DaictRS.Close()

	End Function

	''' <summary>
	''' Returns False when the user declines, the lock check fails or UpdateDaiif fails; the update
	''' is rolled back only in that last case. On success it shows message 30003 with the name in
	''' the status bar and reloads the grid and detail view.
	''' </summary>
	Public Function DelDaiif(ByRef i_dnmk As String) As Boolean


		Dim w_LogHead As String
		Dim w_msg As String
		Dim w_rtn As Boolean

		DelDaiif = False
		w_rtn = AskBeforeDelDaiif(i_dnmk)
		If w_rtn = False Then
			Exit Function
		End If

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

		' EditMode 500 is what ChkDaiifDBLock and UpdateDaiif receive for a delete, and it stays
		' set after this function returns.
		EditMode = 500

		w_rtn = ChkDaiifDBLock(EditMode, i_dnmk)
		If w_rtn = False Then
			Exit Function
		End If

		MasinfDB.BeginTrans()

		w_rtn = UpdateDaiif(EditMode, i_dnmk)
		If w_rtn = True Then
			MasinfDB.CommitTrans()
		Else
			MasinfDB.RollbackTrans()
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			Exit Function
		End If

		'*****班情報を削除しました*****'
		ErrArgCnt = 1
		ErrArgTbl(0) = VB.Trim(i_dnmk)
		w_msg = GetErrMsg(30003, ErrLevel, ErrArgCnt, ErrArgTbl)
		StatusBar1.Panels(1).text = w_msg

		Call WriteDebugFile(w_LogHead & ",I = ", w_msg)

		' Clearing SelectDnmk makes CreDIFGrid select row 1 and store that row's name.
		' SetDBToInfDaiif then loads it, and printing stays enabled only if some row remained.
		SelectDnmk = ""
		Call CreDIFGrid()
		Call SetDBToInfDaiif(SelectDnmk)

		E_Add.Enabled = UserCanAddFlg
		If VB.Trim(SelectDnmk) = "" Then
			F_PrintPrev.Enabled = False
			F_PrintOut.Enabled = False
		Else
			F_PrintPrev.Enabled = UserCanPrtFlg
			F_PrintOut.Enabled = UserCanPrtFlg
		End If

		Toolbar1.Buttons(CShort(2)).Enabled = E_Add.Enabled
		Toolbar1.Buttons(CShort(6)).Enabled = F_PrintOut.Enabled

		DelDaiif = True

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

	End Function

	''' <summary>
	''' Same sequence as DelDaiif for punch records: ChkPunchDBLock, UpdatePunch in a transaction,
	''' message 30004, then CrePNHGrid.
	''' </summary>
	Public Function DelPunch(ByRef i_tnmk As String) As Boolean


		Dim w_LogHead As String
		Dim w_msg As String
		Dim w_rtn As Boolean

		DelPunch = False
		w_rtn = AskBeforeDelPunch(i_tnmk)
		If w_rtn = False Then
			Exit Function
		End If

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

		EditMode = 500

		w_rtn = ChkPunchDBLock(EditMode, i_tnmk)
		If w_rtn = False Then
			Exit Function
		End If

		MasinfDB.BeginTrans()

		w_rtn = UpdatePunch(EditMode, i_tnmk)
		If w_rtn = True Then
			MasinfDB.CommitTrans()
		Else
			MasinfDB.RollbackTrans()
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			Exit Function
		End If

		'***** パンチ情報を削除しました ***** 
		ErrArgCnt = 1
		ErrArgTbl(0) = VB.Trim(i_tnmk)
		w_msg = GetErrMsg(30004, ErrLevel, ErrArgCnt, ErrArgTbl)
		StatusBar1.Panels(1).text = w_msg

		Call WriteDebugFile(w_LogHead & ",I = ", w_msg)

		' Clearing SelectTnmk lets CrePNHGrid choose the row to show, and the print items below
		' follow whether a name was then set.
		SelectTnmk = ""
		Call CrePNHGrid()
		Call SetDBToInfPunch(SelectTnmk)

		E_Add.Enabled = UserCanAddFlg
		If VB.Trim(SelectTnmk) = "" Then
			F_PrintPrev.Enabled = False
			F_PrintOut.Enabled = False
		Else
			F_PrintPrev.Enabled = UserCanPrtFlg
			F_PrintOut.Enabled = UserCanPrtFlg
		End If

		Toolbar1.Buttons(CShort(2)).Enabled = E_Add.Enabled
		Toolbar1.Buttons(CShort(6)).Enabled = F_PrintOut.Enabled

		DelPunch = True

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

	End Function

	''' <summary>
	''' Validation and UpdateDaiif run only when something was edited or in add mode (200).
	''' Otherwise the method skips straight to moving the selection in change mode (300).
	''' </summary>
	Public Function DIFAppyProc() As Boolean

		'************************************************************************************************
		'*  機能      : 代表入力の適用処理                                                              *
		'*  返り値    : 適用が完了した時True、それ以外はFalse                                           *
		'*  備考      : なし                                                                            *
		'************************************************************************************************

		Dim w_rtn As Boolean
		Dim w_MsgID As Integer
		Dim w_MsgOut As String


		DIFAppyProc = True

		If TouchedFlg = True Or EditMode = 200 Then

			w_rtn = DIFChkAndReplaceProc()

			If w_rtn = False Then
				DIFAppyProc = False
				Exit Function
			End If

			w_rtn = UpdateDaiif(EditMode, SelectDnmk)

			If w_rtn = True Then
				' Add mode takes the new name from the text box and uses message 30005, and change
				' mode takes it from the label and uses 30006. Any other mode leaves SelectDnmk
				' unchanged and the message ID at 0.
				If EditMode = 200 Then
					SelectDnmk = Trim(TxtDIFdnmk.Text)
					w_MsgID = 30005
				ElseIf EditMode = 300 Then
					SelectDnmk = Trim(LblDIFdnmk.Text)
					w_MsgID = 30006
				End If
				ErrArgCnt = 1
				ErrArgTbl(0) = VB.Trim(SelectDnmk)
				w_MsgOut = GetErrMsg(w_MsgID, ErrLevel, ErrArgCnt, ErrArgTbl)
				StatusBar1.Panels(1).Text = w_MsgOut
			Else
				' On a failed update, message 31000 is shown in a box and False is returned with
				' TouchedFlg still set.
				ErrArgCnt = 0
				ErrMsgString = GetErrMsg(31000, ErrLevel, ErrArgCnt, ErrArgTbl)
				MsgBox(ErrMsgString, MsgBoxStyle.OkOnly, Nothing)
				DIFAppyProc = False
				Exit Function
			End If

			OkBtn.Enabled = True

			' An added record needs a full rebuild so it appears in sorted position, while a
			' change only rewrites the current row.
			If EditMode = 200 Then
				Call CreDIFGrid()
				Call ClearBaseDIFSubItems(True)
			Else
				Call RefreshCurrentRowDIFGrid(SelectDnmk, SelectRowDIF)
			End If
			TouchedFlg = False
		End If


		' In change mode each apply moves to the next row, clamped at the last. Example: with Rows
		' = 5 and SelectRowDIF = 4, it becomes 5, then is clamped back to 4. The grid selection
		' and detail view then follow the new row.
		If EditMode = 300 Then
			SelectRowDIF = SelectRowDIF + 1
			If SelectRowDIF > DIFGrid.Rows - 1 Then
				SelectRowDIF = DIFGrid.Rows - 1
			End If
			Call DoGridSelected(DIFGrid, SelectRowDIF)

			SelectDnmk = GetDnmkOnSelectedRow(SelectRowDIF)
			Call SetDBToInfDaiif(SelectDnmk)
		End If

		'''TxtDIFdnmkへセット
		If EditMode = 200 Then
			' In add mode focus returns to the name box, ready for the next entry.
			Call MySetFocus(TxtDIFdnmk)
		End If


	End Function
End Class
