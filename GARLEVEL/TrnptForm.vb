' Shows and tracks edits to one TB_TRNPT parameter set, the one keyed by SelectMcnk, inside the
' MDIForm1 window. On load, GetCurDBTRNPT queries the table and hands each row to
' SetDBToGlobalTRNPT through the shared CurRS; that routine formats the columns into the gl_TRN*
' globals. SetGlobalToGamenTRNPT then copies those globals into the text boxes and option buttons.
' After loading, each text box reformats itself through Input2Num on every change. Key presses and
' option changes set the shared TB_TRNPT_Touched flag, and FormLoadFlg keeps changes made by the
' code during load from counting as edits.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class TrnptForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' True only while TrnptForm_Load runs, from before the controls are filled until after. The
	''' option-button handlers test it so that the checks made by SetGlobalToGamenTRNPT do not set
	''' TB_TRNPT_Touched.
	''' </summary>
	Dim FormLoadFlg As Boolean

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
        ' Each new instance becomes a child of MDIForm1, and the parent is shown here, so creating
        ' this form is enough to make its host window visible.
        Me.MdiParent = MDIForm1
        MDIForm1.Show()

	End Sub

#Region "条件ファイル編集キャプション　設定"
''' <summary>
''' Loads the captions by resource id from hLib. Label9(4) and Label9(10) share id 1505, and
''' Label9(5) and Label9(11) share id 1504, so the two groups show the same texts. TRNFlgxOpt(1)
''' gets id 3 and index 0 gets id 4; index 1 is the button checked for a nonzero flag value.
''' </summary>
Public Sub SetCaptions()
    ' Resource ids 10000 and 10001 supply the two font arguments; this call comes before any
    ' caption is assigned.
    Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))

    Frame12(0).Text = MyLoadResString(hLib, 1509)
    Frame1.Text = MyLoadResString(hLib, 1506)
    Frame2.Text = MyLoadResString(hLib, 1501)
    Frame12(1).Text = MyLoadResString(hLib, 1510)
    TRNFlgxOpt(1).Text = MyLoadResString(hLib, 3)
    TRNFlgxOpt(0).Text = MyLoadResString(hLib, 4)
    Label9(1).Text = MyLoadResString(hLib, 1513)
    Label9(2).Text = MyLoadResString(hLib, 1514)
    Label9(4).Text = MyLoadResString(hLib, 1505)
    Label9(5).Text = MyLoadResString(hLib, 1504)
    Label9(6).Text = MyLoadResString(hLib, 1508)
    Label9(7).Text = MyLoadResString(hLib, 1507)
    Label9(8).Text = MyLoadResString(hLib, 1515)
    Label9(10).Text = MyLoadResString(hLib, 1505)
    Label9(11).Text = MyLoadResString(hLib, 1504)
    Label9(12).Text = MyLoadResString(hLib, 1503)
    Label9(13).Text = MyLoadResString(hLib, 1502)
    Label9(14).Text = MyLoadResString(hLib, 1516)
    Label9(15).Text = MyLoadResString(hLib, 1517)
    Label9(16).Text = MyLoadResString(hLib, 1518)
    Label9(19).Text = MyLoadResString(hLib, 1520)
    Label9(18).Text = MyLoadResString(hLib, 1519)
    TRNChkxOpt(0).Text = MyLoadResString(hLib, 1512)
    TRNChkxOpt(1).Text = MyLoadResString(hLib, 1511)
    ' This label stands in for BasePicTrnpt when the load finds no row or hits a database error.
    NonDataLbl.Text = MyLoadResString(hLib, 5)
