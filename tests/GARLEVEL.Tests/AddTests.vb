' Add a machine from a definition file, and import cutting conditions from an NC file.
Public Class AddTests
    ' Writes TEST.def (machine of the kind, NC type, one condition T1 with a process row) into a definition folder of the run folder.
    Private Shared Sub Definition(folder As String, kind As Integer, nctype As Integer)
        ' ASISRootDir is joined to the folder with no separator, so it must already end in one for
        ' the folder and the file path to line up.
        IO.Directory.CreateDirectory(ASISRootDir & folder)
        ' Each bracketed table name starts a section, and each key=value line under it sets a
        ' column. The "*" in every machine-name column is expected to become the typed name, since
        ' the first test reads these rows back by that name.
        IO.File.WriteAllText(ASISRootDir & folder & "\TEST.def", String.Join(vbLf,
            "; test definition", "[TB_MACMT]", "MACmcnk=*", "MACmctx=" & kind, "[TB_NCPRM]", "NCPmcnk=*", "NCPnctx=" & nctype,
            "[TB_CUTHD]", "CUTmcnk=*", "CUTmtlk=SPC", "CUTthnk=1.5", "CUTlascrmk=T1", "[TB_CPROC]", "PROmcnk=*", "PROlascrmk=T1", "PROtypk=1", "PROspdx=1200"))
    End Sub

    ' The Add dialog's reply: the name typed, the definition picked, OK; its caption and maker list are noted in seen.
    Private Shared Function AddAs(name As String, seen As List(Of String), Optional def As String = "TEST.def") As Action(Of Form)
        ' The tests queue this handler on Ui.Replies just before the click that opens the add
        ' dialog, so the order of queuing and clicking must stay paired.
        Return Sub(d)
                   Dim a = DirectCast(d, AddForm)
                   ' Recorded before anything is typed, so the entry shows the caption and maker
                   ' combo as the dialog opened. For example, "<caption>|False|" means the maker
                   ' list is hidden and empty.
                   seen.Add(a.Text & "|" & a.Maker_Cmb.Visible & "|" & a.Maker_Cmb.Text)
                   Type(a.McnkTxt, name)
                   ' SelectedItem is set by the plain file name, so def must equal a DefLst entry
                   ' exactly: TEST.def written by Definition, or the shipped STANDARD-11.def.
                   a.DefLst.SelectedItem = def
                   a.OkBtn.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Each add button reads TEST.def from its own folder, and each folder's copy has a distinct
    ''' kind and NC type. The stored MACmctx and NCPnctx therefore prove which folder each add used.
    ''' </summary>
    <Fact>
    Public Sub EachAddItemCreatesAMachineOfItsKindThatTheTreeShowsWithItsPages()
        Ui.Run(Sub()
                   ' OLD has kind 11 and NC type 40, so the new names never clash with it.
                   Dim f = Fresh("OLD", 11, 40)
                   Dim seen As New List(Of String)
                   Definition(DefFileDir, 11, 40)
                   Definition(DefFileDir_PDL, 12000, 12000)
                   ' This folder is named by the key of maker table entry 1, the same entry whose
                   ' Data the maker combo must show when the MACHINE_D add opens.
                   Definition(DefFileDir_MACHINE_D & "\" & Add_Machine_MakerTbl(1).key, 24000, 24000)
                   Ui.Replies.Enqueue(AddAs("OWN1", seen))
                   f.B_Add_FENVILIN.PerformClick()
                   ' The expected status text is message 30001 without its first two characters,
                   ' with &P0 replaced by the new name.
                   Assert.Equal(MyLoadResString(hLib, 30001).Substring(2).Replace("&P0", "OWN1"), f.StatusBar1.Panels(1).Text)
                   Assert.Equal("OWN1", f.TreeView_window.SelectedNode.Text) ' the rebuilt tree selects the machine the program now acts on
                   Ui.Replies.Enqueue(AddAs("PDL1", seen))
                   f.B_Add_PDL.PerformClick()
                   Ui.Replies.Enqueue(AddAs("MD1", seen))
                   f.B_Add_MACHINE_D.PerformClick()
                   ' The FENVILIN and PDL adds both open with caption 201 and no maker list. Only
                   ' the MACHINE_D add uses caption 216, with the maker combo visible and preset
                   ' to entry 1.
                   Assert.Equal({MyLoadResString(hLib, 201) & "|False|", MyLoadResString(hLib, 201) & "|False|",
                                 MyLoadResString(hLib, 216) & "|True|" & Add_Machine_MakerTbl(1).Data}, seen.ToArray())
                   ' OWN061 is added only to check the copy controls: once it is added, both
                   ' B_Copy and toolbar button 6 must be off.
                   Ui.Replies.Enqueue(AddAs("OWN061", seen))
                   f.B_Add_FENVILIN.PerformClick()
                   Assert.False(f.B_Copy.Enabled Or f.Toolbar1.Buttons(6).Enabled) ' a machine whose name ends in a listed suffix is not offered for copy
                   ' Each string splits into name, expected MACmctx and expected NCPnctx. Speed
                   ' 1200 and the single 1.5 thickness row come from TEST.def for every machine.
                   For Each m In {"OWN1 11 40", "PDL1 12000 12000", "MD1 24000 24000"}.Select(Function(s) s.Split(" "c))
                       Assert.Equal(CInt(m(1)), CInt(Db.Scalar("select MACmctx from TB_MACMT where MACmcnk = ?", m(0))))
                       Assert.Equal(CInt(m(2)), CInt(Db.Scalar("select NCPnctx from TB_NCPRM where NCPmcnk = ?", m(0))))
                       Assert.Equal(1200, CInt(Db.Scalar("select PROspdx from TB_CPROC where PROmcnk = ? and PROlascrmk = 'T1'", m(0))))
                       Assert.Equal(1, CInt(Db.Scalar("select count(*) from TB_CUTHD where CUTmcnk = ? and CUTthnk = 1.5", m(0))))
                       Assert.NotNull(Node(m(0), ID_ITEM_SETUDAN_INF))
                   Next
                   ' Opening MD1's NC item must show NCForm, which checks that a MACHINE_D machine
                   ' gets its NC page.
                   Click("MD1", ID_ITEM_NC_INF)
                   Assert.True(Global.GARLEVEL.My.MyProject.Forms.NCForm.Visible)
                   ' The shipped definition: its take-out dialogs open, and its condition stores an edit in a process row beyond the first.
                   Ui.Replies.Enqueue(AddAs("STD", seen, "STANDARD-11.def"))
                   f.B_Add_FENVILIN.PerformClick()
                   Click("STD", ID_ITEM_TAKEOUT_INF)
                   ' Pages() is read again after each Click, not kept from an earlier call.
                   Dim t = Pages().TakeOutForm
                   Assert.True(t.PadInfBtn.Enabled And t.RailInfBtn.Enabled And t.SensorBtn.Enabled And t.SubPunchInfBtn.Enabled)
                   Click("STD", ID_ITEM_SETUDAN_INF)
                   ' The change button opens the child editor, and the UI is pumped before that
                   ' form's tab and fields are used.
                   Pages().SetudanForm.ChgBtn.PerformClick()
                   Ui.Pump()
                   Pages().SetuChildrenForm.SSTab1.SelectedIndex = 1
                   ' K4OutxTxt(3) is the fourth element of the control array on tab 1. The final
                   ' query expects the typed 777 in the process row with PROtypk 3.
                   Type(Pages().SetuChildrenForm.K4OutxTxt(3), "777")
                   ' The main form's OkBtn, not a button on the child form, commits the edit to
                   ' TB_CPROC.
                   f.OkBtn.PerformClick()
                   Ui.Pump()
                   Assert.Equal(1, CInt(Db.Scalar("select count(*) from TB_CPROC where PROmcnk = 'STD' and PROtypk = 3 and PROoutx = 777")))
               End Sub)
    End Sub

    <Fact>
    Public Sub AddRefusesABlankAnInvalidOrAnExistingNameAndCancelCreatesNothing()
        Ui.Run(Sub()
                   Dim f = Fresh("OLD", 11, 40)
                   Definition(DefFileDir, 11, 40)
                   Ui.Replies.Enqueue(New Action(Of Form)(Sub(d)
                                                              Dim a = DirectCast(d, AddForm)
                                                              ' The blank name gives message 30073, and "OLD"
                                                              ' gives 30076 because it exists. The lower-case
                                                              ' "new", the dot and the space each give 30074 with
                                                              ' the name filled in.
                                                              For Each name In {" ", "new", "NEW.1", "NE W", "OLD"}
                                                                  a.McnkTxt.Text = name ' as pasted: typed letters come out upper case
                                                                  a.OkBtn.PerformClick()
                                                              Next
                                                              a.McnkTxt.Text = "NEW"
                                                              a.CancelBtn.PerformClick()
                                                          End Sub))
                   f.B_Add_FENVILIN.PerformClick()
                   ' msg builds the expected text the same way as the first test: it drops the
                   ' first two characters and fills &P0 with arg.
                   Dim msg = Function(id As Integer, arg As String) MyLoadResString(hLib, id).Substring(2).Replace("&P0", arg)
                   ' Only the text after each message's last line feed is compared, so any heading
                   ' lines before it do not matter.
                   Assert.Equal({msg(30073, ""), msg(30074, "new"), msg(30074, "NEW.1"), msg(30074, "NE W"), msg(30076, "")},
                                Ui.Messages.Select(Function(m) m.Substring(m.LastIndexOf(vbLf) + 1)).ToArray())
                   ' After Cancel, nothing of "NEW" exists: OLD is still the only machine row and
                   ' tree node, EditMode is back at 100, and the status panel is empty.
                   Assert.Equal(1, CInt(Db.Scalar("select count(*) from TB_MACMT")))
                   Assert.Equal({"OLD"}, f.TreeView_window.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
                   Assert.Equal(100, CInt(EditMode))
                   Assert.Equal("", f.StatusBar1.Panels(1).Text)
               End Sub)
    End Sub

    ' LAS (laser, NC type 40) with a condition C1 and its process row, an NC file (in .DEF form, as the converter
    ' stand-ins take it) in the folder NC of the run folder, and the cutting-condition page opened.
    Private Shared Function NcFile(ParamArray lines() As String) As SetudanForm
        Fresh("LAS", 30, 40)
        ' Condition C1 (SS, 1.6) and its process row with speed 100 are the data the
        ' failing-import test expects to survive unchanged.
        Db.Exec("insert into TB_CUTHD (CUTmcnk, CUTmtlk, CUTthnk, CUTlascrmk) values ('LAS', 'SS', 1.6, 'C1')")
        Db.Exec("insert into TB_CPROC (PROmcnk, PROlascrmk, PROtypk, PROspdx) values ('LAS', 'C1', 1, 100)")
        IO.Directory.CreateDirectory(ASISRootDir & "NC")
        ' The lines are written in .DEF form under the .jkf name, and the asserts below show them
        ' reaching the tables of LAS.
        IO.File.WriteAllText(ASISRootDir & "NC\SAMPLE.jkf", String.Join(vbLf, lines))
        ' Only SAMPLE.jkf is expected in the file list, so this file checks that a non-NC file in
        ' the same folder is left out.
        IO.File.WriteAllText(ASISRootDir & "NC\readme.txt", "not an NC file")
        Click("LAS", ID_ITEM_SETUDAN_INF)
        Return Global.GARLEVEL.My.MyProject.Forms.SetudanForm
    End Function

    ' NCReadForm's reply: the folder button (first cancelled, if asked), the folder picked in the folder dialog as the user opens it, then OK.
    Private Shared Function ReadFrom(folder As String, files As List(Of String), Optional cancelFirst As Boolean = False) As Action(Of Form)
        Return Sub(d)
                   Dim n = DirectCast(d, NCReadForm)
                   ' With cancelFirst, a Cancel reply is queued and the folder button clicked
                   ' once, so the first folder dialog is cancelled before the real pick below.
                   If cancelFirst Then Ui.Replies.Enqueue(DialogResult.Cancel) : n.Command1.PerformClick()
                   Ui.Replies.Enqueue(New Action(Of Form)(Sub(b)
                                                              Dim node = b.Controls.OfType(Of TreeView)().First().Nodes(0) ' Desktop, My Computer, the file system
                                                              ' Nothing stands for stepping into the first child
                                                              ' under My Computer, and each following part of the
                                                              ' full path is matched by node text. For example,
                                                              ' "/tmp/run/NC" walks My Computer, the first child,
                                                              ' tmp, run and NC.
                                                              For Each part In {"My Computer", Nothing}.Concat(IO.Path.GetFullPath(folder.Replace("\", "/")).Split("/"c).Where(Function(x) x <> ""))
                                                                  node.Expand()
                                                                  node = If(part Is Nothing, node.Nodes(0), node.Nodes.Cast(Of TreeNode).First(Function(x) x.Text = part))
                                                              Next
                                                              node.TreeView.SelectedNode = node
                                                              b.Controls.OfType(Of Button)().First(Function(x) x.Text = "OK").PerformClick()
                                                          End Sub))
                   ' This second click takes the queued folder walk and fills File1 from the
                   ' chosen folder.
                   n.Command1.PerformClick()
                   ' File1's items are copied before OK, because a successful import may close the
                   ' form.
                   files.AddRange(n.File1.Items.Cast(Of String))
                   n.OkBtn.PerformClick()
                   If n.Visible Then n.CancelBtn.PerformClick() ' the form stays open after a failed import
               End Sub
    End Function

    <Fact>
    Public Sub NcImportReplacesTheMachinesConditionsWithTheFilesAndRemovesTheTempFile()
        Ui.Run(Sub()
                   Dim p = NcFile("[TB_CUTHD]", "CUTmcnk=*", "CUTmtlk=AL", "CUTthnk=2.0", "CUTlascrmk=N1", "[TB_CDECS]", "DECmcnk=*", "DEClascrmk=N1", "DECshapek=1",
                                  "[TB_CPROC]", "PROmcnk=*", "PROlascrmk=N1", "PROtypk=1", "PROspdx=1500")
                   Dim files As New List(Of String)
                   ' cancelFirst covers a cancelled folder dialog followed by a second, successful
                   ' pick.
                   Ui.Replies.Enqueue(ReadFrom(ASISRootDir & "NC", files, cancelFirst:=True))
                   p.NCReadBtn.PerformClick()
                   Assert.Equal({"SAMPLE.jkf"}, files.ToArray())
                   ' group_concat covers every LAS row, so a single value shows that C1 was
                   ' replaced, not kept alongside N1. The 2.0 from the file reads back as "2.000".
                   Assert.Equal("AL 2.000 N1", CStr(Db.Scalar("select group_concat(concat_ws(' ', CUTmtlk, CUTthnk, CUTlascrmk)) from TB_CUTHD where CUTmcnk = 'LAS'")))
                   Assert.Equal("N1", CStr(Db.Scalar("select group_concat(DEClascrmk) from TB_CDECS where DECmcnk = 'LAS'")))
                   Assert.Equal(1500, CInt(Db.Scalar("select group_concat(PROspdx) from TB_CPROC where PROmcnk = 'LAS'")))
                   ' The converted SAMPLE.DEF under Temp must be gone once the import ends.
                   Assert.False(IO.File.Exists(ASISRootDir & "Temp\SAMPLE.DEF"))
                   Assert.Equal({"N1"}, p.AriLst.Items.Cast(Of ListViewItem).Select(Function(i) i.Text.Trim()).ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub NcImportThatFailsKeepsTheMachinesConditionsAndStoresNothingOfTheFile()
        Ui.Run(Sub()
                   ' NOSUCHCOLUMN in the process section makes the import fail after the file has
                   ' been read.
                   Dim p = NcFile("[TB_CUTHD]", "CUTmcnk=*", "CUTmtlk=AL", "CUTthnk=2.0", "CUTlascrmk=N1", "[TB_CPROC]", "PROmcnk=*", "PROlascrmk=N1", "NOSUCHCOLUMN=1")
                   ' This clamp row belongs to LAS but is absent from the file, so it shows
                   ' whether a failed import touches the machine's other tables.
                   Db.Exec("insert into TB_CLUMP (CLPmcnk, CLPpnok) values ('LAS', 1)")
                   Ui.Replies.Enqueue(ReadFrom(ASISRootDir & "NC", New List(Of String)))
                   p.NCReadBtn.PerformClick()
                   ' The last message must contain message 32000 without its first two characters.
                   Assert.Contains(MyLoadResString(hLib, 32000).Substring(2), Ui.LastMessage())
                   Assert.Equal(1, CInt(Db.Scalar("select count(*) from TB_MACMT where MACmcnk = 'LAS'")))
                   Assert.Equal(1, CInt(Db.Scalar("select count(*) from TB_CLUMP where CLPmcnk = 'LAS'")))
                   ' Appending "" turns a null group_concat into "", so a missing row fails the
                   ' compare instead of raising an error.
                   Assert.Equal("SS 1.600 C1", Db.Scalar("select group_concat(concat_ws(' ', CUTmtlk, CUTthnk, CUTlascrmk)) from TB_CUTHD where CUTmcnk = 'LAS'") & "")
                   Assert.Equal("C1 100", Db.Scalar("select group_concat(concat_ws(' ', PROlascrmk, PROspdx)) from TB_CPROC where PROmcnk = 'LAS'") & "")
               End Sub)
    End Sub
End Class
