' Reads one string value from the local machine registry under a fixed master path, through the
' Win32 registry calls declared here. The query function opens the key built from the application
' and section names, then reads the named value into a 1024-character buffer. It closes the key
' and trims the result to the reported length. On failure it shows a message box and returns
' False, leaving the output untouched.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility.VB6

Module VbRegCommon

    ''' <summary>
    ''' Handles and return codes are 32-bit integers, and the "A" aliases select the ANSI variants
    ''' of these calls.
    ''' </summary>
    Public Declare Function RegOpenKeyEx Lib "advapi32.dll" Alias "RegOpenKeyExA" _
            (ByVal hKey As Integer, _
            ByVal lpSubKey As String, _
            ByVal ulOptions As Integer, _
            ByVal samDesired As Integer, _
            ByRef phkResult As Integer) As Integer

    Public Declare Function RegQueryValueEx Lib "advapi32.dll" Alias "RegQueryValueExA" _
            (ByVal hKey As Integer, _
            ByVal lpValueName As String, _
            ByVal lpReserved As Integer, _
            ByRef lpType As Integer, _
            ByVal lpData As String, _
            ByRef lpcbData As Integer) As Integer

    Private Declare Function RegCloseKey Lib "advapi32.dll" _
            (ByVal hKey As Integer) As Integer

    Public Const MASTER_PATH = "SOFTWARE\CYDABEXNetwork"
    Public Const HKEY_CLASSES_ROOT = &H80000000
    Public Const HKEY_CURRENT_USER = &H80000001
    Public Const HKEY_LOCAL_MACHINE = &H80000002
    Public Const HKEY_USERS = &H80000003
    Public Const HKEY_PERFORMANCE_DATA = &H80000004
    Public Const HKEY_CURRENT_CONFIG = &H80000005
    Public Const HKEY_DYN_DATA = &H80000006
    Public Const SYNCHRONIZE = &H100000
    Public Const READ_CONTROL = &H20000
    Public Const STANDARD_RIGHTS_ALL = &H1F0000
    Public Const STANDARD_RIGHTS_READ = READ_CONTROL
    Public Const STANDARD_RIGHTS_WRITE = READ_CONTROL
    Public Const KEY_CREATE_LINK As Short = &H20S
    Public Const KEY_CREATE_SUB_KEY As Short = &H4S
    Public Const KEY_ENUMERATE_SUB_KEYS As Short = &H8S
    Public Const KEY_EVENT As Short = &H1S
    Public Const KEY_NOTIFY As Short = &H10S
    Public Const KEY_QUERY_VALUE As Short = &H1S
    Public Const KEY_SET_VALUE As Short = &H2S
    ''' <summary>
    ''' KEY_READ combines READ_CONTROL with the query, enumerate and notify rights, with SYNCHRONIZE
    ''' masked out.
    ''' </summary>
    Public Const KEY_READ = ((STANDARD_RIGHTS_READ Or KEY_QUERY_VALUE Or KEY_ENUMERATE_SUB_KEYS Or KEY_NOTIFY) And (Not SYNCHRONIZE))
    Public Const KEY_EXECUTE = ((KEY_READ) And (Not SYNCHRONIZE))
    Public Const KEY_WRITE = ((STANDARD_RIGHTS_WRITE Or KEY_SET_VALUE Or KEY_CREATE_SUB_KEY) And (Not SYNCHRONIZE))
    Public Const KEY_ALL_ACCESS = ((STANDARD_RIGHTS_ALL Or KEY_QUERY_VALUE Or KEY_SET_VALUE Or KEY_CREATE_SUB_KEY Or KEY_ENUMERATE_SUB_KEYS Or KEY_NOTIFY Or KEY_CREATE_LINK) And (Not SYNCHRONIZE))
    ''' <summary>
    ''' Each registry call returns zero on success and a nonzero error code otherwise.
    ''' </summary>
    Public Const ERROR_SUCCESS As Short = 0

    ''' <summary>
    ''' o_buf is assigned only when both the open and the query succeed.
    ''' </summary>
    Function BRIREVANRegQueryValueEx(ByRef i_app_name As String, ByRef i_sec_name As String, _
            ByRef i_key_name As String, ByRef o_buf As String) As Boolean

        Dim buffer As New FixedLengthString(1024)
        Dim buflen, regType, hKey As Integer
        Dim ret As Integer

        ' Set to True first so that the early exit for an empty value still reports success.
        BRIREVANRegQueryValueEx = True
        ' Opens HKEY_LOCAL_MACHINE\SOFTWARE\CYDABEXNetwork\<app>\<section> for reading only.
        ret = RegOpenKeyEx(HKEY_LOCAL_MACHINE, MASTER_PATH & "\" & i_app_name & "\" & i_sec_name, 0, KEY_READ, hKey)
        If ret <> ERROR_SUCCESS Then
            MsgBox("RegOpenKeyEx() Error = " & ret)
            BRIREVANRegQueryValueEx = False
            Exit Function
        End If

        ' buflen goes in as the buffer capacity and comes back as the byte length of the value,
        ' including the terminating null for strings.
        buflen = 1024

        ret = RegQueryValueEx(hKey, i_key_name, 0, regType, buffer.Value, buflen)
        ' Closing the key before checking the result releases the handle on both the success and
        ' failure paths.
        RegCloseKey(hKey)
        If ret <> ERROR_SUCCESS Then
            MsgBox("RegQueryValueEx() Error = " & ret)
            BRIREVANRegQueryValueEx = False
            Exit Function
        End If

        ' A length of 0 or 1 means there is no data or only the terminator, so the result is an
        ' empty string.
        If buflen <= 1 Then
            o_buf = ""
            Exit Function
        End If

        ' Drops the trailing null: for example, "abc" is reported as 4 bytes, so Left(buffer, 3)
        ' gives "abc".
        o_buf = Left(buffer.Value, buflen - 1)
    End Function

End Module
