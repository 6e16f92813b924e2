' Renders a binary drawing file into a picture box, and computes where the characters of an index
' record are placed for display. DrawPic reads a header record, counts the fixed-stride records
' after it, then decodes each record by its kind into line, arc or character-stamp coordinates. It
' scales those coordinates with form-level state (PicScale bounds, ObjWidth, ObjHeight,
' PicScaleRatio, SpPara) and passes them to DrawingProc, which draws onto an off-screen bitmap
' that replaces the box's image. GetIndexKIDetail fills an IndexKIInfoType from two database
' tables. SetKIDspParam or SetKIDspParam2 then turns those characters into twip positions and
' sizes, either around a circle by angle or on a fixed grid.
Option Strict Off
Option Explicit On

Imports Crystal
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	'   ͲDT
	
	'    PicScaleRatio
	
	'   ·
	
	Public Sub DrawPic(ByRef i_pic As System.Windows.Forms.PictureBox, ByRef i_file_name As String, ByRef i_fcolor As Integer, ByRef i_bcolor As Integer)
		' Holds the number of records counted after the header in the first pass, which later sets
		' how many records the second pass draws.
		Dim i_count As Integer
		Dim r_onerow As FirstDataRecType
		Dim rd_datarec As Over2ThDataRecType
		Dim i_rowidx As Short
		Dim DataRecSize As Integer
		Dim DataRecByteArray() As Byte
		Dim lwk_sx As Integer
		Dim lwk_sy As Integer
		Dim myPicSizeW As Integer
		Dim myPicSizeH As Integer
		Dim P_char As Char
		
		
		' ع½pĎɳvH
		Dim fDrawRect As System.Drawing.Rectangle = i_pic.DisplayRectangle
		' This temporary Graphics only gives the bitmap the control's resolution and is disposed
		' right away, because all drawing goes through fPicGraphics.
		Dim fPicGraphicsSrc As Graphics = i_pic.CreateGraphics()
		' Everything is drawn off-screen on this bitmap and assigned to the picture box once at
		' the end, so the visible image changes in a single step.
		Dim fPicture As System.Drawing.Image = New System.Drawing.Bitmap(fDrawRect.Width, i_pic.DisplayRectangle.Height, fPicGraphicsSrc)
		fPicGraphicsSrc.Dispose()
		Dim fPicGraphics As Graphics = Graphics.FromImage(fPicture)
		Dim fOldImage As System.Drawing.Image
		
		i_pic.Controls.Clear() ' ޽RHg[Nw
		
		' Dir returns an empty string when no file matches; the new bitmap is then discarded and
		' the box keeps its current image.
		If VB.Trim(Dir(i_file_name)) = "" Then
			i_pic.Controls.Clear() ' RHg[Nw
			fPicGraphics.Dispose()
			fPicture.Dispose()
		Else
			i_count = 0
			' The fixed file number 1 must be free when DrawPic runs; it is closed after the
			' counting pass and again at the end.
			FileOpen(1, i_file_name, OpenMode.Binary)
			FileGet(1, r_onerow, 1)
			' The first data record starts at byte 129 and each following record starts 64 bytes
			' later, so the third record is read at 129 + 64 * 2 = 257.
			DataRecSize = 129
			Do Until EOF(1)
				Try
					
					FileGet(1, rd_datarec, DataRecSize)
					' A read counts toward i_count only when it leaves the file short of its end.
					If Not (EOF(1)) Then
						i_count = i_count + 1
					End If
					DataRecSize = DataRecSize + 64
				Catch Ex As System.IO.EndOfStreamException
					
				End Try
			Loop 
			FileClose(1)
			
			FileOpen(1, i_file_name, OpenMode.Binary)
			' An EndOfStreamException ends the drawing early but keeps the shapes already drawn;
			' DrawCenterPoint still runs afterward.
			Try
				FileGet(1, r_onerow, 1)
				
				' Only the local header copy changes; for example, i_count 10 and ItaEqpCnt 3 give
				' KanaEqpCnt 7, and the loop below reads seven records.
				r_onerow.KanaEqpCnt = CShort(i_count - r_onerow.ItaEqpCnt)
				' The value passed is column 2 of the selected PNHGrid row; ObjWidth and ObjHeight
				' below are derived from the PicScale bounds after this call.
				Call SetDrawScaleSize(VB.Trim(PNHGrid.get_TextMatrix(SelectRowPNH, 2)))
				
				ObjWidth = System.Math.Abs(PicScaleMaxX - PicScaleMinX)
				ObjHeight = System.Math.Abs(PicScaleMaxY - PicScaleMinY)
				' A zero extent borrows the other one; when both are zero, control jumps to
				' EventExitSub, which still installs the blank bitmap with no shapes.
				If ObjWidth = 0 Or ObjHeight = 0 Then
					If ObjWidth = 0 Then
						ObjWidth = ObjHeight
					Else
						ObjHeight = ObjWidth
					End If
					If ObjWidth = 0 And ObjHeight = 0 Then 'NA
						GoTo EventExitSub
					End If
				End If
				' Squares the extent to its larger side, so a 40 by 100 extent becomes 100 by 100.
				If ObjWidth < ObjHeight Then ' Ώۂ̈̈
					ObjWidth = ObjHeight
				Else
					ObjHeight = ObjWidth
				End If
				' Stretches the longer axis to the box's aspect ratio; a 100 by 100 extent in a
				' 400 by 200 box gives ObjWidth = 100 * 400 / 200 = 200.
				If (i_pic.Width > i_pic.Height) Then ' w[ɋ
					ObjWidth = ObjHeight * i_pic.Width / i_pic.Height
				Else
					ObjHeight = ObjWidth * i_pic.Height / i_pic.Width
				End If
				PicMarginWidth = ObjWidth - 20 ' {̗]
				PicMarginHeight = ObjHeight - 20
				' Following that example, min(400, 200) / min(200, 100) = 2, so each decoded
				' coordinate is multiplied by SpPara and then by 2.
				PicScaleRatio = System.Math.Min(i_pic.Width, i_pic.Height) / System.Math.Min(ObjWidth, ObjHeight)
				lwk_sx = PicScaleMinX - PicMarginWidth
				lwk_sy = PicScaleMinY - PicMarginHeight
				myPicSizeW = ObjWidth + (PicMarginWidth * 2)
				myPicSizeH = ObjHeight + (PicMarginHeight * 2)
				
				i_pic.BackColor = System.Drawing.ColorTranslator.FromOle(i_bcolor)
				
				DataRecSize = 129
				ReDim DataRecByteArray(8)
				' Reads records from byte 129 in 64-byte steps; a record of an unlisted kind draws
				' nothing but still advances the position.
				For i_rowidx = 1 To r_onerow.KanaEqpCnt
					Call FileGet(1, rd_datarec, DataRecSize)
					With rd_datarec
						' Kind 1 holds four doubles at offsets 4, 12, 20 and 28. Kinds 2 and 3
						' hold six doubles from offset 4 to 44 and differ only in the code passed
						' to DrawingProc. Kind 4 holds a character byte at offset 2 and two
						' doubles at offsets 3 and 11.
						Select Case .Kind
							Case 1
								' Each value is copied into the scratch array and converted by
								' BitConverter in the machine's byte order.
								Array.Copy(.Contents.DataRec, 4, DataRecByteArray, 0, 8)
								DataRecLine.Sx = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 12, DataRecByteArray, 0, 8)
								DataRecLine.Sy = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 20, DataRecByteArray, 0, 8)
								DataRecLine.Ex = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 28, DataRecByteArray, 0, 8)
								DataRecLine.Ey = BitConverter.ToDouble(.Contents.DataRec, 28) * SpPara * PicScaleRatio
								
								Call DrawingProc(i_pic, fPicGraphics, 1, i_fcolor, DataRecLine.Sx, DataRecLine.Sy, DataRecLine.Ex, DataRecLine.Ey)
							Case 2
								Array.Copy(.Contents.DataRec, 4, DataRecByteArray, 0, 8)
								DataRecCircle.Sx = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 12, DataRecByteArray, 0, 8)
								DataRecCircle.Sy = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 20, DataRecByteArray, 0, 8)
								DataRecCircle.Cx = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 28, DataRecByteArray, 0, 8)
								DataRecCircle.Cy = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 36, DataRecByteArray, 0, 8)
								DataRecCircle.Ex = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 44, DataRecByteArray, 0, 8)
								DataRecCircle.Ey = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Call DrawingProc(i_pic, fPicGraphics, 2, i_fcolor, DataRecCircle.Sx, DataRecCircle.Sy, DataRecCircle.Ex, DataRecCircle.Ey, DataRecCircle.Cx, DataRecCircle.Cy)
							Case 3
								Array.Copy(.Contents.DataRec, 4, DataRecByteArray, 0, 8)
								DataRecCircle.Sx = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 12, DataRecByteArray, 0, 8)
								DataRecCircle.Sy = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 20, DataRecByteArray, 0, 8)
								DataRecCircle.Cx = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 28, DataRecByteArray, 0, 8)
								DataRecCircle.Cy = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 36, DataRecByteArray, 0, 8)
								DataRecCircle.Ex = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 44, DataRecByteArray, 0, 8)
								DataRecCircle.Ey = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Call DrawingProc(i_pic, fPicGraphics, 3, i_fcolor, DataRecCircle.Sx, DataRecCircle.Sy, DataRecCircle.Ex, DataRecCircle.Ey, DataRecCircle.Cx, DataRecCircle.Cy)
							Case 4
								' Convert.ToChar maps the byte to the character with the same code
								' (0 to 255).
								P_char = Convert.ToChar(.Contents.DataRec(2))
								Array.Copy(.Contents.DataRec, 3, DataRecByteArray, 0, 8)
								' In this layout the Y value is stored before the X value.
								DataRecStamp.Sy = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Array.Copy(.Contents.DataRec, 11, DataRecByteArray, 0, 8)
								DataRecStamp.Sx = BitConverter.ToDouble(DataRecByteArray, 0) * SpPara * PicScaleRatio
								
								Call DrawingProc(i_pic, fPicGraphics, 4, i_fcolor, DataRecStamp.Sx, DataRecStamp.Sy, P_char)
						End Select
					End With
					' Advances to the next record whatever its kind.
					DataRecSize = DataRecSize + 64
				Next 
			Catch Ex As System.IO.EndOfStreamException
			End Try
			
			'S1_20030218 PNH悸A\ƒ_\ΔB
			Call DrawCenterPoint(fPicGraphics)
			'Nλ
			FileClose(1)
