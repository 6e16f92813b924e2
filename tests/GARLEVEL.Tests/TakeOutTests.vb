' The take-out page and its pad, rail, sensor and sub-punch dialogs.
Public Class TakeOutTests
    ' A pattern layout of machine TK, whose presence takes the extra kind off the kind combo.
    Private Shared Function Layout() As String
        ' Backslashes in ParentComputerRoot become forward slashes before the relative path is
        ' joined.
        Return IO.Path.Combine(ParentComputerRoot.Replace("\", "/"), "DATA/PATLAYOUT/EMPATLAYOUT/TK.xml")
    End Function

    ' Machine TK (kind 11) with a row in every take-out table: rails 1-2, groups A (3 pads) and B (2 pads), sensors 1-2, a sub-punch.
    Private Shared Function Machine(Optional kind As Integer = 11) As MDIForm1
        ' The kind defaults to 11, and the NC type is fixed at 40.
        Dim f = Fresh("TK", kind, 40)
        ' The layout file is removed so every test starts with both kinds in the kind combo; only
        ' the disabled-sections test writes it again.
        IO.File.Delete(Layout)
        ' Ad_std_x is 10.5, shown as "10.50" and expected back after a rolled-back OK.
        Db.Exec("insert into TB_TK_RAIL_CON values ('TK', 6, 2, 10.5, 20.25, 1)")
        ' Rail 1's Size_y3 of 6 and rail 2's Size_x1 of 7 are the values the rail tests read back.
        Db.Exec("insert into TB_TK_RAIL_INF values ('TK', 1, 1, 1, 2, 3, 4, 5, 6), ('TK', 2, 0, 7, 8, 9, 10, 11, 12)")
        Db.Exec("insert into TB_TK_ADPAD_CON values ('TK', 2, 2)")
        ' There are two groups, so the page shows a group number of 2; A has 3 pads and B has 2.
        Db.Exec("insert into TB_TK_GROUP_INF values ('TK', 'A', 3, 100), ('TK', 'B', 2, 200)")
        ' Pads are keyed by group, col and row: A 1/1, A 1/2, A 2/1, B 1/1 and B 1/2; row 1 pads
        ' sit at y 50 and row 2 pads at y 80, with x values of 100, 100, 200, 300 and 300.
        Db.Exec("insert into TB_TK_ADPAD_INF values ('TK', 'A', 1, 1, 0, 10, 10, 100, 50), ('TK', 'A', 1, 2, 1, 10, 10, 100, 80), ('TK', 'A', 2, 1, 0, 10, 10, 200, 50), ('TK', 'B', 1, 1, 1, 5, 5, 300, 50), ('TK', 'B', 1, 2, 0, 5, 5, 300, 80)")
        ' Sensor 2's Size_x of 7 is what a failed sensor check must leave in place.
        Db.Exec("insert into TB_TK_SENSOR_INF values ('TK', 1, 3, 4, 5, 6), ('TK', 2, 7, 8, 9, 10)")
        Db.Exec("insert into TB_TK_FORMAT_CHK values ('TK', 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11)")
        Db.Exec("insert into TB_TK_MOVEMENT_RANGE values ('TK', 1, 2, 3, 4, 5, 6, 7, 8, 9, 10)")
        Db.Exec("insert into TB_TK_SUBPUNCH values ('TK', 150, 1, 2, 3, 4, 5, 6, 1, 2, 7, 8, 45, '1', 2, 300)")
        Return f
    End Function

    Private Shared Function Page() As TakeOutForm
        Click("TK", ID_ITEM_TAKEOUT_INF)
        Return Global.GARLEVEL.My.MyProject.Forms.TakeOutForm
    End Function

    ' Opens a dialog with its button on the page and drives it with the given steps.
    Private Shared Sub Dialog(Of T As Form)(button As Button, steps As Action(Of T))
        ' The steps are queued as a reply before the click, so they run on the dialog the click
        ' opens, cast to the expected form type.
        Ui.Replies.Enqueue(New Action(Of Form)(Sub(d) steps(DirectCast(d, T))))
        button.PerformClick()
        Threading.Thread.Sleep(50) ' the harness forgets a closed dialog at its next tick, so the dialog can be answered again
        Ui.Pump()
    End Sub

    Private Shared Sub MainOk()
        Main().OkBtn.PerformClick()
        Ui.Pump()
        ' Every caller expects edit mode 100 after OK, including the case where the write fails
        ' and is rolled back.
        Assert.Equal(100, CInt(EditMode))
    End Sub

    <Fact>
    Public Sub PageShowsTheRowsAndOkStoresTheEditedSections()
        Ui.Run(Sub()
                   Dim f = Machine()
                   Dim p = Page()
                   Assert.Equal("10.50", p.Ad_std_xTxt.Text)
                   ' Without the layout file, the kind combo offers both Roller and Other.
                   Assert.Equal({"Roller", "Other"}, p.Tk_kindDspCmb.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray())
                   Assert.Equal("Laser", p.Final_cut_devCmb.Text)
                   Assert.Equal("2", p.Group_numberDspLbl.Text)
                   Assert.True(p.PadInfBtn.Enabled And p.SubPunchInfBtn.Enabled And p.MoveRangeInfFrm.Enabled)
                   ' B_Chg on the main form puts the page into edit mode before any box is typed
                   ' into.
                   f.B_Chg.PerformClick()
                   Type(p.Ad_std_xTxt, "12.5")
                   ' Index 1 is Other, which is stored as Tk_kind 7.
                   p.Tk_kindDspCmb.SelectedIndex = 1
                   Type(p.Add_iTxt, "1.75")
                   Type(p.RTR_Y_MaxTxt, "99")
                   MainOk()
                   ' Each edited box lands in its own table: Ad_std_x and Tk_kind in
                   ' TB_TK_RAIL_CON, Add_i in TB_TK_FORMAT_CHK, and RTR_Y_Max in
                   ' TB_TK_MOVEMENT_RANGE.
                   Assert.Equal(12.5D, Value("select Ad_std_x from TB_TK_RAIL_CON"))
                   Assert.Equal(7, Value("select Tk_kind from TB_TK_RAIL_CON"))
                   Assert.Equal(1.75D, Value("select Add_i from TB_TK_FORMAT_CHK"))
                   Assert.Equal(99D, Value("select RTR_Y_Max from TB_TK_MOVEMENT_RANGE"))
               End Sub)
    End Sub

    ' A final-cut device that the INI file does not list leaves the combo empty: OK still stores the other values and keeps the device.
    <Fact>
    Public Sub OkWithAnUnlistedFinalCutDeviceStoresTheRestAndKeepsIt()
        Ui.Run(Sub()
                   Dim f = Machine()
                   Db.Exec("update TB_TK_RAIL_CON set Final_cut_dev = 9")
                   Dim p = Page()
                   f.B_Chg.PerformClick()
                   Type(p.Ad_std_xTxt, "12.5")
                   MainOk()
                   Assert.Equal(12.5D, Value("select Ad_std_x from TB_TK_RAIL_CON"))
                   Assert.Equal(9, Value("select Final_cut_dev from TB_TK_RAIL_CON"))
               End Sub)
    End Sub

    ' A section's row removed after the page was shown (at another station, or outside the program): OK reports the failed write and rolls the change back.
    <Fact>
    Public Sub OkWithoutASectionsRowReportsTheFailureAndRollsTheChangeBack()
        Ui.Run(Sub()
                   ' Each pass calls Machine again and deletes one section's row after edit mode
                   ' has begun, so the page still holds the values it showed.
                   For Each table In {"TB_TK_FORMAT_CHK", "TB_TK_MOVEMENT_RANGE"}
                       Dim f = Machine()
                       Dim p = Page()
                       f.B_Chg.PerformClick()
                       Db.Exec("delete from " & table)
                       Type(p.Ad_std_xTxt, "12.5")
                       Type(p.Add_iTxt, "1.75")
                       Type(p.RTR_Y_MaxTxt, "99")
                       MainOk()
                       ' The reported message ends with resource 31000's text from its third
                       ' character on.
                       Assert.EndsWith(MyLoadResString(hLib, 31000).Substring(2), Ui.LastMessage())
                       ' The rail value edited in the same OK is back at 10.5 even though its own
                       ' row exists, so the whole OK is undone.
                       Assert.Equal(10.5D, Value("select Ad_std_x from TB_TK_RAIL_CON"))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub PadDialogAppliesAnEditedPadAndOkStoresIt()
        Ui.Run(Sub()
                   Machine()
                   Dim p = Page()
                   Main().B_Chg.PerformClick()
                   Dim shown As String = ""
                   Dialog(Of PadInfForm)(p.PadInfBtn, Sub(d)
                                                          ' Group index 1 is B, and tab 1 is its second pad, B
                                                          ' col 1 row 2, whose Position_y of 80 is shown as
                                                          ' "80.00".
                                                          d.Group_nameCmb.SelectedIndex = 1
                                                          d.TabStrip1.SelectedIndex = 1
                                                          shown = d.Position_yTxt.Text
                                                          Type(d.Size_yTxt, "6.5")
                                                          ' The new Size_y of 6.5 appears in the table only
                                                          ' after the main OK that follows Back.
                                                          d.PadApplyBtn.PerformClick()
                                                          d.BackBtn.PerformClick()
                                                      End Sub)
                   MainOk()
                   Assert.Equal("80.00", shown)
                   Assert.Equal(6.5D, Value("select Size_y from TB_TK_ADPAD_INF where Group_name = 'B' and Row = 2"))
               End Sub)
    End Sub

    ' The group's pads removed after the dialog was opened (at another station): Apply cannot write them and stays to be done.
    <Fact>
    Public Sub PadApplyThatCannotWriteThePadsIsNotTakenAsDone()
        Ui.Run(Sub()
                   Machine()
                   Dim p = Page()
                   Main().B_Chg.PerformClick()
                   Dim pending As Boolean
                   Dialog(Of PadInfForm)(p.PadInfBtn, Sub(d)
                                                          ' Group A's pads are deleted while the dialog is
                                                          ' open, so Apply has no rows to write for it.
                                                          Db.Exec("delete from TB_TK_ADPAD_INF where Group_name = 'A'")
                                                          Type(d.Size_yTxt, "6.5")
                                                          d.PadApplyBtn.PerformClick()
                                                          ' Apply stays enabled when the write fails, which
                                                          ' marks the change as still to be applied.
                                                          pending = d.PadApplyBtn.Enabled
                                                          d.BackBtn.PerformClick()
                                                      End Sub)
                   Assert.True(pending)
               End Sub)
    End Sub

    <Fact>
    Public Sub PadRowApplyAddsTheRowCompensationToEveryPadOfTheRow()
        Ui.Run(Sub()
                   Machine()
                   Dim p = Page()
                   Main().B_Chg.PerformClick()
                   Dim shown As String = ""
                   Dialog(Of PadInfForm)(p.PadInfBtn, Sub(d)
                                                          ' Index 0 is row 1, whose pads are A 1/1, A 2/1 and
                                                          ' B 1/1, all at y 50.
                                                          d.PadByRowCmb.SelectedIndex = 0
                                                          Type(d.RowPosition_xTxt, "1.5")
                                                          Type(d.RowPosition_yTxt, "-2")
                                                          ' Row apply adds 1.5 to x and -2 to y of each row-1
                                                          ' pad: 100,50 becomes 101.5,48, 200 becomes 201.5
                                                          ' and 300 becomes 301.5; the shown pad then reads
                                                          ' 101.50, and the compensation box is reset to 0.00.
                                                          d.PadRowApplyBtn.PerformClick()
                                                          shown = d.Position_xTxt.Text & " " & d.RowPosition_xTxt.Text
                                                          d.BackBtn.PerformClick()
                                                      End Sub)
                   MainOk()
                   Assert.Equal("101.50 0.00", shown)
                   ' Adding 0e0 turns the stored decimals into doubles, so the joined numbers lose
                   ' their trailing zeros; the row-2 pads keep 100 80 and 300 80.
                   Assert.Equal("101.5 48 100 80 201.5 48 301.5 48 300 80", Db.Scalar("select group_concat(concat(Position_x + 0e0, ' ', Position_y + 0e0) order by Group_name, Col, Row separator ' ') from TB_TK_ADPAD_INF"))
               End Sub)
    End Sub

    <Fact>
    Public Sub PadRowComboListsTheRowsOfEveryGroup()
        Ui.Run(Sub()
                   Machine()
                   ' Moving A's col-2 pad to row 3 gives A rows 1, 2 and 3 and B rows 1 and 2.
                   Db.Exec("update TB_TK_ADPAD_INF set Row = 3 where Group_name = 'A' and Col = 2")
                   Dim rows As String() = Nothing
                   Dialog(Of PadInfForm)(Page().PadInfBtn, Sub(d)
                                                               rows = d.PadByRowCmb.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray()
                                                               d.BackBtn.PerformClick()
                                                           End Sub)
                   ' The combo holds each row number once across both groups, in ascending order.
                   Assert.Equal({"1", "2", "3"}, rows)
               End Sub)
    End Sub

    <Fact>
    Public Sub RailDialogOkWritesTheEditedRail()
        Ui.Run(Sub()
                   Machine()
                   Dim p = Page()
                   Main().B_Chg.PerformClick()
                   Dim shown As String = ""
                   Dialog(Of RailInfForm)(p.RailInfBtn, Sub(d)
                                                            ' Tab 1 is rail 2, whose Size_x1 of 7 is shown as
                                                            ' "7.00".
                                                            d.TabStrip1.SelectedIndex = 1
                                                            shown = d.Size_x1Txt.Text
                                                            Type(d.Size_x1Txt, "7.5")
                                                            d.OnOpt.Checked = True
                                                            d.OkBtn.PerformClick()
                                                        End Sub)
                   MainOk()
                   Assert.Equal("7.00", shown)
                   ' The column keeps three decimals, so 7.5 reads back as 7.500, and checking
                   ' OnOpt stores On_Off 1.
                   Assert.Equal("7.500 1", Db.Scalar("select concat(Size_x1, ' ', On_Off) from TB_TK_RAIL_INF where Rail_number = 2"))
               End Sub)
    End Sub

    ' No rail rows: the rail dialog has no size or ON/OFF to edit (nothing to write them to); once a rail exists, the next open has.
    <Fact>
    Public Sub RailDialogOfAMachineWithoutRailsOffersNoSizesUntilARailExists()
        Ui.Run(Sub()
                   Machine()
                   Db.Exec("delete from TB_TK_RAIL_INF")
                   Dim p = Page()
                   Dim usable As New List(Of Boolean)
                   Dim look = Sub(d As RailInfForm)
                                  ' Each open records whether both the size frame and the ON
                                  ' option were enabled, so the list holds the two opens in order.
                                  usable.Add(d.SizeFrm.Enabled And d.OnOpt.Enabled)
                                  d.CancelBtn.PerformClick()
                              End Sub
                   Dialog(Of RailInfForm)(p.RailInfBtn, look)
                   Db.Exec("insert into TB_TK_RAIL_INF values ('TK', 1, 1, 1, 2, 3, 4, 5, 6)")
                   Dialog(Of RailInfForm)(p.RailInfBtn, look)
                   Assert.Equal({False, True}, usable.ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub SensorDialogOkWritesTheEditedSensor()
        Ui.Run(Sub()
                   Machine()
                   Dim p = Page()
                   Main().B_Chg.PerformClick()
                   Dialog(Of SensorInfForm)(p.SensorBtn, Sub(d)
                                                             ' Tab 1 is sensor 2, the row the query reads.
                                                             d.TabStrip1.SelectedIndex = 1
                                                             Type(d.Position_xTxt, "9.5")
                                                             d.OkBtn.PerformClick()
                                                         End Sub)
                   MainOk()
                   Assert.Equal(9.5D, Value("select Position_x from TB_TK_SENSOR_INF where Sensor_number = 2"))
               End Sub)
    End Sub

    ' No sensor rows: a size typed into the sensor dialog has no sensor to go to, and the dialog goes on.
    <Fact>
    Public Sub SensorDialogOfAMachineWithoutSensorsTakesATypedSize()
        Ui.Run(Sub()
                   Machine()
                   Db.Exec("delete from TB_TK_SENSOR_INF")
                   Dim p = Page()
                   ' An exception raised while typing is kept here and checked once the dialog has
                   ' closed.
                   Dim failure As Exception = Nothing
                   Dialog(Of SensorInfForm)(p.SensorBtn, Sub(d)
                                                             Try
                                                                 Type(d.Size_xTxt, "5")
                                                             Catch ex As Exception
                                                                 failure = ex
                                                             End Try
                                                             d.CancelBtn.PerformClick()
                                                         End Sub)
                   Assert.Null(failure)
               End Sub)
    End Sub

    <Fact>
    Public Sub SubPunchDialogOkWritesTheEditedValues()
        Ui.Run(Sub()
                   Machine()
                   Dim p = Page()
                   Main().B_Chg.PerformClick()
                   Dim shown As String = ""
                   Dialog(Of SubPunchInfForm)(p.SubPunchInfBtn, Sub(d)
                                                                    ' The seeded shape shows as Square; index 0 stores
                                                                    ' Shape 0, and Range keeps its seeded 2, quoted with
                                                                    ' backticks because RANGE is a reserved word.
                                                                    shown = d.ShapeCmb.Text
                                                                    Type(d.TnoTxt, "200")
                                                                    d.ShapeCmb.SelectedIndex = 0
                                                                    d.OkBtn.PerformClick()
                                                                End Sub)
                   MainOk()
                   Assert.Equal("Square", shown)
                   Assert.Equal("200 0 2", Db.Scalar("select concat(Tno, ' ', Shape, ' ', `Range`) from TB_TK_SUBPUNCH"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AFailedSensorCheckKeepsTheDialogOpenAndWritesNothing()
        Ui.Run(Sub()
                   Machine()
                   Dim p = Page()
                   Main().B_Chg.PerformClick()
                   Dim stillOpen As Boolean, tab As Integer
                   Dialog(Of SensorInfForm)(p.SensorBtn, Sub(d)
                                                             d.TabStrip1.SelectedIndex = 1
                                                             ' -1 goes into sensor 2's Size_x on tab 1, then tab
                                                             ' 0 is selected before OK.
                                                             Type(d.Size_xTxt, "-1")
                                                             d.TabStrip1.SelectedIndex = 0
                                                             d.OkBtn.PerformClick()
                                                             stillOpen = d.Visible
                                                             tab = d.TabStrip1.SelectedItem.Index
                                                             d.CancelBtn.PerformClick()
                                                         End Sub)
                   MainOk()
                   Assert.True(stillOpen)
                   ' The expected Index 2 belongs to the tab where -1 was typed (SelectedIndex 1),
                   ' not tab 0, so the failed check switches back to it.
                   Assert.Equal(2, tab)
                   ' Only four characters of resource 33020, starting at its third, are matched
                   ' against the message.
                   Assert.Contains(MyLoadResString(hLib, 33020).Substring(2, 4), Ui.LastMessage())
                   ' Sensor 2 keeps its seeded Size_x of 7 even after the main OK.
                   Assert.Equal(7D, Value("select Size_x from TB_TK_SENSOR_INF where Sensor_number = 2"))
               End Sub)
    End Sub

    <Fact>
    Public Sub MainCancelDiscardsWhatADialogWrote()
        Ui.Run(Sub()
                   Machine()
                   Dim p = Page()
                   Main().B_Chg.PerformClick()
                   Dialog(Of RailInfForm)(p.RailInfBtn, Sub(d)
                                                            ' The box is on the dialog's first tab, so the typed
                                                            ' 66 goes to rail 1.
                                                            Type(d.Size_y3Txt, "66")
                                                            d.OkBtn.PerformClick()
                                                        End Sub)
                   ' Yes answers the question asked by the main Cancel.
                   Ui.Replies.Enqueue(DialogResult.Yes)
                   Main().CancelBtn.PerformClick()
                   Ui.Pump()
                   Assert.Equal(100, CInt(EditMode))
                   ' Rail 1's Size_y3 is back to 6, although the dialog's OK had written 66.
                   Assert.Equal(6D, Value("select Size_y3 from TB_TK_RAIL_INF where Rail_number = 1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub PadApplyChecksEveryPadOfTheGroupAndWritesNothingWhenOneIsOutOfRange()
        Ui.Run(Sub()
                   Machine()
                   Dim p = Page()
                   Main().B_Chg.PerformClick()
                   Dim tab As Integer
                   Dialog(Of PadInfForm)(p.PadInfBtn, Sub(d)
                                                          ' -1 is typed for the first pad of group A before
                                                          ' the dialog moves to tab 2, so the bad pad is not
                                                          ' the one on screen when Apply runs.
                                                          Type(d.Size_xTxt, "-1")
                                                          d.TabStrip1.SelectedIndex = 2
                                                          d.PadApplyBtn.PerformClick()
                                                          ' The recorded Index 1 is the tab of the bad pad, so
                                                          ' Apply checks every pad of the group and switches
                                                          ' to the failing one.
                                                          tab = d.TabStrip1.SelectedItem.Index
                                                          ' Yes answers the question that Back asks; its text
                                                          ' holds resource 33010 from the seventh character
                                                          ' on, while the first message is the range check.
                                                          Ui.Replies.Enqueue(DialogResult.Yes)
                                                          d.BackBtn.PerformClick()
                                                      End Sub)
                   MainOk()
                   Assert.Equal(1, tab)
                   Assert.Contains(MyLoadResString(hLib, 33020).Substring(2, 4), Ui.Messages(0))
                   Assert.Contains(MyLoadResString(hLib, 33010).Substring(6), Ui.Messages(1))
                   ' Pad A 1/1 keeps its Size_x of 10, because a failed Apply writes none of the
                   ' group's pads.
                   Assert.Equal(10D, Value("select Size_x from TB_TK_ADPAD_INF where Group_name = 'A' and Col = 1 and Row = 1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SectionsWithoutARowAreDisabledWithTheirButtons()
        Ui.Run(Sub()
                   Machine()
                   Db.Exec("delete from TB_TK_ADPAD_CON")
                   Db.Exec("delete from TB_TK_MOVEMENT_RANGE")
                   Db.Exec("delete from TB_TK_SUBPUNCH")
                   ' The file only has to exist: empty content is enough to take Other off the
                   ' kind combo.
                   IO.File.WriteAllText(Layout, "")
                   Dim p = Page()
                   ' Without their rows, the pad section, movement range and sub-punch are
                   ' disabled with their buttons, and so is the sensor button, although the sensor
                   ' rows remain.
                   Assert.False(p.AdPadConMngFrm.Enabled Or p.PadInfBtn.Enabled Or p.MoveRangeInfFrm.Enabled Or p.SensorBtn.Enabled Or p.SubPunchInfBtn.Enabled)
                   ' The rail and format-check sections keep their rows and stay enabled.
                   Assert.True(p.RailMngFrm.Enabled And p.RailInfBtn.Enabled And p.FormatChkFrm.Enabled)
                   Assert.Equal({"Roller"}, p.Tk_kindDspCmb.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub Kind162UsesTheLcPanel()
        Ui.Run(Sub()
                   Machine(162)
                   Dim p = Page()
                   ' Kind 162 shows Panel1 in place of BasePicTkout, and the LC controls carry the
                   ' kind combo and the format-check boxes.
                   Assert.True(p.Panel1.Visible And Not p.BasePicTkout.Visible)
                   Assert.Equal({"Roller", "Other"}, p.Tk_kindDspCmb_LC.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray())
                   Main().B_Chg.PerformClick()
                   Type(p.Add_j_minTxt_LC, "2.5")
                   p.Tk_kindDspCmb_LC.SelectedIndex = 1
                   MainOk()
                   ' Both tables hold one row each, so the join gives a single pair; 2.5 is stored
                   ' with three decimals, and Other as Tk_kind 7.
                   Assert.Equal("2.500 7", Db.Scalar("select concat(Add_j_min, ' ', Tk_kind) from TB_TK_FORMAT_CHK, TB_TK_RAIL_CON"))
                   Db.Exec("delete from TB_TK_FORMAT_CHK")
                   ' The page is opened again after its format-check row is removed, and the LC
                   ' format-check frame is then disabled.
                   Assert.False(Page().FormatChkFrm_LC.Enabled)
               End Sub)
    End Sub
End Class
