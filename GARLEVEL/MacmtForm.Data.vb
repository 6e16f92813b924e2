' Loads one machine's settings from TB_MACMT and its kind 3 and kind 5 rows from TB_MACHINE_OPTION
' into global variables, then copies those globals into the form's controls. The Activated handler
' drives the sequence once per load. It resets the option globals, fills the two combo boxes from
' lookup tables, and runs both query functions, which store their resultsets in CurRS/CurRS2 and
' call the matching SetDBToGlobal routine. Only when both report True does SetGlobalToGamenMACMT
' copy the globals into the controls. The combo boxes must be filled first, because that routine
' finds the selected index among their items. The file also holds handlers for the add-time button
' and the DaixTxt box.
Option Strict Off
Option Explicit On
Imports RDO
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class MacmtForm
	Inherits System.Windows.Forms.Form

    Public Sub SetDBToGlobalMACMT()
        ' Appending a space before Trim gives a plain string with the surrounding blanks removed,
        ' rather than the raw column object.
        gl_MACtfmx = Trim(CurRS.rdoColumns("MACtfmx").Value & Space(1))
        gl_MACstgx = Trim(CurRS.rdoColumns("MACstgx").Value & Space(1))
        ' The three origin values take their third DecimalFormat argument from the machine kind
        ' through GetUnderKetaByMctx. The other fields use either the shared gl_keta or a fixed 0.
        gl_MACogxx = DecimalFormat(CurRS.rdoColumns("MACogxx"), 4, GetUnderKetaByMctx(SelectMcnKind))
        gl_MACogyx = DecimalFormat(CurRS.rdoColumns("MACogyx"), 4, GetUnderKetaByMctx(SelectMcnKind))
        gl_MACogzx = DecimalFormat(CurRS.rdoColumns("MACogzx"), 4, GetUnderKetaByMctx(SelectMcnKind))
        gl_MACaxix = DecimalFormat(CurRS.rdoColumns("MACaxix"), 4, gl_keta)
        gl_MACaxax = DecimalFormat(CurRS.rdoColumns("MACaxax"), 4, gl_keta)
        gl_MACayix = DecimalFormat(CurRS.rdoColumns("MACayix"), 4, gl_keta)
        gl_MACayax = DecimalFormat(CurRS.rdoColumns("MACayax"), 4, gl_keta)
        gl_MACtonx = DecimalFormat(CurRS.rdoColumns("MACtonx"), 3, 0)
        gl_MACpfmx = DecimalFormat(CurRS.rdoColumns("MACpfmx"), 1, 0)
        gl_MACmwtx = DecimalFormat(CurRS.rdoColumns("MACmwtx"), 2, gl_keta)
        gl_MAChitx = DecimalFormat(CurRS.rdoColumns("MAChitx"), 4, 0)
        gl_MACprsx = DecimalFormat(CurRS.rdoColumns("MACprsx"), 4, 0)
        gl_MACnbpx = DecimalFormat(CurRS.rdoColumns("MACnbpx"), 2, gl_keta)
        gl_MACnbax = DecimalFormat(CurRS.rdoColumns("MACnbax"), 2, gl_keta)
        gl_MACcmxx = DecimalFormat(CurRS.rdoColumns("MACcmxx"), 4, gl_keta)
        gl_MACcpfx = DecimalFormat(CurRS.rdoColumns("MACcpfx"), 1, 0)
        gl_MACcmix = DecimalFormat(CurRS.rdoColumns("MACcmix"), 4, gl_keta)
        gl_MACcatx = DecimalFormat(CurRS.rdoColumns("MACcatx"), 1, 0)
        gl_MACcyox = DecimalFormat(CurRS.rdoColumns("MACcyox"), 3, gl_keta)
        gl_MACcydx = DecimalFormat(CurRS.rdoColumns("MACcydx"), 3, gl_keta)
        gl_MACcrfx = DecimalFormat(CurRS.rdoColumns("MACcrfx"), 1, 0)
        gl_MACairx = DecimalFormat(CurRS.rdoColumns("MACairx"), 1, 0)
        gl_MACasmx = DecimalFormat(CurRS.rdoColumns("MACasmx"), 3, 0)
        gl_MACaemx = DecimalFormat(CurRS.rdoColumns("MACaemx"), 3, 0)
        gl_MACenex = DecimalFormat(CurRS.rdoColumns("MACenex"), 1, 0)
        gl_MACesmx = DecimalFormat(CurRS.rdoColumns("MACesmx"), 3, 0)
        gl_MACeemx = DecimalFormat(CurRS.rdoColumns("MACeemx"), 3, 0)
        gl_MACmtpx = DecimalFormat(CurRS.rdoColumns("MACmtpx"), 1, 0)
    End Sub

    ''' <summary>
    ''' Rows of Kind 3 fill the table-upgrade globals, and rows of Kind 5 fill the MTP/TAP globals,
    ''' reading the same three columns. Any other kind changes nothing. It is called once per row,
    ''' so a later row of the same kind overwrites an earlier one.
    ''' </summary>
    Public Sub SetDBToGlobalMACMT2(ByVal strKind As String)
        If Trim(strKind) = "3" Then
            gl_Excuse_flag = DecimalFormat(CurRS2.rdoColumns("Excuse_flag"), 1, 0)
            gl_Mcode_1 = DecimalFormat(CurRS2.rdoColumns("Mcode_1"), 3, 0)
            gl_Mcode_2 = DecimalFormat(CurRS2.rdoColumns("Mcode_2"), 3, 0)
        ElseIf Trim(strKind) = "5" Then
            gl_MTPExcuse_flag = DecimalFormat(CurRS2.rdoColumns("Excuse_flag"), 1, 0)
            gl_MTPMcode_1 = DecimalFormat(CurRS2.rdoColumns("Mcode_1"), 3, 0)
            gl_MTPMcode_2 = DecimalFormat(CurRS2.rdoColumns("Mcode_2"), 3, 0)
        End If
    End Sub

    Public Sub SetGlobalToGamenMACMT()
        ' Errors are skipped so that one bad index or value does not stop the remaining controls
        ' from being filled, and IgnoreEvent is still reset at the end.
        On Error Resume Next

        Dim i As Short
        '制御変数[IgnoreEvent]を[TRUE]に設定する
        IgnoreEvent = True

        ' When the combo box is hidden, the stored value is shown as label text instead of being
        ' selected from the list.
        If TfmxCmb.Visible = True Then
            i = GetCmbIdx(TfmxCmb, gl_MACtfmx)
            TfmxCmb.SelectedIndex = i
        Else
            TfmxLbl.Text = gl_MACtfmx
        End If
        If StgxCmb.Visible = True Then
            i = GetCmbIdx(StgxCmb, gl_MACstgx)
            StgxCmb.SelectedIndex = i
        Else
            StgxLbl.Visible = True
            StgxLbl.Text = gl_MACstgx
        End If
        OgxxTxt.Text = gl_MACogxx
        OgyxTxt.Text = gl_MACogyx
        OgzxTxt.Text = gl_MACogzx
        AxixTxt.Text = gl_MACaxix
        AxaxTxt.Text = gl_MACaxax
        AyixTxt.Text = gl_MACayix
        AyaxTxt.Text = gl_MACayax
        ' With SI units on, the displayed tonnage is the stored value times ten; for example, a
        ' stored 5 shows as 50.
        If SIUnitsIsOn = True Then
            TonxTxt.Text = MyVal(gl_MACtonx) * 10
        Else
            TonxTxt.Text = MyVal(gl_MACtonx)
        End If

        ' GetAriNasiIdx turns the field name and stored flag into an index into the option-button
        ' array. That button is then checked, which leaves its group partner unchecked.
        i = GetAriNasiIdx("MACpfmx", gl_MACpfmx)
        PfmxOpt(i).Checked = True

        MwtxTxt.Text = gl_MACmwtx
        HitxTxt.Text = gl_MAChitx
        PrsxTxt.Text = gl_MACprsx
        NbpxTxt.Text = gl_MACnbpx
        NbaxTxt.Text = gl_MACnbax
        CmxxTxt.Text = gl_MACcmxx

        i = GetAriNasiIdx("MACcpfx", gl_MACcpfx)
        CpfxOpt(i).Checked = True

        CmixTxt.Text = gl_MACcmix

        i = GetAriNasiIdx("MACcatx", gl_MACcatx)
        CatxOpt(i).Checked = True

        CyoxTxt.Text = gl_MACcyox
        CydxTxt.Text = gl_MACcydx

        i = GetAriNasiIdx("MACcrfx", gl_MACcrfx)
        CrfxOpt(i).Checked = True

        i = GetAriNasiIdx("MACairx", gl_MACairx)
        AirxOpt(i).Checked = True

        AsmxTxt.Text = gl_MACasmx
        AemxTxt.Text = gl_MACaemx

        i = GetAriNasiIdx("MACenex", gl_MACenex)
        EnexOpt(i).Checked = True

        EsmxTxt.Text = gl_MACesmx
        EemxTxt.Text = gl_MACeemx

        i = GetAriNasiIdx("MACmtpx", gl_MACmtpx)
        MtpxOpt(i).Checked = True

        ' Both option groups read the Excuse_flag mapping. The table-upgrade group uses the Kind 3
        ' value, and the MPT/TAP group uses the Kind 5 value.
        i = GetAriNasiIdx("Excuse_flag", gl_Excuse_flag)
        TableUpOpt(i).Checked = True
        TsmxTxt.Text = gl_Mcode_1
        TemxTxt.Text = gl_Mcode_2

        'TAP/MPT Table Upgrade
        i = GetAriNasiIdx("Excuse_flag", gl_MTPExcuse_flag)
        MPTTAPOpt(i).Checked = True
        TMPTsTxt.Text = gl_MTPMcode_1
        TMPTeTxt.Text = gl_MTPMcode_2

        '[IgnoreEvent]を[FALSE]に設定する
        IgnoreEvent = False
    End Sub

    '機能      :MACHINE_OPTIONデータベースを検索する。
    '入力／出力:i_mcnk    (I)検索対象の機種キー
    '戻り値    :データがEOFならFALSE
    '           それ以外はTRUE
    Public Function GetCurDBMACMT(ByRef i_mcnk As String) As Boolean
        ' Returns False either when the query reports an error, after showing message 32000, or
        ' when no row matches. Otherwise, only the first matching row is copied into the globals.
        On Error Resume Next

        Dim strSQL As String

        GetCurDBMACMT = True
        ' Padding and then trimming leaves just the trimmed key. Doubling single quotes keeps a
        ' key containing an apostrophe inside the SQL string literal.
        strSQL = "select * from TB_MACMT where MACmcnk = '" & Replace(Trim(i_mcnk & Space(20)), "'", "''") & "' order by MACmcnk"

        MacmtRS = MasinfDB.OpenResultset(strSQL, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
        ' Success is judged by the first entry of the engine's error collection: either plain
        ' success or success with info counts.
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = SQL_SUCCESS Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = SQL_SUCCESS_WITH_INFO Then
            'Do Nothing
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            GetCurDBMACMT = False
            Exit Function
        End If

        If MacmtRS.EOF = False Then
            ' SetDBToGlobalMACMT reads from CurRS, so the resultset must be assigned there before
            ' the call.
            CurRS = MacmtRS
            SetDBToGlobalMACMT()
        Else
            GetCurDBMACMT = False
        End If
        MacmtRS.Close()
    End Function

    '機能      :MACHINE_OPTIONデータベースを検索する。
    '入力／出力:i_mcnk    (I)検索対象の機種キー
    '戻り値    :データがEOFならFALSE
    '           それ以外はTRUE
    Public Function GetCurDBMACMT2(ByRef i_mcnk As String) As Boolean
        On Error Resume Next

        Dim blnGFlag As Boolean
        Dim strSQL As String

        GetCurDBMACMT2 = True
        ' Only option rows of Kind 3 or Kind 5 are fetched for the machine.
        strSQL = "select * from TB_MACHINE_OPTION where Mac_name = '" & Replace(Trim(i_mcnk & Space(20)), "'", "''") & "' AND (Kind = 3 or Kind = 5) order by Mac_name"

        Machine_OpRS = MasinfDB.OpenResultset(strSQL, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = SQL_SUCCESS Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = SQL_SUCCESS_WITH_INFO Then
            'Do Nothing
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            GetCurDBMACMT2 = False
            Exit Function
        End If

        ' An empty result marks the function False but does not exit. The loop then runs zero
        ' times and Table_MPT_TAP ends up disabled.
        If Machine_OpRS.EOF = True Then
            GetCurDBMACMT2 = False
        End If

        blnGFlag = False
        Do Until Machine_OpRS.EOF
            CurRS2 = Machine_OpRS
            ' Each row passes its Kind to the dispatcher, where it is compared as a trimmed string
            ' against "3" and "5".
            Call SetDBToGlobalMACMT2(CurRS2.rdoColumns("Kind").Value)
            If CurRS2.rdoColumns("Kind").Value = 5 Then
                blnGFlag = True
            End If
            Machine_OpRS.MoveNext()
        Loop

        ' A Kind 5 row enables Table_MPT_TAP unless the machine kind falls in a listed range. For
        ' example, kind 35 disables it and kind 140 enables it.
        If blnGFlag Then
            Select Case SelectMcnKind
                Case 30 To 49, 130 To 139, 150 To 159, 230 To 239, 241 To 244
                    Table_MPT_TAP.Enabled = False
                Case Else
                    Table_MPT_TAP.Enabled = True

            End Select
        Else
            Table_MPT_TAP.Enabled = False

        End If


        Machine_OpRS.Close()
    End Function

    '機能      :全てのコンボボックスを初期化する。
    Public Sub CreMyCmbs()
        ' Both lists are rebuilt from their lookup tables on every call.
        CreTfmxCmb()
        CreStgxCmb()
    End Sub

    '機能      :送り
    Public Sub CreTfmxCmb()
        On Error Resume Next

        Dim strSQL As String
        Dim rs1 As RDO.rdoResultset

        Dim tmp_tfmk As String

        strSQL = "select * from TB_TURFM"

        ' A forward-only, read-only resultset is enough, because the rows are read in a single
        ' pass.
        rs1 = MasinfDB.OpenResultset(strSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = SQL_SUCCESS Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = SQL_SUCCESS_WITH_INFO Then
            'Do Nothing
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            Exit Sub
        End If

        ' Clearing first keeps items from being duplicated if the list is rebuilt.
        TfmxCmb.Items.Clear()

        Do Until rs1.EOF
            tmp_tfmk = Trim(rs1.rdoColumns("TFMtfmk").Value & Space(1))
            ' Entries whose first two characters are "IT" in any case are left out of the list;
            ' for example, "it10" is skipped.
            If UCase(VB.Left(tmp_tfmk, 2)) = "IT" Then
            Else
                TfmxCmb.Items.Add(Trim(rs1.rdoColumns("TFMtfmk").Value & Space(1)))
            End If
            rs1.MoveNext()
        Loop

        rs1.Close()
        Exit Sub
    End Sub

    '機能      :状態選択
    Public Sub CreStgxCmb()
        On Error Resume Next

        Dim strSQL As String
        Dim strData As String
        Dim rs As RDO.rdoResultset

        strSQL = "select * from TB_STRGE"

        rs = MasinfDB.OpenResultset(strSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = SQL_SUCCESS Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = SQL_SUCCESS_WITH_INFO Then
            'Do Nothing
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            Exit Sub
        End If

        ' Every storage key is added unfiltered, trimmed the same way as the feed keys.
        StgxCmb.Items.Clear()

        Do Until rs.EOF
            strData = Trim(rs.rdoColumns("STGstgk").Value & Space(1))
            StgxCmb.Items.Add(strData)
            rs.MoveNext()
        Loop

        rs.Close()
        Exit Sub
    End Sub

    Private Sub AddTimeBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AddTimeBtn.Click
        Dim ClpPos As Integer
        Dim NcTypeFlag As Integer
        Dim wRes As Integer

        ' If neither clamp option is checked, ClpPos keeps its default of 0.
        If CpfxOpt(0).Checked Then
            ClpPos = 0
        ElseIf CpfxOpt(1).Checked Then
            ClpPos = 1
        End If

        ' Only NC types 1003, 1103 and 1203 pass a flag of 1 to the dialog.
        Select Case SelectMcnNCType
            Case 1003, 1103, 1203
                NcTypeFlag = 1
            Case Else
                NcTypeFlag = 0
        End Select

        wRes = Cam_AddTime_PrmDlg(SelectMcnk, SelectMcnKind, ClpPos, NcTypeFlag)

        ' Any nonzero result from the dialog is reported with message 30085.
        If wRes <> 0 Then
            ErrArgCnt = 0
            DspErrMsg(30085, ErrArgCnt, ErrArgTbl)
        End If
    End Sub

    Private Sub DaixTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DaixTxt.TextChanged
        ' The entry is re-checked through Input2Num on every text change.
        Input2Num(DaixTxt, 2, 0, 0)
    End Sub

    Private Sub DaixTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DaixTxt.Enter
        EventGotFocus(DaixTxt, 2)
    End Sub

    Private Sub DaixTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles DaixTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Any key press marks the TB_MACMT data as touched, before EventKeyPress may rewrite or
        ' cancel the key.
        TB_MACMT_Touched = True
        EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' A KeyAscii of 0 after EventKeyPress means the key was rejected, so the event is marked
        ' handled to keep it out of the box.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub MacmtForm_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated

        ' FALSEチェック
        If (FormLoadFlg = False) Then
            Exit Sub
        End If


        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        'Initialized global variables before getting data from MACHINE_OPTION.

        gl_Excuse_flag = 0
        ' These are reset because a machine may lack Kind 3 or Kind 5 rows. Without the reset,
        ' values left from a previously shown machine would be displayed.
        gl_Mcode_1 = ""
        gl_Mcode_2 = ""
        gl_MTPExcuse_flag = 0
        gl_MTPMcode_1 = ""
        gl_MTPMcode_2 = ""

        McnTypeLbl.Text = GetDspMcnTypeStr(SelectMcnKind)

        Call CreMyCmbs()
        Call SetEnabledByMctx(SelectMcnKind)

        ' The Boolean results are held as Integers, so True becomes -1. Both queries must succeed
        ' for the data panel to be shown; otherwise only NonDataLbl appears.
        Dim blnTB_MACMT, blnTB_Machine_Option As Integer
        blnTB_MACMT = GetCurDBMACMT(SelectMcnk)
        blnTB_Machine_Option = GetCurDBMACMT2(SelectMcnk)

        If (blnTB_MACMT = -1 And blnTB_Machine_Option = -1) Then
            NonDataLbl.Visible = False
            BasePicInf.Visible = True
            Call SetGlobalToGamenMACMT()
        Else
            BasePicInf.Visible = False
            NonDataLbl.Visible = True
        End If

        ' Controls are set up for the edit mode only after the data has been placed in them.
        SetUpControls(Me, EditMode)
        Me.Refresh()

        ' FALSEをセット
        FormLoadFlg = False

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
End Class
