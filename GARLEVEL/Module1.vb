' Shared state and helpers for a Windows Forms data-entry program. Main loads a resource library,
' tries to bring forward another window that carries the resource title, and shows MDIForm1 only
' when none is found. The library handle in hLib feeds MyLoadResString and GetErrMsg; DspErrMsg
' builds a message from a resource code, the arguments callers first place in ErrArgCnt and
' ErrArgTbl, and the gl_fromproc prefix. Other helpers look up combo items, check key characters,
' reformat numeric text boxes and color controls by edit mode. The control subclasses and
' TreeViewWndProc discard two ranges of window messages according to the shared EditMode.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Module Module1
    '
    ' DEBUG SWITCH
    Public Const USE_RESUME_NEXT As Boolean = True
    Public Const FENVILIN_DB As Boolean = True
    Public Const USE_ODBC As Boolean = True
    ''' <summary>
    ''' GetErrMsgFromFile opens this file from the bin folder under ASISRootDir and reads it as
    ''' comma-separated lines of code, level and message.
    ''' </summary>
    Const ERR_MSG_FILE As String = "MASINF.msg"     'Error Msg File
    ''' <summary>
    ''' Main loads this library with LoadLibrary and keeps its handle in hLib; both the window title
    ''' and the error message texts are read from its string resources.
    ''' </summary>
    Public Const RESOURCE_DLL_NAME As String = "GarlevelRc.dll"
    'Data Entry
    Public Const ADD_IDX As Short = 2
    Public Const CHG_IDX As Short = 3
    Public Const DEL_IDX As Short = 4
    Public Const CPY_IDX As Short = 6
    Public MODE_STR_DSP As String
    Public MODE_STR_CHG As String
    Public Const BMP_DIR As String = "BITMAP\"
    Public Const BMP_NCT As String = "NCTVIP.BMP"
    Public Const BMP_APE As String = "APELIO.BMP"
    Public Const BMP_LAS As String = "LASER.BMP"
    Public Const BMP_BND As String = "WC_BEND.BMP"
    Public Const BMP_OTHR_COMPANY_KR As String = "ANOTHER.BMP"
    Public Const BMP_OTHR_COMPANY_OK As String = "ANOTHER2.BMP"
    Public Const BMP_OTHR_PDL_PUNCH As String = "Punch-PDL-S.bmp"
    Public Const BMP_OTHR_PDL_COMBINATION As String = "Combination-PDL-S.bmp"
    Public Const BMP_OTHR_PDL_LASER As String = "Laser-PDL-S.bmp"
    Public Const HELP_DIR As String = "HELP\"
    Public Const HELP_FILE As String = "GARLEVEL.chm"
    Public Const DEF_FILE_EXT As String = "def"
    Public Const TIM_FILE_EXT As String = "tim"
    Public Const VPL_FILE_EXT As String = "vpl"
    Public Const VL_PATH As String = "DATA\OTHMCN\VL\"
    Public Const MJC_VISIBLE_DEF_FILE As String = "MJC.def"
    Public Const MJC_COPY_FILE_EXT As String = "mjc"
    Public Const MJC_PATH As String = "DATA\MJC\"
    Public Const IJP_VISIBLE_DEF_FILE As String = "IJP.def"
    Public Const IJP_COPY_FILE_EXT As String = "ijp"
    Public Const IJP_PATH As String = "DATA\IJP\"
    Public Const TIM_VISIBLE_DEF_FILE As String = "TIME-PARA.def"
    Public Const TIM_COPY_FILE_EXT As String = "ini"
    Public Const TIM_PATH As String = "DATA\TIME-PARA\"
    Public Const PATLAYOUT_EML_PATH As String = "DATA\PATLAYOUT\EMLPATLAYOUT\"
    Public Const PATLAYOUT_EM_PATH As String = "DATA\PATLAYOUT\EMPATLAYOUT\"
    Public Const PATLAYOUT_FILE_EXT As String = "xml"
    '
    ' STATUS for IGNORE EVENT
    Public IgnoreEvent As Boolean
    Public Const IGNORE_ETC_TB As Short = 0
    Public Const NO_IGNORE_ETC_TB As Short = 1

    '
    'ROOT DIR
    Public ASISRootDir As String
    Public ParentComputerRoot As String
    Public SqlConnect As String

    Public DefFileDir As String
    Public DefFileDir_PDL As String
    Public DefFileDir_MACHINE_D As String

    '単位コントロールのバインドカラム名がSIUnitsIsONに設定されているテキストボックスは
    'Visibleプロパティを設定するループで値が設定されているので、SIUnitsOnは単位項目には使用しない

    Public SIUnitsIsOn As Boolean
    '
    Public Const DB_LOCK_TIMES As Short = 15
    Public Const DB_LOCK_TIMES_DEL As Short = 60
    ''' <summary>
    ''' Field order and types follow the Win32 BITMAP structure as laid out for 32-bit code.
    ''' </summary>
    Private Structure BITMAP
        Dim bmType As Integer
        Dim bmWidth As Integer
        Dim bmHeight As Integer
        Dim bmWidthBytes As Integer
        Dim bmPlanes As Short
        Dim bmBitsPixel As Short
        Dim bmBits As Integer
    End Structure
    Public Const MDI_CHILD_TOP As Short = 0
    Public Const MDI_CHILD_LEFT As Short = 0

    Public Const MDI_CHILD_WIDTH As Short = 10370
    Public Const MDI_CHILD_HEIGHT As Short = 8140

    '# Gets 255 length string
    Public Function MyLoadResString(ByRef i_hinstance As Integer, ByRef i_res_id As Integer) As String
        ' LoadString copies at most 254 characters plus a terminating NUL into this 255-character
        ' buffer, so a longer resource string comes back cut.
        Dim tmp As New VB6.FixedLengthString(255)
        Dim ErrCode As Integer
        ErrCode = LoadString(i_hinstance, i_res_id, tmp.Value, 255)
        ' Trimming, removing every NUL and trimming again leaves only the resource text, without
        ' the buffer's padding.
        MyLoadResString = VB.Trim(Replace(VB.Trim(tmp.Value), Chr(0), ""))
    End Function
    '# Gets 255 length string with Chr(0)
    Public Function MyLoadResString_1(ByRef i_hinstance As Integer, ByRef i_res_id As Integer) As String
        ' Same call as MyLoadResString, but the 255-character buffer is returned as it is,
        ' terminator and padding included.
        Dim tmp As New VB6.FixedLengthString(255)
        Dim ErrCode As Integer
        ErrCode = LoadString(i_hinstance, i_res_id, tmp.Value, 255)
        MyLoadResString_1 = tmp.Value
    End Function
    Public Function MyLoadResPicture(ByRef i_hwnd As Integer, ByRef i_hinstance As Integer, ByRef i_res_id As Integer) As System.Drawing.Image
        Dim h_bmp As Integer
        Dim ErrCode As Integer

        ' The resource ID is passed as an integer, so the bitmap is looked up by numeric ID in the
        ' library whose handle is given.
        h_bmp = LoadBitmap(i_hinstance, i_res_id)

        ' The bitmap handle becomes a managed Image by a round trip through the clipboard, so
        ' whatever the clipboard held before is replaced by this bitmap.
        ErrCode = OpenClipboard(i_hwnd)
        ErrCode = EmptyClipboard()
        ' Once SetClipboardData succeeds the clipboard owns the bitmap, so the handle is deleted
        ' here only when that call returned 0.
        ErrCode = SetClipboardData(2, h_bmp)      '2=CF_BITMAP
        If ErrCode = 0 Then ErrCode = DeleteObject(h_bmp)
        ErrCode = CloseClipboard()

        ' GetImage returns Nothing when the clipboard holds no image, for example when no bitmap
        ' was placed on it.
        MyLoadResPicture = My.Computer.Clipboard.GetImage()
    End Function
    '
    Public Sub Main()

        ' Any runtime error from here on, including the one AppActivate raises, lands at APP_END.
        On Error GoTo APP_END

        Dim TitleStr As String

        ' hLib is shared: MyLoadResString here and in GetErrMsg reads from it, so it must be
        ' loaded before any error message is shown.
        hLib = LoadLibrary(RESOURCE_DLL_NAME)
        ' String resource 10 is the window title that AppActivate searches for below.
        TitleStr = MyLoadResString(hLib, 10)

        ' IgnoreEvent stays True while the caption changes so event code that tests it can skip
        ' its work; renaming the form keeps AppActivate from matching this instance's own window.
        IgnoreEvent = True
        MDIForm1.Text = "dummy"
        IgnoreEvent = False
        System.Windows.Forms.SendKeys.SendWait("{TAB}")
        ' AppActivate raises an error when no window has this title, and the jump to APP_END then
        ' shows the main form. Otherwise the other window is activated and this program ends.
        AppActivate(TitleStr)
        ' Alt+Space then R goes to the window AppActivate brought forward; on the standard system
        ' menu R picks Restore, and End then closes this instance.
        System.Windows.Forms.SendKeys.SendWait("% R")
        End

APP_END:
        ' Err.Number is non-zero here only on the error path, which clears it and shows the main
        ' form.
        If Not Err.Number = 0 Then
            Err.Clear()
        End If
        ' Normal error raising is restored, so a failure while showing the form is not routed back
        ' to APP_END.
        On Error GoTo 0

        IgnoreEvent = False

        MDIForm1.Show()

    End Sub
    '
    '#########################################################
    Public Function ExpectEXT(ByRef i_file As String) As String

        Dim i As Short
        Dim dot As Short
        Dim wk_file As String

        ' Returns the name without its last extension. Scanning i downward, InStr from i finds a
        ' dot only once i reaches the last dot, so the first hit is the last dot; for "a.b.def"
        ' that is position 4 and the result is "a.b".
        wk_file = VB.Trim(i_file)
        For i = Len(wk_file) To 1 Step -1
            dot = InStr(i, wk_file, ".")
            ' A dot at position 1 does not count, so ".cfg" and names with no dot fall through and
            ' come back as given, untrimmed, while a cut result is trimmed.
            If dot >= 2 Then
                ExpectEXT = Left(wk_file, dot - 1)
                Exit Function
            End If
        Next
        ExpectEXT = i_file
    End Function
    '#########################################################
    Public Sub SetComboHeight(ByRef i_form As Form, ByRef i_combo As ComboBox)
        Dim ret As Integer
        Dim wk_top As Integer
        Dim wk_left As Integer
        Dim wk_width As Integer
        Dim selectHeight As Integer

        ' Each PixelsToTwips value divided by TwipsPerPixel turns back into pixels, so left, top
        ' and width are the combo's own pixel bounds, rounded.
        wk_left = CInt(VB6.PixelsToTwipsX(i_combo.Left) / VB6.TwipsPerPixelX)
        wk_top = CInt(VB6.PixelsToTwipsY(i_combo.Top) / VB6.TwipsPerPixelY)
        wk_width = CInt(VB6.PixelsToTwipsX(i_combo.Width) / VB6.TwipsPerPixelX)
        ' Height is the combo height plus Int(1.5 × form font height) pixels per item, plus 2
        ' twips. At 15 twips per pixel, font height 12, 5 items and a 21-pixel combo: (1350 + 315
        ' + 2) / 15 = 111.13, so 111 pixels.
        selectHeight = CInt((VB6.PixelsToTwipsY(Int(i_form.Font.Height * 1.5) * i_combo.Items.Count) + VB6.PixelsToTwipsY(i_combo.Height) + 2) / VB6.TwipsPerPixelY)
        ' MoveWindow resizes the native combo window to this height and repaints it (last argument
        ' 1); left, top and width stay as they were.
        ret = MoveWindow(i_combo.Handle.ToInt32, wk_left, wk_top, wk_width, selectHeight, 1)
    End Sub

    '#########################################################
    Public Sub gs_FormFloat(ByRef vForm As Form)
    End Sub

    '# Set focus to the control.
    Public Sub MySetFocus(ByRef i_cntl As Control)
        ' Errors raised by Focus are ignored, and hidden or disabled controls are skipped.
        On Error Resume Next
        If i_cntl.Visible And i_cntl.Enabled Then
            i_cntl.Focus()
        End If
    End Sub
    Public Sub MyTrimNull(ByRef io_str As String)
        Dim Idx As Short
        Dim wk_str As String

        wk_str = VB.Trim(io_str)
        ' Cuts the trimmed text at its first NUL, so "AB" & Chr(0) & "xx" becomes "AB". When the
        ' NUL is the first character Idx is 1 and the text is kept whole, NULs included.
        Idx = InStr(1, wk_str, Chr(0))
        If Idx > 1 Then
            io_str = VB.Trim(Left(wk_str, Idx - 1))
        Else
            io_str = VB.Trim(wk_str)
        End If

    End Sub
    Public Function GetAriNasiIdx(ByRef i_name As String, ByRef i_str As String) As Short
        '# Converts "1"/"0" to 1/0. Returns 1 or 0
        Dim i As Short

        ' MyVal maps non-numeric text to 0, so an unreadable value is accepted as 0 rather than
        ' reported.
        i = MyVal(i_str)
        If i = 0 Or i = 1 Then
            GetAriNasiIdx = i
        Else
            ' Any other number shows message 30068 with the item name and the value as arguments 0
            ' and 1, then End stops the whole program.
            ErrArgCnt = 2
            ErrArgTbl(0) = VB.Trim(i_name)
            ErrArgTbl(1) = VB.Trim(i_str)
            DspErrMsg(30068, ErrArgCnt, ErrArgTbl)
            End
        End If
    End Function
    Public Function GetCmbIdx(ByRef i_cmb As ComboBox, ByRef i_str As String) As Short
        Dim i As Short
        ' Starts at -1 so no match returns -1; items and i_str are compared trimmed, and the first
        ' equal item wins.
        GetCmbIdx = -1
        For i = 0 To i_cmb.Items.Count - 1
            If VB.Trim(VB6.GetItemString(i_cmb, i)) = VB.Trim(i_str) Then
                GetCmbIdx = i
                Exit For
            End If
        Next
    End Function
    Public Function GetCmbIdxByItemData(ByVal i_cmb As ComboBox, ByVal i_itemdata As Integer) As Short
        Dim i As Short
        ' Returns the index of the first item whose ItemData equals i_itemdata, or -1 after every
        ' item has been checked.
        For i = 0 To i_cmb.Items.Count - 1
            If i_itemdata = VB6.GetItemData(i_cmb, i) Then
                GetCmbIdxByItemData = i
                Exit Function
            End If
        Next
        GetCmbIdxByItemData = -1 '==error
    End Function
    '# Takes numeric value of the string (0 if not numeric)
    Public Function MyVal(ByRef i_str As String)
        ' No return type is declared, so the result is an Object: 0 for blank or non-numeric text,
        ' otherwise a Double, such as 12.5 for " 12.5".
        If Not IsNumeric(i_str) Then
            MyVal = 0
        ElseIf VB.Trim(i_str) = "" Then
            MyVal = 0
        Else
            MyVal = CDbl(i_str)
        End If
    End Function

    '============================================================
    '# Change color of controls in form and contained controls.
    Public Sub SetUpControls(ByRef fm As Control, ByRef i_mode As Short)
        Dim i As Short
        Dim wk_color As Integer
        Dim wk_lock As Boolean
        ' Add and change modes give the edit color; every other mode gives the display color.
        If i_mode = EDIT_ADD Or i_mode = EDIT_CHG Then
            wk_color = COLOR_EDIT
            wk_lock = True
        Else
            wk_color = COLOR_DSP
            wk_lock = False
        End If
        For i = 0 To fm.Controls.Count - 1
            ' Children are handled first by recursion, so text and combo boxes inside panels and
            ' group boxes at any depth are colored too.
            If fm.Controls.Item(i).Controls.Count > 0 Then SetUpControls(fm.Controls.Item(i), i_mode)
            If TypeOf fm.Controls.Item(i) Is TextBox Then
                ' Only TextBox and ComboBox get a new BackColor; the other listed types are left
                ' as they are.
                fm.Controls.Item(i).BackColor = System.Drawing.ColorTranslator.FromOle(wk_color)
            ElseIf TypeOf fm.Controls.Item(i) Is ComboBox Then
                fm.Controls.Item(i).BackColor = System.Drawing.ColorTranslator.FromOle(wk_color)
            ElseIf TypeOf fm.Controls.Item(i) Is PictureBox Then
            ElseIf TypeOf fm.Controls.Item(i) Is RadioButton Then
            ElseIf TypeOf fm.Controls.Item(i) Is CheckBox Then
            End If
        Next
    End Sub
    '
    Public Sub EventGotFocus(ByRef i_ctrl As Control, ByRef i_kind As Short)

        i_ctrl.Select()
    End Sub
    '#########################################################
    Public Sub EventKeyPress(ByRef i_asc As Short)

        'i_asc = 0の後に|System.Windows.Forms.SendKeys.Send("{Tab}")|
        '入れると、次のコントロールが|Enabled=False|だと、|Invalid|
        '|Property|Valueが発生する。
        If i_asc = Keys.Enter Then
            ' i_asc is ByRef, so zeroing it lets the calling KeyPress handler drop the Enter key;
            ' the queued Tab then moves focus to the next control.
            i_asc = 0
            System.Windows.Forms.SendKeys.Send("{Tab}")
        End If
    End Sub
    '#########################################################
    Public Sub WriteDebugFile(ByRef i_title As String, ByRef i_contents As String)

        'DEBUG
        Dim tmp As String

        tmp = i_title & " " & i_contents
    End Sub
    '# Key only has characters (A-Z)(0-9)(-.)
    Public Function ChkValidChr(ByRef i_key As String) As Boolean

        Dim i As Short
        Dim legal_chr As Short
        Dim chr_val As Short
        Dim wk_key As String

        ' Checks ASCII codes: 65-90 are A-Z, 48-57 are 0-9, 45 is "-" and 46 is ".". Lowercase
        ' letters and inner spaces fail, so "AB-1.2" passes and "ab" does not; an empty or
        ' all-blank key passes because the loop never runs.
        ChkValidChr = True
        wk_key = VB.Trim(i_key)
        For i = 1 To Len(wk_key)
            legal_chr = 0
            chr_val = Asc(Mid(wk_key, i, 1))
            If chr_val >= 65 And chr_val <= 90 Then
                legal_chr = -1
            ElseIf chr_val >= 48 And chr_val <= 57 Then
                legal_chr = -1
            ElseIf chr_val = 45 Or chr_val = 46 Then
                legal_chr = -1
            End If
            If legal_chr = 0 Then
                ChkValidChr = False
                Exit For
            End If
        Next
    End Function
    '# Key only has (A-Z)(0-9)(-)
    Public Function ChkValidChr_2(ByVal i_key As String) As Boolean

        Dim i As Integer
        Dim legal_chr As Integer
        Dim chr_val As Integer

        ' Same check as ChkValidChr without code 46, so "A.1" fails; i_key is ByVal, so trimming
        ' it here leaves the caller's string unchanged.
        ChkValidChr_2 = True
        i_key = VB.Trim(i_key)
        For i = 1 To Len(i_key)
            legal_chr = 0
            chr_val = Asc(Mid(i_key, i, 1))
            If chr_val >= 65 And chr_val <= 90 Then
                legal_chr = -1
            ElseIf chr_val >= 48 And chr_val <= 57 Then
                legal_chr = -1
            ElseIf chr_val = 45 Then
                legal_chr = -1
            End If
            If legal_chr = 0 Then
                ChkValidChr_2 = False
                Exit For
            End If
        Next
    End Function
    '# Show Err. Msg
    Public Sub DspErrMsg(ByRef i_code As Integer, ByRef i_arg_cnt As Short, ByRef i_arg() As String)
        Dim lev As String
        Dim wk_from As String
        Dim msg As String
        Dim level As String

        ' GetErrMsg hands back the message level in lev through its ByRef parameter.
        msg = GetErrMsg(i_code, lev, i_arg_cnt, i_arg)
        wk_from = VB.Left(gl_fromproc, 8)
        ' The header is the first 8 characters of gl_fromproc, the code and the level, e.g.
        ' "MACMTADD-30068-E" for gl_fromproc "MACMTADD01"; the dialog title is the main form's
        ' caption.
        MsgBox(VB.Trim(wk_from) & "-" & CStr(i_code) & "-" & lev & vbCrLf & vbCrLf & msg _
                 , MsgBoxStyle.Question, MDIForm1.Text)
    End Sub
    '# エラーコードからリソースのメッセージを取得する
    Public Function GetErrMsg(ByRef i_code As Integer, ByRef o_levx As String, ByRef i_arg_cnt As Short, ByRef i_arg() As String) As String

        Dim wk_str, Msg, MsgA As String
        Dim i As Short
        Dim P_idx As Short
        Dim wk_arg_cnt As Short
        Dim wk_arg_idx As Short
        Dim idx As Short

        ' With Resume Next a failing replacement is skipped and still counted, so the loop ends
        ' once i_arg_cnt placeholders have been tried.
        On Error Resume Next
        Err.Clear()
        GetErrMsg = ""
        MsgA = MyLoadResString(hLib, i_code)
        ' The resource string starts with a one-character level; the message text begins at the
        ' third character, so the second is skipped.
        o_levx = Left(MsgA, 1)
        Msg = Mid(MsgA, 3)
        ' InStr with compare mode 1 ignores case, so "&p" matches as well as "&P".
        idx = InStr(1, Msg, "&P", 1)
        wk_arg_cnt = 0
        Do While idx <> 0
            wk_arg_cnt = wk_arg_cnt + 1
            If wk_arg_cnt > i_arg_cnt Then
                Exit Do
            End If
            ' The single digit after &P picks i_arg(0..9), and Right drops the three characters
            ' "&Pn". With "Key &P0 is &P1", arguments "A1" and "X" and count 2 the result is "Key
            ' A1 is X"; with count 1, "&P1" stays in the text.
            wk_arg_idx = MyVal(Mid(Msg, idx + 2, 1))
            Msg = VB.Left(Msg, idx - 1) & VB.Trim(i_arg(wk_arg_idx)) & Right(Msg, Len(Msg) - idx - 2)
            idx = InStr(1, Msg, "&P", 1)
        Loop
        GetErrMsg = Msg


    End Function
    Public Function GetErrMsgFromFile(ByRef i_code As String, ByRef o_levx As String, ByRef i_arg_cnt As Short, ByRef i_arg() As String) As String
        Dim wk_str As String
        Dim i As Short
        Dim P_idx As Short
        Dim wk_arg_cnt As Short
        Dim wk_arg_idx As Short
        Dim idx As Short
        Dim msg As String
        Dim msg_in_comma As String
        Dim lev_ As String
        Dim wk_msg(3) As String

        On Error Resume Next
        Err.Clear()
        GetErrMsgFromFile = ""
        ' File number 1 is closed first in case it was left open, and the error that may raise is
        ' cleared before the open is tested.
        FileClose(1)
        Err.Clear()
        FileOpen(1, ASISRootDir & "bin\" & ERR_MSG_FILE, OpenMode.Input, OpenAccess.Read)
        ' This text is returned when the file cannot be opened or no line carries i_code.
        msg = "error occured!"
        If Err.Number <> 0 Then
            GetErrMsgFromFile = msg
            Exit Function
        End If
        ' Blank lines are skipped; each other line is split into code, level and message, and the
        ' first line whose code equals the trimmed i_code is used, with &P placeholders filled as
        ' in GetErrMsg.
        Do While Not EOF(1)
            msg_in_comma = LineInput(1)
            If VB.Trim(msg_in_comma) = "" Then GoTo NEXT_LINE
            Call PickUpItemByCOM(msg_in_comma, wk_msg(0), wk_msg(1), wk_msg(2))
            If wk_msg(0) = VB.Trim(i_code) Then
                o_levx = VB.Trim(wk_msg(1))
                msg = VB.Trim(wk_msg(2))
                idx = InStr(1, msg, "&P", 1)
                wk_arg_cnt = 0
                Do While idx <> 0
                    wk_arg_cnt = wk_arg_cnt + 1
                    If wk_arg_cnt > i_arg_cnt Then
                        Exit Do
                    End If
                    wk_arg_idx = MyVal(Mid(msg, idx + 2, 1))
                    msg = VB.Left(msg, idx - 1) & VB.Trim(i_arg(wk_arg_idx)) & Right(msg, Len(msg) - idx - 2)
                    idx = InStr(1, msg, "&P", 1)
                Loop

                Exit Do
            End If
NEXT_LINE:
        Loop
        FileClose(1)
        GetErrMsgFromFile = msg
fin:
    End Function
    '#########################################################
    '    カンマ区切りの行からコード、レベル、メッセージを取り出す
    Public Sub PickUpItemByCOM(ByRef i_str As String, ByRef o_code As String, ByRef o_lev As String, ByRef o_msg As String)

        Dim idx1 As Short
        Dim idx2 As Short
        Dim idx3 As Short

        idx1 = 1
        ' Code is everything before the first comma, level lies between the first and second
        ' comma, and message is everything after the second, so the message may contain commas:
        ' "30068,E,Bad &P0, retry" gives "30068", "E" and "Bad &P0, retry".
        idx2 = InStr(1, i_str, ",")
        If idx2 <= 0 Then GoTo NO_COMMA
        o_code = MyMid(i_str, idx1, idx2 - 1)
        ' Searching from idx2 finds that same first comma, so idx3 equals idx2.
        idx3 = InStr(idx2, i_str, ",")
        idx2 = InStr(idx3 + 1, i_str, ",")
        ' With only one comma idx2 becomes 0: MyMid gets an end of -1 and returns "", and Right
        ' keeps the whole line, so "1,abc" yields code "1", level "" and message "1,abc".
        o_lev = MyMid(i_str, idx3 + 1, idx2 - 1)
        o_msg = Right(i_str, Len(i_str) - idx2)
        Exit Sub
NO_COMMA:
        o_code = ""
        o_lev = ""
        o_msg = ""
    End Sub
    Public Function MyMid(ByRef i_str As String, ByRef i_start_pos As Short, ByRef i_end_pos As Short) As String
        Dim tmp As Short

        ' Both positions are inclusive, so MyMid("ABCDE", 2, 4) is "BCD"; an end before the start
        ' gives an empty string.
        tmp = i_end_pos - i_start_pos + 1
        If tmp <= 0 Then
            MyMid = ""
        Else
            MyMid = Mid(i_str, i_start_pos, tmp)
        End If

    End Function
    '# For Demo
    Public Function DmyReadDB(ByRef i_tbl As String, ByRef i_key_name As String, ByRef i_key As String, ByRef i_type As Short) As Boolean
        ' i_type... 1=Str, 2=Num.

        On Error Resume Next
        Dim sql As String
        Dim kk As String

        ' Returns True only when the table has a row whose i_key_name equals i_key; a blank key,
        ' or a non-numeric key for type 2, returns False without any query.
        If VB.Trim(i_key) = "" Then
            DmyReadDB = False
            Exit Function
        End If
        If i_type = 1 Then
            kk = "'"
        Else
            kk = ""
            If Not IsNumeric(i_key) Then
                DmyReadDB = False
                Exit Function
            End If
        End If
        ' String keys are wrapped in single quotes with inner quotes doubled; numeric keys go in
        ' bare after the IsNumeric check. Appending a space and trimming leaves just the trimmed
        ' key.
        sql = "select * from " & i_tbl & " where " & i_key_name & " = " & kk & Replace(VB.Trim(i_key & Space(1)), "'", "''") & kk
        wRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
        ' An ODBC return code of 0 or 1 (success, or success with information) counts as success;
        ' anything else shows message 32000 and returns False.
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = SQL_SUCCESS Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            'NOP
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            DmyReadDB = False
            Exit Function
        End If
        ' The shared wRS is opened forward-only and read-only, tested for EOF, and closed before
        ' the normal return.
        If wRS.EOF Then
            DmyReadDB = False
        Else
            DmyReadDB = True
        End If
        wRS.Close()
    End Function
    '
    Public Sub Input2Num(ByRef num As System.Windows.Forms.TextBox, ByRef imax As Short, ByRef fmax As Short, ByRef cnv As Short)
        ' Rewrites the text box in place: keeps a leading sign, digits, one decimal point and
        ' commas, limits integer digits to imax and fraction digits to fmax, and when cnv is 1
        ' regroups the integer part with commas every three digits. The caret position s is
        ' carried through the passes as r, then p, so it stays after the same character.
        Dim b1 As Short
        Dim b2 As Short
        Dim prevchr As New VB6.FixedLengthString(1)
        Dim tmpstr As String
        Dim tmp As String
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim L As Integer
        Dim k1 As Integer
        Dim m As Integer
        Dim n As Integer
        Dim o As Integer      '紅葉カンマ用変数
        Dim chrtmp As New VB6.FixedLengthString(1)
        Dim p As Integer      '紅葉カンマ用変数
        Dim q As Integer
        Dim r As Integer      '紅葉カンマ用変数
        Dim s As Integer
        Dim t As Integer
        '
        Static escflag As Integer
        '
        If escflag = 0 Then
            ' escflag is Static, so it survives between calls; while it is 1, a nested call, such
            ' as one raised by the num.Text assignment below, does nothing.
            escflag = 1
            s = num.SelectionStart '紅葉カンマ用
            r = s
            t = Len(Trim(num.Text))
            tmpstr = ""
            j = 0
            k = 0
            m = 0
            i = 0
            ' Pass 1 drops a dot when fmax is 0, a comma at the start, right after another comma
            ' or after the decimal point, and anything other than a first-position sign, digit,
            ' comma or dot. Each character these tests drop at or before the caret moves r back by
            ' one; m and i count integer and fraction digits.
            For L = 1 To t
                chrtmp.Value = Mid(Trim(num.Text), L, 1)
                If (L = 1 And chrtmp.Value = "+") Or (L = 1 And chrtmp.Value = "-") Or chrtmp.Value = "," Or chrtmp.Value = "." Or ("0" <= chrtmp.Value And chrtmp.Value <= "9") Then
                    If (fmax = 0 And chrtmp.Value = ".") Or (L = 1 And chrtmp.Value = ",") Or (L > 1 And chrtmp.Value = "," And prevchr.Value = ",") Or (j = 1 And chrtmp.Value = ",") Then
                        If (L <= s) Then
                            r = r - 1
                        End If
                        GoTo ChkNumNext
                    End If
                    If j = 0 Or chrtmp.Value <> "." Then
                        tmpstr = tmpstr & chrtmp.Value
                    End If
                    If chrtmp.Value = "." Then
                        j = 1
                    End If
                    If "0" <= chrtmp.Value And chrtmp.Value <= "9" Then
                        If j = 0 Then
                            m = m + 1
                        ElseIf j = 1 Then
                            i = i + 1
                        End If
                    End If
                Else
                    If L <= s Then
                        r = r - 1
                    End If
                End If
                prevchr.Value = chrtmp.Value
ChkNumNext:
            Next
            ' With too many integer digits, b1 0 tells pass 2 to trim them and k becomes imax, the
            ' integer digit count after trimming; k later drives comma placement.
            If m > imax Then
                b1 = 0    ' All Delete Mode
                k = imax  '整数部の桁数終了時のけたかず位置
            Else
                b1 = 1    ' Lest Delete Mode
                k = m     '整数部の桁数終了時のけたかず位置
            End If
            If i > fmax Then
                k1 = 0    '小数部の桁数終了動作
            Else
                k1 = 1    '小数部の桁数終了動作
            End If
            t = Len(Trim(tmpstr))
            tmp = tmpstr
            tmpstr = ""
            j = 0
            p = r '紅葉カンマ用
            m = 0
            i = 0
            ' Pass 2 trims an over-long part by keeping digits in order up to the limit while
            ' skipping the digit at position r, just left of the caret. With imax 3, text "1234"
            ' and the caret after the 4: 1, 2 and 3 are kept, 4 is skipped and p drops from 4 to
            ' 3, giving "123" with the caret at its end.
            For L = 1 To t
                chrtmp.Value = Mid(Trim(tmp), L, 1)
                If chrtmp.Value = "." Then
                    j = 1
                End If
                If "0" <= chrtmp.Value And chrtmp.Value <= "9" Then
                    If j = 0 Then
                        If b1 <> 0 Then
                            tmpstr = tmpstr & chrtmp.Value
                        ElseIf L <> r And m < imax Then
                            tmpstr = tmpstr & chrtmp.Value
                            m = m + 1
                        ElseIf L <= r Then
                            p = p - 1
                        End If
                    ElseIf j = 1 Then
                        If k1 <> 0 Then
                            tmpstr = tmpstr & chrtmp.Value
                        ElseIf L <> r And i < fmax Then
                            tmpstr = tmpstr & chrtmp.Value
                            i = i + 1
                        ElseIf L <= r Then
                            p = p - 1
                        End If
                    End If
                Else
                    ' Signs, dots and commas pass through this step unchanged.
                    tmpstr = tmpstr & chrtmp.Value
                End If
            Next
            If cnv <> 1 Then GoTo ChkNumEnd
            t = Len(Trim(tmpstr))
            tmp = tmpstr
            tmpstr = ""
            j = 0
            o = p '紅葉カンマ用
            '紅葉カンマ処理
            For L = 1 To t
                chrtmp.Value = Mid(Trim(tmp), L, 1)
                If chrtmp.Value <> "," Then
                    If 0 < k And "0" <= chrtmp.Value And chrtmp.Value <= "9" Then
                        If j = 1 And k Mod 3 = 0 Then
                            tmpstr = tmpstr & ","
                            If L <= o Then
                                p = p + 1
                            End If
                        End If
                        k = k - 1
                        j = 1
                    End If
                    tmpstr = tmpstr & chrtmp.Value
                Else
                    If L <= o Then
                        p = p - 1
                    End If
                End If
            Next
ChkNumEnd:
            ' Text and caret are written back, then the flag is cleared so the next edit is
            ' processed.
            num.Text = tmpstr
            num.SelectionStart = p '紅葉カンマ用
            escflag = 0
        End If
    End Sub
    Public Function DecimalFormat(ByVal i_value As Object, ByRef i_seisuubu As Short, ByRef i_syousuubu As Short) As String
        Dim wk As String
        Dim seisuu_str As String
        Dim syousuu_str As String
        Dim digit As Short

        ' Builds a format pattern of i_seisuubu - 1 "#" signs and a "0", plus a point and
        ' i_syousuubu "0"s when that is above 0: (3, 2) gives "##0.00", so 5 formats as "5.00". An
        ' i_seisuubu of 0 or less falls back to 9 "#" signs.
        digit = i_seisuubu - 1
        If digit < 0 Then
            digit = 9
        End If
        seisuu_str = StrDup(digit, "#") & "0"
        syousuu_str = StrDup(i_syousuubu, "0")
        If i_syousuubu > 0 Then
            wk = seisuu_str & "." & syousuu_str
        Else
            wk = seisuu_str
        End If
        DecimalFormat = VB6.Format(i_value, wk)

    End Function

    Public Declare Function GetPrivateProfileSection Lib "kernel32" Alias "GetPrivateProfileSectionA" (ByVal lpAppName As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    '【宣言】
    Declare Function LoadLibrary Lib "kernel32" Alias "LoadLibraryA" (ByVal lpLibFileName As String) As Integer 'ライブラリロード
    Declare Function FreeLibrary Lib "kernel32" (ByVal hLibModule As Integer) As Integer              'ライブラリ解放
    Private Declare Function LoadString Lib "user32" Alias "LoadStringA" (ByVal hInstance As Integer, ByVal wID As Integer, ByVal lpBuffer As String, ByVal nBufferMax As Integer) As Integer

    Private Declare Function DeleteObject Lib "gdi32" (ByVal hObject As Integer) As Integer 'GDIオブジェクト削除

    '【API】
    Private Declare Function LoadBitmap Lib "user32" Alias "LoadBitmapA" (ByVal hInstance As Integer, ByVal lpBitmapName As Integer) As Integer
    Private Declare Function SetClipboardData Lib "user32" (ByVal wFormat As Integer, ByVal hMem As Integer) As Integer
    Private Declare Function EmptyClipboard Lib "user32" () As Integer
    Private Declare Function CloseClipboard Lib "user32" () As Integer
    Private Declare Function OpenClipboard Lib "user32" (ByVal hwnd As Integer) As Integer
    Private Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal vLeft As Integer, ByVal vTop As Integer, ByVal vWidth As Integer, ByVal vHeight As Integer, ByVal vFlag As Integer) As Integer
    Declare Function MoveWindow Lib "user32" (ByVal hwnd As Integer, ByVal x As Integer, ByVal y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal bRepaint As Integer) As Integer
    Declare Function SMmGetDriverFileName Lib "SDDMDH2.DLL" (ByVal lpszMachiName As String) As String
    Declare Function MD_OthMacLasCutDLG Lib "OthMacNCEdit.dll" (ByVal DRIVER_FILE_NAME As String, ByVal SelectMcnk As String, ByVal SelectSetudanLascrmk As String, ByVal wk_type As Integer) As Integer
    Public Declare Function BrirevanOthMacCondDLG Lib "OthMacNCEdit.dll" (ByVal mode As Integer, ByVal msg_mode As Integer, ByVal mac_type As Integer, ByVal mcn_name As String, _
                                                                         ByVal lasmat_name As String, ByVal matzai_name As String, ByVal mat_thick As Double, ByVal get_path As String) As Integer
    Public Declare Function BrirevanPDLOthMacLasCutDLG Lib "OthMacNCEdit.dll" (ByVal mac_name As String, ByVal ap100mactype As Integer, ByVal lasmat_name As String, ByVal lascut_type As Integer) As Integer
    Public Declare Function BrirevanPDLOthMacLasCutFileCopy Lib "OthMacNCEdit.dll" (ByVal org_mac_name As String, ByVal org_lasmat_name As String, ByVal new_mac_name As String, ByVal new_lasmat_name As String) As Integer

    Public Declare Function BrirevanPDLOthMacLasCutFileDelete Lib "OthMacNCEdit.dll" (ByVal mac_name As String, ByVal lasmat_name As String) As Integer
    Public Declare Function EnableWindow Lib "user32" (ByVal hwnd As IntPtr, ByVal bTrue As Integer) As Integer

    'ODBC CONST

    Public Declare Function SQLAllocConnect Lib "odbc32.dll" (ByVal henv As Integer, ByRef phdbc As Integer) As Short
    Public Declare Function SQLAllocEnv Lib "odbc32.dll" (ByRef phenv As Integer) As Short
    Public Declare Function SQLDriverConnect Lib "odbc32.dll" (ByVal hdbc As Integer, ByVal hwnd As Integer, ByVal szCSIn As String, ByVal cbCSIn As Short, ByVal szCSOut As String, ByVal cbCSMax As Short, ByRef cbCSOut As Short, ByVal fDrvrComp As Short) As Short
    Public Declare Function SQLDisconnect Lib "odbc32.dll" (ByVal hdbc As Integer) As Short
    Public Declare Function SQLFreeEnv Lib "odbc32.dll" (ByVal henv As Integer) As Short
    Public Declare Function SQLFreeConnect Lib "odbc32.dll" (ByVal hdbc As Integer) As Short

    Declare Function SMmGetServerName Lib "SDDMDH2.DLL" (ByRef hwnd As Integer) As String

    Public Const SQL_ERROR As Integer = (-1)
    Public Const SQL_INVALID_HANDLE As Integer = (-2)
    Public Const SQL_NO_DATA_FOUND As Integer = (100)
    ''' <summary>
    ''' DmyReadDB compares the first RDO error's return code with this value.
    ''' </summary>
    Public Const SQL_SUCCESS As Integer = (0)
    ''' <summary>
    ''' These three are driver-completion values for the fDrvrComp argument of SQLDriverConnect.
    ''' </summary>
    Public Const SQL_DRIVER_COMPLETE As Integer = (1)
    Public Const SQL_DRIVER_PROMPT As Integer = (2)
    Public Const SQL_DRIVER_COMPLETE_REQUIRED As Integer = (3)


    'DLL LOADING
    Public hLib As Integer
    '
    Private Const HWND_TOP As Short = 0
    Private Const HWND_TOPMOST As Short = -1
    Private Const HWND_NOTOP As Short = -2
    '
    Private Const SWP_NOSIZE As Short = &H1
    Private Const SWP_NOMOVE As Short = &H2
    Private Const SWP_NOACTIVATE As Short = &H10
    'Return Val. of 3.3 PDL
    Public Const OTH_PDL_RET_NORM As Short = 0           '戻り値が０の場合は、デベロッパの開発したアプリが正常終了した。
    Public Const OTH_PDL_RET_SYSTEM_ERR As Short = -1    '戻り値が－１の場合は、システムエラーが発生した。
    Public Const OTH_PDL_RET_SENDVALUE_ERR As Short = -2       '戻り値が－２の場合は、Sddへ値を返した時エラーが発生した。
    'Datas For machine
    Public PDLMode As Boolean
    Public MACHINE_D_Mode As Boolean
    '
    Public Const L_SEISU_1 As Short = 1
    Public Const L_SEISU_2 As Short = 2
    Public Const L_SEISU_3 As Short = 3
    Public Const L_SEISU_4 As Short = 4
    Public Const L_SEISU_5 As Short = 5
    Public Const L_SEISU_6 As Short = 6
    Public Const L_SEISU_7 As Short = 7

    Public Const L_MACMCNK As Short = 20
    '
    ' Machine Leader

    Public MasinfDB As RDO.rdoConnection
    Public MacmtRS As RDO.rdoResultset
    Public PxmacRS As RDO.rdoResultset
    Public MatimRS As RDO.rdoResultset
    Public LulptRS As RDO.rdoResultset
    Public CdecsRS As RDO.rdoResultset
    Public LashdRS As RDO.rdoResultset
    Public NctimRS As RDO.rdoResultset
    Public NcprmRS As RDO.rdoResultset
    Public MadhmRS As RDO.rdoResultset
    Public PxlneRS As RDO.rdoResultset
    Public PxboxRS As RDO.rdoResultset
    Public PltimRS As RDO.rdoResultset
    Public PlprmRS As RDO.rdoResultset
    Public WshotRS As RDO.rdoResultset
    Public UsropRS As RDO.rdoResultset
    Public TrnptRS As RDO.rdoResultset
    Public TkoutRS As RDO.rdoResultset
    Public TapinRS As RDO.rdoResultset
    Public HoldrRS As RDO.rdoResultset
    Public MacalRS As RDO.rdoResultset
    Public CedgeRS As RDO.rdoResultset
    Public CuthdRS As RDO.rdoResultset
    Public ClumpRS As RDO.rdoResultset
    Public CprocRS As RDO.rdoResultset
    Public CpiasRS As RDO.rdoResultset
    Public RawmtRS As RDO.rdoResultset
    Public RefmcnRS As RDO.rdoResultset       '台形対応共通テーブル

    ''' <summary>
    ''' Scratch resultset shared across the module; DmyReadDB assigns it and closes it, so it holds
    ''' no open result after that call returns normally.
    ''' </summary>
    Public wRS As RDO.rdoResultset
    Public CurRS As RDO.rdoResultset
    Public Machine_OpRS As RDO.rdoResultset
    Public CurRS2 As RDO.rdoResultset

    Public Const NOT_MACMT_ADD As String = "ADD"
    Public Const NOT_MACMT_CHG As String = "CHG"
    Public Const NOT_MACMT_DEL As String = "DEL"
    Public Const NOT_MACMT_CPY As String = "COPY"
    Public Const NOT_PRINT_OUT As String = "PRNT"

    ''' <summary>
    ''' Key/data pair used by the lookup tables declared below.
    ''' </summary>
    Public Structure ContentsType
        Dim key As String
        Dim Data As String
    End Structure
    '
    Public Add_Machine_MakerTbl() As ContentsType
    Public DspMcnTypeStrTbl() As ContentsType
    '
    ' Authorization of User
    Public UserCanAddFlg As Boolean
    Public UserCanChgFlg As Boolean
    Public UserCanDelFlg As Boolean
    Public UserCanCpyFlg As Boolean
    Public UserCanPrntFlg As Boolean
    'DSP Mode Value
    Public EditMode As Short
    Public Const EDIT_DSP As Short = 100
    Public Const EDIT_ADD As Short = 200
    ''' <summary>
    ''' The control subclasses compare EditMode with the literal 300, which equals this value.
    ''' </summary>
    Public Const EDIT_CHG As Short = 300
    Public Const EDIT_CPY As Short = 400
    Public Const EDIT_DEL As Short = 500

    Public Const MCN_KIND_LEN As Short = 5
    '
    Public Const MCN_KIND_APERIO_1 As String = "APE1"
    Public Const MCN_KIND_APERIO_2 As String = "APE2"
    Public Const MCN_KIND_LASER As String = "LASR"
    Public Const MCN_KIND_OTHER As String = "ETCX"
    Public Const MCN_KIND_OTHER_COMPANY As String = "OTHC"
    Public Const MCN_KIND_LIBRA As String = "LIBR"
    Public Const MCN_KIND_SINGLE_HEAD As String = "SNGH"
    Public Const MCN_KIND_VL As String = "VLLS"

    Public Const MCN_NC_TYPE_LEN As Short = 5

    Public Const CHK_ON As Short = 1
    Public Const CHK_OFF As Short = 0
    Public SelectMcnk As String
    Public SelectMcnKind As Short
    Public SelectMcnNCType As Integer
    Public SelectMcnEtc As String
    Public SelectGroupName As String

    Public Const MCN_ETC_NOT_ETC As String = "--"
    Public Const MCN_ETC_OK As String = "OK"
    Public Const MCN_ETC_KARI As String = "KR"

    Public WhichListSelected As String
    Public PrintObj As Short
    Public Const PRINT_MACMT_LIST As Short = 1
    Public Const PRINT_SEL_MACMT As Short = 2
    Public ErrArgCnt As Short
    ''' <summary>
    ''' Ten slots, 0 to 9, matching the single digit that follows &amp;P in message texts; callers
    ''' set ErrArgCnt to the number of filled slots before calling DspErrMsg.
    ''' </summary>
    Public ErrArgTbl(9) As String
    Public ErrMsgString As String
    Public ErrLevel As String
    '
    Public gl_keta As Short
    '
    'low value/High Value
    Public LowValue9999 As Double
    Public HighValue9999 As Double
    '
    'BUTTON STATUS
    Public BtnStatus As Boolean
    '
    'SCREEN COLOR
    Public Const COLOR_DSP As Integer = &HFFFFFF
    ''' <summary>
    ''' SetUpControls passes this and COLOR_DSP through ColorTranslator.FromOle, which reads them in
    ''' OLE BGR byte order.
    ''' </summary>
    Public Const COLOR_EDIT As Integer = &HC0FFFF
    '
    Public Const TEXT_STRING As Short = 1
    Public Const TEXT_VALUE As Short = 2
    '
    Public Const L_SEISU_10 As Short = 10
    Public Const L_SEISU_14 As Short = 14
    Public Const L_SEISU_16 As Short = 16
    '
    Public PLPRMplsxTbl(3) As ContentsType
    Public PLPRMplsxTblCnt As Short
    Public HOLDRtypxTbl(3) As ContentsType
    Public HOLDRtypxTblCnt As Short
    Public CLUMPcltxTbl(4) As ContentsType
    Public CLUMPcltxTblCnt As Short
    Public CLUMPspoxTbl(4) As ContentsType
    Public CLUMPspoxTblCnt As Short
    Public CLUMPchkTbl(3) As ContentsType
    Public CLUMPchkTblCnt As Short
    Public WSHOTopenTbl(5) As ContentsType
    Public WSHOTopenTblCnt As Short
    Public CDECStypxTbl(11) As ContentsType
    Public CDECStypxTblCnt As Short
    Public CDECSchkxTbl(2) As ContentsType
    Public CDECSchkxTblCnt As Short
    Public CDECSmifxTbl(5) As ContentsType
    Public CDECSmifxTblCnt As Short
    Public LULPTbbtxTbl(14) As ContentsType
    Public LULPTbbtxTblCnt As Short
    Public NCPRMumnxTbl(5) As ContentsType
    Public NCPRMumnxTblCnt As Short
    Public NCPRMcpuxTbl(2) As ContentsType
    Public NCPRMcpuxTblCnt As Short
    Public NCPRMcodxTbl(3) As ContentsType
    Public NCPRMcodxTblCnt As Short
    Public LASHDzatxTbl(3) As ContentsType
    Public LASHDzatxTblCnt As Short
    Public LASHDtbtypxTbl(3) As ContentsType
    Public LASHDtbtypxTblCnt As Short
    Public UL_INFKindTbl(3) As ContentsType
    Public UL_INFKindTblCnt As Short
    Public AdPad_KindTbl(2) As ContentsType
    Public AdPad_KindTblCnt As Short
    Public Sub_UseTbl(7) As ContentsType
    Public Sub_UseTblCnt As Short
    Public RangeTbl(5) As ContentsType
    Public RangeTblCnt As Short
    Public ShapeTbl(2) As ContentsType
    Public ShapeTblCnt As Short
    Public Station_typeTbl(3) As ContentsType
    Public Station_typeTblCnt As Short
    Public RAIL_CON_Tk_kindTbl(8) As ContentsType
    Public RAIL_CON_Tk_kindTblCnt As Short
    Public RAIL_CON_Final_cut_devTbl(4) As ContentsType
    Public RAIL_CON_Final_cut_devTblCnt As Short
    Public CDECS_LineDefType1x As Short
    Public CDECS_LineDefMax1x As Single
    Public CDECS_LineDefType2x As Short
    Public CDECS_LineDefMax2x As Single
    Public CDECS_LineDefType3x As Short
    Public CDECS_LineDefMax3x As Single
    Public CDECS_LineDefType4x As Short
    Public CDECS_LineDefMax4x As Single
    Public CDECS_LineDefType5x As Short
    Public CDECS_LineDefMax5x As Single
    Public CDECS_ArcDefType1x As Short
    Public CDECS_ArcDefMax1x As Single
    Public CDECS_ArcDefType2x As Short
    Public CDECS_ArcDefMax2x As Single
    Public CDECS_ArcDefType3x As Short
    Public CDECS_ArcDefMax3x As Single
    Public CDECS_ArcDefType4x As Short
    Public CDECS_ArcDefMax4x As Single
    Public CDECS_ArcDefType5x As Short
    Public CDECS_ArcDefMax5x As Single
    Public CDECS_EtcDefType1x As Short
    Public CDECS_EtcDefMax1x As Single
    Public CDECS_EtcDefType2x As Short
    Public CDECS_EtcDefMax2x As Single
    Public CDECS_EtcDefType3x As Short
    Public CDECS_EtcDefMax3x As Single
    Public CDECS_EtcDefType4x As Short
    Public CDECS_EtcDefMax4x As Single
    Public CDECS_EtcDefType5x As Short
    Public CDECS_EtcDefMax5x As Single
    Public CDESS_EtcDefChekx As Short
    Public Add_Machine_MakerTblCnt As Short
    Public DspMcnTypeStrTblCnt As Short
    '
    ' What SQL Roots get error
    Public gl_fromproc As String
    '
    Public WithEvents AriLst As AxComctlLib.AxListView
    '
    'テキストボックス制御クラス
    Public Class TextBoxEx
        Inherits System.Windows.Forms.TextBox
        ''' <summary>
        ''' Outside change mode (EditMode not 300) messages numbered 512-522 and 256-264 return here
        ''' without reaching the base procedure, so the text box never processes them; in change
        ''' mode every message passes through.
        ''' </summary>
        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
            If Module1.EditMode <> 300 AndAlso ((512 <= m.Msg And 522 >= m.Msg) Or (256 <= m.Msg And 264 >= m.Msg)) Then
                Exit Sub
            End If
            MyBase.WndProc(m)
        End Sub
    End Class
    '
    Public Class RadioButtonEx
        Inherits System.Windows.Forms.RadioButton
        ''' <summary>
        ''' Same filter as TextBoxEx: the two message ranges are discarded unless EditMode is 300.
        ''' </summary>
        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
            If Module1.EditMode <> 300 AndAlso ((512 <= m.Msg And 522 >= m.Msg) Or (256 <= m.Msg And 264 >= m.Msg)) Then
                Exit Sub
            End If
            MyBase.WndProc(m)
        End Sub
    End Class
    '
    Public Class ComboBoxEx
        Inherits System.Windows.Forms.ComboBox

        ''' <summary>
        ''' Same filter as TextBoxEx, applied to the combo box.
        ''' </summary>
        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
            If Module1.EditMode <> 300 AndAlso ((512 <= m.Msg And 522 >= m.Msg) Or (256 <= m.Msg And 264 >= m.Msg)) Then
                Exit Sub
            End If
            MyBase.WndProc(m)
        End Sub
    End Class
    '
    Public Class ButtonEx
        Inherits System.Windows.Forms.Button

        ''' <summary>
        ''' Same filter as TextBoxEx, applied to the button.
        ''' </summary>
        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
            If Module1.EditMode <> 300 AndAlso ((512 <= m.Msg And 522 >= m.Msg) Or (256 <= m.Msg And 264 >= m.Msg)) Then
                Exit Sub
            End If
            MyBase.WndProc(m)
        End Sub
    End Class
    '
    Public Class CheckBoxEx
        Inherits System.Windows.Forms.CheckBox

        ''' <summary>
        ''' Same filter as TextBoxEx, applied to the check box.
        ''' </summary>
        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
            If Module1.EditMode <> 300 AndAlso ((512 <= m.Msg And 522 >= m.Msg) Or (256 <= m.Msg And 264 >= m.Msg)) Then
                Exit Sub
            End If
            MyBase.WndProc(m)
        End Sub
    End Class
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''
    '' 台形対応　画面クリック不能(TreeView)制御クラス
    ''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Class TreeViewEx
        Inherits System.Windows.Forms.TreeView

        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
            ' Inverse of the other subclasses: the same two ranges are discarded only while
            ' EditMode is 300, so the tree processes them in every other mode.
            If Module1.EditMode = 300 AndAlso ((512 <= m.Msg And 522 >= m.Msg) Or (256 <= m.Msg And 264 >= m.Msg)) Then
                Exit Sub
            End If
            MyBase.WndProc(m)
        End Sub
    End Class
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '
    ' キー入力不能(TreeView)制御
    ' 編集中及、画面クリックをフックする
    '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Delegate Function TreeViewWndProcCallBack(ByVal wnd As Integer, ByVal msg As Integer, ByVal wparam As Integer, ByVal lparam As Integer) As Integer

    ''' <summary>
    ''' TreeViewWndProc forwards through this delegate, so it must be set to the procedure to chain
    ''' to before any message is routed there.
    ''' </summary>
    Public TCallBack As TreeViewWndProcCallBack

    Public Function TreeViewWndProc(ByVal wnd As Integer, ByVal msg As Integer, ByVal wparam As Integer, ByVal lparam As Integer) As Integer
        ' Outside mode 300 every message is forwarded unchanged; in mode 300 the two ranges get 0
        ' without forwarding, the same rule TreeViewEx applies.
        If EditMode <> 300 Then
            TreeViewWndProc = TCallBack(wnd, msg, wparam, lparam)
        Else
            If (512 <= msg And 522 >= msg) Or (256 <= msg And 264 >= msg) Then
                TreeViewWndProc = 0
            Else
                TreeViewWndProc = TCallBack(wnd, msg, wparam, lparam)
            End If
        End If
    End Function

    ''' <summary>
    ''' Declared with a delegate parameter so a managed function such as TreeViewWndProc can be
    ''' installed as a window procedure; that delegate must stay referenced while installed, because
    ''' native code keeps only a function pointer.
    ''' </summary>
    Public Declare Function SetWindowLong Lib "user32" Alias "SetWindowLongA" (ByVal hwnd As IntPtr, ByVal nIndex As Integer, ByVal param As TreeViewWndProcCallBack) As IntPtr
    '

End Module
