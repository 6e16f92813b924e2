' Shows and edits the one NC parameter record kept for the currently selected machine. On load it
' fills the fixed-choice combos and queries TB_NCPRM by SelectMcnk. SetDBToGlobalNCPRM copies each
' row into the shared gl_NCP* globals, SetGlobalToGamenNCPRM pushes those globals onto the
' controls, and SetEnabledByMctx then enables only the fields that apply to SelectMcnKind. If no
' row is found, the parameter panel is hidden and the no-data label is shown instead. FormLoadFlg
' stays True for the whole load, so changes made by the code itself are not reported. After load,
' most key presses and selection changes set TB_NCPRM_Touched.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class NCForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' True only while NCForm_Load runs. The combo and option handlers test it so that selections
    ''' made while filling the form do not set TB_NCPRM_Touched.
    ''' </summary>
    Dim FormLoadFlg As Boolean

    ''' <summary>
    ''' Rebuilds the two fixed-choice combos from the 1-based tables NCPRMumnxTbl and NCPRMcpuxTbl,
    ''' so table entry i lands at list index i - 1. Clearing first keeps a repeated call from
    ''' duplicating items. SetGlobalToGamenNCPRM depends on this order: it selects the
    ''' decimal-digits combo with the stored value itself and the CPU combo with the stored value
    ''' minus one.
    ''' </summary>
    Sub CreCmbsNCPRM()
        Dim i As Short

        '小数点以下桁数コンボセット
        NCPUmnxCmb.Items.Clear()
        ' With a table count of 0 the loop body never runs and the combo stays empty; the same
        ' holds for the CPU loop below.
        For i = 1 To NCPRMumnxTblCnt
            NCPUmnxCmb.Items.Add((NCPRMumnxTbl(i).Data))
        Next

        'ＣＰＵタイプコンボセット
        NCPCpuxCmb.Items.Clear()
        For i = 1 To NCPRMcpuxTblCnt
            NCPCpuxCmb.Items.Add((NCPRMcpuxTbl(i).Data))
        Next
    End Sub

    ''' <summary>
    ''' Appends the name of every *.dri file in ParentComputerRoot &amp; "DATA\OTHMCN_MD\drivers" to
    ''' the driver combo, using the DmyFileBox file list to read the folder. It does not clear the
    ''' combo itself; SetGlobalToGamenNCPRM clears it just before calling.
    ''' </summary>
    Public Sub NCPdriver_filexCmb_ListDrivers()
        Dim INIValueFile As String
        Dim NextCount As Short

        On Error GoTo filex_catch

        With DmyFileBox
            .Pattern = "*.dri" 'パターンをセット
            .Path = ParentComputerRoot & "DATA\OTHMCN_MD\drivers"
            ' For an empty folder Items.Count - 1 is -1, so nothing is added.
            For NextCount = 0 To DmyFileBox.Items.Count - 1
                INIValueFile = DmyFileBox.Items.Item(NextCount)
                NCPdriver_filexCmb.Items.Add((INIValueFile))
            Next
        End With
        Exit Sub

