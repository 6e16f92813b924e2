' Start-up and the punch and die jobs of the main window.
Public Class MainFormTests
    <Fact>
    Public Sub StartUpListsThePunchesAndDiesInBothGrids()
        ' Ui.Run executes the body on the harness's UI thread, which owns every form, and rethrows
        ' any failed assert here, so each test's checks must stay inside the lambda.
        Ui.Run(Sub()
                   ' Each row passed to Fresh takes five values. The asserts expect the first
                   ' punch to be shown on start-up: its name in the label and its last value, 10,
                   ' in the edit box as 10.00.
                   Dim f = Fresh("P", "P001", 1, 1, 10, "P", "P002", 2, 2, 20, "D", "D001", 1, 1, 10.2)
                   Assert.Equal(MyLoadResString(hLib, 300), f.SSTab1.TabPages(0).Text)
                   Assert.Equal({"P001", "P002"}, Column(f.PNHGrid, 0))
                   Assert.Equal({"D001"}, Column(f.DIFGrid, 0))
                   Assert.Equal("P001", f.LblPNHtnmk.Text)
                   Assert.Equal("10.00", f.TxtPNHxsgx.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub MainShowsTheMainFormWhenNoOtherWindowHasItsTitle()
        Ui.Run(Sub()
                   ' The title is saved because the main window is shared by every test and is put
                   ' back once Module1.Main has run.
                   Dim f = Main(), title = f.Text
                   f.Hide()
                   Module1.Main() ' AppActivate finds no window with the title and raises
                   Assert.True(f.Visible)
                   f.Text = title
               End Sub)
    End Sub

    <Fact>
    Public Sub WithTheDatabaseUnreachableStartUpSaysSoAndDisablesTheMenus()
        Ui.Run(Sub()
                   Dim f = Fresh("P", "P001", 1, 1, 10)
                   ' WINREG_FILE names the settings file the program reads, so changing the
                   ' password there makes the next connection attempt fail.
                   Dim reg = Environment.GetEnvironmentVariable("WINREG_FILE"), saved = IO.File.ReadAllText(reg)
                   Try
                       IO.File.WriteAllText(reg, saved.Replace("SQLUserPassword=mcnpass", "SQLUserPassword=wrong"))
                       ' Without clearing the connection, Load would reuse the one already open
                       ' and never reach the failing open.
                       MasinfDB = Nothing ' as in a new process
                       Raise(f, "OnLoad", EventArgs.Empty)
                       Raise(f, "OnActivated", EventArgs.Empty)
                       Assert.Contains("Can't open DataBase!", Ui.Messages)
                       For Each m In {f.E_Add, f.E_Chg, f.E_Del, f.M_Disp, f.F_PrintOut, f.M_Print}
                           Assert.False(m.Enabled, m.Name)
                       Next
                       Assert.False(f.Toolbar1.Buttons(2).Enabled)
                   Finally
                       IO.File.WriteAllText(reg, saved)
                       Raise(f, "OnLoad", EventArgs.Empty)
                       Raise(f, "OnActivated", EventArgs.Empty)
                   End Try
                   Assert.True(f.E_Add.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyUseColumnShowsNothing()
        Ui.Run(Sub()
                   Dim f = Fresh("P", "P001", 1, 1, 10)
                   ' Fresh leaves every use column at its default. The expected list for columns 7
                   ' to 10 has Special where the value was set to '1', an empty cell where it was
                   ' emptied, and Normal elsewhere.
                   Db.Exec("update TB_PUNCH set PNHuses2x = '1', PNHuses3x = ''")
                   f.PNHAllDspBtn.PerformClick()
                   Assert.Equal({"Normal", "Special", "", "Normal"}, Enumerable.Range(7, 4).Select(Function(c) f.PNHGrid.get_TextMatrix(1, c)))
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingStatusWithoutHistoryListsEveryCurrentRow()
        Ui.Run(Sub()
                   Dim f = Fresh("P", "P001", 1, 1, 10)
                   Db.Exec("insert into TB_TOLCR values ('P001', 'M1', '1'), ('P001', 'M2', '2')")
                   Dim rows As String() = Nothing
                   ' The reply is queued before the click because the dialog is modal. The harness
                   ' timer hands this action to the dialog, and Close ends its loop; without
                   ' Close, PerformClick would never return and Run would time out.
                   Ui.Replies.Enqueue(New Action(Of Form)(Sub(d)
                                                              rows = Column(DirectCast(d, SituationForm).Grid1, 0)
                                                              d.Close()
                                                          End Sub))
                   f.SituationBtn.PerformClick()
                   Assert.Equal({"M1", "M2"}, rows)
               End Sub)
    End Sub

    <Fact>
    Public Sub AddingAPunchWritesItToTheTableAndTheGrid()
        Ui.Run(Sub()
                   Dim f = Fresh("P", "P001", 1, 1, 10)
                   ' Add puts the form in edit mode. Type sends the first character through the
                   ' box's KeyPress handler, then sets the whole text, as a user would.
                   f.E_Add.PerformClick()
                   Type(f.TxtPNHtnmk, "P010")
                   f.CmbPNHshapex.SelectedIndex = 0
                   f.CmbPNHrszx.SelectedIndex = 0
                   Type(f.TxtPNHxsgx, "12.5")
                   f.ApplyBtn.PerformClick()
                   f.OkBtn.PerformClick()
                   Assert.Equal(12.5D, CDec(Db.Scalar("select PNHxsgx from TB_PUNCH where PNHtnmk = 'P010'")))
                   Assert.Equal({"P001", "P010"}, Column(f.PNHGrid, 0))
                   ' 100 is the display mode the window returns to after OK.
                   Assert.Equal(100, EditMode)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChangingADieWritesTheNewValue()
        Ui.Run(Sub()
                   Dim f = Fresh("D", "D001", 1, 1, 10, "D", "D002", 1, 1, 11)
                   ' Tab index 1 holds the dies. Row 2 is the second data row, D002, since the
                   ' name column lists D001 first.
                   f.SSTab1.SelectedIndex = 1
                   f.DIFGrid.Row = 2
                   f.E_Chg.PerformClick()
                   Type(f.TxtDIFxsgx, "11.5")
                   f.ApplyBtn.PerformClick()
                   f.OkBtn.PerformClick()
                   Assert.Equal(11.5D, CDec(Db.Scalar("select DIFxsgx from TB_DAIIF where DIFdnmk = 'D002'")))
                   Assert.Equal("11.50", f.DIFGrid.get_TextMatrix(2, 3))
               End Sub)
    End Sub

    <Fact>
    Public Sub AChangeToARowAnotherUserDeletedMeanwhileIsNotReportedAsDone()
        Ui.Run(Sub()
                   ' Both pages run the same scenario, and each pass starts from its own Fresh
                   ' database.
                   For Each page In {0, 1}
                       Dim f = Fresh("P", "P001", 1, 1, 10, "D", "D001", 1, 1, 10, "D", "D002", 1, 1, 11)
                       f.SSTab1.SelectedIndex = page
                       If page = 1 Then f.DIFGrid.Row = 2
                       f.E_Chg.PerformClick()
                       Type(If(page = 0, f.TxtPNHxsgx, f.TxtDIFxsgx), "15")
                       ' The row is deleted between starting the change and applying it, as
                       ' another user would do.
                       Db.Exec(If(page = 0, "delete from TB_PUNCH", "delete from TB_DAIIF where DIFdnmk = 'D002'"))
                       f.ApplyBtn.PerformClick()
                       ' The resource text is compared from its third character on, and only as
                       ' the end of the message box text.
                       Assert.EndsWith(MyLoadResString(hLib, 31000).Substring(2), Ui.LastMessage())
                       ' An empty second status panel shows the change was not reported as done.
                       Assert.Equal("", f.StatusBar1.Panels(1).Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ADieWithANameInUseIsRefused()
        Ui.Run(Sub()
                   Dim f = Fresh("D", "D001", 1, 1, 10)
                   f.SSTab1.SelectedIndex = 1
                   f.E_Add.PerformClick()
                   Type(f.TxtDIFdnmk, "D001")
                   f.CmbDIFshapex.SelectedIndex = 0
                   f.CmbDIFrszx.SelectedIndex = 0
                   Type(f.TxtDIFxsgx, "5")
                   f.ApplyBtn.PerformClick()
                   Assert.StartsWith("Die D001 already exists.", Ui.LastMessage())
                   ' The count is compared as a Long because the scalar comes back as a 64-bit
                   ' integer, and an Integer 1 would not be equal to it.
                   Assert.Equal(1L, Db.Scalar("select count(*) from TB_DAIIF"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAPunchDeletesItsLinksAndItsShapeFile()
        Ui.Run(Sub()
                   ' The temp file exists, so the last assert proves that deleting the punch
                   ' removed its shape file.
                   Dim file = IO.Path.GetTempFileName()
                   Dim f = Fresh("P", "P001", 12, 1, 10, "P", "P002", 1, 1, 10, "D", "D001", 1, 1, 10.2)
                   Db.Exec("insert into TB_SPTOL (SPTtnmk, SPT2dfilenmx) values ('P001', ?)", file)
                   Db.Exec("insert into TB_DAICT (DICtnmk, DICdnmk, DICclax) values ('P001', 'D001', 0.1), ('P002', 'D001', 0.1)")
                   ' Yes answers the delete confirmation.
                   Ui.Replies.Enqueue(DialogResult.Yes)
                   f.E_Del.PerformClick()
                   Assert.Equal({"P002"}, Column(f.PNHGrid, 0))
                   Assert.Equal(0L, Db.Scalar("select count(*) from TB_PUNCH where PNHtnmk = 'P001'"))
                   ' group_concat over the one remaining link returns just P002, so the link of
                   ' the deleted punch is gone while the other punch's link stays.
                   Assert.Equal("P002", Db.Scalar("select group_concat(DICtnmk) from TB_DAICT"))
                   Assert.Equal(0L, Db.Scalar("select count(*) from TB_SPTOL"))
                   Assert.False(IO.File.Exists(file))
               End Sub)
    End Sub

    <Fact>
    Public Sub APunchInUseIsNotDeleted()
        Ui.Run(Sub()
                   Dim f = Fresh("P", "T001", 16, 1, 10)
                   ' A TB_IDXTL row naming T001 marks the punch as in use.
                   Db.Exec("insert into TB_IDXTL (IDTinmk) values ('T001')")
                   Ui.Replies.Enqueue(DialogResult.Yes)
                   f.E_Del.PerformClick()
                   ' Resource 30037 carries an &P0 placeholder, which the program fills with the
                   ' punch name.
                   Assert.StartsWith(MyLoadResString(hLib, 30037).Substring(2).Replace("&P0", "T001"), Ui.LastMessage())
                   Assert.Equal(1L, Db.Scalar("select count(*) from TB_PUNCH"))
                   Assert.Equal(100, EditMode)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheDieLinkDialogLinksThePunchToTheTickedDie()
        Ui.Run(Sub()
                   Dim f = Fresh("P", "P001", 1, 1, 10, "D", "D001", 1, 1, 10.2, "D", "D002", 1, 1, 10.3, "D", "D003", 2, 1, 10)
                   Dim listed As String() = Nothing
                   ' Edit mode is entered first. Its click opens no dialog, so the queued reply
                   ' goes to the dialog that the link button opens.
                   f.E_Chg.PerformClick()
                   Ui.Replies.Enqueue(New Action(Of Form)(Sub(d)
                                                              Dim dai = DirectCast(d, DaiForm)
                                                              listed = dai.DaiList.Items.Cast(Of String)().ToArray()
                                                              dai.DaiList.SetItemChecked(1, True)
                                                              dai.OkBtn.PerformClick()
                                                          End Sub))
                   f.KanrenBtn.PerformClick()
                   ' D003 differs from the punch in the first number of its row (2 against 1), and
                   ' it is expected to be left out of the list.
                   Assert.Equal({"D001", "D002"}, listed)
                   Assert.True(f.OkBtn.Enabled)
                   f.OkBtn.PerformClick()
                   ' Only the ticked die, index 1 = D002, is linked.
                   Assert.Equal("P001:D002", Db.Scalar("select group_concat(concat(DICtnmk, ':', DICdnmk)) from TB_DAICT"))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheSearchListsThePunchesThatMatch()
        Ui.Run(Sub()
                   Dim f = Fresh("P", "P001", 1, 1, 10, "P", "P002", 2, 1, 10, "P", "Q001", 2, 1, 10)
                   f.PNHSeaTnmkTxt.Text = "P*"
                   ' Character 13 is Enter, which runs the name search on the wildcard text.
                   Raise(f.PNHSeaTnmkTxt, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                   Assert.Equal({"P001", "P002"}, Column(f.PNHGrid, 0))
                   ' Changing the shape combo narrows the list without Enter, keeping the P* name
                   ' filter, so only P002 is left.
                   f.PNHSeaShapeCmb.SelectedIndex = 2
                   Assert.Equal({"P002"}, Column(f.PNHGrid, 0))
                   f.PNHAllDspBtn.PerformClick()
                   Assert.Equal({"P001", "P002", "Q001"}, Column(f.PNHGrid, 0))
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintingThePunchesFillsTheWorkTableWithTheirDies()
        Ui.Run(Sub()
                   Dim f = Fresh("P", "P001", 1, 1, 10, "P", "P002", 2, 2, 20, "D", "D001", 1, 1, 10.2, "D", "D002", 1, 1, 10.3)
                   Db.Exec("insert into TB_DAICT (DICtnmk, DICdnmk, DICclax) values ('P001', 'D001', 0.1)")
                   ' The report control prints nothing, so the work table is the only output to
                   ' check. Pump lets the printing steps finish before it is read.
                   f.F_PrintOut.PerformClick()
                   Ui.Pump()
                   Dim rows = Db.Scalar("select group_concat(concat(PNHtnmk, ':', ifnull(DIFdnmk, '-'), ':', ifnull(DICclax, '-')) order by TMPRecNo) from TB_PUNCH_TMP")
                   ' P001 gets a row for each die: D001 with its 0.1 link and D002, unlinked, with
                   ' 0. P002 matches no die, so its row has an empty die name and 0.
                   Assert.Equal("P001:D001:0.1,P001:D002:0,P002::0", rows)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelAsksThenRollsBackAndOnlyThenFreesTheTabs()
        Ui.Run(Sub()
                   Dim f = Fresh("P", "P001", 1, 1, 10)
                   f.E_Chg.PerformClick()
                   Type(f.TxtPNHxsgx, "15")
                   f.SSTab1.SelectedIndex = 1
                   ' While a change is pending, the other tab can't be selected.
                   Assert.Equal(0, f.SSTab1.SelectedIndex)
                   Ui.Replies.Enqueue(DialogResult.Yes)
                   f.CancelBtn.PerformClick()
                   ' Yes confirms the cancel. The message, the rolled-back 10 in the table and the
                   ' reloaded box then show the rollback happened before the tabs were freed.
                   Assert.StartsWith("The changes are not applied.", Ui.LastMessage())
                   Assert.Equal(10D, CDec(Db.Scalar("select PNHxsgx from TB_PUNCH")))
                   Assert.Equal("10.00", f.TxtPNHxsgx.Text)
                   f.SSTab1.SelectedIndex = 1
                   Assert.Equal(1, f.SSTab1.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub RefreshListsADieAddedMeanwhile()
        Ui.Run(Sub()
                   Dim f = Fresh("D", "D001", 1, 1, 10)
                   f.SSTab1.SelectedIndex = 1
                   ' The row is inserted directly in the table, so the grid can only learn of it
                   ' through Refresh.
                   Db.Exec("insert into TB_DAIIF (DIFdnmk, DIFshapex, DIFrszx, DIFxsgx) values ('D000', 1, 1, 9)")
                   f.V_Refresh.PerformClick()
                   ' D000 is expected ahead of D001 even though it was added later.
                   Assert.Equal({"D000", "D001"}, Column(f.DIFGrid, 0))
               End Sub)
    End Sub

    <Fact>
    Public Sub ASpecialPunchIsDrawnFromItsFileInTheGivenColour()
        Ui.Run(Sub()
                   ' The file: a header, then from byte 129 a line record and a character record, 64 bytes apart.
                   Dim data(128 + 64 * 2 + 1) As Byte
                   ' The values are placed inside the two records at the offsets the drawing code
                   ' reads; their meanings are left as they are.
                   BitConverter.GetBytes(CShort(1)).CopyTo(data, 128 + 2)
                   BitConverter.GetBytes(-100.0).CopyTo(data, 128 + 8)
                   BitConverter.GetBytes(100.0).CopyTo(data, 128 + 24)
                   BitConverter.GetBytes(CShort(4)).CopyTo(data, 192 + 2)
                   data(192 + 6) = AscW("A")
                   Dim file = IO.Path.GetTempFileName()
                   IO.File.WriteAllBytes(file, data)
                   Dim f = Fresh("P", "P000", 1, 1, 10, "P", "P001", 12, 1, 10)
                   Db.Exec("insert into TB_SPTOL (SPTtnmk, SPT2dfilenmx) values ('P001', ?)", file)
                   ' Selecting P001's row, whose shape is 12, draws it from the TB_SPTOL file. The
                   ' file is deleted right after, so the image must already hold the drawing.
                   f.PNHGrid.Row = 2
                   IO.File.Delete(file)
                   Dim img = DirectCast(f.ShapeImg.Image, Drawing.Bitmap)
                   ' ys collects the row of every opaque magenta-ish pixel, scanning column by
                   ' column.
                   Dim ys = (From x In Enumerable.Range(0, img.Width), y In Enumerable.Range(0, img.Height)
                             Let c = img.GetPixel(x, y) Where c.A = 255 AndAlso c.R > 128 AndAlso c.G < 128 AndAlso c.B > 128 Select y).ToList()
                   Assert.True(ys.Where(Function(y) y = ys(0)).Count() > img.Width \ 2) ' the line across, in the caller's magenta
                   Assert.True(ys.Distinct().Count() > 1) ' and the character
               End Sub)
    End Sub

    <Fact>
    Public Sub RefreshAfterThePunchShownWasDeletedMeanwhileClearsIt()
        Ui.Run(Sub()
                   Dim f = Fresh("P", "P001", 1, 1, 10, "P", "P002", 1, 1, 20)
                   Db.Exec("delete from TB_PUNCH where PNHtnmk = 'P001'")
                   f.V_Refresh.PerformClick()
                   Assert.Equal({"P002"}, Column(f.PNHGrid, 0))
                   ' The detail area is emptied: no name, no shape selected, 0.00 in the box, and
                   ' the status button disabled.
                   Assert.Equal({"", "-1", "0.00", "False"}, {f.LblPNHtnmk.Text, CStr(f.CmbPNHshapex.SelectedIndex), f.TxtPNHxsgx.Text, CStr(f.SituationBtn.Enabled)})
               End Sub)
    End Sub
End Class
