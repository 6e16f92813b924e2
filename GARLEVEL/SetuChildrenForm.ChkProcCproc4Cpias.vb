' Checks the text entered in two parameter tables on this form before it is accepted.
' ChkProcCPROC4 walks ten rows of six columns and picks each column's allowed range from
' SelectMcnNCType or, failing that, from SelectMcnKind. ChkProcCPIAS walks up to CpiasCnt rows, at
' most five, of three columns. Both stop at the first bad value, show a numbered message through
' DspErrMsg with ErrArgCnt set to zero, and return False. Text is converted with MyVal before
' every comparison.
Option Strict Off
Option Explicit On
Partial Friend Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
	Public WithEvents _EGEGpsxTxt_5 As System.Windows.Forms.TextBox
	Public WithEvents _EGETimxTxt_5 As System.Windows.Forms.TextBox
	Public WithEvents _EGEDutxTxt_5 As System.Windows.Forms.TextBox
	Public WithEvents _EGEFrqxTxt_5 As System.Windows.Forms.TextBox
	Public WithEvents _EGEOutxTxt_5 As System.Windows.Forms.TextBox
	Public WithEvents _EGEAnlxTxt_5 As System.Windows.Forms.TextBox
	Public WithEvents _EnokLbl_9 As System.Windows.Forms.Label
	Public WithEvents _EnokLbl_8 As System.Windows.Forms.Label
	Public WithEvents _EnokLbl_7 As System.Windows.Forms.Label
	Public WithEvents _EnokLbl_6 As System.Windows.Forms.Label
	Public WithEvents _EnokLbl_5 As System.Windows.Forms.Label

	''' <summary>
	''' Columns are checked in a fixed order (Gkdx, Bmax, Ptpx, Frqx, Ppic, Phed), so only the first
	''' failing column's message is shown.
	''' </summary>
	Public Function ChkProcCPROC4() As Boolean
		Dim i As Short
		Dim j As Integer
		
		' Starts as True; each failure branch overwrites it and exits at once.
		ChkProcCPROC4 = True
		' The same NC-type test is repeated before the Bmax and Ptpx checks. For example, NC type
		' 12500 lies in 11000–13999, so every K4Gkdx value must be 0 to 7.
		If SelectMcnNCType = 40 Or SelectMcnNCType = 41 Or SelectMcnNCType = 1101 Or SelectMcnNCType = 1102 Or SelectMcnNCType = 1103 Or SelectMcnNCType = 1201 Or SelectMcnNCType = 1202 Or SelectMcnNCType = 1203 Or (11000 <= SelectMcnNCType And SelectMcnNCType <= 13999) Or (24000 <= SelectMcnNCType And SelectMcnNCType <= 29999) Then
			For i = 1 To 10
				If (MyVal(K4GkdxTxt(i).Text) < 0 Or 7 < MyVal(K4GkdxTxt(i).Text)) Then
					ErrArgCnt = 0
					j = 30059
					Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
					ChkProcCPROC4 = False
					Exit Function
				End If
			Next 
		Else
			' A machine kind not listed here gets no K4Gkdx check at all.
			Select Case SelectMcnKind
				Case 11
					For i = 1 To 10
						' Zero counts as an empty entry. Any other value must be 205–208, so 206
						' passes and 100 fails with message 30060.
						If MyVal(K4GkdxTxt(i).Text) <> 0 Then
							If MyVal(K4GkdxTxt(i).Text) < 205 Or 208 < MyVal(K4GkdxTxt(i).Text) Then
								ErrArgCnt = 0
								j = 30060
								Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
								ChkProcCPROC4 = False
								Exit Function
							End If
						End If
					Next 
				Case 12 To 14
					For i = 1 To 10
						If (MyVal(K4GkdxTxt(i).Text) < 0 Or 4 < MyVal(K4GkdxTxt(i).Text)) Then
							ErrArgCnt = 0
							j = 30061 '0 0r 1 Or 2 Or 3 Or 4
							Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
							ChkProcCPROC4 = False
							Exit Function
						End If
					Next 
				Case 31 To 49, 231 To 235, 241 To 244
					For i = 1 To 10
						If (MyVal(K4GkdxTxt(i).Text) < 0 Or 9999 < MyVal(K4GkdxTxt(i).Text)) Then
							ErrArgCnt = 0
							j = 30062
							Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
							ChkProcCPROC4 = False
							Exit Function
						End If
					Next 
			End Select
		End If
		
		If SelectMcnNCType = 40 Or SelectMcnNCType = 41 Or SelectMcnNCType = 1101 Or SelectMcnNCType = 1102 Or SelectMcnNCType = 1103 Or SelectMcnNCType = 1201 Or SelectMcnNCType = 1202 Or SelectMcnNCType = 1203 Or (11000 <= SelectMcnNCType And SelectMcnNCType <= 13999) Or (24000 <= SelectMcnNCType And SelectMcnNCType <= 29999) Then
			For i = 1 To 10
				If (MyVal(K4BmaxTxt(i).Text) < 0 Or 32 < MyVal(K4BmaxTxt(i).Text)) Then
					ErrArgCnt = 0
					j = 30063
					Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
					ChkProcCPROC4 = False
					Exit Function
				End If
			Next 
		Else
			For i = 1 To 10
				' For NC types outside the list, Bmax is a signed fractional value, so -9.999
				' passes and 10 fails with 30064.
				If (MyVal(K4BmaxTxt(i).Text) < -9.999 Or 9.999 < MyVal(K4BmaxTxt(i).Text)) Then
					ErrArgCnt = 0
					j = 30064
					Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
					ChkProcCPROC4 = False
					Exit Function
				End If
			Next 
		End If
		
		If SelectMcnNCType = 40 Or SelectMcnNCType = 41 Or SelectMcnNCType = 1101 Or SelectMcnNCType = 1102 Or SelectMcnNCType = 1103 Or SelectMcnNCType = 1201 Or SelectMcnNCType = 1202 Or SelectMcnNCType = 1203 Or (11000 <= SelectMcnNCType And SelectMcnNCType <= 13999) Or (24000 <= SelectMcnNCType And SelectMcnNCType <= 29999) Then
			For i = 1 To 10
				If (MyVal(K4PtpxTxt(i).Text) < 0 Or 999 < MyVal(K4PtpxTxt(i).Text)) Then
					ErrArgCnt = 0
					j = 30065
					Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
					ChkProcCPROC4 = False
					Exit Function
				End If
			Next 
		Else
			Select Case SelectMcnKind
				Case 11
					For i = 1 To 10
						If MyVal(K4PtpxTxt(i).Text) <> 0 Then
							If MyVal(K4PtpxTxt(i).Text) < 210 Or 214 < MyVal(K4PtpxTxt(i).Text) Then
								ErrArgCnt = 0
								j = 30066
								Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
								ChkProcCPROC4 = False
								Exit Function
							End If
						End If
					Next 
				' Kinds 12 to 14 put no limit on K4Ptpx.
				Case 12 To 14
				Case 31 To 49, 231 To 235, 241 To 244
					For i = 1 To 10
						If MyVal(K4PtpxTxt(i).Text) <> 0 Then
							' Zero is allowed; otherwise only 90–94, so 92 passes and 95 fails
							' with 30067.
							If MyVal(K4PtpxTxt(i).Text) < 90 Or 94 < MyVal(K4PtpxTxt(i).Text) Then
								ErrArgCnt = 0
								j = 30067
								Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
								ChkProcCPROC4 = False
								Exit Function
							End If
						End If
					Next 
			End Select
		End If
		
		For i = 1 To 10
			' The upper limit 32767 is the largest signed 16-bit value, and this column applies it
			' to every machine type.
			If (MyVal(K4FrqxTxt(i).Text) < 0 Or MyVal(K4FrqxTxt(i).Text) > 32767) Then
				ErrArgCnt = 0
				' The ChkProcCPIAS frequency checks reuse message &H8100.
				j = &H8100
				Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
				ChkProcCPROC4 = False
				Exit Function
			End If
		Next 
		
		For i = 1 To 10
			' NC types 1103 and 1203 also accept 104 and 105. Every other type accepts only 0 and
			' 101–103, and a failure reports message &H80FE instead of &H8101.
			If SelectMcnNCType = 1103 Or SelectMcnNCType = 1203 Then
				If MyVal(K4PpicTxt(i).Text) = 0 Or 101 = MyVal(K4PpicTxt(i).Text) Or 102 = MyVal(K4PpicTxt(i).Text) Or 103 = MyVal(K4PpicTxt(i).Text) Or 104 = MyVal(K4PpicTxt(i).Text) Or 105 = MyVal(K4PpicTxt(i).Text) Then
				Else
					ErrArgCnt = 0
					j = &H8101
					Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
					ChkProcCPROC4 = False
					Exit Function
				End If
			Else
				If MyVal(K4PpicTxt(i).Text) = 0 Or 101 = MyVal(K4PpicTxt(i).Text) Or 102 = MyVal(K4PpicTxt(i).Text) Or 103 = MyVal(K4PpicTxt(i).Text) Then
				Else
					ErrArgCnt = 0
					j = &H8100 - 2
					Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
					ChkProcCPROC4 = False
					Exit Function
				End If
			End If
		Next 
		
		For i = 1 To 10
			' Unlike the other columns, zero is rejected here; only 1, 2 or 3 pass.
			If (MyVal(K4PhedTxt(i).Text) < 1 Or 3 < MyVal(K4PhedTxt(i).Text)) Then
				ErrArgCnt = 0
				j = &H8100 - 3
				Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
				ChkProcCPROC4 = False
				Exit Function
			End If
		Next 
		
	End Function
	
	
	''' <summary>
	''' Rows start at index 0, unlike the 1-based rows in ChkProcCPROC4.
	''' </summary>
	Public Function ChkProcCPIAS() As Boolean
		Dim i As Short
		Dim j As Integer
		
		ChkProcCPIAS = True
		
		For i = 0 To 4
			' CpiasCnt sets how many rows are checked. A value of 3 checks indices 0–2, and a
			' value of 0 or less checks none and returns True.
			If i >= CpiasCnt Then Exit For
			If MyVal(PASPPicxTxt(i).Text) < 0 Or 9999 < MyVal(PASPPicxTxt(i).Text) Then
				ErrArgCnt = 0
				' The message number works out to &H80FF.
				j = &H8101 - 2
				Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
				ChkProcCPIAS = False
				Exit Function
			End If
			' Both frequency columns use the same 0–32767 range and message as K4FrqxTxt.
			If MyVal((PASFrqixTxt(i).Text)) < 0 Or MyVal((PASFrqixTxt(i).Text)) > 32767 Then
				ErrArgCnt = 0
				j = &H8100
				Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
				ChkProcCPIAS = False
				Exit Function
			End If
			If MyVal((PASFrqpxTxt(i).Text)) < 0 Or MyVal((PASFrqpxTxt(i).Text)) > 32767 Then
				ErrArgCnt = 0
				j = &H8100
				Call DspErrMsg(j, ErrArgCnt, ErrArgTbl)
				ChkProcCPIAS = False
				Exit Function
			End If
		Next 
	End Function
End Class
