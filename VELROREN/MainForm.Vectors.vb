Option Strict Off
Option Explicit On
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

#Region "Declaration"
	Private Const EPS As Double = 0.001
#End Region

	''' <summary>
	''' Turns an offset from the picture centre into form coordinates, e.g. Location.X 10, Width 200
	''' and offset -5 give 105.
	''' </summary>
	Public Sub AlignCenterOfPicAreaX(ByRef io_x As Double)
		io_x = ShapeImg.Location.X + ShapeImg.Size.Width / 2 + io_x
	End Sub
	
	Public Sub AlignCenterOfPicAreaY(ByRef io_y As Double)
		io_y = ShapeImg.Location.Y + ShapeImg.Size.Height / 2 + io_y
	End Sub
	
	Public Sub DrawCenterPoint(ByRef graphic As System.Drawing.Graphics)
		Dim y1 As Integer
		Dim x1 As Integer
		Dim y2 As Integer
		Dim x2 As Integer
		
		Dim len As Integer
		' Both half-lengths end up as the larger of 5% of the X and Y scale ranges, e.g. ranges
		' 400 and 100 give 20 for both.
		len = CInt(Abs(PicScaleMaxX - PicScaleMinX) * 0.05)
		Dim len2 As Integer
		len2 = CInt(Abs(PicScaleMaxY - PicScaleMinY) * 0.05)
		If len > len2 Then
			len2 = len
		End If
		If len2 > len Then
			len = len2
		End If
		
		x1 = -len
		x2 = len
		y1 = 0
		y2 = 0
		AlignCenterOfPicAreaX(x1)
		AlignCenterOfPicAreaX(x2)
		AlignCenterOfPicAreaY(y1)
		AlignCenterOfPicAreaY(y2)
		
		' The cross that is drawn has fixed arms of 5 pixels on each side of the picture centre.
		x1 = ShapeImg.Location.X + ShapeImg.Width / 2 - 5
		x2 = ShapeImg.Location.X + ShapeImg.Width / 2 + 5
		y1 = ShapeImg.Location.Y + ShapeImg.Height / 2
		y2 = ShapeImg.Location.Y + ShapeImg.Height / 2

		graphic.DrawLine(System.Drawing.Pens.Yellow, x1, y1, x2, y2)

		x1 = 0
		x2 = 0
		y1 = -len2
		y2 = len2
		AlignCenterOfPicAreaX(x1)
		AlignCenterOfPicAreaX(x2)
		AlignCenterOfPicAreaY(y1)
		AlignCenterOfPicAreaY(y2)
		
		x1 = ShapeImg.Location.X + ShapeImg.Width / 2
		x2 = ShapeImg.Location.X + ShapeImg.Width / 2
		y1 = ShapeImg.Location.Y + ShapeImg.Height / 2 - 5
		y2 = ShapeImg.Location.Y + ShapeImg.Height / 2 + 5

		graphic.DrawLine(System.Drawing.Pens.Yellow, x1, y1, x2, y2)
		
	End Sub
	'>-----------------------------------------------------------------------------<
	'> SUB PROGRAM    GLVGET
	'> DESCRIPTION    GET VECTOR G(DEL) BETWEEN P1 AND P2
	'> INPUT          N            -- THE SIZE OF VECTOR
	'>                P1(I)        -- POINT #1
	'>                P2(I)        -- POINT #2
	'> OUTPUT         V(I)         -- VECTOR
	'>-----------------------------------------------------------------------------<
	Public Sub glvget(ByRef n As Short, ByRef P1() As Double, ByRef P2() As Double, ByRef v() As Double)
		Dim i As Short
		
		' P1, P2 and v must each hold at least n elements; only the first n are used.
		For i = 0 To n - 1
			v(i) = P2(i) - P1(i)
		Next i
		
	End Sub
	
	''' <summary>
	''' Kind 1 draws a line from (x1,y1) to (x2,y2). Kind 2 draws a circle round (cx,cy) through
	''' (x1,y1). Kind 3 draws an arc round (cx,cy) anticlockwise from (x1,y1) to (x2,y2). Kind 4
	''' draws the text in i_x2 at (x1,y1). Any other kind draws nothing.
	''' </summary>
	Public Sub DrawingProc(ByRef i_pic As System.Windows.Forms.PictureBox, ByRef graphic As System.Drawing.Graphics, ByRef i_kind As Short, ByRef i_color As Integer, Optional ByRef i_x1 As Object = Nothing, Optional ByRef i_y1 As Object = Nothing, Optional ByRef i_x2 As Object = Nothing, Optional ByRef i_y2 As Object = Nothing, Optional ByRef i_cx As Object = Nothing, Optional ByRef i_cy As Object = Nothing)
		Dim msx1, msy1, msx2, msy2 As Single
		Dim x1, y1 As Single
		Dim cx, cy As Single
		Dim radius As Single
		Dim r1, r2 As Single
		Dim angle1, angle2 As Single
		Dim r As Single
		
		Dim pencolor As New System.Drawing.Pen(System.Drawing.ColorTranslator.FromOle(i_color))
		
		' Values under EPS in magnitude are snapped to exactly 0 before any use.
		If Abs(i_x1) < EPS Then
			i_x1 = 0
		End If
		If Abs(i_y1) < EPS Then
			i_y1 = 0
		End If
		If i_kind <> 4 AndAlso Abs(i_x2) < EPS Then
			i_x2 = 0
		End If
		If Abs(i_y2) < EPS Then
			i_y2 = 0
		End If
		
		msx1 = CSng(i_x1)
		' Flips Y within the scale range so larger model Y is higher on screen, e.g. MinY 0, MaxY
		' 100 and y 30 give 70.
		msy1 = CSng(PicScaleMaxY - i_y1 + PicScaleMinY)
		AlignCenterOfPicAreaX(msx1)
		AlignCenterOfPicAreaY(msy1)
		
		If i_kind = 1 Then
			' Line
			graphic.PageUnit = Drawing.GraphicsUnit.Pixel
			msx2 = CSng(i_x2)
			msy2 = CSng(PicScaleMaxY - i_y2 + PicScaleMinY)
			AlignCenterOfPicAreaX(msx2)
			AlignCenterOfPicAreaY(msy2)
			graphic.DrawLine(pencolor, msx1, msy1, msx2, msy2)
		ElseIf i_kind = 2 Then
			' Circle
			graphic.PageUnit = Drawing.GraphicsUnit.Pixel
			msx2 = CSng(i_x2)
			msy2 = CSng(PicScaleMaxY - i_y2 + PicScaleMinY)
			cx = CSng(i_cx)
			cy = CSng(PicScaleMaxY - i_cy + PicScaleMinY)
			AlignCenterOfPicAreaX(msx2)
			AlignCenterOfPicAreaY(msy2)
			AlignCenterOfPicAreaX(cx)
			AlignCenterOfPicAreaY(cy)
			' The radius is taken from the first point only, so for arcs the end point sets only
			' the end angle.
			radius = CSng(Sqrt((msx1 - cx) ^ 2 + (msy1 - cy) ^ 2))
			Dim rect As New Drawing.Rectangle
			rect.X = CInt(CSng(cx - radius))
			rect.Y = CInt(CSng(cy - radius))
			rect.Width = CInt(CSng(radius * 2))
			rect.Height = CInt(CSng(radius * 2))
			' GDI+ rejects a zero-sized arc rectangle, so a point-sized shape is widened to 1
			' pixel.
			If rect.Width = 0 Then rect.Width = 1
			If rect.Height = 0 Then rect.Height = 1
			graphic.DrawArc(pencolor, rect, 0, 360)
		ElseIf i_kind = 3 Then
			' Arc
			graphic.PageUnit = Drawing.GraphicsUnit.Pixel
			If Abs(i_cx) < EPS Then
				i_cx = 0
			End If
			If Abs(i_cy) < EPS Then
				i_cy = 0
			End If
			msx2 = CSng(i_x2)
			msy2 = CSng(PicScaleMaxY - i_y2 + PicScaleMinY)
			cx = CSng(i_cx)
			cy = CSng(PicScaleMaxY - i_cy + PicScaleMinY)
			AlignCenterOfPicAreaX(msx2)
			AlignCenterOfPicAreaY(msy2)
			AlignCenterOfPicAreaX(cx)
			AlignCenterOfPicAreaY(cy)
			' Angles are measured in model coordinates, before the Y flip, anticlockwise from +X
			' in radians.
			r1 = CalcRadByStEdPos(CDbl(i_cx), CDbl(i_cy), CDbl(i_x1), CDbl(i_y1))
			r2 = CalcRadByStEdPos(CDbl(i_cx), CDbl(i_cy), CDbl(i_x2), CDbl(i_y2))
			radius = CSng(Sqrt((msx1 - cx) ^ 2 + (msy1 - cy) ^ 2))
			If Abs(i_cy) > Abs(PicScaleMaxY - PicScaleMinY) Then
				x1 = CSng(Abs(PicScaleMaxX - PicScaleMinX) / (Abs(PicScaleMaxX - PicScaleMinX) * 2))
				y1 = CSng(i_cy / (Abs(PicScaleMaxY - PicScaleMinY) * 1.95))
			Else
				x1 = 0
				y1 = 0
			End If
			angle1 = CSng(r1 / (2 * PAI) * 360)
			angle2 = CSng(r2 / (2 * PAI) * 360)
			' The anticlockwise sweep from start to end is wrapped into 0 to 360, e.g. start 90
			' and end 0 give 270.
			r = angle2 - angle1
			If r < 0 Then
				r = r + 360
			End If
			
			Dim rect As New Drawing.Rectangle
			rect.X = CInt(CSng(cx - radius))
			rect.Y = CInt(CSng(cy - radius))
			rect.Width = CInt(CSng(radius * 2))
			rect.Height = CInt(CSng(radius * 2))
			If rect.Width = 0 Then rect.Width = 1
			If rect.Height = 0 Then rect.Height = 1
			' Screen Y points down, so GDI+ angles run clockwise; a start of 360 - angle1 with a
			' negative sweep traces the arc anticlockwise on screen.
			graphic.DrawArc(pencolor, rect, 360 - angle1, -r)
		ElseIf i_kind = 4 Then
			' Text
			Dim brush As New Drawing.SolidBrush(System.Drawing.ColorTranslator.FromOle(i_color))

			graphic.DrawString(Trim(CStr(i_x2)), Me.Font, brush, msx1, msy1)
			brush.Dispose()
		End If
		pencolor.Dispose()
	End Sub
	'>-----------------------------------------------------------------------------<
	'> FUNCTION       CalcRadByStEdPos
	'> DESCRIPTION    計算ArcShape的起點和終點的角度
	'> INPUT          Start x position 
	'>                Start y position 
	'>                End x position
	'>                End y position
	'> OUTPUT         Angle of Rotation 
	'>-----------------------------------------------------------------------------<
	Public Function CalcRadByStEdPos(ByRef vStX As Double, ByRef vStY As Double, ByRef vEdX As Double, ByRef vEdY As Double) As Double
		Dim lvAngX As Double
		Dim lvAngY As Double
		Dim dv1(1) As Double
		Dim dv2(1) As Double
		Dim ret_Renamed As Double
		Dim ir As Short
		Dim gv1(1) As Double
		Dim gv2(1) As Double
		
		dv1(0) = vStX
		dv1(1) = vStY
		dv2(0) = vEdX
		dv2(1) = vEdY
		glvget(2, dv1, dv2, gv1)
		
		' If the point lies within EPS of the centre, gv2 stays zero, glkvvd fails and the result
		' is 0.
		ir = gluvec(2, gv1, gv2)
		gv1(0) = 1
		gv1(1) = 0
		
		ir = glkvvd(1, gv1, gv2, ret_Renamed)
		
		lvAngX = ret_Renamed * 180 / PAI
		lvAngY = ret_Renamed
		
		CalcRadByStEdPos = lvAngY

	End Function
	'>-----------------------------------------------------------------------------<
	'> FUNCTION       GLKVVD
	'> DESCRIPTION    GET ROTATION ANGLE FROM V1 TO V2 CLOSEST
	'> INPUT          IROT(IR)    -- DIRECTION OF ROTATION
	'>                V1(IN)      -- VECTOR 1
	'>                V2(IN)      -- VECTOR 2
	'>                RANG(A)     -- ROTATION ANGLE (BETWEEN 0 AND PAI)
	'> EXIT STATUS   TRUE(OK); FALSE(ERROR)
	'>-----------------------------------------------------------------------------<
	Public Function glkvvd(ByRef irot As Short, ByRef v1() As Double, ByRef v2() As Double, ByRef rang As Double) As Boolean
		Dim dv1(2) As Double
		Dim dv2(2) As Double
		Dim ir As Short
		Dim vg As Double
		Dim vn As Double
		
		ir = gluvec(2, v1, dv1)
		' True stored in a Short becomes -1, so only a failed normalisation gives 0. On failure
		' rang is left unchanged.
		If ir = 0 Then
			glkvvd = False
			Exit Function
		End If
		
		ir = gluvec(2, v2, dv2)
		If ir = 0 Then
			glkvvd = False
			Exit Function
		End If
		
		Call glvnsk(2, dv1, dv2, vn)
		Call glvgsk(2, dv1, dv2, vg)
		
		' Rounding can push the dot product of unit vectors slightly past ±1; it is kept within
		' the cosine range.
		If vn > 1 Then
			vn = 1
		End If
		If vn < - 1 Then
			vn = - 1
		End If
		
		rang = MyArcCos(vn)
		
		' A negative cross product means v2 lies clockwise of v1, so the result becomes the
		' anticlockwise angle in 0 to 2*PAI. For example, (1,0) to (0,-1) gives 3*PAI/2.
		If vg < 0 Then
			rang = 2 * PAI - rang
		End If
		
		' A negative irot gives the clockwise angle instead.
		If irot < 0 Then
			rang = 2 * PAI - rang
		End If
		
		glkvvd = True
	End Function
	'>-----------------------------------------------------------------------------<
	'> FUNCTION       GLUVEC
	'> DESCRIPTION    GET UNIT VECTOR
	'> INPUT          theSize of vector i_n
	'>                Input vector i_v
	'> OUTPUT         Output vector o_v
	'> EXIT STATUS    EQU 0    IN.   THE GIVEN VECTOR IS ZERO
	'>                NEQ 0    OK.
	'>-----------------------------------------------------------------------------<
	Public Function gluvec(ByRef i_n As Short, ByRef i_v() As Double, ByRef o_u() As Double) As Boolean
		Dim i As Short
		Dim norm As Double
		Call glvnrm(i_n, i_v, norm)
		
		' Vectors shorter than EPS are rejected and o_u is left untouched. For example, (3,4)
		' gives (0.6,0.8).
		If norm < EPS Then
			gluvec = False
			Exit Function
		End If
		
		For i = 0 To i_n - 1
			o_u(i) = i_v(i) / norm
		Next i
		gluvec = True
	End Function
	'>-----------------------------------------------------------------------------<
	'> SUB PROGRAM    GLVNSK
	'> DESCRIPTION    GET THE PRODUCT(AN SCALAR) OF TWO VECTOR V1 AND V2
	'> INPUT          I_N       -- THE SIZE OF VECTOR
	'>                I_V1      -- VECTOR 1
	'>                I_V2      -- VECTOR 2
	'> OUTPUT         O_VN      -- THE VALUE OF PRODUCT(V1 COS(T) V2)
	'>-----------------------------------------------------------------------------<
	Public Sub glvnsk(ByRef i_n As Short, ByRef i_v1() As Double, ByRef i_v2() As Double, ByRef o_vn As Double)
		Dim i As Short
		
		o_vn = 0
		For i = 0 To i_n - 1
			o_vn = o_vn + i_v1(i) * i_v2(i)
		Next i
	End Sub
	'>-----------------------------------------------------------------------------<
	'> SUB PROGRAM    GLVGSK
	'> DESCRIPTION    GET THE PRODUCT(A VECTOR) OF TWO VECTOR V1 AND V2
	'> INPUT          I_N       -- THE SIZE OF VECTOR
	'>                I_V1      -- VECTOR 1
	'>                I_V2      -- VECTOR 2
	'> OUTPUT         O_VG      -- THE VALUE OF (V1 X V2) * V3.
	'>                           IF V3//(V1 X V2) THEN VG IS + ELSEIF
	'>                           V3/(V1 X V2) THEN VG IS -
	'>-----------------------------------------------------------------------------<
	Public Sub glvgsk(ByRef i_n As Short, ByRef i_v1() As Double, ByRef i_v2() As Double, ByRef o_vg As Double)
		
		'g_n == 2 only
		If i_n = 2 Then
			' This is the Z component of the 2D cross product, positive when v2 is anticlockwise
			' of v1, e.g. (1,0) and (0,1) give 1. For any other size o_vg is left as passed in.
			o_vg = i_v1(0) * i_v2(1) - i_v2(0) * i_v1(1)
		End If
		
	End Sub
	'>-----------------------------------------------------------------------------<
	'> FUNCTION       GLVNRM
	'> DESCRIPTION    CALCULATE NORM FOR A VECTOR
	'> INPUT          I_N       -- THE SIZE OF VECTOR
	'>                I_V       -- VECTOR
	'> OUTPUT         O_R       -- THE NORM OF VECTOR
	'> EXIT STATUS    TRUE      -- OK
	'>-----------------------------------------------------------------------------<
	Public Function glvnrm(ByRef i_n As Short, ByRef i_v() As Double, ByRef o_r As Double) As Boolean
		Dim i As Short
		
		o_r = 0
		For i = 0 To i_n - 1
			o_r = o_r + i_v(i) * i_v(i)
		Next i
		o_r = Sqrt(o_r)
		glvnrm = True
	End Function
End Class
