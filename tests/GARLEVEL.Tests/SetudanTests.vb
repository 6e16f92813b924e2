' The cutting-condition page (SetudanForm) and its jobs: edit, add, copy, delete, laser material change.
Public Class SetudanTests
    ' A laser machine (kind 30, NC type 40: all four tabs), a condition C1 of SS 1.6 with its child rows, raw
    ' material pairs SS 1.6 / SS 2.3 / AL 1.0, and the page opened from the tree. twoHeads: C1 also names SS 2.3.
    Private Function Page(Optional twoHeads As Boolean = False) As SetudanForm
        ' Each test builds its own data here: machine LAS, three raw material pairs, the header of
        ' C1 and its child rows, then the page opened from the tree.
        Fresh("LAS", 30, 40)
        Db.Exec("insert into TB_RAWMA (RAWmtlx, RAWthnx) values ('SS', 1.6), ('SS', 2.3), ('AL', 1.0)")
        Db.Exec("insert into TB_CUTHD values ('LAS', 'SS', 1.6, 'C1', 'AAAA', 0, 0, 0, 0, 1)")
        If twoHeads Then Db.Exec("insert into TB_CUTHD values ('LAS', 'SS', 2.3, 'C1', 'AAAA', 0, 0, 0, 0, 1)")
        ' Every pass adds one TB_CPROC row (types 1-10) and one TB_CEDGE row (201-210), while the
        ' guards stop TB_CDECS at 6 shapes and TB_CPIAS at 5 rows (101-105); these 6, 10, 5 and 10
        ' rows are also the counts the add test expects for a new condition.
        For i = 1 To 10
            If i <= 6 Then Db.Exec("insert into TB_CDECS (DECmcnk, DEClascrmk, DECshapek, DECchekx, DECtype1x, DECmax1x) values ('LAS', 'C1', ?, 0, 1, 10)", i)
            If i <= 5 Then Db.Exec("insert into TB_CPIAS (PASmcnk, PASlascrmk, PASpnok, PASoutx) values ('LAS', 'C1', ?, 300)", 100 + i)
            Db.Exec("insert into TB_CPROC (PROmcnk, PROlascrmk, PROtypk, PROspdx, PROoutx, PROhdcx) values ('LAS', 'C1', ?, 100, 500, 1)", i)
            Db.Exec("insert into TB_CEDGE (EGEmcnk, EGElascrmk, EGEenok, EGEoutx) values ('LAS', 'C1', ?, 0)", 200 + i)
        Next
        ' TB_CPINF gets a single row, the fifth child table; the add test leaves it out of its
        ' counts, while the copy and delete tests include it.
        Db.Exec("insert into TB_CPINF (PNFmcnk, PNFlascrmk, PNFa99x) values ('LAS', 'C1', 7)")
        Click("LAS", ID_ITEM_SETUDAN_INF)
        Return Global.GARLEVEL.My.MyProject.Forms.SetudanForm
    End Function

    ''' <summary>
    ''' Each entry is a child table and its column prefix separated by a space; callers split on the
    ''' space and join the prefix to a column suffix, so "TB_CPROC PRO" with "lascrmk = 'C2'" counts
    ''' TB_CPROC rows where PROlascrmk = 'C2'.
    ''' </summary>
    Private Shared ReadOnly Children As String() = {"TB_CDECS DEC", "TB_CPROC PRO", "TB_CPIAS PAS", "TB_CEDGE EGE", "TB_CPINF PNF"}

    ' Types text into a box as the user does (the box's KeyPress handler marks its table touched).
    Private Shared Sub Type(box As TextBox, text As String)
        ' The text is set in one step and only its first character is sent as a KeyPress, which is
        ' enough for the handler; an empty text fails at text(0).
        box.Text = text
        Raise(box, "OnKeyPress", New KeyPressEventArgs(text(0)))
    End Sub

    ' Clicks the row of a list (the list raises Click, the page's handler then ItemClick).
    Private Shared Sub Pick(list As ListView, text As String)
        ' First throws when no row's first column equals the text, so a mistyped name stops the
        ' test here; selecting an item raises no Click, hence the explicit raise.
        list.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = text).Selected = True
        Raise(list, "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Function Texts(list As ListView) As String()
        ' Every row becomes its trimmed subitems joined by spaces, and the rows are sorted so
        ' assertions do not depend on list order; a row C1 / SS / 1.60 reads "C1 SS 1.60".
        Return list.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join(" ", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text.Trim()))).OrderBy(Function(t) t).ToArray()
    End Function

    Private Shared Function Count(table As String, where As String) As Integer
        ' The table and clause are concatenated as given, so callers pass only fixed clauses built
        ' in these tests.
        Return CInt(Db.Scalar("select count(*) from " & table & " where " & where))
    End Function

    ' Answers SetudanCpyForm: material and thickness when given, the name, then OK.
    Private Shared Function NewKey(name As String, Optional mtl As String = Nothing, Optional thk As String = Nothing) As Action(Of Form)
        Return Sub(d)
                   Dim f = DirectCast(d, SetudanCpyForm)
                   ' The colon keeps both combo settings under the If, so they change only when a
                   ' material is given; IndexOf gives -1 for an item the combo lacks, which leaves
                   ' that combo without a selection.
                   If mtl IsNot Nothing Then f.MtlxCmb.SelectedIndex = f.MtlxCmb.Items.IndexOf(mtl) : f.ThnxCmb.SelectedIndex = f.ThnxCmb.Items.IndexOf(thk)
                   f.NccrmxTxt.Text = name
                   f.OkBtn.PerformClick()
               End Sub
    End Function

    Private Shared Function Child() As SetuChildrenForm
        ' Pumping first lets the form opened by the last click appear before its instance is read.
        Ui.Pump()
        Return Global.GARLEVEL.My.MyProject.Forms.SetuChildrenForm
    End Function

    <Fact>
    Public Sub EditAConditionAndFindTheValueAfterOk()
        Ui.Run(Sub()
                   Dim p = Page()
                   ' Only C1 has a header, and its thickness 1.6 is shown with two decimals.
                   Assert.Equal({"C1 SS 1.60"}, Texts(p.AriLst))
                   p.ChgBtn.PerformClick()
                   Dim c = Child()
                   Assert.True(c.Visible)
                   Assert.Equal(4, c.SSTab1.TabCount)
                   c.SSTab1.SelectedIndex = 1
                   Type(c.K4OutxTxt(3), "777")
                   Main().OkBtn.PerformClick()
                   Ui.Pump()
                   ' Typing 777 into K4OutxTxt(3) changes PROoutx of PROtypk 3 alone; PROtypk 4
                   ' keeps its seeded 500, and EditMode returns to 100 once OK has written.
                   Assert.Equal(777, CInt(Db.Scalar("select PROoutx from TB_CPROC where PROlascrmk = 'C1' and PROtypk = 3")))
                   Assert.Equal(500, CInt(Db.Scalar("select PROoutx from TB_CPROC where PROlascrmk = 'C1' and PROtypk = 4")))
                   Assert.Equal(100, EditMode)
               End Sub)
    End Sub

    ' A check that fails (Gkdx 8, over 7: 30059) keeps the edit open; Cancel then undoes the header already written.
    <Fact>
    Public Sub AFailedCheckKeepsTheEditAndCancelRollsBack()
        Ui.Run(Sub()
                   Dim p = Page()
                   p.ChgBtn.PerformClick()
                   Dim c = Child()
                   ' Option 1 of CUTwnozinfx changes the header from its stored 0, which is the
                   ' value Cancel must later undo.
                   c.CUTwnozinfxOpt(1).Checked = True
                   c.SSTab1.SelectedIndex = 1
                   Type(c.K4GkdxTxt(1), "8")
                   Main().OkBtn.PerformClick()
                   Assert.Contains("-30059-", Ui.LastMessage())
                   ' EditMode stays at 300 while the edit is still open after the failed check; it
                   ' returns to 100 only after Cancel.
                   Assert.Equal(300, EditMode)
                   Assert.True(c.Visible)
                   Main().CancelBtn.PerformClick()
                   Ui.Pump()
                   ' CUTwnozinfx is back to the seeded 0.
                   Assert.Equal(0, CInt(Db.Scalar("select CUTwnozinfx from TB_CUTHD where CUTlascrmk = 'C1'")))
                   Assert.Equal(100, EditMode)
               End Sub)
    End Sub

    <Fact>
    Public Sub AddAConditionForAPairWithoutOne()
        Ui.Run(Sub()
                   Dim p = Page()
                   ' NasiLst shows only raw material pairs without a condition: SS 1.60 already
                   ' has C1, so AL 1.00 and SS 2.30 remain.
                   Assert.Equal({"AL 1.00", "SS 2.30"}, Texts(p.NasiLst))
                   ' SS 2.30 is the only row whose first column is SS, so it is the one picked.
                   Pick(p.NasiLst, "SS")
                   ' The name reply is queued before the click because, with a NasiLst row picked,
                   ' the change button asks for the new name through SetudanCpyForm; no material
                   ' is passed, since the pair comes from the picked row.
                   Ui.Replies.Enqueue(NewKey("C2"))
                   p.ChgBtn.PerformClick()
                   Assert.True(Child().Visible)
                   Main().OkBtn.PerformClick()
                   Ui.Pump()
                   ' The new header takes the picked pair SS 2.3 and the same CUTtohk value as C1.
                   Assert.Equal(1, Count("TB_CUTHD", "CUTlascrmk = 'C2' and CUTmtlk = 'SS' and CUTthnk = 2.3 and CUTtohk = 'AAAA'"))
                   ' The first four child tables of C2 get 6, 10, 5 and 10 rows, the counts seeded
                   ' for C1; Take(4) leaves TB_CPINF out.
                   Assert.Equal({6, 10, 5, 10}, Children.Take(4).Select(Function(t) Count(t.Split(" "c)(0), t.Split(" "c)(1) & "lascrmk = 'C2'")).ToArray())
                   Assert.Equal({"C1 SS 1.60", "C2 SS 2.30"}, Texts(p.AriLst))
                   ' SS 2.30 moves from the list without conditions to the list with them.
                   Assert.Equal({"AL 1.00"}, Texts(p.NasiLst))
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyAConditionUnderANewName()
        Ui.Run(Sub()
                   Dim p = Page()
                   Pick(p.AriLst, "C1")
                   ' The copy goes under a different pair, AL with thickness item "1.00", so the
                   ' name C3 is new for that pair.
                   Ui.Replies.Enqueue(NewKey("C3", "AL", "1.00"))
                   p.CpyBtn.PerformClick()
                   Ui.Pump()
                   Assert.Equal(1, Count("TB_CUTHD", "CUTlascrmk = 'C3' and CUTmtlk = 'AL' and CUTthnk = 1"))
                   ' Each of the five child tables has as many rows for C3 as for C1.
                   For Each t In Children.Select(Function(s) s.Split(" "c))
                       Assert.Equal(Count(t(0), t(1) & "lascrmk = 'C1'"), Count(t(0), t(1) & "lascrmk = 'C3'"))
                   Next
                   ' The copied rows keep their values, such as the seeded PROspdx of 100 for type
                   ' 5.
                   Assert.Equal(100, CInt(Db.Scalar("select PROspdx from TB_CPROC where PROlascrmk = 'C3' and PROtypk = 5")))
                   Assert.Equal({"C1 SS 1.60", "C3 AL 1.00"}, Texts(p.AriLst))
                   Assert.Equal(100, EditMode)
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyOntoAnExistingNameIsRefused()
        Ui.Run(Sub()
                   Dim p = Page()
                   Pick(p.AriLst, "C1")
                   ' The reply enters the taken name C1 and presses OK, then presses Cancel to
                   ' close the dialog after the refusal.
                   Ui.Replies.Enqueue(New Action(Of Form)(Sub(d)
                                                              NewKey("C1", "AL", "1.00")(d)
                                                              DirectCast(d, SetudanCpyForm).CancelBtn.PerformClick()
                                                          End Sub))
                   p.CpyBtn.PerformClick()
                   Ui.Pump()
                   Assert.Contains("-30082-", Ui.LastMessage())
                   ' The machine still has one header, so nothing was copied.
                   Assert.Equal(1, Count("TB_CUTHD", "CUTmcnk = 'LAS'"))
                   Assert.Equal(100, EditMode)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteAConditionWithItsChildRows()
        Ui.Run(Sub()
                   Dim p = Page()
                   Pick(p.AriLst, "C1")
                   ' Yes answers the confirmation question whose text is checked after the delete.
                   Ui.Replies.Enqueue(DialogResult.Yes)
                   p.DelBtn.PerformClick()
                   Ui.Pump()
                   Assert.Equal("Delete cutting condition C1 (SS, 1.60)?", Ui.LastMessage())
                   ' The five child tables and TB_CUTHD itself are empty for the machine, so the
                   ' delete removed the header together with every child row of the name.
                   For Each t In Children.Concat({"TB_CUTHD CUT"}).Select(Function(s) s.Split(" "c))
                       Assert.Equal(0, Count(t(0), t(1) & "mcnk = 'LAS'"))
                   Next
                   Assert.Empty(Texts(p.AriLst))
                   ' With the list empty, the copy button is disabled.
                   Assert.False(p.CpyBtn.Enabled)
                   Assert.Equal("Cutting condition C1 of machine LAS was deleted.", p.StatusBar1.Panels(1).Text)
               End Sub)
    End Sub

    ' Two headers share the name C1: deleting one keeps the child rows the other still uses.
    <Fact>
    Public Sub DeletingOneOfTwoHeadersOfANameKeepsTheChildRows()
        Ui.Run(Sub()
                   Dim p = Page(True)
                   Pick(p.AriLst, "C1")
                   Ui.Replies.Enqueue(DialogResult.Yes)
                   p.DelBtn.PerformClick()
                   ' One of the two C1 headers is gone while all ten TB_CPROC rows of C1 stay, and
                   ' the remaining C1 row is selected again.
                   Assert.Equal(1, Count("TB_CUTHD", "CUTlascrmk = 'C1'"))
                   Assert.Equal(10, Count("TB_CPROC", "PROlascrmk = 'C1'"))
                   Assert.Equal("C1", p.AriLst.SelectedItem.Text)
               End Sub)
    End Sub

    ' The dialog lists both headers of C1; only the chosen one (2.3) takes the new material, and only on OK.
    <Fact>
    Public Sub ChangeTheMaterialOfOneCondition()
        Ui.Run(Sub()
                   Dim p = Page(True)
                   Db.Exec("insert into TB_MATRL (MTLmtlk) values ('SS'), ('AL')")
                   ' choose builds the dialog reply: it selects only the row whose third column
                   ' reads 2.30, picks AL, then presses OK or Cancel as asked.
                   Dim choose = Function(ok As Boolean) New Action(Of Form)(
                       Sub(d)
                           Dim f = DirectCast(d, BRIREVANLaserMaterialChg)
                           ' Clearing first leaves the 2.30 row as the only selection, even if the
                           ' dialog preselects another row.
                           f.ListView_SltptLst.SelectedItems.Clear()
                           f.ListView_SltptLst.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(2).Text.Trim() = "2.30").Selected = True
                           f.MatTypeCmb.SelectedIndex = f.MatTypeCmb.Items.IndexOf("AL")
                           If ok Then f.Button_OK.PerformClick() Else f.Button_Cancel.PerformClick()
                       End Sub)
                   Ui.Replies.Enqueue(choose(False))
                   p.Button_ChgMat.PerformClick()
                   ' After Cancel, no header has material AL.
                   Assert.Equal(0, Count("TB_CUTHD", "CUTmtlk = 'AL'"))
                   Ui.Replies.Enqueue(choose(True))
                   p.Button_ChgMat.PerformClick()
                   Ui.Pump()
                   ' Only the 2.3 header took AL; the 1.6 header keeps SS, and both now show in
                   ' AriLst under C1.
                   Assert.Equal("SS", Db.Scalar("select CUTmtlk from TB_CUTHD where CUTthnk = 1.6"))
                   Assert.Equal("AL", Db.Scalar("select CUTmtlk from TB_CUTHD where CUTthnk = 2.3"))
                   Assert.Equal({"C1 AL 2.30", "C1 SS 1.60"}, Texts(p.AriLst))
                   Assert.Equal("AL", p.AriLst.SelectedItem.SubItems(1))
               End Sub)
    End Sub

    ' No condition yet (only raw materials): the buttons that act on the selected condition do nothing.
    <Fact>
    Public Sub ConditionButtonsOnAnEmptyListDoNothing()
        Ui.Run(Sub()
                   Fresh("LAS", 30, 40)
                   Db.Exec("insert into TB_RAWMA (RAWmtlx, RAWthnx) values ('SS', 1.6)")
                   Click("LAS", ID_ITEM_SETUDAN_INF)
                   Dim p = Global.GARLEVEL.My.MyProject.Forms.SetudanForm
                   Assert.Equal({"SS 1.60"}, Texts(p.NasiLst))
                   ' The material button is enabled even with no condition, yet neither it nor
                   ' LaserPiasBtn shows a message when clicked.
                   Assert.True(p.Button_ChgMat.Enabled)
                   p.Button_ChgMat.PerformClick()
                   p.LaserPiasBtn.PerformClick()
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub
End Class
