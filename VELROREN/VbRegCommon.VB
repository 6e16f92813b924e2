Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Module VbRegCommon
	Public Const MASTER_PATH As String = "SOFTWARE\GaldaVia"

	' Registry root keys
	Public Const HKEY_CLASSES_ROOT As Integer = &H80000000
	Public Const HKEY_CURRENT_USER As Integer = &H80000001
	Public Const HKEY_LOCAL_MACHINE As Integer = &H80000002
	Public Const HKEY_USERS As Integer = &H80000003
	Public Const HKEY_PERFORMANCE_DATA As Integer = &H80000004
	Public Const HKEY_CURRENT_CONFIG As Integer = &H80000005
	Public Const HKEY_DYN_DATA As Integer = &H80000006

	' Registry access rights
	Public Const SYNCHRONIZE As Integer = &H100000
	Public Const READ_CONTROL As Integer = &H20000
	Public Const STANDARD_RIGHTS_ALL As Integer = &H1F0000
	Public Const STANDARD_RIGHTS_READ As Integer = READ_CONTROL
	Public Const STANDARD_RIGHTS_WRITE As Integer = READ_CONTROL
	Public Const KEY_CREATE_LINK As Short = &H20s
	Public Const KEY_CREATE_SUB_KEY As Short = &H4s
	Public Const KEY_ENUMERATE_SUB_KEYS As Short = &H8s
	Public Const KEY_EVENT As Short = &H1s '  Event contruction
	Public Const KEY_NOTIFY As Short = &H10s
	Public Const KEY_QUERY_VALUE As Short = &H1s
	Public Const KEY_SET_VALUE As Short = &H2s
	Public Const KEY_READ As Integer = ((STANDARD_RIGHTS_READ Or KEY_QUERY_VALUE Or KEY_ENUMERATE_SUB_KEYS Or KEY_NOTIFY) And (Not SYNCHRONIZE))
	Public Const KEY_EXECUTE As Integer = (KEY_READ)
	Public Const KEY_WRITE As Integer = ((STANDARD_RIGHTS_WRITE Or KEY_SET_VALUE Or KEY_CREATE_SUB_KEY) And (Not SYNCHRONIZE))
	Public Const KEY_ALL_ACCESS As Integer = ((STANDARD_RIGHTS_ALL Or KEY_QUERY_VALUE Or KEY_SET_VALUE Or KEY_CREATE_SUB_KEY Or KEY_ENUMERATE_SUB_KEYS Or KEY_NOTIFY Or KEY_CREATE_LINK) And (Not SYNCHRONIZE))

	' Error code
	Public Const ERROR_SUCCESS As Short = 0
	Declare Function RegOpenKeyEx Lib "advapi32.dll"  Alias "RegOpenKeyExA"(ByVal hKey As Integer, ByVal lpSubKey As String, ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As Integer) As Integer

	Declare Function RegQueryValueEx Lib "advapi32.dll"  Alias "RegQueryValueExA"(ByVal hKey As Integer, ByVal lpValueName As String, ByVal lpReserved As Integer, ByRef lpType As Integer, ByVal lpData As String, ByRef lpcbData As Integer) As Integer

	Declare Function RegCloseKey Lib "advapi32.dll" (ByVal hKey As Integer) As Integer

	Public Function BRIREVANRegQueryValueEx(ByRef i_app_name As String, ByRef i_sec_name As String, ByRef i_key_name As String, ByRef o_buf As String) As Boolean
        Dim b_data As New VB6.FixedLengthString(1024)
        Dim Temp As Integer
		Dim DepositoType As Integer
		Dim keyhand As Integer
		Dim return_code As Integer
		Dim result As Boolean
		Dim key As String

		' initialize
		result = True

		' open registy
		' No need to check Win32 and Win 64, on Win64, registry will automatically redirect to
		'  software\wow6432node
		key = MASTER_PATH & "\" & i_app_name & "\" & i_sec_name
		return_code = RegOpenKeyEx(HKEY_LOCAL_MACHINE, key, 0, KEY_READ, keyhand)
		If return_code <> ERROR_SUCCESS Then
			MsgBox("RegOpenKeyEx() Error = " & CStr(return_code))
			result = False
			GoTo quick_exit
		End If

		' query registry value
		Temp = 1024
		return_code = RegQueryValueEx(keyhand, i_key_name, 0, DepositoType, b_data.Value, Temp)
		RegCloseKey(keyhand)
		If return_code <> ERROR_SUCCESS Then
			MsgBox("RegQueryValueEx() Error = " & CStr(return_code))
			result = False
			GoTo quick_exit
		End If
		If Temp <= 1 Then
			o_buf = ""
			GoTo quick_exit
		End If

		' Take the value without its terminating null
		o_buf = Left(b_data.Value, Temp - 1)

quick_exit: 
		BRIREVANRegQueryValueEx = result
	End Function
End Module
