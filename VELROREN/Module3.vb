Option Strict Off
Option Explicit On
' The window message the forms post to scroll their grids on a mouse wheel (MainForm, SituationForm).
Module Module3
	
	Public Const WM_VSCROLL As Integer = &H115
	Public Const SB_LINEUP As Integer = 0
	Public Const SB_LINEDOWN As Integer = 1
	
	Public Declare Function PostMessage Lib "user32" Alias "PostMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
	
End Module
