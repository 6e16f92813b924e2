' Fills in the captions of this form's label and button control arrays by pairing each control
' index with a numeric id and passing that id, together with hLib, to MyLoadResString. Most ids
' are written to a group of three or four controls, so one returned string appears as the same
' caption in several places. The only choice that depends on state is SIUnitsIsOn, which picks
' between two ids for one pair of labels. Captions change only when SetCaptionsTAB1 runs, so the
' controls and hLib must exist before the call, and a later change to SIUnitsIsOn shows only after
' calling it again.
Partial Class SetuChildrenForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Each control index is assigned exactly once in this method, so the order of the assignments
    ''' does not matter; adding a second assignment to an index that is already set would let the
    ''' later one win without any warning.
    ''' </summary>
    Public Sub SetCaptionsTAB1()
        ' Each TypkLbl id goes to four indices, e.g. 1, 20, 31 and 42 for id 402. To keep those
        ' four captions matching, change all of them together.
        TypkLbl(1).Text = MyLoadResString(hLib, 402) 'TypTxt
        TypkLbl(20).Text = MyLoadResString(hLib, 402) 'TypTxt
        TypkLbl(31).Text = MyLoadResString(hLib, 402) 'TypTxt
        TypkLbl(42).Text = MyLoadResString(hLib, 402) 'TypTxt
        TypkLbl(19).Text = MyLoadResString(hLib, 403) 'TypNavnTxt
        TypkLbl(30).Text = MyLoadResString(hLib, 403) 'TypNavnTxt
        TypkLbl(41).Text = MyLoadResString(hLib, 403) 'TypNavnTxt
        TypkLbl(10).Text = MyLoadResString(hLib, 404) 'DatoTxt
        TypkLbl(18).Text = MyLoadResString(hLib, 404) 'DatoTxt
        TypkLbl(29).Text = MyLoadResString(hLib, 404) 'DatoTxt
        TypkLbl(40).Text = MyLoadResString(hLib, 404) 'DatoTxt
        TypkLbl(9).Text = MyLoadResString(hLib, 405) 'DatoTidTxt
        TypkLbl(17).Text = MyLoadResString(hLib, 405) 'DatoTidTxt
        TypkLbl(28).Text = MyLoadResString(hLib, 405) 'DatoTidTxt
        TypkLbl(39).Text = MyLoadResString(hLib, 405) 'DatoTidTxt
        TypkLbl(16).Text = MyLoadResString(hLib, 406) 'TypkodeTxt
        TypkLbl(8).Text = MyLoadResString(hLib, 406) 'TypkodeTxt
        TypkLbl(38).Text = MyLoadResString(hLib, 406) 'TypkodeTxt
        TypkLbl(27).Text = MyLoadResString(hLib, 406) 'TypkodeTxt
        TypkLbl(7).Text = MyLoadResString(hLib, 407) 'CpraTxt
        TypkLbl(15).Text = MyLoadResString(hLib, 407) 'CpraTxt
        TypkLbl(26).Text = MyLoadResString(hLib, 407) 'CpraTxt
        TypkLbl(37).Text = MyLoadResString(hLib, 407) 'CpraTxt
        TypkLbl(6).Text = MyLoadResString(hLib, 408) 'KodeTxt
        TypkLbl(14).Text = MyLoadResString(hLib, 408) 'KodeTxt
        TypkLbl(25).Text = MyLoadResString(hLib, 408) 'KodeTxt
        TypkLbl(36).Text = MyLoadResString(hLib, 408) 'KodeTxt
        TypkLbl(13).Text = MyLoadResString(hLib, 409) 'BemTxt
        TypkLbl(5).Text = MyLoadResString(hLib, 409) 'BemTxt
        TypkLbl(35).Text = MyLoadResString(hLib, 409) 'BemTxt
        TypkLbl(24).Text = MyLoadResString(hLib, 409) 'BemTxt
        TypkLbl(4).Text = MyLoadResString(hLib, 410) 'TjekTxt
        TypkLbl(12).Text = MyLoadResString(hLib, 410) 'TjekTxt
        TypkLbl(23).Text = MyLoadResString(hLib, 410) 'TjekTxt
        TypkLbl(34).Text = MyLoadResString(hLib, 410) 'TjekTxt
        TypkLbl(3).Text = MyLoadResString(hLib, 411) 'TjekDatoTxt
        TypkLbl(11).Text = MyLoadResString(hLib, 411) 'TjekDatoTxt
        TypkLbl(22).Text = MyLoadResString(hLib, 411) 'TjekDatoTxt
        TypkLbl(33).Text = MyLoadResString(hLib, 411) 'TjekDatoTxt
        ' Id 401 comes last in the TypkLbl block even though it is the lowest number; since each
        ' index is set once, this position has no effect.
        TypkLbl(0).Text = MyLoadResString(hLib, 401) 'BredeTxt
        TypkLbl(2).Text = MyLoadResString(hLib, 401) 'BredeTxt
        TypkLbl(21).Text = MyLoadResString(hLib, 401) 'BredeTxt
        TypkLbl(32).Text = MyLoadResString(hLib, 401) 'BredeTxt
        Label1(30).Text = MyLoadResString(hLib, 422) 'Lbl
        Label1(2).Text = MyLoadResString(hLib, 422) 'Lbl
        Label1(98).Text = MyLoadResString(hLib, 422) 'Lbl
        Label1(73).Text = MyLoadResString(hLib, 422) 'Lbl
        Label1(32).Text = MyLoadResString(hLib, 421) 'Lbl
        Label1(6).Text = MyLoadResString(hLib, 421) 'Lbl
        Label1(99).Text = MyLoadResString(hLib, 421) 'Lbl
        Label1(77).Text = MyLoadResString(hLib, 421) 'Lbl
        Label1(34).Text = MyLoadResString(hLib, 420) 'Lbl
        Label1(8).Text = MyLoadResString(hLib, 420) 'Lbl
        Label1(100).Text = MyLoadResString(hLib, 420) 'Lbl
        Label1(82).Text = MyLoadResString(hLib, 420) 'Lbl
        Label1(41).Text = MyLoadResString(hLib, 419) 'Lbl
        Label1(10).Text = MyLoadResString(hLib, 419) 'Lbl
        Label1(101).Text = MyLoadResString(hLib, 419) 'Lbl
        Label1(84).Text = MyLoadResString(hLib, 419) 'Lbl
        Label1(43).Text = MyLoadResString(hLib, 418) 'Lbl
        Label1(13).Text = MyLoadResString(hLib, 418) 'Lbl
        Label1(102).Text = MyLoadResString(hLib, 418) 'Lbl
        Label1(86).Text = MyLoadResString(hLib, 418) 'Lbl
        Label1(45).Text = MyLoadResString(hLib, 417) 'Lbl
        Label1(14).Text = MyLoadResString(hLib, 417) 'Lbl
        Label1(103).Text = MyLoadResString(hLib, 417) 'Lbl
        Label1(88).Text = MyLoadResString(hLib, 417) 'Lbl
        ' Id 427 reaches only three labels, unlike the four-label groups around it; ids 412, 424
        ' and 423 below likewise cover three.
        Label1(47).Text = MyLoadResString(hLib, 427) 'Lbl
        Label1(16).Text = MyLoadResString(hLib, 427) 'Lbl
        Label1(105).Text = MyLoadResString(hLib, 427) 'Lbl
        Label1(56).Text = MyLoadResString(hLib, 414) 'Lbl
        Label1(19).Text = MyLoadResString(hLib, 414) 'Lbl
        Label1(107).Text = MyLoadResString(hLib, 414) 'Lbl
        Label1(95).Text = MyLoadResString(hLib, 414) 'Lbl
        Label1(58).Text = MyLoadResString(hLib, 413) 'Lbl
        Label1(109).Text = MyLoadResString(hLib, 413) 'Lbl
        Label1(111).Text = MyLoadResString(hLib, 413) 'Lbl
        Label1(96).Text = MyLoadResString(hLib, 413) 'Lbl
        Label1(60).Text = MyLoadResString(hLib, 412) 'Lbl
        Label1(110).Text = MyLoadResString(hLib, 412) 'Lbl
        Label1(97).Text = MyLoadResString(hLib, 412) 'Lbl
        Label1(69).Text = MyLoadResString(hLib, 424) 'Lbl
        Label1(25).Text = MyLoadResString(hLib, 424) 'Lbl
        Label1(113).Text = MyLoadResString(hLib, 424) 'Lbl
        Label1(71).Text = MyLoadResString(hLib, 423) 'Lbl
        Label1(28).Text = MyLoadResString(hLib, 423) 'Lbl
        Label1(114).Text = MyLoadResString(hLib, 423) 'Lbl
        ' Ids 426, 425 and 416 each go to a single label here. Id 426 is given again to
        ' Label1(108) after the unit branch.
        Label1(24).Text = MyLoadResString(hLib, 426) 'Lbl
        Label1(112).Text = MyLoadResString(hLib, 425) 'Lbl
        Label1(54).Text = MyLoadResString(hLib, 415) 'Lbl
        Label1(17).Text = MyLoadResString(hLib, 415) 'Lbl
        Label1(106).Text = MyLoadResString(hLib, 415) 'Lbl
        Label1(94).Text = MyLoadResString(hLib, 415) 'Lbl
        Label1(93).Text = MyLoadResString(hLib, 416) 'Lbl
        ' With SIUnitsIsOn True, Label1(15) and Label1(104) both get id 485, and with False both
        ' get 486, so the two labels always show the same unit caption.
        If SIUnitsIsOn Then
            Label1(15).Text = MyLoadResString(hLib, 485) 'Enh
            Label1(104).Text = MyLoadResString(hLib, 485) 'Enh
        Else
            Label1(15).Text = MyLoadResString(hLib, 486) 'Enh
            Label1(104).Text = MyLoadResString(hLib, 486) 'Enh
        End If
        Label1(108).Text = MyLoadResString(hLib, 426) 'Lbl

        ' Id 429 is shared by Label1(21) and Label1(23), while their neighbours 20, 22 and 18 each
        ' get their own id.
        Label1(20).Text = MyLoadResString(hLib, 431) 'Lbl
        Label1(21).Text = MyLoadResString(hLib, 429) 'Lbl
        Label1(22).Text = MyLoadResString(hLib, 430) 'Lbl
        Label1(23).Text = MyLoadResString(hLib, 429) 'Lbl
        Label1(18).Text = MyLoadResString(hLib, 432) 'Lbl
        ' The loop visits indices 1 through Count, so it sets every button only when the array's
        ' indices run from 1 without gaps. With an empty array Count is 0 and the body never runs.
        For i As Short = 1 To Me.Cproc4DetailBtn.Count
            Cproc4DetailBtn(i).Text = MyLoadResString(hLib, 489) 'Lbl
        Next i

        ' Indices 800 to 803 and ids 490 to 493 rise together, one id per label.
        Label1(800).Text = MyLoadResString(hLib, 490) 'SIceEfficiencyLbl
        Label1(801).Text = MyLoadResString(hLib, 491) 'SIsensor1TempLbl
        Label1(802).Text = MyLoadResString(hLib, 492) 'SIceMassFlowLbl
        Label1(803).Text = MyLoadResString(hLib, 493) 'SIconSlipLbl

        ' Labels 200 and 201 reuse ids 413 and 417, which also feed the Label1 groups above, so
        ' editing either resource string changes these captions as well.
        Label1(200).Text = MyLoadResString(hLib, 413) 'Frit
        Label1(201).Text = MyLoadResString(hLib, 417) 'Frit
    End Sub

#End Region
End Class