End Sub
#End Region

	''' <summary>
	''' The order matters: captions first, then the load flag, then the wait cursor, then a repaint,
	''' and only then the blocking database query. The controls are filled last, while FormLoadFlg
	''' is still True.
	''' </summary>
	Private Sub TrnptForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Call SetCaptions() 'CAPTION SET

		' Filling the dock makes the form take the whole client area of its MDI parent.
		Me.Dock = DockStyle.Fill
		FormLoadFlg = True
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		' Repaints now so the captions and wait cursor appear before the query below blocks the UI
		' thread.
		Me.Refresh()

        Call SetUpControls(Me, EditMode)

        ' A False result means either no matching row or a database error (the error case has
        ' already shown message 32000). Both hide the edit panel and show NonDataLbl, and neither
        ' fills any control.
        If GetCurDBTRNPT(SelectMcnk) = True Then
            NonDataLbl.Visible = False
            BasePicTrnpt.Visible = True
            ' Filling the controls raises their TextChanged handlers, so each loaded value goes
            ' through Input2Num. Checking option index 1 here also raises CheckedChanged, which
            ' ignores it while FormLoadFlg is set. Index 0 is already checked from the designer, so
            ' checking it on the first load raises nothing.
            Call SetGlobalToGamenTRNPT()
        Else
            NonDataLbl.Visible = True
            BasePicTrnpt.Visible = False
        End If

		' Cleared only after all controls are filled, so from here on a user's change to an option
		' button marks the table as touched.
		FormLoadFlg = False

		' Restored on both branches, since nothing before this line exits early.
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub

    '***
    '***	機能    : MSによるデータ取得を行う
    '***
    '***	返り値  : True : 正常
    '***             : False : 要求データ無し、エラー発生
    '***
    '***	機能説明: 要求されたキーにより、データベースから目的の
    '***		  データを取得し、各項目別にバッファに書き込む
    '***
    '***
    Public Function GetCurDBTRNPT(ByRef i_mcnk As String) As Boolean
        ' Any runtime error goes on at the next statement. If the column read inside
        ' SetDBToGlobalTRNPT fails, that routine stops for the current row and this loop still
        ' moves on. This also lets a failed OpenResultset reach the return-code check below.
        On Error Resume Next
        Dim OpnSQL As String
        Dim i As Short

        ' Starts as True and only becomes False on a bad return code or when no row is found.
        GetCurDBTRNPT = True


        ' The key is trimmed of surrounding spaces and each single quote is doubled so it stays
        ' inside the SQL literal; for example, " A'1 " becomes 'A''1'. i_mcnk is only read, never
        ' changed.
        OpnSQL = "select * from TB_TRNPT where TRNmcnk = '" & Replace(Trim(i_mcnk & Space(20)), "'", "''") & "'"


        ' A static, read-only resultset held in the shared TrnptRS, which this function closes on
        ' every path that reaches its Close calls.
        TrnptRS = MasinfDB.OpenResultset(OpnSQL, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
        ' Return codes 0 and 1 are the ODBC success and success-with-info codes. Any other code
        ' shows message 32000, closes TrnptRS and returns False.
        If (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            ' A count of 0 shows message 32000 with no substituted arguments.
            ErrArgCnt = 0
            Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            GetCurDBTRNPT = False
            TrnptRS.Close()
            Exit Function
        End If

        ' i counts the rows read. SetDBToGlobalTRNPT does not read the index passed to it, so when
        ' several rows match, the globals end up holding the last row's values.
        i = 0
        Do Until TrnptRS.EOF

            ' SetDBToGlobalTRNPT reads its columns from CurRS, so CurRS must point at the current
            ' row before that call.
            CurRS = TrnptRS

            Call SetDBToGlobalTRNPT(i)

            TrnptRS.MoveNext()

            i = i + 1
        Loop

        ' 非該当の時は　エラーにする
        If i = 0 Then
            GetCurDBTRNPT = False
        End If

        ' Closes the resultset on both the found and the not-found paths.
        TrnptRS.Close()
    End Function

    '***
    '***	機能    : オープン時データのセット
    '***
    '***	機能説明: グローバル変数からバッファにデータを移す
    '***
    '***
    Public Sub SetGlobalToGamenTRNPT()


        ' MyVal of a trimmed flag equal to 0 checks option 0; any other value, for example "1" or
        ' "2", checks option 1. TRNChkxOpt below follows the same rule.
        If MyVal(Trim(gl_TRNflgx)) = 0 Then
            TRNFlgxOpt(0).Checked = True
        Else
            TRNFlgxOpt(1).Checked = True
        End If
        ' Values are trimmed before display. Each assignment raises that box's TextChanged
        ' handler, which reformats it through Input2Num.
        TRNCutxTxt.Text = Trim(gl_TRNcutx)
        TRNDezxTxt.Text = Trim(gl_TRNdezx)

        TRNTsyxTxt.Text = Trim(gl_TRNtsyx)
        TRNTbyxTxt.Text = Trim(gl_TRNtbyx)
        TRNTszxTxt.Text = Trim(gl_TRNtszx)
        TRNTbzxTxt.Text = Trim(gl_TRNtbzx)

        TRNNozxTxt.Text = Trim(gl_TRNnozx)
        TRNPsixTxt.Text = Trim(gl_TRNpsix)
        TRNPsxxTxt.Text = Trim(gl_TRNpsxx)
        TRNPbixTxt.Text = Trim(gl_TRNpbix)
        TRNPbxxTxt.Text = Trim(gl_TRNpbxx)
        TRNPasxTxt.Text = Trim(gl_TRNpasx)
        TRNRlbxTxt.Text = Trim(gl_TRNrlbx)
        TRNRolxTxt.Text = Trim(gl_TRNrolx)
        If MyVal(Trim(gl_TRNchkx)) = 0 Then
            TRNChkxOpt(0).Checked = True
        Else
            TRNChkxOpt(1).Checked = True
        End If
        TRNGeaxTxt.Text = Trim(gl_TRNgeax)
        TRNPipxTxt.Text = Trim(gl_TRNpipx)

    End Sub

    '***
    '***	機能    : DB格納データをグローバルへ
    '***
    '***	機能説明: バッファにとこからデータを移す
    '***
    Public Sub SetDBToGlobalTRNPT(ByRef i_idx As Short)

        ' The second and third DecimalFormat arguments for each column match the ones its text
        ' box's TextChanged handler passes to Input2Num (for example, 4 for TRNcutx and 3 for
        ' TRNdezx). A stored value and a value reformatted on entry therefore share one layout, so
        ' change the two together. The two flag columns use 1 and 0 because they are shown through
        ' option buttons, not text boxes.
        gl_TRNflgx = DecimalFormat(CurRS.rdoColumns("TRNflgx"), 1, 0)
        ' The decimal-place count comes from GetUnderKetaByMctx(SelectMcnKind) for every numeric
        ' column. This machine-kind global is separate from the SelectMcnk key used in the query.
        gl_TRNcutx = DecimalFormat(CurRS.rdoColumns("TRNcutx"), 4, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNdezx = DecimalFormat(CurRS.rdoColumns("TRNdezx"), 3, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNtsyx = DecimalFormat(CurRS.rdoColumns("TRNtsyx"), 4, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNtbyx = DecimalFormat(CurRS.rdoColumns("TRNtbyx"), 4, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNtszx = DecimalFormat(CurRS.rdoColumns("TRNtszx"), 4, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNtbzx = DecimalFormat(CurRS.rdoColumns("TRNtbzx"), 4, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNnozx = DecimalFormat(CurRS.rdoColumns("TRNnozx"), 3, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNpsix = DecimalFormat(CurRS.rdoColumns("TRNpsix"), 3, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNpsxx = DecimalFormat(CurRS.rdoColumns("TRNpsxx"), 3, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNpbix = DecimalFormat(CurRS.rdoColumns("TRNpbix"), 3, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNpbxx = DecimalFormat(CurRS.rdoColumns("TRNpbxx"), 3, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNpasx = DecimalFormat(CurRS.rdoColumns("TRNpasx"), 3, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNrlbx = DecimalFormat(CurRS.rdoColumns("TRNrlbx"), 3, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNrolx = DecimalFormat(CurRS.rdoColumns("TRNrolx"), 3, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNchkx = DecimalFormat(CurRS.rdoColumns("TRNchkx"), 1, 0)
        gl_TRNgeax = DecimalFormat(CurRS.rdoColumns("TRNgeax"), 3, GetUnderKetaByMctx(SelectMcnKind))
        gl_TRNpipx = DecimalFormat(CurRS.rdoColumns("TRNpipx"), 4, GetUnderKetaByMctx(SelectMcnKind))

    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the button being unchecked as well as the one being checked. Only
    ''' the newly checked button counts, and only outside the load, so one user click sets
    ''' TB_TRNPT_Touched once.
    ''' </summary>
    Private Sub TRNChkxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNChkxOpt.CheckedChanged
        If eventSender.Checked And Not FormLoadFlg Then
            Dim Index As Short = TRNChkxOpt.GetIndex(eventSender)
            TB_TRNPT_Touched = True
        End If
    End Sub

    ''' <summary>
    ''' Runs on every text change, including the fill during load, and reformats the box to 4
    ''' integer digits and the machine kind's decimal places. It does not set TB_TRNPT_Touched;
    ''' typed edits are marked by the KeyPress handler.
    ''' </summary>
    Private Sub TRNCutxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNCutxTxt.TextChanged
        Call Input2Num(TRNCutxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    ''' <summary>
    ''' Every text box on this form passes the same argument 2 to EventGotFocus.
    ''' </summary>
    Private Sub TRNCutxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNCutxTxt.Enter
        Call EventGotFocus(TRNCutxTxt, 2)
    End Sub

    ''' <summary>
    ''' TB_TRNPT_Touched is set before the key is filtered, so a key that EventKeyPress rejects
    ''' still marks the data as changed. The code EventKeyPress leaves in KeyAscii is written back
    ''' to KeyChar, and a 0 sets Handled so the box inserts nothing.
    ''' </summary>
    Private Sub TRNCutxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNCutxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 3 integer digits, matching the DecimalFormat call for TRNdezx.
    ''' </summary>
    Private Sub TRNDezxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNDezxTxt.TextChanged
        Call Input2Num(TRNDezxTxt, 3, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNDezxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNDezxTxt.Enter
        Call EventGotFocus(TRNDezxTxt, 2)
    End Sub

    ''' <summary>
    ''' Same key pattern as TRNCutxTxt: mark touched, filter, write back, and drop the key when the
    ''' code becomes 0.
    ''' </summary>
    Private Sub TRNDezxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNDezxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Option 0 stands for a zero TRNflgx value and option 1 for any other. Programmatic checks
    ''' during load are ignored through FormLoadFlg.
    ''' </summary>
    Private Sub TRNFlgxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNFlgxOpt.CheckedChanged
        If eventSender.Checked And Not FormLoadFlg Then
            Dim Index As Short = TRNFlgxOpt.GetIndex(eventSender)
            TB_TRNPT_Touched = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 3 integer digits, matching the DecimalFormat call for TRNgeax.
    ''' </summary>
    Private Sub TRNGeaxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNGeaxTxt.TextChanged
        Call Input2Num(TRNGeaxTxt, 3, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNGeaxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNGeaxTxt.Enter
        Call EventGotFocus(TRNGeaxTxt, 2)
    End Sub

    Private Sub TRNGeaxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNGeaxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 3 integer digits, matching the DecimalFormat call for TRNnozx.
    ''' </summary>
    Private Sub TRNNozxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNNozxTxt.TextChanged
        Call Input2Num(TRNNozxTxt, 3, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNNozxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNNozxTxt.Enter
        Call EventGotFocus(TRNNozxTxt, 2)
    End Sub

    Private Sub TRNNozxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNNozxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 3 integer digits, matching the DecimalFormat call for TRNpasx.
    ''' </summary>
    Private Sub TRNPasxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNPasxTxt.TextChanged
        Call Input2Num(TRNPasxTxt, 3, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNPasxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNPasxTxt.Enter
        Call EventGotFocus(TRNPasxTxt, 2)
    End Sub

    Private Sub TRNPasxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNPasxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 3 integer digits, matching the DecimalFormat call for TRNpbix.
    ''' </summary>
    Private Sub TRNPbixTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNPbixTxt.TextChanged
        Call Input2Num(TRNPbixTxt, 3, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNPbixTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNPbixTxt.Enter
        Call EventGotFocus(TRNPbixTxt, 2)
    End Sub

    Private Sub TRNPbixTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNPbixTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 3 integer digits, matching the DecimalFormat call for TRNpbxx.
    ''' </summary>
    Private Sub TRNPbxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNPbxxTxt.TextChanged
        Call Input2Num(TRNPbxxTxt, 3, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNPbxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNPbxxTxt.Enter
        Call EventGotFocus(TRNPbxxTxt, 2)
    End Sub

    Private Sub TRNPbxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNPbxxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 4 integer digits, matching the DecimalFormat call for TRNpipx; it is one of the 4-digit
    ''' fields along with cutx, tsyx, tbyx, tszx and tbzx.
    ''' </summary>
    Private Sub TRNPipxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNPipxTxt.TextChanged
        Call Input2Num(TRNPipxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNPipxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNPipxTxt.Enter
        Call EventGotFocus(TRNPipxTxt, 2)
    End Sub

    Private Sub TRNPipxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNPipxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 3 integer digits, matching the DecimalFormat call for TRNpsix.
    ''' </summary>
    Private Sub TRNPsixTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNPsixTxt.TextChanged
        Call Input2Num(TRNPsixTxt, 3, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNPsixTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNPsixTxt.Enter
        Call EventGotFocus(TRNPsixTxt, 2)
    End Sub

    Private Sub TRNPsixTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNPsixTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 3 integer digits, matching the DecimalFormat call for TRNpsxx.
    ''' </summary>
    Private Sub TRNPsxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNPsxxTxt.TextChanged
        Call Input2Num(TRNPsxxTxt, 3, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNPsxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNPsxxTxt.Enter
        Call EventGotFocus(TRNPsxxTxt, 2)
    End Sub

    Private Sub TRNPsxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNPsxxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 3 integer digits, matching the DecimalFormat call for TRNrlbx.
    ''' </summary>
    Private Sub TRNRlbxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNRlbxTxt.TextChanged
        Call Input2Num(TRNRlbxTxt, 3, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNRlbxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNRlbxTxt.Enter
        Call EventGotFocus(TRNRlbxTxt, 2)
    End Sub

    Private Sub TRNRlbxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNRlbxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 3 integer digits, matching the DecimalFormat call for TRNrolx.
    ''' </summary>
    Private Sub TRNRolxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNRolxTxt.TextChanged
        Call Input2Num(TRNRolxTxt, 3, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNRolxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNRolxTxt.Enter
        Call EventGotFocus(TRNRolxTxt, 2)
    End Sub

    Private Sub TRNRolxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNRolxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 4 integer digits, matching the DecimalFormat call for TRNtbyx.
    ''' </summary>
    Private Sub TRNTbyxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNTbyxTxt.TextChanged
        Call Input2Num(TRNTbyxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNTbyxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNTbyxTxt.Enter
        Call EventGotFocus(TRNTbyxTxt, 2)
    End Sub

    Private Sub TRNTbyxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNTbyxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 4 integer digits, matching the DecimalFormat call for TRNtbzx.
    ''' </summary>
    Private Sub TRNTbzxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNTbzxTxt.TextChanged
        Call Input2Num(TRNTbzxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNTbzxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNTbzxTxt.Enter
        Call EventGotFocus(TRNTbzxTxt, 2)
    End Sub

    Private Sub TRNTbzxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNTbzxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 4 integer digits, matching the DecimalFormat call for TRNtsyx.
    ''' </summary>
    Private Sub TRNTsyxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNTsyxTxt.TextChanged
        Call Input2Num(TRNTsyxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNTsyxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNTsyxTxt.Enter
        Call EventGotFocus(TRNTsyxTxt, 2)
    End Sub

    Private Sub TRNTsyxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNTsyxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses 4 integer digits, matching the DecimalFormat call for TRNtszx.
    ''' </summary>
    Private Sub TRNTszxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNTszxTxt.TextChanged
        Call Input2Num(TRNTszxTxt, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
    End Sub

    Private Sub TRNTszxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRNTszxTxt.Enter
        Call EventGotFocus(TRNTszxTxt, 2)
    End Sub

    ''' <summary>
    ''' Like every other text box here, a key press marks TB_TRNPT_Touched before EventKeyPress
    ''' decides whether the character is kept.
    ''' </summary>
    Private Sub TRNTszxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TRNTszxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_TRNPT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
