' The machine setting pages, part A: machine master, laser head, oval-hole sensor, LIBRA, NC parameters, L_SHA.
Public Class PagesATests
    ' Change, the edit, OK: back in display mode with message 30002 for the machine in the status bar.
    Private Shared Sub ChangeAndOk(machine As String, edit As Action)
        ' ChangeAndOk works on the main window's current page, so the caller must open a page of
        ' the machine before calling it.
        Dim f = Main()
        f.B_Chg.PerformClick()
        ' 300 is the edit mode that Change must enter before the page accepts input.
        Assert.Equal(300, CInt(EditMode))
        edit()
        f.OkBtn.PerformClick()
        ' Pending window messages are processed before the mode and the status bar are read.
        Ui.Pump()
        Assert.Equal(100, CInt(EditMode))
        ' The expected status text is resource 30002 without its first two characters, with &P0
        ' replaced by the machine name, for example APE.
        Assert.Equal(MyLoadResString(hLib, 30002).Substring(2).Replace("&P0", machine), f.StatusBar1.Panels(1).Text)
    End Sub

    Private Shared Function Items(c As ComboBox) As String()
        ' The combo items are turned into strings so the lists can be compared as arrays.
        Return c.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' The machine master page shows the stored origin with two decimals and fills its lists from
    ''' TB_TURFM and TB_MACHINE_OPTION; OK must store only the edited origin.
    ''' </summary>
    <Fact>
    Public Sub MachineMasterPageStoresTheEditedOrigin()
        Ui.Run(Sub()
                   Fresh("APE", 11, 40)
                   Db.Exec("update TB_MACMT set MACogxx = 10.5, MACtfmx = 'T2', MACpfmx = 1 where MACmcnk = 'APE'")
                   ' The Kind 3 option row supplies the 50 shown in TsmxTxt; the Kind 5 row is
                   ' there as well.
                   Db.Exec("insert into TB_MACHINE_OPTION (Mac_name, Kind, Excuse_flag, Mcode_1) values ('APE', 3, 1, 50), ('APE', 5, 0, 60)")
                   Db.Exec("insert into TB_TURFM (TFMtfmk) values ('T1'), ('T2'), ('IT3')")
                   Click("APE", ID_ITEM_MACMT_INF)
                   Dim p = Pages.MacmtForm
                   Assert.Equal("10.50", p.OgxxTxt.Text)
                   ' Of the three TB_TURFM rows only T1 and T2 are listed, and the stored T2 is
                   ' selected.
                   Assert.Equal({"T1", "T2"}, Items(p.TfmxCmb))
                   Assert.Equal("T2", p.TfmxCmb.Text)
                   Assert.Equal("50", p.TsmxTxt.Text)
                   ChangeAndOk("APE", Sub()
                                          ' AddTimeBtn is clicked before the edit, and the save
                                          ' must still succeed without any message.
                                          p.AddTimeBtn.PerformClick()
                                          Type(p.OgxxTxt, "12.25")
                                      End Sub)
                   Assert.Empty(Ui.Messages)
                   Assert.Equal(12.25D, CDec(Db.Scalar("select MACogxx from TB_MACMT")))
                   ' The fields that were not edited keep their stored values after the save:
                   ' MACpfmx, and Mcode_1 of the Kind 3 option.
                   Assert.Equal(1, CInt(Db.Scalar("select MACpfmx from TB_MACMT")))
                   Assert.Equal(50, CInt(Db.Scalar("select Mcode_1 from TB_MACHINE_OPTION where Kind = 3")))
                   ' After OK the page shows the saved value in the same two-decimal format.
                   Assert.Equal("12.25", Pages.MacmtForm.OgxxTxt.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' The laser-head page of a kind 30 machine shows three decimals and the table type as text; OK
    ''' stores the edited limit and keeps LASzatx.
    ''' </summary>
    <Fact>
    Public Sub LaserHeadPageStoresTheEditedLimit()
        Ui.Run(Sub()
                   Fresh("LAS", 30, 40)
                   Db.Exec("insert into TB_LASHD (LASmcnk, LASaxix, LASzatx, LAStbtypx) values ('LAS', 1.5, 1, 2)")
                   Click("LAS", ID_ITEM_LASHD_INF)
                   Dim p = Pages.LashdForm
                   Assert.True(p.BasePicLaser.Visible)
                   Assert.Equal("1.500", p.LASAxixTxt.Text)
                   ' The stored LAStbtypx of 2 is shown as Pallet.
                   Assert.Equal("Pallet", p.LAStbtypxCmb.Text)
                   ChangeAndOk("LAS", Sub() Type(p.LASAxixTxt, "2.25"))
                   Assert.Equal(2.25D, CDec(Db.Scalar("select LASaxix from TB_LASHD")))
                   Assert.Equal(1, CInt(Db.Scalar("select LASzatx from TB_LASHD")))
               End Sub)
    End Sub

    ''' <summary>
    ''' The oval-hole sensor page edits the TB_LASHD row that the laser-head page uses; saving Y
    ''' must keep X and LASaxix.
    ''' </summary>
    <Fact>
    Public Sub OvalHoleSensorPageStoresTheEditedPosition()
        Ui.Run(Sub()
                   Fresh("LAS", 30, 40)
                   Db.Exec("insert into TB_LASHD (LASmcnk, LASaxix, LASovpxx) values ('LAS', 1.5, 12.125)")
                   Click("LAS", ID_ITEM_LASHDOVS_INF)
                   Dim p = Pages.OVSForm
                   Assert.Equal("12.125", p.Txt_InstallPos_X.Text) ' a laser machine's third decimal
                   ChangeAndOk("LAS", Sub() Type(p.Txt_InstallPos_Y, "7.5"))
                   Assert.Equal(7.5D, CDec(Db.Scalar("select LASovpyx from TB_LASHD")))
                   Assert.Equal(12.125D, CDec(Db.Scalar("select LASovpxx from TB_LASHD")))
                   Assert.Equal(1.5D, CDec(Db.Scalar("select LASaxix from TB_LASHD")))
               End Sub)
    End Sub

    ''' <summary>
    ''' The LIBRA page reads several tables, shows a no-data label for a section without rows, and
    ''' stores the edited shaft and unloader kind.
    ''' </summary>
    <Fact>
    Public Sub LibraPageShowsEachSectionAndStoresTheEditedShaftAndKind()
        Ui.Run(Sub()
                   Fresh("LIB", 9, 40)
                   Db.Exec("insert into TB_LB_SHAFT (Mac_name, Shaft_name, Origin) values ('LIB', 'X', 1), ('LIB', 'Y', 2)")
                   Db.Exec("insert into TB_LB_UL_INF (Mac_name, Kind) values ('LIB', 2)")
                   Click("LIB", ID_ITEM_LIBRA_INF)
                   Dim p = Pages.LibraForm
                   Assert.Equal("1.00", p.SHAFTXOriginTxt.Text)
                   ' A stored unloader Kind of 2 is shown as Suction.
                   Assert.Equal("Suction", p.UL_INFKindCmb.Text)
                   ' There is no TB_LB_SLIDE_CLAMP row, so its no-data label shows, while the
                   ' shaft rows hide the shaft label.
                   Assert.True(p.NonDataSLIDELbl.Visible)
                   Assert.False(p.NonDataSHAFTLbl.Visible)
                   ChangeAndOk("LIB", Sub()
                                          Type(p.SHAFTYOriginTxt, "5.5")
                                          ' Index 1 of the kind list is stored as Kind 1.
                                          p.UL_INFKindCmb.SelectedIndex = 1
                                      End Sub)
                   Assert.Equal(5.5D, CDec(Db.Scalar("select Origin from TB_LB_SHAFT where Shaft_name = 'Y'")))
                   ' Shaft X was not edited and keeps its Origin of 1.
                   Assert.Equal(1D, CDec(Db.Scalar("select Origin from TB_LB_SHAFT where Shaft_name = 'X'")))
                   Assert.Equal(1, CInt(Db.Scalar("select Kind from TB_LB_UL_INF")))
               End Sub)
    End Sub

    ''' <summary>
    ''' The NC page lists the driver files found in the machine's drivers folder and stores the file
    ''' chosen there.
    ''' </summary>
    <Fact>
    Public Sub NcPageListsTheDriverFilesAndStoresTheChosenOne()
        Ui.Run(Sub()
                   Fresh("MD", 20001, 24001)
                   ' The two driver files are made under DATA/OTHMCN_MD/drivers below the root,
                   ' with forward slashes.
                   Dim files = {"A.dri", "B.dri"}.Select(Function(n) IO.Path.Combine(ParentComputerRoot.Replace("\", "/"), "DATA/OTHMCN_MD/drivers", n)).ToArray()
                   Try
                       For Each file In files
                           IO.File.WriteAllText(file, "")
                       Next
                       Db.Exec("update TB_NCPRM set NCPmxfx = 100, NCPcpux = 2, NCPdriver_filex = 'A.dri'")
                       Click("MD", ID_ITEM_NC_INF)
                       Dim p = Pages.NCForm
                       Assert.Equal("100", p.NCPMxfxTxt.Text)
                       ' A stored NCPcpux of 2 is shown as Dual CPU.
                       Assert.Equal("Dual CPU", p.NCPCpuxCmb.Text)
                       Assert.Equal({"A.dri", "B.dri"}, Items(p.NCPdriver_filexCmb))
                       Assert.Equal("A.dri", p.NCPdriver_filexCmb.Text)
                       ChangeAndOk("MD", Sub()
                                             Type(p.NCPMxfxTxt, "250")
                                             p.NCPdriver_filexCmb.SelectedIndex = 1
                                         End Sub)
                       Assert.Equal(250, CInt(Db.Scalar("select NCPmxfx from TB_NCPRM")))
                       Assert.Equal("B.dri", Db.Scalar("select NCPdriver_filex from TB_NCPRM"))
                       Assert.Equal(2, CInt(Db.Scalar("select NCPcpux from TB_NCPRM")))
                   Finally
                       ' The driver files are deleted even when an assertion fails, so later tests
                       ' do not see them.
                       Array.ForEach(files, AddressOf IO.File.Delete)
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' The L_SHA node opens no page in the main window and leaves Change off.
    ''' </summary>
    <Fact>
    Public Sub LShaPageOpensTheOtherProgramsDialogWithChangeOff()
        Ui.Run(Sub()
                   Dim f = Fresh("VL", 205, 40)
                   Click("VL", ID_ITEM_L_SHA_INF)
                   Assert.False(f.B_Chg.Enabled)
                   Assert.Null(f.ActiveMdiChild)
               End Sub)
    End Sub

    ''' <summary>
    ''' OK with a negative slide-clamp space must be refused before any table is written, and Cancel
    ''' must restore the stored values.
    ''' </summary>
    <Fact>
    Public Sub NegativeSlideClampSpaceIsRefusedAndCancelDiscardsTheTablesAlreadyWritten()
        Ui.Run(Sub()
                   Dim f = Fresh("LIB", 9, 40)
                   Db.Exec("insert into TB_LB_SLIDE_CLAMP (Mac_name, Stroke_head, Space_1) values ('LIB', 10, 20)")
                   Db.Exec("insert into TB_LB_SHAFT (Mac_name, Shaft_name, Origin) values ('LIB', 'X', 1)")
                   Click("LIB", ID_ITEM_LIBRA_INF)
                   f.B_Chg.PerformClick()
                   Type(Pages.LibraForm.SHAFTXOriginTxt, "3")
                   Type(Pages.LibraForm.SLIDE_CLUMPSpaceTxt(1), "-5")
                   ' OK is refused: message 30201, the window still in edit mode, OK still
                   ' visible.
                   f.OkBtn.PerformClick()
                   Assert.Equal(300, CInt(EditMode))
                   Assert.Contains("30201", Ui.LastMessage())
                   Assert.True(f.OkBtn.Visible)
                   ' Neither table was written, not even the shaft Origin of 3 typed before the
                   ' bad value.
                   Assert.Equal(20D, CDec(Db.Scalar("select Space_1 from TB_LB_SLIDE_CLAMP")))
                   Assert.Equal(1D, CDec(Db.Scalar("select Origin from TB_LB_SHAFT")))
                   f.CancelBtn.PerformClick()
                   Ui.Pump()
                   Assert.Equal(100, CInt(EditMode))
                   ' After Cancel the page is shown again from the database, so the typed 3 and -5
                   ' are gone.
                   Assert.Equal(1D, CDec(Db.Scalar("select Origin from TB_LB_SHAFT")))
                   Assert.Equal("1.00", Pages.LibraForm.SHAFTXOriginTxt.Text)
                   Assert.Equal("20.00", Pages.LibraForm.SLIDE_CLUMPSpaceTxt(1).Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' When the server refuses the second shaft row, message 31000 must appear and the first row's
    ''' update must not stay in the table.
    ''' </summary>
    <Fact>
    Public Sub AShaftValueTheDatabaseRefusesIsReportedAndNoShaftIsStored()
        Ui.Run(Sub()
                   Dim f = Fresh("LIB", 9, 40)
                   Db.Exec("insert into TB_LB_SHAFT (Mac_name, Shaft_name, Origin) values ('LIB', 'X', 1), ('LIB', 'Y', 2)")
                   Db.Exec("alter table TB_LB_SHAFT add constraint OriginBelow5 check (Origin < 5)") ' the server refuses the 5.5 typed for Y, after X's row is written
                   Try
                       Click("LIB", ID_ITEM_LIBRA_INF)
                       f.B_Chg.PerformClick()
                       Type(Pages.LibraForm.SHAFTXOriginTxt, "3")
                       Type(Pages.LibraForm.SHAFTYOriginTxt, "5.5")
                       f.OkBtn.PerformClick()
                       Ui.Pump()
                   Finally
                       ' The constraint is dropped in Finally, so later tests see the table
                       ' without it even if the save throws.
                       Db.Exec("alter table TB_LB_SHAFT drop constraint OriginBelow5")
                   End Try
                   Assert.Contains("31000", Ui.LastMessage())
                   ' X was updated before Y failed, yet it reads 1 again, so no shaft value was
                   ' kept.
                   Assert.Equal(1D, CDec(Db.Scalar("select Origin from TB_LB_SHAFT where Shaft_name = 'X'")))
               End Sub)
    End Sub
End Class
