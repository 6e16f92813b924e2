' Loads one machine's TB_TK_RAIL_CON row into the take-out form, sets the form's captions from
' resource strings, and handles edits in its numeric text boxes. SetTB_TK_RAIL_CON reads the row
' through MasinfDB and maps its Tk_kind code through RAIL_CON_Tk_kindTbl into a label and a kind
' combo. It then writes the formatted coordinates, final-cut device and rail number, and returns
' False when the query fails or no row exists. When SelectMcnKind is 162, both methods also use
' the _LC set of controls. Each numeric box passes its text to Input2Num on change, calls
' EventGotFocus on entry, and on a key press sets a touched flag for TB_TK_RAIL_CON or
' TB_TK_FORMAT_CHK.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic
Partial Friend Class TakeOutForm
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Fills the rail-condition controls for machine name i_mcnk and returns True only when a row
    ''' was found and shown. A failed query or an empty result returns False.
    ''' </summary>
    Function SetTB_TK_RAIL_CON(ByRef i_mcnk As String) As Boolean
        ' Runtime errors do not stop the method, so the later steps still run. This includes
        ' resetting IgnoreEvent and closing the resultset.
        On Error Resume Next

        Dim ref_str As String
        Dim conus As Boolean
        Dim gaiso As Boolean
        
        Dim ret_bool As Boolean
        ' The machine name is trimmed and each single quote is doubled before it goes into the SQL
        ' literal. For example, O'K becomes O''K.
        Dim select_str As String
        ret_bool = True
        'レール近接検査管理画面用
        select_str = "select * from TB_TK_RAIL_CON" & _
                " where Mac_name = '" & Replace(Trim(i_mcnk), "'", "''") & "'"
        Dim TB_TK_RAIL_CON_rs As RDO.rdoResultset
        ' The resultset is static and read-only, so this method can only read the row and never
        ' write it back.
        TB_TK_RAIL_CON_rs = MasinfDB.OpenResultset(select_str, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
        ' Only return codes 0 and 1 of the first rdoErrors entry count as success. Any other code
        ' shows message 32000 with no arguments, closes the resultset and returns False.
        If (RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 0 Or _
            RDOrdoEngine_definst.rdoErrors.Item(0).SQLRetcode = 1) Then
            
        Else
            ErrArgCnt = 0
            Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            ret_bool = False
            SetTB_TK_RAIL_CON = ret_bool
            TB_TK_RAIL_CON_rs.Close()
            Exit Function
        End If

        ' IgnoreEvent stays True while the controls are filled or cleared. It is set back to False
        ' before the resultset closes.
        IgnoreEvent = True
        ' With no row for the machine, the standard label, the texts and both combos are cleared.
        ' Final_cut_devCmb and Tk_kindDspCmb_LC are deselected, and the result becomes False.
        If TB_TK_RAIL_CON_rs.EOF Then
            Tk_kindDspLbl.Text = ""
            Ad_std_xTxt.Text = ""
            Final_cut_devCmb.SelectedIndex = -1
            Rail_numberDspLbl.Text = ""
            Ad_std_yTxt.Text = ""
            ret_bool = False
            Tk_kindDspCmb_LC.SelectedIndex = -1
            Tk_kindDspCmb.Items.Clear()
        Else
            ' The table is indexed by the stored code plus one, so a Tk_kind of 0 reads entry 1.
            ' The _LC label copies the same text.
            Tk_kindDspLbl.Text = Trim(RAIL_CON_Tk_kindTbl(TB_TK_RAIL_CON_rs.rdoColumns("Tk_kind").Value + 1).Data)
            Tk_kindDspLbl_LC.Text = Tk_kindDspLbl.Text

            conus = False
            gaiso = False
            ' conus is True when no XML file named after the machine exists under EMLPATLAYOUT,
            ' because Dir then returns an empty string. gaiso works the same way for EMPATLAYOUT.
            ref_str = ParentComputerRoot & "DATA\PATLAYOUT\EMLPATLAYOUT\" & Trim(i_mcnk) & ".xml"
            If Trim(Dir(ref_str)) = "" Then
                conus = True
            End If
            ref_str = ParentComputerRoot & "DATA\PATLAYOUT\EMPATLAYOUT\" & Trim(i_mcnk) & ".xml"
            If Trim(Dir(ref_str)) = "" Then
                gaiso = True
            End If

            Dim j As String
            ' For machine kind 162 the kind goes into Tk_kindDspCmb_LC; otherwise it goes into
            ' Tk_kindDspCmb. In both cases the row's kind is added first and selected.
            If SelectMcnKind = 162 Then
                Tk_kindDspCmb_LC.Items.Clear()
                Tk_kindDspCmb_LC.Items.Add(New VB6.ListBoxItem(Trim(RAIL_CON_Tk_kindTbl(TB_TK_RAIL_CON_rs.rdoColumns("Tk_kind").Value + 1).Data), MyVal(Trim(RAIL_CON_Tk_kindTbl(TB_TK_RAIL_CON_rs.rdoColumns("Tk_kind").Value + 1).key))))
                Tk_kindDspCmb_LC.SelectedIndex = 0
                ' An extra kind is offered only when neither layout XML file exists. Then a key of
                ' 6 adds table entry 8 and a key of 7 adds entry 7. A key can match only one of
                ' these, so at most two items are listed.
                If conus And gaiso Then
                    j = Trim(RAIL_CON_Tk_kindTbl(TB_TK_RAIL_CON_rs.rdoColumns("Tk_kind").Value + 1).key)
                    If MyVal(j) = 6 Then
                        Tk_kindDspCmb_LC.Items.Add(New VB6.ListBoxItem(Trim(RAIL_CON_Tk_kindTbl(8).Data), MyVal(Trim(RAIL_CON_Tk_kindTbl(8).key))))
                    End If
                    j = Trim(RAIL_CON_Tk_kindTbl(TB_TK_RAIL_CON_rs.rdoColumns("Tk_kind").Value + 1).key)
                    If MyVal(j) = 7 Then
                        Tk_kindDspCmb_LC.Items.Add(New VB6.ListBoxItem(Trim(RAIL_CON_Tk_kindTbl(7).Data), MyVal(Trim(RAIL_CON_Tk_kindTbl(7).key))))
                    End If
                End If
            Else
                Tk_kindDspCmb.Items.Clear()
                Tk_kindDspCmb.Items.Add(New VB6.ListBoxItem(Trim(RAIL_CON_Tk_kindTbl(TB_TK_RAIL_CON_rs.rdoColumns("Tk_kind").Value + 1).Data), MyVal(Trim(RAIL_CON_Tk_kindTbl(TB_TK_RAIL_CON_rs.rdoColumns("Tk_kind").Value + 1).key))))
                Tk_kindDspCmb.SelectedIndex = 0
                If conus And gaiso Then
                    j = Trim(RAIL_CON_Tk_kindTbl(TB_TK_RAIL_CON_rs.rdoColumns("Tk_kind").Value + 1).key)
                    If MyVal(j) = 6 Then
                        Tk_kindDspCmb.Items.Add(New VB6.ListBoxItem(Trim(RAIL_CON_Tk_kindTbl(8).Data), MyVal(Trim(RAIL_CON_Tk_kindTbl(8).key))))
                    End If
                    j = Trim(RAIL_CON_Tk_kindTbl(TB_TK_RAIL_CON_rs.rdoColumns("Tk_kind").Value + 1).key)
                    If MyVal(j) = 7 Then
                        Tk_kindDspCmb.Items.Add(New VB6.ListBoxItem(Trim(RAIL_CON_Tk_kindTbl(7).Data), MyVal(Trim(RAIL_CON_Tk_kindTbl(7).key))))
                    End If
                End If
            End If

            ' Both coordinates are formatted with 4 and gl_keta, the same arguments the text boxes
            ' later pass to Input2Num.
            Ad_std_xTxt.Text = DecimalFormat(TB_TK_RAIL_CON_rs.rdoColumns("Ad_std_x"), 4, gl_keta)
            Ad_std_yTxt.Text = DecimalFormat(TB_TK_RAIL_CON_rs.rdoColumns("Ad_std_y"), 4, gl_keta)
            ' The final-cut device is chosen by matching the stored value against the combo's item
            ' data rather than by list position.
            Final_cut_devCmb.SelectedIndex = GetCmbIdxByItemData(Final_cut_devCmb, TB_TK_RAIL_CON_rs.rdoColumns("Final_cut_dev").Value)
            ' The rail number is formatted with 2 and 0.
            Rail_numberDspLbl.Text = DecimalFormat(TB_TK_RAIL_CON_rs.rdoColumns("Rail_number"), 2, 0)

        End If


        IgnoreEvent = False

        TB_TK_RAIL_CON_rs.Close()

        ' ret_bool is still True here unless the EOF branch set it to False.
        SetTB_TK_RAIL_CON = ret_bool

    End Function

    ''' <summary>
    ''' Applies the font names from resource strings 10000 and 10001, then fills each caption from
    ''' its resource ID. The standard controls use IDs 2000 to 2035 in order, and NonDataLbl uses ID
    ''' 5.
    ''' </summary>
    Public Sub SetCaptions()
        ''''''''''''''''''''''''''''''''''''
        ' キャプション,メッセージの設定
        ''''''''''''''''''''''''''''''''''''
        Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))

        RailMngFrm.Text = MyLoadResString(hLib, 2000)
        Tk_kindLbl.Text = MyLoadResString(hLib, 2001)
        Rail_numberLbl.Text = MyLoadResString(hLib, 2002)
        Ad_std_xLbl.Text = MyLoadResString(hLib, 2003)
        Ad_std_yLbl.Text = MyLoadResString(hLib, 2004)
        Final_cutdevLbl.Text = MyLoadResString(hLib, 2005)
        RailInfBtn.Text = MyLoadResString(hLib, 2006)
        AdPadConMngFrm.Text = MyLoadResString(hLib, 2007)
        Group_numberLbl.Text = MyLoadResString(hLib, 2008)
        PadInfBtn.Text = MyLoadResString(hLib, 2009)
        Sensor_numberLbl.Text = MyLoadResString(hLib, 2010)
        SensorBtn.Text = MyLoadResString(hLib, 2011)
        MoveRangeInfFrm.Text = MyLoadResString(hLib, 2012)
        PUP_Mcon_xLbl.Text = MyLoadResString(hLib, 2013)
        PUP_Mcon_yLbl.Text = MyLoadResString(hLib, 2014)
        PUP_MquantLbl.Text = MyLoadResString(hLib, 2015)
        FTR_Mcon_xLbl.Text = MyLoadResString(hLib, 2016)
        FTR_MquantLbl.Text = MyLoadResString(hLib, 2017)
        FTR_Parts_dLbl.Text = MyLoadResString(hLib, 2018)
        RRR_Mcon_xLbl.Text = MyLoadResString(hLib, 2019)
        RRR_MquantLbl.Text = MyLoadResString(hLib, 2020)
        RTR_Y_MinLbl.Text = MyLoadResString(hLib, 2021)
        RTR_Y_MaxLbl.Text = MyLoadResString(hLib, 2022)
        FormatChkFrm.Text = MyLoadResString(hLib, 2023)
        Add_iLbl.Text = MyLoadResString(hLib, 2024)
        Add_j_minLbl.Text = MyLoadResString(hLib, 2025)
        Add_j_maxLbl.Text = MyLoadResString(hLib, 2026)
        Add_h_stdLbl.Text = MyLoadResString(hLib, 2027)
        Add_h_minLbl.Text = MyLoadResString(hLib, 2028)
        Add_h_maxLbl.Text = MyLoadResString(hLib, 2029)
        Add_v_stdLbl.Text = MyLoadResString(hLib, 2030)
        Add_v_minLbl.Text = MyLoadResString(hLib, 2031)
        Add_v_maxLbl.Text = MyLoadResString(hLib, 2032)
        Add_a_minLbl.Text = MyLoadResString(hLib, 2033)
        Add_a_maxLbl.Text = MyLoadResString(hLib, 2034)
        SubPunchInfBtn.Text = MyLoadResString(hLib, 2035)

        NonDataLbl.Text = MyLoadResString(hLib, 5)


        ' Machine kind 162 also captions the _LC controls. It uses its own IDs 1640 to 1642 and
        ' reuses 2001, 2033 and 2034 from the standard set.
        If SelectMcnKind = 162 Then
            FormatChkFrm_LC.Text = MyLoadResString(hLib, 1640)
            Add_j_minLbl_LC.Text = MyLoadResString(hLib, 1641)
            Add_j_maxLbl_LC.Text = MyLoadResString(hLib, 1642)
            Tk_kindLbl_LC.Text = MyLoadResString(hLib, 2001)
            Add_a_minLbl_LC.Text = MyLoadResString(hLib, 2033)
            Add_a_maxLbl_LC.Text = MyLoadResString(hLib, 2034)

            ' For kind 162 the standard picture is hidden and Panel1 is shown instead.
            BasePicTkout.Visible = False
            Panel1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Each change passes the text to Input2Num with the same 4 and gl_keta that SetTB_TK_RAIL_CON
    ''' uses to format this field.
    ''' </summary>
    Private Sub Ad_std_xTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Ad_std_xTxt.TextChanged
        Input2Num(Ad_std_xTxt, 4, gl_keta, 0)
    End Sub

    ''' <summary>
    ''' Entering the box calls EventGotFocus with mode 2. The other numeric boxes in this file use
    ''' the same call.
    ''' </summary>
    Private Sub Ad_std_xTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Ad_std_xTxt.Enter
        EventGotFocus(Ad_std_xTxt, 2)
    End Sub

    ''' <summary>
    ''' The key press goes through EventKeyPress as a character code.
    ''' </summary>
    Private Sub Ad_std_xTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Ad_std_xTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        ' The rail-condition touched flag is set on every key press, even when the key is then
        ' discarded.
        TB_TK_RAIL_CON_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        ' A code of 0 after EventKeyPress marks the event handled, so the character is not
        ' inserted.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same input handling as the X coordinate, including setting TB_TK_RAIL_CON_Touched on each
    ''' key press.
    ''' </summary>
    Private Sub Ad_std_yTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Ad_std_yTxt.TextChanged
        Input2Num(Ad_std_yTxt, 4, gl_keta, 0)
    End Sub

    Private Sub Ad_std_yTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Ad_std_yTxt.Enter
        EventGotFocus(Ad_std_yTxt, 2)
    End Sub

    Private Sub Ad_std_yTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Ad_std_yTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_RAIL_CON_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The Add_* boxes use the same change and focus handling. Their key presses set
    ''' TB_TK_FORMAT_CHK_Touched instead of the rail-condition flag.
    ''' </summary>
    Private Sub Add_a_maxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_a_maxTxt.TextChanged
        Input2Num(Add_a_maxTxt, 4, gl_keta, 0)
    End Sub

    Private Sub Add_a_maxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_a_maxTxt.Enter
        EventGotFocus(Add_a_maxTxt, 2)
    End Sub

    ''' <summary>
    ''' A key code of 0 after EventKeyPress suppresses the character, but the format-check flag is
    ''' still set.
    ''' </summary>
    Private Sub Add_a_maxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_a_maxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The _LC copies of the angle limits are used for machine kind 162. They mark the same
    ''' TB_TK_FORMAT_CHK_Touched flag as the standard boxes.
    ''' </summary>
    Private Sub Add_a_maxTxt_LC_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_a_maxTxt_LC.TextChanged
        Input2Num(Add_a_maxTxt_LC, 4, gl_keta, 0)
    End Sub

    Private Sub Add_a_maxTxt_LC_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_a_maxTxt_LC.Enter
        EventGotFocus(Add_a_maxTxt_LC, 2)
    End Sub

    Private Sub Add_a_maxTxt_LC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_a_maxTxt_LC.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Add_a_minTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_a_minTxt.TextChanged
        Input2Num(Add_a_minTxt, 4, gl_keta, 0)
    End Sub

    Private Sub Add_a_minTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_a_minTxt.Enter
        EventGotFocus(Add_a_minTxt, 2)
    End Sub

    Private Sub Add_a_minTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_a_minTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Add_a_minTxt_LC_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_a_minTxt_LC.TextChanged
        Input2Num(Add_a_minTxt_LC, 4, gl_keta, 0)
    End Sub

    Private Sub Add_a_minTxt_LC_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_a_minTxt_LC.Enter
        EventGotFocus(Add_a_minTxt_LC, 2)
    End Sub

    Private Sub Add_a_minTxt_LC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_a_minTxt_LC.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' The h limits and the h standard value follow the same pattern: Input2Num on change,
    ''' EventGotFocus mode 2 on entry.
    ''' </summary>
    Private Sub Add_h_maxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_h_maxTxt.TextChanged
        Input2Num(Add_h_maxTxt, 4, gl_keta, 0)
    End Sub

    Private Sub Add_h_maxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_h_maxTxt.Enter
        EventGotFocus(Add_h_maxTxt, 2)
    End Sub

    Private Sub Add_h_maxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_h_maxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Add_h_minTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_h_minTxt.TextChanged
        Input2Num(Add_h_minTxt, 4, gl_keta, 0)
    End Sub

    Private Sub Add_h_minTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_h_minTxt.Enter
        EventGotFocus(Add_h_minTxt, 2)
    End Sub

    ''' <summary>
    ''' Like the other format-check boxes, a key code of 0 is dropped, and TB_TK_FORMAT_CHK_Touched
    ''' is set either way.
    ''' </summary>
    Private Sub Add_h_minTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Add_h_minTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        EventKeyPress(KeyAscii)
        TB_TK_FORMAT_CHK_Touched = True
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The h standard value is reformatted on each change with the same 4 and gl_keta arguments.
    ''' </summary>
    Private Sub Add_h_stdTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_h_stdTxt.TextChanged
        Input2Num(Add_h_stdTxt, 4, gl_keta, 0)
    End Sub

    Private Sub Add_h_stdTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add_h_stdTxt.Enter
        EventGotFocus(Add_h_stdTxt, 2)
    End Sub

End Class
