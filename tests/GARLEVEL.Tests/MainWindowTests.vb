' Start-up, the machine tree and the main window's own jobs (issue 8).
Public Class MainWindowTests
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
                   Dim reg = Environment.GetEnvironmentVariable("WINREG_FILE"), saved = IO.File.ReadAllText(reg)
                   Try
                       IO.File.WriteAllText(reg, Text.RegularExpressions.Regex.Replace(saved, "Language=.*", "Language=English"))
                       f.B_Add_PDL.Enabled = True ' as in a new process
                       GetType(Form).GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
                       Assert.Equal(0, f.TreeView_window.Nodes.Count)
                       Assert.False(f.B_Add_PDL.Enabled)
                   Finally
                       IO.File.WriteAllText(reg, saved)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub StartUpCheckShowsTheDriversMessageWhenTheDatabaseRefuses()
        Ui.Run(Sub()
                   Dim f = Main()
                   Dim kept = SqlConnect
                   SqlConnect = "UID=mcnuser;PWD=wrong"
                   Try
                       Assert.False(f.ChkDBStartUp())
                       Assert.Contains("Access denied", Ui.LastMessage())
                   Finally
                       SqlConnect = kept
                       f.ChkDBStartUp()
                   End Try
               End Sub)
    End Sub
End Class
