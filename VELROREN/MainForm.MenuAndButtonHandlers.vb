' Handles the main form's menu, button and grid events for editing records on two tabs: tab 0 uses
' the PNH controls with SelectTnmk, and tab 1 uses the DIF controls with SelectDnmk. E_Add_Click
' or E_Chg_Click sets EditMode, passes a lock check, prepares the controls and then opens a
' transaction with MasinfDB.BeginTrans. OkBtn_Click applies pending changes, commits through
' CommitProc and reloads the display. The handlers share EditMode, TouchedFlg (user edits are
' pending), DBToGamenSettingNow (code is filling controls, so change events must be ignored) and
' SelectRowPNH. On closing, the form releases the database, saves grid column widths to an INI
' file and ends the program.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the record selected on the active tab into change mode. EditMode is set before the lock
    ''' check, so if ChkPunchDBLock or ChkDaiifDBLock returns False, the jump to LABEL_2 leaves
    ''' EditMode as change mode but opens no transaction and leaves the mode label and controls
    ''' unchanged. With On Error Resume Next, a failing step is skipped and the steps after it still
    ''' run.
    ''' </summary>
    Sub E_Chg_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles E_Chg.Click

        Dim FlgExist As Boolean
        Dim KidxOld As Short
        Dim KidxNew As Integer
        Dim i As Short
        Dim Kidx As Integer

        'エラーの場合次に進む
        On Error Resume Next
        StatusBar1.Panels(1).Text = ""

        '初期設定
        EditMode = EDIT_MODE_CHG '変更モード
        ApplyClicked = False
        TouchedFlg = False
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        If SSTab1.SelectedIndex = 0 Then
            '排他チェック
            FlgExist = ChkPunchDBLock(EditMode, SelectTnmk)
            If FlgExist = False Then GoTo LABEL_2
            '初期表示
            If CmbPNHkidx.SelectedIndex < 0 Then
                KidxOld = -1
            Else
                ' The item data of the current selection, or -1 when nothing is selected, is
                ' passed to GetKidxCmbIdxByDB after the list is rebuilt, and the KidxNew it
                ' returns becomes the new SelectedIndex.
                KidxOld = VB6.GetItemData(CmbPNHkidx, CmbPNHkidx.SelectedIndex)
            End If
            CmbPNHkidx.Items.Clear()
            For i = 1 To KidxTblCnt
                ' Entries whose key evaluates to 2 or 3 are left out of the list. Every other
                ' entry is added with its trimmed text as the label and its numeric key as item
                ' data.
                If MyVal(KidxTbl(i).Key) = 2 Or MyVal(KidxTbl(i).Key) = 3 Then GoTo NEXT_CmbPNHkidx
                CmbPNHkidx.Items.Add(New VB6.ListBoxItem(Trim(KidxTbl(i).Data), MyVal(KidxTbl(i).Key)))
NEXT_CmbPNHkidx:
            Next i
            ' While the flag is True, handlers that check it (the option buttons and
            ' PNHGrid_EnterCell here) do not treat the selection change as a user edit.
            DBToGamenSettingNow = True
            Call GetKidxCmbIdxByDB(CmbPNHkidx, KidxOld, KidxNew)
            CmbPNHkidx.SelectedIndex = KidxNew
            DBToGamenSettingNow = False
            LblPNHtnmk.Visible = True
            TxtPNHtnmk.Visible = False
            KanrenBtn.Enabled = True
            SituationBtn.Enabled = True
            ApplyBtn.Enabled = True
            OkBtn.Enabled = False
            CancelBtn.Enabled = True
            SSTab1.TabPages(0).Enabled = True
            SSTab1.TabPages(1).Enabled = False
        Else
            '排他チェック
            FlgExist = ChkDaiifDBLock(EditMode, SelectDnmk)
            If FlgExist = False Then GoTo LABEL_2
            '初期表示
            LblDIFdnmk.Visible = True
            TxtDIFdnmk.Visible = False
            ApplyBtn.Enabled = True
            OkBtn.Enabled = False
            CancelBtn.Enabled = True
            SSTab1.TabPages(0).Enabled = False
            SSTab1.TabPages(1).Enabled = True
        End If
        ' The steps from here on run for both tabs, but only when the lock check passed.
        DoMenuStatusOnlyEnd()
        Call SetUpControls(Me, EditMode)
        If SSTab1.SelectedIndex = 0 Then
            ' In change mode the name is shown in the label instead of the text box. Its back
            ' color is set here and is set back to &HFFFFFF in OkBtn_Click.
            LblPNHtnmk.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
            If CmbPNHshapex.SelectedIndex >= 0 Then
                ' SetEnableds gets the numeric key of the selected shape, not its list index.
                Call SetEnableds(VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex))
            End If
        Else
            LblDIFdnmk.Enabled = False
            LblDIFdnmk.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
            CmbDIFshapex.Enabled = False
            CmbDIFrszx.Enabled = False
        End If
        ModeLbl.Text = GetModeStr(EditMode)
        ' The transaction stays open until OkBtn_Click commits it through CommitProc.
        MasinfDB.BeginTrans()
LABEL_2:
        Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub

    ''' <summary>
    ''' Puts the active tab into add mode. It clears the name field, shows the name text box instead
    ''' of the label, rebuilds the combos from the lookup tables, opens a transaction and moves
    ''' focus to the name box. As in E_Chg_Click, a failed lock check jumps to LABEL_2 with EditMode
    ''' already set to add mode and no transaction opened.
    ''' </summary>
    Sub E_Add_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles E_Add.Click

        Dim Key As String
        Dim Idx As Integer
        Dim i As Short
        Dim FlgExist As Boolean

        'エラーの場合次に進む
        On Error Resume Next

        StatusBar1.Panels(1).Text = ""

        '初期設定
        EditMode = EDIT_MODE_ADD    '追加モード
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ApplyClicked = False
        TouchedFlg = False

        If SSTab1.SelectedIndex = 0 Then
            CmbPNHshasbcdx.Items.Clear()

            '排他チェック
            FlgExist = ChkPunchDBLock(EditMode, SelectTnmk)
            If FlgExist = False Then GoTo LABEL_2

            '初期表示
            CmbPNHshapex.Items.Clear()
            For i = 1 To ShapexTblCnt
                ' For a new PNH record, shapes with keys 10, 12, 13, 15 and 16 are not offered.
                ' OkBtn_Click refills this combo with every entry once the add is done.
                If MyVal(ShapexTbl(i).Key) = 10 Or MyVal(ShapexTbl(i).Key) = 12 Or MyVal(ShapexTbl(i).Key) = 13 Or MyVal(ShapexTbl(i).Key) = 15 Or MyVal(ShapexTbl(i).Key) = 16 Then GoTo NEXT_CmbPNHbasex
                CmbPNHshapex.Items.Add(New VB6.ListBoxItem(Trim(ShapexTbl(i).Data), MyVal(ShapexTbl(i).Key)))
NEXT_CmbPNHbasex:
            Next i
            Call SetComboHeight(CmbPNHshapex)

            '各コントロールの使用可否設定
            LblPNHtnmk.Visible = False
            TxtPNHtnmk.Text = ""
            TxtPNHtnmk.Visible = True
            TxtPNHtnmk.Enabled = True
            CmbPNHshapex.Enabled = True
            CmbPNHrszx.Enabled = True
            TxtPNHxsgx.Enabled = True
            PNHysgxCmb.Enabled = True
            TxtPNHysgx.Enabled = True
            TxtPNHrsgx.Enabled = True
            TxtPNHtlangx.Enabled = True
            TxtPNHaxspedx.Enabled = True
            TxtPNHvipmcdx.Enabled = True
            TxtPNHsltnmx.Enabled = True
            TxtPNHudclmcdx.Enabled = True
            OptPNHairbswx(0).Enabled = True
            OptPNHairbswx(1).Enabled = True
            OptPNHectlswx(0).Enabled = True
            OptPNHectlswx(1).Enabled = True
            CmbPNHuses1x.Enabled = True
            CmbPNHuses2x.Enabled = True
            CmbPNHuses3x.Enabled = True
            CmbPNHuses4x.Enabled = True
            CmbPNHshasbcdx.Enabled = True
            CmbPNHkidx.Enabled = True
            TxtPNHtlcmtx.Enabled = True

            '他のコントロールの初期化処理
            KanrenBtn.Enabled = True
            SituationBtn.Enabled = True
            '初期表示
            CmbPNHkidx.Items.Clear()
            For i = 1 To KidxTblCnt
                If MyVal(KidxTbl(i).Key) = 2 Or MyVal(KidxTbl(i).Key) = 3 Then GoTo NEXT_CmbPNHkidx2
                ' Add returns the index of the new item, and SetItemData stores the key on that
                ' same index.
                Idx = CmbPNHkidx.Items.Add(Trim(KidxTbl(i).Data))
                VB6.SetItemData(CmbPNHkidx, Idx, MyVal(KidxTbl(i).Key))
NEXT_CmbPNHkidx2:
            Next i
            Call ClearBasePNHSubItems(True)

            '各ボタンの使用可否設定
            KanrenBtn.Enabled = True
            SituationBtn.Enabled = True
            ApplyBtn.Enabled = True
            OkBtn.Enabled = False
            CancelBtn.Enabled = True
            SSTab1.TabPages(0).Enabled = True
            SSTab1.TabPages(1).Enabled = False

        Else
            '排他チェック
            FlgExist = ChkDaiifDBLock(EditMode, SelectDnmk)
            If FlgExist = False Then GoTo LABEL_2
            '初期表示
            CmbDIFshapex.Items.Clear()
            For i = 1 To ShapexTblCnt
                ' On the DIF tab only the shape with key 16 is excluded.
                If MyVal(ShapexTbl(i).Key) = 16 Then GoTo NEXT_CmbDIFshapex
                Idx = CmbDIFshapex.Items.Add(Trim(ShapexTbl(i).Data))
                VB6.SetItemData(CmbDIFshapex, Idx, MyVal(ShapexTbl(i).Key))
NEXT_CmbDIFshapex:
            Next i
            Call SetComboHeight(CmbDIFshapex)

            '各コントロールの使用可否設定
            LblDIFdnmk.Visible = False
            TxtDIFdnmk.Text = ""
            TxtDIFdnmk.Visible = True

            '他のコントロールの初期化処理
            Call ClearBaseDIFSubItems(True)

            '各ボタンの使用可否設定
            ApplyBtn.Enabled = True
            OkBtn.Enabled = False
            CancelBtn.Enabled = True
            SSTab1.TabPages(0).Enabled = False
            SSTab1.TabPages(1).Enabled = True
        End If
        Call DoMenuStatusOnlyEnd()
        Call SetUpControls(Me, EditMode)
        ModeLbl.Text = GetModeStr(EditMode)
        ' The transaction opens before focus is set, so any edit the user makes falls inside it.
        MasinfDB.BeginTrans()
        If SSTab1.SelectedIndex = 0 Then
            MySetFocus(TxtPNHtnmk) '項目名へフォーカス設定
        Else
            MySetFocus(TxtDIFdnmk) '項目名へフォーカス設定
        End If
LABEL_2:
        Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub

    ''' <summary>
    ''' Closes all recordsets before the database, then saves column widths of PNHGrid columns 0 to
    ''' 20 and DIFGrid columns 0 to 8, one INI key per column. Errors are skipped, so a failing
    ''' close does not stop the widths from being written.
    ''' </summary>
    Private Sub MainForm_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        Dim Idx As Short
        Dim iRet As Integer
        Dim Key As String
        Dim Value As Short
        Dim slRet As Boolean

        On Error Resume Next

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Call CloseAllRS()
        MasinfDB.Close()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        'PNHGridのカラム幅の書込み
        For Idx = 0 To 20
            Key = "PNHGridCol" & CStr(Idx)
            Value = PNHGrid.ColWidth(Idx)
            ' Widths are saved as at least 50. For example, a column dragged to 12 is saved as 50,
            ' so a later load cannot restore a hidden column.
            If Value < 50 Then Value = 50
            slRet = WriteIniFile(Key, Value)
        Next

        'DIFGridのカラム幅の書込み
        For Idx = 0 To 8
            Key = "DieGridCol" & CStr(Idx)
            Value = DIFGrid.ColWidth(Idx)
            If Value < 50 Then Value = 50
            slRet = WriteIniFile(Key, Value)
        Next

        ' The library handle is released just before End stops the program.
        iRet = FreeLibrary(hLib) 'DLLをアンロード
        End
        eventArgs.Cancel = Cancel
    End Sub
    ''' <summary>
    ''' Writes the value as trimmed text under section gl_fromproc of bin\FL_VELROREN.ini below
    ''' ASISRootDir. ASISRootDir is joined directly, so it must end with a path separator. The
    ''' function returns False when WritePrivateProfileString returns 0, which signals failure.
    ''' </summary>
    Public Function WriteIniFile(ByRef i_item As String, ByRef i_value As Short) As Boolean
        Dim RetCode As Integer
        Dim ProfileString As String

        Dim strValue As String
        Dim retValue As Boolean
        ProfileString = ASISRootDir & "bin\FL_VELROREN.ini"
        retValue = True

        strValue = Trim(CStr(i_value))
        RetCode = WritePrivateProfileString(gl_fromproc, i_item, strValue, ProfileString)
        If RetCode = 0 Then
            retValue = False
        End If
        WriteIniFile = retValue
    End Function

    ''' <summary>
    ''' Checks that a name and both the shape and size combos are filled, then shows DaiForm. In add
    ''' mode the name comes from the text box, and in change mode it comes from the label; either
    ''' way the name is stored in SelectTnmk for DaiForm to use.
    ''' </summary>
    Private Sub KanrenBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles KanrenBtn.Click
        Dim MsgID As Integer

        If EditMode = EDIT_MODE_ADD Then
            If Trim(TxtPNHtnmk.Text) = "" Then
                If Trim(TxtPNHtnmk.Text) = "" Then
                    ErrArgCnt = 0
                    MsgID = 30060 '「項目名」を入力して下さい。
                    ErrMsgString = GetErrMsg(MsgID, ErrLevel, ErrArgCnt, ErrArgTbl)
                    MsgBox(ErrMsgString)
                    Call MySetFocus(TxtPNHtnmk)
                    GoTo LABEL_2
                End If
            Else
                SelectTnmk = Trim(TxtPNHtnmk.Text)
            End If

        ElseIf EditMode = EDIT_MODE_CHG Then
            If Trim(LblPNHtnmk.Text) = "" Then
                ErrArgCnt = 0
                MsgID = 30064 '項目名
                ErrMsgString = GetErrMsg(MsgID, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                GoTo LABEL_2
            Else
                SelectTnmk = Trim(LblPNHtnmk.Text)
            End If

        End If

        ' The shape is checked before the size, so only the first missing item is reported for
        ' each click.
        If CmbPNHshapex.SelectedIndex < 0 Then
            ErrArgCnt = 0
            MsgID = 30063 '「板金サイズを制約する項目」を入力して下さい。
            ErrMsgString = GetErrMsg(MsgID, ErrLevel, ErrArgCnt, ErrArgTbl)
            MsgBox(ErrMsgString)
        ElseIf CmbPNHrszx.SelectedIndex < 0 Then
            ErrArgCnt = 0
            MsgID = 30062 '「寸法」を入力して下さい。
            ErrMsgString = GetErrMsg(MsgID, ErrLevel, ErrArgCnt, ErrArgTbl)
            MsgBox(ErrMsgString)
        Else
            ' ShowDialog blocks until DaiForm closes, so BtnStatus is read only after the dialog
            ' has set it. OK becomes usable only when it is True.
            DaiForm.ShowDialog()
            If BtnStatus = True Then
                OkBtn.Enabled = True '確定ボタン使用可
            End If
        End If
LABEL_2:
        Exit Sub

    End Sub

    ''' <summary>
    ''' Ends an add or change. In change mode with pending edits, ApplyProc runs first, and a
    ''' failure returns with the transaction still open. Then the commit runs. A commit error is
    ''' shown and the handler returns before TouchedFlg is cleared and before the display is
    ''' reloaded.
    ''' </summary>
    Private Sub OkBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OkBtn.Click

        Dim Idx2, Idx As Short
        Dim RetBool As Boolean

        StatusBar1.Panels(1).Text = ""
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        If EditMode = EDIT_MODE_CHG Then
            If TouchedFlg Then    '変更がある場合
                RetBool = ApplyProc()
                If RetBool = False Then GoTo LABEL_2
            End If
        End If
        Call CommitProc()
        If CommitErrMsg <> "" Then
            MsgBox(CommitErrMsg)
            GoTo LABEL_2
        End If
        TouchedFlg = False

        If SSTab1.SelectedIndex = 0 Then
            If EditMode = EDIT_MODE_ADD Then
                ' The add-mode list omitted some shapes; refilling it with every entry lets the
                ' saved record's shape be displayed.
                CmbPNHshapex.Items.Clear()
                For Idx = 1 To ShapexTblCnt
                    CmbPNHshapex.Items.Add(New VB6.ListBoxItem(Trim(ShapexTbl(Idx).Data), MyVal(ShapexTbl(Idx).Key)))
                Next
                Call SetComboHeight(CmbPNHshapex)
            End If
            LblPNHtnmk.Enabled = True
            LblPNHtnmk.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
            CmbPNHshapex.Enabled = True
            CmbPNHrszx.Enabled = True
            CmbPNHshasbcdx.Enabled = True
            ' Reloads the committed record before DoDispGamen redraws the screen.
            Call SetDBToInfPunch(SelectTnmk)
        Else
            LblDIFdnmk.Enabled = True
            LblDIFdnmk.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
            CmbDIFshapex.Enabled = True
            CmbDIFrszx.Enabled = True
            Call SetDBToInfDaiif(SelectDnmk)
        End If
        Call DoDispGamen()

        ' Both tabs and both grids are re-enabled, since add and change mode disabled the tab not
        ' being edited.
        SSTab1.TabPages(0).Enabled = True
        SSTab1.TabPages(1).Enabled = True
        PNHGrid.Enabled = True
        DIFGrid.Enabled = True

LABEL_2:
        Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub
    ''' <summary>
    ''' CommitProc sets this field and OkBtn_Click reads it; an empty value means the commit
    ''' succeeded.
    ''' </summary>
    Private CommitErrMsg As String

    Sub CommitProc()
        ' Errors do not stop this procedure, so CloseAllRS still runs even if CommitTrans raises.
        ' A commit error is kept in CommitErrMsg for the caller.
        CommitErrMsg = ""
        On Error Resume Next
        MasinfDB.CommitTrans()
        If Err.Number <> 0 Then CommitErrMsg = Err.Description
        Call CloseAllRS()

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button being unchecked and for the one being checked. Only
    ''' the checked one marks the record as touched, and only when code is not filling the screen.
    ''' </summary>
    Private Sub OptPNHairbswx_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptPNHairbswx.CheckedChanged
        If eventSender.Checked Then
            Dim Index As Short = OptPNHairbswx.GetIndex(eventSender)

            If DBToGamenSettingNow Then Exit Sub
            TouchedFlg = True

        End If
    End Sub

    ''' <summary>
    ''' Same rule as OptPNHairbswx: a user check sets TouchedFlg, and a check made while
    ''' DBToGamenSettingNow is True is ignored.
    ''' </summary>
    Private Sub OptPNHectlswx_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptPNHectlswx.CheckedChanged
        If eventSender.Checked Then
            Dim Index As Short = OptPNHectlswx.GetIndex(eventSender)

            If DBToGamenSettingNow Then Exit Sub
            TouchedFlg = True

        End If
    End Sub

    ''' <summary>
    ''' Row 0 is the header, so a grid with one row has no data. When a changed existing record is
    ''' left, the user is asked whether to apply. Yes runs ApplyProc, and if that fails, the grid
    ''' reselects the previous SelectRowPNH and stops. No clears TouchedFlg without applying.
    ''' </summary>
    Private Sub PNHGrid_EnterCell(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PNHGrid.EnterCell
        Dim Msg As String
        Dim SelectRowOld, Ans As Short
        Dim RetBool As Boolean
        Dim classpnh As Object

        '排他チェックエラー時読み込み無効
        If DBToGamenSettingNow Then Exit Sub

        'データがない場合は通さない
        If PNHGrid.Rows = 1 Then Exit Sub

        '初期設定
        SelectRowOld = PNHGrid.Row
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        '編集中(変更)に他項目にエンターキーを押した場合
        If EditMode <> EDIT_MODE_ADD Then
            If Trim(LblPNHtnmk.Text) <> "" Then
                If TouchedFlg Then    '変更がある場合
                    ErrArgCnt = 1
                    ErrArgTbl(0) = Trim(LblPNHtnmk.Text)
                    Dim MsgID As Integer = 30032
                    'XXXの編集中に他の項目名が選択されました。変更した内容を適用しますか？
                    Msg = GetErrMsg(MsgID, ErrLevel, ErrArgCnt, ErrArgTbl)
                    Ans = MsgBox(Msg, MsgBoxStyle.YesNo, "")
                    If Ans = MsgBoxResult.Yes Then
                        RetBool = ApplyProc()
                        If RetBool = False Then
                            Call DoGridSelected(PNHGrid, SelectRowPNH)
                            GoTo LABEL_2
                        End If
                    ElseIf Ans = MsgBoxResult.No Then
                    End If
                    TouchedFlg = False
                End If
            End If
        End If
        ' Row 0 is mapped to 1 so the header row is never taken as the selected record.
        SelectRowPNH = SelectRowOld
        If SelectRowPNH = 0 Then SelectRowPNH = 1
        '※Row値が正しくないため以下のように対応をした
        Call DoGridSelected(PNHGrid, SelectRowPNH)

        ' A row with an empty name disables change, delete and print. Toolbar buttons 3, 4 and 6
        ' mirror the menu items.
        SelectTnmk = GetTnmkOnSelectedRow(SelectRowPNH)
        If Trim(SelectTnmk) = "" Then   '未入力データの場合
            E_Chg.Enabled = False
            E_Del.Enabled = False
            F_PrintPrev.Enabled = False
            F_PrintOut.Enabled = False
            Toolbar1.Buttons(3).Enabled = E_Chg.Enabled
            Toolbar1.Buttons(4).Enabled = E_Del.Enabled
            Toolbar1.Buttons(6).Enabled = F_PrintOut.Enabled

        ElseIf EditMode = EDIT_MODE_ADD Then
            Call DoGridSelected(PNHGrid, SelectRowPNH)
        Else
            Call SetDBToInfPunch(SelectTnmk) '表示
            Call SetEnabledItems1(True)
            ' When EditMode is 100, menu items follow the user's permission flags. In change mode
            ' only the size controls are re-enabled for the selected shape.
            If EditMode = 100 Then
                E_Chg.Enabled = UserCanChgFlg
                E_Del.Enabled = UserCanDelFlg
                F_PrintPrev.Enabled = UserCanPrtFlg
                F_PrintOut.Enabled = UserCanPrtFlg
                Toolbar1.Buttons(3).Enabled = E_Chg.Enabled
                Toolbar1.Buttons(4).Enabled = E_Del.Enabled
                Toolbar1.Buttons(6).Enabled = F_PrintOut.Enabled
            ElseIf EditMode = EDIT_MODE_CHG Then
                If CmbPNHshapex.SelectedIndex >= 0 Then
                    Call SetEnableds(VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex))
                End If

            End If
        End If
LABEL_2:
        Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub

    ''' <summary>
    ''' Rebuilds PNHGrid for the new search range, selects the first row and shows its record. In
    ''' add mode the record is not loaded, so the entry in progress is not overwritten. SetEnableds1
    ''' receives the shape key, not the list index.
    ''' </summary>
    Private Sub PNHSeaRangeCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PNHSeaRangeCmb.SelectedIndexChanged
        If DBToGamenSettingNow Then Exit Sub

        StatusBar1.Panels(1).Text = ""
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Call CrePNHGrid()
        SelectRowPNH = 1
        Call DoGridSelected(PNHGrid, SelectRowPNH)
        SelectTnmk = GetTnmkOnSelectedRow(SelectRowPNH)
        '新規追加処理の場合は表示処理しない
        If EditMode = EDIT_MODE_ADD Then GoTo LABEL_2
        Call SetDBToInfPunch(SelectTnmk) '表示

        '選択形状に対して選択不要の寸法(項目名)はEnabled=False
        If Not (CmbPNHshapex.SelectedIndex < 0) Then
            Call SetEnableds1(VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex))
        End If

LABEL_2:
        Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub

    ''' <summary>
    ''' Works like PNHSeaRangeCmb_SelectedIndexChanged but runs when the shape search combo changes.
    ''' The grid is rebuilt, row 1 is selected and the record is shown, except in add mode.
    ''' </summary>
    Private Sub PNHSeaShapeCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PNHSeaShapeCmb.SelectedIndexChanged
        If DBToGamenSettingNow Then Exit Sub

        StatusBar1.Panels(1).Text = ""
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Call CrePNHGrid()
        SelectRowPNH = 1
        Call DoGridSelected(PNHGrid, SelectRowPNH)
        SelectTnmk = GetTnmkOnSelectedRow(SelectRowPNH)
        '新規追加処理の場合は表示処理しない
        If EditMode = EDIT_MODE_ADD Then GoTo LABEL_2
        Call SetDBToInfPunch(SelectTnmk) '表示
        If Not (CmbPNHshapex.SelectedIndex < 0) Then
            Call SetEnableds1(VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex))
        End If

LABEL_2:
        Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub
End Class
