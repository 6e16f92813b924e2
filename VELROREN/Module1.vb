' Shared state and helpers for a Windows Forms master-maintenance program: global recordsets,
' edit-mode codes, lookup tables, resource string IDs, Win32 declarations and small UI utilities.
' Main loads the resource DLL into hLib, then either hands over to an already running window with
' the same title or shows MainForm. Every later MyLoadResString and GetErrMsg call reads through
' that handle, so Main must run first. EditMode is the shared switch: SetUpControls colours and
' enables controls from it, and the four ...Ex control classes drop mouse and key messages unless
' it is EDIT_ADD or EDIT_CHG.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Module Module1

    Public Const USE_RESUME_NEXT As Boolean = True
    Public Const USE_ODBC As Boolean = True     'DBオブジェクトの決定用のシンボル

    'エラーメッセージを格納してあるファイルの名前
    '2003/07/16 DataBase Access -> Text File Change
    Private Const ERR_MSG_FILE As String = "MASINF.msg"

    '共通メッセージのリソースファイル名
    Public Const RESOURCE_DLL_NAME As String = "VelrorenRc.dll"

    'グローバル変数
    Public TAB0_CAPTION, TAB1_CAPTION As String
    Public MODE_STR_DSP As String
    Public MODE_STR_ADD As String
    Public MODE_STR_CHG As String
    Public MODE_STR_DEL As String
    Public MODE_STR_CPY As String

    Public PRINT_PUNCH_LIST_TITLE As String
    Public PRINT_DAICT_LIST_TITLE As String

    '//2004/09/09 ADD FPD対応
    Public Const RPT_DIR As String = "PRTFORM\"

    Public Const HELP_DIR As String = "HELP\"
    Public Const HELP_FILE As String = "VELROREN.chm"

    Public Const SPTDATA_DIR As String = "DATA\SPTDATA\"
    Public Const SPTDATA_EXTENT As String = ".SP2"

    ''' <summary>
    ''' Root folder of the installation. GetErrMsgFromFile appends "bin\" and the file name
    ''' directly, so the value must end with a path separator and be set before any message is read
    ''' from file.
    ''' </summary>
    Public ASISRootDir As String
    Public SqlConnect As String
    Public Language As String
    ''' <summary>
    ''' Line break that DspErrMsg puts between header and text; while unassigned it adds nothing and
    ''' the message runs on one line.
    ''' </summary>
    Public NL As String

    ''' <summary>
    ''' Raised while code rather than the user is changing displayed values. Main and DoGridSelected
    ''' set it to True around their changes and back to False afterwards, so anything that tests it
    ''' can tell the two apart.
    ''' </summary>
    Public DBToGamenSettingNow As Boolean

    Public SelectTnmk As String         '前回選択した金型No.
    Public SelectDnmk As String         '前回選択した解析No.
    Public SelectShapex As Short        '前回選択した製品形状No.

    Public Const TEXT_STRING As Short = 1
    Public Const TEXT_VALUE As Short = 2

    'テーブルレコードセット
    Public MasinfDB As RDO.rdoConnection
    Public TolcrRS As RDO.rdoResultset
    Public PunchRS As RDO.rdoResultset
    Public DaiifRS As RDO.rdoResultset
    Public DaictRS As RDO.rdoResultset
    Public SptolRS As RDO.rdoResultset
    'FPD対応
    Public CurRS As RDO.rdoResultset
    Public TolifRS As RDO.rdoResultset

    Public Const DB_LOCK_TIMES As Short = 5

    '形状の最大個数
    Public Const SHAPE_MAX As Short = 16
    '口位置の最大個数
    Public Const KIDX_MAX As Short = 20
    '熱処理の種類の最大個数
    Public Const RSZX_MAX As Short = 13

    '【Excel Output Format】
    Public gl_keta As Short             '数値の桁数

    ''' <summary>
    ''' OLE colour values that SetUpControls hands to ColorTranslator.FromOle: COLOR_DSP for
    ''' read-only fields, COLOR_EDIT for fields open for input.
    ''' </summary>
    Public Const COLOR_DSP As Integer = &HFFFFFF
    Public Const COLOR_EDIT As Integer = &HC0FFFF
    Public MainWindowPosX As Short
    Public MainWindowPosY As Short


    '通知するプロシージャからの取得実行権限実行文字列
    Public Const NOT_VELROREN_ADD As String = "PADD"      'マスタ追加
    Public Const NOT_VELROREN_CHG As String = "PCHG"      'マスタ更新
    Public Const NOT_VELROREN_DEL As String = "PDEL"      'マスタ削除
    Public Const NOT_VELROREN_PRT As String = "PPRT"      'マスタ印刷

    'ユーザーのプロシージャ実行権限
    Public UserCanAddFlg As Boolean     'ユーザーマスタ追加権限フラグ
    Public UserCanChgFlg As Boolean     '           更新
    Public UserCanDelFlg As Boolean     '           削除
    Public UserCanPrtFlg As Boolean     '           印刷
    Public BtnStatus As Boolean         'コマンドボタンの状態（使用可能／不能）
    ''' <summary>
    ''' Current operation, one of the EDIT_* codes below. The Ex control classes read it on every
    ''' window message, so a new mode takes effect at once; its initial 0 matches no code and
    ''' behaves as read-only.
    ''' </summary>
    Public EditMode As Short            '現在の操作モード

    ''' <summary>
    ''' Only EDIT_ADD and EDIT_CHG count as editable, both in SetUpControls and in the Ex controls;
    ''' EDIT_DSP, EDIT_CPY and EDIT_DEL leave inputs read-only.
    ''' </summary>
    Public Const EDIT_DSP As Short = 100
    Public Const EDIT_ADD As Short = 200
    Public Const EDIT_CHG As Short = 300
    Public Const EDIT_CPY As Short = 400
    Public Const EDIT_DEL As Short = 500

    ''' <summary>
    ''' Number of entries in use in each matching ...Tbl array below; a count may not pass its
    ''' array's upper bound plus one.
    ''' </summary>
    Public ShapexTblCnt As Short        '形状数マスターのレコード数
    Public AirbswxTblCnt As Short       '空気吸入マーク数マスターのレコード数
    Public EctlswxTblCnt As Short       '冷却水マスターのレコード数
    Public UsesxTblCnt As Short         '使用状態マスターのレコード数
    Public RszxTblCnt As Short          '熱処理マスターのレコード数
    Public KidxTblCnt As Short          '口位置マスターのレコード数
    Public YsgxCmbTblCnt As Short       'Y寸法コンボボックス

    ''' <summary>
    ''' VB array declarations give the upper index, not the length: ShapexTbl(30) has 31 slots (0 to
    ''' 30) and RszxTbl(RSZX_MAX) has 14.
    ''' </summary>
    Public ShapexTbl(30) As ContentsType
    Public AirbswxTbl(5) As ContentsType
    Public EctlswxTbl(5) As ContentsType
    Public UsesxTbl(10) As ContentsType
    Public RszxTbl(RSZX_MAX) As ContentsType
    Public KidxTbl(KIDX_MAX) As ContentsType
    Public YsgxCmbTbl(2) As ContentsType
    Public ShasbcdxTbl(SHAPE_MAX, 10) As String

    Public PHGridColWidth(20) As Short
    Public DieGridColWidth(8) As Short

    'グローバルエラー変数
    Public ErrArgCnt As Short
    ''' <summary>
    ''' Argument values for &amp;Pn placeholders in message text. Only one digit follows &amp;P, so
    ''' indexes 0 to 9 fit exactly in these ten slots.
    ''' </summary>
    Public ErrArgTbl(9) As String
    Public ErrMsgString As String
    ''' <summary>
    ''' MyLoadResPicture passes this as the level output of its retry prompt, so GetErrMsg
    ''' overwrites it with that message's level character.
    ''' </summary>
    Public ErrLevel As String
    ''' <summary>
    ''' DspErrMsg puts the first eight characters of this value at the start of each error box
    ''' header.
    ''' </summary>
    Public gl_fromproc As String

    'メンバー変数
    Public Const SQL_ERROR As Integer = -1
    Public Const SQL_INVALID_HANDLE As Integer = -2
    Public Const SQL_NO_DATA_FOUND As Integer = 100
    Public Const SQL_SUCCESS As Integer = 0
    Public Const SQL_DRIVER_COMPLETE As Integer = 1
    Public Const SQL_DRIVER_PROMPT As Integer = 2
    Public Const SQL_DRIVER_COMPLETE_REQUIRED As Integer = 3

    Private Const HWND_TOP As Short = 0
    Private Const HWND_TOPMOST As Short = -1
    Private Const HWND_NOTOP As Short = -2
    Private Const SWP_NOSIZE As Short = &H1s
    Private Const SWP_NOMOVE As Short = &H2s
    Private Const SWP_NOACTIVATE As Short = &H10s

    Public Structure ContentsType
        Dim key As String
        Dim Data As String
    End Structure

    Private Structure BITMAP
        Dim bmType As Integer
        Dim bmWidth As Integer
        Dim bmHeight As Integer
        Dim bmWidthBytes As Integer
        Dim bmPlanes As Short
        Dim bmBitsPixel As Short
        Dim bmBits As Integer
    End Structure

    Public Structure POINTAPI
        Dim x As Integer
        Dim y As Integer
    End Structure

    Public Declare Function SQLAllocConnect Lib "odbc32.dll" (ByVal henv As Integer, ByRef phdbc As Integer) As Short
    Public Declare Function SQLAllocEnv Lib "odbc32.dll" (ByRef phenv As Integer) As Short
    Public Declare Function SQLDriverConnect Lib "odbc32.dll" (ByVal hdbc As Integer, ByVal hwnd As Integer, ByVal szCSIn As String, ByVal cbCSIn As Short, ByVal szCSOut As String, ByVal cbCSMax As Short, ByRef cbCSOut As Short, ByVal fDrvrComp As Short) As Short
    Public Declare Function SQLDisconnect Lib "odbc32.dll" (ByVal hdbc As Integer) As Short
    Public Declare Function SQLFreeEnv Lib "odbc32.dll" (ByVal henv As Integer) As Short
    Public Declare Function SQLFreeConnect Lib "odbc32.dll" (ByVal hdbc As Integer) As Short

    Private Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal vLeft As Integer, ByVal vTop As Integer, ByVal vWidth As Integer, ByVal vHeight As Integer, ByVal vFlag As Integer) As Integer
    Public Declare Function MoveWindow Lib "user32" (ByVal hwnd As Integer, ByVal x As Integer, ByVal y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal bRepaint As Integer) As Integer
    Public Declare Function ClientToScreen Lib "user32" (ByVal hwnd As Integer, ByRef lpPoint As POINTAPI) As Integer
    Public Declare Function GetCursorPos Lib "user32" (ByRef lpPoint As POINTAPI) As Integer
    Public Declare Function SetCursorPos Lib "user32" (ByVal x As Integer, ByVal y As Integer) As Integer

    Public Declare Function LoadLibrary Lib "kernel32" Alias "LoadLibraryA" (ByVal lpLibFileName As String) As Integer
    Public Declare Function FreeLibrary Lib "kernel32" (ByVal hLibModule As Integer) As Integer
    Private Declare Function LoadString Lib "user32" Alias "LoadStringA" (ByVal hInstance As Integer, ByVal wID As Integer, ByVal lpBuffer As String, ByVal nBufferMax As Integer) As Integer
    Private Declare Function DeleteObject Lib "gdi32" (ByVal hObject As Integer) As Integer

    Public Declare Function LoadBitmap Lib "user32" Alias "LoadBitmapA" (ByVal hInstance As Integer, ByVal lpBitmapName As Integer) As Integer
    Private Declare Function GetBitmapFile Lib "user32" Alias "GetBitmapFileA" (ByVal hBitmap As Integer, ByVal lpBuffer As String, ByVal nBufferMax As Integer) As Integer
    Private Declare Function SetClipboardData Lib "user32" (ByVal wFormat As Integer, ByVal hMem As Integer) As Integer
    Private Declare Function EmptyClipboard Lib "user32" () As Integer
    Private Declare Function CloseClipboard Lib "user32" () As Integer
    Private Declare Function OpenClipboard Lib "user32" (ByVal hwnd As Integer) As Integer

    Public Declare Function GetPrivateProfileSection Lib "kernel32" Alias "GetPrivateProfileSectionA" (ByVal lpAppName As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Public Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Public Declare Function DeleteFile Lib "kernel32" Alias "DeleteFileA" (ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' Handle to the resource DLL loaded in Main; MyLoadResString and GetErrMsg read every string
    ''' through it.
    ''' </summary>
    Public hLib As Integer

    'Windowsのフォントの依存性を無視するための対策
    Public Const ID_FONT_NAME As Short = 10000      'フォント名
    Public Const ID_FONT_SIZE As Short = 10001      'フォントサイズ
    '画面共通
    Public Const ID_TTL_VELROREN As Short = 10
    Public Const ID_DSP As Short = 20
    Public Const ID_ADD As Short = 21
    Public Const ID_CHG As Short = 22
    Public Const ID_DEL As Short = 23
    Public Const ID_CPY As Short = 24
    Public Const ID_PRT As Short = 25
    'メニュー
    Public Const ID_MENU_FILE As Short = 30
    Public Const ID_MENU_FILE_ADD As Short = 31
    Public Const ID_MENU_FILE_CHG As Short = 32
    Public Const ID_MENU_FILE_DEL As Short = 33
    Public Const ID_MENU_FILE_END As Short = 34
    Public Const ID_MENU_DISP As Short = 35
    Public Const ID_MENU_DISP_REF As Short = 36
    Public Const ID_MENU_PRINT As Short = 37
    Public Const ID_MENU_PRINT_PREV As Short = 38
    Public Const ID_MENU_PRINT_OUT As Short = 39
    Public Const ID_MENU_HELP As Short = 40
    Public Const ID_MENU_HELP_TOPIC As Short = 41
    Public Const ID_MENU_HELP_VERSION As Short = 42
    'ボタン
    Public Const ID_BTN_OK As Short = 50
    Public Const ID_BTN_CANCEL As Short = 51
    Public Const ID_BTN_APPLY As Short = 52
    Public Const ID_BTN_RELATION As Short = 53
    Public Const ID_BTN_SITUATION As Short = 54
    Public Const ID_BTN_DISPALL As Short = 55
    Public Const ID_BTN_SET As Short = 56
    'ラジオボタン
    Public Const ID_OPT_ON As Short = 57
    Public Const ID_OPT_OFF As Short = 58
    'ラベル
    Public Const ID_LBL_MODE As Short = 59

    '形状
    Public Const ID_SHAPE_ALL As Short = 60
    Public Const ID_XSGX_X As Short = 61
    Public Const ID_XSGX_D As Short = 62
    Public Const ID_XSGX_M As Short = 63
    Public Const ID_XSGX_A As Short = 64
    Public Const ID_YSGX_Y As Short = 65
    Public Const ID_YSGX_UD As Short = 66
    Public Const ID_YSGX_B As Short = 67
    Public Const ID_RSGX_R As Short = 68

    'テキスト（VELROREN）
    Public Const ID_TNMK As Short = 70
    Public Const ID_KIDX As Short = 71
    Public Const ID_SHAPEX As Short = 72
    Public Const ID_RSZX As Short = 73
    Public Const ID_TLANGX As Short = 74
    Public Const ID_USES1X As Short = 75
    Public Const ID_USES2X As Short = 76
    Public Const ID_USES3X As Short = 77
    Public Const ID_USES4X As Short = 78
    Public Const ID_AIRBSWX As Short = 79
    Public Const ID_SHASBCDX As Short = 80
    Public Const ID_VIPMCDX As Short = 81
    Public Const ID_SLTNMX As Short = 82
    Public Const ID_ECTLSWX As Short = 83
    Public Const ID_AXSPEDX As Short = 84
    Public Const ID_UDCLMCDX As Short = 85
    Public Const ID_TBARCDX As Short = 86
    Public Const ID_FANGX As Short = 87
    Public Const ID_TLCMT As Short = 88
    Public Const ID_PROJHTX As Short = 89

    'DSP
    Public Const ID_TTL_SDDPNHDI As Short = 100      '製品図保存
    Public Const ID_SET As Short = 110      '説明
    Public Const ID_FDNMK As Short = 111    '前回の解析No.
    Public Const ID_CCLAX As Short = 112    '取込データ格納ディレクトリ名
    Public Const ID_TTL_SDDPNHSI As Short = 200      'タイトル取り込み画面
    Public Const ID_TLITLMK As Short = 210  'タイトルマーク
    Public Const ID_TLITNOX As Short = 211  'タイトルナンバー

    'タブストリップは、その文字列そのものを言語対応用ファイルから、取得
    Public Const ID_TAB0_CAPTION As Short = 300
    Public Const ID_TAB1_CAPTION As Short = 301
    Public Const ID_PRINT_PUNCH_LIST_TITLE As Short = 302
    Public Const ID_PRINT_DAICT_LIST_TITLE As Short = 303

    'ビットマップ
    Public Const ID_BR_BMP As Short = 540   '口位置工具
    Public Const ID_CR_BMP As Short = 541   '加工線
    Public Const ID_DD_BMP As Short = 542   '寸法線
    Public Const ID_KI_BMP As Short = 543   '木口面記入工具
    Public Const ID_NO_BMP As Short = 544   'ナンバー
    Public Const ID_OB_BMP As Short = 545   '三角キープロファイル
    Public Const ID_RE_BMP As Short = 546   '長円
    Public Const ID_RO_BMP As Short = 547   '四角工具
    Public Const ID_RR_BMP As Short = 548   '凹R
    Public Const ID_SD_BMP As Short = 549   '三角工具
    Public Const ID_SQ_BMP As Short = 550   '正方形
    Public Const ID_TP_BMP As Short = 551   '凸R
    Public Const ID_TR_BMP As Short = 552   '三角キープロファイル勝手キー（先角）

    '******SDDPOPTION
    Public Const ID_MSG_PNH0001 As Short = 30001
    ''' <summary>
    ''' Message IDs read through GetErrMsg; each entry must begin with a one-character level, then
    ''' one separator character, then the text with any &amp;Pn placeholders.
    ''' </summary>
    Public Const ID_MSG_PNH0002 As Short = 30002
    Public Const ID_MSG_PNH0003 As Short = 30003
    Public Const ID_MSG_PNH0004 As Short = 30004
    Public Const ID_MSG_PNH0005 As Short = 30005
    Public Const ID_MSG_PNH0006 As Short = 30006
    Public Const ID_MSG_PNH0030 As Short = 30030
    Public Const ID_MSG_PNH0031 As Short = 30031
    Public Const ID_MSG_PNH0032 As Short = 30032
    Public Const ID_MSG_PNH0033 As Short = 30033
    Public Const ID_MSG_PNH0034 As Short = 30034
    Public Const ID_MSG_PNH0035 As Short = 30035
    Public Const ID_MSG_PNH0036 As Short = 30036
    Public Const ID_MSG_PNH0037 As Short = 30037
    Public Const ID_MSG_PNH0038 As Short = 30038
    Public Const ID_MSG_PNH0050 As Short = 30050
    Public Const ID_MSG_PNH0051 As Short = 30051
    Public Const ID_MSG_PNH0052 As Short = 30052
    Public Const ID_MSG_PNH0053 As Short = 30053
    Public Const ID_MSG_PNH0054 As Short = 30054
    Public Const ID_MSG_PNH0055 As Short = 30055
    Public Const ID_MSG_PNH0056 As Short = 30056
    Public Const ID_MSG_PNH0057 As Short = 30057
    Public Const ID_MSG_PNH0058 As Short = 30058
    Public Const ID_MSG_PNH0059 As Short = 30059
    Public Const ID_MSG_PNH0060 As Short = 30060
    Public Const ID_MSG_PNH0061 As Short = 30061
    Public Const ID_MSG_PNH0062 As Short = 30062
    Public Const ID_MSG_PNH0063 As Short = 30063
    Public Const ID_MSG_PNH0064 As Short = 30064
    Public Const ID_MSG_PNH0065 As Short = 30065
    Public Const ID_MSG_PNH0066 As Short = 30066
    Public Const ID_MSG_PNH0200 As Short = 30200
    Public Const ID_MSG_PNH1000 As Short = 31000
    Public Const ID_MSG_PNH1002 As Short = 31002
    Public Const ID_MSG_PNH1003 As Short = 31003
    Public Const ID_MSG_PNH2000 As Short = 32000
    ''' <summary>
    ''' Declared Integer from here on because 33000 and above exceed Short's maximum of 32767.
    ''' </summary>
    Public Const ID_MSG_PNH3000 As Integer = 33000
    Public Const ID_MSG_PNH3001 As Integer = 33001
    Public Const ID_MSG_PNH3002 As Integer = 33002
    Public Const ID_MSG_PNH3003 As Integer = 33003

    ''' <summary>
    ''' Whatever the 255-character buffer holds after LoadString has its nulls removed and
    ''' surrounding spaces trimmed, so the spaces it starts with never reach the caller. An entry
    ''' "ABC" written as "ABC", a null and 251 spaces comes back as "ABC"; if nothing is written the
    ''' result is empty.
    ''' </summary>
    Public Function MyLoadResString(ByRef i_hinstance As Integer, ByRef i_res_id As Integer) As String

        'バッファの準備
        Dim buf As New VB6.FixedLengthString(255)

        '文字列の読み込み
        Dim fintLoadCnt As Integer
        fintLoadCnt = LoadString(i_hinstance, i_res_id, buf.Value, 255)
        MyLoadResString = Trim(Replace(Trim(buf.Value), vbNullChar, ""))

    End Function

    ''' <summary>
    ''' Turns a bitmap resource into an Image read from the file behind its handle (GetBitmapFile);
    ''' the clipboard calls with format 2 (CF_BITMAP) are kept from the Windows version.
    ''' </summary>
    Public Function MyLoadResPicture(ByRef i_hwnd As Integer, ByRef i_hinstance As Integer, ByRef i_res_id As Integer) As System.Drawing.Image

