' Reads, writes and prints rows of table TB_DAIIF for the main form, and prints a punch list from
' a temporary table. Both print routines set up the shared Report1 control in the same order:
' preview window settings when the destination is 0, then destination, selection formula, a report
' file in the PRTFORM folder under ASISRootDir, the ODBC connect string, and finally Action = 1,
' which runs the report. The search combos DIFSeaShapeCmb and DIFSeaRangeCmb feed both the report
' filter and the single-row grid refresh. SetDBToInfDaiif copies one row into the edit controls
' and UpdateDaiif writes those controls back, each through the shared DaiifRS result set opened on
' MasinfDB.
Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
    
	''' <summary>
	''' Builds a Crystal selection formula from the three search controls and runs SDDPNHdai.rpt
	''' against TB_DAIIF. i_dest is passed straight to Report1.Destination, and the window settings
	''' are applied only when it is 0.
	''' </summary>
	Public Sub PrintDaiList(ByRef i_dest As Short)
		Dim dest_file_name As String
		Dim and_str1 As String
		Dim and_str2 As String
		Dim selection_formula As String
		Dim rpt_path As String
        Dim formular_shape As String
        Dim formular_range As String
        Dim formular_daiif As String
		
		If i_dest = 0 Then
			' Converting pixels to twips and then dividing by twips per pixel gives pixels back.
			' The window therefore opens at the form's left edge at 80% of the primary screen, so
			' a 1920 by 1080 screen gives 1536 by 864.
			Report1.WindowLeft = VB6.PixelsToTwipsX(Me.Left) / VB6.TwipsPerPixelX
			Report1.WindowTop = 0
			Report1.WindowTitle = PRINT_DAICT_LIST_TITLE
            Report1.WindowWidth = VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) / VB6.TwipsPerPixelX * 0.8
            Report1.WindowHeight = VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) / VB6.TwipsPerPixelY * 0.8
			Report1.WindowBorderStyle = Crystal.WindowBorderStyleConstants.crptSizable
			Report1.WindowParentHandle = 0
		End If
		Report1.CopiesToPrinter = 1
		Report1.Destination = i_dest
		' Index 0 of each search combo means no filter on that field; any other index filters on
		' the item data of the chosen entry.
		If DIFSeaShapeCmb.SelectedIndex = 0 Then
			formular_shape = ""
		Else
            formular_shape = " {TB_DAIIF.DIFshapex} = " & VB6.GetItemData(DIFSeaShapeCmb, DIFSeaShapeCmb.SelectedIndex)
        End If
        If DIFSeaRangeCmb.SelectedIndex = 0 Then
            formular_range = ""
        Else
            formular_range = " {TB_DAIIF.DIFrszx} = " & VB6.GetItemData(DIFSeaRangeCmb, DIFSeaRangeCmb.SelectedIndex)
        End If
        ' A lone asterisk or a blank box means no name filter. Otherwise the trimmed text goes
        ' into a like clause with each single quote doubled, so O'K becomes 'O''K'.
        If Trim(DIFSeaDnmkTxt.Text) = "*" Or Trim(DIFSeaDnmkTxt.Text) = "" Then
            formular_daiif = ""
        Else
            formular_daiif = " {TB_DAIIF.DIFdnmk} like '" & Replace(Trim(DIFSeaDnmkTxt.Text), "'", "''") & "'"
        End If
		' Joins the non-empty parts with and. Example: shape item data 3, range index 0 and name
		' A* give an empty and_str1 and an and_str2 of " and ", so the formula is
		' {TB_DAIIF.DIFshapex} = 3 and {TB_DAIIF.DIFdnmk} like 'A*'. With all three parts empty
		' the formula is empty.
		If formular_shape = "" Then
			and_str1 = ""
			If formular_range = "" Then
				If formular_daiif = "" Then
					and_str2 = ""
				Else
					and_str2 = ""
				End If
			Else
				If formular_daiif = "" Then
					and_str2 = ""
				Else
					and_str2 = " and "
				End If  
            End If
        ElseIf formular_range = "" Then
            and_str1 = ""
            If formular_daiif = "" Then
                and_str2 = ""
            Else
                and_str2 = " and "
            End If
        Else
			and_str1 = " and "
			If formular_daiif = "" Then
				and_str2 = ""
			Else
				and_str2 = " and "
			End If
        End If
		selection_formula = formular_shape & and_str1 & formular_range & and_str2 & formular_daiif
		dest_file_name = "SDDPNHdai.rpt"
		Report1.SelectionFormula = selection_formula
		rpt_path = LCase(My.Application.Info.DirectoryPath)
		rpt_path = ASISRootDir & "PRTFORM\"
		Report1.ReportFileName = rpt_path & dest_file_name
		' The connect string combines the MASINF DSN, SqlConnect and the table name TB_DAIIF.
		Report1.Connect = "DSN=MASINF;" & SqlConnect & ";DSQ=TB_DAIIF"
		Report1.RetrieveDataFiles()
		' The error handler is set only here, so only a failure while running the report reaches
		' the message showing Report1.LastErrorString.
		On Error GoTo ErrPrint_DAI_List
		Report1.Action = 1
		Exit Sub
ErrPrint_DAI_List: 
        MsgBox(Report1.LastErrorString)
    End Sub
	
	''' <summary>
	''' Follows the same Report1 sequence as PrintDaiList, but first rebuilds TB_PUNCH_TMP through
	''' MakeTB_PUNCH_TMP and then prints SDDPNHph.rpt over it. A wait cursor is shown for the whole
	''' call.
	''' </summary>
	Public Sub PrintPunchList(ByRef i_dest As Short)
		Dim dest_file_name As String
		Dim rpt_path As String
		Dim selection_formula As String
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		If i_dest = 0 Then
			Report1.WindowLeft = VB6.PixelsToTwipsX(Me.Left) / VB6.TwipsPerPixelX
			Report1.WindowTop = 0
			Report1.WindowTitle = PRINT_PUNCH_LIST_TITLE
            Report1.WindowWidth = VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) / VB6.TwipsPerPixelX * 0.8
            Report1.WindowHeight = VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) / VB6.TwipsPerPixelY * 0.8
			Report1.WindowBorderStyle = Crystal.WindowBorderStyleConstants.crptSizable
			Report1.WindowParentHandle = 0
		End If
		Report1.CopiesToPrinter = 1
		Report1.Destination = i_dest
		'  make temp data
		If Not MakeTB_PUNCH_TMP() Then
			ErrArgCnt = 0
			Call DspErrMsg(33000, ErrArgCnt, ErrArgTbl)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            Exit Sub
        End If
		' An empty selection formula puts no row filter on the report.
		selection_formula = ""
		dest_file_name = "SDDPNHph.rpt"
		Report1.SelectionFormula = selection_formula
		rpt_path = LCase(My.Application.Info.DirectoryPath)
		rpt_path = ASISRootDir & "PRTFORM\"
		Report1.ReportFileName = rpt_path & dest_file_name
        Report1.Connect = "DSN=MASINF;" & SqlConnect & ";DSQ=TB_PUNCH_TMP"
		Report1.RetrieveDataFiles()
		On Error GoTo ErrPrint_Punch_List
        Report1.Action = 1
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub
		