' Reached on the normal path and by GoTo from the zero-extent check; both paths close the file,
' dispose the drawing surface and install the new bitmap.
EventExitSub: 
			FileClose(1)
			fPicGraphics.Dispose()
			' The old image is disposed only after the new one is assigned, so the box never holds
			' a disposed image.
			fOldImage = i_pic.Image
			i_pic.Image = fPicture
			If Not fOldImage Is Nothing Then fOldImage.Dispose()
		End If
	End Sub
	
	'*****************************************************************************************
	' [Name]
	'       GetIndexKIDetail
	'
	' [Parameters]
	'       I/O i_tnmk As String            : in/o mR[h
	'           I_KIInfo As IndexKIInfoType : in/o w\
	' [Returns]
	'       True:^ False:
	' [Function]
	'       Ͳ̃sNadata\.
	' [Calling]
	'       SetKIDspParam
	'*****************************************************************************************
	Private Function GetIndexKIDetail(ByRef i_tnmk As String, ByRef o_KIInfo As IndexKIInfoType) As Boolean
		
		
		Dim i_idx As Short
		
		Dim mytChars As RDO.rdoResultset
		Dim mytIchstr As RDO.rdoResultset
		
		Dim myWork As String
		
		' With Resume Next, runtime errors do not stop the function; each query is judged by the
		' first rdoErrors entry instead.
		Err.Clear()
		On Error Resume Next
		
		' Defaults to True; it becomes False when a query fails (after message 32000 is shown) or
		' when no TB_IDXST row exists.
		GetIndexKIDetail = True
		
		'ǂݍ݉\tO=VOrɂ߂ɕҏWur[h
		myWork = "select * from TB_IDXST(nolock) where IDSinmk = '" & VB.Replace(VB.Trim(i_tnmk), "'", "''") & "'"
		mytChars = MasinfDB.OpenResultset(myWork, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then 'Sd[^SP
			
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			GetIndexKIDetail = False
			Exit Function
		End If
		' No header row: returns False and leaves o_KIInfo unchanged.
		If mytChars.EOF = True Then
			mytChars.Close()
			GetIndexKIDetail = False
			Exit Function
		End If
		
		o_KIInfo.CharsCnt = mytChars.rdoColumns("IDStnbx").Value
		' ReDim to CharsCnt gives indices 0 to CharsCnt; the code below fills from 1.
		ReDim o_KIInfo.Chars(o_KIInfo.CharsCnt)
		
		o_KIInfo.CharWidth = mytChars.rdoColumns("IDSszxx").Value
		o_KIInfo.CharHeight = mytChars.rdoColumns("IDSszyx").Value
		mytChars.Close()
		
		' Rows are ordered by ISTlnok, so Chars(1) gets the row with the lowest value.
		myWork = "select * from TB_ISTIF(nolock) where ISTinmk = '" & VB.Replace(VB.Trim(i_tnmk), "'", "''") & "' order by ISTlnok ASC"
		mytIchstr = MasinfDB.OpenResultset(myWork, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then 'Sd[^SP
			
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			GetIndexKIDetail = False
			Exit Function
		End If
		mytIchstr.MoveFirst()
		i_idx = 0
		Do While mytIchstr.EOF = False
			i_idx = i_idx + 1
			o_KIInfo.Chars(i_idx).Word = mytIchstr.rdoColumns("ISTchax").Value
			' The offset is read through MyVal, made non-negative and stored as Short.
			o_KIInfo.Chars(i_idx).rad = CShort(System.Math.Abs(MyVal(mytIchstr.rdoColumns("ISTotyx").Value)))
			o_KIInfo.Chars(i_idx).Ang = mytIchstr.rdoColumns("ISTrszx").Value
			
			mytIchstr.MoveNext()
		Loop 
		mytIchstr.Close()
	End Function
	
	'*****************************************************************************************
	' [Name]
	'       SetKIDspParam
	'
	' [Parameters]
	'       I_KIInfo As IndexKIInfoType : in/o w\
	'       I/O Pic as Image: R`eBO[vg
	' [Returns]
	'
	' [Function]
	'       wc̕\ݒ
	' [Calling]
	'
	'*****************************************************************************************
	Private Sub SetKIDspParam(ByRef io_KIInfo As IndexKIInfoType, ByRef pic As System.Windows.Forms.PictureBox)
		
		Dim i_idx As Short
		Dim MyMidX As Short
		Dim MyMidY As Short
		Dim MyRad As Short
		Dim MaxRad As Short
		
		' All sizes are in twips taken from the client area. At 15 twips per pixel, a 300 by 200
		' client gives MyMidX 2250, MyMidY 1500 and MyRad 1500, which is half the shorter side.
		MyMidX = VB6.PixelsToTwipsX(pic.ClientRectangle.Width) / 2
		MyMidY = VB6.PixelsToTwipsY(pic.ClientRectangle.Height) / 2
		If VB6.PixelsToTwipsX(pic.ClientRectangle.Width) > VB6.PixelsToTwipsY(pic.ClientRectangle.Height) Then
			MyRad = VB6.PixelsToTwipsY(pic.ClientRectangle.Height) / 2
		Else
			MyRad = VB6.PixelsToTwipsX(pic.ClientRectangle.Width) / 2
		End If
		MaxRad = 0
		' MaxRad is found only for 10 or 24 characters, the only counts that divide by it below.
		If io_KIInfo.CharsCnt = 10 Or io_KIInfo.CharsCnt = 24 Then '(Sɋ(169).(Sɋ(171
			For i_idx = 1 To io_KIInfo.CharsCnt
				If MaxRad < io_KIInfo.Chars(i_idx).rad Then 'ő剺a܂Ă
					MaxRad = io_KIInfo.Chars(i_idx).rad
				End If
			Next 
		End If
		' All characters use magenta (RGB 255, 0, 255).
		io_KIInfo.CharColor = VB.RGB(255, 0, 255)
		For i_idx = 1 To io_KIInfo.CharsCnt
			io_KIInfo.Chars(i_idx).dspAng = 0 ' p͂ۏɐ`
			' A single character is centred, MyRad tall and half that wide, with weight 700.
			If io_KIInfo.CharsCnt = 1 Then
				io_KIInfo.Chars(i_idx).dspRad = 0
				io_KIInfo.Chars(i_idx).dspHeight = MyRad
				io_KIInfo.Chars(i_idx).dspWidth = MyRad / 2
				io_KIInfo.Chars(i_idx).dspWeight = 700
				io_KIInfo.Chars(i_idx).dspX = MyMidX - io_KIInfo.Chars(i_idx).dspWidth / 2
				io_KIInfo.Chars(i_idx).dspY = MyMidY - io_KIInfo.Chars(i_idx).dspHeight / 2
			ElseIf io_KIInfo.CharsCnt = 10 Then
				' Scales each radius so the largest reaches MyRad; rad 50 with MaxRad 100 and
				' MyRad 1500 gives 750.
				io_KIInfo.Chars(i_idx).dspRad = io_KIInfo.Chars(i_idx).rad * MyRad / MaxRad
				io_KIInfo.Chars(i_idx).dspHeight = io_KIInfo.CharHeight * MyRad / MaxRad ' SĂ̒1.3|ŃT`
				io_KIInfo.Chars(i_idx).dspWidth = io_KIInfo.Chars(i_idx).dspHeight * io_KIInfo.CharWidth / io_KIInfo.CharHeight
				io_KIInfo.Chars(i_idx).dspWeight = 500
				' Pulls the character inward by half its height, so a character on the largest
				' radius keeps its centre inside the circle.
				io_KIInfo.Chars(i_idx).dspRad = io_KIInfo.Chars(i_idx).dspRad - io_KIInfo.Chars(i_idx).dspHeight / 2 'ʒu𒆐S߂ɏ
				' Degrees are converted to radians; 0 degrees points up and angles grow clockwise,
				' because X uses +Sin and Y uses -Cos with screen Y pointing down. Ang 90 puts the
				' character right of centre at height MyMidY.
				io_KIInfo.Chars(i_idx).dspX = MyMidX + io_KIInfo.Chars(i_idx).dspRad * System.Math.Sin(io_KIInfo.Chars(i_idx).Ang / 360 * 2 * PAI) - io_KIInfo.Chars(i_idx).dspWidth / 2
				io_KIInfo.Chars(i_idx).dspY = MyMidY - io_KIInfo.Chars(i_idx).dspRad * System.Math.Cos(io_KIInfo.Chars(i_idx).Ang / 360 * 2 * PAI) - io_KIInfo.Chars(i_idx).dspHeight / 2
			ElseIf io_KIInfo.CharsCnt = 24 Then
				io_KIInfo.Chars(i_idx).dspRad = io_KIInfo.Chars(i_idx).rad * MyRad / MaxRad
				io_KIInfo.Chars(i_idx).dspHeight = io_KIInfo.CharHeight * MyRad / MaxRad ' SĂ̒1.3|ŃT`
				io_KIInfo.Chars(i_idx).dspWidth = io_KIInfo.Chars(i_idx).dspHeight * io_KIInfo.CharWidth / io_KIInfo.CharHeight
				' The 24-character layout matches the 10-character one except for the lighter
				' weight of 400.
				io_KIInfo.Chars(i_idx).dspWeight = 400
				io_KIInfo.Chars(i_idx).dspRad = io_KIInfo.Chars(i_idx).dspRad - io_KIInfo.Chars(i_idx).dspHeight / 2 'ʒu𒆐S߂ɏ
				io_KIInfo.Chars(i_idx).dspX = MyMidX + io_KIInfo.Chars(i_idx).dspRad * System.Math.Sin(io_KIInfo.Chars(i_idx).Ang / 360 * 2 * PAI) - io_KIInfo.Chars(i_idx).dspWidth / 2
				io_KIInfo.Chars(i_idx).dspY = MyMidY - io_KIInfo.Chars(i_idx).dspRad * System.Math.Cos(io_KIInfo.Chars(i_idx).Ang / 360 * 2 * PAI) - io_KIInfo.Chars(i_idx).dspHeight / 2
			End If
		Next 
	End Sub
	
	'*****************************************************************************************
	' [Name]
	'       SetKIDspParam2
	'
	' [Parameters]
	'       I_KIInfo As IndexKIInfoType : in/o w\
	'       I/O Pic as Image: R`eBO[vg
	' [Returns]
	'
	' [Function]
	'       wc̕\ݒ
	' [Calling]
	'
	'*****************************************************************************************
	Private Sub SetKIDspParam2(ByRef io_KIInfo As IndexKIInfoType, ByRef pic As System.Windows.Forms.PictureBox)
		
		Dim i_idx As Short
		Dim MyMidX As Short
		Dim MyMidY As Short
		Dim MyWid As Short
		Dim MyBorderWid As Short
		Dim MyHeight As Short
		Dim MyBorderHeight As Short
		Dim MyRad As Short
		
		MyMidX = VB6.PixelsToTwipsX(pic.ClientRectangle.Width) / 2
		MyMidY = VB6.PixelsToTwipsY(pic.ClientRectangle.Height) / 2
		MyWid = VB6.PixelsToTwipsX(pic.ClientRectangle.Width)
		MyHeight = VB6.PixelsToTwipsY(pic.ClientRectangle.Height)
		' The grid occupies a centred border box three quarters of the client width and height.
		MyBorderWid = MyWid * 3 / 4
		MyBorderHeight = MyHeight * 3 / 4
		If VB6.PixelsToTwipsX(pic.ClientRectangle.Width) > VB6.PixelsToTwipsY(pic.ClientRectangle.Height) Then
			MyRad = VB6.PixelsToTwipsY(pic.ClientRectangle.Height) / 2
		Else
			MyRad = VB6.PixelsToTwipsX(pic.ClientRectangle.Width) / 2
		End If
		io_KIInfo.CharColor = VB.RGB(255, 0, 255)
		For i_idx = 1 To io_KIInfo.CharsCnt
			io_KIInfo.Chars(i_idx).dspAng = 0 ' p͂ۏɐ`
			' A single character is laid out exactly as in SetKIDspParam.
			If io_KIInfo.CharsCnt = 1 Then
				io_KIInfo.Chars(i_idx).dspRad = 0
				io_KIInfo.Chars(i_idx).dspHeight = MyRad
				io_KIInfo.Chars(i_idx).dspWidth = MyRad / 2
				io_KIInfo.Chars(i_idx).dspWeight = 700
				io_KIInfo.Chars(i_idx).dspX = MyMidX - io_KIInfo.Chars(i_idx).dspWidth / 2
				io_KIInfo.Chars(i_idx).dspY = MyMidY - io_KIInfo.Chars(i_idx).dspHeight / 2
			ElseIf io_KIInfo.CharsCnt = 10 Then
				' Ten characters form 5 columns by 2 rows, so character 7 goes to column (7 - 1)
				' Mod 5 = 1 of the second row.
				io_KIInfo.Chars(i_idx).dspRad = 0
				io_KIInfo.Chars(i_idx).dspHeight = MyBorderHeight / 2
				io_KIInfo.Chars(i_idx).dspWidth = MyBorderWid / 5
				io_KIInfo.Chars(i_idx).dspWeight = 500
				io_KIInfo.Chars(i_idx).dspX = ((MyWid - MyBorderWid) / 2) + (io_KIInfo.Chars(i_idx).dspWidth * ((i_idx - 1) Mod 5))
				If i_idx <= 5 Then
					io_KIInfo.Chars(i_idx).dspY = (MyHeight - MyBorderHeight) / 2
				Else
					io_KIInfo.Chars(i_idx).dspY = ((MyHeight - MyBorderHeight) / 2) + io_KIInfo.Chars(i_idx).dspHeight
				End If
				' Narrowing to 3/5 of the cell happens after dspX is set, so each glyph keeps the
				' cell's left edge and leaves a gap on its right.
				io_KIInfo.Chars(i_idx).dspWidth = io_KIInfo.Chars(i_idx).dspWidth * 3 / 5
			ElseIf io_KIInfo.CharsCnt = 24 Then
				' Twenty-four characters form 6 columns by 4 rows; the row is chosen by blocks of
				' six indices.
				io_KIInfo.Chars(i_idx).dspRad = 0
				io_KIInfo.Chars(i_idx).dspHeight = MyBorderHeight / 4
				io_KIInfo.Chars(i_idx).dspWidth = MyBorderWid / 6
				io_KIInfo.Chars(i_idx).dspWeight = 500
				io_KIInfo.Chars(i_idx).dspX = ((MyWid - MyBorderWid) / 2) + io_KIInfo.Chars(i_idx).dspWidth * ((i_idx - 1) Mod 6)
				If i_idx <= 6 Then
					io_KIInfo.Chars(i_idx).dspY = (MyHeight - MyBorderHeight) / 2
				ElseIf i_idx <= 12 Then
					io_KIInfo.Chars(i_idx).dspY = ((MyHeight - MyBorderHeight) / 2) + io_KIInfo.Chars(i_idx).dspHeight
				ElseIf i_idx <= 18 Then
					io_KIInfo.Chars(i_idx).dspY = ((MyHeight - MyBorderHeight) / 2) + io_KIInfo.Chars(i_idx).dspHeight * 2
				Else
					io_KIInfo.Chars(i_idx).dspY = ((MyHeight - MyBorderHeight) / 2) + io_KIInfo.Chars(i_idx).dspHeight * 3
				End If
				' Halving the width after placement leaves half of each cell empty to the right of
				' the glyph.
				io_KIInfo.Chars(i_idx).dspWidth = io_KIInfo.Chars(i_idx).dspWidth * 1 / 2
			End If
		Next 
	End Sub
End Class
