' The clamp page and the front/rear device page.
Public Class ClumpZengoTests
    ''' <summary>
    ''' Slot numbers are signed: row 1 is slot 1 switched on, and row -2 is slot 2 switched off. The
    ''' test expects switching a slot on to store it positive and switching it off to store it
    ''' negated, keeping its position.
    ''' </summary>
    <Fact>
    Public Sub ClampPageStoresASlotSwitchedOnWithItsPositionAndASlotSwitchedOffAsUnused()
        Ui.Run(Sub()
                   Dim f = Fresh("APE", 11, 40)
                   ' CLPcltx 2 is expected to show as "Auto". Position 300 is expected to show
                   ' with two decimals as "300.00".
                   Db.Exec("insert into TB_CLUMP (CLPmcnk, CLPpnok, CLPcltx, CLPpsxx, CLPspox) values ('APE', 1, 2, 300, 1), ('APE', -2, 0, 600, 0)")
                   ' The option row of kind 6 starts with Mcode_1 at 2. Later asserts read Mcode_1
                   ' and Mcode_2 back after each save.
                   Db.Exec("insert into TB_MACHINE_OPTION (Mac_name, Kind, Mcode_1) values ('APE', 6, 2)")
                   Click("APE", ID_ITEM_CLUMP_INF)
                   Dim p = Pages.ClumpForm
                   Assert.True(p.Visible)
                   Assert.Equal("300.00", p.CLPPsxxTxt(0).Text)
                   Assert.Equal("Auto", p.CLPCltxCmb(0).Text)
                   Assert.Equal(2, p.CLPChkCmb(0).SelectedIndex)
                   Assert.Equal(CheckState.Unchecked, p.ClumpChk(1).CheckState)
                   ' Slot 2's row is negative, so its box starts unchecked and its position field
                   ' disabled, until it is checked in edit mode.
                   Assert.False(p.CLPPsxxTxt(1).Enabled)
                   f.B_Chg.PerformClick()
                   p.ClumpChk(1).CheckState = CheckState.Checked
                   Assert.True(p.CLPPsxxTxt(1).Enabled)
                   Type(p.CLPPsxxTxt(1), "650.5")
                   f.OkBtn.PerformClick()
                   Assert.Equal(100, CInt(EditMode))
                   ' The typed 650.5 lands under CLPpnok 2, and no -2 row remains, so checking the
                   ' slot renumbers its row rather than adding one.
                   Assert.Equal(650.5D, Value("select CLPpsxx from TB_CLUMP where CLPmcnk = 'APE' and CLPpnok = 2"))
                   Assert.Equal(0, CInt(Db.Scalar("select count(*) from TB_CLUMP where CLPpnok = -2")))
                   ' After the first save, Mcode_1 keeps 2 and Mcode_2 is expected to be 1.
                   Assert.Equal("2,1", Db.Scalar("select concat(Mcode_1, ',', Mcode_2) from TB_MACHINE_OPTION where Mac_name = 'APE' and Kind = 6"))
                   f.B_Chg.PerformClick()
                   Pages.ClumpForm.ClumpChk(0).CheckState = CheckState.Unchecked
                   Pages.ClumpForm.CLPChkCmb(1).SelectedIndex = 0
                   f.OkBtn.PerformClick()
                   ' Unchecking slot 1 keeps its 300 position under CLPpnok -1.
                   Assert.Equal(300D, Value("select CLPpsxx from TB_CLUMP where CLPmcnk = 'APE' and CLPpnok = -1"))
                   Assert.Equal(0, CInt(Db.Scalar("select count(*) from TB_CLUMP where CLPpnok > 0")))
                   ' Setting slot 2's combo to index 0 and unchecking slot 1 leave both codes at
                   ' 0.
                   Assert.Equal("0,0", Db.Scalar("select concat(Mcode_1, ',', Mcode_2) from TB_MACHINE_OPTION where Mac_name = 'APE' and Kind = 6"))
                   Assert.False(Pages.ClumpForm.CLPPsxxTxt(0).Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClampPageCancelDiscardsTheEditAndAMachineWithoutRowsShowsNoData()
        Ui.Run(Sub()
                   Dim f = Fresh("APE", 11, 40, "NEW", 11, 40)
                   Db.Exec("insert into TB_CLUMP (CLPmcnk, CLPpnok, CLPpsxx) values ('APE', 1, 300)")
                   Click("APE", ID_ITEM_CLUMP_INF)
                   f.B_Chg.PerformClick()
                   Type(Pages.ClumpForm.CLPPsxxTxt(0), "999")
                   f.CancelBtn.PerformClick()
                   Assert.Equal(300D, Value("select CLPpsxx from TB_CLUMP where CLPpnok = 1"))
                   Assert.Equal("300.00", Pages.ClumpForm.CLPPsxxTxt(0).Text)
                   Click("NEW", ID_ITEM_CLUMP_INF)
                   Assert.True(Pages.ClumpForm.NonDataLbl.Visible)
                   Assert.False(Pages.ClumpForm.BasePicClump.Visible)
               End Sub)
    End Sub

    ' APE (kind 11) with a TB_LULPT row and a shelf type, its front/rear page opened.
    Private Shared Function Zengo() As ZengoForm
        Fresh("APE", 11, 40, "NEW", 11, 40)
        ' The values are chosen to expose each field's display format: 11 and 7 show as whole
        ' numbers, while 1.5, 2.25 and 9.5 show with two decimals.
        Db.Exec("insert into TB_LULPT (LULmcnk, LULbbtx, LULm1cx, LULm2nx, LULrm3x, LULrn1x, LULrx5x) values ('APE', 2, 11, 1.5, 7, 2.25, 9.5)")
        ' Station_type 1 is expected to appear as CheckBox_AS_C1 ticked.
        Db.Exec("insert into TB_TK_SUBPUNCH (Mac_name, Station_type) values ('APE', 1)")
        Click("APE", ID_ITEM_ZENGO_INF)
        Return Pages.ZengoForm
    End Function

    <Fact>
    Public Sub FrontRearPageShowsTheRowAndStoresATypedFieldAndTheDeviceType()
        Ui.Run(Sub()
                   Dim p = Zengo()
                   Assert.Equal({"11", "1.50", "7", "2.25", "9.50"}, {p.LULM1cxTxt.Text, p.LULM2nxTxt.Text, p.LULRm3xTxt.Text, p.LULRn1xTxt.Text, p.LULRx5xTxt.Text})
                   ' The stored 2 shows as "Table 3", and choosing index 5 below stores 5, so
                   ' LULbbtx holds the combo index.
                   Assert.Equal("Table 3", p.LULBbtxCmb.Text)
                   Assert.True(p.CheckBox_AS_C1.Checked)
                   Dim f = Main()
                   f.B_Chg.PerformClick()
                   Type(p.LULRn3xTxt, "4.5")
                   p.LULBbtxCmb.SelectedIndex = 5
                   f.OkBtn.PerformClick()
                   Assert.Equal(100, CInt(EditMode))
                   ' Besides the typed rn3x and the changed bbtx, every untouched field must be
                   ' written back with its earlier value.
                   Assert.Equal({4.5D, 5D, 11D, 1.5D, 7D, 2.25D, 9.5D}, {"rn3x", "bbtx", "m1cx", "m2nx", "rm3x", "rn1x", "rx5x"}.Select(Function(c) Value("select LUL" & c & " from TB_LULPT")).ToArray())
                   Assert.Equal(1, CInt(Db.Scalar("select Station_type from TB_TK_SUBPUNCH")))
                   f.B_Chg.PerformClick()
                   Type(Pages.ZengoForm.LULRx5xTxt, "3")
                   f.CancelBtn.PerformClick()
                   Assert.Equal(9.5D, Value("select LULrx5x from TB_LULPT"))
                   Assert.Equal("9.50", Pages.ZengoForm.LULRx5xTxt.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachListedFrontRearFieldReactsLikeItsNeighbour()
        Ui.Run(Sub()
                   Dim p = Zengo()
                   ' Opening the page alone must leave the flag clear, but a combo change in edit
                   ' mode must set it.
                   Assert.False(TB_LULPT_Touched)
                   Main().B_Chg.PerformClick()
                   p.LULBbtxCmb.SelectedIndex = 4
                   Assert.True(TB_LULPT_Touched)
                   Dim codes = {p.LULM1cxTxt, p.LULM2cxTxt, p.LULRm3xTxt, p.LULRm4xTxt, p.LULRm5xTxt}
                   Dim ranges = {p.LULM2nxTxt, p.LULM2xxTxt, p.LULRn1xTxt, p.LULRn2xTxt, p.LULRn3xTxt, p.LULRn4xTxt, p.LULRn5xTxt, p.LULRx1xTxt, p.LULRx2xTxt, p.LULRx3xTxt, p.LULRx4xTxt, p.LULRx5xTxt}
                   For Each box In codes.Concat(ranges)
                       Dim neighbour As TextBox = If(codes.Contains(box), p.LULM3cxTxt, p.LULM3nxTxt)
                       neighbour.Text = "1234.567"
                       box.Text = "1234.567"
                       ' Whatever the reference box makes of 1234.567, the listed box must make
                       ' the same.
                       Assert.Equal(neighbour.Text, box.Text)
                       ' The flag is cleared before each box, so every box must set it on its own.
                       TB_LULPT_Touched = False
                       Type(box, "5")
                       Assert.True(TB_LULPT_Touched, box.Name)
                       Dim enter As New KeyPressEventArgs(ChrW(13))
                       ' Character 13 is Enter, sent through the box's OnKeyPress.
                       Raise(box, "OnKeyPress", enter)
                       Assert.True(enter.Handled, box.Name)
                   Next
                   Main().CancelBtn.PerformClick()
                   ' Cancel leaves edit mode, and NEW, which has no TB_LULPT row, must show the
                   ' no-data label.
                   Click("NEW", ID_ITEM_ZENGO_INF)
                   Assert.True(Pages.ZengoForm.NonDataLbl.Visible)
               End Sub)
    End Sub
End Class
