' Copy a machine and delete a machine.
Public Class CopyDeleteTests
    ' Every table of a machine's settings: name, machine column, the other key columns (given 1). TB_REFMCN is in PRCMNG.
    Private Shared ReadOnly Tables As String() = {
        "TB_MACHINE_OPTION Mac_name Kind", "TB_NCTIM NCTmcnk", "TB_MATIM TIMmcnk", "TB_PLTIM PLTmcnk", "TB_MACAL CALmcnk CALfnok",
        "TB_LULPT LULmcnk", "TB_LASHD LASmcnk", "TB_HOLDR HLDmcnk HLDhnok", "TB_CLUMP CLPmcnk CLPpnok", "TB_WSHOT WSTmcnk WSTwnok",
        "TB_TAPIN TAPmcnk TAPtnok", "TB_TRNPT TRNmcnk", "TB_PLPRM PLPmcnk", "TB_TKOUT TKOmcnk",
        "TB_CUTHD CUTmcnk CUTmtlk CUTthnk CUTlascrmk", "TB_CDECS DECmcnk DEClascrmk DECshapek", "TB_CEDGE EGEmcnk EGElascrmk EGEenok",
        "TB_CPIAS PASmcnk PASlascrmk PASpnok", "TB_CPROC PROmcnk PROlascrmk PROtypk", "TB_CPINF PNFmcnk PNFlascrmk",
        "TB_DZONE DZEmcnk", "TB_RDZON RDZmcnk RDZrszk", "TB_LB_MACHINE Mac_name", "TB_LB_SHAFT Mac_name Shaft_name",
        "TB_LB_SLIDE_CLAMP Mac_name", "TB_LB_UL_INF Mac_name", "TB_TK_RAIL_CON Mac_name", "TB_TK_RAIL_INF Mac_name Rail_number",
        "TB_TK_ADPAD_CON Mac_name", "TB_TK_GROUP_INF Mac_name Group_name", "TB_TK_ADPAD_INF Mac_name Group_name Col Row",
        "TB_TK_PAD_RAIL_REL Mac_name Col Row Rail_number", "TB_TK_SENSOR_INF Mac_name Sensor_number",
        "TB_TK_SENSOR_RAIL_REL Mac_name Sensor_number Rail_number", "TB_TK_FORMAT_CHK Mac_name", "TB_TK_MOVEMENT_RANGE Mac_name",
        "TB_TK_SUBPUNCH Mac_name", "TB_REFMCN RMC_MachineName RMC_RefMachineName"}

    ''' <summary>
    ''' Copying M1 to M2 must leave every listed table with a row for both machines, copy M1's MJC
    ''' file under M2's name, show both machines in the tree and end in display mode.
    ''' </summary>
    <Fact>
    Public Sub CopyMakesASecondMachineWithAllRowsAndFiles()
        Ui.Run(Sub()
                   ' M1 starts with one row in each table of Tables and an MJC file, and is the
                   ' selected node, so the Copy button acts on it.
                   Dim f = Machine()
                   ' With a single name the first OK closes the dialog, so Copy never reaches its
                   ' Cancel step.
                   Dim listed = Copy(f, "M2")
                   ' The dialog's list is read right after activation, when only M1 exists, so M2
                   ' cannot appear in it yet.
                   Assert.Equal({"M1"}, listed)
                   ' Missing returns the tables that have no row for the machine, so an empty
                   ' result means the copy wrote an M2 row in each listed table, including
                   ' TB_REFMCN in PRCMNG.
                   Assert.Empty(Missing("M2"))
                   ' The source rows must survive, which shows the copy adds rows rather than
                   ' renaming M1's.
                   Assert.Empty(Missing("M1"))
                   Assert.True(IO.File.Exists(MjcFile("M2")))
                   Assert.Equal({"M1", "M2"}, f.TreeView_window.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
                   ' EditMode 100 is display mode, the state Fresh returns the window to.
                   Assert.Equal(100, CInt(EditMode))
               End Sub)
    End Sub

    ''' <summary>
    ''' A copy that fails partway must report message 32000 and remove the master row it had already
    ''' written for M2.
    ''' </summary>
    <Fact>
    Public Sub ACopyThatCannotWriteARowIsReportedAndUndone()
        Ui.Run(Sub()
                   Dim f = Machine()
                   ' Copying M1's row (M1, 1) would produce the key values (M2, 1), and this row
                   ' already has them, so that insert cannot be written.
                   Db.Exec("insert into TB_WSHOT (WSTmcnk, WSTwnok) values ('M2', 1)") ' left by a delete of a machine of an unlisted maker
                   Copy(f, "M2")
                   ' Only the last line of the message, split on line feeds, is compared with the
                   ' text of message 32000.
                   Assert.Equal(Text(32000), Ui.LastMessage().Split(ChrW(10)).Last())
                   ' No TB_MACMT row for M2 is left, so the part of the copy that succeeded has
                   ' been undone.
                   Assert.Equal(0, CInt(Db.Scalar("select count(*) from TB_MACMT where MACmcnk = 'M2'")))
                   Assert.Equal(1, f.TreeView_window.Nodes.Count)
               End Sub)
    End Sub

    ''' <summary>
    ''' All three names are tried in a single dialog session, and each must be refused with its own
    ''' message.
    ''' </summary>
    <Fact>
    Public Sub CopyRefusesABlankAnInvalidAndAnExistingName()
        Ui.Run(Sub()
                   Dim f = Machine()
                   ' Each refused name leaves the dialog open, so the next name is typed into it;
                   ' Copy then clicks Cancel to close it.
                   Copy(f, "", "M 2", "M1")
                   ' The messages appear one per name, in this order; message 30074 takes the
                   ' refused name as its argument.
                   Assert.Equal({Text(30073), Text(30074, "M 2"), Text(30076)}, Ui.Messages.Select(Function(m) m.Split(ChrW(10)).Last()).ToArray())
                   ' The master table still holds only M1, so none of the three names created a
                   ' machine.
                   Assert.Equal(1, CInt(Db.Scalar("select count(*) from TB_MACMT")))
                   Assert.Equal(1, f.TreeView_window.Nodes.Count)
               End Sub)
    End Sub

    ''' <summary>
    ''' Answering Yes at the confirmation must remove M1's row from every listed table, its master
    ''' row and its MJC file.
    ''' </summary>
    <Fact>
    Public Sub DeleteRemovesEveryRowAndTheFilesOfTheMachine()
        Ui.Run(Sub()
                   Dim f = Machine()
                   Ui.Replies.Enqueue(DialogResult.Yes)
                   f.B_Del.PerformClick()
                   ' Missing keeps list order, so the result equals the full list of table names
                   ' only when every listed table lost its M1 row.
                   Assert.Equal(Tables.Select(Function(t) t.Split(" "c)(0)), Missing("M1"))
                   Assert.Equal(0, CInt(Db.Scalar("select count(*) from TB_MACMT")))
                   Assert.False(IO.File.Exists(MjcFile("M1")))
                   ' Panel 1 of the status bar shows message 30003, built with the deleted
                   ' machine's name.
                   Assert.Equal(Text(30003, "M1"), f.StatusBar1.Panels(1).Text)
                   Assert.Equal(0, f.TreeView_window.Nodes.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnsweringNoAtTheConfirmationDeletesNothing()
        Ui.Run(Sub()
                   Dim f = Machine()
                   Ui.Replies.Enqueue(DialogResult.No)
                   f.B_Del.PerformClick()
                   ' Message 30036 is the confirmation question with the machine name; Contains is
                   ' used because the shown message has more text than this.
                   Assert.Contains(Text(30036, "M1"), Ui.LastMessage())
                   Assert.Empty(Missing("M1"))
                   Assert.True(IO.File.Exists(MjcFile("M1")))
                   Assert.Equal(1, f.TreeView_window.Nodes.Count)
               End Sub)
    End Sub

    ''' <summary>
    ''' Process data in TB_PRTWC that uses the machine adds a second question, and answering No to
    ''' it stops the delete.
    ''' </summary>
    <Fact>
    Public Sub DeleteWarnsWhenWireCutProcessDataUsesTheMachine()
        Ui.Run(Sub()
                   Dim f = Machine()
                   ' TB_PRTWC is in PRCMNG, so the row is written through Sql, which opens that
                   ' database.
                   Sql("TB_PRTWC", "insert into TB_PRTWC (NPDmachine_name) values ('M1')")
                   ' The replies are used in order: Yes to the confirmation, then No to warning
                   ' 30030.
                   Ui.Replies.Enqueue(DialogResult.Yes)
                   Ui.Replies.Enqueue(DialogResult.No)
                   f.B_Del.PerformClick()
                   Assert.Contains(Text(30030, "M1"), Ui.LastMessage())
                   Assert.Empty(Missing("M1"))
                   Assert.True(IO.File.Exists(MjcFile("M1")))
               End Sub)
    End Sub

    ''' <summary>
    ''' Kind 110 with NC type 0 gives a machine without a TB_NCPRM row; the TB_CLUMP row must
    ''' outlive the delete.
    ''' </summary>
    <Fact>
    Public Sub DeletingAMachineOfAnUnlistedMakerRemovesOnlyItsMasterRow()
        Ui.Run(Sub()
                   Dim f = Fresh("KR1", 110, 0)
                   Db.Exec("insert into TB_CLUMP (CLPmcnk, CLPpnok) values ('KR1', 1)")
                   Click("KR1")
                   Ui.Replies.Enqueue(DialogResult.Yes)
                   f.B_Del.PerformClick()
                   Assert.Equal(0, CInt(Db.Scalar("select count(*) from TB_MACMT")))
                   ' The TB_CLUMP row is still there, so the delete of this machine touched only
                   ' TB_MACMT.
                   Assert.Equal(1, CInt(Db.Scalar("select count(*) from TB_CLUMP")))
               End Sub)
    End Sub

    ''' <summary>
    ''' After M1 is expanded with its plus sign and the tree is rebuilt, one click on M2 must be
    ''' enough for Delete to name M2.
    ''' </summary>
    <Fact>
    Public Sub AfterARebuildWithAMachineExpandedOneClickSelectsTheMachineDeleteNames()
        Ui.Run(Sub()
                   Dim f = Fresh("M1", 11, 40, "M2", 11, 40)
                   Click("M1")
                   ' MouseToggle expands M1 as a mouse click on its plus sign does.
                   MouseToggle(Node("M1"))
                   Click("M1") ' on the plus sign: the program skips it
                   f.B_Redisplay.PerformClick()
                   Click("M2")
                   Assert.Contains(Text(30036, "M2"), DeleteQuestion(f))
               End Sub)
    End Sub

    ''' <summary>
    ''' After M1 is expanded with the Right key, one click on M2 must still make M2 the machine
    ''' Delete asks about.
    ''' </summary>
    <Fact>
    Public Sub AfterAnExpandWithTheKeyboardOneClickSelectsTheMachineDeleteNames()
        Ui.Run(Sub()
                   Dim f = Fresh("M1", 11, 40, "M2", 11, 40)
                   Click("M1")
                   ' OnKeyDown is raised directly with Right, the key that expands the selected
                   ' node.
                   Raise(f.TreeView_window, "OnKeyDown", New KeyEventArgs(Keys.Right))
                   Assert.True(Node("M1").IsExpanded)
                   Click("M2")
                   Assert.Contains(Text(30036, "M2"), DeleteQuestion(f))
               End Sub)
    End Sub

    ''' <summary>
    ''' A0 sorts before M1, so after the copy the nodes are in a new order, and Delete must name the
    ''' node that is highlighted.
    ''' </summary>
    <Fact>
    Public Sub AfterCopyToANameThatSortsFirstTheHighlightedMachineIsTheOneDeleteNames()
        Ui.Run(Sub()
                   Dim f = Machine()
                   Copy(f, "A0")
                   Ui.Replies.Enqueue(DialogResult.No)
                   f.B_Del.PerformClick()
                   ' The expected name is read from SelectedNode rather than fixed, so the test
                   ' holds whichever machine ends up highlighted.
                   Assert.Contains(Text(30036, f.TreeView_window.SelectedNode.Text), Ui.LastMessage())
               End Sub)
    End Sub

    ''' <summary>
    ''' Redisplay while a page of LAS is open must restore the menu states of a selected machine,
    ''' and Add must still create a machine.
    ''' </summary>
    <Fact>
    Public Sub AfterARedisplayFromAnOpenPageTheMenusAreTheMachinesAndAddCreatesAMachine()
        Ui.Run(Sub()
                   Dim f = Fresh("LAS", 30, 40)
                   ' The six enabled states are collected into an array, so two moments can be
                   ' compared with one Assert.Equal.
                   Dim menus = Function() {f.B_Chg.Enabled, f.B_Del.Enabled, f.B_Copy.Enabled, f.Toolbar1.Buttons(3).Enabled, f.Toolbar1.Buttons(4).Enabled, f.Toolbar1.Buttons(6).Enabled}
                   Click("LAS")
                   Dim machine = menus()
                   Click("LAS", ID_ITEM_SETUDAN_INF)
                   f.B_Redisplay.PerformClick()
                   Assert.Equal(machine, menus())
                   ' This reply fills the add dialog: the name typed through its KeyPress handler,
                   ' a definition file chosen, then OK.
                   Ui.Replies.Enqueue(New Action(Of Form)(Sub(d)
                                                              Dim a = DirectCast(d, AddForm)
                                                              Type(a.McnkTxt, "NEW")
                                                              a.DefLst.SelectedItem = "STANDARD-11.def"
                                                              a.OkBtn.PerformClick()
                                                          End Sub))
                   f.B_Add_FENVILIN.PerformClick()
                   Assert.Equal(1, CInt(Db.Scalar("select count(*) from TB_MACMT where MACmcnk = 'NEW'")))
               End Sub)
    End Sub

    ' Machine "M1" (kind 11, NC type 40) with one row in every table and a DATA\MJC file, selected in the tree.
    Private Shared Function Machine() As MDIForm1
        ' Kind 11 with NC type 40 also writes a TB_NCPRM row for M1.
        Dim f = Fresh("M1", 11, 40)
        For Each t In Tables.Select(Function(s) s.Split(" "c))
            ' Each row gets M1 in the machine column and 1 in every other key column; for example
            ' "TB_MACAL CALmcnk CALfnok" becomes insert into TB_MACAL (CALmcnk, CALfnok) values
            ' ('M1', 1), and the count of ", 1" parts is t.Length - 2 because t(0) is the table
            ' and t(1) the machine column.
            Sql(t(0), "insert into " & t(0) & " (" & String.Join(", ", t.Skip(1)) & ") values ('M1'" & String.Concat(Enumerable.Repeat(", 1", t.Length - 2)) & ")")
        Next
        ' The file's content does not matter; the tests only check whether it exists.
        IO.File.WriteAllText(MjcFile("M1"), "mjc")
        Click("M1")
        Return f
    End Function

    ' Copy on the selected machine: the dialog is activated (as the window system does), each name typed with OK while
    ' it stays open, then Cancel if still open. Returns the machines the dialog listed.
    Private Shared Function Copy(f As MDIForm1, ParamArray names() As String) As String()
        ' The lambda fills listed; it stays Nothing if the copy dialog is never shown.
        Dim listed As String() = Nothing
        ' The reply is queued before the click that shows the dialog.
        Ui.Replies.Enqueue(New Action(Of Form)(
            Sub(d)
                Dim c = DirectCast(d, CopyForm)
                Raise(c, "OnActivated", EventArgs.Empty)
                listed = c.McnkLst.Items.Cast(Of String)().ToArray()
                For Each n In names
                    ' A name that is accepted hides the dialog, so any later names are skipped,
                    ' while a refused name leaves it visible for the next try.
                    If c.Visible Then c.CopyToMcnkTxt.Text = n : c.OkBtn.PerformClick()
                Next
                ' If every name was refused the dialog is still open, and Cancel closes it so the
                ' Copy click can return.
                If c.Visible Then c.CancelBtn.PerformClick()
            End Sub))
        f.B_Copy.PerformClick()
        Return listed
    End Function

    ' Delete on the selected machine, answered No: the question it asked.
    Private Shared Function DeleteQuestion(f As MDIForm1) As String
        ' Answering No lets the question be read without deleting anything.
        Ui.Replies.Enqueue(DialogResult.No)
        f.B_Del.PerformClick()
        Return Ui.LastMessage()
    End Function

    Private Shared Function Text(id As Integer, ParamArray args() As String) As String
        ' The expected text is built by the program's own GetErrMsg with the argument count as a
        ' Short; for example Text(30074, "M 2") passes one argument.
        Return GetErrMsg(id, "", CShort(args.Length), args)
    End Function

    Private Shared Function MjcFile(m As String) As String
        ' The Windows-style path is turned into forward slashes, the form IO.File is given here;
        ' for example ParentComputerRoot & "DATA/MJC/M1.mjc".
        Return (ParentComputerRoot & "DATA\MJC\" & m & ".mjc").Replace("\", "/")
    End Function

    ' The tables of the list that hold no row of machine m.
    Private Shared Function Missing(m As String) As String()
        ' For each table the rows whose machine column t(1) equals m are counted, with m passed as
        ' a parameter; names with a count of 0 are kept in list order.
        Return Tables.Select(Function(s) s.Split(" "c)).Where(Function(t) CInt(Sql(t(0), "select count(*) from " & t(0) & " where " & t(1) & " = ?", m)) = 0).Select(Function(t) t(0)).ToArray()
    End Function

    ' Runs a statement on the database of table t (TB_REFMCN and TB_PRTWC are in PRCMNG) and returns its first value.
    Private Shared Function Sql(t As String, text As String, ParamArray values() As Object) As Object
        ' The database is chosen by table name, and Using closes both the connection and the
        ' command, even when the statement fails.
        Using c = Db.Open(If(t = "TB_REFMCN" OrElse t = "TB_PRTWC", "PRCMNG", "MASINF")), cmd As New Data.Odbc.OdbcCommand(text, c)
            For Each v In values
                ' ODBC binds the ? markers by position, so the names p0, p1 and so on only need to
                ' differ.
                cmd.Parameters.AddWithValue("p" & cmd.Parameters.Count, v)
            Next
            ' ExecuteScalar returns the first column of the first row; callers that run an insert
            ' ignore the result.
            Return cmd.ExecuteScalar()
        End Using
    End Function
End Class