ErrPrint_Punch_List: 
        ' Every exit path restores the default cursor, including this error path.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        MsgBox(Report1.LastErrorString)
    End Sub
	
	''' <summary>
	''' Reloads one TB_DAIIF row by its exact name, under the current shape and range combo filters,
	''' and redraws it in DIFGrid. The text search box is not used here.
	''' </summary>
	Public Sub RefreshCurrentRowDIFGrid(ByRef i_dnmk As String, ByRef i_row As Short)
		Dim where_str As String
		Dim sql_buf As String
		Dim formula_shape As String
		Dim formula_range As String
		
		On Error Resume Next
		Err.Clear()
		
		If DIFSeaShapeCmb.SelectedIndex = 0 Then
			formula_shape = ""
		Else
            ' Each filter piece starts with and, because the where clause always begins with the
            ' name test.
            formula_shape = " and  DIFshapex = " & VB6.GetItemData(DIFSeaShapeCmb, DIFSeaShapeCmb.SelectedIndex)
        End If
        If DIFSeaRangeCmb.SelectedIndex = 0 Then
            formula_range = ""
        Else
            formula_range = " and DIFrszx = " & VB6.GetItemData(DIFSeaRangeCmb, DIFSeaRangeCmb.SelectedIndex)
        End If
		
		where_str = " where DIFdnmk = '" & Replace(Trim(i_dnmk), "'", "''") & "' "
		where_str = where_str & formula_shape & formula_range
		
		sql_buf = "select * from TB_DAIIF " & where_str & " order by DIFdnmk"
		
		DaiifRS = MasinfDB.OpenResultset(sql_buf, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        ' The open counts as successful only when the first rdo error entry reports return code 0
        ' or 1. Otherwise message 32000 is shown and the method leaves.
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            ErrArgCnt = 0
            Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            Exit Sub
        End If
		' When no row matches, the whole grid is rebuilt with CreDIFGrid. Otherwise the result set
		' is handed over as CurRS and CreDaiifGridDetail gets i_row + 1, so row 0 is passed as 1.
		If DaiifRS.EOF Then
            Call CreDIFGrid()
        Else
            CurRS = DaiifRS
            Call CreDaiifGridDetail((i_row + 1))
        End If
        DaiifRS.Close()
 
    End Sub
	
    ''' <summary>
    ''' Fills the edit controls from the TB_DAIIF row named i_dnmk, or clears them when the name is
    ''' blank. EditMode decides which buttons stay enabled.
    ''' </summary>
    Public Sub SetDBToInfDaiif(ByRef i_dnmk As String)
		
		Dim pos As Integer
		Dim sql_buf As String
		Dim where_str As String
		Dim item_pos As Integer
	
		On Error Resume Next
		Err.Clear()
        
		' With a blank name, OK is disabled, Cancel stays enabled only in mode 300 and Apply only
		' in mode 200.
		If Trim(i_dnmk) = "" Then
			Call ClearBaseDIFSubItems(True)
			OkBtn.Enabled = False
            If EditMode = 300 Then
                CancelBtn.Enabled = True
            Else
                CancelBtn.Enabled = False
            End If
            If EditMode = 200 Then
                ApplyBtn.Enabled = True
            Else
                ApplyBtn.Enabled = False
            End If
            Exit Sub
        ElseIf EditMode = 300 Then
            CancelBtn.Enabled = True
            ApplyBtn.Enabled = True
        End If
		where_str = " where DIFdnmk = '" & Replace(Trim(i_dnmk), "'", "''") & "' "
		
		sql_buf = "select * from TB_DAIIF " & where_str

        DaiifRS = MasinfDB.OpenResultset(sql_buf, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            ErrArgCnt = 0
            Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            Exit Sub
        End If
		' DBToGamenSettingNow stays True while the controls are being filled and is reset after
		' the result set is closed.
		DBToGamenSettingNow = True
		' Appending a space before trimming turns a null column into an empty string.
		If Trim(DaiifRS.rdoColumns("DIFdnmk").Value & Space(1)) = "" Then
            LblDIFdnmk.Text = ""
        Else
            LblDIFdnmk.Text = Trim(DaiifRS.rdoColumns("DIFdnmk").Value)
        End If
        ' A null shape leaves the combo with no selection. Otherwise GetCmbIdxByItemData looks up
        ' the index for the stored value and returns it in pos.
        If IsDBNull(DaiifRS.rdoColumns("DIFshapex").Value) Then
			CmbDIFshapex.SelectedIndex = -1
		Else
			Call GetCmbIdxByItemData(CmbDIFshapex, DaiifRS.rdoColumns("DIFshapex").Value, pos)
			CmbDIFshapex.SelectedIndex = pos
		End If
		
		' A null range is looked up as 0 through GetRszxCmbIdxByDB, so the combo still gets a
		' selection.
		If IsDBNull(DaiifRS.rdoColumns("DIFrszx").Value) Then
            Call GetRszxCmbIdxByDB(CmbDIFrszx, 0, item_pos)
            CmbDIFrszx.SelectedIndex = item_pos
        Else
			Call GetRszxCmbIdxByDB(CmbDIFrszx, DaiifRS.rdoColumns("DIFrszx").Value, item_pos)
			CmbDIFrszx.SelectedIndex = item_pos
		End If
		
		' Each of the four numeric columns is shown through DecimalFormat with 3 and gl_keta, and
		' a null one leaves its box empty.
		If IsDBNull(DaiifRS.rdoColumns("DIFxsgx").Value) Then
			TxtDIFxsgx.Text = ""
		Else
			TxtDIFxsgx.Text = DecimalFormat(DaiifRS.rdoColumns("DIFxsgx"), 3, gl_keta)
		End If
		
		If IsDBNull(DaiifRS.rdoColumns("DIFysgx").Value) Then
			TxtDIFysgx.Text = ""
		Else
			TxtDIFysgx.Text = DecimalFormat(DaiifRS.rdoColumns("DIFysgx"), 3, gl_keta)
		End If
		
		If IsDBNull(DaiifRS.rdoColumns("DIFrsgx").Value) Then
			TxtDIFrsgx.Text = ""
		Else
			TxtDIFrsgx.Text = DecimalFormat(DaiifRS.rdoColumns("DIFrsgx"), 3, gl_keta)
		End If
		
		If IsDBNull(DaiifRS.rdoColumns("DIFangx").Value) Then
			TxtDIFangx.Text = ""
		Else
			TxtDIFangx.Text = DecimalFormat(DaiifRS.rdoColumns("DIFangx"), 3, gl_keta)
		End If
		
		TxtDIFcmtx.Text = Trim(DaiifRS.rdoColumns("DIFcmtx").Value & Space(1))
        DaiifRS.Close()
        DBToGamenSettingNow = False
    End Sub
	
	''' <summary>
	''' Sets DIFGrid to 9 columns, writes the header text into row 0 and takes each column's width
	''' from DieGridColWidth at the same index.
	''' </summary>
	Public Sub SetUpDIFGrid()
        Dim row_index, column_index As Short
        DIFGrid.Cols = 9
        ' Column 0 gets fixed alignment 1, and columns 1 through 8 get 4.
        DIFGrid.set_FixedAlignment(0, 1)
        For column_index = 1 To DIFGrid.Cols - 1
            DIFGrid.set_FixedAlignment(column_index, 4)
        Next
        ' Only the rows that exist at this point get height 250.
        For row_index = 0 To DIFGrid.Rows - 1
            DIFGrid.set_RowHeight(row_index, 250)
        Next
        DIFGrid.set_TextMatrix(0, 0, GRID_DIFDNMK_STR)
        DIFGrid.set_ColWidth(0, DieGridColWidth(0))

        DIFGrid.set_TextMatrix(0, 1, GRID_DIFSHAPEX_STR)
        DIFGrid.set_ColWidth(1, DieGridColWidth(1))

        DIFGrid.set_TextMatrix(0, 2, GRID_DIFRSZX_STR)
        DIFGrid.set_ColWidth(2, DieGridColWidth(2))

        DIFGrid.set_TextMatrix(0, 3, GRID_DIFXSGX_STR)
        DIFGrid.set_ColWidth(3, DieGridColWidth(3))

        DIFGrid.set_TextMatrix(0, 4, GRID_DIFYSGX_STR)
        DIFGrid.set_ColWidth(4, DieGridColWidth(4))

        DIFGrid.set_TextMatrix(0, 5, GRID_DIFRSGX_STR)
        DIFGrid.set_ColWidth(5, DieGridColWidth(5))

        DIFGrid.set_TextMatrix(0, 6, GRID_DIFANGX_STR)
        DIFGrid.set_ColWidth(6, DieGridColWidth(6))

        DIFGrid.set_TextMatrix(0, 7, GRID_DIFBARX_STR)
        DIFGrid.set_ColWidth(7, DieGridColWidth(7))

        DIFGrid.set_TextMatrix(0, 8, GRID_DIFCMTX_STR)
        DIFGrid.set_ColWidth(8, DieGridColWidth(8))
    End Sub
	
	''' <summary>
	''' Adds a row in mode 200, edits it in 300 or deletes it in 500, using the edit controls, and
	''' returns True on success. A delete also calls DelDAICT for the same name.
	''' </summary>
	Public Function UpdateDaiif(ByRef i_mode As Short, ByRef i_dnmk As String) As Boolean
		Dim daiif_dnmk As String
        Dim where_str As String
		Dim del_ret As Boolean
		Dim sql_buf As String
		
		On Error Resume Next
		Err.Clear()
		
		' Stays True unless the open check, the row change or DelDAICT fails.
		UpdateDaiif = True
		
        ' Mode 200 opens the table unfiltered for AddNew; modes 300 and 500 open only the row
        ' named i_dnmk, with its quotes doubled.
        If i_mode = 200 Then
            where_str = ""
        ElseIf i_mode = 300 Or i_mode = 500 Then
            where_str = " where DIFdnmk = '" & Replace(Trim(i_dnmk), "'", "''") & "' "
        End If
		
		sql_buf = "select * from TB_DAIIF " & where_str

        ' A dynamic, locking result set is opened so rows can be added, edited or deleted through
        ' it.
        DaiifRS = MasinfDB.OpenResultset(sql_buf, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            ErrArgCnt = 0
            Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            UpdateDaiif = False
            Exit Function
        End If

        ' Clearing the error here means only failures in the row change itself set the result to
        ' False.
        Err.Clear()
        If i_mode = 500 Then
            DaiifRS.Delete()
        Else
            ' A new row takes its name from TxtDIFdnmk, while an edited row keeps the name shown
            ' in LblDIFdnmk.
            If i_mode = 200 Then
                DaiifRS.AddNew()
                daiif_dnmk = Trim(TxtDIFdnmk.Text)
            ElseIf i_mode = 300 Then
                DaiifRS.Edit()
                daiif_dnmk = Trim(LblDIFdnmk.Text)
            End If
            DaiifRS.rdoColumns("DIFdnmk").Value = daiif_dnmk

            ' An empty combo, or one with no selection, stores 0.
            If CmbDIFshapex.Items.Count > 0 And (CmbDIFshapex.SelectedIndex) >= 0 Then
                DaiifRS.rdoColumns("DIFshapex").Value = GetCmbItemDataByIdx(CmbDIFshapex)
            Else
                DaiifRS.rdoColumns("DIFshapex").Value = 0
            End If

            If CmbDIFrszx.Items.Count > 0 And (CmbDIFrszx.SelectedIndex) >= 0 Then
                DaiifRS.rdoColumns("DIFrszx").Value = GetCmbItemDataByIdx(CmbDIFrszx)
            Else
                DaiifRS.rdoColumns("DIFrszx").Value = 0
            End If

            DaiifRS.rdoColumns("DIFxsgx").Value = MyVal((TxtDIFxsgx.Text))
            DaiifRS.rdoColumns("DIFysgx").Value = MyVal((TxtDIFysgx.Text))
            DaiifRS.rdoColumns("DIFrsgx").Value = MyVal((TxtDIFrsgx.Text))
            DaiifRS.rdoColumns("DIFangx").Value = MyVal((TxtDIFangx.Text))

            DaiifRS.rdoColumns("DIFcmtx").Value = Trim(TxtDIFcmtx.Text)

            DaiifRS.Update()
        End If
        If Err.Number <> 0 Then
            UpdateDaiif = False
        End If

        ' The result set is closed even when the change failed, before the result is checked.
        DaiifRS.Close()
        If Not UpdateDaiif Then
            Exit Function
        End If
 
		' DelDAICT runs only after the TB_DAIIF delete succeeded, with an empty first argument and
		' the same name. If it fails, the function returns False.
		If i_mode = 500 Then
			del_ret = DelDAICT("", i_dnmk)
            If Not del_ret Then
                UpdateDaiif = False
                Exit Function
            End If
        End If
		
    End Function
End Class
