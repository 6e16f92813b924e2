' The machine setting pages, part B: holder / repositioning cylinder, work shot, tap-in,
' transfer point, oscillator pages and the IJP / MJC dialogs; each opened from its tree node, then
' Change, an edit typed into the page, OK (or a refused check, or Cancel).
Public Class PagesBTests
    ' Types text into a box as the user does: the box gets the focus, its text selected, then one WM_CHAR message a key.
    Private Shared Sub Type(box As Control, text As String)
        ' Focus and SelectAll make the typed characters replace the old text rather than add to
        ' it.
        box.Focus()
        DirectCast(box, TextBox).SelectAll()
        For Each c In text
            ' Each character is sent as its own WM_CHAR message, with the character code in
            ' WParam.
            Dim m = Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)
            ' WndProc is called through reflection, so the box handles the key with its own code,
            ' and a box that does not take keys leaves its text as it was.
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {m})
        Next
    End Sub

    ' Change, the edit, OK: back in display mode with the saved message, or the test fails.
    Private Shared Sub ChangeAndSave(f As MDIForm1, edit As Action)
        ' ChangeAndSave checks for the message with APE, so only tests on a machine named APE use
        ' it; the LIB tests click the buttons themselves.
        f.B_Chg.PerformClick()
        Assert.Equal(300, EditMode)
        edit()
        f.OkBtn.PerformClick()
        ' The mode is checked right after OK, without a Pump.
        Assert.Equal(100, EditMode)
        Assert.Equal(MyLoadResString(hLib, 30002).Substring(2).Replace("&P0", "APE"), f.StatusBar1.Panels(1).Text)
    End Sub

    ''' <summary>
    ''' Holder slots come from the TB_HOLDR rows in order; the row stored with slot number -3 shows
    ''' a disabled box, and OK stores the edit under the slot number.
    ''' </summary>
    <Fact>
    Public Sub HoldrPageSavesASlotTypedThroughItsControlArray()
        Ui.Run(Sub()
                   Dim f = Fresh("APE", 11, 40)
                   Db.Exec("insert into TB_HOLDR values ('APE', 1, 0, 100, 50, 400, 0), ('APE', 2, 1, 100, 50, 800, 0), ('APE', -3, 0, 100, 50, 1200, 0)")
                   Click("APE", ID_ITEM_HOLDR_INF)
                   ' Index 1 of the control array is the second row, slot 2 with position 800,
                   ' shown with two decimals.
                   Assert.Equal("800.00", Pages().HoldrForm.HLDPsxxTxt(1).Text)
                   Assert.Equal(1, Pages().HoldrForm.HLDTypxCmb(1).SelectedIndex)
                   Assert.False(Pages().HoldrForm.HLDPsxxTxt(2).Enabled)
                   ChangeAndSave(f, Sub() Type(Pages().HoldrForm.HLDPsxxTxt(1), "850.5"))
                   ' The typed 850.5 is stored under HLDhnok 2, the slot behind index 1.
                   Assert.Equal(850.5D, Value("select HLDpsxx from TB_HOLDR where HLDmcnk = 'APE' and HLDhnok = 2"))
                   Assert.Equal("850.50", Pages().HoldrForm.HLDPsxxTxt(1).Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Kind 7 opens the holder page from its repositioning-cylinder node, without the type list;
    ''' unchecking a slot stores its number as negative.
    ''' </summary>
    <Fact>
    Public Sub RepocylNodeOpensTheHolderPageAndUncheckingASlotStoresItNegative()
        Ui.Run(Sub()
                   Dim f = Fresh("LIB", 7, 0)
                   Db.Exec("insert into TB_HOLDR values ('LIB', 1, 0, 100, 0, 400, 0), ('LIB', 2, 0, 100, 0, 800, 0), ('LIB', 3, 0, 100, 0, 1200, 0)")
                   Click("LIB", ID_ITEM_REPOCYL_INF)
                   Assert.False(Pages().HoldrForm.HLDTypxCmb(0).Visible)
                   f.B_Chg.PerformClick()
                   Pages().HoldrForm.HoldrChk(1).CheckState = CheckState.Unchecked
                   f.OkBtn.PerformClick()
                   ' Unchecking slot 2 keeps the row's position but turns its number into -2, so
                   ' no row with number 2 is left.
                   Assert.Equal(800D, Value("select HLDpsxx from TB_HOLDR where HLDmcnk = 'LIB' and HLDhnok = -2"))
                   Assert.Equal(0, CInt(Db.Scalar("select count(*) from TB_HOLDR where HLDmcnk = 'LIB' and HLDhnok = 2")))
                   ' The size box of the unchecked slot becomes disabled.
                   Assert.False(Pages().HoldrForm.HLDSzxxTxt(1).Enabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' The work-shot page shows the stored open direction as the list index, and OK stores both the
    ''' edited size and the new index.
    ''' </summary>
    <Fact>
    Public Sub WshotPageSavesASizeAndTheOpenDirection()
        Ui.Run(Sub()
                   Dim f = Fresh("APE", 11, 40)
                   Db.Exec("insert into TB_WSHOT (WSTmcnk, WSTwnok, WSTszxx, WSTpsxx, Open_Direction) values ('APE', 1, 50, 500, 0), ('APE', 2, 50, 1000, 2)")
                   Click("APE", ID_ITEM_WSHOT_INF)
                   Assert.Equal("1000.00", Pages().WshotForm.WSTPsxxTxt(1).Text)
                   Assert.Equal(2, Pages().WshotForm.WSTOpenCmb(1).SelectedIndex)
                   ChangeAndSave(f, Sub()
                                        Type(Pages().WshotForm.WSTSzxxTxt(1), "75")
                                        Pages().WshotForm.WSTOpenCmb(1).SelectedIndex = 3
                                    End Sub)
                   Assert.Equal(75D, Value("select WSTszxx from TB_WSHOT where WSTmcnk = 'APE' and WSTwnok = 2"))
                   Assert.Equal(3, CInt(Db.Scalar("select Open_Direction from TB_WSHOT where WSTmcnk = 'APE' and WSTwnok = 2")))
               End Sub)
    End Sub

    ''' <summary>
    ''' Slots 1 to 3 are stored with positive numbers and 4 to 8 as -4 to -8; OK stores the
    ''' dead-zone width as twice the larger of left and right.
    ''' </summary>
    <Fact>
    Public Sub TapinPageSavesTheDeadZoneWidthAsTwiceTheLargerSide()
        Ui.Run(Sub()
                   Dim f = Fresh("APE", 11, 40)
                   For i = 1 To 8
                       ' For example i = 5 is stored as TAPtnok -5.
                       Db.Exec("insert into TB_TAPIN (TAPmcnk, TAPtnok, TAPsizx, TAPdzlx, TAPdzrx, TAPdzxx) values ('APE', ?, 5, 3, 4, 8)", If(i < 4, i, -i))
                   Next
                   Click("APE", ID_ITEM_TAPIN_INF)
                   Assert.Equal("3.00", Pages().TapinForm.TAPDzlxTxt(2).Text)
                   ' Index 3 is the row stored as -4, so its box is disabled.
                   Assert.False(Pages().TapinForm.TAPDzlxTxt(3).Enabled)
                   ChangeAndSave(f, Sub() Type(Pages().TapinForm.TAPDzlxTxt(2), "7"))
                   Assert.Equal(7D, Value("select TAPdzlx from TB_TAPIN where TAPmcnk = 'APE' and TAPtnok = 3"))
                   ' With left 7 and right 4 the width becomes 2 × 7 = 14.
                   Assert.Equal(14D, Value("select TAPdzxx from TB_TAPIN where TAPmcnk = 'APE' and TAPtnok = 3"))
                   Assert.Equal(8D, Value("select TAPdzxx from TB_TAPIN where TAPmcnk = 'APE' and TAPtnok = 1"))
               End Sub)
    End Sub

    ''' <summary>
    ''' Pages whose tables hold no rows show their no-data label, and Change and Cancel still switch
    ''' modes.
    ''' </summary>
    <Fact>
    Public Sub PagesWithoutRowsShowNoDataAndChangeStillStarts()
        Ui.Run(Sub()
                   Dim f = Fresh("APE", 11, 40)
                   Click("APE", ID_ITEM_HASSINKI_INF)
                   Assert.True(Pages().HassinkiForm.NonDataLbl.Visible)
                   Assert.False(Pages().HassinkiForm.BasePicPLPRM.Visible)
                   GetType(Module2).TypeInitializer.Invoke(Nothing, Nothing) ' the slot globals as start-up leaves them: no slot read yet
                   Click("APE", ID_ITEM_TAPIN_INF)
                   Assert.True(Pages().TapinForm.NonDataLbl.Visible)
                   Assert.False(Pages().TapinForm.BasePicTapin.Visible)
                   f.B_Chg.PerformClick()
                   Assert.Equal(300, EditMode)
                   f.CancelBtn.PerformClick()
                   Assert.Equal(100, EditMode)
               End Sub)
    End Sub

    ''' <summary>
    ''' The transfer-point page shows the check flag as an option button and must store the new flag
    ''' option and the typed distance.
    ''' </summary>
    <Fact>
    Public Sub TrnptPageSavesItsOptionAndADistance()
        Ui.Run(Sub()
                   Dim f = Fresh("APE", 11, 40)
                   Db.Exec("insert into TB_TRNPT (TRNmcnk, TRNflgx, TRNcutx, TRNchkx) values ('APE', 0, 100, 1)")
                   Click("APE", ID_ITEM_TRNPT_INF)
                   Assert.Equal("100.00", Pages().TrnptForm.TRNCutxTxt.Text)
                   ' A stored TRNchkx of 1 checks option button 1.
                   Assert.True(Pages().TrnptForm.TRNChkxOpt(1).Checked)
                   ChangeAndSave(f, Sub()
                                        Pages().TrnptForm.TRNFlgxOpt(1).Checked = True
                                        Type(Pages().TrnptForm.TRNCutxTxt, "123.45")
                                    End Sub)
                   Assert.Equal(1, CInt(Db.Scalar("select TRNflgx from TB_TRNPT where TRNmcnk = 'APE'")))
                   Assert.Equal(123.45D, Value("select TRNcutx from TB_TRNPT where TRNmcnk = 'APE'"))
                   ' TRNchkx was not edited and stays 1.
                   Assert.Equal(1, CInt(Db.Scalar("select TRNchkx from TB_TRNPT where TRNmcnk = 'APE'")))
               End Sub)
    End Sub

    ''' <summary>
    ''' The oscillator page takes no keys before Change; after Change it stores the typed maximum
    ''' and the chosen pulse index.
    ''' </summary>
    <Fact>
    Public Sub HassinkiPageSavesAFrequencyAndThePulseKind()
        Ui.Run(Sub()
                   Dim f = Fresh("APE", 11, 40)
                   Db.Exec("insert into TB_PLPRM (PLPmcnk, PLPplnx, PLPplsx, PLPfqmaxx) values ('APE', 'Standard', 1, 2000)")
                   Click("APE", ID_ITEM_HASSINKI_INF)
                   Assert.Equal("2000", Pages().HassinkiForm.PLPFqmaxxTxt.Text)
                   Assert.Equal(1, Pages().HassinkiForm.PLPPlsxCmb.SelectedIndex)
                   Type(Pages().HassinkiForm.PLPFqmaxxTxt, "9") ' before Change the box takes no keys
                   Assert.Equal("2000", Pages().HassinkiForm.PLPFqmaxxTxt.Text)
                   ' The rejected key also leaves TB_PLPRM_Touched False.
                   Assert.False(TB_PLPRM_Touched)
                   ChangeAndSave(f, Sub()
                                        Type(Pages().HassinkiForm.PLPFqmaxxTxt, "5000")
                                        Pages().HassinkiForm.PLPPlsxCmb.SelectedIndex = 2
                                    End Sub)
                   Assert.Equal(5000, CInt(Db.Scalar("select PLPfqmaxx from TB_PLPRM where PLPmcnk = 'APE'")))
                   Assert.Equal(2, CInt(Db.Scalar("select PLPplsx from TB_PLPRM where PLPmcnk = 'APE'")))
               End Sub)
    End Sub

    ''' <summary>
    ''' A minimum of 40000, above 32767, is refused with message 33024, the maximum typed with it is
    ''' not stored, and Cancel restores the page.
    ''' </summary>
    <Fact>
    Public Sub HassinkiPageRefusesAFrequencyOver32767AndCancelWritesNothing()
        Ui.Run(Sub()
                   Dim f = Fresh("APE", 11, 40)
                   Db.Exec("insert into TB_PLPRM (PLPmcnk, PLPplnx, PLPplsx, PLPfqminx, PLPfqmaxx) values ('APE', 'Standard', 1, 100, 2000)")
                   Click("APE", ID_ITEM_HASSINKI_INF)
                   f.B_Chg.PerformClick()
                   Type(Pages().HassinkiForm.PLPFqmaxxTxt, "3000")
                   Type(Pages().HassinkiForm.PLPFqminxTxt, "40000")
                   f.OkBtn.PerformClick()
                   Assert.Contains(MyLoadResString(hLib, 33024).Substring(2), Ui.LastMessage())
                   Assert.Equal(300, EditMode)
                   Assert.True(f.OkBtn.Visible)
                   ' The maximum of 3000, typed before the bad minimum, was not stored either.
                   Assert.Equal(2000, CInt(Db.Scalar("select PLPfqmaxx from TB_PLPRM where PLPmcnk = 'APE'")))
                   f.CancelBtn.PerformClick()
                   Assert.Equal(100, EditMode)
                   Assert.Equal(100, CInt(Db.Scalar("select PLPfqminx from TB_PLPRM where PLPmcnk = 'APE'")))
                   ' After Cancel the box shows the stored minimum again.
                   Assert.Equal("100", Pages().HassinkiForm.PLPFqminxTxt.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' The IJP and MJC nodes open the other program's dialogs and leave no child page open in the
    ''' main window, with Change off.
    ''' </summary>
    <Fact>
    Public Sub IjpAndMjcNodesOpenTheOtherProgramsDialogWithChangeOff()
        Ui.Run(Sub()
                   Dim f = Fresh("APE", 11, 40)
                   ' The holder page is opened first, so the empty MdiChildren check shows that
                   ' those nodes leave no page open.
                   Click("APE", ID_ITEM_HOLDR_INF)
                   For Each page In {ID_ITEM_IJP_INF, ID_ITEM_MJC_INF}
                       Click("APE", page)
                       Assert.False(f.B_Chg.Enabled)
                       Assert.Empty(f.MdiChildren)
                   Next
               End Sub)
    End Sub
End Class
