' Puts localized captions, read through Module1.MyLoadResString with hLib and a numeric string id,
' on the labels, frames, option buttons and buttons of the form's tabs. It also copies columns of
' the current CurRS row into gl_ globals, and copies the gl_PRO* arrays, indexes 0 to 10, into the
' K1 and K3 text-box arrays. Combo boxes are filled from the CDECStypxTbl and CDECSmifxTbl code
' tables. Captions for Label1(128) and Label1(141) depend on SIUnitsIsOn at call time, so
' SetCaptionsTAB2 and SetCaptionsTAB3 must run again after that flag changes. The K3 Gpsx column
' also depends on SIUnitsIsOn.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class SetuChildrenForm
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Many controls share one resource id, so the same text shows in several places. For example,
	''' id 422 goes to six labels (4, 38, 51, 64, 65, 92), and id 465 goes to thirty labels.
	''' Changing one shared string changes all of them.
	''' </summary>
	Public Sub SetCaptionsTAB0() ''2.3.9
        Frame1(3).Text = Module1.MyLoadResString(hLib, 462)
        Frame1(4).Text = Module1.MyLoadResString(hLib, 468)
        Frame1(5).Text = Module1.MyLoadResString(hLib, 469)
        Frame1(6).Text = Module1.MyLoadResString(hLib, 473)
        Frame1(7).Text = Module1.MyLoadResString(hLib, 474)
        Frame1(8).Text = Module1.MyLoadResString(hLib, 475)
        Label1(4).Text = Module1.MyLoadResString(hLib, 422)
        Label1(38).Text = Module1.MyLoadResString(hLib, 422)
        Label1(51).Text = Module1.MyLoadResString(hLib, 422)
        Label1(64).Text = Module1.MyLoadResString(hLib, 422)
        Label1(65).Text = Module1.MyLoadResString(hLib, 422)
        Label1(92).Text = Module1.MyLoadResString(hLib, 422)
        Label1(5).Text = Module1.MyLoadResString(hLib, 463)
        Label1(37).Text = Module1.MyLoadResString(hLib, 463)
        Label1(50).Text = Module1.MyLoadResString(hLib, 463)
        Label1(63).Text = Module1.MyLoadResString(hLib, 463)
        Label1(66).Text = Module1.MyLoadResString(hLib, 463)
        Label1(91).Text = Module1.MyLoadResString(hLib, 463)
        Label1(1).Text = Module1.MyLoadResString(hLib, 465)
        Label1(3).Text = Module1.MyLoadResString(hLib, 465)
        Label1(7).Text = Module1.MyLoadResString(hLib, 465)
        Label1(9).Text = Module1.MyLoadResString(hLib, 465)
        Label1(11).Text = Module1.MyLoadResString(hLib, 465)
        Label1(35).Text = Module1.MyLoadResString(hLib, 465)
        Label1(33).Text = Module1.MyLoadResString(hLib, 465)
        Label1(31).Text = Module1.MyLoadResString(hLib, 465)
        Label1(29).Text = Module1.MyLoadResString(hLib, 465)
        Label1(27).Text = Module1.MyLoadResString(hLib, 465)
        Label1(48).Text = Module1.MyLoadResString(hLib, 465)
        Label1(46).Text = Module1.MyLoadResString(hLib, 465)
        Label1(44).Text = Module1.MyLoadResString(hLib, 465)
        Label1(42).Text = Module1.MyLoadResString(hLib, 465)
        Label1(40).Text = Module1.MyLoadResString(hLib, 465)
        Label1(61).Text = Module1.MyLoadResString(hLib, 465)
        Label1(59).Text = Module1.MyLoadResString(hLib, 465)
        Label1(57).Text = Module1.MyLoadResString(hLib, 465)
        Label1(55).Text = Module1.MyLoadResString(hLib, 465)
        Label1(53).Text = Module1.MyLoadResString(hLib, 465)
        Label1(68).Text = Module1.MyLoadResString(hLib, 465)
        Label1(70).Text = Module1.MyLoadResString(hLib, 465)
        Label1(72).Text = Module1.MyLoadResString(hLib, 465)
        Label1(75).Text = Module1.MyLoadResString(hLib, 465)
        Label1(78).Text = Module1.MyLoadResString(hLib, 465)
        Label1(89).Text = Module1.MyLoadResString(hLib, 465)
        Label1(87).Text = Module1.MyLoadResString(hLib, 465)
        Label1(85).Text = Module1.MyLoadResString(hLib, 465)
        Label1(83).Text = Module1.MyLoadResString(hLib, 465)
        Label1(81).Text = Module1.MyLoadResString(hLib, 465)
        Label1(12).Text = Module1.MyLoadResString(hLib, 467)
        Label1(26).Text = Module1.MyLoadResString(hLib, 467)
        Label1(39).Text = Module1.MyLoadResString(hLib, 467)
        Label1(52).Text = Module1.MyLoadResString(hLib, 467)
        Label1(79).Text = Module1.MyLoadResString(hLib, 467)
        Label1(80).Text = Module1.MyLoadResString(hLib, 467)
        ' Frames 2, 9, 10 and 11 all get the same caption, id 470.
        Frame1(2).Text = Module1.MyLoadResString(hLib, 470)
        Frame1(9).Text = Module1.MyLoadResString(hLib, 470)
        Frame1(10).Text = Module1.MyLoadResString(hLib, 470)
        Frame1(11).Text = Module1.MyLoadResString(hLib, 470)
        ' DECchekx0Opt and DECchekx1Opt use the same indexes 3 to 6. Every x0 button gets id 472
        ' and every x1 button gets id 471, so each index has one pair of option buttons with two
        ' fixed captions.
        DECchekx0Opt(3).Text = Module1.MyLoadResString(hLib, 472)
        DECchekx0Opt(4).Text = Module1.MyLoadResString(hLib, 472)
        DECchekx0Opt(5).Text = Module1.MyLoadResString(hLib, 472)
        DECchekx0Opt(6).Text = Module1.MyLoadResString(hLib, 472)
        DECchekx1Opt(3).Text = Module1.MyLoadResString(hLib, 471)
        DECchekx1Opt(4).Text = Module1.MyLoadResString(hLib, 471)
        DECchekx1Opt(5).Text = Module1.MyLoadResString(hLib, 471)
        DECchekx1Opt(6).Text = Module1.MyLoadResString(hLib, 471)
        Label1(74).Text = Module1.MyLoadResString(hLib, 476)
        Label1(76).Text = Module1.MyLoadResString(hLib, 457)
        Frame1(1).Text = Module1.MyLoadResString(hLib, 458)
        Frame1(0).Text = Module1.MyLoadResString(hLib, 461)
        ' For both option arrays, index 1 gets id 459 and index 0 gets id 460. The ids run in the
        ' opposite order to the indexes.
        CUTapproachxOpt(1).Text = Module1.MyLoadResString(hLib, 459)
        CUTapproachxOpt(0).Text = Module1.MyLoadResString(hLib, 460)
        CUTwnozinfxOpt(1).Text = Module1.MyLoadResString(hLib, 459)
        CUTwnozinfxOpt(0).Text = Module1.MyLoadResString(hLib, 460)
        Label1(0).Text = Module1.MyLoadResString(hLib, 484)
        Label1(36).Text = Module1.MyLoadResString(hLib, 484)
        Label1(49).Text = Module1.MyLoadResString(hLib, 484)
        Label1(62).Text = Module1.MyLoadResString(hLib, 484)
        Label1(67).Text = Module1.MyLoadResString(hLib, 484)
        Label1(90).Text = Module1.MyLoadResString(hLib, 484)
	End Sub
	
    ''' <summary>
    ''' Same pattern as tab 0, but mostly one id per label. Ids 418, 419 and 420 are reused across
    ''' several labels.
    ''' </summary>
    Public Sub SetCaptionsTAB2() '2.3.9
        Dim i As Short

        Label1(122).Text = Module1.MyLoadResString(hLib, 455)
        Label1(123).Text = Module1.MyLoadResString(hLib, 454)
        Label1(126).Text = Module1.MyLoadResString(hLib, 452)
        Label1(130).Text = Module1.MyLoadResString(hLib, 450)
        Label1(115).Text = Module1.MyLoadResString(hLib, 457)
        Label1(117).Text = Module1.MyLoadResString(hLib, 420)
        Label1(116).Text = Module1.MyLoadResString(hLib, 419)
        Label1(118).Text = Module1.MyLoadResString(hLib, 418)
        Label1(119).Text = Module1.MyLoadResString(hLib, 419)
        Label1(120).Text = Module1.MyLoadResString(hLib, 418)
        Label1(124).Text = Module1.MyLoadResString(hLib, 412)
        Label1(125).Text = Module1.MyLoadResString(hLib, 453)
        Label1(121).Text = Module1.MyLoadResString(hLib, 456)
        Label1(127).Text = Module1.MyLoadResString(hLib, 417)
        ' Label1(128) gets id 485 when SIUnitsIsOn is True and id 486 otherwise, so the caption
        ' matches the unit mode that is active when this runs.
        If SIUnitsIsOn = True Then
            Label1(128).Text = Module1.MyLoadResString(hLib, 485)
        Else
            Label1(128).Text = Module1.MyLoadResString(hLib, 486)
        End If
        Label1(129).Text = Module1.MyLoadResString(hLib, 427)
        Label1(149).Text = Module1.MyLoadResString(hLib, 445)
        Label1(131).Text = Module1.MyLoadResString(hLib, 449)
        Label1(132).Text = Module1.MyLoadResString(hLib, 426)
        Label1(133).Text = Module1.MyLoadResString(hLib, 424)
        Label1(134).Text = Module1.MyLoadResString(hLib, 423)
        ' Goes through every CpiasDetailBtn element by its Count. With zero buttons the range 0 To
        ' -1 is empty, and nothing happens.
        For i = 0 To (CpiasDetailBtn.Count - 1)
            CpiasDetailBtn(i).Text = Module1.MyLoadResString(hLib, 489)
        Next
	End Sub
	
	Public Sub SetCaptionsTAB3() ''2.3.9
        Label1(143).Text = Module1.MyLoadResString(hLib, 440)
        Label1(148).Text = Module1.MyLoadResString(hLib, 438)
        Label1(135).Text = Module1.MyLoadResString(hLib, 444)
        Label1(136).Text = Module1.MyLoadResString(hLib, 443)
        Label1(137).Text = Module1.MyLoadResString(hLib, 420)
        Label1(138).Text = Module1.MyLoadResString(hLib, 419)
        Label1(139).Text = Module1.MyLoadResString(hLib, 418)
        Label1(140).Text = Module1.MyLoadResString(hLib, 412)
        ' Label1(141) gets id 487 in SI mode and id 488 otherwise, as with Label1(128) on tab 2.
        If SIUnitsIsOn = True Then
            Label1(141).Text = Module1.MyLoadResString(hLib, 487)
        Else
            Label1(141).Text = Module1.MyLoadResString(hLib, 488)
        End If
        Label1(142).Text = Module1.MyLoadResString(hLib, 441)
        Label1(144).Text = Module1.MyLoadResString(hLib, 439)
        Label1(145).Text = Module1.MyLoadResString(hLib, 421)
        Label1(146).Text = Module1.MyLoadResString(hLib, 419)
        Label1(147).Text = Module1.MyLoadResString(hLib, 418)
	End Sub
	
    ''' <summary>
    ''' Reads the row that CurRS is currently on, so the caller must place the recordset before
    ''' calling. Only these five gl_ fields are set. The four numeric columns go through
    ''' DecimalFormat, with 3 as the second argument only for CUTpiasnox.
    ''' </summary>
    Public Sub SetDBToGlobalCUTHD()
        ' Trim removes the single appended space again, along with any leading or trailing blanks
        ' in the stored text.
        gl_CUTlascrmk = VB.Trim(CurRS.rdoColumns("CUTlascrmk").Value & VB.Space(1))
        gl_CUTmtinfx = DecimalFormat(CurRS.rdoColumns("CUTmtinfx"), 1, 0)
        gl_CUTwnozinfx = DecimalFormat(CurRS.rdoColumns("CUTwnozinfx"), 1, 0)
        gl_CUTpiasnox = DecimalFormat(CurRS.rdoColumns("CUTpiasnox"), 3, 0)
        gl_CUTapproachx = DecimalFormat(CurRS.rdoColumns("CUTapproachx"), 1, 0)
    End Sub
	
    Private Sub SetGlobalToGamenCPROC3() 'AddByKAKUCHYOU
		
		Dim i As Short 'AddByKAKUCHYOU
		
		'AddByKAKUCHYOU
        For i = 0 To 10
            If i = 0 Then
                K3PtmxTxt(i).Text = gl_PROptmx(i)
            Else
                K3SpdxTxt(i).Text = gl_PROspdx(i)
                K3BmaxTxt(i).Text = gl_PRObmax(i)
            End If
            K3OutxTxt(i).Text = gl_PROoutx(i)
            K3FrqxTxt(i).Text = gl_PROfrqx(i)
            K3DutxTxt(i).Text = gl_PROdutx(i)
            K3GkdxTxt(i).Text = gl_PROgkdx(i)
            ' In SI mode the stored value is divided by 10 before formatting. For example, "125"
            ' becomes MyVal 125 / 10 = 12.5, which is then passed to DecimalFormat with 2 and
            ' gl_keta. Otherwise the stored text is shown unchanged.
            If SIUnitsIsOn = True Then
                K3GpsxTxt(i).Text = DecimalFormat((MyVal(gl_PROgpsx(i)) / 10), 2, gl_keta)
            Else
                K3GpsxTxt(i).Text = gl_PROgpsx(i)
            End If
            K3GstxTxt(i).Text = gl_PROgstx(i)
            '2.2.8. DPROMT Read Type Control ADD Start
            K3FcsxTxt(i).Text = gl_PROfcsx(i)
            K3PnoxTxt(i).Text = gl_PROpnox(i)
            K3PtpxTxt(i).Text = gl_PROptpx(i)
            '2.2.8. DPROMT Read Type Control ADD End
        Next i
		'END AddByKAKUCHYOU
    End Sub 'AddByKAKUCHYOU
	
    Private Sub SetGlobalToGamenCPROC1()
		
		Dim i As Short
		
        For i = 0 To 10
            If i = 0 Then
                K1PtmxTxt(i).Text = gl_PROptmx(i)
            Else
                K1SpdxTxt(i).Text = gl_PROspdx(i)
                K1BmaxTxt(i).Text = gl_PRObmax(i)
            End If
            K1OutxTxt(i).Text = gl_PROoutx(i)
            K1FrqxTxt(i).Text = gl_PROfrqx(i)
            K1DutxTxt(i).Text = gl_PROdutx(i)
            K1GkdxTxt(i).Text = gl_PROgkdx(i)
            K1GstxTxt(i).Text = gl_PROgstx(i)
            K1PtpxTxt(i).Text = gl_PROptpx(i)
        Next i

    End Sub
	
    ''' <summary>
    ''' Refills five type combos for each index 1 to 6, which is 30 combos, then refills
    ''' CUTmtinfxCmb. Both tables are read from index 1 up to their count, so entry 0 is never used.
    ''' </summary>
    Public Sub CreCmbsCDECS() '2.8.2
        Dim i As Short 'AddByKAKUCHYOU
        Dim j As Short 'AddByKAKUCHYOU

        For i = 1 To 6
            CreTypeCmbCDECS(DECtype1xCmb(i))
            CreTypeCmbCDECS(DECtype2xCmb(i))
            CreTypeCmbCDECS(DECtype3xCmb(i))
            CreTypeCmbCDECS(DECtype4xCmb(i))
            CreTypeCmbCDECS(DECtype5xCmb(i))
        Next i
        CUTmtinfxCmb.Items.Clear()
        ' Each item shows Data and carries MyVal(key) as its item data. When CDECSmifxTblCnt is 0,
        ' the combo stays empty after the Clear.
        For j = 1 To CDECSmifxTblCnt
            CUTmtinfxCmb.Items.Add(New VB6.ListBoxItem(CDECSmifxTbl(j).Data, MyVal(CDECSmifxTbl(j).key)))
        Next j

    End Sub 'AddByKAKUCHYOU
	
    ''' <summary>
    ''' Fills the one combo it is given, then resets the height of all 30 type combos, not just that
    ''' one. When called 30 times from CreCmbsCDECS, the last call sizes every combo after all of
    ''' them have their items.
    ''' </summary>
    Public Sub CreTypeCmbCDECS(ByRef i_cmb As System.Windows.Forms.ComboBox) '2.8.2
        Dim tci As Short
        Dim tcj As Short
        ' Clearing first lets the combos be rebuilt repeatedly without duplicate entries.
        i_cmb.Items.Clear()
        For tci = 1 To CDECStypxTblCnt
            i_cmb.Items.Add(New VB6.ListBoxItem(CDECStypxTbl(tci).Data, MyVal(CDECStypxTbl(tci).key)))
        Next tci

        For tcj = 1 To 6
            SetComboHeight(Me, DECtype1xCmb(tcj))
            SetComboHeight(Me, DECtype2xCmb(tcj))
            SetComboHeight(Me, DECtype3xCmb(tcj))
            SetComboHeight(Me, DECtype4xCmb(tcj))
            SetComboHeight(Me, DECtype5xCmb(tcj))
        Next tcj

    End Sub 'AddByKAKUCHYOU
End Class
