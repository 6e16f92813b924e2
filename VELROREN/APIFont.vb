' Wraps GDI text output so a caller can describe a font, select it into any object exposing an
' hdc, set alignment, color and clipping, and then restore the previous font. The properties only
' edit the stored LOGFONT. Nothing reaches GDI until SelectFont creates a font from it. SelectOrg
' must follow SelectFont, because it reselects the saved font and deletes the created one. Targets
' are late-bound Objects, so hdc, TextWidth and TextHeight are resolved at run time.
Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices
Class APIFont
	Private Declare Function SelectClipRgn Lib "gdi32" (ByVal hdc As Integer, ByVal hRgn As Integer) As Integer
	Private Declare Function CreateRectRgn Lib "gdi32" (ByVal X1 As Integer, ByVal Y1 As Integer, ByVal X2 As Integer, ByVal Y2 As Integer) As Integer
	Private Declare Function SetTextColor Lib "gdi32" (ByVal hdc As Integer, ByVal crColor As Integer) As Integer
	Private Declare Function DeleteObject Lib "gdi32" (ByVal hObject As Integer) As Integer
	Private Declare Function CreateFontIndirect Lib "gdi32"  Alias "CreateFontIndirectA"(ByRef lpLogFont As LOGFONT) As Integer
	Private Declare Function SelectObject Lib "gdi32" (ByVal hdc As Integer, ByVal hObject As Integer) As Integer
	Private Declare Function TextOut Lib "gdi32"  Alias "TextOutA"(ByVal hdc As Integer, ByVal x As Integer, ByVal y As Integer, ByVal lpString As String, ByVal nCount As Integer) As Integer

	Private Declare Function SetTextAlign Lib "gdi32" (ByVal hdc As Integer, ByVal wFlags As Integer) As Integer

	''' <summary>
	''' The fields follow GDI's LOGFONT order so the structure can be passed by reference to
	''' CreateFontIndirectA.
	''' </summary>
	Structure LOGFONT
		Dim lfHeight As Integer
		Dim lfWidth As Integer
		Dim lfEscapement As Integer
		Dim lfOrientation As Integer
		Dim lfWeight As Integer
		Dim lfItalic As Byte
		Dim lfUnderline As Byte
		Dim lfStrikeOut As Byte
		Dim lfCharSet As Byte
		Dim lfOutPrecision As Byte
        Dim lfClipPrecision As Byte
		Dim lfQuality As Byte
		Dim lfPitchAndFamily As Byte

		''' <summary>
		''' Marshaled inline as 50 characters, and the FaceName setter pads names to this length.
		''' </summary>
		<VBFixedString(50), MarshalAs(UnmanagedType.ByValArray, SizeConst:=50)> Dim lfFaceName() As Char
    End Structure

    Private Structure RECT
        Dim Left_Renamed As Integer
        Dim Top As Integer
        Dim Right_Renamed As Integer
        Dim Bottom As Integer
    End Structure

    Private Const TA_LEFT As Short = 0
    Private Const TA_RIGHT As Short = 2
    Private Const TA_CENTER As Short = 6

    Private Const TA_TOP As Short = 0
    Private Const TA_BOTTOM As Short = 8
    Private Const TA_BASELINE As Short = 24

    Private m_LF As LOGFONT
    ''' <summary>
    ''' Holds the font SelectFont created; SelectOrg reuses it for the handle returned when the
    ''' original font is reselected, then deletes that handle.
    ''' </summary>
    Private NewFont As Integer
    ''' <summary>
    ''' Holds the font that was selected in the target before SelectFont ran; SelectOrg restores it.
    ''' </summary>
    Private OrgFont As Integer

    Public ReadOnly Property LGFont() As LOGFONT
        Get
            LGFont = m_LF
        End Get
    End Property

    ''' <summary>
    ''' Clips to a box that starts at (x, y) and spans twice the measured text width and height, so
    ''' output beyond that box is cut off.
    ''' </summary>
    Public Sub CharPlace(ByRef o As Object, ByRef txt As String, ByRef x As Object, ByRef y As Object)
        Dim Rgn As Integer
        Dim R As RECT

        R.Left_Renamed = x
        R.Right_Renamed = x + o.TextWidth(txt) * 2
        R.Top = y
        R.Bottom = y + o.TextHeight(txt) * 2
        Rgn = CreateRectRgn(R.Left_Renamed, R.Top, R.Right_Renamed, R.Bottom)

        Dim r2 As Integer


        r2 = SelectClipRgn(o.hdc, Rgn)

        ' TextOutA takes ANSI text, so the count is the byte length under the system code page;
        ' "AB" gives 2, and a character stored as two bytes counts as 2.
        r2 = TextOut(o.hdc, x, y, txt, System.Text.Encoding.Default.GetByteCount(txt))

        DeleteObject(Rgn)

    End Sub

    ''' <summary>
    ''' Within each group the last True flag wins, and a group with no flag set stays 0, which is
    ''' TA_TOP or TA_LEFT; BaseLine plus Right gives 24 Or 2 = 26.
    ''' </summary>
    Public Sub SetAlign(ByRef o As Object, ByRef Top As Object, ByRef BaseLine As Object, ByRef Bottom As Object, ByRef Left_Renamed As Object, ByRef Center As Object, ByRef Right_Renamed As Object)
        Dim V As Integer
        Dim ALN As Integer

        If Top = True Then
            V = TA_TOP
        End If
        If BaseLine = True Then
            V = TA_BASELINE
        End If
        If Bottom = True Then
            V = TA_BOTTOM
        End If

        If Left_Renamed = True Then
            ALN = TA_LEFT
        End If
        If Center = True Then
            ALN = TA_CENTER
        End If
        If Right_Renamed = True Then
            ALN = TA_RIGHT
        End If
        Call SetTextAlign(o.hdc, V Or ALN)
    End Sub

    Public Sub setcolor(ByRef o As Object, ByRef Cvalue As Integer)
        Dim r As Integer

        r = SetTextColor(o.hdc, Cvalue)
    End Sub

    ''' <summary>
    ''' Reselecting OrgFont returns the font SelectFont created, and that handle is then deleted.
    ''' </summary>
    Public Sub SelectOrg(ByRef o As Object)
        NewFont = SelectObject(o.hdc, OrgFont)
        Dim r As Integer

        r = DeleteObject(NewFont)

    End Sub

    ''' <summary>
    ''' Pair each call with one SelectOrg; a second call before SelectOrg would save the first
    ''' created font as OrgFont.
    ''' </summary>
    Public Sub SelectFont(ByRef o As Object)
        NewFont = CreateFontIndirect(m_LF)
        OrgFont = SelectObject(o.hdc, NewFont)
    End Sub

    ''' <summary>
    ''' W counts half-width units and doubles every character when the first one is full-width, so
    ''' "ab" gives 2 and two full-width characters give 4; the text itself goes to the PictureBox
    ''' Text property.
    ''' </summary>
    Public Sub FontOut(ByRef text As String, ByRef o As System.Windows.Forms.PictureBox, ByRef XX As Object, ByRef YY As Object)
        Dim W As Short

        If IsZenkaku(text) Then
            W = 2 * Len(text)
        Else
            W = Len(text)
        End If
        o.Text = text

    End Sub

    ''' <summary>
    ''' This property and the ones after it change only m_LF, so edits take effect at the next
    ''' SelectFont.
    ''' </summary>
    Public Property Width() As Integer
        Get
            Width = m_LF.lfWidth
        End Get
        Set(ByVal Value As Integer)
            m_LF.lfWidth = Value
        End Set
    End Property

    Public Property Height() As Integer
        Get
            Height = m_LF.lfHeight
        End Get
        Set(ByVal Value As Integer)
            m_LF.lfHeight = Value
        End Set
    End Property

    Public Property Escapement() As Integer
        Get
            Escapement = m_LF.lfEscapement
        End Get
        Set(ByVal Value As Integer)
            m_LF.lfEscapement = Value
        End Set
    End Property

    Public Property Weight() As Integer
        Get
            Weight = m_LF.lfWeight
        End Get
        Set(ByVal Value As Integer)
            m_LF.lfWeight = Value
        End Set
    End Property

    Public Property Italic() As Byte
        Get
            Italic = m_LF.lfItalic
        End Get
        Set(ByVal Value As Byte)
            m_LF.lfItalic = Value
        End Set
    End Property

    Public Property UnderLine() As Byte
        Get
            UnderLine = m_LF.lfUnderline
        End Get
        Set(ByVal Value As Byte)
            m_LF.lfUnderline = Value
        End Set
    End Property

    Public Property StrikeOut() As Byte
        Get
            StrikeOut = m_LF.lfStrikeOut
        End Get
        Set(ByVal Value As Byte)
            m_LF.lfStrikeOut = Value
        End Set
    End Property
    Public Property FaceName() As String
        Get
            ' Returns the whole 50-character buffer, trailing nulls included.
            FaceName = m_LF.lfFaceName
        End Get
        Set(ByVal Value As String)
            m_LF.lfFaceName = Value.PadRight(50, ChrW(0))
        End Set
    End Property

    ''' <summary>
    ''' Defaults to height 30, width 10 and weight &amp;H190 (normal), with no italic, underline or
    ''' strike-out.
    ''' </summary>
    Private Sub Class_Initialize_Renamed()
        m_LF.lfHeight = 30
        m_LF.lfWidth = 10
        m_LF.lfEscapement = 0
        m_LF.lfWeight = &H190
        m_LF.lfItalic = 0
        m_LF.lfUnderline = 0
        m_LF.lfStrikeOut = 0
        m_LF.lfOutPrecision = 0
        m_LF.lfClipPrecision = 0
        m_LF.lfQuality = 0
        m_LF.lfPitchAndFamily = 0
        ' &H80 selects the Shift-JIS character set; otherwise 0 selects ANSI.
        If Module1.Language = "Japanese" Then
            m_LF.lfCharSet = &H80
        Else
            m_LF.lfCharSet = 0
        End If

        ' The face name comes from string resource 10000, and the appended null terminates it
        ' inside the padded buffer.
        FaceName = MyLoadResString(hLib, 10000) & vbNullChar
    End Sub

    Public Sub New()
        MyBase.New()
        Class_Initialize_Renamed()
    End Sub

    Public Function IsZenkaku(ByRef vText As String) As Boolean
        Dim vStringText As String
        Dim iAsciiCode As Short

        If Len(vText) = 0 Then Return False

        vStringText = Left(vText, 1)
        ' Asc gives 0 to &HFF for a single-byte character, so "A" gives 65 and returns False; only
        ' the first character is tested.
        iAsciiCode = Asc(vStringText)

        If iAsciiCode < 0 Or iAsciiCode > &HFF Then
            IsZenkaku = True
        Else
            IsZenkaku = False
        End If

    End Function

End Class
