' Draws the characters of a KI record onto a picture box, builds the TB_PUNCH_TMP work table from
' the tool, die and die-class tables, and supplies helpers for arc cosine, a tool's bitmap path
' and wildcard conversion. MakeTB_PUNCH_TMP reads the search combos and tool-name box and turns
' the name into a LIKE pattern through ReplaceWildCard. It then fills the table through MasinfDB.
' Each query is judged by the SQLRetcode of the first rdoErrors entry: 0 or 1 counts as success,
' and any other value shows message 32000 and ends the call. GetBmpPath follows the same
' query-and-check pattern against TB_SPTOL.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Renders every character of i_KIInfo into a new bitmap and makes it the picture box's image.
	''' </summary>
	Private Sub DrawKI(ByRef i_KIInfo As IndexKIInfoType, ByRef pic As PictureBox)
		
		Dim b_KI As APIFont
		b_KI = New APIFont
		Dim ObjGrp As Graphics
		Dim k As Short
		Dim b_img As System.Drawing.Image
		Dim b_font As Font
		Dim b_brush As System.Drawing.Brush
		
		Dim objrec As System.Drawing.Rectangle
		
		' The bitmap is sized to the display rectangle and created from the picture box's graphics
		' so it takes that resolution; the graphics object is released at once since only the
		' bitmap is kept.
		objrec = pic.DisplayRectangle
		Using b_picGrp As Graphics = pic.CreateGraphics
			b_img = New Bitmap(objrec.Width, pic.DisplayRectangle.Height, b_picGrp)
		End Using
		
		ObjGrp = Graphics.FromImage(b_img)
		
		' Chars is indexed from 1; with CharsCnt 0 nothing is drawn, but the blank bitmap is still
		' assigned below.
		For k = 1 To i_KIInfo.CharsCnt
			b_KI.Height = i_KIInfo.Chars(k).dspHeight
			b_KI.Width = i_KIInfo.Chars(k).dspWidth
			b_KI.Weight = i_KIInfo.Chars(k).dspWeight
			b_KI.Escapement = i_KIInfo.Chars(k).dspAng
			' Only the face name and Width reach the Font; the size in points is Width/10, so a
			' width of 120 gives a 12 pt font.
			b_font = New Font(New String(b_KI.LGFont.lfFaceName), CSng(b_KI.Width / 10), GraphicsUnit.Point)
			' Or-ing with &HFF000000 forces the alpha byte to 255, so the colour draws opaque
			' whatever the top byte of CharColor holds.
			b_brush = New SolidBrush(System.Drawing.Color.FromArgb(i_KIInfo.CharColor Or &HFF000000))
			' The stored position is divided by 15, so dspX 1500 draws at x 100; the Word char
			' array is trimmed of padding spaces first.
			ObjGrp.DrawString(Trim(New String(i_KIInfo.Chars(k).Word)), b_font, b_brush, CSng(i_KIInfo.Chars(k).dspX / 15), CSng(i_KIInfo.Chars(k).dspY / 15))
			' A font and brush are made for each character, so both are disposed on every pass.
			b_font.Dispose()
			b_brush.Dispose()
		Next 
		ObjGrp.Dispose()
		pic.Image = b_img
	End Sub
	
	
	
	''' <summary>
	''' Refills TB_PUNCH_TMP with one row per matching tool and die pair, or one row per tool that
	''' has no dies, and returns False if a query or an Update fails.
	''' </summary>
	Function MakeTB_PUNCH_TMP() As Boolean
		Dim b_PUNCHDyna As RDO.rdoResultset
		Dim b_TMPDyna As RDO.rdoResultset
		Dim b_DAIIFdyna As RDO.rdoResultset
		Dim c_DAICTDyna As RDO.rdoResultset
		Dim b_hassho As Boolean
		Dim b_sql As String
		Dim b_RecCnt As Integer
		Dim b_AddedFlag As Boolean
		' Stays True unless a query check fails (which exits) or an Update raises an error (which
		' is recorded while the loop goes on).
		MakeTB_PUNCH_TMP = True
		'Create Common Portion of where clause based on row selected in combos
		Dim b_shapewhere As String
		Dim b_rangewhere As String
		Dim b_tnmkwhere As String
		Dim b_combinator As String
		Dim b_combinator2 As String
		Dim b_commonwhere As String
		' Runtime errors do not stop the function, so failures are caught only by the rdoErrors
		' checks and by Err.Number after each Update.
		On Error Resume Next
		Err.Clear()
		' Index 0 in each combo means no filter; any other entry filters on that item's
		' GetItemData number.
		If PNHSeaShapeCmb.SelectedIndex = 0 Then
			b_shapewhere = ""
		Else
			b_shapewhere = " PNHshapex = " & GetItemData(PNHSeaShapeCmb, PNHSeaShapeCmb.SelectedIndex)
		End If
		If PNHSeaRangeCmb.SelectedIndex = 0 Then
			b_rangewhere = ""
		Else
			b_rangewhere = " PNHrszx = " & GetItemData(PNHSeaRangeCmb, PNHSeaRangeCmb.SelectedIndex)
		End If
		' A name of "*" or blank means any tool name.
		If (Trim(PNHSeaTnmkTxt.Text) = "*") Or (Trim(PNHSeaTnmkTxt.Text) = "") Then
			b_tnmkwhere = ""
		Else
			b_tnmkwhere = " PNHtnmk like '" & Replace(ReplaceWildCard(PNHSeaTnmkTxt.Text), "'", "''") & "'"
		End If
		'Build combinator
		If b_shapewhere = "" Then
			' b_combinator joins shape and range and is set only when both are present;
			' b_combinator2 goes before the name clause only when a name clause exists and shape
			' or range is present.
			b_combinator = ""
			If b_rangewhere = "" Then
				If b_tnmkwhere = "" Then
					b_combinator2 = ""
				Else
					b_combinator2 = ""
				End If
			Else
				If b_tnmkwhere = "" Then
					b_combinator2 = ""
				Else
					b_combinator2 = " and "
				End If
			End If
		Else
			If b_rangewhere = "" Then
				b_combinator = ""
				If b_tnmkwhere = "" Then
					b_combinator2 = ""
				Else
					b_combinator2 = " and "
				End If
			Else
				b_combinator = " and "
				If b_tnmkwhere = "" Then
					b_combinator2 = ""
				Else
					b_combinator2 = " and "
				End If
			End If
		End If
		'Build the where clause
		If b_shapewhere = "" And b_rangewhere = "" And b_tnmkwhere = "" Then
			b_commonwhere = ""
		Else
			' Example: shape item data 5, range index 0 and name "AB*" give " where  PNHshapex = 5
			' and  PNHtnmk like 'AB%'".
			b_commonwhere = " where " & b_shapewhere & b_combinator & b_rangewhere & b_combinator2 & b_tnmkwhere
		End If
		
		' Ordering by tool name makes TMPRecNo follow name order.
		b_sql = "select * from TB_PUNCH " & b_commonwhere & " order by PNHtnmk"
		'Select all records based on search criteria from TB_PUNCH
		b_PUNCHDyna = MasinfDB.OpenResultset(b_sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			'No errors
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			MakeTB_PUNCH_TMP = False
			Exit Function
		End If
		
		b_sql = "select * from TB_PUNCH_TMP"
		' Opened dynamic with locking so rows can be deleted and added through this resultset.
		b_TMPDyna = MasinfDB.OpenResultset(b_sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			'No errors
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			MakeTB_PUNCH_TMP = False
			b_PUNCHDyna.Close()
			Exit Function
		End If
		'First Delete any existing records
		Do While Not b_TMPDyna.EOF
			' The table is emptied before the refill, so TMPRecNo starts again at 1.
			b_TMPDyna.Delete()
			b_TMPDyna.MoveNext()
		Loop 
		b_RecCnt = 0
		b_AddedFlag = False
		Do While Not b_PUNCHDyna.EOF
			'Write each record to TMP database
			'Skip empty tnmk's.  Occured when records were added and no name selected.
			If Trim(b_PUNCHDyna.rdoColumns("PNHtnmk").Value & Space(1)) <> "" Then
				
				' The row is started before the dies are known and stays pending until an Update
				' writes it.
				b_TMPDyna.AddNew()
				b_AddedFlag = True
				'Add 1 to record count
				b_RecCnt = b_RecCnt + 1
				' Numbers run consecutively across every row written, not per tool.
				b_TMPDyna.rdoColumns("TMPRecNo").Value = b_RecCnt
				b_TMPDyna.rdoColumns("PNHtnmk").Value = b_PUNCHDyna.rdoColumns("PNHtnmk").Value
				b_TMPDyna.rdoColumns("PNHkidx").Value = b_PUNCHDyna.rdoColumns("PNHkidx").Value
				b_TMPDyna.rdoColumns("PNHshapex").Value = b_PUNCHDyna.rdoColumns("PNHshapex").Value
				b_TMPDyna.rdoColumns("PNHrszx").Value = b_PUNCHDyna.rdoColumns("PNHrszx").Value
				b_TMPDyna.rdoColumns("PNHxsgx").Value = b_PUNCHDyna.rdoColumns("PNHxsgx").Value
				b_TMPDyna.rdoColumns("PNHysgx").Value = b_PUNCHDyna.rdoColumns("PNHysgx").Value
				b_TMPDyna.rdoColumns("PNHrsgx").Value = b_PUNCHDyna.rdoColumns("PNHrsgx").Value
				b_TMPDyna.rdoColumns("PNHtlangx").Value = b_PUNCHDyna.rdoColumns("PNHtlangx").Value
				b_TMPDyna.rdoColumns("PNHuses1x").Value = b_PUNCHDyna.rdoColumns("PNHuses1x").Value
				b_TMPDyna.rdoColumns("PNHuses2x").Value = b_PUNCHDyna.rdoColumns("PNHuses2x").Value
				b_TMPDyna.rdoColumns("PNHuses3x").Value = b_PUNCHDyna.rdoColumns("PNHuses3x").Value
				b_TMPDyna.rdoColumns("PNHuses4x").Value = b_PUNCHDyna.rdoColumns("PNHuses4x").Value
				b_TMPDyna.rdoColumns("PNHairbswx").Value = b_PUNCHDyna.rdoColumns("PNHairbswx").Value
				b_TMPDyna.rdoColumns("PNHshasbcdx").Value = b_PUNCHDyna.rdoColumns("PNHshasbcdx").Value
				b_TMPDyna.rdoColumns("PNHvipmcdx").Value = b_PUNCHDyna.rdoColumns("PNHvipmcdx").Value
				b_TMPDyna.rdoColumns("PNHsltnmx").Value = b_PUNCHDyna.rdoColumns("PNHsltnmx").Value
				b_TMPDyna.rdoColumns("PNHectlswx").Value = b_PUNCHDyna.rdoColumns("PNHectlswx").Value
				b_TMPDyna.rdoColumns("PNHaxspedx").Value = b_PUNCHDyna.rdoColumns("PNHaxspedx").Value
				b_TMPDyna.rdoColumns("PNHudclmcdx").Value = b_PUNCHDyna.rdoColumns("PNHudclmcdx").Value
				b_TMPDyna.rdoColumns("PNHtbarcdx").Value = b_PUNCHDyna.rdoColumns("PNHtbarcdx").Value
				b_TMPDyna.rdoColumns("PNHtlcmtx").Value = b_PUNCHDyna.rdoColumns("PNHtlcmtx").Value
				' Finds the dies with the same shape and size as the tool, in die-name order; the
				' numeric values are placed unquoted.
				b_sql = "select * from TB_DAIIF where DIFshapex = " & b_PUNCHDyna.rdoColumns("PNHshapex").Value & " and DIFrszx = " & b_PUNCHDyna.rdoColumns("PNHrszx").Value & " order by DIFdnmk"
				b_DAIIFdyna = MasinfDB.OpenResultset(b_sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurReadOnly)
				
				If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
					'No errors
				Else
					ErrArgCnt = 0
					DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
					MakeTB_PUNCH_TMP = False
					b_PUNCHDyna.Close()
					b_TMPDyna.Close()
					Exit Function
				End If
				' With no matching die, the pending row gets an empty die name and class 0 and is
				' written by the pending-row check below.
				If b_DAIIFdyna.EOF Then 
					'No Existing records
					b_TMPDyna.rdoColumns("DIFdnmk").Value = ""
					b_TMPDyna.rdoColumns("DICclax").Value = 0.0
					b_DAIIFdyna.Close()
				Else
					'loop thru DAIIF and DAICT for userdefined default values.
					Do While Not b_DAIIFdyna.EOF
						
						' Quotes in the names are doubled so they stay inside the SQL literals.
						b_sql = "select * from TB_DAICT where DICtnmk ='" & Replace(Trim(b_PUNCHDyna.rdoColumns("PNHtnmk").Value), "'", "''") & "' and DICdnmk = '" & Replace(Trim(b_DAIIFdyna.rdoColumns("DIFdnmk").Value), "'", "''") & "'"
						c_DAICTDyna = MasinfDB.OpenResultset(b_sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
						
						If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
							'No errors
						Else
							ErrArgCnt = 0
							DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
							MakeTB_PUNCH_TMP = False
							b_DAIIFdyna.Close()
							b_PUNCHDyna.Close()
							b_TMPDyna.Close()
							Exit Function
						End If
						' The first die reuses the row started above. After each Update clears the
						' flag, a new row with the same tool columns is started, so a tool with 3
						' dies yields 3 rows numbered n, n+1 and n+2.
						If b_AddedFlag = False Then
							b_TMPDyna.AddNew()
							b_AddedFlag = True
							'Add 1 to record count
							b_RecCnt = b_RecCnt + 1
							b_TMPDyna.rdoColumns("TMPRecNo").Value = b_RecCnt
							b_TMPDyna.rdoColumns("PNHtnmk").Value = b_PUNCHDyna.rdoColumns("PNHtnmk").Value
							b_TMPDyna.rdoColumns("PNHkidx").Value = b_PUNCHDyna.rdoColumns("PNHkidx").Value
							b_TMPDyna.rdoColumns("PNHshapex").Value = b_PUNCHDyna.rdoColumns("PNHshapex").Value
							b_TMPDyna.rdoColumns("PNHrszx").Value = b_PUNCHDyna.rdoColumns("PNHrszx").Value
							b_TMPDyna.rdoColumns("PNHxsgx").Value = b_PUNCHDyna.rdoColumns("PNHxsgx").Value
							b_TMPDyna.rdoColumns("PNHysgx").Value = b_PUNCHDyna.rdoColumns("PNHysgx").Value
							b_TMPDyna.rdoColumns("PNHrsgx").Value = b_PUNCHDyna.rdoColumns("PNHrsgx").Value
							b_TMPDyna.rdoColumns("PNHtlangx").Value = b_PUNCHDyna.rdoColumns("PNHtlangx").Value
							b_TMPDyna.rdoColumns("PNHuses1x").Value = b_PUNCHDyna.rdoColumns("PNHuses1x").Value
							b_TMPDyna.rdoColumns("PNHuses2x").Value = b_PUNCHDyna.rdoColumns("PNHuses2x").Value
							b_TMPDyna.rdoColumns("PNHuses3x").Value = b_PUNCHDyna.rdoColumns("PNHuses3x").Value
							b_TMPDyna.rdoColumns("PNHuses4x").Value = b_PUNCHDyna.rdoColumns("PNHuses4x").Value
							b_TMPDyna.rdoColumns("PNHairbswx").Value = b_PUNCHDyna.rdoColumns("PNHairbswx").Value
							b_TMPDyna.rdoColumns("PNHshasbcdx").Value = b_PUNCHDyna.rdoColumns("PNHshasbcdx").Value
							b_TMPDyna.rdoColumns("PNHvipmcdx").Value = b_PUNCHDyna.rdoColumns("PNHvipmcdx").Value
							b_TMPDyna.rdoColumns("PNHsltnmx").Value = b_PUNCHDyna.rdoColumns("PNHsltnmx").Value
							b_TMPDyna.rdoColumns("PNHectlswx").Value = b_PUNCHDyna.rdoColumns("PNHectlswx").Value
							b_TMPDyna.rdoColumns("PNHaxspedx").Value = b_PUNCHDyna.rdoColumns("PNHaxspedx").Value
							b_TMPDyna.rdoColumns("PNHudclmcdx").Value = b_PUNCHDyna.rdoColumns("PNHudclmcdx").Value
							b_TMPDyna.rdoColumns("PNHtbarcdx").Value = b_PUNCHDyna.rdoColumns("PNHtbarcdx").Value
							b_TMPDyna.rdoColumns("PNHtlcmtx").Value = b_PUNCHDyna.rdoColumns("PNHtlcmtx").Value
						End If
						' With no DAICT row for this die, the row gets the die name with class 0
						' and is written here.
						If c_DAICTDyna.EOF Then 
							' No Existing records
							b_TMPDyna.rdoColumns("DIFdnmk").Value = b_DAIIFdyna.rdoColumns("DIFdnmk").Value
							b_TMPDyna.rdoColumns("DICclax").Value = 0.0
							c_DAICTDyna.Close()
							Err.Clear()
							b_TMPDyna.Update()
							If Err.Number <> 0 Then MakeTB_PUNCH_TMP = False
							b_AddedFlag = False
						Else
							' Keeps the class of the first DAICT row whose trimmed tool name
							' matches; if none matches, class 0 is used.
							b_hassho = False
							'loop thru DAIIF and DAICT for userdefined default values.
							Do While Not c_DAICTDyna.EOF And b_hassho = False
								If Trim(b_PUNCHDyna.rdoColumns("PNHtnmk").Value) = Trim(c_DAICTDyna.rdoColumns("DICtnmk").Value) Then
									b_TMPDyna.rdoColumns("DIFdnmk").Value = b_DAIIFdyna.rdoColumns("DIFdnmk").Value
									b_TMPDyna.rdoColumns("DICclax").Value = c_DAICTDyna.rdoColumns("DICclax").Value
									b_hassho = True
								End If
								c_DAICTDyna.MoveNext()
							Loop 
							If b_hassho = False Then
								b_TMPDyna.rdoColumns("DIFdnmk").Value = b_DAIIFdyna.rdoColumns("DIFdnmk").Value
								b_TMPDyna.rdoColumns("DICclax").Value = 0.0
							End If
							c_DAICTDyna.Close()
							Err.Clear()
							b_TMPDyna.Update()
							If Err.Number <> 0 Then MakeTB_PUNCH_TMP = False
							b_AddedFlag = False
						End If
						' Advances to the next die, so each die gets its own written row.
						b_DAIIFdyna.MoveNext()
					Loop 
					b_DAIIFdyna.Close()
				End If
				' Writes a row that is still pending, because the tool had no dies.
				If b_AddedFlag = True Then
					Err.Clear()
					b_TMPDyna.Update()
					If Err.Number <> 0 Then MakeTB_PUNCH_TMP = False
					b_AddedFlag = False
				End If
			End If
			b_PUNCHDyna.MoveNext()
		Loop 
		b_PUNCHDyna.Close()
		b_DAIIFdyna.Close()
		c_DAICTDyna.Close()
		b_TMPDyna.Close()
		
	End Function
	
	
	''' <summary>
	''' Returns the arc cosine of i_cos_val in radians.
	''' </summary>
	Function MyArcCos(ByRef i_cos_val As Double) As Double
		'**********************************************************************************************
		' User Added Code starts here
		'**********************************************************************************************
		If i_cos_val = 1 Then
			MyArcCos = 0
		ElseIf i_cos_val = -1 Then 
			MyArcCos = PAI
		Else
			' Uses acos(x) = π/2 - atan(x/√(1-x²)), where 2*Atan(1) is π/2; for 0.5, atan(-0.577)
			' = -π/6, and adding π/2 gives π/3.
			MyArcCos = Math.Atan(-i_cos_val / System.Math.Sqrt(-i_cos_val * i_cos_val + 1)) + 2 * System.Math.Atan(1)
		End If
	End Function
	
	
	''' <summary>
	''' Returns the trimmed SPT2dfilenmx of the TB_SPTOL row for the tool name, or "" for a blank
	''' name, no row or a failed query.
	''' </summary>
	Function GetBmpPath(ByRef i_tnmk As String) As String
		Dim b_sql As String
		Dim b_Dysset As RDO.rdoResultset
		Dim b_where As String
		GetBmpPath = ""
		Err.Clear()
		On Error Resume Next
		' A blank name returns "" without querying.
		If Trim(i_tnmk) = "" Then
			GetBmpPath = ""
			Exit Function
		End If
		b_where = " where SPTtnmk = '" & Replace(Trim(i_tnmk), "'", "''") & "'"
		b_sql = "select * from TB_SPTOL " & b_where
		b_Dysset = MasinfDB.OpenResultset(b_sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			'No errors
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			GetBmpPath = ""
			Exit Function
		End If
		If b_Dysset.EOF Then 
			GetBmpPath = ""
		Else
			' Appending a space before trimming lets a null column concatenate as text, so a null
			' yields "".
			GetBmpPath = Trim(b_Dysset.rdoColumns("SPT2dfilenmx").Value & Space(1))
		End If
		
		b_Dysset.Close()
		
	End Function
	
	''' <summary>
	''' Converts "*" wildcards to the SQL LIKE "%" and trims the result, so " A*B* " becomes "A%B%".
	''' </summary>
	Function ReplaceWildCard(ByRef i_tnmk As String) As String
		Dim b_stars As Short
		Dim b_InString As String
		b_InString = Trim(i_tnmk)
		' InStr returns 0 once no "*" remains, which ends the loop; each pass overwrites one star
		' in place.
		b_stars = InStr(1, b_InString, "*")
		Do While b_stars > 0
			Mid(b_InString, b_stars, 1) = "%"
			b_stars = InStr(1, b_InString, "*")
		Loop 
		ReplaceWildCard = Trim(b_InString)
		
	End Function
	
	
	
End Class
