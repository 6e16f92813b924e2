' Start-up, the machine tree and the main window's own jobs.
Public Class MainWindowTests
    ''' <summary>
    ''' Machines appear as top-level nodes in table order, and each gets the pages of its kind: kind
    ''' 11 a laser-head page, kind 30 a SETUDAN page, kind 110 none.
    ''' </summary>
    <Fact>
    Public Sub TreeShowsOneNodePerMachineWithThePagesOfItsKind()
        Ui.Run(Sub()
                   Dim f = Fresh("APE", 11, 40, "LAS", 30, 40, "OTHER", 110, 0)
                   Assert.Equal({"APE", "LAS", "OTHER"}, f.TreeView_window.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
                   Assert.NotNull(Node("APE", ID_ITEM_LASHD_INF))
                   Assert.NotNull(Node("LAS", ID_ITEM_SETUDAN_INF))
                   Assert.Equal(0, Node("OTHER").Nodes.Count)
               End Sub)
    End Sub

    ''' <summary>
    ''' The menus follow the kind: Copy is allowed for kind 11 only here, and kind 110 also turns
    ''' off Change and shows message 30100.
    ''' </summary>
    <Fact>
    Public Sub SelectingAMachineSetsTheMenusByItsKind()
        Ui.Run(Sub()
                   Dim f = Fresh("APE", 11, 40, "BEND", 51, 0, "OTHER", 110, 0)
                   Click("APE")
                   Assert.True(f.B_Copy.Enabled)
                   Assert.True(f.Toolbar1.Buttons(6).Enabled)
                   Click("BEND")
                   Assert.False(f.B_Copy.Enabled)
                   Click("OTHER")
                   Assert.False(f.B_Chg.Enabled)
                   Assert.False(f.B_Copy.Enabled)
                   ' The first two characters of resource 30100 are dropped before it is looked
                   ' for in the message.
                   Assert.Contains(MyLoadResString(hLib, 30100).Substring(2), Ui.LastMessage())
               End Sub)
    End Sub

    <Fact>
    Public Sub RedisplayShowsAMachineAddedMeanwhile()
        Ui.Run(Sub()
                   Dim f = Fresh("APE", 11, 40)
                   Db.Exec("insert into TB_MACMT (MACmcnk, MACmctx) values ('NEW', 11)")
                   f.B_Redisplay.PerformClick()
                   Assert.Equal(2, f.TreeView_window.Nodes.Count)
                   Assert.Equal("NEW", f.TreeView_window.Nodes(1).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyStartUnderEnglishLeavesAddPdlOff()
        Ui.Run(Sub()
                   Dim f = Fresh()
                   f.B_Add_PDL.Enabled = True ' as in a new process
                   ' Load runs again with the registry set to English, on the empty database
                   ' Fresh() left.
                   WithLanguage("English", Sub() Raise(f, "OnLoad", EventArgs.Empty))
                   Dim pdl = f.B_Add_PDL.Enabled
                   f.B_Add_PDL.Enabled = True ' back as MainWindow.Main's Japanese start left it, for the other tests
                   Assert.Equal(0, f.TreeView_window.Nodes.Count)
                   Assert.False(pdl)
               End Sub)
    End Sub

    ''' <summary>
    ''' A refused login must make ChkDBStartUp return False and show the driver's own error text.
    ''' </summary>
    <Fact>
    Public Sub StartUpCheckShowsTheDriversMessageWhenTheDatabaseRefuses()
        Ui.Run(Sub()
                   Dim f = Main()
                   Dim kept = SqlConnect
                   ' Only the connect string is changed, to a wrong password, so the driver
                   ' refuses the login.
                   SqlConnect = "UID=mcnuser;PWD=wrong"
                   Try
                       Assert.False(f.ChkDBStartUp())
                       Assert.Contains("Access denied", Ui.LastMessage())
                   Finally
                       ' The original connect string is restored and the check is run again in
                       ' Finally, so later tests start from a check that ran with the right
                       ' settings.
                       SqlConnect = kept
                       f.ChkDBStartUp()
                   End Try
               End Sub)
    End Sub
End Class
