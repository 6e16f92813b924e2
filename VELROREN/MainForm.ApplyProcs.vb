' Validates and saves what the user enters on the form's two tabs, and switches the form between
' display and edit states. EditMode is shared by every routine here: 100 is set for display, 200
' is add and 300 is change. DIFChkAndReplaceProc checks the DIF tab's name, size and shape and
' normalises its three dimension boxes. PNHAppyProc validates and saves the PNH tab, then moves on
' to the next grid row in change mode. DoDispGamen and LatestProc restore the read-only view and
' reload the grid and detail from the database.
Imports stdole
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.Math
Imports System.Windows.Forms
Imports ComctlLib
Imports ComctlLib.ListImages
Imports System
Imports Microsoft.Win32

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as True and returns False at the first failed check, after showing a message and
    ''' moving focus to the control at fault. On success it rewrites the X, Y and R boxes with the
    ''' values each shape code allows.
    ''' </summary>
    Public Function DIFChkAndReplaceProc() As Boolean
        DIFChkAndReplaceProc = True

        Dim good_flg As Boolean
        Dim Msg As String
        Dim shape, shape2 As Short
        Dim xs, ys, rs As Single

        ' The name is checked only when adding (mode 200): it must be non-blank, not a duplicate
        ' and made of valid characters, in that order.
        If EditMode = 200 Then
            If VB.Trim(TxtDIFdnmk.Text) = "" Then
                ErrArgCnt = 0
                ErrMsgString = GetErrMsg(30050, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFdnmk)
                DIFChkAndReplaceProc = False
                Exit Function
            End If

            ' ChkDuplDnmk returns False on a clash; message 30051 gets the trimmed name and NL as
            ' its two arguments.
            good_flg = ChkDuplDnmk(TxtDIFdnmk.Text)
            If good_flg = False Then
                ErrArgCnt = 2
                ErrArgTbl(0) = VB.Trim(TxtDIFdnmk.Text)
                ErrArgTbl(1) = NL
                ErrMsgString = GetErrMsg(30051, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFdnmk)
                DIFChkAndReplaceProc = False
                Exit Function
            End If

            ' This check shows its message through DspErrMsg instead of GetErrMsg plus MsgBox, and
            ' sets focus after the message.
            If ChkValidChr(VB.Trim(TxtDIFdnmk.Text)) = False Then
                ErrArgCnt = 0
                DspErrMsg(30066, ErrArgCnt, ErrArgTbl)
                DIFChkAndReplaceProc = False
                MySetFocus(TxtDIFdnmk)
                Exit Function
            End If
        End If

        ' A size combo that has items must have one selected; an empty size combo passes.
        If CmbDIFrszx.Items.Count > 0 And CmbDIFrszx.SelectedIndex < 0 Then
            ErrArgCnt = 0
            ErrMsgString = GetErrMsg(30052, ErrLevel, ErrArgCnt, ErrArgTbl)
            MsgBox(ErrMsgString)
            MySetFocus(CmbDIFrszx)
            DIFChkAndReplaceProc = False
            Exit Function
        End If

        '形状コード：Short
        shape = CmbDIFshapex.SelectedIndex
        ' An index of -1 means no shape is chosen, so it is caught before GetItemData reads the
        ' item at that index.
        If shape < 0 Then
            ErrArgCnt = 0
            ErrMsgString = GetErrMsg(30063, ErrLevel, ErrArgCnt, ErrArgTbl)
            MsgBox(ErrMsgString)
            MySetFocus(CmbDIFshapex)
            DIFChkAndReplaceProc = False
            Exit Function
        End If

        ' The rules below key off the item data code, not the list position, so reordering the
        ' combo's items does not change which rule applies. The trimmed display name becomes the
        ' single argument of every shape error.
        shape2 = Support.GetItemData(CmbDIFshapex, shape)
        '形状名称:String
        Msg = VB.Trim(Support.GetItemString(CmbDIFshapex, shape))

        '１次元寸法x：Single
        xs = MyVal(TxtDIFxsgx.Text)
        '２次元寸法y：Single
        ys = MyVal(TxtDIFysgx.Text)
        '３次元寸法r：Single
        rs = MyVal(TxtDIFrsgx.Text)

        'X : Y : R 寸法有無（判定）
        If shape2 = 1 Then
            'カプセル形
            If xs > 0 Then
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30053, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFxsgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
            ' Shapes 1 and 2 need only a positive X; Y is copied from X and R cleared, so X=6
            ' leaves the boxes showing 6, 6 and 0.
            ys = xs
            rs = 0
        ElseIf shape2 = 2 Then
            '三日月形
            If xs > 0 Then
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30053, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFxsgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
            ys = xs
            rs = 0
        ElseIf shape2 = 3 Then
            'ＲＰ／Ｃ
            If xs > 0 Then
                ' Shapes 3, 4, 6 and 7 share this rule: X and Y must both be positive (else 30054)
                ' and X strictly greater than Y (else 30055), so X=5, Y=5 fails with focus on X.
                If ys > 0 Then
                    If xs > ys Then
                    Else  'ERROR
                        ErrArgCnt = 1
                        ErrArgTbl(0) = Msg
                        ErrMsgString = GetErrMsg(30055, ErrLevel, ErrArgCnt, ErrArgTbl)
                        MsgBox(ErrMsgString)
                        MySetFocus(TxtDIFxsgx)
                        DIFChkAndReplaceProc = False
                        Exit Function
                    End If
                Else  'ERROR
                    ErrArgCnt = 1
                    ErrArgTbl(0) = Msg
                    ErrMsgString = GetErrMsg(30054, ErrLevel, ErrArgCnt, ErrArgTbl)
                    MsgBox(ErrMsgString)
                    MySetFocus(TxtDIFysgx)
                    DIFChkAndReplaceProc = False
                    Exit Function
                End If
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30054, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFxsgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
            ' R is not used by this shape and is forced to 0 whatever was typed.
            rs = 0
        ElseIf shape2 = 4 Then
            'ＲＰＣ／Ｇ
            If xs > 0 Then
                If ys > 0 Then
                    If xs > ys Then
                    Else  'ERROR
                        ErrArgCnt = 1
                        ErrArgTbl(0) = Msg
                        ErrMsgString = GetErrMsg(30055, ErrLevel, ErrArgCnt, ErrArgTbl)
                        MsgBox(ErrMsgString)
                        MySetFocus(TxtDIFxsgx)
                        DIFChkAndReplaceProc = False
                        Exit Function
                    End If
                Else  'ERROR
                    ErrArgCnt = 1
                    ErrArgTbl(0) = Msg
                    ErrMsgString = GetErrMsg(30054, ErrLevel, ErrArgCnt, ErrArgTbl)
                    MsgBox(ErrMsgString)
                    MySetFocus(TxtDIFysgx)
                    DIFChkAndReplaceProc = False
                    Exit Function
                End If
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30054, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFxsgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
            rs = 0
        ElseIf shape2 = 5 Then
            'ホームベース形
            If ys = 1 Or ys = 0 Then
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30056, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFysgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
            ' Y must be exactly 0 or 1 (else 30056); X and R are cleared, so only Y survives for
            ' shape 5.
            xs = 0
            rs = 0
        ElseIf shape2 = 6 Then
            '楕円、楕円錐台
            If xs > 0 Then
                If ys > 0 Then
                    If xs > ys Then
                    Else  'ERROR
                        ErrArgCnt = 1
                        ErrArgTbl(0) = Msg
                        ErrMsgString = GetErrMsg(30055, ErrLevel, ErrArgCnt, ErrArgTbl)
                        MsgBox(ErrMsgString)
                        MySetFocus(TxtDIFxsgx)
                        DIFChkAndReplaceProc = False
                        Exit Function
                    End If
                Else  'ERROR
                    ErrArgCnt = 1
                    ErrArgTbl(0) = Msg
                    ErrMsgString = GetErrMsg(30054, ErrLevel, ErrArgCnt, ErrArgTbl)
                    MsgBox(ErrMsgString)
                    MySetFocus(TxtDIFysgx)
                    DIFChkAndReplaceProc = False
                    Exit Function
                End If
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30054, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFxsgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
            rs = 0
        ElseIf shape2 = 7 Then
            '三角錐台形／直角三角形
            If xs > 0 Then
                If ys > 0 Then
                    If xs > ys Then
                    Else  'ERROR
                        ErrArgCnt = 1
                        ErrArgTbl(0) = Msg
                        ErrMsgString = GetErrMsg(30055, ErrLevel, ErrArgCnt, ErrArgTbl)
                        MsgBox(ErrMsgString)
                        MySetFocus(TxtDIFxsgx)
                        DIFChkAndReplaceProc = False
                        Exit Function
                    End If
                Else  'ERROR
                    ErrArgCnt = 1
                    ErrArgTbl(0) = Msg
                    ErrMsgString = GetErrMsg(30054, ErrLevel, ErrArgCnt, ErrArgTbl)
                    MsgBox(ErrMsgString)
                    MySetFocus(TxtDIFysgx)
                    DIFChkAndReplaceProc = False
                    Exit Function
                End If
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30054, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFxsgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
            rs = 0
        ElseIf shape2 = 8 Then
            '偏菱形
            If ys = 1 Or ys = 0 Then
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30056, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFysgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
            ' Shape 8 checks only Y for 0 or 1; X is kept as typed without any check and only R is
            ' cleared.
            rs = 0
        ElseIf shape2 = 9 Then
            '内外寸法を有する楕円、楕円錐台
            If xs > 0 Then
                If ys > 0 Then
                    ' Shape 9 needs all three positive (else 30057), then X at least Y and Y more
                    ' than twice R: 10, 8, 3 passes, while 10, 8, 4 fails with 30058 because 8 is
                    ' not greater than 8. R is kept.
                    If rs > 0 Then
                        If xs >= ys And ys > 2 * rs Then
                        Else  'ERROR
                            ErrArgCnt = 1
                            ErrArgTbl(0) = Msg
                            ErrMsgString = GetErrMsg(30058, ErrLevel, ErrArgCnt, ErrArgTbl)
                            MsgBox(ErrMsgString)
                            MySetFocus(TxtDIFxsgx)
                            DIFChkAndReplaceProc = False
                            Exit Function
                        End If
                    Else  'ERROR
                        ErrArgCnt = 1
                        ErrArgTbl(0) = Msg
                        ErrMsgString = GetErrMsg(30057, ErrLevel, ErrArgCnt, ErrArgTbl)
                        MsgBox(ErrMsgString)
                        MySetFocus(TxtDIFrsgx)
                        DIFChkAndReplaceProc = False
                        Exit Function
                    End If
                Else  'ERROR
                    ErrArgCnt = 1
                    ErrArgTbl(0) = Msg
                    ErrMsgString = GetErrMsg(30057, ErrLevel, ErrArgCnt, ErrArgTbl)
                    MsgBox(ErrMsgString)
                    MySetFocus(TxtDIFysgx)
                    DIFChkAndReplaceProc = False
                    Exit Function
                End If
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30057, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFxsgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
        ElseIf shape2 = 10 Then
            'その他の図形
            xs = 0
            ' Shape 10 uses no dimensions, so all three are cleared without checks.
            ys = 0
            rs = 0
        ElseIf shape2 = 11 Then
            '楕円、楕円錐台、直角三角形
            If ys = 1 Or ys = 0 Then
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30056, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFysgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
            ' Shape 11 checks Y for 0 or 1 and keeps X unchecked, clearing only R.
            rs = 0
        ElseIf shape2 = 12 Then
            'カマボコ形
            If ys = 1 Or ys = 0 Then
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30056, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFysgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
            ' Shapes 12 and 13 follow the same rule as shape 5: Y must be 0 or 1, and X and R are
            ' cleared.
            xs = 0
            rs = 0
        ElseIf shape2 = 13 Then
            'カマボコ形２
            If ys = 1 Or ys = 0 Then
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30056, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFysgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
            xs = 0
            rs = 0
        ElseIf shape2 = 14 Then
            '変形五角形１
            If xs > 0 Then
                If ys > 0 Then
                    If rs > 0 Then
                        ' Shape 14 needs all three positive, then X more than twice Y and R no
                        ' larger than Y: 10, 4, 3 passes; 8, 4, 3 fails with 30059 since 8 is not
                        ' more than 8. R is kept.
                        If xs > 2 * ys And rs <= ys Then
                        Else  'ERROR
                            ErrArgCnt = 1
                            ErrArgTbl(0) = Msg
                            ErrMsgString = GetErrMsg(30059, ErrLevel, ErrArgCnt, ErrArgTbl)
                            MsgBox(ErrMsgString)
                            MySetFocus(TxtDIFxsgx)
                            DIFChkAndReplaceProc = False
                            Exit Function
                        End If
                    Else  'ERROR
                        ErrArgCnt = 1
                        ErrArgTbl(0) = Msg
                        ErrMsgString = GetErrMsg(30057, ErrLevel, ErrArgCnt, ErrArgTbl)
                        MsgBox(ErrMsgString)
                        MySetFocus(TxtDIFrsgx)
                        DIFChkAndReplaceProc = False
                        Exit Function
                    End If
                Else  'ERROR
                    ErrArgCnt = 1
                    ErrArgTbl(0) = Msg
                    ErrMsgString = GetErrMsg(30057, ErrLevel, ErrArgCnt, ErrArgTbl)
                    MsgBox(ErrMsgString)
                    MySetFocus(TxtDIFysgx)
                    DIFChkAndReplaceProc = False
                    Exit Function
                End If
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30057, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFxsgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
        ElseIf shape2 = 15 Then
            '変形五角形２
            If xs > 0 Then
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30054, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFxsgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
            ' Shape 15 checks X and Y separately for being positive, with no relation between
            ' them; R is cleared.
            If ys > 0 Then
            Else  'ERROR
                ErrArgCnt = 1
                ErrArgTbl(0) = Msg
                ErrMsgString = GetErrMsg(30054, ErrLevel, ErrArgCnt, ErrArgTbl)
                MsgBox(ErrMsgString)
                MySetFocus(TxtDIFysgx)
                DIFChkAndReplaceProc = False
                Exit Function
            End If
            rs = 0
        ElseIf shape2 = 16 Then
            '就中早見表
            xs = 0
            ' Shape 16 uses no dimensions, so all three are cleared.
            ys = 0
            rs = 0
        Else
            ' Any other shape code leaves the function with True and the dimension boxes
            ' untouched.
            Exit Function
        End If

        ' Write-back happens only on the success path, so a failed check leaves the user's text as
        ' typed.
        TxtDIFxsgx.Text = VB.Trim(CStr(xs))	'X の寸法
        TxtDIFysgx.Text = VB.Trim(CStr(ys))	'Y の寸法
        TxtDIFrsgx.Text = VB.Trim(CStr(rs))	'R の寸法


    End Function

    ''' <summary>
    ''' Puts the form into display mode 100, swaps name text boxes for labels and enables menus and
    ''' toolbar buttons according to the user's permission flags.
    ''' </summary>
    Sub DoDispGamen()
        Dim i As Short
        Dim ikidx As Short
        Dim icmb As Integer

        EditMode = 100
        ModeLbl.Text = GetModeStr(EditMode)
        SetUpControls(Me, EditMode)
        ''コンボボックス入力（鍵コード）の値設定
        If SSTab1.SelectedIndex = 0 Then '統合品名
            ' On tab 0 the name is shown read-only in the label and its text box is hidden.
            LblPNHtnmk.Visible = True
            TxtPNHtnmk.Visible = False

            KanrenBtn.Enabled = False
            SituationBtn.Enabled = True
            ' The Situation button stays enabled only if the name text box or the label holds
            ' non-blank text.
            If Len(VB.Trim(TxtPNHtnmk.Text)) = 0 And Len(VB.Trim(LblPNHtnmk.Text)) = 0 Then
                SituationBtn.Enabled = False
            Else
                SituationBtn.Enabled = True
            End If
            ' Saves the selected key code before the list is cleared, or -1 when nothing is
            ' selected, so the selection can be found again afterwards.
            If CmbPNHkidx.SelectedIndex < 0 Then
                i = -1
            Else
                i = Support.GetItemData(CmbPNHkidx, CmbPNHkidx.SelectedIndex)
            End If
            CmbPNHkidx.Items.Clear()

            ' Refills the list from KidxTbl entries 1 to KidxTblCnt, storing each numeric key as
            ' item data; a count of 0 leaves the combo empty.
            For ikidx = 1 To KidxTblCnt
                CmbPNHkidx.Items.Add(New VB6.ListBoxItem(VB.Trim(KidxTbl(ikidx).Data), CInt(MyVal(KidxTbl(ikidx).key))))
            Next ikidx

            ' DBToGamenSettingNow is True only while the selection is assigned from stored data
            ' and is reset right after.
            DBToGamenSettingNow = True
            ' GetKidxCmbIdxByDB turns the saved key code into a position in the new list, returned
            ' through icmb.
            Call GetKidxCmbIdxByDB(CmbPNHkidx, i, icmb)
            CmbPNHkidx.SelectedIndex = icmb
            DBToGamenSettingNow = False

        Else 'SSTab1.Tab = 1
            ' The other tab only swaps its name text box for the label; no combo is rebuilt there.
            LblDIFdnmk.Visible = True
            TxtDIFdnmk.Visible = False
        End If
        ' Apply, OK and Cancel have no use in display mode; redisplay and reprint are always on,
        ' and print and edit items follow the permission flags.
        ApplyBtn.Enabled = False
        OkBtn.Enabled = False
        CancelBtn.Enabled = False
        M_Disp.Enabled = True 'DBから再表示
        F_PrintPrev.Enabled = UserCanPrtFlg
        F_PrintOut.Enabled = UserCanPrtFlg
        M_Print.Enabled = True '再印刷
        E_Add.Enabled = UserCanAddFlg
        E_Chg.Enabled = UserCanChgFlg
        E_Del.Enabled = UserCanDelFlg
        ' Toolbar buttons 2, 3, 4 and 6 copy the state of the add, change, delete and print-out
        ' menu items, so they must be set after those items.
        Toolbar1.Buttons(CShort(2)).Enabled = E_Add.Enabled
        Toolbar1.Buttons(CShort(3)).Enabled = E_Chg.Enabled
        Toolbar1.Buttons(CShort(4)).Enabled = E_Del.Enabled
        Toolbar1.Buttons(CShort(6)).Enabled = F_PrintOut.Enabled
    End Sub

    ''' <summary>
    ''' Column 0 of the DIF grid holds the name; the row is passed ByRef but not changed.
    ''' </summary>
    Function GetDnmkOnSelectedRow(ByRef i_row As Short) As String
        GetDnmkOnSelectedRow = VB.Trim(DIFGrid.get_TextMatrix(i_row, 0))
    End Function

    ''' <summary>
    ''' Rebuilds the grid of the current tab and reloads the detail of the record whose key is held
    ''' in SelectTnmk or SelectDnmk, showing a wait cursor meanwhile.
    ''' </summary>
    Sub LatestProc()
        Cursor.Current = Cursors.WaitCursor
        If SSTab1.SelectedIndex = 0 Then '統合品名
            SetUpPNHGrid()
            CrePNHGrid()
            Call SetDBToInfPunch(SelectTnmk)
        Else 'SSTab1.Tab = 1
            SetUpDIFGrid()
            CreDIFGrid()
            Call SetDBToInfDaiif(SelectDnmk)
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns False if validation, the user's confirmation or the save fails; on success it
    ''' refreshes the grid and, in change mode, steps to the next row.
    ''' </summary>
    Function PNHAppyProc() As Boolean
        PNHAppyProc = True
        Dim response As Short
        Dim update_flg As Boolean
        Dim msgno As Integer
        Dim msg As String
        Dim chkret As Short
        ' Validation and saving run only when a field was touched or a record is being added;
        ' otherwise only the row step below runs.
        If TouchedFlg Or EditMode = 200 Then
            chkret = PNHChkAndReplaceProc()
            ' PNHChkAndReplaceProc returns 0 when a check fails and -9 when the entry needs
            ' confirmation; answering No to message 30200 stops without saving.
            If chkret = 0 Then
                PNHAppyProc = False
                Exit Function
            End If
            If chkret = -9 Then
                ErrArgCnt = 0
                msgno = 30200
                msg = GetErrMsg(msgno, ErrLevel, ErrArgCnt, ErrArgTbl)
                response = MsgBox(msg, MsgBoxStyle.YesNo, Me.Text)
                If response = MsgBoxResult.No Then 'no
                    PNHAppyProc = False
                    Exit Function
                End If
            End If
            ' In change mode SelectTnmk still holds the key of the record being changed when it is
            ' passed to UpdatePunch.
            update_flg = UpdatePunch(EditMode, SelectTnmk)
            If update_flg = True Then
                Dim tmpMsgno As Integer
                ' After a save, SelectTnmk takes the name from the text box when adding or from
                ' the label when changing, and the status bar shows message 30001 or 30002 with
                ' it.
                If EditMode = 200 Then '追加
                    SelectTnmk = VB.Trim(TxtPNHtnmk.Text)
                    tmpMsgno = 30001
                ElseIf EditMode = 300 Then '変更
                    SelectTnmk = VB.Trim(LblPNHtnmk.Text)
                    tmpMsgno = 30002
                End If
                ErrArgCnt = 1
                ErrArgTbl(0) = VB.Trim(SelectTnmk)
                msg = GetErrMsg(tmpMsgno, ErrLevel, ErrArgCnt, ErrArgTbl)
                StatusBar1.Panels(1).Text = msg
            Else
                ' On a failed save TouchedFlg stays set, so the next apply retries the save.
                ErrArgCnt = 0
                DspErrMsg(31000, ErrArgCnt, ErrArgTbl)
                PNHAppyProc = False
                Exit Function
            End If

            OkBtn.Enabled = True
            ' Adding rebuilds the whole grid and clears the inputs together; changing refreshes
            ' only the current row.
            If EditMode = 200 Then '追加
                CrePNHGrid()
                Call ClearBasePNHSubItems(True) '同時
            Else  '変更
                RefreshCurrentRowPNHGrid(SelectTnmk, SelectRowPNH)
            End If
            TouchedFlg = False
        End If

        ' Steps to the next row and clamps at the last: with Rows = 5 and row 4 selected, 5 is
        ' clamped back to 4 and the same record is reloaded.
        If EditMode = 300 Then
            SelectRowPNH = SelectRowPNH + 1
            If SelectRowPNH > PNHGrid.Rows - 1 Then
                SelectRowPNH = PNHGrid.Rows - 1
            End If
            DoGridSelected(PNHGrid, SelectRowPNH)
            SelectTnmk = GetTnmkOnSelectedRow(SelectRowPNH)
            SetDBToInfPunch(SelectTnmk)
            Call SetEnabledItems1(True)
            ' Shape-dependent fields are enabled only when a shape is selected, because the item
            ' data is read at the selected index.
            If CmbPNHshapex.SelectedIndex >= 0 Then SetEnableds(Support.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex))
        End If


        ' In add mode focus goes back to the name box, ready for the next entry.
        If EditMode = 200 Then
            MySetFocus(TxtPNHtnmk)
        End If

    End Function
End Class
