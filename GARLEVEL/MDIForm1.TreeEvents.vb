' Handles the toolbar and the machine tree of the main MDI form. Tree clicks come through two
' handlers with the same body: TreeView1_NodeClick for the ActiveX tree and
' TreeView_window_NodeMouseClick for the WinForms tree. Each one decodes a fixed-width node key
' into the shared SelectMcn* fields, sets PDLMode and MACHINE_D_Mode, and lets SetMenusStatusDsp
' set the buttons before narrowing them with local rules. A node key that starts with ">" also
' opens its child form. The expand, collapse and double-click handlers share the bTreeHeadclick
' flag so that the click which toggles a node does not reload the screen.
Option Strict Off
Option Explicit On
Partial Friend Class MDIForm1
    Inherits System.Windows.Forms.Form

#Region "変数の宣言"
#End Region

    'UPGRADE_WARNING: Event Toolbar1.ButtonClick may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'


    '**********************************************************************
    'Name: Toolbar1_ButtonClick
    'Function: ツールバーのボタンが押された時、対応するメニュー処理を呼び出す
    'Argument: eventSender - 送信元のオブジェクト
    '          eventArgs - 押されたボタンの情報
    'Return: 無し
    '**********************************************************************
    Private Sub Toolbar1_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As AxComctlLib.IToolbarEvents_ButtonClickEvent) Handles Toolbar1.ButtonClick

        ' Trim and UCase make the match ignore case and padding, so a key such as "chg " still
        ' calls B_Chg_Click. A key that matches none of the cases does nothing.
        Select Case Trim(UCase(eventArgs.Button.Key))
            Case "ADD"
                ' Each toolbar key runs the same handler as its form button, so toolbar and menu
                ' actions behave the same.
                Me.B_Add_FENVILIN_Click(Me.B_Add_FENVILIN, New System.EventArgs())
            Case "CHG"
                Me.B_Chg_Click(Me.B_Chg, New System.EventArgs())
            Case "DEL"
                Me.B_Del_Click(Me.B_Del, New System.EventArgs())
            Case "CPY"
                Me.B_Copy_Click(Me.B_Copy, New System.EventArgs())
        End Select

    End Sub

    '**********************************************************************
    'Name: TreeView1_NodeClick
    'Function: ツリービ自体がクリックされた時、対応するフォーム設定処理を呼び出す
    'Argument: eventSender - 送信元のオブジェクト
    '          eventArgs - ノードの情報
    'Return: 無し
    '**********************************************************************
    'UPGRADE_WARNING: Event TreeView1.NodeClick may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub TreeView1_NodeClick(ByVal eventSender As System.Object, ByVal eventArgs As AxComctlLib.ITreeViewEvents_NodeClickEvent) Handles TreeView1.NodeClick
        ' PDLModeAssumption starts True and is cleared only for kinds that may not be copied.
        Dim PDLModeAssumption As Boolean
        Dim MachKindW As String
        Dim iWork As Integer

        ' Clears the previous selection's message from the status panel before the new node is
        ' evaluated.
        StatusBar1.Panels(1).Text = ""
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Err.Clear()

        ' Moves the tree highlight to the clicked node so it matches the fields set below.
        eventArgs.node.Selected = True
        ' Closes the current child form first. Machine nodes show no form afterwards, and ">"
        ' nodes reopen one at the end.
        Call ShowChildForm(ITEM_NONE)


        ' The key is fixed width: 1 prefix char, name in chars 2–21, kind in 22–26, NC type in
        ' 27–31 and a 2-char tag in 32–33. For example, "<" + "ABC" padded to 20 + "12000" +
        ' "00003" + "KR" gives SelectMcnk "ABC", SelectMcnKind 12000, SelectMcnNCType 3 and
        ' SelectMcnEtc "KR".
        If Microsoft.VisualBasic.Left(eventArgs.node.Key, 1) = "<" Or Microsoft.VisualBasic.Left(eventArgs.node.Key, 1) = "#" Then  'MC_KIND?
            ' Machine nodes open no child form, so CurFormName is ITEM_NONE.
            CurFormName = ITEM_NONE
            '選択機種の名称通知
            SelectMcnk = Trim(Mid(eventArgs.node.Key, 2, 20))
            '選択機種種類通知
            MachKindW = Mid(eventArgs.node.Key, 22, 5)
            SelectMcnKind = MyVal(MachKindW)
            '選択機種NC種類通知
            MachKindW = Mid(eventArgs.node.Key, 27, 5)
            SelectMcnNCType = MyVal(MachKindW)
            SelectMcnEtc = Mid(eventArgs.node.Key, 32, 2)

            ' On machine nodes, kinds 11000–13999 and 20000–29999 turn on both modes. For example,
            ' 25000 sets both True and 14000 sets both False.
            If (11000 <= SelectMcnKind And SelectMcnKind <= 13999) Or _
                (20000 <= SelectMcnKind And SelectMcnKind <= 29999) Then
                PDLMode = True
                MACHINE_D_Mode = True
            Else
                PDLMode = False
                MACHINE_D_Mode = False
            End If

            ' SetMenusStatusDsp runs first and decides the base button states. The checks below
            ' can only disable buttons further.
            Call SetMenusStatusDsp()

            '機種定義または改造項目がまだ
            If me.B_Chg.Enabled = False Then
                ' Copies a disabled change button to toolbar button 3. When B_Chg stays enabled,
                ' the toolbar button keeps its current state.
                Me.Toolbar1.Buttons(3).Enabled = Me.B_Chg.Enabled
            End If

            PDLModeAssumption = True
            ' Kind 51 and kinds 60–69 block copying. For example, 65 disables copy, while 12000
            ' leaves it as SetMenusStatusDsp set it.
            Select Case SelectMcnKind
                Case 51
                    PDLModeAssumption = False
                Case 60 To 69
                    PDLModeAssumption = False

                Case Else
            End Select

            If PDLModeAssumption = False Then
                '単段加工を除き複写は出来ない(今後単段のみ複写できる事にする(他段は無知))
                Me.B_Copy.Enabled = False
                ' Toolbar button 6 mirrors B_Copy, the same way button 3 mirrors B_Chg and button
                ' 4 mirrors B_Del.
                Me.Toolbar1.Buttons(6).Enabled = False
            End If

            ' Any node whose key ends in tag "KR" loses both change and copy, and message 30100 is
            ' shown with no arguments.
            If SelectMcnEtc = "KR" Then
                Me.B_Chg.Enabled = False
                Me.B_Copy.Enabled = False
                Me.Toolbar1.Buttons(3).Enabled = Me.B_Chg.Enabled
                Me.Toolbar1.Buttons(6).Enabled = Me.B_Copy.Enabled
                ErrArgCnt = 0
                iWork = 30100 '該当機種の項目はありません。
                Call DspErrMsg(iWork, ErrArgCnt, ErrArgTbl)
            End If


        ElseIf Microsoft.VisualBasic.Left(eventArgs.node.Key, 1) = ">" Then
            ' The node's display text, not its key, chooses the child form to open.
            CurFormName = Trim(eventArgs.node.Text)
            '選択機種の名称通知
            SelectMcnk = Trim(Mid(eventArgs.node.Key, 2, 20))
            '選択機種種類通知
            MachKindW = Mid(eventArgs.node.Key, 22, 5)
            SelectMcnKind = MyVal(MachKindW)
            '選択機種NC種類通知
            MachKindW = Mid(eventArgs.node.Key, 27, 5)
            SelectMcnNCType = MyVal(MachKindW)
            SelectMcnEtc = Mid(eventArgs.node.Key, 32, 2)

            Call SetMenusStatusDsp()

            ' On ">" nodes only 11000–13999 sets PDLMode. MACHINE_D_Mode is not touched here and
            ' keeps the value from the last machine node clicked.
            If 11000 <= SelectMcnKind And SelectMcnKind <= 13999 Then
                PDLMode = True
            Else
                PDLMode = False
            End If

            PDLModeAssumption = True
            Select Case SelectMcnKind
                Case 51
                    PDLModeAssumption = False
                Case 60 To 69
                    PDLModeAssumption = False

                Case Else
            End Select

            If PDLModeAssumption = False Then
                '単段加工を除き複写は出来ない(今後単段のみ複写できる事にする(他段は無知))
                Me.B_Copy.Enabled = False
                Me.Toolbar1.Buttons(6).Enabled = False
            End If

            If SelectMcnEtc = "KR" Then
                Me.B_Chg.Enabled = False
                Me.B_Copy.Enabled = False
                Me.Toolbar1.Buttons(3).Enabled = Me.B_Chg.Enabled
                Me.Toolbar1.Buttons(6).Enabled = Me.B_Copy.Enabled
                ErrArgCnt = 0
                iWork = 30100 '該当機種の項目はありません。
                Call DspErrMsg(iWork, ErrArgCnt, ErrArgTbl)
            End If

            '全パラメータでメニュー設定処理
            If CurFormName = ITEM_SETUDAN_INF Then
                SelectSetudanLascrmk = ""
                ' Points the shared CmnList at the Setudan form's list and records its name in
                ' WhichListSelected. SelectSetudanLascrmk is cleared so no earlier pick carries
                ' over.
                CmnList = SetudanForm.AriLst
                WhichListSelected = CmnList.Name

                Me.B_Chg.Enabled = False
                Me.B_Del.Enabled = False

                Me.Toolbar1.Buttons(3).Enabled = Me.B_Chg.Enabled
                Me.Toolbar1.Buttons(4).Enabled = Me.B_Del.Enabled

            ElseIf CurFormName = ITEM_SINGLE_HEAD_INF Then

                Me.B_Chg.Enabled = False

                Me.Toolbar1.Buttons(3).Enabled = Me.B_Chg.Enabled

            ElseIf CurFormName = ITEM_L_SHA_INF Or CurFormName = ITEM_IJP_INF Or CurFormName = ITEM_MJC_INF Then

                Me.B_Chg.Enabled = False

                Me.Toolbar1.Buttons(3).Enabled = Me.B_Chg.Enabled

            End If

            ' Opens the form for this node only after every flag and button state above is set.
            Call ShowChildForm(CurFormName)

        End If

        ' Runs for every click, including keys that start with other characters. Those only close
        ' the child form and leave the selection fields unchanged.
        ModeLbl.Visible = True

        ' Resets the touched flags after the selection changes, so state from the previous form is
        ' not carried over.
        Call ClearAllDBTouchedFlg(False)

        ' Restores the cursor that was set to wait at the start of the handler.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub


    Private Sub TreeView_window_AfterCollapse(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView_window.AfterCollapse
        ' Marks the next NodeMouseClick as coming from an expand or collapse made with the mouse, so
        ' it is skipped and does not reload the screen. One made with a key is followed by no click.
        bTreeHeadclick = (System.Windows.Forms.Control.MouseButtons <> System.Windows.Forms.MouseButtons.None)
    End Sub

    ''' <summary>
    ''' Uses the same mouse-button test as AfterCollapse, so expanding a node by mouse also makes
    ''' the next node click be skipped.
    ''' </summary>
    Private Sub TreeView_window_AfterExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView_window.AfterExpand
        bTreeHeadclick = (System.Windows.Forms.Control.MouseButtons <> System.Windows.Forms.MouseButtons.None)
    End Sub

    Private Sub TreeView_window_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView_window.DoubleClick
        ' A double click leaves no skip pending, so the next single click is handled normally.
        bTreeHeadclick = False
    End Sub

    ''' <summary>
    ''' Has the same logic as TreeView1_NodeClick, but reads the fixed-width key from Node.Name and
    ''' sets the selection through TreeView_window.
    ''' </summary>
    Private Sub TreeView_window_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView_window.NodeMouseClick
        Dim PDLModeAssumption As Boolean
        Dim MachKindW As String
        Dim iWork As Integer

        ' Consumes the flag, so the click that made an expand or collapse with the mouse is ignored.
        If bTreeHeadclick = True Then
            bTreeHeadclick = False
            Exit Sub
        End If

        StatusBar1.Panels(1).Text = ""
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Err.Clear()

        ' Sets SelectedNode directly so the tree's selection is on the clicked node before the
        ' screen is rebuilt.
        TreeView_window.SelectedNode = e.Node

        Call ShowChildForm(ITEM_NONE)


        If Microsoft.VisualBasic.Left(e.Node.Name, 1) = "<" Or Microsoft.VisualBasic.Left(e.Node.Name, 1) = "#" Then  'MC_KIND?
            CurFormName = ITEM_NONE
            '選択機種の名称通知
            SelectMcnk = Trim(Mid(e.Node.Name, 2, 20))
            '選択機種種類通知
            MachKindW = Mid(e.Node.Name, 22, 5)
            ' The same layout applies as in the ActiveX handler: kind in chars 22–26 and NC type
            ' in 27–31, both converted by MyVal.
            SelectMcnKind = MyVal(MachKindW)
            '選択機種NC種類通知
            MachKindW = Mid(e.Node.Name, 27, 5)
            SelectMcnNCType = MyVal(MachKindW)
            SelectMcnEtc = Mid(e.Node.Name, 32, 2)

            If (11000 <= SelectMcnKind And SelectMcnKind <= 13999) Or _
                (20000 <= SelectMcnKind And SelectMcnKind <= 29999) Then
                PDLMode = True
                MACHINE_D_Mode = True
            Else
                PDLMode = False
                MACHINE_D_Mode = False
            End If

            Call SetMenusStatusDsp()

            '機種定義または改造項目がまだ
            If B_Chg.Enabled = False Then
                ' B_Chg is written without Me here, but it refers to the same form controls as the
                ' handler above.
                Toolbar1.Buttons(3).Enabled = B_Chg.Enabled
            End If

            PDLModeAssumption = True
            Select Case SelectMcnKind
                Case 51
                    PDLModeAssumption = False
                Case 60 To 69
                    PDLModeAssumption = False

                Case Else
            End Select

            If PDLModeAssumption = False Then
                '単段加工を除き複写は出来ない(今後単段のみ複写できる事にする(他段は無知))
                B_Copy.Enabled = False
                Toolbar1.Buttons(6).Enabled = False
            End If

            If SelectMcnEtc = "KR" Then
                B_Chg.Enabled = False
                B_Copy.Enabled = False
                Toolbar1.Buttons(3).Enabled = B_Chg.Enabled
                Toolbar1.Buttons(6).Enabled = B_Copy.Enabled
                ErrArgCnt = 0
                iWork = 30100 '該当機種の項目はありません。
                Call DspErrMsg(iWork, ErrArgCnt, ErrArgTbl)
            End If


        ElseIf Microsoft.VisualBasic.Left(e.Node.Name, 1) = ">" Then
            CurFormName = Trim(e.Node.Text)
            '選択機種の名称通知
            SelectMcnk = Trim(Mid(e.Node.Name, 2, 20))
            '選択機種種類通知
            MachKindW = Mid(e.Node.Name, 22, 5)
            SelectMcnKind = MyVal(MachKindW)
            '選択機種NC種類通知
            MachKindW = Mid(e.Node.Name, 27, 5)
            SelectMcnNCType = MyVal(MachKindW)
            SelectMcnEtc = Mid(e.Node.Name, 32, 2)

            Call SetMenusStatusDsp()

            ' Matches the ActiveX handler: only 11000–13999 sets PDLMode on ">" nodes, and
            ' MACHINE_D_Mode stays as it was.
            If 11000 <= SelectMcnKind And SelectMcnKind <= 13999 Then
                PDLMode = True
            Else
                PDLMode = False
            End If

            PDLModeAssumption = True
            Select Case SelectMcnKind
                Case 51
                    PDLModeAssumption = False
                Case 60 To 69
                    PDLModeAssumption = False

                Case Else
            End Select

            If PDLModeAssumption = False Then
                '単段加工を除き複写は出来ない(今後単段のみ複写できる事にする(他段は無知))
                B_Copy.Enabled = False
                Toolbar1.Buttons(6).Enabled = False
            End If

            If SelectMcnEtc = "KR" Then
                B_Chg.Enabled = False
                B_Copy.Enabled = False
                Toolbar1.Buttons(3).Enabled = B_Chg.Enabled
                Toolbar1.Buttons(6).Enabled = B_Copy.Enabled
                ErrArgCnt = 0
                iWork = 30100 '該当機種の項目はありません。
                Call DspErrMsg(iWork, ErrArgCnt, ErrArgTbl)
            End If

            '全パラメータでメニュー設定処理
            If CurFormName = ITEM_SETUDAN_INF Then
                SelectSetudanLascrmk = ""
                ' Gives CmnList the same Setudan list as in the ActiveX handler, so later list
                ' actions use the same list.
                CmnList = SetudanForm.AriLst
                WhichListSelected = CmnList.Name

                B_Chg.Enabled = False
                B_Del.Enabled = False

                Toolbar1.Buttons(3).Enabled = B_Chg.Enabled
                Toolbar1.Buttons(4).Enabled = B_Del.Enabled

            ElseIf CurFormName = ITEM_SINGLE_HEAD_INF Then

                B_Chg.Enabled = False

                Toolbar1.Buttons(3).Enabled = B_Chg.Enabled

            ElseIf CurFormName = ITEM_L_SHA_INF Or CurFormName = ITEM_IJP_INF Or CurFormName = ITEM_MJC_INF Then

                B_Chg.Enabled = False

                Toolbar1.Buttons(3).Enabled = B_Chg.Enabled

            End If

            ' The child form opens last, after the button rules for its form name have been
            ' applied.
            Call ShowChildForm(CurFormName)
        End If

        ModeLbl.Visible = True

        ' Clears the touched flags on every handled click, including clicks on nodes with unknown
        ' prefixes.
        Call ClearAllDBTouchedFlg(False)

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

End Class
