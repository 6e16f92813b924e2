' Validates entries on the child settings window's tabs, loads one cutting-condition header record
' from the database, and loads the window's captions from a resource library. ChkProcCPROC3 checks
' three text-box arrays in turn: the K3GKDX boxes, then the K3BMAX boxes, then the K3PTPX boxes.
' Each check's allowed range depends on SelectMcnNCType or SelectMcnKind. It stops at the first
' bad value and reports it with DspErrMsg. ChkProcCEDGE applies the same stop-at-first-error
' pattern to the first CedgeCnt rows of two edge fields. GetCurDBCUTHD copies a matched header row
' into globals through CurRS and SetDBToGlobalCUTHD.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
	'
	'子ウィンドウ表示設定
	'
	'
	'子ウィンドウ設定項目宣言
	'
	'GTAB
	'TAB-1
	'RadiusR
	'TAB-2
	'TAB-3
	'#CPROC3
	'TAB-4
    '文字列定数宣言・定数

    Public Function ChkProcCPROC3() As Boolean
        ' Starts True and is set False only just before a failure exit, so any path that finishes
        ' its checks returns True.
        Dim ChkProcCPROC3Rtn As Boolean
        ' Indexes the control arrays; each loop raises i after the check and leaves once i exceeds
        ' 10, so index 10 is the last one checked.
        Dim i As Short
        Dim errorNum As Integer
        '
        ChkProcCPROC3Rtn = True
        '
        '#CPROC3
        If (SelectMcnNCType = 40) Or (SelectMcnNCType = 41) Or (SelectMcnNCType = 1101) Or (SelectMcnNCType = 1102) Or (SelectMcnNCType = 1103) Or (SelectMcnNCType = 1201) Or (SelectMcnNCType = 1202) Or (SelectMcnNCType = 1203) Or (11000 <= SelectMcnNCType And SelectMcnNCType <= 13999) Or (24000 <= SelectMcnNCType And SelectMcnNCType <= 29999) Then
            '
            i = 0
            '
            While True

                ' The NC-type list (40, 41, 1101–1103, 1201–1203, 11000–13999, 24000–29999) is
                ' tested before the machine kind, so NC type 12000 gets the 0–7 range even with
                ' kind 11. Bounds are inclusive: 7 passes and 8 fails. If neither the NC type nor
                ' any listed kind matches, K3GKDX is not checked.
                If MyVal(K3GkdxTxt(i).Text) < 0 Or 7 < MyVal(K3GkdxTxt(i).Text) Then
                    '確率分割数 K3GKDX
                    '確率分割数K3GKDXの入力範囲を正しく入力してください。(0-7)
                    ErrArgCnt = 0
                    ' Each range failure uses its own message number, so the error shown names the
                    ' range that was broken; the argument count is zero.
                    errorNum = 30059
                    DspErrMsg(errorNum, ErrArgCnt, ErrArgTbl)
                    '
                    ChkProcCPROC3Rtn = False
                    ' The function's own return variable was never assigned, so leaving here
                    ' returns the Boolean default False.
                    Exit Function
                    '
                End If
                '
                i = i + 1
                '
                If i > 10 Then Exit While

            End While
            '
        ElseIf SelectMcnKind = 11 Then
            '
            i = 0
            While True

                ' For kind 11, zero is accepted as blank and skipped; any other value must lie in
                ' 205–208, so 0 and 206 pass and 5 fails.
                If MyVal(K3GkdxTxt(i).Text) <> 0 Then
                    If MyVal(K3GkdxTxt(i).Text) < 205 Or 208 < MyVal(K3GkdxTxt(i).Text) Then
                        '確率分割数 K3GKDX
                        '確率分割数K3GKDXの入力範囲を正しく入力してください。(205-208)
                        ErrArgCnt = 0
                        errorNum = 30060
                        DspErrMsg(errorNum, ErrArgCnt, ErrArgTbl)
                        '
                        ChkProcCPROC3Rtn = False
                        Exit Function
                        '
                    End If
                End If
                '
                i = i + 1
                '
                If i > 10 Then Exit While

            End While
            '2004/08/20
        ElseIf SelectMcnKind = 12 Or SelectMcnKind = 13 Or SelectMcnKind = 14 Then
            '
            i = 0
            While True

                ' Kinds 12, 13 and 14 allow 0–4 with no zero exemption needed, since zero is
                ' inside the range.
                If MyVal(K3GkdxTxt(i).Text) < 0 Or 4 < MyVal(K3GkdxTxt(i).Text) Then
                    '2004/08/20
                    '確率分割数 K3GKDX
                    '確率分割数K3GKDXの入力範囲を正しく入力してください。(0-4)
                    ErrArgCnt = 0
                    errorNum = 30061
                    DspErrMsg(errorNum, ErrArgCnt, ErrArgTbl)
                    '
                    ChkProcCPROC3Rtn = False
                    Exit Function
                    '
                End If
                '
                i = i + 1
                '
                If i > 10 Then Exit While

            End While
            '2009/10/07
            '2009/10/08
        ElseIf (SelectMcnKind = 31 Or SelectMcnKind = 32 Or SelectMcnKind = 33 Or SelectMcnKind = 34 Or SelectMcnKind = 35 Or SelectMcnKind = 36 Or SelectMcnKind = 37 Or SelectMcnKind = 38 Or SelectMcnKind = 39 Or SelectMcnKind = 40 Or SelectMcnKind = 41 Or SelectMcnKind = 42 Or SelectMcnKind = 43 Or SelectMcnKind = 44 Or SelectMcnKind = 45 Or SelectMcnKind = 46 Or SelectMcnKind = 47 Or SelectMcnKind = 48 Or SelectMcnKind = 49) Or (SelectMcnKind = 231 Or SelectMcnKind = 232 Or SelectMcnKind = 233 Or SelectMcnKind = 234 Or SelectMcnKind = 235) Or (SelectMcnKind = 241 Or SelectMcnKind = 242 Or SelectMcnKind = 243 Or SelectMcnKind = 244) Then
            '
            i = 0
            '
            While True

                ' The wide kind group (31–49, 231–235, 241–244) accepts anything from 0 to 9999.
                If MyVal(K3GkdxTxt(i).Text) < 0 Or 9999 < MyVal(K3GkdxTxt(i).Text) Then
                    '確率分割数 K3GKDX
                    '確率分割数K3GKDXの入力範囲を正しく入力してください。(0-9999)
                    ErrArgCnt = 0
                    errorNum = 30062
                    DspErrMsg(errorNum, ErrArgCnt, ErrArgTbl)
                    '
                    ChkProcCPROC3Rtn = False
                    Exit Function
                    '
                End If
                '
                i = i + 1
                '
                If i > 10 Then Exit While

            End While
            '
        End If
        '
        '
        If (SelectMcnNCType = 40) Or (SelectMcnNCType = 41) Or (SelectMcnNCType = 1101) Or (SelectMcnNCType = 1102) Or (SelectMcnNCType = 1103) Or (SelectMcnNCType = 1201) Or (SelectMcnNCType = 1202) Or (SelectMcnNCType = 1203) Or (11000 <= SelectMcnNCType And SelectMcnNCType <= 13999) Or (24000 <= SelectMcnNCType And SelectMcnNCType <= 29999) Then
            '
            i = 1
            '
            While True

                ' This loop starts at index 1, so K3BMAX box 0 is never checked; the listed NC
                ' types allow 0–32.
                If MyVal(K3BmaxTxt(i).Text) < 0 Or 32 < MyVal(K3BmaxTxt(i).Text) Then
                    '累計/範囲上限 K3BMAX
                    '累計/範囲上限K3BMAXの入力範囲を正しく入力してください。(0-32)
                    ErrArgCnt = 0
                    errorNum = 30063
                    DspErrMsg(errorNum, ErrArgCnt, ErrArgTbl)
                    '
                    ChkProcCPROC3Rtn = False
                    Exit Function
                    '
                End If
                '
                i = i + 1
                '
                If i > 10 Then Exit While

            End While
            '
        Else
            '
            i = 1
            '
            While True

                ' Every other NC type, whatever the machine kind, allows the fractional range
                ' −9.999 to 9.999: −9.5 passes and 10 fails.
                If MyVal(K3BmaxTxt(i).Text) < -9.999 Or 9.999 < MyVal(K3BmaxTxt(i).Text) Then
                    '累計/範囲上限 K3BMAX
                    '累計/範囲上限K3BMAXの入力範囲を正しく入力してください。(-9.999-9.999)
                    ErrArgCnt = 0
                    errorNum = 30064
                    DspErrMsg(errorNum, ErrArgCnt, ErrArgTbl)
                    '
                    ChkProcCPROC3Rtn = False
                    Exit Function
                    '
                End If
                '
                i = i + 1
                '
                If i > 10 Then Exit While

            End While
            '
        End If
        '
        '
        If (SelectMcnNCType = 40) Or (SelectMcnNCType = 41) Or (SelectMcnNCType = 1101) Or (SelectMcnNCType = 1102) Or (SelectMcnNCType = 1103) Or (SelectMcnNCType = 1201) Or (SelectMcnNCType = 1202) Or (SelectMcnNCType = 1203) Or (11000 <= SelectMcnNCType And SelectMcnNCType <= 13999) Or (24000 <= SelectMcnNCType And SelectMcnNCType <= 29999) Then
            '
            i = 0
            '
            While True
                ' Same NC-type list as above, with K3PTPX limited to 0–999.
                If MyVal(K3PtpxTxt(i).Text) < 0 Or 999 < MyVal(K3PtpxTxt(i).Text) Then
                    '確率時間送込数 K3PTPX
                    '確率時間送込数K3PTPXの入力範囲を正しく入力してください。(0-999)
                    ErrArgCnt = 0
                    errorNum = 30065
                    DspErrMsg(errorNum, ErrArgCnt, ErrArgTbl)
                    '
                    ChkProcCPROC3Rtn = False
                    Exit Function
                    '
                End If
                '
                i = i + 1
                '
                If i > 10 Then Exit While
            End While
            '
        ElseIf SelectMcnKind = 11 Then
            '
            i = 0
            '
            While True

                ' For kind 11, zero again means blank; otherwise 210–214, so 212 passes and 209
                ' fails.
                If MyVal(K3PtpxTxt(i).Text) <> 0 Then
                    If MyVal(K3PtpxTxt(i).Text) < 210 Or 214 < MyVal(K3PtpxTxt(i).Text) Then
                        '確率時間送込数 K3PTPX
                        '確率時間送込数K3PTPXの入力範囲を正しく入力してください。(210-214)
                        ErrArgCnt = 0
                        errorNum = 30066
                        DspErrMsg(errorNum, ErrArgCnt, ErrArgTbl)
                        '
                        ChkProcCPROC3Rtn = False
                        Exit Function
                        '
                    End If
                End If
                '
                i = i + 1
                '
                If i > 10 Then Exit While

            End While
            '2004/08/20
        ElseIf SelectMcnKind = 12 Or SelectMcnKind = 13 Or SelectMcnKind = 14 Then
            '2004/08/20
            '
            Return ChkProcCPROC3Rtn
            '
        ElseIf (SelectMcnKind = 31 Or SelectMcnKind = 32 Or SelectMcnKind = 33 Or SelectMcnKind = 34 Or SelectMcnKind = 35 Or SelectMcnKind = 36 Or SelectMcnKind = 37 Or SelectMcnKind = 38 Or SelectMcnKind = 39 Or SelectMcnKind = 40 Or SelectMcnKind = 41 Or SelectMcnKind = 42 Or SelectMcnKind = 43 Or SelectMcnKind = 44 Or SelectMcnKind = 45 Or SelectMcnKind = 46 Or SelectMcnKind = 47 Or SelectMcnKind = 48 Or SelectMcnKind = 49) Or (SelectMcnKind = 231 Or SelectMcnKind = 232 Or SelectMcnKind = 233 Or SelectMcnKind = 234 Or SelectMcnKind = 235) Or (SelectMcnKind = 241 Or SelectMcnKind = 242 Or SelectMcnKind = 243 Or SelectMcnKind = 244) Then
            '
            i = 0
            '
            While True

                ' In this kind group zero is skipped and other values must be 90–94. Kinds 12–14,
                ' and kinds not listed, skip the K3PTPX check and return True directly.
                If MyVal(K3PtpxTxt(i).Text) <> 0 Then
                    If MyVal(K3PtpxTxt(i).Text) < 90 Or 94 < MyVal(K3PtpxTxt(i).Text) Then
                        '確率時間送込数 K3PTPX
                        '確率時間送込数K3PTPXの入力範囲を正しく入力してください。(90-94)
                        ErrArgCnt = 0
                        errorNum = 30067
                        DspErrMsg(errorNum, ErrArgCnt, ErrArgTbl)
                        '
                        ChkProcCPROC3Rtn = False
                        Exit Function
                        '
                    End If
                End If
                '
                i = i + 1
                '
                If i > 10 Then Exit While

            End While
            '
        Else
            '
            Return ChkProcCPROC3Rtn
            '
        End If
        '
        ChkProcCPROC3 = ChkProcCPROC3Rtn
        '
    End Function

    ''' <summary>
    ''' Checks rows 0 through the smaller of CedgeCnt−1 and 9. For example, CedgeCnt 3 checks rows
    ''' 0–2, and CedgeCnt 0 checks nothing and returns True.
    ''' </summary>
    Public Function ChkProcCEDGE() As Boolean
        Dim errorNum As Integer
        Dim ChkProcCEDGERtn As Boolean

        '
        ChkProcCEDGERtn = True

        Dim lIndex As Short

        For lIndex = 0 To 9
            ' Ends the loop once the configured row count is reached, so rows past CedgeCnt are
            ' ignored even if they hold bad text.
            If lIndex >= CedgeCnt Then
                Exit For
            End If
            ' Both fields allow 0–32767 inclusive, and both failures show the same message number
            ' 33024.
            If MyVal(EGEFrqxTxt(lIndex).Text) < 0 Or MyVal(EGEFrqxTxt(lIndex).Text) > 32767 Then
                '偏角補正の個数入力範囲を正しく入力してください。
                ErrArgCnt = 0
                errorNum = 33024
                DspErrMsg(errorNum, ErrArgCnt, ErrArgTbl)
                '
                ChkProcCEDGERtn = False
                ' Leaves only the loop, not the function, so the False result is still assigned
                ' after Next.
                Exit For
            End If
            '
            If MyVal(EGERfqxTxt(lIndex).Text) < 0 Or MyVal(EGERfqxTxt(lIndex).Text) > 32767 Then
                '移動区間切上個数入力範囲を正しく入力してください。
                ErrArgCnt = 0
                errorNum = 33024
                DspErrMsg(errorNum, ErrArgCnt, ErrArgTbl)
                '
                ChkProcCEDGERtn = False
                Exit For
            End If
            '
        Next
        '


        ChkProcCEDGE = ChkProcCEDGERtn
        '
    End Function


    '2004/01/13 Add
    Public Function GetCurDBCUTHD(ByRef i_mcnk As String, ByRef i_mtlk As String, ByRef i_thnk As String, ByRef i_lascrmk As String) As Boolean
        '
        On Error Resume Next
        '
        Dim TmpCuthdChk As Boolean
        ' Set only on a failed open, to pick the message passed to DspErrMsg.
        Dim errorNum As Integer
        '
        TmpCuthdChk = True
        ' Holds the SQL text, built by concatenation; single quotes in the three text keys are
        ' doubled so they stay inside their quoted literals.
        Dim wkstr As String

        '
        wkstr = "select * from TB_CUTHD where CUTmcnk = '" & Replace(Trim(i_mcnk), "'", "''") & "'"
        wkstr = wkstr & " and CUTmtlk = '" & Replace(Trim(i_mtlk), "'", "''") & "'"
        ' Thickness is converted to a number and back, so " 3.2 " becomes "3.2" and non-numeric
        ' text becomes 0. Trim removes the leading space Str gives positive numbers.
        wkstr = wkstr & " and CUTthnk = " & Trim(Str(Val(Trim(i_thnk))))
        wkstr = wkstr & " and CUTlascrmk = '" & Replace(Trim(i_lascrmk), "'", "''") & "'"
        ' Opened static and read-only. Because errors resume, success is judged afterwards from
        ' the first rdoErrors entry, where return codes 0 and 1 count as success.
        CuthdRS = MasinfDB.OpenResultset(wkstr, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)

        '
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            '
        Else
            '切削条件ヘッダーデータベースが開けない
            ErrArgCnt = 0
            ' On an open failure it shows 32000, returns False and closes the resultset before
            ' leaving.
            errorNum = 32000
            DspErrMsg(errorNum, ErrArgCnt, ErrArgTbl)
            '
            TmpCuthdChk = False
            GetCurDBCUTHD = TmpCuthdChk
            CuthdRS.Close()
            Exit Function
            '
        End If
        '
        If CuthdRS.EOF Then
            ' No matching row returns False and leaves the globals untouched.
            TmpCuthdChk = False
        ElseIf Not CuthdRS.EOF Then
            TmpCuthdChk = True
            'グローバルＤＢ変数に設定
            CurRS = CuthdRS
            ' CurRS is pointed at this resultset before the call, and the call runs before the
            ' Close below, while the matched row is still open.
            SetDBToGlobalCUTHD()
        End If
        '
        CuthdRS.Close()
        '
        GetCurDBCUTHD = TmpCuthdChk
        '
    End Function

	
	''' <summary>
	''' Sets the form font from resources 10000 and 10001 first. It then stores the tab captions and
	''' GT_MARK before any per-tab caption routine runs.
	''' </summary>
	Public Sub SetCaptions()
        SetUpFontName(Me, _
            MyLoadResString(hLib, 10000), _
            MyLoadResString(hLib, 10001))

        TAB0_CAPTION = MyLoadResString(hLib, 480) 'GTAB
        TAB1_CAPTION = MyLoadResString(hLib, 481) 'RadiusR
        TAB2_CAPTION = MyLoadResString(hLib, 482) 'E
        TAB3_CAPTION = MyLoadResString(hLib, 483) '#CPROC3
        GT_MARK = MyLoadResString(hLib, 464)

        ' The three shared labels take resources 479, 478 and 477, in descending order against
        ' their index.
        Label2(0).Text = MyLoadResString(hLib, 479)
        Label2(1).Text = MyLoadResString(hLib, 478)
        Label2(2).Text = MyLoadResString(hLib, 477)

        '
        SetCaptionsTAB0()
        ' The per-tab caption routines run in tab order, 0 to 3.
        SetCaptionsTAB1()
        SetCaptionsTAB2()
        SetCaptionsTAB3()
        '
    End Sub
End Class