' Resume target: after the user chooses Retry the whole load, from LoadBitmap on, runs again.
RetryLoad:

        ' Any failure below jumps to TrapError; only error 521 offers a retry, and every other
        ' error ends the function with Nothing as its result.
        On Error GoTo TrapError
        Err.Clear()

        'リソースからビットマップをロード
        Dim Bhd As Integer : Bhd = LoadBitmap(i_hinstance, i_res_id)

        'クリップボードを空にした後、ビットマップをセット
        Dim res As Integer : res = OpenClipboard(i_hwnd)
        res = EmptyClipboard()
        ' A nonzero return means the clipboard accepted the handle, which decides below whether it
        ' is released here.
        res = SetClipboardData(2, Bhd)
        ' Once set, the bitmap belongs to the clipboard and must not be deleted here.
        Dim Owned As Boolean : Owned = (res <> 0)
        res = CloseClipboard()

        'クリップボードからpictureオブジェクトを取得
        Dim BmpFile As String : BmpFile = Space(260)
        ' The return value is taken as the length of the path written into the 260-character
        ' buffer, and Left keeps only that part; a return of 0 gives an empty path, Image.FromFile
        ' raises, and control goes to TrapError.
        res = GetBitmapFile(Bhd, BmpFile, 260)
        MyLoadResPicture = System.Drawing.Image.FromFile(Left(BmpFile, res))

        ' The handle is released only when the clipboard did not take it, and only after the image
        ' has been read.
        If Not Owned Then res = DeleteObject(Bhd)

        Exit Function