filex_catch:
        ' Any error in the block above, for example a folder that cannot be opened, lands here.
        ' The message is the error text with the folder suffix appended directly, and items added
        ' before the error stay in the combo.
        MsgBox(ErrorToString(Err.Number) & "DATA\OTHMCN_MD\drivers")
        Err.Clear()
    End Sub

    ''' <summary>
    ''' Loads every caption from the resource library hLib by numeric ID, after setting the form's
    ''' fonts from IDs 10000 and 10001. The three yes/no option pairs share IDs: index 1 gets ID 3
    ''' and index 0 gets ID 4. That matches SetGlobalToGamenNCPRM, which checks index 0 for a stored
    ''' zero.
    ''' </summary>
    Sub SetCaptions()
        RESDEFINE.SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
        Label51(0).Text = MyLoadResString(hLib, 1301)
        NCPArcxOpt(0).Text = MyLoadResString(hLib, 1302)
        NCPArcxOpt(1).Text = MyLoadResString(hLib, 1303)
        NCPshaxOpt(0).Text = MyLoadResString(hLib, 1322)
        NCPshaxOpt(1).Text = MyLoadResString(hLib, 1323)
        ' These IDs run in reverse order (1305 for index 0, 1304 for index 1). Index 0 is still
        ' the button that a stored "0" checks.
        NCPUntxOpt(0).Text = MyLoadResString(hLib, 1305)
        NCPUntxOpt(1).Text = MyLoadResString(hLib, 1304)
        Label51(22).Text = MyLoadResString(hLib, 1306)
        NCPPmxxLbl.Text = MyLoadResString(hLib, 1307)
        NCPCpuxLbl.Text = MyLoadResString(hLib, 1308)
        NCPG25xLbl.Text = MyLoadResString(hLib, 1309)
        NCPAdrxLbl.Text = MyLoadResString(hLib, 1310)
        NCPPtnxLbl.Text = MyLoadResString(hLib, 1311)
        Label51(10).Text = MyLoadResString(hLib, 1312)
        Label51(9).Text = MyLoadResString(hLib, 1313)
        NCPUmvxLbl.Text = MyLoadResString(hLib, 1314)
        NCPArcxLbl.Text = MyLoadResString(hLib, 1315)
        NCPshaxLbl.Text = MyLoadResString(hLib, 1324)
        NCPMxfxLbl.Text = MyLoadResString(hLib, 1316)
        NCPUmmxLbl.Text = MyLoadResString(hLib, 1317)
        Label51(4).Text = MyLoadResString(hLib, 1318)
        Label51(3).Text = MyLoadResString(hLib, 1319)
        Label51(2).Text = MyLoadResString(hLib, 1320)
        Label51(1).Text = MyLoadResString(hLib, 1321)
        NCPPtoxOpt(1).Text = MyLoadResString(hLib, 3)
        NCPInfxOpt(1).Text = MyLoadResString(hLib, 3)
        NCPG25xOpt(1).Text = MyLoadResString(hLib, 3) '有
        NCPPtoxOpt(0).Text = MyLoadResString(hLib, 4)
        NCPInfxOpt(0).Text = MyLoadResString(hLib, 4)
        NCPG25xOpt(0).Text = MyLoadResString(hLib, 4) '無
        NonDataLbl.Text = MyLoadResString(hLib, 5) 'データがありません
        NCPdriver_filexLbl.Text = MyLoadResString(hLib, 1325)
    End Sub

    ''' <summary>
    ''' Enables or disables the parameter inputs by machine kind code. Codes 1, 2, 7 and 9 get
    ''' pattern and address counts. Codes 3, 4, 6, 201–203 and 205–208 also get G25, CPU type and
    ''' punch maximum. Code 11 gets pattern, G25, user memory, maximum files, arc and shaft. Codes
    ''' 12–19 and 161 get the same plus punch maximum. Codes 31–49, 151, 213–239 and 241–244 get
    ''' memory, files, arc, macro version and shaft. Codes not listed, such as 204, change nothing.
    ''' </summary>
    Sub SetEnabledByMctx(ByRef i_mctx As Short)

        If i_mctx = 1 Or i_mctx = 2 Or i_mctx = 7 Or i_mctx = 9 Then
            NCPPtnxLbl.Enabled = True
            NCPPtnxTxt.Enabled = True
            NCPAdrxLbl.Enabled = True
            NCPAdrxTxt.Enabled = True

            ' Within this group only 7 and 9 lose the G25 option, so code 7 leaves pattern and
            ' address enabled with G25 grayed out, while code 1 keeps G25.
            If (i_mctx = 7 Or i_mctx = 9) Then
                NCPG25xLbl.Enabled = False
                NCPG25xOpt(0).Enabled = False
                NCPG25xOpt(1).Enabled = False
            Else
                NCPG25xLbl.Enabled = True
                NCPG25xOpt(0).Enabled = True
                NCPG25xOpt(1).Enabled = True
            End If

            ' CPU type, punch maximum, user memory, maximum files, arc, macro version, shaft and
            ' driver file are all turned off for the 1, 2, 7, 9 group.
            NCPCpuxLbl.Enabled = False
            NCPCpuxCmb.Enabled = False
            NCPPmxxLbl.Enabled = False
            NCPPmxxTxt.Enabled = False
            NCPUmmxLbl.Enabled = False
            NCPUmmxTxt.Enabled = False
            NCPMxfxLbl.Enabled = False
            NCPMxfxTxt.Enabled = False
            NCPArcxLbl.Enabled = False
            NCPArcxOpt(0).Enabled = False
            NCPArcxOpt(1).Enabled = False
            NCPUmvxLbl.Enabled = False
            NCPUmvxTxt.Enabled = False
            NCPshaxLbl.Enabled = False
            NCPshaxOpt(0).Enabled = False
            NCPshaxOpt(1).Enabled = False

            NCPdriver_filexLbl.Enabled = False
            NCPdriver_filexCmb.Enabled = False

        ElseIf i_mctx = 3 Or i_mctx = 4 Or i_mctx = 6 Or i_mctx = 205 Or i_mctx = 201 Or i_mctx = 202 Or i_mctx = 203 Or i_mctx = 206 Or i_mctx = 207 Or i_mctx = 208 Then

            ' This group is the only one that enables the CPU type combo. It leaves every memory,
            ' arc, macro-version and shaft field disabled.
            NCPPtnxLbl.Enabled = True
            NCPPtnxTxt.Enabled = True
            NCPAdrxLbl.Enabled = True
            NCPAdrxTxt.Enabled = True
            NCPG25xLbl.Enabled = True
            NCPG25xOpt(0).Enabled = True
            NCPG25xOpt(1).Enabled = True
            NCPCpuxLbl.Enabled = True
            NCPCpuxCmb.Enabled = True
            NCPPmxxLbl.Enabled = True
            NCPPmxxTxt.Enabled = True
            NCPUmmxLbl.Enabled = False
            NCPUmmxTxt.Enabled = False
            NCPMxfxLbl.Enabled = False
            NCPMxfxTxt.Enabled = False
            NCPArcxLbl.Enabled = False
            NCPArcxOpt(0).Enabled = False
            NCPArcxOpt(1).Enabled = False
            NCPUmvxLbl.Enabled = False
            NCPUmvxTxt.Enabled = False
            NCPshaxLbl.Enabled = False
            NCPshaxOpt(0).Enabled = False
            NCPshaxOpt(1).Enabled = False

            NCPdriver_filexLbl.Enabled = False
            NCPdriver_filexCmb.Enabled = False

        ElseIf i_mctx = 11 Then
            ' Code 11 swaps the address count for user memory, maximum files, arc output and shaft
            ' type; punch maximum stays off.
            NCPPtnxLbl.Enabled = True
            NCPPtnxTxt.Enabled = True
            NCPAdrxLbl.Enabled = False
            NCPAdrxTxt.Enabled = False
            NCPG25xLbl.Enabled = True
            NCPG25xOpt(0).Enabled = True
            NCPG25xOpt(1).Enabled = True
            NCPCpuxLbl.Enabled = False
            NCPCpuxCmb.Enabled = False
            NCPPmxxLbl.Enabled = False
            NCPPmxxTxt.Enabled = False
            NCPUmmxLbl.Enabled = True
            NCPUmmxTxt.Enabled = True
            NCPMxfxLbl.Enabled = True
            NCPMxfxTxt.Enabled = True
            NCPArcxLbl.Enabled = True
            NCPArcxOpt(0).Enabled = True
            NCPArcxOpt(1).Enabled = True
            NCPUmvxLbl.Enabled = False
            NCPUmvxTxt.Enabled = False
            NCPshaxLbl.Enabled = True
            NCPshaxOpt(0).Enabled = True
            NCPshaxOpt(1).Enabled = True

            NCPdriver_filexLbl.Enabled = False
            NCPdriver_filexCmb.Enabled = False

        ElseIf (i_mctx >= 12 And i_mctx <= 19) Or i_mctx = 161 Then

            ' Differs from the code-11 branch only in enabling punch maximum (NCPPmxx).
            NCPPtnxLbl.Enabled = True
            NCPPtnxTxt.Enabled = True
            NCPAdrxLbl.Enabled = False
            NCPAdrxTxt.Enabled = False
            NCPG25xLbl.Enabled = True
            NCPG25xOpt(0).Enabled = True
            NCPG25xOpt(1).Enabled = True
            NCPCpuxLbl.Enabled = False
            NCPCpuxCmb.Enabled = False
            NCPPmxxLbl.Enabled = True
            NCPPmxxTxt.Enabled = True
            NCPUmmxLbl.Enabled = True
            NCPUmmxTxt.Enabled = True
            NCPMxfxLbl.Enabled = True
            NCPMxfxTxt.Enabled = True
            NCPArcxLbl.Enabled = True
            NCPArcxOpt(0).Enabled = True
            NCPArcxOpt(1).Enabled = True
            NCPUmvxLbl.Enabled = False
            NCPUmvxTxt.Enabled = False
            NCPshaxLbl.Enabled = True
            NCPshaxOpt(0).Enabled = True
            NCPshaxOpt(1).Enabled = True

            NCPdriver_filexLbl.Enabled = False
            NCPdriver_filexCmb.Enabled = False

        ElseIf (i_mctx >= 31 And i_mctx <= 49) Or (i_mctx >= 213 And i_mctx <= 239) Or i_mctx = 151 Or (i_mctx >= 241 And i_mctx <= 244) Then
            ' For these codes pattern, address, G25, CPU and punch fields are all off. This is the
            ' only branch that enables the macro version box NCPUmvxTxt.
            NCPPtnxLbl.Enabled = False
            NCPPtnxTxt.Enabled = False
            NCPAdrxLbl.Enabled = False
            NCPAdrxTxt.Enabled = False
            NCPG25xLbl.Enabled = False
            NCPG25xOpt(0).Enabled = False
            NCPG25xOpt(1).Enabled = False
            NCPCpuxLbl.Enabled = False
            NCPCpuxCmb.Enabled = False
            NCPPmxxLbl.Enabled = False
            NCPPmxxTxt.Enabled = False
            NCPUmmxLbl.Enabled = True
            NCPUmmxTxt.Enabled = True
            NCPMxfxLbl.Enabled = True
            NCPMxfxTxt.Enabled = True
            NCPArcxLbl.Enabled = True
            NCPArcxOpt(0).Enabled = True
            NCPArcxOpt(1).Enabled = True
            NCPUmvxLbl.Enabled = True
            NCPUmvxTxt.Enabled = True
            NCPshaxLbl.Enabled = True
            NCPshaxOpt(0).Enabled = True
            NCPshaxOpt(1).Enabled = True

            NCPdriver_filexLbl.Enabled = False
            NCPdriver_filexCmb.Enabled = False

        ElseIf (i_mctx >= 20000 And i_mctx <= 29999) Then

            ' For 20000–29999 only the driver file controls are touched; every other control keeps
            ' the state it already had.
            NCPdriver_filexLbl.Enabled = True
            NCPdriver_filexCmb.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' The order matters. Captions come first. FormLoadFlg is raised before any combo is filled or
    ''' value assigned, and CreCmbsNCPRM must run before SetGlobalToGamenNCPRM, which selects combo
    ''' items by index. Enablement is applied only when a record exists, and the flag is cleared
    ''' only after SetUpControls, so nothing done during load marks the record as touched.
    ''' </summary>
    Private Sub NCForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim SearchFlg As Short

        SetCaptions()

        Me.Dock = System.Windows.Forms.DockStyle.Fill

        FormLoadFlg = True

        ' The wait cursor and the forced repaint appear before the database query, which may take
        ' noticeable time.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Me.Refresh()

        'readonly
        NCPNcnxTxt.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

        CreCmbsNCPRM()

        ' SearchFlg is a Short, so the Boolean result arrives as -1 or 0, and the If below treats
        ' any nonzero value as found.
        SearchFlg = GetCurDBNCPRM(SelectMcnk)

        If SearchFlg Then
            Frame1.Visible = True
            NonDataLbl.Visible = False
            BasePicNCPRM.Visible = True
            ' Controls are filled only when a row was read; in the other branch they keep their
            ' previous contents and are simply hidden.
            SetGlobalToGamenNCPRM()
            ' Enablement is keyed on SelectMcnKind, a different global from SelectMcnk, which is
            ' the database key used above.
            SetEnabledByMctx(SelectMcnKind)

        Else
            Frame1.Visible = False
            NonDataLbl.Visible = True
            BasePicNCPRM.Visible = False
        End If

        'モードの設定
        SetUpControls(Me, EditMode)

        FormLoadFlg = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns True only if the query succeeded and returned at least one row. It returns False
    ''' after showing message 32000 on a query error, or silently when no row matches. Each row read
    ''' overwrites the same gl_NCP* globals, so if several rows match, the last one read wins.
    ''' </summary>
    Function GetCurDBNCPRM(ByRef i_mcnk As String) As Boolean
        On Error Resume Next
        Dim RsCnt As Short
        Dim SQLDef As String

        ' Starts as True; only the error path and the zero-row check below set it to False.
        GetCurDBNCPRM = True
        'select * from TB_NCPRM where NCPmcnk = '%s'
        SQLDef = "select * from TB_NCPRM where NCPmcnk = '" & Replace(Trim(i_mcnk & Space(20)), "'", "''") & "'"
        ' SQLDef holds the key trimmed of surrounding spaces with each single quote doubled. For
        ' example, a key O'K becomes the literal 'O''K' and stays a valid quoted string.
        NcprmRS = MasinfDB.OpenResultset(SQLDef, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
        ' Under On Error Resume Next a failed call does not stop the function, so success is
        ' judged here instead: rdoErrors(0).SQLRetcode must be 0 or 1. Any other code shows
        ' message 32000 with no arguments (ErrArgCnt = 0) and returns False.
        If (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            GetCurDBNCPRM = False
            Exit Function
        End If

        RsCnt = 0
        Do Until NcprmRS.EOF
            ' SetDBToGlobalNCPRM reads its row from CurRS, so CurRS must point at this recordset
            ' before each call.
            CurRS = NcprmRS
            Call SetDBToGlobalNCPRM(RsCnt)
            NcprmRS.MoveNext()
            RsCnt = RsCnt + 1
        Loop

        'データがない場合
        If RsCnt = 0 Then
            GetCurDBNCPRM = False
        End If

        NcprmRS.Close()


    End Function

    ''' <summary>
    ''' Copies the current CurRS row into the gl_NCP* string globals. The two text columns are
    ''' concatenated with one space and then trimmed, so a Null column yields "" instead of an
    ''' error. Numeric columns go through DecimalFormat with a pair of numbers per column. For
    ''' address, memory, maximum files, pattern, user memory and macro version, the pair matches the
    ''' one the form later passes to Input2Num for the same text box, e.g. 4,0 for NCPUmmx and 1,1
    ''' for NCPUmvx.
    ''' </summary>
    Sub SetDBToGlobalNCPRM(ByRef i_idx As Short)
        gl_NCPncnx = Trim(CurRS.rdoColumns("NCPncnx").Value & Space(1))
        gl_NCPuntx = DecimalFormat(CurRS.rdoColumns("NCPuntx"), 1, 0)
        gl_NCPptox = DecimalFormat(CurRS.rdoColumns("NCPptox"), 1, 0)
        gl_NCPumnx = DecimalFormat(CurRS.rdoColumns("NCPumnx"), 1, 0)
        gl_NCPummx = DecimalFormat(CurRS.rdoColumns("NCPummx"), 4, 0)
        gl_NCPmxfx = DecimalFormat(CurRS.rdoColumns("NCPmxfx"), 5, 0)
        gl_NCParcx = DecimalFormat(CurRS.rdoColumns("NCParcx"), 1, 0)
        gl_NCPumvx = DecimalFormat(CurRS.rdoColumns("NCPumvx"), 1, 1)
        gl_NCPinfx = DecimalFormat(CurRS.rdoColumns("NCPinfx"), 1, 0)
        gl_NCPmcxx = DecimalFormat(CurRS.rdoColumns("NCPmcxx"), 5, 0)
        gl_NCPptnx = DecimalFormat(CurRS.rdoColumns("NCPptnx"), 2, 0)
        gl_NCPadrx = DecimalFormat(CurRS.rdoColumns("NCPadrx"), 3, 0)
        gl_NCPg25x = DecimalFormat(CurRS.rdoColumns("NCPg25x"), 1, 0)
        gl_NCPcpux = DecimalFormat(CurRS.rdoColumns("NCPcpux"), 1, 0)
        gl_NCPpmxx = DecimalFormat(CurRS.rdoColumns("NCPpmxx"), 5, 0)
        gl_NCPcodx = DecimalFormat(CurRS.rdoColumns("NCPcodx"), 1, 0)
        gl_NCP50wx = DecimalFormat(CurRS.rdoColumns("NCP50wx"), 1, 0)
        gl_NCPblkx = DecimalFormat(CurRS.rdoColumns("NCPblkx"), 1, 0)
        gl_NCPg06x = DecimalFormat(CurRS.rdoColumns("NCPg06x"), 1, 0)
        gl_NCPbbcx = DecimalFormat(CurRS.rdoColumns("NCPbbcx"), 1, 0)
        gl_NCPtplx = DecimalFormat(CurRS.rdoColumns("NCPtplx"), 1, 0)
        gl_NCPmcmx = DecimalFormat(CurRS.rdoColumns("NCPmcmx"), 5, 0)
        ' The column is named NCPshaft_typex but the global is gl_NCPshax, which drives the
        ' NCPshaxOpt pair.
        gl_NCPshax = DecimalFormat(CurRS.rdoColumns("NCPshaft_typex"), 1, 0)
        gl_NCPdriver_filex = Trim(CurRS.rdoColumns("NCPdriver_filex").Value & Space(1))

    End Sub


    ''' <summary>
    ''' Pushes the gl_NCP* globals onto the controls and rebuilds the driver file list. Two-state
    ''' fields select option index 0 for a zero value and index 1 otherwise. Combos get
    ''' SelectedIndex -1 (no selection) when their global is blank. FormLoadFlg must be True while
    ''' this runs, or every assignment would set TB_NCPRM_Touched.
    ''' </summary>
    Sub SetGlobalToGamenNCPRM()
        Dim STR_unit As String

        '装置名称
        NCPNcnxTxt.Text = gl_NCPncnx
        'データ単位
        If Trim(gl_NCPuntx) = "0" Then
            ' Only a trimmed "0" checks index 0; any other text, including an empty string, checks
            ' index 1. For example, gl_NCPuntx = "1" checks NCPUntxOpt(1).
            NCPUntxOpt(0).Checked = True
        Else
            NCPUntxOpt(1).Checked = True
        End If
        '小数点
        If Trim(gl_NCPptox) = "0" Then
            NCPPtoxOpt(0).Checked = True
        Else
            NCPPtoxOpt(1).Checked = True
        End If
        '小数点以下桁数-->コンボ
        If Trim(gl_NCPumnx) = "" Then
            NCPUmnxCmb.SelectedIndex = -1
        Else
            ' The stored value is used directly as the list index, so stored 0 selects the first
            ' NCPRMumnxTbl entry (table index 1).
            NCPUmnxCmb.SelectedIndex = MyVal(gl_NCPumnx)
        End If

        'ユーザーメモリ-->テキストボックス
        NCPUmmxTxt.Text = Trim(gl_NCPummx)
        '最大登録ファイル数-->テキストボックス
        NCPMxfxTxt.Text = Trim(gl_NCPmxfx)
        '円弧出力
        STR_unit = Trim(gl_NCParcx)
        ' Unlike the string tests above, the arc, integer-input and G25 pairs compare MyVal of the
        ' text with 0.
        If MyVal(STR_unit) = 0 Then
            NCPArcxOpt(0).Checked = True
        Else
            NCPArcxOpt(1).Checked = True
        End If
        '軸移動タイプ
        If Trim(gl_NCPshax) = "0" Then
            NCPshaxOpt(0).Checked = True
        Else
            NCPshaxOpt(1).Checked = True
        End If
        'ユーザーマクロバージョン-->テキストボックス
        NCPUmvxTxt.Text = Trim(gl_NCPumvx)

        '整数入力
        STR_unit = Trim(gl_NCPinfx)
        If MyVal(STR_unit) = 0 Then
            NCPInfxOpt(0).Checked = True
        Else
            NCPInfxOpt(1).Checked = True
        End If

        'マクロ最大記憶数-->テキストボックス
        NCPMcxxTxt.Text = Trim(gl_NCPmcxx)
        'パターン記憶数-->テキストボックス
        NCPPtnxTxt.Text = Trim(gl_NCPptnx)
        'アドレス記憶数-->テキストボックス
        NCPAdrxTxt.Text = Trim(gl_NCPadrx)
        'Ｇ２５出力
        STR_unit = Trim(gl_NCPg25x)
        If MyVal(STR_unit) = 0 Then
            NCPG25xOpt(0).Checked = True
        Else
            NCPG25xOpt(1).Checked = True
        End If
        'CPU TYPE
        If Trim(gl_NCPcpux) = "" Then
            NCPCpuxCmb.SelectedIndex = -1
        Else
            ' CPU codes are stored 1-based, so stored 1 selects list index 0, which is the first
            ' NCPRMcpuxTbl entry.
            NCPCpuxCmb.SelectedIndex = MyVal(Trim(gl_NCPcpux)) - 1
        End If

        '最大パンチ数-->テキストボックス
        NCPPmxxTxt.Text = Trim(gl_NCPpmxx)
        'メモリ容量-->テキストボックス
        NCPMcmxTxt.Text = Trim(gl_NCPmcmx)

        ' Clearing first is required because NCPdriver_filexCmb_ListDrivers only appends; without
        ' it each reload would repeat the file names.
        NCPdriver_filexCmb.Items.Clear()
        Call NCPdriver_filexCmb_ListDrivers()

        If Trim(gl_NCPdriver_filex) = "" Then
            NCPdriver_filexCmb.SelectedIndex = -1
        Else
            ' The driver is chosen by its file name text, not by index, because the list order
            ' comes from the folder contents.
            NCPdriver_filexCmb.Text = gl_NCPdriver_filex
        End If
    End Sub


    ''' <summary>
    ''' CheckedChanged fires both for the button being unchecked and for the one being checked.
    ''' Testing eventSender.Checked counts only the newly checked button, and FormLoadFlg excludes
    ''' changes made by SetGlobalToGamenNCPRM. The same pattern is used by every option-pair handler
    ''' below.
    ''' </summary>
    Private Sub NCPArcxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPArcxOpt.CheckedChanged
        If eventSender.Checked And Not FormLoadFlg Then
            Dim Index As Short = NCPArcxOpt.GetIndex(eventSender)
            TB_NCPRM_Touched = True
        End If
    End Sub

    ''' <summary>
    ''' SelectedIndexChanged also fires when Items.Clear and the Text assignment run during load;
    ''' the FormLoadFlg test ignores those.
    ''' </summary>
    Private Sub NCPdriver_filexCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPdriver_filexCmb.SelectedIndexChanged
        If FormLoadFlg Then Exit Sub
        TB_NCPRM_Touched = True
    End Sub

    Private Sub NCPshaxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPshaxOpt.CheckedChanged
        If eventSender.Checked And Not FormLoadFlg Then
            Dim Index As Short = NCPshaxOpt.GetIndex(eventSender)
            TB_NCPRM_Touched = True
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other combo handlers, this one has no FormLoadFlg test, so any selection change
    ''' sets the flag.
    ''' </summary>
    Private Sub NCPNctxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPNctxCmb.SelectedIndexChanged
        TB_NCPRM_Touched = True
    End Sub

    Private Sub NCPPtoxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPPtoxOpt.CheckedChanged
        If eventSender.Checked And Not FormLoadFlg Then
            Dim Index As Short = NCPPtoxOpt.GetIndex(eventSender)
            TB_NCPRM_Touched = True
        End If
    End Sub

    ''' <summary>
    ''' TextChanged only reformats the text through Input2Num and never sets TB_NCPRM_Touched. The
    ''' text assigned during load is therefore not treated as an edit; user typing is caught by
    ''' KeyPress instead.
    ''' </summary>
    Private Sub NCPAdrxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPAdrxTxt.TextChanged
        Call Input2Num(NCPAdrxTxt, 3, 0, 0)
    End Sub
    Private Sub NCPAdrxTxt_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles NCPAdrxTxt.Enter
        ' Numeric boxes pass 2 to EventGotFocus; the machine-name box passes 1.
        Call EventGotFocus(NCPAdrxTxt, 2)
    End Sub

    ''' <summary>
    ''' TB_NCPRM_Touched is set before the key is filtered, so even a key that EventKeyPress rejects
    ''' marks the record as changed. The possibly rewritten code is written back, and a code of 0
    ''' sets Handled, which discards the key. Every numeric KeyPress handler below follows this
    ''' pattern.
    ''' </summary>
    Private Sub NCPAdrxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles NCPAdrxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_NCPRM_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub NCPMcmxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPMcmxTxt.TextChanged
        Call Input2Num(NCPMcmxTxt, 5, 0, 0)
    End Sub
    Private Sub NCPMcmxTxt_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles NCPMcmxTxt.Enter
        Call EventGotFocus(NCPMcmxTxt, 2)
    End Sub
    Private Sub NCPMcmxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles NCPMcmxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_NCPRM_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub NCPMcxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPMcxxTxt.TextChanged
        ' This box allows 10 digits through Input2Num, while SetDBToGlobalNCPRM formats NCPmcxx
        ' with 5.
        Call Input2Num(NCPMcxxTxt, 10, 0, 0)
    End Sub
    Private Sub NCPMcxxTxt_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles NCPMcxxTxt.Enter
        Call EventGotFocus(NCPMcxxTxt, 2)
    End Sub
    Private Sub NCPMcxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles NCPMcxxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_NCPRM_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub NCPMxfxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPMxfxTxt.TextChanged
        Call Input2Num(NCPMxfxTxt, 5, 0, 0)
    End Sub
    Private Sub NCPMxfxTxt_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles NCPMxfxTxt.Enter
        Call EventGotFocus(NCPMxfxTxt, 2)
    End Sub
    Private Sub NCPMxfxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles NCPMxfxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_NCPRM_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Forces upper case and strips leading and trailing spaces on every change, then moves the
    ''' caret to the end, because replacing Text resets it. Typing "ab" shows "AB", and a space
    ''' typed at the end disappears at once. The nested TextChanged raised by the assignment
    ''' produces the same text, so the repetition stops there.
    ''' </summary>
    Private Sub NCPNcnxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPNcnxTxt.TextChanged
        NCPNcnxTxt.Text = UCase(Trim(NCPNcnxTxt.Text))
        NCPNcnxTxt.SelectionStart = Len(NCPNcnxTxt.Text)
    End Sub
    Private Sub NCPNcnxTxt_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles NCPNcnxTxt.Enter
        Call EventGotFocus(NCPNcnxTxt, 1)
    End Sub
    ''' <summary>
    ''' Unlike the numeric boxes, this KeyPress does not set TB_NCPRM_Touched.
    ''' </summary>
    Private Sub NCPNcnxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles NCPNcnxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub NCPPmxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPPmxxTxt.TextChanged
        ' Ten digits are allowed here, while NCPpmxx is formatted with 5 when read from the
        ' database.
        Call Input2Num(NCPPmxxTxt, 10, 0, 0)
    End Sub
    Private Sub NCPPmxxTxt_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles NCPPmxxTxt.Enter
        Call EventGotFocus(NCPPmxxTxt, 2)
    End Sub
    Private Sub NCPPmxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles NCPPmxxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_NCPRM_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub NCPPtnxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPPtnxTxt.TextChanged
        Call Input2Num(NCPPtnxTxt, 2, 0, 0)
    End Sub
    Private Sub NCPPtnxTxt_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles NCPPtnxTxt.Enter
        Call EventGotFocus(NCPPtnxTxt, 2)
    End Sub
    Private Sub NCPPtnxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles NCPPtnxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_NCPRM_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub NCPUmmxTxt_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles NCPUmmxTxt.Enter
        Call EventGotFocus(NCPUmmxTxt, 2)
    End Sub
    Private Sub NCPUmmxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles NCPUmmxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_NCPRM_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same 1,1 pair that DecimalFormat applies to NCPumvx in SetDBToGlobalNCPRM.
    ''' </summary>
    Private Sub NCPUmvxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPUmvxTxt.TextChanged
        Call Input2Num(NCPUmvxTxt, 1, 1, 0)
    End Sub
    Private Sub NCPUmvxTxt_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles NCPUmvxTxt.Enter
        Call EventGotFocus(NCPUmvxTxt, 2)
    End Sub
    Private Sub NCPUmvxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles NCPUmvxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TB_NCPRM_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The form selects this combo's index during load; FormLoadFlg keeps that selection from
    ''' counting as an edit.
    ''' </summary>
    Private Sub NCPUmnxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPUmnxCmb.SelectedIndexChanged
        If FormLoadFlg Then Exit Sub
        TB_NCPRM_Touched = True
    End Sub

    Private Sub NCPUntxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPUntxOpt.CheckedChanged
        If eventSender.Checked And Not FormLoadFlg Then
            Dim Index As Short = NCPUntxOpt.GetIndex(eventSender)
            TB_NCPRM_Touched = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the decimal-digits combo: only selections made after load set the flag.
    ''' </summary>
    Private Sub NCPCpuxCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPCpuxCmb.SelectedIndexChanged
        If FormLoadFlg Then Exit Sub
        TB_NCPRM_Touched = True
    End Sub

    Private Sub NCPG25xOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPG25xOpt.CheckedChanged
        If eventSender.Checked And Not FormLoadFlg Then
            Dim Index As Short = NCPG25xOpt.GetIndex(eventSender)
            TB_NCPRM_Touched = True
        End If
    End Sub

    Private Sub NCPInfxOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPInfxOpt.CheckedChanged
        If eventSender.Checked And Not FormLoadFlg Then
            Dim Index As Short = NCPInfxOpt.GetIndex(eventSender)
            TB_NCPRM_Touched = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same 4,0 pair that DecimalFormat applies to NCPummx in SetDBToGlobalNCPRM.
    ''' </summary>
    Private Sub NCPUmmxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NCPUmmxTxt.TextChanged
        Call Input2Num(NCPUmmxTxt, 4, 0, 0)
    End Sub
End Class
