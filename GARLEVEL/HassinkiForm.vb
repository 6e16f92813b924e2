' Loads one oscillator's parameters from TB_PLPRM and shows them for viewing or editing. Load runs
' the steps in order: captions, mode setup, combo filling, then GetCurDBPLPRM, which copies each
' row into the shared gl_PLP globals through SetDBToGlobalPLPRM. SetGlobalToGamenPLPRM then copies
' those globals into the controls, or a no-data label is shown instead. Key and combo handlers set
' TB_PLPRM_Touched when the user edits, and FormLoadFlg keeps load-time selections from counting
' as edits.
Option Strict Off
Option Explicit On
Friend Class HassinkiForm
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' True only while HassinkiForm_Load runs, so SelectedIndexChanged raised by
	''' SetGlobalToGamenPLPRM during load does not set TB_PLPRM_Touched.
	''' </summary>
	Private FormLoadFlg As Boolean
    ''' <summary>
    ''' Returns True when at least one row is read, and False on a SQL error or when no rows match;
    ''' On Error Resume Next lets runtime errors fall through to these checks instead of raising.
    ''' </summary>
    Public Function GetCurDBPLPRM(ByRef i_mcnk As String) As Object
        On Error Resume Next
        Dim curRecCNT As Short
        GetCurDBPLPRM = True

        '取得SQL作成
        Dim l_sql As String
        ' Trim removes the appended spaces again, so the key is effectively Trim(i_mcnk); doubling
        ' single quotes keeps it a single literal, e.g. O'K becomes O''K.
        l_sql = "select * from TB_PLPRM where PLPmcnk = '" & Replace(Trim(i_mcnk & Space(20)), "'", "''") & "'"


        PlprmRS = MasinfDB.OpenResultset(l_sql, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
        ' Return codes 0 and 1 are the ODBC success and success-with-info codes; anything else
        ' shows message 32000 and returns False before any row is read.
        Select Case RDOrdoEngine_definst.rdoErrors(0).SQLRetcode
            Case 0, 1 '正常
            Case Else 'エラー
                ErrArgCnt = 0
                Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
                GetCurDBPLPRM = False
                Exit Function
        End Select

        curRecCNT = 0
        ' Every row overwrites the same globals, so with several matching rows the values of the
        ' last one remain.
        Do Until PlprmRS.EOF
            ' SetDBToGlobalPLPRM reads its columns from CurRS, so CurRS must point at the current
            ' row before each call.
            CurRS = PlprmRS
            Call SetDBToGlobalPLPRM(curRecCNT)
            PlprmRS.MoveNext()
            curRecCNT = curRecCNT + 1
        Loop
        ' No matching rows makes the load show NonDataLbl instead of the parameter panel.
        If curRecCNT = 0 Then
            GetCurDBPLPRM = False
        End If
        PlprmRS.Close()

    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' 機能    : ラベルのキャプションを読み込み
    ' 返り値  : なし
    ' 機能説明: 設定ファイルから、ラベルのキャプションを読み込む（日本語に設定）
    ' 備考    :
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub SetCaptions()
        ' Font names come from resource strings 10000 and 10001 and are applied before any caption
        ' is set.
        Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))

        Label21(0).Text = MyLoadResString(hLib, 1202) '発信器名(Oscillator Name)
        Label21(2).Text = MyLoadResString(hLib, 1207) '出力(Output)
        '--------------------------------------------
        Label21(4).Text = MyLoadResString(hLib, 1206) 'パルス(Pulse)
        Label21(5).Text = MyLoadResString(hLib, 1205) '周波数(Frequency)
        Label21(7).Text = MyLoadResString(hLib, 1204) 'デューティ(Duty)
        '--------------------------------------------
        Label21(3).Text = MyLoadResString(hLib, 1203)
        Label21(6).Text = MyLoadResString(hLib, 1203)
        Label21(8).Text = MyLoadResString(hLib, 1203)

        'データがありませんの表示(DATA none)
        NonDataLbl.Text = MyLoadResString(hLib, 5)

    End Sub


    '------------------------------------------------------------------------------------'
    '   機能        : DBデータをグローバルPLPRM（変換後）にセット関数
    '   返り値      : なし
    '   機能説明    : DBのデータをグローバルデータにセット後、変換①行う
    '                 読み込んだ値を、画面表示用に変換する
    '   備考        :
    '------------------------------------------------------------------------------------'
    Public Sub SetDBToGlobalPLPRM(ByRef i_idx As Short)

        'パラメータ内容 -------------------------------------------------

        '発信器名
        gl_PLPplnx = Trim(CurRS.rdoColumns("PLPplnx").Value & Space(1))
        'パルス
        gl_PLPpkminx = DecimalFormat(CurRS.rdoColumns("PLPpkminx"), 4, 0)       '最小
        ' Pulse limits use width 4, the same width the pulse text boxes allow in Input2Num.
        gl_PLPpkmaxx = DecimalFormat(CurRS.rdoColumns("PLPpkmaxx"), 4, 0)       '最大

        '出力
        gl_PLPplsx = Trim(CStr(CurRS.rdoColumns("PLPplsx").Value & Space(1)))

        '周波数
        gl_PLPfqminx = DecimalFormat(CurRS.rdoColumns("PLPfqminx"), 4, 0)       '最小
        gl_PLPfqmaxx = DecimalFormat(CurRS.rdoColumns("PLPfqmaxx"), 4, 0)       '最大

        '--------------------------------------------
        'デューティ
        gl_PLPdtminx = DecimalFormat(CurRS.rdoColumns("PLPdtminx"), 3, 0)   '最小
        ' Duty limits use width 3, matching the duty text boxes' Input2Num limit.
        gl_PLPdtmaxx = DecimalFormat(CurRS.rdoColumns("PLPdtmaxx"), 3, 0)   '最大

    End Sub

    ''' <summary>
    ''' Reads only the globals, so it must run after SetDBToGlobalPLPRM has filled them and after
    ''' CreCmbsPLPRM has filled the combo.
    ''' </summary>
    Public Sub SetGlobalToGamenPLPRM()

        PLPPlnxTxt.Text = Trim(gl_PLPplnx)      '発信器名
        PLPPkminxTxt.Text = Trim(gl_PLPpkminx)  'パルス最小
        PLPPkmaxxTxt.Text = Trim(gl_PLPpkmaxx)  'パルス最大
        ' A blank output value leaves the combo unselected. Otherwise the value is used as a
        ' zero-based index: "2" selects the third item, which holds PLPRMplsxTbl(3).
        If Trim(gl_PLPplsx) = "" Then
            PLPPlsxCmb.SelectedIndex = -1
        Else
            PLPPlsxCmb.SelectedIndex = MyVal(gl_PLPplsx)  '出力
        End If
        PLPFqminxTxt.Text = Trim(gl_PLPfqminx)  '周波数最小
        PLPFqmaxxTxt.Text = Trim(gl_PLPfqmaxx)  '周波数最大
        PLPDtminxTxt.Text = Trim(gl_PLPdtminx)  'デューティ最小
        PLPDtmaxxTxt.Text = Trim(gl_PLPdtmaxx)  'デューティ最大
    End Sub

    ''' <summary>
    ''' Clearing first keeps repeated calls from duplicating items; the table is read from index 1,
    ''' so combo index n holds table entry n+1.
    ''' </summary>
    Public Sub CreCmbsPLPRM()
        Dim tmpInd As Short
        PLPPlsxCmb.Items.Clear()
        For tmpInd = 1 To PLPRMplsxTblCnt
            PLPPlsxCmb.Items.Add(PLPRMplsxTbl(tmpInd).Data)
        Next tmpInd
    End Sub

    ''' <summary>
    ''' Limits duty maximum input to 3 digits and no decimals.
    ''' </summary>
    Private Sub PLPDtmaxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLPDtmaxxTxt.TextChanged
        '入力文字数と小数点以下桁数のチェック
        Input2Num(PLPDtmaxxTxt, 3, 0, 0)
    End Sub
    Private Sub PLPDtmaxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLPDtmaxxTxt.Enter
        EventGotFocus(PLPDtmaxxTxt, 2)
    End Sub
    ''' <summary>
    ''' Any character key sets TB_PLPRM_Touched before the key is checked, even one EventKeyPress
    ''' then rejects. EventKeyPress may change KeyAscii; a result of 0 means the key is discarded by
    ''' setting Handled.
    ''' </summary>
    Private Sub PLPDtmaxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PLPDtmaxxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        TB_PLPRM_Touched = True

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub
    Private Sub PLPDtminxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLPDtminxTxt.TextChanged
        '入力文字数と小数点以下桁数のチェック
        Input2Num(PLPDtminxTxt, 3, 0, 0)
    End Sub
    Private Sub PLPDtminxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLPDtminxTxt.Enter
        EventGotFocus(PLPDtminxTxt, 2)
    End Sub
    Private Sub PLPDtminxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PLPDtminxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        TB_PLPRM_Touched = True

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' The combo must be filled before GetCurDBPLPRM's data is shown, since the stored output value
    ''' becomes a combo index.
    ''' </summary>
    Private Sub HassinkiForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim Flg As Short

        Call SetCaptions()
        Me.Dock = System.Windows.Forms.DockStyle.Fill

        FormLoadFlg = True

        ' A wait cursor is shown while the database is read and reset to the default at the end.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        'フォーム表示
        Me.Refresh()

        'モード制御
        Call SetUpControls(Me, EditMode)

        ' This runs after SetUpControls, so the name box ends white whatever EditMode set.
        PLPPlnxTxt.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

        '出力コンボボックスに表示
        Call CreCmbsPLPRM()

        'オリジナルデータ取得(DB)
        Flg = GetCurDBPLPRM(SelectMcnk)
        ' The Object True converts to -1 in the Short Flg, and -1 = True holds, so a found row
        ' takes this branch.
        If Flg = True Then

            'グローバルから画面へ(データセット)
            NonDataLbl.Visible = False
            Call SetGlobalToGamenPLPRM()

        Else
            NonDataLbl.Visible = True
            ' With no data the whole parameter panel is hidden and only the no-data label remains.
            BasePicPLPRM.Visible = False

        End If

        ' Cleared only after SetGlobalToGamenPLPRM has set the combo, so later user choices count
        ' as edits.
        FormLoadFlg = False

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub
    ''' <summary>
    ''' Frequency fields accept up to 5 digits with no decimals.
    ''' </summary>
    Private Sub PLPFqmaxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLPFqmaxxTxt.TextChanged
        '入力文字数と小数点以下桁数のチェック
        Input2Num(PLPFqmaxxTxt, 5, 0, 0)
    End Sub
    Private Sub PLPFqmaxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLPFqmaxxTxt.Enter
        EventGotFocus(PLPFqmaxxTxt, 2)
    End Sub
    Private Sub PLPFqmaxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PLPFqmaxxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        TB_PLPRM_Touched = True

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub
    Private Sub PLPFqminxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLPFqminxTxt.TextChanged
        '入力文字数と小数点以下桁数のチェック
        Input2Num(PLPFqminxTxt, 5, 0, 0)
    End Sub
    Private Sub PLPFqminxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLPFqminxTxt.Enter
        EventGotFocus(PLPFqminxTxt, 2)
    End Sub
    Private Sub PLPFqminxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PLPFqminxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        TB_PLPRM_Touched = True

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub
    Private Sub PLPPkmaxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLPPkmaxxTxt.TextChanged
        '入力文字数と小数点以下桁数のチェック
        Input2Num(PLPPkmaxxTxt, 4, 0, 0)
    End Sub
    Private Sub PLPPkmaxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLPPkmaxxTxt.Enter
        EventGotFocus(PLPPkmaxxTxt, 2)
    End Sub
    Private Sub PLPPkmaxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PLPPkmaxxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        TB_PLPRM_Touched = True

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub
    Private Sub PLPPkminxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLPPkminxTxt.TextChanged
        '入力文字数と小数点以下桁数のチェック
        Input2Num(PLPPkminxTxt, 4, 0, 0)
    End Sub
    Private Sub PLPPkminxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLPPkminxTxt.Enter
        EventGotFocus(PLPPkminxTxt, 2)
    End Sub
    Private Sub PLPPkminxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PLPPkminxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        TB_PLPRM_Touched = True

        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' Fires both for user choices and for the index set during load; only the former should mark
    ''' the data touched.
    ''' </summary>
    Private Sub PLPPlsxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLPPlsxCmb.SelectedIndexChanged

        '初期表示時は何もしない。
        If FormLoadFlg Then Exit Sub

        ' A user change of the output selection marks the parameters as edited, like a key press
        ' in the text boxes.
        TB_PLPRM_Touched = True
    End Sub
End Class