TrapError:

        If Err.Number = 521 Then
            ' Builds the retry prompt from the shared ErrArgCnt and ErrArgTbl and stores the
            ' message level into ErrLevel.
            Dim msg As String : msg = GetErrMsg(ID_MSG_PNH3003, ErrLevel, ErrArgCnt, ErrArgTbl)
            res = MsgBox(msg, vbRetryCancel, "")
            If res = vbRetry Then
                ' Clears the error and restarts at RetryLoad; choosing Cancel falls through and
                ' the function returns Nothing.
                Resume RetryLoad
            End If
        End If

    End Function

    ''' <summary>
    ''' Returns the text of the first line in the message file whose code matches i_code, with
    ''' placeholders filled, and puts that line's level in o_levx. The result is "error occured!"
    ''' both when the file cannot be opened and when no line matches, and o_levx is then left as it
    ''' was. File number 1 is used, so a caller must not hold it open across this call.
    ''' </summary>
    Public Function GetErrMsgFromFile(ByRef i_code As String, ByRef o_levx As String, ByRef i_arg_cnt As Short, ByRef i_arg() As String) As String

        Dim pos As Short
        Dim arg_no As Short
        Dim arg_pos As Short

        Dim strFileLine As String
        Dim strMsgCode As String
        Dim strMsgLevx As String
        Dim strMsgContent As String

        Dim aryMsg() As String : ReDim aryMsg(3)

        ' With errors ignored, a failure on one line does not stop the scan; the open is the only
        ' step whose error is checked.
        On Error Resume Next
        Err.Clear()

        'msgファイルオープン
        Dim errMsg As String
        GetErrMsgFromFile = ""
        ' Closing number 1 first keeps a handle left open on it from blocking the FileOpen below.
        FileClose(1)
        Err.Clear()
        FileOpen(1, ASISRootDir & "bin\" & ERR_MSG_FILE, OpenMode.Input, OpenAccess.Read)
        ' Set after the open so it is the value returned when the loop finds no matching code.
        errMsg = "error occured!"
        If Err.Number <> 0 Then
            GetErrMsgFromFile = errMsg
            Exit Function
        End If
        Do While Not EOF(1)
            strFileLine = LineInput(1)

            ' Skipping blank lines keeps them from parsing to an empty code that a blank i_code
            ' would match.
            If Trim(strFileLine) = "" Then
                GoTo Continue_Next
            End If

            PickUpItemByCOM(strFileLine, strMsgCode, strMsgLevx, strMsgContent)

            ' Only i_code is trimmed, so a code in the file must carry no spaces around it to
            ' match.
            If strMsgCode = Trim(i_code) Then

                'MsgLevel取得
                o_levx = Trim(strMsgLevx)

                'エラーメッセージ取得
                errMsg = Trim(strMsgContent)

                ' Each pass replaces the first remaining three-character token &Pn with
                ' Trim(i_arg(n)). For "File &P0 x" with i_arg(0) = "A.DAT", arg_pos is 6, Left
                ' keeps "File ", Right keeps the last 10 - 6 - 2 = 2 characters, giving "File
                ' A.DAT x". pos counts replacements, so at most i_arg_cnt are made and any further
                ' tokens stay in the text.
                arg_pos = InStr(1, errMsg, "&P", CompareMethod.Text)
                pos = 0
                Do While arg_pos <> 0
                    pos = pos + 1
                    '引数の数は0から始る
                    If pos > i_arg_cnt Then
                        Exit Do
                    End If
                    arg_no = CShort(Mid(errMsg, arg_pos + 2, 1))
                    errMsg = Left(errMsg, arg_pos - 1) & Trim(i_arg(arg_no)) & Right(errMsg, Len(errMsg) - arg_pos - 2)
                    arg_pos = InStr(1, errMsg, "&P", CompareMethod.Text)
                Loop

                ' Stops at the first matching code; later lines with the same code are never read.
                Exit Do

            End If
Continue_Next:
        Loop

        'msgファイルクローズ
        FileClose(1)

        GetErrMsgFromFile = errMsg

    End Function


    'Server Side処理に変更するために、DLL内をDSPのプロシージャを
    '呼ばずCOM直接呼びするための実装コード
    Public Sub PickUpItemByCOM(ByRef i_str As String, ByRef o_code As String, ByRef o_lev As String, ByRef o_msg As String)

        ' Splits a line at its first two commas into code, level and message, the message being
        ' everything after the second comma, so it may contain commas itself. For "E001,W,Bad,
        ' value": pos = 5, o_code = "E001", pos2 = 7, o_lev = "W", o_msg = "Bad, value". No comma
        ' yields three empty strings; a single comma gives an empty level and the whole line as
        ' message, since pos2 is then 0.
        Dim delemeter As Short
        Dim pos As Short

        delemeter = 1
        pos = InStr(1, i_str, ",", CompareMethod.Binary)
        If pos <= 0 Then
            o_code = ""
            o_lev = ""
            o_msg = ""
        Else
            o_code = MyMid(i_str, delemeter, pos - 1)

            '2番目の分割位置を求める
            Dim pos1, pos2 As Short

            pos1 = InStr(pos, i_str, ",", CompareMethod.Binary)
            pos2 = InStr(pos1 + 1, i_str, ",", CompareMethod.Binary)
            o_lev = MyMid(i_str, pos1 + 1, pos2 - 1)

            '3つめの取り出し
            o_msg = Right(i_str, Len(i_str) - pos2)
        End If

    End Sub

    ''' <summary>
    ''' Takes characters from i_start_pos to i_end_pos inclusive, both 1-based, instead of Mid's
    ''' start and length: MyMid("ABCDE", 2, 4) returns "BCD", and an end before the start returns an
    ''' empty string.
    ''' </summary>
    Public Function MyMid(ByRef i_str As String, ByRef i_start_pos As Short, ByRef i_end_pos As Short) As String

        Dim cnt As Short
        cnt = i_end_pos - i_start_pos + 1
        If cnt <= 0 Then
            MyMid = ""
        Else
            MyMid = Mid(i_str, i_start_pos, cnt)
        End If

    End Function

    ''' <summary>
    ''' Looks for a running window titled with the program's resource title. If AppActivate finds
    ''' one, that window gets the keystrokes and this process stops at End; if any step raises an
    ''' error, notably AppActivate finding no such window, the handler shows MainForm as the normal
    ''' start.
    ''' </summary>
    Public Sub Main()

        On Error GoTo TrapError

        'ランゲージの取得
        Dim strLang As String
        hLib = LoadLibrary(RESOURCE_DLL_NAME)
        strLang = MyLoadResString(hLib, ID_TTL_VELROREN)

        DBToGamenSettingNow = True

        ' Giving this process's own form another caption keeps AppActivate below from matching it;
        ' the flag around the change marks it as made by code.
        MainForm.Text = "dummy"

        DBToGamenSettingNow = False

        SendKeys.SendWait("{TAB}")

        ' Raises an error when no top-level window has the title strLang, which sends control to
        ' TrapError.
        AppActivate(strLang)
        ' Sends Alt+Space followed by R to the activated window; End then stops this process
        ' without showing a form.
        SendKeys.SendWait("% R")
        End

' Clears the handler so later errors are not routed back here, lowers the flag in case the error
' came while it was raised, and shows the main form.
TrapError:
        On Error GoTo 0
        DBToGamenSettingNow = False
        'フォームロード
        MainForm.Show()

        Exit Sub

    End Sub

    'テスト用
    Public Sub gs_FormFloat(ByRef vForm As System.Windows.Forms.Form)

    End Sub

    ''' <summary>
    ''' Puts into i_return the index of the first item whose item data equals i_itemdata, or -1 when
    ''' none does. The function's own value is never assigned, so callers read the answer from
    ''' i_return.
    ''' </summary>
    Public Function GetCmbIdxByItemData(ByRef i_cmb As System.Windows.Forms.ComboBox, ByRef i_itemdata As Integer, _
                                    ByRef i_return As Integer) As Short
        Dim idx As Short

        For idx = 0 To i_cmb.Items.Count - 1
            If i_itemdata = VB6.GetItemData(i_cmb, idx) Then
                i_return = idx
                Exit Function
            End If
        Next

        i_return = -1

    End Function

    ''' <summary>
    ''' Highlights row i_cur_row from the first non-fixed column to the last one, then scrolls when
    ''' that row or the one after it is not visible. Errors are ignored throughout, so the flag is
    ''' always lowered at the end.
    ''' </summary>
    Public Sub DoGridSelected(ByRef i_grid As AxMSFlexGridLib.AxMSFlexGrid, ByRef i_cur_row As Short)

        'DB表示時のグリッド表示桁数の設定をするとき正常にせずにフォームロード＞フォーカスアウトになったとき
        'エラーが発生するため対処。原因不明。
        On Error Resume Next

        DBToGamenSettingNow = True

        'ハイライトバーの設定
        i_grid.HighLight = MSFlexGridLib.HighLightSettings.flexHighlightAlways
        i_grid.Row = i_cur_row
        i_grid.Col = i_grid.FixedCols
        i_grid.RowSel = i_cur_row
        i_grid.ColSel = i_grid.Cols - 1

        If (Not i_grid.get_RowIsVisible(i_cur_row + 1)) Or _
           (Not i_grid.get_RowIsVisible(i_cur_row)) Then
            Dim screen_rows As Short
            ' Visible rows are the grid height in twips over the height of row 1, less 4. A
            ' 4500-twip grid with 240-twip rows gives Fix(18.75) - 4 = 14; row 30 then sets TopRow
            ' to 30 - 14 - 1 = 15, while row 10 gives a value below 1 and TopRow stays at 1.
            screen_rows = Fix(VB6.PixelsToTwipsY(i_grid.Height) / i_grid.get_RowHeight(1)) - 4
            If i_cur_row - screen_rows - 1 < 1 Then
                i_grid.TopRow = 1
            Else
                i_grid.TopRow = i_cur_row - screen_rows - 1
            End If
        End If

        DBToGamenSettingNow = False

    End Sub

    ''' <summary>
    ''' Centres i_form over MainForm, then keeps it on the primary screen: negative positions become
    ''' 0, and a form running past the bottom or right edge is moved back to line up with it. With
    ''' MainForm at top 100 and height 600 and a 200-high form, the top is 100 + (600 - 200) / 2 =
    ''' 300; the twip conversions cancel out.
    ''' </summary>
    Public Sub AlignCenterOfMainForm(ByRef i_form As Form)

        Dim hlpX As Integer
        Dim hlpY As Integer

        hlpY = VB6.PixelsToTwipsY(MainForm.Top) + (VB6.PixelsToTwipsY(MainForm.Height) - VB6.PixelsToTwipsY(i_form.Height)) / 2
        hlpX = VB6.PixelsToTwipsX(MainForm.Left) + (VB6.PixelsToTwipsX(MainForm.Width) - VB6.PixelsToTwipsX(i_form.Width)) / 2

        If hlpY < 0 Then
            hlpY = 0
        End If
        'メインフォームのカーソルオプションの位置にマウスが設定されると無限ループするため対応
        If hlpY + VB6.PixelsToTwipsY(i_form.Height) > VB6.PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) Then
            hlpY = VB6.PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(i_form.Height)
        End If

        If hlpX < 0 Then
            hlpX = 0
        End If
        If hlpX + VB6.PixelsToTwipsX(i_form.Width) > VB6.PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) Then
            hlpX = VB6.PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(i_form.Width)
        End If

        i_form.Top = VB6.TwipsToPixelsY(hlpY)
        i_form.Left = VB6.TwipsToPixelsX(hlpX)

    End Sub

    ''' <summary>
    ''' Returns True when every character of the trimmed key is an upper-case letter, a digit or a
    ''' hyphen, and False at the first other one: "AB-12" passes, "ab" and "A 1" fail, and an empty
    ''' or all-space key returns True because the loop never runs.
    ''' </summary>
    Public Function ChkValidChr(ByRef i_key As String)

        ChkValidChr = True

        Dim i As Short
        Dim keycheck As Short
        Dim keyasc As Short
        Dim trimstr As String

        trimstr = Trim(i_key)
        For i = 1 To Len(trimstr)
            keycheck = 0    '有効な文字じゃなかったら０
            keyasc = Asc(Mid(trimstr, i, 1))   '入力されたキーコード
            If 65 <= keyasc And keyasc <= 90 Then      'A～Zキー
                keycheck = -1   '有効な文字だったら
            ElseIf 48 <= keyasc And keyasc <= 57 Then   '0～9キー
                keycheck = -1   '有効な文字だったら
            ElseIf keyasc = Asc("-") Then   'マイナスキー
                keycheck = -1   '有効な文字だったら
            End If

            ' keycheck holds -1 for a valid character and 0 otherwise; under Option Strict Off,
            ' False converts to 0, so this test catches the invalid case.
            If keycheck = False Then
                ChkValidChr = False
                Exit Function
            End If
        Next

    End Function

    ''' <summary>
    ''' Builds a VB6 format pattern of i_seisuubu - 1 "#" signs and a "0", plus a point and
    ''' i_syousuubu zeros when that is above 0. Values 3 and 2 give "##0.00", so 1234.5 becomes
    ''' "1234.50": the "#" signs do not cap integer digits. An integer part of 0 or less uses nine
    ''' "#" signs.
    ''' </summary>
    Public Function DecimalFormat(ByRef i_value As Object, ByRef i_seisuubu As Short, ByRef i_syousuubu As Short) As String
        Dim fmt_str As String
        Dim propcnt As Short
        Dim slct_buf As String
        Dim En_buf As String
        Dim int_buf As String               '11.3フォーマットでの符号を除いた整数部（Decimalformatの整数部はListCountを文字列にしているため）

        propcnt = i_seisuubu - 1
        If propcnt < 0 Then
            propcnt = 9
        End If
        int_buf = New String("#"c, propcnt)
        fmt_str = int_buf & "0"

        En_buf = New String("0"c, i_syousuubu)

        If i_syousuubu > 0 Then
            slct_buf = fmt_str & "." & En_buf
        Else
            slct_buf = fmt_str
        End If

        '負の場合に符号自動付加（例：-1.0）
        DecimalFormat = VB6.Format(i_value, slct_buf)

    End Function

    ''' <summary>
    ''' The header joins the first eight characters of gl_fromproc, the code and the level with
    ''' hyphens, so "ABCDEFGHIJ", 30001 and "E" give "ABCDEFGH-30001-E", followed by two line breaks
    ''' and the text. The box offers only OK.
    ''' </summary>
    Public Sub DspErrMsg(ByRef i_code As Integer, ByRef i_arg_cnt As Short, ByRef i_arg() As String)

        Dim rtn As String
        Dim Level As String
        Dim lethead As String

        rtn = GetErrMsg(i_code, Level, i_arg_cnt, i_arg)
        lethead = Left(gl_fromproc, 8)

        MsgBox(Trim(lethead) & "-" & i_code & "-" & Level & NL & NL & rtn, MsgBoxStyle.Question, "")

    End Sub

    ''' <summary>
    ''' Treats the resource entry's first character as the level and the text from the third
    ''' character on as the message, then fills &amp;Pn placeholders as GetErrMsgFromFile does. "E
    ''' Cannot open &amp;P0" with i_arg_cnt 1 and i_arg(0) = "A.DAT" gives level "E" and "Cannot
    ''' open A.DAT"; a missing entry gives an empty level and text.
    ''' </summary>
    Public Function GetErrMsg(ByRef i_code As Integer, ByRef o_levx As String, ByRef i_arg_cnt As Short, ByRef i_arg() As String) As String

        Dim pos As Short
        Dim arg_no As Short
        Dim arg_pos As Short
        Dim Hlp As String

        On Error Resume Next
        Err.Clear()

        Hlp = MyLoadResString(hLib, i_code)      '文字列の読み込み

        o_levx = Left(Hlp, 1)
        Hlp = Mid(Hlp, 3)

        arg_pos = InStr(1, Hlp, "&P", CompareMethod.Text)
        pos = 0

        Do While arg_pos <> 0

            pos = pos + 1
            '引数の数は0から始る
            If pos > i_arg_cnt Then
                Exit Do
            End If
            arg_no = CShort(Mid(Hlp, arg_pos + 2, 1))
            Hlp = Left(Hlp, arg_pos - 1) & Trim(i_arg(arg_no)) & Right(Hlp, Len(Hlp) - arg_pos - 2)
            arg_pos = InStr(1, Hlp, "&P", CompareMethod.Text)

        Loop

        GetErrMsg = Hlp

    End Function

    ''' <summary>
    ''' Selecting all the text makes the next typed character replace the old value instead of being
    ''' inserted.
    ''' </summary>
    Public Sub EventGotFocus(ByRef i_ctrl As System.Windows.Forms.TextBox, ByRef i_kind As Short)

        i_ctrl.SelectAll()

    End Sub

    ''' <summary>
    ''' Enter is turned into key code 0 through the ByRef parameter, so the caller's handler gets no
    ''' character, and a Tab is sent so focus moves to the next control.
    ''' </summary>
    Public Sub EventKeyPress(ByRef i_asc As Short)

        If i_asc = System.Windows.Forms.Keys.Return Then
            i_asc = 0
            SendKeys.Send("{Tab}")
        End If

    End Sub

    ''' <summary>
    ''' Returns the index of the first item whose text equals i_str once both are trimmed, or -1
    ''' when none does.
    ''' </summary>
    Public Function GetCmbIdxByStr(ByRef i_cmb As System.Windows.Forms.ComboBox, ByRef i_str As String) As Short
        Dim idx As Short

        For idx = 0 To i_cmb.Items.Count - 1
            If Trim(i_str) = Trim(VB6.GetItemString(i_cmb, idx)) Then
                GetCmbIdxByStr = idx
                Exit Function
            End If
        Next

        GetCmbIdxByStr = -1

    End Function

    ''' <summary>
    ''' With nothing selected it shows an error box and returns 0, which a caller cannot tell apart
    ''' from an item whose data is 0.
    ''' </summary>
    Public Function GetCmbItemDataByIdx(ByRef i_cmb As System.Windows.Forms.ComboBox) As Integer

        If i_cmb.SelectedIndex < 0 Then
            MsgBox("Error!" & NL & "GetCmbItemDataByIdx() " & i_cmb.Name & ".ListIndex < 0")
            GetCmbItemDataByIdx = 0
        Else
            GetCmbItemDataByIdx = VB6.GetItemData(i_cmb, i_cmb.SelectedIndex)
        End If

    End Function

    ''' <summary>
    ''' Returns the text of the first item whose item data equals i_itemdata, or an empty string
    ''' when none does.
    ''' </summary>
    Public Function GetCmbStrByItemData(ByRef i_cmb As System.Windows.Forms.ComboBox, ByRef i_itemdata As Integer) As String
        Dim idx As Short

        For idx = 0 To i_cmb.Items.Count - 1
            If i_itemdata = VB6.GetItemData(i_cmb, idx) Then
                GetCmbStrByItemData = VB6.GetItemString(i_cmb, idx)
                Exit Function
            End If
        Next

        GetCmbStrByItemData = ""

    End Function

    ''' <summary>
    ''' Rewrites the box in place as a number with at most imax integer digits and fmax fraction
    ''' digits, keeping the caret on the same character. Pass one drops characters that do not
    ''' belong, pass two trims surplus digits, and when cnv is 1 pass three redoes the thousands
    ''' commas; each character removed or added before the caret shifts cpos by one.
    ''' </summary>
    Public Sub Input2Num(ByRef num As System.Windows.Forms.TextBox, ByRef imax As Short, ByRef fmax As Short, ByRef cnv As Short)

        '電卓から呼び込まれると無限ループするため追加、原因不明
        Static execFlg As Short

        Dim numbuff As Object                   '出力用数値文字列
        Dim numstr As String
        Dim frg As New VB6.FixedLengthString(1)
        Dim setu As Object                      '小数部分の桁数
        Dim keta As Object                      '「．」の前ならばketa=0,「．」の後ならばketa=1
        Dim UFLG3 As Short                      '小数部分桁数オーバーフラグ
        Dim k1 As Short
        Dim seisuu As Object                    '整数部分の桁数
        Dim UFLG2 As Object                     '数値桁数オーバーフラグ
        Dim num_end As New VB6.FixedLengthString(1)     '直前の文字
        Dim cpos As Object                      'カーソル位置
        Dim spos As Object                      '保存したカーソル位置
        Dim frg_p As New VB6.FixedLengthString(1)
        Dim numlen As Short

        '数値変換処理（入力可能桁数を超えた部分は切り捨て）
        '初回のみ実行
        If execFlg = 0 Then

            '２重実行防止
            execFlg = 1

            '初期設定
            spos = num.SelectionStart                           '現在のカーソル位置を保存
            ' spos is the caret's index, so with 1-based k1 the character at position spos is the
            ' one just left of the caret.
            cpos = spos
            numlen = Len(Trim(num.Text))
            numbuff = ""
            keta = 0
            Dim seisuu2 As Object = 0
            seisuu = 0
            setu = 0

            '1文字ずつチェック
            For k1 = 1 To numlen
                frg.Value = Mid(Trim(num.Text), k1, 1)
                ' Pass one keeps a leading sign, commas, points and digits; any other character is
                ' dropped.
                If (k1 = 1 And frg.Value = "+") Or _
                    (k1 = 1 And frg.Value = "-") Or _
                    (frg.Value = ",") Or _
                    (frg.Value = ".") Or _
                    ("0" <= frg.Value And frg.Value <= "9") Then
                    ' Also dropped: a point when fmax is 0, a comma in first place, a comma right
                    ' after a kept comma, and any comma after the point.
                    If (fmax = 0 And frg.Value = ".") Or _
                        (k1 = 1 And frg.Value = ",") Or _
                        (k1 > 1 And frg.Value = "," And num_end.Value = ",") Or _
                        (keta = 1 And frg.Value = ",") Then
                        If k1 <= spos Then
                            cpos = cpos - 1
                        End If
                        Continue For
                    End If
                    ' Only the first point is copied, and keta = 1 marks that later digits count
                    ' as fraction digits.
                    If keta = 0 Or frg.Value <> "." Then
                        numbuff = numbuff + frg.Value
                    End If
                    If frg.Value = "." Then
                        keta = 1
                    End If
                    If "0" <= frg.Value And frg.Value <= "9" Then
                        If keta = 0 Then
                            seisuu = seisuu + 1
                        ElseIf keta = 1 Then
                            setu = setu + 1
                        End If
                    End If
                ElseIf k1 <= spos Then
                    cpos = cpos - 1
                End If
                num_end.Value = frg.Value
            Next k1
            '整数指定
            If seisuu > imax Then                          '整数部分の検査
                UFLG2 = 0                                  '数値桁数オーバーならば0
                seisuu2 = imax                             'seisuu2に整数部分の桁数の最大可能値を代入
            Else
                UFLG2 = 1                                  '数値桁数オーバーでないならば1
                seisuu2 = seisuu
            End If
            '小数点指定
            If setu > fmax Then
                UFLG3 = 0                                  '数値桁数オーバーならば0
            Else
                UFLG3 = 1                                  '数値桁数オーバーでないならば1
            End If
            numlen = Len(Trim(CStr(numbuff)))
            numstr = CStr(numbuff)
            numbuff = ""                                    '値の初期化
            keta = 0                                        '値の初期化
            spos = cpos                                     '現在のカーソル位置を保存
            seisuu = 0                                      '値の初期化
            setu = 0                                        '値の初期化

            ' Pass two keeps digits in an over-limit part only until the limit is reached,
            ' skipping the digit at the caret. With imax 3 and "1293" where 9 was typed third, 1
            ' and 2 are kept, 9 is dropped and the caret moves to 2, 3 is kept: the result is
            ' "123".
            For k1 = 1 To numlen
                frg.Value = Mid(Trim(numstr), k1, 1)
                If frg.Value = "." Then
                    keta = 1
                End If
                If "0" <= frg.Value And frg.Value <= "9" Then
                    If keta = 0 Then
                        If UFLG2 Then
                            numbuff = numbuff + frg.Value
                        ElseIf k1 <> spos And seisuu < imax Then
                            numbuff = numbuff + frg.Value
                            seisuu = seisuu + 1
                        ElseIf k1 <= spos Then
                            cpos = cpos - 1
                        End If
                    ElseIf keta = 1 Then
                        If UFLG3 <> 0 Then
                            numbuff = numbuff + frg.Value
                        ElseIf k1 <> spos And setu < fmax Then
                            numbuff = numbuff + frg.Value
                            setu = setu + 1
                        ElseIf k1 <= spos Then
                            cpos = cpos - 1
                        End If
                    End If
                Else
                    numbuff = numbuff + frg.Value
                End If
            Next k1
            '変換するならば使用
            If cnv = 1 Then
                numlen = Len(Trim(CStr(numbuff)))
                numstr = CStr(numbuff)
                numbuff = ""
                keta = 0
                spos = cpos
                For k1 = 1 To numlen
                    frg.Value = Mid(Trim(numstr), k1, 1)
                    If frg.Value <> "," Then
                        If seisuu2 > 0 And "0" <= frg.Value And frg.Value <= "9" Then
                            If keta = 1 And (seisuu2 Mod 3) = 0 Then
                                numbuff = numbuff + ","
                                If k1 <= spos Then
                                    cpos = cpos + 1
                                End If
                            End If
                            seisuu2 = seisuu2 - 1
                            keta = 1
                        End If
                        numbuff = numbuff + frg.Value
                    ElseIf k1 <= spos Then
                        cpos = cpos - 1
                    End If
                Next k1
            End If
            num.Text = numbuff
            num.SelectionStart = cpos
            ' Cleared only after Text and the caret are set, so a TextChanged event raised by that
            ' assignment re-enters with execFlg still 1 and returns without changing anything.
            execFlg = 0

        End If

    End Sub

    ''' <summary>
    ''' Same three passes as Input2Num, except that pass one accepts only + as a leading sign and
    ''' only the digits 0 to 4; a minus sign and digits 5 to 9 are dropped like any other character.
    ''' </summary>
    Public Sub Input2Num1(ByRef num As System.Windows.Forms.TextBox, ByRef imax As Short, ByRef fmax As Short, ByRef cnv As Short)

        '電卓から呼び込まれると無限ループするため追加、原因不明
        Static execFlg As Short

        Dim numbuff As Object                   '出力用数値文字列
        Dim numstr As String
        Dim frg As New VB6.FixedLengthString(1)
        Dim setu As Object                      '小数部分の桁数
        Dim keta As Object                      '「．」の前ならばketa=0,「．」の後ならばketa=1
        Dim UFLG3 As Short                      '小数部分桁数オーバーフラグ
        Dim k1 As Short
        Dim seisuu As Object                    '整数部分の桁数
        Dim UFLG2 As Object                     '数値桁数オーバーフラグ
        Dim num_end As New VB6.FixedLengthString(1)     '直前の文字
        Dim cpos As Object                      'カーソル位置
        Dim spos As Object                      '保存したカーソル位置
        Dim frg_p As New VB6.FixedLengthString(1)
        Dim numlen As Short

        '初回のみ実行
        If execFlg = 0 Then

            '２重実行防止
            execFlg = 1

            '初期設定
            spos = num.SelectionStart                           '現在のカーソル位置を保存
            cpos = spos
            numlen = Len(Trim(num.Text))
            numbuff = ""
            keta = 0
            Dim seisuu2 As Object = 0
            seisuu = 0
            setu = 0

            '1文字ずつチェック
            For k1 = 1 To numlen
                frg.Value = Mid(Trim(num.Text), k1, 1)
                If (k1 = 1 And frg.Value = "+") Or _
                    (frg.Value = ",") Or _
                    (frg.Value = ".") Or _
                    ("0" <= frg.Value And frg.Value <= "4") Then
                    If (fmax = 0 And frg.Value = ".") Or _
                        (k1 = 1 And frg.Value = ",") Or _
                        (k1 > 1 And frg.Value = "," And num_end.Value = ",") Or _
                        (keta = 1 And frg.Value = ",") Then
                        If k1 <= spos Then
                            cpos = cpos - 1
                        End If
                        Continue For
                    End If
                    If keta = 0 Or frg.Value <> "." Then
                        numbuff = numbuff + frg.Value
                    End If
                    If frg.Value = "." Then
                        keta = 1
                    End If
                    If "0" <= frg.Value And frg.Value <= "9" Then
                        If keta = 0 Then
                            seisuu = seisuu + 1
                        ElseIf keta = 1 Then
                            setu = setu + 1
                        End If
                    End If
                ElseIf k1 <= spos Then
                    cpos = cpos - 1
                End If
                num_end.Value = frg.Value
            Next k1
            '整数指定
            If seisuu > imax Then                          '整数部分の検査
                UFLG2 = 0                                  '数値桁数オーバーならば0
                seisuu2 = imax                             'seisuu2に整数部分の桁数の最大可能値を代入
            Else
                UFLG2 = 1                                  '数値桁数オーバーでないならば1
                seisuu2 = seisuu
            End If
            '小数点指定
            If setu > fmax Then
                UFLG3 = 0                                  '数値桁数オーバーならば0
            Else
                UFLG3 = 1                                  '数値桁数オーバーでないならば1
            End If
            numlen = Len(Trim(CStr(numbuff)))
            numstr = CStr(numbuff)
            numbuff = ""                                    '値の初期化
            keta = 0                                        '値の初期化
            spos = cpos                                     '現在のカーソル位置を保存
            seisuu = 0                                      '値の初期化
            setu = 0                                        '値の初期化

            For k1 = 1 To numlen
                frg.Value = Mid(Trim(numstr), k1, 1)
                If frg.Value = "." Then
                    keta = 1
                End If
                If "0" <= frg.Value And frg.Value <= "9" Then
                    If keta = 0 Then
                        If UFLG2 Then
                            numbuff = numbuff + frg.Value
                        ElseIf k1 <> spos And seisuu < imax Then
                            numbuff = numbuff + frg.Value
                            seisuu = seisuu + 1
                        ElseIf k1 <= spos Then
                            cpos = cpos - 1
                        End If
                    ElseIf keta = 1 Then
                        If UFLG3 <> 0 Then
                            numbuff = numbuff + frg.Value
                        ElseIf k1 <> spos And setu < fmax Then
                            numbuff = numbuff + frg.Value
                            setu = setu + 1
                        ElseIf k1 <= spos Then
                            cpos = cpos - 1
                        End If
                    End If
                Else
                    numbuff = numbuff + frg.Value
                End If
            Next k1
            '変換するならば使用
            If cnv = 1 Then
                numlen = Len(Trim(CStr(numbuff)))
                numstr = CStr(numbuff)
                numbuff = ""
                keta = 0
                spos = cpos
                For k1 = 1 To numlen
                    frg.Value = Mid(Trim(numstr), k1, 1)
                    If frg.Value <> "," Then
                        If seisuu2 > 0 And "0" <= frg.Value And frg.Value <= "9" Then
                            If keta = 1 And (seisuu2 Mod 3) = 0 Then
                                numbuff = numbuff + ","
                                If k1 <= spos Then
                                    cpos = cpos + 1
                                End If
                            End If
                            seisuu2 = seisuu2 - 1
                            keta = 1
                        End If
                        numbuff = numbuff + frg.Value
                    ElseIf k1 <= spos Then
                        cpos = cpos - 1
                    End If
                Next k1
            End If
            num.Text = numbuff
            num.SelectionStart = cpos
            execFlg = 0

        End If

    End Sub

    ''' <summary>
    ''' Moves focus only to a control that is both visible and enabled, and does nothing otherwise.
    ''' </summary>
    Public Sub MySetFocus(ByRef i_cntl As System.Windows.Forms.Control)

        If i_cntl.Visible And i_cntl.Enabled Then
            i_cntl.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Cuts the trimmed string at its first null, so "ABC", a null and "xyz" become "ABC". A string
    ''' with no null, or with a null in first place (pos = 1), takes the Else branch and is only
    ''' trimmed.
    ''' </summary>
    Public Sub MyTrimNull(ByRef io_str As String)

        Dim pos As Short
        Dim str As String
        str = Trim(io_str)
        pos = InStr(1, str, vbNullChar, CompareMethod.Binary)
        If pos > 1 Then
            io_str = Trim(Left(str, pos - 1))
        Else
            io_str = Trim(str)
        End If

    End Sub

    ''' <summary>
    ''' Returns 0 for text IsNumeric rejects, otherwise the value as a Double; the result is typed
    ''' Object, so a caller gets an Integer 0 or a Double.
    ''' </summary>
    Public Function MyVal(ByRef i_str As String) As Object

        If IsNumeric((i_str)) = False Then
            MyVal = 0
        ElseIf Trim(i_str) = "" Then
            MyVal = 0
        Else
            MyVal = CDbl(i_str)
        End If

    End Function

    ''' <summary>
    ''' Walks every control under fm at any depth. In EDIT_ADD or EDIT_CHG, text and combo boxes get
    ''' COLOR_EDIT and picture boxes are enabled; in every other mode they get COLOR_DSP and picture
    ''' boxes are disabled. TextBoxEx and ComboBoxEx derive from TextBox and ComboBox, so TypeOf
    ''' matches them too.
    ''' </summary>
    Public Sub SetUpControls(ByRef fm As System.Windows.Forms.Control, ByRef i_mode As Short)

        Dim enableFlg As Boolean
        Dim colorset As Integer
        Dim idx As Short

        If i_mode = EDIT_ADD Or i_mode = EDIT_CHG Then
            colorset = COLOR_EDIT
            enableFlg = True
        Else
            colorset = COLOR_DSP
            enableFlg = False
        End If

        For idx = 0 To fm.Controls.Count - 1

            If fm.Controls.Item(idx).Controls.Count > 0 Then
                SetUpControls(fm.Controls.Item(idx), i_mode)
            End If

            If TypeOf fm.Controls.Item(idx) Is System.Windows.Forms.TextBox Then
                CObj(fm.Controls.Item(idx)).BackColor = System.Drawing.ColorTranslator.FromOle(colorset)
            ElseIf TypeOf fm.Controls.Item(idx) Is System.Windows.Forms.ComboBox Then
                CObj(fm.Controls.Item(idx)).BackColor = System.Drawing.ColorTranslator.FromOle(colorset)
            ElseIf TypeOf fm.Controls.Item(idx) Is System.Windows.Forms.PictureBox Then
                CObj(fm.Controls.Item(idx)).Enabled = enableFlg
            End If

        Next idx

    End Sub

    Public Sub SetUpFontName(ByRef fm As System.Windows.Forms.Control, ByRef i_fontname As String, ByRef i_fontsize As String)
        '//*****************基本構成*****************
        '管理ID: KN-0007
        '用途:   Windowsのフォントの依存性を無視するための対策
        '作成日: 2007/10/03
        '機能詳細:1.Windowsのフォントが異なっていても、ソフトが動く
        '  表示されているコントロールのフォントを強制的に変更する（適用フォントにあわせる）
        '備考;使用する場合は、Form_load,Load,resize,..,.,etc.から呼ぶこと

        On Error Resume Next

        '分類・(1)フォント設定(1)
        Dim iFont_size As Single : iFont_size = CSng(MyVal(i_fontsize))  'フォントサイズをSingleに
        'このフォームのコントロールに関して、
        fm.Font = New System.Drawing.Font(i_fontname, iFont_size, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))

        ' Every control at every depth gets a regular font in points with GdiCharSet 1.
        ' Non-numeric size text becomes 0 through MyVal, the Font constructor then raises, and On
        ' Error Resume Next skips each assignment, leaving fonts as they were.
        For counter As Short = 0 To fm.Controls.Count - 1
            If fm.Controls.Item(counter).Controls.Count > 0 Then
                '親コントロール（グループ、フレームなど）の場合、子コントロールを操作していく
                'フォントを変更する
                SetUpFontName(fm.Controls.Item(counter), i_fontname, i_fontsize)
            End If
            fm.Controls.Item(counter).Font = New System.Drawing.Font(i_fontname, iFont_size, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Next counter

    End Sub

    Public Sub WriteDebugFile(ByRef i_title As String, ByRef i_contents As String)

    End Sub

    ''' <summary>
    ''' While EditMode is neither EDIT_CHG nor EDIT_ADD, the empty Then branch drops mouse and key
    ''' messages in the commented ranges before the base control sees them; painting, focus and all
    ''' other messages still pass through.
    ''' </summary>
    Public Class TextBoxEx
        Inherits System.Windows.Forms.TextBox

        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

            '参照モードではマウス(512～522)・キー(256～264)のメッセージを無視する
            If Not (EditMode = EDIT_CHG) And Not (EditMode = EDIT_ADD) AndAlso _
               (m.Msg >= 512 And m.Msg <= 522 Or m.Msg >= 256 And m.Msg <= 264) Then
            Else
                ' Reached for every message in add or change mode, and in other modes for messages
                ' outside the two ranges.
                MyBase.WndProc(m)
            End If

        End Sub
    End Class

    ''' <summary>
    ''' Radio button with the same filter as TextBoxEx, so it cannot be switched by mouse or
    ''' keyboard outside add or change mode.
    ''' </summary>
    Public Class RadioButtonEx
        Inherits System.Windows.Forms.RadioButton

        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

            '参照モードではマウス(512～522)・キー(256～264)のメッセージを無視する
            If Not (EditMode = EDIT_CHG) And Not (EditMode = EDIT_ADD) AndAlso _
               (m.Msg >= 512 And m.Msg <= 522 Or m.Msg >= 256 And m.Msg <= 264) Then
            Else
                MyBase.WndProc(m)
            End If

        End Sub
    End Class

    ''' <summary>
    ''' Combo box with the same filter as TextBoxEx, applied to messages sent to the combo box's own
    ''' window.
    ''' </summary>
    Public Class ComboBoxEx
        Inherits System.Windows.Forms.ComboBox

        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

            '参照モードではマウス(512～522)・キー(256～264)のメッセージを無視する
            If Not (EditMode = EDIT_CHG) And Not (EditMode = EDIT_ADD) AndAlso _
               (m.Msg >= 512 And m.Msg <= 522 Or m.Msg >= 256 And m.Msg <= 264) Then
            Else
                MyBase.WndProc(m)
            End If

        End Sub
    End Class

    ''' <summary>
    ''' Button with the same filter, so outside add or change mode mouse and key messages sent to it
    ''' never reach the base button.
    ''' </summary>
    Public Class ButtonEx
        Inherits System.Windows.Forms.Button

        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

            '参照モードではマウス(512～522)・キー(256～264)のメッセージを無視する
            If Not (EditMode = EDIT_CHG) And Not (EditMode = EDIT_ADD) AndAlso _
               (m.Msg >= 512 And m.Msg <= 522 Or m.Msg >= 256 And m.Msg <= 264) Then
            Else
                MyBase.WndProc(m)
            End If

        End Sub

    End Class

End Module
