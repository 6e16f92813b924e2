' Shows a two-column grid of the TLItlmk and TLItnox values from the TB_TOLCR rows and then the
' TB_TOLIF rows whose TLItnmx equals SelectTnmk, skipping rows with a blank TLItlmk. On load the
' form takes its captions and grid headers from hLib, lays out the header row, and then fills the
' data rows. GetResources must come first because SetUpGrid1 reads the header strings it stores,
' and CreGrid1 relies on the two columns that SetUpGrid1 creates. CreDaictGridDetail writes each
' data row from the shared CurRS, which CreGrid1 points at the recordset being read just before
' each call.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Friend Class SituationForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Header captions for the two grid columns, set by GetResources and written into row 0 by
	''' SetUpGrid1.
	''' </summary>
	Private GRID_TLITLMK_STR As String
	Private GRID_TLITNOX_STR As String
	
	Public Sub GetResources()
		
		'UPGRADE_WARNING: オブジェクト SetUpFontName の下限を解決できませんでした。 ヘルプをクリックして詳細を確認してください。
		'UPGRADE_WARNING: オブジェクト hLib の下限を解決できませんでした。 ヘルプをクリックして詳細を確認してください。
		Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		' #217 resource_id    20151005　20160331
		'UPGRADE_WARNING: オブジェクト hLib の下限を解決できませんでした。 ヘルプをクリックして詳細を確認してください。
		Me.Text = MyLoadResString(hLib, 200) '"金型設定状況"
		'UPGRADE_WARNING: オブジェクト hLib の下限を解決できませんでした。 ヘルプをクリックして詳細を確認してください。
		Me.OkBtn.Text = MyLoadResString(hLib, 50) '"閉じる"
		
		
		'UPGRADE_WARNING: オブジェクト hLib の下限を解決できませんでした。 ヘルプをクリックして詳細を確認してください。
		Me.GRID_TLITLMK_STR = MyLoadResString(hLib, 210)
		'UPGRADE_WARNING: オブジェクト hLib の下限を解決できませんでした。 ヘルプをクリックして詳細を確認してください。
		Me.GRID_TLITNOX_STR = MyLoadResString(hLib, 211)
		
	End Sub
	
	''' <summary>
	''' Writes the current record of CurRS into grid row i_rows - 1, so the caller sets CurRS first
	''' and passes the row count right after adding a row. For example, when Rows goes from 1 to 2,
	''' the call fills row 1, just below the header.
	''' </summary>
	Public Sub CreDaictGridDetail(ByRef i_rows As Short)
		Dim ldc_rows As Short
		
		ldc_rows = i_rows - 1
		
		' Appending a space before Trim gives a string to trim, and the cell gets the column value
		' without surrounding blanks.
		Me.Grid1.set_ColAlignment(0, 1)
		'UPGRADE_WARNING: オブジェクト CurRS.rdoColumns().Value の既定プロパティを解決できませんでした。 ヘルプをクリックして詳細を確認してください。
		Me.Grid1.set_TextMatrix(ldc_rows, 0, Trim(CurRS.rdoColumns("TLItlmk").Value & Space(1)))
		
		Me.Grid1.set_ColAlignment(1, 4)
		'UPGRADE_WARNING: オブジェクト CurRS.rdoColumns().Value の既定プロパティを解決できませんでした。 ヘルプをクリックして詳細を確認してください。
		Me.Grid1.set_TextMatrix(ldc_rows, 1, Trim(CurRS.rdoColumns("TLItnox").Value & Space(1)))
		
	End Sub
	
	Public Sub CreGrid1()
		
		Dim retcode As Short
		Dim sLastTnmk As String
		Dim SQL1, SQL2 As String
		
		' Errors do not raise here. After each open, the SQLRetcode check is what stops the fill:
		' it shows message 32000 and exits before the grid rows are touched.
		On Error Resume Next
		
		Err.Clear()
		
		' 期間指定なしの場合のSQL生成
		SQL1 = "select " & _
					 "* from TB_TOLCR where " & _
					 "TLItnmx = '" & Replace(Trim(SelectTnmk), "'", "''") & "'" & _
					 " order by TLItnmx"
		' Both queries use the same filter, and each quote in SelectTnmk is doubled so the value
		' stays inside its SQL string literal.
		SQL2 = "select " & _
					 "* from TB_TOLIF where " & _
					 "TLItnmx = '" & Replace(Trim(SelectTnmk), "'", "''") & "'" & _
					 " order by TLItnmx"
		
		'+++ 現在工程打出更新 +++
		TolcrRS = MasinfDB.OpenResultset(SQL1, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			Exit Sub
		End If
		
		'+++ 履歴更新 +++
		TolifRS = MasinfDB.OpenResultset(SQL2, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			Exit Sub
		End If
		
		retcode = 0
		' The grid starts from the header row alone. Each kept record then adds one row and sets
		' its height to 250, because SetUpGrid1's height loop ran before these rows existed.
		Me.Grid1.Rows = 1
		Dim first As Boolean
		
		first = False
		Do Until TolcrRS.EOF
			'UPGRADE_WARNING: オブジェクト TolcrRS.rdoColumns().Value の既定プロパティを解決できませんでした。 ヘルプをクリックして詳細を確認してください。
			sLastTnmk = Trim(TolcrRS.rdoColumns("TLItlmk").Value & Space(1))
			
			If sLastTnmk <> "" Then
				Me.Grid1.Rows = Me.Grid1.Rows + 1
				
				Me.Grid1.set_RowHeight(Me.Grid1.Rows - 1, 250)
				
				CurRS = TolcrRS
				CreDaictGridDetail(Grid1.Rows)
				
				first = True
			End If
			TolcrRS.MoveNext()
			
			' retcode becomes -1 once any TB_TOLCR record is read, whether or not it was kept.
			retcode = -1
		Loop 
		
		TolcrRS.Close()
		
		If retcode = 0 Then
			Me.Grid1.Rows = 1
		End If
		
		first = False
		' TB_TOLIF rows are appended below the TB_TOLCR rows, with the same skip for a blank
		' TLItlmk.
		Do Until TolifRS.EOF
			'UPGRADE_WARNING: オブジェクト TolifRS.rdoColumns().Value の既定プロパティを解決できませんでした。 ヘルプをクリックして詳細を確認してください。
			sLastTnmk = Trim(TolifRS.rdoColumns("TLItlmk").Value & Space(1))
			
			If sLastTnmk <> "" Then
				Me.Grid1.Rows = Me.Grid1.Rows + 1
				
				Me.Grid1.set_RowHeight(Me.Grid1.Rows - 1, 250)
				
				CurRS = TolifRS
				CreDaictGridDetail(Grid1.Rows)
				first = True
			End If
			TolifRS.MoveNext()
			
		Loop 
		TolifRS.Close()
		
		If Me.Grid1.Rows > 1 Then
		Else
			' With no row at all, one empty data row is added below the header.
			Me.Grid1.Rows = 2
		End If
		
		Me.Grid1.FixedRows = 1
		
	End Sub
	
	Public Sub SetUpGrid1()
		
		Dim col, row As Short
		
		' Both header cells get alignment 4: column 0 directly and the others through the loop.
		Me.Grid1.Cols = 2
		'UPGRADE_WARNING: オブジェクト Grid1.FixedAlignment() の既定プロパティを解決できませんでした。 ヘルプをクリックして詳細を確認してください。
		Me.Grid1.set_FixedAlignment(0, 4)
		
		For col = 1 To Me.Grid1.Cols - 1
			'UPGRADE_WARNING: オブジェクト Grid1.FixedAlignment() の既定プロパティを解決できませんでした。 ヘルプをクリックして詳細を確認してください。
			Me.Grid1.set_FixedAlignment(col, 4)
		Next 
		
		For row = 0 To Me.Grid1.Rows - 1
			Me.Grid1.set_RowHeight(row, 250)
		Next 
		'UPGRADE_WARNING: オブジェクト Grid1.TextMatrix() の既定プロパティを解決できませんでした。 ヘルプをクリックして詳細を確認してください。
		Me.Grid1.set_TextMatrix(0, 0, GRID_TLITLMK_STR)
		Me.Grid1.set_ColWidth(0, 2500)
		
		'UPGRADE_WARNING: オブジェクト Grid1.TextMatrix() の既定プロパティを解決できませんでした。 ヘルプをクリックして詳細を確認してください。
		Me.Grid1.set_TextMatrix(0, 1, GRID_TLITNOX_STR)
		Me.Grid1.set_ColWidth(1, 1000)
		
	End Sub
	
	''' <summary>
	''' The order matters: the header strings are loaded before the grid is laid out, and the grid
	''' is laid out before it is filled. The wait cursor covers the database reads in CreGrid1.
	''' </summary>
	Private Sub SituationForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		Call GetResources()
		
		
		Call gs_FormFloat(Me)
		
		'***** メイン画面中央表示 *****
		Call AlignCenterOfMainForm(Me)
		
		Call SetUpGrid1()
		
		Call CreGrid1()
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	
	Private Sub SituationForm_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		
	End Sub
	
	Private Sub OkBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OkBtn.Click
		Me.Close()
	End Sub
	
	
	Private Sub SituationForm_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
		
		Dim idx As Integer
		
		' Each wheel event scrolls the grid by one line, up for a positive Delta and down
		' otherwise, whatever the size of Delta.
		If e.Delta > 0 Then
			idx = PostMessage(Me.Grid1.hWnd, WM_VSCROLL, SB_LINEUP, 0)
		Else
			idx = PostMessage(Me.Grid1.hWnd, WM_VSCROLL, SB_LINEDOWN, 0)
		End If
		
	End Sub
	
End Class
