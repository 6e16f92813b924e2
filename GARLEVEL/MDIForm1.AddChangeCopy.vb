' Handles the main form's add, change and copy commands for a machine master, and holds record
' routines for the TB_TKOUT table. Each command first sets an edit mode and passes a mode with
' SelectMcnk to ChkMacmtDBLock, and it stops if that check fails. The add handlers open AddForm
' modally. If BtnStatus is True once the dialog closes, they reset EditMode to 100, rebuild the
' tree and re-enable buttons from the user permission flags. Change opens a transaction on
' MasinfDB and leaves it open for the edit session, while copy wraps CopyForm in its own
' transaction that ends in commit or rollback. UpdateTKOUT works through the shared TkoutRS
' recordset and, in mode 300, writes the gl_TKO values into every matched row.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Partial Class MDIForm1
    Inherits System.Windows.Forms.Form

    '------------------------------------------------------------------------------
    '
    '    機能    : ＴＫＯＵＴレコードのＤＢ操作を行う。
    '
    '    名称    : UpdateTKOUT
    '
    '    構文    : UpdateTKOUT(i_mode, i_mcnk)
    '
    '    機能説明: ＴＫＯＵＴレコードのＤＢ操作を行う
    '
    '    備考    :
    '
    '  i_mode     : -- : IN  : Integer : 処理モード
    '  i_mcnk     : -- : IN  : String  : 工作機械機種
    '------------------------------------------------------------------------------
    Function UpdateTKOUT(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean

        ' From here on any runtime error moves execution to the next statement instead of reaching
        ' the caller, so the rdoErrors check after the query is the only point that returns False.
        On Error Resume Next

        Dim w_select, w_table, w_where As String

        'テーブル名,項目名,データ判別
        w_table = "TB_TKOUT"
        ' w_where holds only the key column name. It is joined below with the quoted machine model
        ' to form the filter.
        w_where = "TKOmcnk"

        ' Mode 200 reads the whole table with no filter, and every other mode filters on TKOmcnk.
        ' Single quotes are doubled before quoting, and Trim then strips the appended space along
        ' with any outer blanks. For example, "AB'C " becomes "AB''C", which gives where TKOmcnk =
        ' 'AB''C'.
        If i_mode = 200 Then
            'SELECT文編集
            w_select = "select * from " & w_table
        Else
            'SELECT文編集
            w_select = "select * from " & w_table & " where " _
                        & w_where & " = '" & VB.Trim(Replace(i_mcnk, "'", "''") & Space(1)) & "' "
        End If

        'SELECT実行
        TkoutRS = MasinfDB.OpenResultset(w_select, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)

        ' The first rdoErrors entry is accepted when its SQLRetcode is 0 or 1. Any other code
        ' shows that entry's description in a message box and returns False before any row is
        ' touched.
        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description, MsgBoxStyle.OkOnly)
            UpdateTKOUT = False
            Exit Function
        End If

        ' Mode 200 does nothing beyond the query, 300 rewrites every matched row and 500 deletes
        ' every matched row. Any other mode value runs only the select and then returns True.
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
            ' Finding no row for the model counts as success, so mode 300 returns True without
            ' writing anything.
            If TkoutRS.EOF = True Then
                UpdateTKOUT = True
                Exit Function
            End If
            ' Each row goes through Edit, the column assignments, Update and then MoveNext until
            ' EOF. Every value comes from a gl_TKO field passed through MyVal, so every matched
            ' row receives the same values.
            Do Until TkoutRS.EOF
                'レコード更新
                TkoutRS.Edit()
                TkoutRS.rdoColumns("TKOxi1x").Value = MyVal(gl_TKOXI1X)
                TkoutRS.rdoColumns("TKOxi2x").Value = MyVal(gl_TKOXI2X)
                TkoutRS.rdoColumns("TKOxx1x").Value = MyVal(gl_TKOXX1X)
                TkoutRS.rdoColumns("TKOxx2x").Value = MyVal(gl_TKOXX2X)
                TkoutRS.rdoColumns("TKOx1ix").Value = MyVal(gl_TKOX1IX)
                TkoutRS.rdoColumns("TKOx2ix").Value = MyVal(gl_TKOX2IX)
                TkoutRS.rdoColumns("TKOx1xx").Value = MyVal(gl_TKOX1XX)
                TkoutRS.rdoColumns("TKOx2xx").Value = MyVal(gl_TKOX2XX)
                TkoutRS.rdoColumns("TKOy1ix").Value = MyVal(gl_TKOY1IX)
                TkoutRS.rdoColumns("TKOy2ix").Value = MyVal(gl_TKOY2IX)
                TkoutRS.rdoColumns("TKOy1xx").Value = MyVal(gl_TKOY1XX)
                TkoutRS.rdoColumns("TKOy2xx").Value = MyVal(gl_TKOY2XX)
                TkoutRS.rdoColumns("TKOpmix").Value = MyVal(gl_TKOPMIX)
                TkoutRS.rdoColumns("TKOpmxx").Value = MyVal(gl_TKOPMXX)
                TkoutRS.rdoColumns("TKOxs1x").Value = MyVal(gl_TKOXS1X)
                TkoutRS.rdoColumns("TKOxs2x").Value = MyVal(gl_TKOXS2X)

                ' These twelve columns follow the same pattern as the sixteen above. Adding a
                ' column needs a gl_ source and its own assignment anywhere between Edit and
                ' Update.
                TkoutRS.rdoColumns("TKOwpxx").Value = MyVal(gl_TKOWPXX)
                TkoutRS.rdoColumns("TKOwpyx").Value = MyVal(gl_TKOWPYX)
                TkoutRS.rdoColumns("TKOwscx").Value = MyVal(gl_TKOWSCX)
                TkoutRS.rdoColumns("TKOwmix").Value = MyVal(gl_TKOWMIX)
                TkoutRS.rdoColumns("TKOwmxx").Value = MyVal(gl_TKOWMXX)
                TkoutRS.rdoColumns("TKOclpx").Value = MyVal(gl_TKOCLPX)
                TkoutRS.rdoColumns("TKOvlxx").Value = MyVal(gl_TKOVLXX)
                TkoutRS.rdoColumns("TKOvlyx").Value = MyVal(gl_TKOVLYX)
                TkoutRS.rdoColumns("TKOvxsx").Value = MyVal(gl_TKOVXSX)
                TkoutRS.rdoColumns("TKOvysx").Value = MyVal(gl_TKOVYSX)
                TkoutRS.rdoColumns("TKOvxwx").Value = MyVal(gl_TKOVXWX)
                TkoutRS.rdoColumns("TKOvywx").Value = MyVal(gl_TKOVYWX)
                ' Update must come before MoveNext so the pending Edit on the current row is
                ' written to the dynamic, concurrency-locked recordset.
                TkoutRS.Update()
                TkoutRS.MoveNext()
            Loop
        ElseIf i_mode = 500 Then
            ' Each matched row is deleted in turn, stepping forward with MoveNext after each
            ' Delete until EOF.
            Do Until TkoutRS.EOF
                TkoutRS.Delete()
                TkoutRS.MoveNext()
            Loop
        End If

        ' Reached for modes 200 and 500, for any unlisted mode, and for mode 300 after the loop
        ' has run.
        UpdateTKOUT = True

    End Function

    '------------------------------------------------------------------------------
    '
    '    機能    : ＵＳＲＯＰレコードのＤＢ操作を行う。
    '
    '    名称    : UpdateUSROP
    '
    '    構文    : UpdateUSROP(i_mode, i_mcnk)
    '
    '    機能説明: ＵＳＲＯＰレコードのＤＢ操作を行う
    '
    '    備考    :
    '
    '  i_mode     : -- : IN  : Integer : 処理モード
    '  i_mcnk     : -- : IN  : String  : 工作機械機種
    '------------------------------------------------------------------------------
    Function UpdateUSROP(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean

        UpdateUSROP = True

    End Function

    ''' <summary>
    ''' Add command for the standard case. It clears both PDLMode and MACHINE_D_Mode and hides
    ''' AddForm's maker combo and label before showing the dialog.
    ''' </summary>
    Public Sub B_Add_FENVILIN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B_Add_FENVILIN.Click
        ' 2004.11.25 start
        Dim w_node As System.Windows.Forms.TreeNode
        ' 2004.11.25 end
        Dim ErrMsg As String
        ' Holds the lock check result. It is compared with False, so only a zero value stops the
        ' handler.
        Dim ReturnCode As Short

        StatusBar1.Panels(1).Text = "" 'ステータスバークリア
        'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        'UPGRADE_WARNING: Err オブジェクトのプロパティ Number をその既定のプロパティに設定する必要があります。詳細については、'ms-help://MS.VSCC.V90/dv_commoner/local/redirect.htm?keyword="292BBD61-065A-48D8-81F1-665E713FEFB5"' をクリックしてください。
        Err.Clear()

        ' EditMode is set to 200 before the lock check because it is the mode passed to
        ' ChkMacmtDBLock.
        EditMode = 200

        '工作機械マスタ操作中チェック
        ReturnCode = ChkMacmtDBLock(EditMode, SelectMcnk)
        ' When the check fails, the handler restores the cursor and leaves without opening
        ' AddForm. EditMode stays at 200.
        If ReturnCode = False Then
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            Exit Sub
        End If

        'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        ' The mode flags and maker control visibility must be set before ShowDialog. The dialog
        ' runs modally, and this handler resumes only after it closes.
        PDLMode = False
        MACHINE_D_Mode = False      ' V4.2 2010/01/21 ADD
        AddForm.Maker_Cmb.Visible = False
        AddForm.Maker_Lbl.Visible = False
        AddForm.ShowDialog()

        'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' BtnStatus is read after the dialog returns. True takes the refresh path, and anything
        ' else only resets EditMode to 100.
        If BtnStatus = True Then
            EditMode = 100
            Call SetUpMainFormControls(EditMode)

            ' Message 30001 takes one argument, the trimmed SelectMcnk. It is placed in
            ' ErrArgTbl(0), with ErrArgCnt set to match, and the text goes to the first status bar
            ' panel.
            ErrArgCnt = 1
            ErrArgTbl(0) = VB.Trim(SelectMcnk)
            ErrMsg = GetErrMsg(30001, ErrLevel, ErrArgCnt, ErrArgTbl)
            StatusBar1.Panels(1).Text = ErrMsg

            Call ShowChildForm(ITEM_NONE)
            ModeLbl.Visible = True
            Call CreTreeView1()
            M_Display.Enabled = True
            ' Add, copy and delete follow the user permission flags, and change is always off
            ' after an add. Toolbar buttons 2, 3, 4 and 6 then mirror B_Add, B_Chg, B_Del and
            ' B_Copy in that order.
            B_Add.Enabled = UserCanAddFlg
            B_Chg.Enabled = False
            B_Copy.Enabled = UserCanCpyFlg
            B_Del.Enabled = UserCanDelFlg
            Toolbar1.Buttons(CShort(2)).Enabled = B_Add.Enabled
            Toolbar1.Buttons(CShort(3)).Enabled = B_Chg.Enabled
            Toolbar1.Buttons(CShort(4)).Enabled = B_Del.Enabled
            Toolbar1.Buttons(CShort(6)).Enabled = B_Copy.Enabled
            ' 2004.11.25 start
            w_node = TreeView_window.SelectedNode
            ' With no selected node, copy keeps the state set from UserCanCpyFlg.
            If w_node Is Nothing Then
                ' ルートノードが選択されているとき("工作機械選択")は何もしない
            Else
                ' Copy is switched off on both the button and toolbar button 6 when the selected
                ' node text ends in one of these three-character suffixes. For example, a text
                ' ending in 061 gives Right(text, 3) = "061". Only this handler also matches a
                ' trailing space followed by two dashes.
                If (Microsoft.VisualBasic.Right(w_node.Text, 3) = "051") Or _
                   (Microsoft.VisualBasic.Right(w_node.Text, 3) = "061") Or _
                   (Microsoft.VisualBasic.Right(w_node.Text, 3) = "062") Or _
                   (Microsoft.VisualBasic.Right(w_node.Text, 3) = "066") Or _
                   (Microsoft.VisualBasic.Right(w_node.Text, 3) = " --") Then
                    B_Copy.Enabled = False
                    Toolbar1.Buttons(CShort(6)).Enabled = False
                    ' 2004.11.25 end
                End If
            End If
        Else
            ' If the dialog returns without BtnStatus set, only EditMode is reset, and the tree,
            ' child form and buttons keep their previous state.
            EditMode = 100
        End If

        'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub
    End Sub

    Public Sub B_Add_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B_Add.Click

    End Sub

    ''' <summary>
    ''' Follows the same steps as the standard add. The difference is that MACHINE_D_Mode is set and
    ''' AddForm's maker combo and label are shown.
    ''' </summary>
    Public Sub B_Add_MACHINE_D_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B_Add_MACHINE_D.Click
        ' 2004.11.25 start
        Dim w_node As System.Windows.Forms.TreeNode
        ' 2004.11.25 end
        Dim ErrMsg As String
        Dim ReturnCode As Short

        StatusBar1.Panels(1).Text = "" 'ステータスバークリア
        'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        'UPGRADE_WARNING: Err オブジェクトのプロパティ Number をその既定のプロパティに設定する必要があります。詳細については、'ms-help://MS.VSCC.V90/dv_commoner/local/redirect.htm?keyword="292BBD61-065A-48D8-81F1-665E713FEFB5"' をクリックしてください。
        Err.Clear()

        EditMode = 200

        '工作機械マスタ操作中チェック
        ReturnCode = ChkMacmtDBLock(EditMode, SelectMcnk)
        If ReturnCode = False Then
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            Exit Sub
        End If

        'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        MACHINE_D_Mode = True
        PDLMode = False
        AddForm.Maker_Cmb.Visible = True
        AddForm.Maker_Lbl.Visible = True
        AddForm.ShowDialog()

        'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        If BtnStatus = True Then
            EditMode = 100
            Call SetUpMainFormControls(EditMode)

            ErrArgCnt = 1
            ErrArgTbl(0) = VB.Trim(SelectMcnk)
            ErrMsg = GetErrMsg(30001, ErrLevel, ErrArgCnt, ErrArgTbl)
            StatusBar1.Panels(1).Text = ErrMsg

            Call ShowChildForm(ITEM_NONE)
            ModeLbl.Visible = True
            Call CreTreeView1()
            M_Display.Enabled = True
            B_Add.Enabled = UserCanAddFlg
            B_Chg.Enabled = False
            B_Copy.Enabled = UserCanCpyFlg
            B_Del.Enabled = UserCanDelFlg
            Toolbar1.Buttons(CShort(2)).Enabled = B_Add.Enabled
            Toolbar1.Buttons(CShort(3)).Enabled = B_Chg.Enabled
            Toolbar1.Buttons(CShort(4)).Enabled = B_Del.Enabled
            Toolbar1.Buttons(CShort(6)).Enabled = B_Copy.Enabled
            ' 2004.11.25 start
            w_node = TreeView_window.SelectedNode
            If w_node Is Nothing Then
                ' ルートノードが選択されているとき("工作機械選択")は何もしない
            Else
                ' Uses the same suffix test as the standard add but without the space-and-dashes
                ' case, so such a node keeps copy enabled here.
                If (Microsoft.VisualBasic.Right(w_node.Text, 3) = "051") Or _
                   (Microsoft.VisualBasic.Right(w_node.Text, 3) = "061") Or _
                   (Microsoft.VisualBasic.Right(w_node.Text, 3) = "062") Or _
                   (Microsoft.VisualBasic.Right(w_node.Text, 3) = "066") Then
                    B_Copy.Enabled = False
                    Toolbar1.Buttons(CShort(6)).Enabled = False
                    ' 2004.11.25 end
                End If
            End If
        Else
            EditMode = 100
        End If

        'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub

    ''' <summary>
    ''' Follows the same steps as the standard add, with PDLMode set, MACHINE_D_Mode cleared and the
    ''' maker controls hidden.
    ''' </summary>
    Public Sub B_Add_PDL_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B_Add_PDL.Click
        ' 2004.11.25 start
        Dim w_node As System.Windows.Forms.TreeNode
        ' 2004.11.25 end
        Dim ErrMsg As String
        Dim ReturnCode As Short

        StatusBar1.Panels(1).Text = "" 'ステータスバークリア
        'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        'UPGRADE_WARNING: Err オブジェクトのプロパティ Number をその既定のプロパティに設定する必要があります。詳細については、'ms-help://MS.VSCC.V90/dv_commoner/local/redirect.htm?keyword="292BBD61-065A-48D8-81F1-665E713FEFB5"' をクリックしてください。
        Err.Clear()

        EditMode = 200

        '工作機械マスタ操作中チェック
        ReturnCode = ChkMacmtDBLock(EditMode, SelectMcnk)
        If ReturnCode = False Then
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            Exit Sub
        End If

        'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        PDLMode = True
        MACHINE_D_Mode = False
        AddForm.Maker_Cmb.Visible = False
        AddForm.Maker_Lbl.Visible = False
        AddForm.ShowDialog()

        'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        If BtnStatus = True Then
            EditMode = 100
            Call SetUpMainFormControls(EditMode)

            ErrArgCnt = 1
            ErrArgTbl(0) = VB.Trim(SelectMcnk)
            ErrMsg = GetErrMsg(30001, ErrLevel, ErrArgCnt, ErrArgTbl)
            StatusBar1.Panels(1).Text = ErrMsg

            Call ShowChildForm(ITEM_NONE)
            ModeLbl.Visible = True
            Call CreTreeView1()
            M_Display.Enabled = True
            B_Add.Enabled = UserCanAddFlg
            B_Chg.Enabled = False
            B_Copy.Enabled = UserCanCpyFlg
            B_Del.Enabled = UserCanDelFlg
            Toolbar1.Buttons(CShort(2)).Enabled = B_Add.Enabled
            Toolbar1.Buttons(CShort(3)).Enabled = B_Chg.Enabled
            Toolbar1.Buttons(CShort(4)).Enabled = B_Del.Enabled
            Toolbar1.Buttons(CShort(6)).Enabled = B_Copy.Enabled
            ' 2004.11.25 start
            w_node = TreeView_window.SelectedNode
            If w_node Is Nothing Then
                ' ルートノードが選択されているとき("工作機械選択")は何もしない
            Else
                ' Uses the four numeric suffixes only, matching the MACHINE_D handler rather than
                ' the standard add.
                If (Microsoft.VisualBasic.Right(w_node.Text, 3) = "051") Or _
                   (Microsoft.VisualBasic.Right(w_node.Text, 3) = "061") Or _
                   (Microsoft.VisualBasic.Right(w_node.Text, 3) = "062") Or _
                   (Microsoft.VisualBasic.Right(w_node.Text, 3) = "066") Then
                    B_Copy.Enabled = False
                    Toolbar1.Buttons(CShort(6)).Enabled = False
                    ' 2004.11.25 end
                End If
            End If
        Else
            EditMode = 100
        End If

        'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub

    ''' <summary>
    ''' Starts a change session for the selected model; it does not save anything itself. The focus
    ''' moves to Picture2 first, and StatusForSetuChildren is raised before any check.
    ''' </summary>
    Public Sub B_Chg_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B_Chg.Click

        Dim ReturnCode As Short

        'UPGRADE_WARNING: Err オブジェクトのプロパティ Number をその既定のプロパティに設定する必要があります。詳細については、'ms-help://MS.VSCC.V90/dv_commoner/local/redirect.htm?keyword="292BBD61-065A-48D8-81F1-665E713FEFB5"' をクリックしてください。
        Err.Clear()
        '★★(95.08.10)[無変更SAVE問題] Start
        Picture2.Focus()
        '★★(95.08.10)[無変更SAVE問題] End
        StatusForSetuChildren = True        '    V1.5  1996/05/13  ADD
        StatusBar1.Panels(1).Text = "" 'ステータスバークリア
        ' A blank SelectMcnk shows message 30071 with no arguments and lowers
        ' StatusForSetuChildren again, so no lock check or transaction follows.
        If VB.Trim(SelectMcnk) = "" Then       '未指定
            ErrArgCnt = 0
            Call DspErrMsg(30071, ErrArgCnt, ErrArgTbl)
            StatusForSetuChildren = False
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Else
            'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            '工作機械マスタ操作中チェック
            ReturnCode = ChkMacmtDBLock(300, SelectMcnk)
            ' On lock failure the flag is lowered and the cursor restored. On success the flag
            ' stays True for the change session.
            If ReturnCode = False Then
                StatusForSetuChildren = False        '    V1.5  1996/05/13  ADD
                'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If

            ' EditMode 300 is set only after the lock check passes. After the controls are
            ' switched, a transaction begins on MasinfDB. This handler neither commits nor rolls
            ' it back, so whatever ends the change session has to close it.
            EditMode = 300
            Call SetUpMainFormControls(EditMode)
            MasinfDB.BeginTrans()

            'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End If
        Exit Sub

    End Sub

    ''' <summary>
    ''' Copies the selected model inside one transaction. Everything done through MasinfDB while
    ''' CopyForm is open is either committed or rolled back as a whole.
    ''' </summary>
    Public Sub B_Copy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B_Copy.Click
        Dim ReturnCode As Short

        'UPGRADE_WARNING: Err オブジェクトのプロパティ Number をその既定のプロパティに設定する必要があります。詳細については、'ms-help://MS.VSCC.V90/dv_commoner/local/redirect.htm?keyword="292BBD61-065A-48D8-81F1-665E713FEFB5"' をクリックしてください。
        Err.Clear()
        StatusBar1.Panels(1).Text = "" 'ステータスバークリア

        ' From here on errors move to the next statement, so a failing lock check or transaction
        ' call does not stop the handler.
        On Error Resume Next
        '工作機械マスタ操作中チェック
        EditMode = 400
        ' EditMode 400 is passed to the lock check. When the check fails, the handler leaves
        ' before any transaction is opened.
        ReturnCode = ChkMacmtDBLock(EditMode, SelectMcnk)
        If ReturnCode = False Then
            'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            Exit Sub
        End If

        ' The transaction begins before the modal CopyForm is shown, so that anything written
        ' during the dialog can still be undone.
        MasinfDB.BeginTrans()
        CopyForm.ShowDialog()
        ' True commits and then runs the redisplay handler to refresh the view, and any other
        ' value rolls back. EditMode returns to 100 on both paths.
        If BtnStatus = True Then
            MasinfDB.CommitTrans()
            B_Redisplay_Click(B_Redisplay, New System.EventArgs())
        Else
            MasinfDB.RollbackTrans()
        End If
        EditMode = 100

        'UPGRADE_WARNING: スクリーン オブジェクト Screen のプロパティ MousePointer をその既定のプロパティに設定し直す必要があります。詳細についてはクリックしてください。 ' をクリックしてください。
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub
End Class
