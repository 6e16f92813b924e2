' Shows a dialog for choosing one of four converter types and a .jkax, .jkf, .jka or .jkm file,
' then replaces the selected machine's cutting conditions with data converted from that file. The
' drive, folder and file controls pass the chosen location down to File1, and every change to
' File1 re-runs File1_PathChange, which enables OK only for a supported file. OkBtn_Click calls
' the native converter for the checked option, then deletes the old conditions and imports the
' resulting .DEF file in one database transaction. The caller reads the shared BtnStatus flag,
' which is True only after a committed import, and the form also relies on shared globals such as
' MasinfDB, SelectMcnk, ASISRootDir and hLib.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class NCReadForm
	Inherits System.Windows.Forms.Form

    Dim FormLoadFlg As Boolean

    ''' <summary>
    ''' Byte length that File1_PathChange compares with the length of the selected file.
    ''' </summary>
    Private Const FILE_SIZE_AMNC As Integer = 127200

    ' ByVal, not ByRef: Mono cannot marshal a Declare's ByRef String (an ANSI BSTR) and fails the call.
    Private Declare Function BrirevanJkf_FS16 Lib "BrirevanJkf.dll" (ByVal lpszJkfFileName As String) As Short
    ''' <summary>
    ''' Each converter takes the full path of the selected file, and OkBtn_Click treats a return
    ''' value of 0 as failure, reporting message 30501 with the routine's name.
    ''' </summary>
    Private Declare Function BrirevanJkf_AMNC Lib "BrirevanJkf.dll" (ByVal lpszJkfFileName As String) As Short
    Private Declare Function BrirevanJkf_AMNC_F Lib "BrirevanJkf.dll" (ByVal lpszJkfFileName As String) As Short
    Private Declare Function BrirevanJkf_AMNC_F_JKA Lib "BrirevanJkf.dll" (ByVal lpszJkfFileName As String) As Short
    Private Declare Function BrirevanJkf_AMNC_F_JKAX Lib "BrirevanJkf2.dll" (ByVal lpszJkfFileName As String) As Short

    ''' <summary>
    ''' Trims the path and appends a backslash unless it is empty or already ends with one, so "
    ''' C:\Data " becomes "C:\Data\" while "" stays "".
    ''' </summary>
    Public Function AddYenMark(ByRef i_dir As String) As String
        Dim i_target As String

        i_target = Trim(i_dir)
        If i_target <> "" Then
            If Strings.Right(i_target, 1) <> "\" Then
                i_target = i_target & "\"
            End If
        End If

        AddYenMark = i_target

    End Function

    ''' <summary>
    ''' Returns True when the body completes, and if a runtime error reaches ErrorHandler the user
    ''' chooses whether to retry or give up.
    ''' </summary>
    Public Function SetDriveProc(ByRef i_drive As String) As Boolean
        Dim msg As String
        Dim stype As Short
        On Error GoTo ErrorHandler

        Err.Clear()

        SetDriveProc = True

        Exit Function

ErrorHandler:
        'NCOpenファイル読込中にエラー -MCN0500-
        ErrArgCnt = 0
        Dim msgid As Integer
        msgid = 30500
        Dim ErrMsg As String
        ErrMsg = GetErrMsg(msgid, msg, ErrArgCnt, ErrArgTbl)
        Dim MsgStr As String
        ' The first eight characters of gl_fromproc, trimmed, prefix the code, so "ABC" gives
        ' "ABC-MCN0500-".
        MsgStr = Strings.Left(gl_fromproc, 8)
        stype = MsgBox(Trim(MsgStr) + "-MCN0500-" + msg + vbCrLf + vbCrLf + ErrMsg, MsgBoxStyle.RetryCancel Or MsgBoxStyle.Critical, MDIForm1.Text)
        ' Cancel returns False so callers can back out, while Retry uses Resume to re-run the
        ' failing statement, looping until it succeeds or the user cancels.
        If stype = MsgBoxResult.Cancel Then
            '再開しない
            SetDriveProc = False
            Exit Function
        Else
            '再開する
            Resume
        End If

    End Function

    Private Sub CancelBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelBtn.Click
        ' Leaving BtnStatus False tells the caller that nothing was imported.
        BtnStatus = False
        Me.Close()
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim ret As Integer
        Dim retFlg As Boolean

        ' The folder picker starts from the current Text1 path and shows resource 30084 as its
        ' prompt.
        Text1.Text = ShowFolders(Handle.ToInt32, MyLoadResString(hLib, 30084), Text1.Text)
        retFlg = SetDriveProc(Text1.Text)
        If Not retFlg Then
            Me.Close()
        Else
            ' Setting Dir1.Path raises Dir1_Change, which refreshes File1 and so re-evaluates the
            ' OK button.
            Dir1.Path = Text1.Text
        End If

    End Sub

    Private Sub Dir1_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Dir1.Change
        ' With errors ignored, a folder that cannot be read leaves File1 on its previous path, and
        ' the wait cursor is still reset.
        On Error Resume Next
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        File1.Path = Dir1.Path
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Drive1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Drive1.SelectedIndexChanged
        Dim retFlg As Boolean

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        retFlg = SetDriveProc(Drive1.Drive)
        If retFlg Then
            Dir1.Path = Drive1.Drive
        Else
            ' On failure the drive list is reset to the drive of the folder already shown, so the
            ' drive and folder controls stay consistent.
            Drive1.Drive = Dir1.Path
        End If
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub File1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles File1.SelectedIndexChanged
        ' Reuses the PathChange logic so the OK button follows the newly selected item.
        File1_PathChange(File1, New System.EventArgs())
    End Sub

    Public Sub File1_PathChange(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles File1.PathChange
        Dim fType As String

        If File1.Items.Count > 0 Then
            If File1.SelectedIndex < 0 Then
                ' Selecting the first item keeps the index valid for the Items lookups below.
                File1.SelectedIndex = 0
            End If
            If FileLen(AddYenMark(Dir1.Path) & File1.Items(File1.SelectedIndex)) = FILE_SIZE_AMNC Then
            End If
            ' Like compares with case under the default binary comparison, so a mixed-case name
            ' such as "A.JkF" matches none of these patterns, and OK is disabled here.
            If File1.Items(File1.SelectedIndex) Like "*.JKF" Or File1.Items(File1.SelectedIndex) Like "*.jkf" Then
                OkBtn.Enabled = True
            ElseIf File1.Items(File1.SelectedIndex) Like "*.JKA" Or File1.Items(File1.SelectedIndex) Like "*.jka" Then
                OkBtn.Enabled = True
            ElseIf File1.Items(File1.SelectedIndex) Like "*.JKM" Or File1.Items(File1.SelectedIndex) Like "*.jkm" Then
                OkBtn.Enabled = True
            ElseIf File1.Items(File1.SelectedIndex) Like "*.JKAX" Or File1.Items(File1.SelectedIndex) Like "*.jkax" Then
                OkBtn.Enabled = True
            Else
                OkBtn.Enabled = False
            End If

            fType = File1.Items(File1.SelectedIndex)
            ' These case-insensitive suffix checks can only set OK to True, so they catch
            ' mixed-case names; "A.JkF" has "JkF" as its last three characters, which matches
            ' "jkf", and that re-enables OK.
            If String.Compare(Strings.Right(fType, 4), "jkax", True) = 0 Then
                OkBtn.Enabled = True
            End If
            If String.Compare(Strings.Right(fType, 3), "jkf", True) = 0 Then
                OkBtn.Enabled = True
            End If
            If String.Compare(Strings.Right(fType, 3), "jka", True) = 0 Then
                OkBtn.Enabled = True
            End If
            If String.Compare(Strings.Right(fType, 3), "jkm", True) = 0 Then
                OkBtn.Enabled = True
            End If
        Else
            ' An empty folder leaves nothing to convert.
            OkBtn.Enabled = False
        End If

    End Sub


    Private Sub NCReadForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        FormLoadFlg = True
        SetCaptions()

        ' Centres the form on the primary screen by halving the difference between screen and form
        ' sizes, converted to twips and back.
        Me.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2)
        Me.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2)

        BtnStatus = False
        OkBtn.Enabled = False

        ' Semicolon-separated patterns limit the list to the four extensions that File1_PathChange
        ' accepts.
        File1.Pattern = "*.jkax;*.jkf;*.jka;*.jkm"
    End Sub

    Public Sub SetCaptions()
        ' Text comes from the resource library hLib by numeric ID, and the font names come from
        ' resources 10000 and 10001.
        RESDEFINE.SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))

        Me.Text = MyLoadResString(hLib, 1700)
        Label1.Text = MyLoadResString(hLib, 1701)
        Frame1.Text = MyLoadResString(hLib, 1702)
        FS16TypeOpt.Text = MyLoadResString(hLib, 1703)
        AMNCTypeOpt.Text = MyLoadResString(hLib, 1704)
        AMNCFTypeOpt.Text = MyLoadResString(hLib, 1706)
        Command1.Text = MyLoadResString(hLib, 1707)
        Label2.Text = MyLoadResString(hLib, 1705)

        OkBtn.Text = MyLoadResString(hLib, 1)
        CancelBtn.Text = MyLoadResString(hLib, 2)

        AMNCFTypeOpt2.Text = MyLoadResString(hLib, 1708)
        AMNCFTypeOpt3.Text = MyLoadResString(hLib, 1709)
    End Sub

    ''' <summary>
    ''' Converts the selected file with the routine for the checked type, then deletes the machine's
    ''' stored conditions and imports the converted data in one transaction, committed only after the
    ''' import; at SYORISTOP it is rolled back, which keeps the old conditions. On Error Resume Next
    ''' means a runtime error does not stop the sequence; only a False result from the helpers jumps
    ''' to SYORISTOP.
    ''' </summary>
    Private Sub OkBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OkBtn.Click
        Dim ret As Short
        Dim ChkFlg As Boolean
        Dim FullPathName As String
        Dim FileName As String
        On Error Resume Next
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' File1 must have a selected item here, which holds whenever the OK button has been
        ' enabled by File1_PathChange.
        FullPathName = AddYenMark(Dir1.Path) & File1.Items(File1.SelectedIndex)

        ' Dir returns an empty string when the Temp folder is missing, and the converted .DEF file
        ' is read from that folder later.
        If Trim(Dir(ASISRootDir & "Temp", FileAttribute.Directory)) = "" Then
            Call MkDir(ASISRootDir & "Temp")
        End If

        ' The first checked option in this order decides the converter, and the final Else also
        ' runs when none of the first four options is checked.
        If FS16TypeOpt.Checked = True Then
            ret = BrirevanJkf_FS16(FullPathName)
            If ret = 0 Then
                ErrArgCnt = 1
                ErrArgTbl(0) = "BrirevanJkf_FS16() "
                DspErrMsg(30501, ErrArgCnt, ErrArgTbl)
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                ' Failing here exits before the transaction starts, so the stored conditions stay
                ' unchanged.
                Exit Sub
            End If
        ElseIf AMNCTypeOpt.Checked = True Then
            ret = BrirevanJkf_AMNC(FullPathName)
            If ret = 0 Then
                ErrArgCnt = 1
                ErrArgTbl(0) = "BrirevanJkf_AMNC() "
                DspErrMsg(30501, ErrArgCnt, ErrArgTbl)
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If

        ElseIf AMNCFTypeOpt.Checked = True Then
            ret = BrirevanJkf_AMNC_F(FullPathName)
            If ret = 0 Then
                ErrArgCnt = 1
                ErrArgTbl(0) = "BrirevanJkf_AMNC_F() "
                DspErrMsg(30501, ErrArgCnt, ErrArgTbl)
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If

        ElseIf AMNCFTypeOpt2.Checked = True Then
            ret = BrirevanJkf_AMNC_F_JKA(FullPathName)
            If ret = 0 Then
                ErrArgCnt = 1
                ErrArgTbl(0) = "BrirevanJkf_AMNC_F_JKA() "
                DspErrMsg(30501, ErrArgCnt, ErrArgTbl)
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
        Else
            ' Reached for AMNCFTypeOpt3 (JKAX), and it is the only converter loaded from
            ' BrirevanJkf2.dll.
            ret = BrirevanJkf_AMNC_F_JKAX(FullPathName)
            If ret = 0 Then
                ErrArgCnt = 1
                ErrArgTbl(0) = "BrirevanJkf_AMNC_F_JKAX() "
                DspErrMsg(30501, ErrArgCnt, ErrArgTbl)
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
        End If


        ' The timeout is raised for the delete and import, and both exit paths set it back to 15.
        MasinfDB.QueryTimeout = 60
        '他の切断条件を削除
        MasinfDB.BeginTrans()
        ' The deletion runs inside the transaction, so it is undone if a later step fails.
        ChkFlg = MDIForm1.DelCUTHDFamily(SelectMcnk)
        If Not ChkFlg Then GoTo SYORISTOP

        ' FullPathName is reused to name the converted file in Temp, built from ExpectEXT's result
        ' for the selected name with ".DEF" appended, and both import steps read it.
        FullPathName = ASISRootDir & "Temp\" & ExpectEXT(File1.Items(File1.SelectedIndex)) & ".DEF"
        '追加するテーブル類の構築
        ChkFlg = AddForm.AddNewCUTHDAndEtc(SelectMcnk, FullPathName, 0)
        If Not ChkFlg Then
            GoTo SYORISTOP
        End If
        'データ追加
        ChkFlg = AddForm.AddNewChildOfCUTHD(SelectMcnk, FullPathName)
        If Not ChkFlg Then
            GoTo SYORISTOP
        End If
        ' Commits only after the delete and both import steps have returned True.
        MasinfDB.CommitTrans()

        CloseAllDB()

        MasinfDB.QueryTimeout = 15
        ' The temporary .DEF file is deleted only on success, so it remains in Temp after a
        ' rollback.
        Kill(FullPathName)

        ' The caller reads True as a completed import.
        BtnStatus = True

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Close()
        Exit Sub

SYORISTOP:
        ' The rollback brings back the deleted conditions, and the dialog stays open so the user
        ' can choose another file or type.
        MasinfDB.RollbackTrans()
        MasinfDB.QueryTimeout = 15
        Me.Enabled = True
        CloseAllDB()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub

End Class
