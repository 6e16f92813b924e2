' Validates numeric entries in two groups of indexed text-box arrays, one group per function,
' before they are accepted. Each function starts at True and checks its fields in a fixed order.
' On the first value outside its allowed range it shows a numbered message through DspErrMsg and
' returns False, so one call shows at most one message. The allowed ranges depend on the shared
' SelectMcnNCType and SelectMcnKind values. The same NC-type test (40, 41, 1101–1103, 1201–1203,
' 11000–13999, 24000–29999) is repeated in several blocks, so any change must be made in each
' copy.
Option Strict Off
Option Explicit On
Partial Friend Class SetuChildrenForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Checks the K2 group in the order Gkdx, Gflx, Bmax, and returns False as soon as one entry
	''' fails.
	''' </summary>
	Function ChkProcCPROC2() As Boolean
		
		Dim I As Short
		
		ChkProcCPROC2 = True

		' For these NC types, every Gkdx entry in slots 0 to 10 must lie within 0 to 7 whatever
		' SelectMcnKind is; for example, 8 fails with message 30059.
		If SelectMcnNCType = 40 Or SelectMcnNCType = 41 Or SelectMcnNCType = 1101 Or SelectMcnNCType = 1102 Or SelectMcnNCType = 1103 Or SelectMcnNCType = 1201 Or SelectMcnNCType = 1202 Or SelectMcnNCType = 1203 Or (11000 <= SelectMcnNCType And SelectMcnNCType <= 13999) Or (24000 <= SelectMcnNCType And SelectMcnNCType <= 29999) Then
			
			For I = 0 To 10
				If MyVal(K2GkdxTxt(I).Text) < 0 Or 7 < MyVal(K2GkdxTxt(I).Text) Then
					ErrArgCnt = 0
					DspErrMsg(30059, ErrArgCnt, ErrArgTbl)
					ChkProcCPROC2 = False
					
					Exit Function
				End If
			Next I
			
		Else
			
			' Kinds not listed in this Select get no Gkdx check at all, so any value passes for
			' them.
			Select Case SelectMcnKind
				Case 11
					
					For I = 0 To 10
						' Zero counts as unset and is skipped; any other value must be 205 to 208,
						' so 206 passes and 204 fails with 30060.
						If MyVal(K2GkdxTxt(I).Text) <> 0 Then
							If MyVal(K2GkdxTxt(I).Text) < 205 Or 208 < MyVal(K2GkdxTxt(I).Text) Then
								ErrArgCnt = 0
								DspErrMsg(30060, ErrArgCnt, ErrArgTbl)
								ChkProcCPROC2 = False
								
								Exit Function
							End If
						End If
					Next I
					
				Case 12, 13, 14
					
					For I = 0 To 10
						' For these kinds the range 0 to 4 includes zero, so no separate unset
						' test is needed; 5 fails with 30061.
						If MyVal(K2GkdxTxt(I).Text) < 0 Or 4 < MyVal(K2GkdxTxt(I).Text) Then
							ErrArgCnt = 0
							DspErrMsg(30061, ErrArgCnt, ErrArgTbl)
							ChkProcCPROC2 = False
							
							Exit Function
						End If
					Next I
					
				Case 31 To 49, 231 To 235, 241 To 244
					
					For I = 0 To 10
						' Values 0 to 9999 pass; 10000 fails with 30062.
						If MyVal(K2GkdxTxt(I).Text) < 0 Or 9999 < MyVal(K2GkdxTxt(I).Text) Then
							ErrArgCnt = 0
							DspErrMsg(30062, ErrArgCnt, ErrArgTbl)
							ChkProcCPROC2 = False
							
							Exit Function
						End If
					Next I
					
			End Select
			
		End If
		
		' Gflx is checked only for slots 1 to 10, with 0 to 3 allowed, for every NC type and kind.
		For I = 1 To 10
			If MyVal(K2GflxTxt(I).Text) < 0 Or 3 < MyVal(K2GflxTxt(I).Text) Then
				ErrArgCnt = 0
				DspErrMsg(30083, ErrArgCnt, ErrArgTbl)
				ChkProcCPROC2 = False
				
				Exit Function
			End If
		Next I
		
		If SelectMcnNCType = 40 Or SelectMcnNCType = 41 Or SelectMcnNCType = 1101 Or SelectMcnNCType = 1102 Or SelectMcnNCType = 1103 Or SelectMcnNCType = 1201 Or SelectMcnNCType = 1202 Or SelectMcnNCType = 1203 Or (11000 <= SelectMcnNCType And SelectMcnNCType <= 13999) Or (24000 <= SelectMcnNCType And SelectMcnNCType <= 29999) Then
			
			For I = 1 To 10
				' For these NC types Bmax must be a whole range 0 to 32; 33 fails with 30063.
				If MyVal(K2BmaxTxt(I).Text) < 0 Or 32 < MyVal(K2BmaxTxt(I).Text) Then
					ErrArgCnt = 0
					DspErrMsg(30063, ErrArgCnt, ErrArgTbl)
					ChkProcCPROC2 = False
					
					' This is the last check in the function, so leaving the loop here returns
					' False just as Exit Function would.
					Exit For
				End If
			Next I
			
		Else
			
			For I = 1 To 10
				' Other NC types take a fractional Bmax range: 9.999 and -9.999 pass, 10 fails
				' with 30064.
				If MyVal(K2BmaxTxt(I).Text) < -9.999 Or 9.999 < MyVal(K2BmaxTxt(I).Text) Then
					ErrArgCnt = 0
					DspErrMsg(30064, ErrArgCnt, ErrArgTbl)
					ChkProcCPROC2 = False
					
					Exit For
				End If
			Next I
			
		End If
		
	End Function
	
	''' <summary>
	''' Checks the K1 group in the order Gkdx, Bmax, Ptpx. Gkdx and Bmax use the same ranges and
	''' message numbers as ChkProcCPROC2, and this group has no Gflx check.
	''' </summary>
	Function ChkProcCPROC1() As Boolean
		
		Dim I As Short
		
		ChkProcCPROC1 = True
		
		If SelectMcnNCType = 40 Or SelectMcnNCType = 41 Or SelectMcnNCType = 1101 Or SelectMcnNCType = 1102 Or SelectMcnNCType = 1103 Or SelectMcnNCType = 1201 Or SelectMcnNCType = 1202 Or SelectMcnNCType = 1203 Or (11000 <= SelectMcnNCType And SelectMcnNCType <= 13999) Or (24000 <= SelectMcnNCType And SelectMcnNCType <= 29999) Then
			
			For I = 0 To 10
				If MyVal(K1GkdxTxt(I).Text) < 0 Or 7 < MyVal(K1GkdxTxt(I).Text) Then
					ErrArgCnt = 0
					DspErrMsg(30059, ErrArgCnt, ErrArgTbl)
					ChkProcCPROC1 = False
					
					Exit Function
				End If
			Next I
			
		Else
			
			Select Case SelectMcnKind
				Case 11
					
					For I = 0 To 10
						If MyVal(K1GkdxTxt(I).Text) <> 0 Then
							If MyVal(K1GkdxTxt(I).Text) < 205 Or 208 < MyVal(K1GkdxTxt(I).Text) Then
								ErrArgCnt = 0
								DspErrMsg(30060, ErrArgCnt, ErrArgTbl)
								ChkProcCPROC1 = False
								
								Exit Function
							End If
						End If
					Next I
					
				Case 12, 13, 14
					
					For I = 0 To 10
						If MyVal(K1GkdxTxt(I).Text) < 0 Or 4 < MyVal(K1GkdxTxt(I).Text) Then
							ErrArgCnt = 0
							DspErrMsg(30061, ErrArgCnt, ErrArgTbl)
							ChkProcCPROC1 = False
							
							Exit Function
						End If
					Next I
					
				Case 31 To 49, 231 To 235, 241 To 244
					
					For I = 0 To 10
						If MyVal(K1GkdxTxt(I).Text) < 0 Or 9999 < MyVal(K1GkdxTxt(I).Text) Then
							ErrArgCnt = 0
							DspErrMsg(30062, ErrArgCnt, ErrArgTbl)
							ChkProcCPROC1 = False
							
							Exit Function
						End If
					Next I
					
			End Select
			
		End If
		
		If SelectMcnNCType = 40 Or SelectMcnNCType = 41 Or SelectMcnNCType = 1101 Or SelectMcnNCType = 1102 Or SelectMcnNCType = 1103 Or SelectMcnNCType = 1201 Or SelectMcnNCType = 1202 Or SelectMcnNCType = 1203 Or (11000 <= SelectMcnNCType And SelectMcnNCType <= 13999) Or (24000 <= SelectMcnNCType And SelectMcnNCType <= 29999) Then
			
			For I = 1 To 10
				If MyVal(K1BmaxTxt(I).Text) < 0 Or 32 < MyVal(K1BmaxTxt(I).Text) Then
					ErrArgCnt = 0
					DspErrMsg(30063, ErrArgCnt, ErrArgTbl)
					ChkProcCPROC1 = False
					
					Exit Function
				End If
			Next I
			
		Else
			
			For I = 1 To 10
				If MyVal(K1BmaxTxt(I).Text) < -9.999 Or 9.999 < MyVal(K1BmaxTxt(I).Text) Then
					ErrArgCnt = 0
					DspErrMsg(30064, ErrArgCnt, ErrArgTbl)
					ChkProcCPROC1 = False
					
					Exit Function
				End If
			Next I
			
		End If
		
		If SelectMcnNCType = 40 Or SelectMcnNCType = 41 Or SelectMcnNCType = 1101 Or SelectMcnNCType = 1102 Or SelectMcnNCType = 1103 Or SelectMcnNCType = 1201 Or SelectMcnNCType = 1202 Or SelectMcnNCType = 1203 Or (11000 <= SelectMcnNCType And SelectMcnNCType <= 13999) Or (24000 <= SelectMcnNCType And SelectMcnNCType <= 29999) Then
			
			For I = 0 To 10
				' For these NC types Ptpx allows 0 to 999 in slots 0 to 10; 1000 fails with 30065.
				If MyVal(K1PtpxTxt(I).Text) < 0 Or 999 < MyVal(K1PtpxTxt(I).Text) Then
					ErrArgCnt = 0
					DspErrMsg(30065, ErrArgCnt, ErrArgTbl)
					ChkProcCPROC1 = False
					
					Exit For
				End If
			Next I
			
		Else
			
			Select Case SelectMcnKind
				Case 11
					
					For I = 0 To 10
						If MyVal(K1PtpxTxt(I).Text) <> 0 Then
							' Nonzero entries must be 210 to 214 for kind 11, so 212 passes and
							' 209 fails with 30066.
							If MyVal(K1PtpxTxt(I).Text) < 210 Or 214 < MyVal(K1PtpxTxt(I).Text) Then
								ErrArgCnt = 0
								DspErrMsg(30066, ErrArgCnt, ErrArgTbl)
								ChkProcCPROC1 = False
								
								Exit For
							End If
						End If
					Next I
					
				' Kinds 12 to 14 have no Ptpx check, so any value passes for them.
				Case 12, 13, 14
					
				Case 31 To 49, 231 To 235, 241 To 244
					
					For I = 0 To 10
						If MyVal(K1PtpxTxt(I).Text) <> 0 Then
							' Nonzero entries must be 90 to 94 for these kinds; 95 fails with
							' 30067, while 0 is accepted as unset.
							If MyVal(K1PtpxTxt(I).Text) < 90 Or 94 < MyVal(K1PtpxTxt(I).Text) Then
								ErrArgCnt = 0
								DspErrMsg(30067, ErrArgCnt, ErrArgTbl)
								ChkProcCPROC1 = False
								
								Exit For
							End If
						End If
					Next I
					
			End Select
			
		End If
		
	End Function
	
End Class
