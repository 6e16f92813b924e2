' Startup, teardown and toolbar handlers of the main MDI window. On load it loads a resource DLL
' and reads registry and INI settings through InitProc. It then checks the database, builds the
' machine tree and enables menus and toolbar buttons from the first machine and the user
' permission flags. Delete, OK and Cancel share the MasinfDB transaction, the selected machine in
' SelectMcnk and the processing mode in EditMode: Delete works in mode 500, OK runs DBProcs only
' in modes 200 and 300 and commits on success, and Cancel rolls back, after which both return to
' mode 100 and close the databases. GetDataBaseInfo and PickUpItems are helpers that pull names
' out of ODBC output and tagged text.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MDIForm1
    Inherits System.Windows.Forms.Form

    '*********************************************************************************
    '*　機能：初期処理　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　
    '*　引数： なし　　　　　　　                                          　　　　  
    '*　戻値： True------ｴﾗｰ無し　　　　　　　　　　　                                         
    '*         False-----エラー有り　　　　　　　　　                               
    '*　機能：当関数においてエラーが発生した場合は、当関数内でエラーメッセージを
    '*             表示すること。                                                       
    '*********************************************************************************

    Public Function InitProc() As Boolean

        ' ***** Start Add 2017/02/22 2-2-7-① ******
        Dim str_workup1 As String           'レジストリキー取得時ワーク
        Dim str_workup2 As String           'レジストリキー取得時ワーク
        Dim str_keyword As String           'レジストリキー取得時ワーク
        Dim wk_uid As String                'ユーザID
        Dim wk_pwd As String                'パスワード
        Dim wk_meas As String               'メジャー単位系
        ' ***** End Add 2017/02/22 2-2-7-① *****

        ' *** Upd 2001/01/25 *** 

        InitProc = True
        ' The result starts True, and only a GetIniFileInf failure at the end turns it False. The
        ' Load handler ends the program on False, so the values set here (connection fragment,
        ' digit count, value bounds, root folders, SI flag) are in place before ChkDBStartUp and
        ' the tree code run.
        gl_fromproc = "GARLEVEL01"
        ' gl_fromproc names this process and is also the key GetIniFileInf reads with at the end.
        WriteDebugFile("自プロセス = ", gl_fromproc)
        '******* START 2017/02/22 2-2-7-③ *********************************************************
        '-------------------------------------------------------------------------------------------
        'レジストリより項目を読む
        '-------------------------------------------------------------------------------------------
        str_workup1 = "COMMON"
        str_keyword = "SystemInformation"
        str_workup2 = "SQLUserName"
        BRIREVANRegQueryValueEx(str_workup1, str_keyword, str_workup2, wk_uid) 'ユーザＩＤ
        str_workup1 = "COMMON"
        str_keyword = "SystemInformation"
        str_workup2 = "SQLUserPassword"
        BRIREVANRegQueryValueEx(str_workup1, str_keyword, str_workup2, wk_pwd) 'パスワード
        ' SqlConnect carries only the user and password keys; for example, user usr and password
        ' pw give "UID=usr;PWD=pw".
        SqlConnect = "UID=" + wk_uid + ";PWD=" + wk_pwd
        ' The password is replaced by asterisks, so the debug file records only the user ID.
        WriteDebugFile("USER ID(password) = ", wk_uid + "(********)")

        '-------------------------------------------------------------------------------------------
        'レジストリより項目を読む
        '-------------------------------------------------------------------------------------------
        str_workup1 = "COMMON"
        str_keyword = "SystemInformation"
        str_workup2 = "MeasureUnit"
        BRIREVANRegQueryValueEx(str_workup1, str_keyword, str_workup2, wk_meas)
        ' Only the first six characters of the trimmed value are compared, so "metric (mm)" takes
        ' the metric branch; any other value, including an empty one, takes the three-digit
        ' branch.
        If VB.Left(Trim(wk_meas), Len("metric")) = "metric" Then        'メジャー単位がメトリックの場合
            ' gl_keta and the LowValue9999/HighValue9999 pair are set together: two decimals with
            ' bounds ±9999.99 for metric, three decimals with ±9999.999 otherwise, so the bounds
            ' carry as many decimals as gl_keta.
            gl_keta = 2                                                   '桁数制御は2桁
            LowValue9999 = -9999.99                                       '最小値 -9999.99
            HighValue9999 = 9999.99                                       '最大値  9999.99
        Else                                                              'メジャー単位がメトリック以外の場合
            gl_keta = 3                                                   '桁数制御は3桁
            LowValue9999 = -9999.999                                      '最小値 -9999.999
            HighValue9999 = 9999.999                                      '最大値  9999.999
        End If
        WriteDebugFile("使用単位 = ", wk_meas)

        str_workup1 = "COMMON"
        str_keyword = "SystemInformation"
        str_workup2 = "ASISSystemRoot"

        ' wk_meas is reused as the work variable for the root folder; its unit value was already
        ' logged just above.
        BRIREVANRegQueryValueEx(str_workup1, str_keyword, str_workup2, wk_meas)

        '------------------------------------------------------------------------------------------
        'ＡＳＩＳシステムインストールルートディレクトリー取得
        '------------------------------------------------------------------------------------------
        If VB.Right(Trim(wk_meas), 1) <> "\" Then
            ' A trailing backslash is added so that paths can be built by plain concatenation, as
            ' H_Topic_Click does with the help file; "C:\ASIS" becomes "C:\ASIS\", and an empty
            ' value yields just "\".
            ASISRootDir = Trim(wk_meas) & "\"
        Else
            ' The value already ends in a backslash, so it is kept as read, without trimming.
            ASISRootDir = wk_meas
        End If

        WriteDebugFile("ＡＳＩＳシステムルートディレクトリー = ", ASISRootDir)

        ' ***** Start Add 2015/11/09 *****
        str_workup1 = "COMMON"
        str_keyword = "SystemInformation"
        str_workup2 = "ParentComputerRoot"
        BRIREVANRegQueryValueEx(str_workup1, str_keyword, str_workup2, wk_meas)

        '------------------------------------------------------------------------------------------
        '親コンピュータ設置位置ルートディレクトリー取得
        '------------------------------------------------------------------------------------------
        If VB.Right(Trim(wk_meas), 1) <> "\" Then
            ' This is the same normalisation as for the ASIS root, so callers can append a
            ' relative path directly.
            ParentComputerRoot = Trim(wk_meas) & "\"
        Else
            ParentComputerRoot = wk_meas
        End If

        WriteDebugFile("ParentComputerRoot = ", ParentComputerRoot)


        '-------------------------------------------------------------------------------------------
        'レジストリより項目を読む
        '-------------------------------------------------------------------------------------------
        str_workup1 = "COMMON"
        str_keyword = "SystemInformation"
        str_workup2 = "SIUnits"
        BRIREVANRegQueryValueEx(str_workup1, str_keyword, str_workup2, wk_meas)
        ' Only a trimmed value beginning with "ON" sets the flag, so "ON" and "ONLY" count, while
        ' "OFF" and an empty value leave SIUnitsIsOn False.
        If VB.Left(Trim(wk_meas), Len("ON")) = "ON" Then                  'SI単位がＯＮの場合
            SIUnitsIsOn = True
        Else                                                              'SI単位がＯＮ以外の場合
            SIUnitsIsOn = False
        End If
        WriteDebugFile("SI単位系(On=True,OFF=False) = ", CStr(SIUnitsIsOn))
        '******* END 2017/02/22 2-2-7-③ ***********************************************************

        '-------------------------------------------------------------------------------------------
        '   INIファイル項目取得
        '-------------------------------------------------------------------------------------------
        If Not GetIniFileInf(gl_fromproc) Then
            ' INI settings are read last; a failure here is the only way this function reports
            ' False.
            InitProc = False
        End If

    End Function
    '*********************************************************************************
    '*　機能：データベースに接続する                                                 
    '*　引数：                                                                       
    '*　　　　（ｉ）i_dbname As String               データベース名               
    '*　　　　（ｏ）o_connect_string As String       接続に必要な情報             
    '*　　　　（ｏ）o_db_name As String              データベース名               
    '*　戻値：True          - 正常終了                                              
    '*　　　  False         - ｴﾗｰﾒｯｾｰｼ表示後
    '*　機能：
    '*                                                                               
    '* 　備考：                                                                      
    '**********************************************************************************

    Public Function GetDataBaseInfo(ByRef i_dbname As String, ByRef o_connect_string As String, ByRef o_db_name As String) As Boolean
        ' A runtime error, a failed connection-handle allocation or a failed connect makes the result
        ' False, each after a message box.
        On Error GoTo Error_Renamed

        ' The ODBC handles exist only long enough to let the driver complete the connect string.
        ' After a successful connect they are released, and only the returned text is parsed.
        Dim db_name As String   'データベース名
        Dim env As Integer      '環境ハンドル
        Dim con As Integer      '接続ハンドル
        Dim filled As Short       '接続文字列
        Dim out_len As Short      '出力文字列の長さ
        Dim connect As New VB6.FixedLengthString(101)   'ＤＳＮ名
        Dim out_str As String   '接続文字列
        Dim ReturnCode As Short   '戻り値
        Dim posn As Short         '文字列のｲﾝﾃﾞｯｸｽ

        'OKにする 
        GetDataBaseInfo = True

        '環境ハンドルを作る 
        If SQLAllocEnv(env) <> SQL_SUCCESS Then

            'ODBCのメモリ領域が確保出来なかった時の処理(省略しています)
            MsgBox("Unable to allocate memory for ODBC operations. You may not be able")

        End If

        'データベースへの接続文字列を作る 
        connect.Value = "DSN=" & i_dbname & ";UID=SQLUSR"
        ' out_str is filled with 255 null characters to give the driver a buffer for the completed
        ' connect string; its length is passed as the buffer size.
        out_str = New String(Chr(0), 255)

        'データベースへの接続状態を保持するための領域を確保する
        If SQLAllocConnect(env, con) <> SQL_SUCCESS Then

            'ODBCの接続用メモリ領域が確保出来なかった時の処理(省略しています)
            MsgBox("Unable to allocate a Handle for ODBC connection. ")
            GetDataBaseInfo = False
            ' Only the environment handle exists at this point, so it is the only one freed.
            ReturnCode = SQLFreeEnv(env)

        Else

            'データベースへ接続する
            '表示方法 1 (0:非表示　1:標準表示 2:SQL文のプロンプト表示)
            ReturnCode = SQLDriverConnect(con, Me.Handle.ToInt32, connect.Value, Len(connect.Value), out_str,
                                          Len(out_str), filled, 1)
            ' Three return codes count as failure: SQL_ERROR, -2 and SQL_NO_DATA_FOUND. Any other
            ' code goes on to the parsing branch.
            If ReturnCode = SQL_ERROR Or ReturnCode = -2 Or ReturnCode = SQL_NO_DATA_FOUND Then

                '接続に失敗した時の処理(省略しています)
                MsgBox("Unable to connect to a data source. ")
                GetDataBaseInfo = False
                ReturnCode = SQLFreeConnect(con)
                ReturnCode = SQLFreeEnv(env)

            Else

                'データベース名を取得するためのデータベース接続を開放する
                If env Then
                    ' The connection was made only to obtain the driver's completed string, so it
                    ' is dropped and both handles are freed before parsing; the nonzero checks
                    ' skip handles that were never set.
                    If con Then
                        ReturnCode = SQLDisconnect(con)
                        ReturnCode = SQLFreeConnect(con)
                    End If
                    ReturnCode = SQLFreeEnv(env)
                End If

                '出力文字列を検査する 
                out_len = Len(out_str)

                'データベース名を取り出す 
                '出力文字列は """ackup.mdb""" のような文字列になっている
                posn = InStr(out_str, "DBQ=")
                ' posn is the 1-based position of the "D" in "DBQ=", so the text after the
                ' four-character key starts at posn + 4 and is out_len - posn - 3 characters long.
                ' With a length of 40 and "DBQ=" at 21, Right takes the last 16 characters,
                ' positions 25 to 40. The name then ends at the first semicolon.
                If posn > 0 And out_len > 0 And out_len > posn Then
                    db_name = VB.Right(out_str, out_len - posn - 3)
                    posn = InStr(db_name, ";")
                    If posn <> 0 Then
                        ' Both outputs are set together and only when a name followed by a
                        ' semicolon was found; otherwise they stay untouched while the result
                        ' stays True. o_connect_string gets the DSN text built above, not the
                        ' driver's completed string.
                        o_connect_string = connect.Value
                        o_db_name = VB.Left(db_name, posn - 1)
                    End If

                End If

            End If

        End If

GetDataBaseInfo_Exit:
        Exit Function

' Any runtime error in the body lands here. The result is forced False, the message text comes
' from ErrorToString, and Resume leaves through the single exit label.
Error_Renamed:

        'ｴﾗｰ時はNGにする 
        GetDataBaseInfo = False

        'エラーメッセージを表示する 
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Routine: ConnectDatabase")
        Resume GetDataBaseInfo_Exit

    End Function

    '*********************************************************************************
    '*　機能：引数で指定した文字項目を取り出す
    '*　引数：
    '*　戻値
    '*　機能：
    '*                                                                     　　　　
    '* 　備考：
    '*********************************************************************************

    Public Function PickUpItems(ByRef i_data As String, ByRef i_obj_name As String) As String

        ' The scan starts just past i_obj_name plus one separator character, copies every
        ' character except double quotes, and stops at the first "=". The result is the copied
        ' text up to its first null character. Example: with i_data kbn:"AB" followed by Chr(0)
        ' and the name kbn, posn is 1 and the start is 5. The quotes are skipped, "AB" and the
        ' null are collected, and "AB" is returned.
        Dim i As Short              'ｶｳﾝﾀ
        Dim posn As Short           '文字列位置
        Dim sub_name As String      '取り出した文字

        '選択項目の文字列を取り出す 
        '検索文字列は
        '　　setudan_kbn:".............."のようになっている
        posn = InStr(i_data, i_obj_name)
        ' The +1 steps over the single character after the name, such as the colon in
        ' setudan_kbn:"...". The length is taken after trimming, so trailing spaces in i_obj_name
        ' do not move the start.
        Dim start_pos As Short = posn + Len(Trim(i_obj_name)) + 1

        Dim outdata, res As String
        outdata = ""
        res = i_data.Trim
        For i = start_pos To Len(Trim(i_data))
            sub_name = Mid(i_data, i, 1)
            If sub_name = "=" Then
                ' Reaching "=" means the next item has begun. The collected text is cut at its
                ' first null; if there is none, or it comes first, the result is empty.
                posn = InStr(1, outdata, vbNullChar)
                If posn > 1 Then
                    PickUpItems = VB.Left(outdata, posn - 1)
                Else
                    PickUpItems = ""
                End If
                Exit Function
            ElseIf sub_name = """" Then  '"で終了
                Continue For
            Else
                outdata = outdata & sub_name
            End If
        Next

        ' The loop ran to the end without finding "=". The same null-cut rule applies, so
        ' collected text with no null character gives an empty string; "AB" alone returns "".
        posn = InStr(1, outdata, vbNullChar)
        If posn < 1 Then
            PickUpItems = ""
        Else
            PickUpItems = VB.Left(outdata, posn - 1)
        End If


    End Function

    '*********************************************************************************
    '*　機能：業務終了
    '*　引数：
    '*　戻値
    '*　機能：業務を終了する
    '*********************************************************************************

    Public Sub B_End_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B_End.Click
        ' The status message is cleared before closing; Close raises FormClosing, which closes the
        ' databases, frees the resource DLL and ends the program.
        StatusBar1.Panels(1).Text = ""
        Close()
    End Sub

    '*********************************************************************************
    '*　機能：ツリービューの再表示　　　　　　　　　　　　　　　　　　　　　　　　　
    '*　引数： なし　　　　　　　                                          　　　　  
    '*　戻値： なし
    '*　機能：ツリービューの再表示
    '*********************************************************************************

    Public Sub B_Redisplay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B_Redisplay.Click
        StatusBar1.Panels(1).Text = ""

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' 全子画面アンロード
        UnloadAllSubForms()

        ' The rebuilt tree selects the node of the machine SelectMcnk names, the one Change, Copy
        ' and Delete act on. With the pages closed, the menus and toolbar are left as a click on
        ' that machine leaves them, not as the closed page left them.
        CurFormName = ITEM_NONE
        CreTreeView1()
        ' A synthetic left click on the selected node reuses the tree's own click handler to set
        ' the selection variables and menu state; when no node is selected, this step is skipped.
        If TreeView_window.SelectedNode IsNot Nothing Then TreeView_window_NodeMouseClick(TreeView_window, New System.Windows.Forms.TreeNodeMouseClickEventArgs(TreeView_window.SelectedNode, System.Windows.Forms.MouseButtons.Left, 1, 0, 0))
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    '*********************************************************************************
    '*　機能：バージョン情報表示
    '*　引数：
    '*　戻値
    '*　機能：バージョン情報画面を表示する
    '*********************************************************************************

    Public Sub B_Version_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B_Version.Click
        ' Errors from showing the version dialog are ignored.
        On Error Resume Next

        StatusBar1.Panels(1).Text = ""

        PclShowVersion(0, "")
    End Sub

    '*********************************************************************************
    '*　機能：選択項目削除
    '*　引数：
    '*　戻値
    '*　機能：選択項目を削除する
    '*********************************************************************************

    Public Sub B_Del_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles B_Del.Click
        ' Deletion runs in this order: selection check, longer query timeout, menu state saved,
        ' mode 500, lock check on the machine, confirmation, related-table check, then delete. A
        ' refused lock or related-table check goes to ERROR_SKIP, which cancels through
        ' CancelBtn_Click, restores the saved menus and resets the timeout. Once the confirmation
        ' is answered Yes and the checks pass, the selection is cleared and the tree rebuilt.
        Dim MsgVar As Short         'メッセージボックスの戻値を受ける変数
        Dim ErrMsg As String        'エラーメッセージ

        Err.Clear()
        ' With Resume Next, a runtime error in a step below does not stop the sequence, so the
        ' timeout is still reset at the end.
        On Error Resume Next

        StatusBar1.Panels(1).Text = ""

        '****************************************************
        '   メインフォームの機器名コンボボックスが選択されているか
        '****************************************************

        If Trim(SelectMcnk) = "" Then
            ' When no machine is selected, message 30072 is shown with no arguments and nothing
            ' else changes, not even the query timeout.
            ErrArgCnt = 0
            DspErrMsg(30072, ErrArgCnt, ErrArgTbl)
            Return
        End If

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' The timeout is raised to 60 for the delete and set back to 15 both on the normal exit
        ' and at ERROR_SKIP.
        MasinfDB.QueryTimeout = 60
        '****************************************************
        '   選択項目メニューをイネーブルドセーブする
        '****************************************************
        MenuEnabledSave()

        '****************************************************
        '   メインフォームのコントロールの状態を設定する
        '****************************************************
        EditMode = 500
        ' Mode 500 is passed both to SetUpMainFormControls and to the lock check, so both see the
        ' same processing kind.
        SetUpMainFormControls(EditMode)

        '----------------------------------------------------------------------------------------------
        '　選択機器テーブルの排他処理（処理区分：削除処理）
        '  返り値 m_OptResult：True=OK/False=NG
        '----------------------------------------------------------------------------------------------
        Dim m_OptResult As Boolean
        ' Only a True result continues; the empty Then branch with GoTo in Else sends every other
        ' result to the cancel path.
        m_OptResult = ChkMacmtDBLock(EditMode, SelectMcnk)

        If m_OptResult Then

        Else
            GoTo ERROR_SKIP
        End If

        '****************************************************
        '   インフォメーション選択処理
        '****************************************************
        ErrArgCnt = 1
        ' The machine name is the single argument of confirmation message 30036, whose level comes
        ' back in ErrLevel; the text is shown as a Yes/No question titled with the form caption.
        ErrArgTbl(0) = Trim(SelectMcnk)
        ' ***** Start Add 2010/01/14 *****
        ErrMsgString = GetErrMsg(30036, ErrLevel, ErrArgCnt, ErrArgTbl)
        ' ***** End Add 2010/01/14 *****
        MsgVar = MsgBox(ErrMsgString, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text)

        '****************************************************
        '   選択されたインフォメーションにより分岐
        '****************************************************
        If MsgVar = MsgBoxResult.Yes Then
            '****************************************************
            '   選択されたインフォメーションが"はい"の時削除対象
            '   テーブルの選択チェック処理の分岐へ分岐する.
            '****************************************************
            '----------------------------------------------------------------------------------------------
            '  関連テーブルチェックOK:Yes選択時処理
            '  返り値 m_OptResult：True=OK/False=NG
            '----------------------------------------------------------------------------------------------

            m_OptResult = AskBeforeDel(SelectMcnk)
            ' A False from AskBeforeDel cancels like a refused lock. A False from DelProcs only
            ' shows message 31000 and still falls through to the clearing steps below.
            If m_OptResult Then
                m_OptResult = DelProcs(SelectMcnk)
                If m_OptResult = True Then
                    ' The check-macro process items are removed only after DelProcs succeeds, and
                    ' success message 30003 with the machine name goes to the status bar rather
                    ' than to a dialog.
                    Cam_AddTime_Cond_Delete(SelectMcnk)     'チェックマクロ用追加工程の項目を削除する
                    ErrArgCnt = 1
                    ErrArgTbl(0) = Trim(SelectMcnk)
                    ErrMsg = GetErrMsg(30003, ErrLevel, ErrArgCnt, ErrArgTbl)
                    StatusBar1.Panels(1).Text = ErrMsg
                Else
                    ErrArgCnt = 0
                    DspErrMsg(31000, ErrArgCnt, ErrArgTbl)
                End If
            Else
                GoTo ERROR_SKIP
            End If

            ' This is reached after both the success and the 31000 branch, so the selection is
            ' cleared either way before the pages are unloaded and the tree is rebuilt.
            SelectMcnk = ""                 'クリア

            SelectSetudanLascrmk = ""       '白紙

            ' ***** Start Upd 2011/02/04 *****

            '****************************************************
            '   選択項目クリア処理
            '****************************************************
            EditMode = 100
            SetUpMainFormControls(EditMode)


            ' 全子画面アンロード
            ShowChildForm(ITEM_NONE)
            ModeLbl.Visible = False

            ' 全DBクローズ
            CloseAllDB()

            ' ツリー再表示
            CreTreeView1()

            ' ***** End Upd 2011/02/04 *****

        Else
            '****************************************************
            '   選択されたインフォーメーションが"いいえ"の時は
            '   処理中止
            '****************************************************
            CancelBtn_Click(CancelBtn, New System.EventArgs())

            ' After the cancel, the menu states saved before mode 500 are put back.
            MenuEnabledRevive()
        End If

        MasinfDB.QueryTimeout = 15

        '----------------------------------------------------------------------------------------------
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Return

' On a refused lock or related-table check, CancelBtn_Click rolls back and redisplays the current
' page, then the saved menu states return and the timeout is restored.
ERROR_SKIP:
        CancelBtn_Click(CancelBtn, New System.EventArgs())

        MenuEnabledRevive()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        MasinfDB.QueryTimeout = 15

    End Sub

    '*********************************************************************************
    '*　機能：キャンセルボタンのクリック処理　　　　　　　　　　　　　　　　　　　　　　　　　　　　　
    '*　引数： なし　　　　　　　                                          　　　　  
    '*　戻値： なし
    '*　機能：トランザクションをロールバックして元に戻す。
    '*********************************************************************************

    Public Sub CancelBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelBtn.Click
        ' An edit is undone in four steps: the MasinfDB transaction is rolled back, all touched
        ' flags are cleared, the mode goes back to 100 and the current page is redrawn. Then all
        ' databases are closed. B_Del_Click also calls this directly on its cancel paths, not only
        ' through the button.
        On Error Resume Next

        ' *** Upd 2001/01/25 *** Start
        Err.Clear()

        StatusBar1.Panels(1).Text = ""

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' With Resume Next, errors from the rollback are ignored and the remaining steps still
        ' run.
        MasinfDB.RollbackTrans()
        ClearAllDBTouchedFlg(False)

        ' 処理モード(通常モード)
        EditMode = 100

        ' Only the setudan page gets the full reload and manual re-enabling; every other page is
        ' just shown again and the main controls are reset.
        If Trim(CurFormName) = ITEM_SETUDAN_INF Then
            ' 表示中の子画面を一度アンロードする
            UnloadAllSubForms()
            ' 表示中の子画面を表示する
            ShowChildForm(CurFormName)
            ' 表示中の子画面のコントロールスタイル設定
            SetUpControls(SetudanForm, EditMode)
            ' 上記の設定はメニュー項目のイネーブルプロパティには影響しないので、
            ' 次の処理でコントロールスタイルとメニュー項目のイネーブルプロパティを
            ' 整合性取れた状態にする
            SetUpMainFormControls(EditMode)
            ' 追加項目
            B_Chg.Enabled = False
            B_Del.Enabled = False
            ' Toolbar buttons 3 and 4 copy B_Chg and B_Del, so Change and Delete stay disabled in
            ' both menu and toolbar after a cancel on this page.
            Toolbar1.Buttons(CShort(3)).Enabled = B_Chg.Enabled
            Toolbar1.Buttons(CShort(4)).Enabled = B_Del.Enabled
            SetudanForm.BasePicSetudan.Enabled = True
            SetudanForm.Picture1.Enabled = True
            SetudanForm.Picture2.Enabled = True
            SetudanForm.SetBtnEnabled()
            ' The NC read and laser buttons show only for NC types 40, 41, 1101 to 1103 and 1201
            ' to 1203, and for the ranges 11000 to 13999 and 24000 to 29999. Type 1102 or 25000
            ' shows them, while 1104 hides them. OkBtn_Click repeats the same list, so the two
            ' must change together.
            If SelectMcnNCType = 40 Or _
               SelectMcnNCType = 41 Or _
               SelectMcnNCType = 1101 Or _
               SelectMcnNCType = 1102 Or _
               SelectMcnNCType = 1103 Or _
               SelectMcnNCType = 1201 Or _
               SelectMcnNCType = 1202 Or _
               SelectMcnNCType = 1203 Or _
               (11000 <= SelectMcnNCType And SelectMcnNCType <= 13999) Or _
               (24000 <= SelectMcnNCType And SelectMcnNCType <= 29999) Then
                SetudanForm.NCReadBtn.Visible = True
                SetudanForm.LaserPiasBtn.Visible = True
            Else
                SetudanForm.NCReadBtn.Visible = False
                SetudanForm.LaserPiasBtn.Visible = False
            End If
        Else
            ' 表示中の子画面を再表示
            ShowChildForm(CurFormName)
            SetUpMainFormControls(EditMode)
        End If
        ' Databases are closed on every cancel, whichever page was shown.
        CloseAllDB()

        ' *** Upd 2001/01/25 *** End

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    '*********************************************************************************
    '*　機能：ヘルプメニューバーのクリック処理　　　　　　　　　　　　　　　　　　　　　　　　　　　　　
    '*　引数： なし　　　　　　　                                          　　　　  
    '*　戻値： なし
    '*　機能：ヘルプメニューをクリックした場合トピックの選択画面を表示する
    '* 　備考： 共通部品作成後修正を行う
    '*********************************************************************************

    Public Sub H_Topic_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles H_Topic.Click
        Dim shelldir As String

        ' InitProc adds a trailing backslash to ASISRootDir when it is missing, so the help path
        ' joins directly; Process.Start opens the .chm file with its associated viewer.
        shelldir = ASISRootDir & "HELP\GARLEVEL.chm"
        System.Diagnostics.Process.Start(shelldir)
    End Sub

    '*********************************************************************************
    '*　機能：ＭＤＩフォームＬＯＡＤ処理
    '*　引数：
    '*　戻値
    '*　機能：
    '*********************************************************************************
    Private Sub MDIForm1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Fatal failures end the process with End: a missing resource DLL, InitProc returning
        ' False, or ChkDBStartUp returning False. Registry settings are read through InitProc
        ' before the database check and the tree are built. The first tree node then decides which
        ' buttons start enabled.
        Dim Ret As Short

        Dim keyword As String, wrk_key As String, wval As String, lang_val As String   ' ***** Add 2017/02/22 2-2-7-② *****

        ' When IgnoreEvent is set, the handler does nothing at all, not even the cursor change.
        If IgnoreEvent Then
            Return
        Else
        End If

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        '***** Start Add 2017/02/22 2-2-7-② *****
        '-------------------------------------------------------------------------------------------
        'DLL Load
        '-------------------------------------------------------------------------------------------
        hLib = LoadLibrary("GarlevelRc.dll")
        ' hLib stays loaded for the life of the form and is freed in MDIForm1_FormClosing.
        If hLib = 0 Then
            MsgBox("[GarlevelRc.dll] was not found." & vbCrLf & _
                   "This dll must be exist in the same folder as EXE, or system path.", MsgBoxStyle.Critical, Me.Text)
            ' ***** End Add 2017/02/22 2-2-7-② *****
            End
        End If

        'フォームのコントロールキャプションを設定する
        SetCaptions()

        ' ***** Start Add 2017/02/22 2-2-7-② *****
        'フォームのコントロールの位置を設定する
        gs_FormFloat(Me)
        ' ***** End Add 2017/02/22 2-2-7-② *****


        '全フォームのメニューのイネーブルド項目をＦＡＬＳＥにする
        SetMenusStatusAllFalse()

        '****************************************************
        '  画面の初期化
        '****************************************************
        Ret = InitProc()
        If Ret = False Then
            ' ***** Start Upd 2017/02/22 2-2-7-② *****
            End
            ' ***** End Upd 2017/02/22 2-2-7-② *****
        End If
        ' The window position is applied after InitProc. The stored values are in twips and are
        ' converted to pixels; at 96 DPI, 1500 twips are 100 pixels.
        Left = VB6.TwipsToPixelsX(MainWindowPosX)
        Top = VB6.TwipsToPixelsY(MainWindowPosY)
        ' 表示中の子画面すべてのステータスをFALSEにする
        ClearAllDBTouchedFlg(False)
        ModeLbl.Visible = False

        ' Selection and current page are reset before ChkDBStartUp, so nothing counts as selected
        ' if the tree turns out empty.
        SelectMcnk = ""
        SelectSetudanLascrmk = ""
        CurFormName = ITEM_NONE
        Ret = ChkDBStartUp()
        If Ret = False Then
            ' ***** Start Upd 2017/02/22 2-2-7-② *****
            End
            ' ***** End Upd 2017/02/22 2-2-7-② *****
        End If
        ' ***** Start Add 2009/12/22 *****
        SetUpTreeView1()
        ' ***** End Add 2009/12/22 *****
        CreTreeView1()

        ' 初期表示画面セット
        If TreeView_window.Nodes.Count = 0 Then
            SelectMcnk = ""
            SelectMcnEtc = ""
        Else
            ' The first node becomes the selection. Its Name holds five characters from position
            ' 22 that MyVal turns into SelectMcnKind, and a two-character suffix that becomes
            ' SelectMcnEtc.
            TreeView_window.SelectedNode = TreeView_window.Nodes(0)
            SelectMcnk = TreeView_window.Nodes(0).Text
            SelectMcnKind = MyVal(Mid(TreeView_window.Nodes(0).Name, 22, 5)) ' 2018/07/05 2-2-8-⑥
            SelectMcnEtc = VB.Right(TreeView_window.Nodes(0).Name, 2)
        End If

        EditMode = 100
        SetUpMainFormControls(EditMode)
        ' Add follows UserCanAddFlg in both branches. Copy and Delete follow their user flags only
        ' when a machine is selected, and Change starts disabled either way.
        If Trim(SelectMcnk) = "" Then
            M_File.Enabled = True
            M_Display.Enabled = True
            M_Help.Enabled = True
            B_Add.Enabled = UserCanAddFlg
            B_Chg.Enabled = False
            B_Copy.Enabled = False
            B_Del.Enabled = False
        Else
            M_File.Enabled = True
            M_Display.Enabled = True
            M_Help.Enabled = True
            B_Add.Enabled = UserCanAddFlg
            B_Chg.Enabled = False
            B_Copy.Enabled = UserCanCpyFlg
            B_Del.Enabled = UserCanDelFlg
        End If
        ' ***** Start Upd 2017/02/22 2-2-7-③ *****
        wval = "COMMON"
        wrk_key = "SystemInformation"
        keyword = "Language"
        BRIREVANRegQueryValueEx(wval, wrk_key, keyword, lang_val)
        ' Only a language value starting with "Japanese" leaves the PDL add item as it is. Any
        ' other value, including an empty one, disables it, whether or not the tree is empty.
        If VB.Left(Trim(lang_val), Len("Japanese")) = "Japanese" Then '日本語の場合
        Else                                                          '日本語以外の場合
            B_Add_PDL.Enabled = False
        End If
        ' ***** End Upd 2017/02/22 2-2-7-③ *****

        '----------------------------------------------------------------------------------------------
        'ボタンバーの状態を設定する
        '----------------------------------------------------------------------------------------------
        Toolbar1.Buttons(CShort(2)).Enabled = B_Add.Enabled

        ' ***** START Add 2009/01/30 *****
        Toolbar1.Buttons(CShort(3)).Enabled = B_Chg.Enabled
        ' ***** END Add 2009/01/30 *****

        Toolbar1.Buttons(CShort(4)).Enabled = B_Del.Enabled
        ' Each toolbar button is copied from its menu item after the language check; buttons 2, 3,
        ' 4 and 6 mirror Add, Change, Delete and Copy.
        Toolbar1.Buttons(CShort(6)).Enabled = B_Copy.Enabled

        ' Ret is reused as a flag. It stays -1 for most kinds, while kinds 51 and 60 to 69 set it
        ' to 0, which equals False, so those kinds lose Copy in both menu and toolbar. Kind 62
        ' disables Copy; kind 59 keeps it. When the tree is empty, SelectMcnKind keeps its earlier
        ' value.
        Ret = -1
        Select Case SelectMcnKind
            Case 51, 60 To 69
                Ret = 0
        End Select
        If Ret = False Then
            B_Copy.Enabled = False
            Toolbar1.Buttons(CShort(6)).Enabled = False
        End If

        '2008/11/25  V2.0版　機種登録画面にて
        '            ヨーロッパモデルを選択した機種はコピー・変更を不可とする
        If SelectMcnEtc = "KR" Then
            ' A first machine whose node name ends in "KR" loses Change and Copy, and message
            ' 30100 is shown at startup.
            B_Chg.Enabled = False
            B_Copy.Enabled = False
            Toolbar1.Buttons(CShort(3)).Enabled = B_Chg.Enabled
            Toolbar1.Buttons(CShort(6)).Enabled = B_Copy.Enabled

            '****************************************************
            ' ***** Start Upd 2010/01/14 *****
            ErrArgCnt = 0
            DspErrMsg(30100, ErrArgCnt, ErrArgTbl)
            ' ***** End Upd 2010/01/14 *****

        End If

        ' With HideSelection False, the first node stays highlighted when focus moves away.
        TreeView_window.HideSelection = False
        If TreeView_window.Nodes.Count > 0 Then
            ' EnsureVisible scrolls to the node chosen above, and node 0 is assigned again, so
            ' both selection and scroll position land on the first machine.
            TreeView_window.SelectedNode.EnsureVisible()
            TreeView_window.SelectedNode = TreeView_window.Nodes(0)
        End If
        'ツリービュー表示の次の
        TreeView_window.Select()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    '*********************************************************************************
    '*　機能：フォームアンロード時処理
    '*　引数：
    '*　戻値
    '*　機能：
    '*********************************************************************************

    Private Sub MDIForm1_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing ends the process: databases are closed, the resource DLL loaded in MDIForm1_Load
        ' is freed, and End stops the application.
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        Dim Retrun As Integer       ' ***** Add 2017/02/22 2-2-7-① *****

        ' Errors from closing the databases or freeing the library are ignored, so shutdown still
        ' reaches End.
        On Error Resume Next

        Err.Clear()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        CloseAllDB()

        '-----------------------------------------------------------------------------------------------
        'Free DLL Library
        '-----------------------------------------------------------------------------------------------
        Retrun = FreeLibrary(hLib)

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End

        eventArgs.Cancel = Cancel
    End Sub

    ''' <summary>
    ''' Any resize that is not a minimize puts the window back to Normal at a fixed 14500 by 10605
    ''' twips, about 967 by 707 pixels at 96 DPI, so maximizing or dragging the border is undone.
    ''' </summary>
    Private Sub MDIForm1_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize

        ' *** Upd 2001/01/25 *** Start
        If Me.WindowState <> FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
            ' *** Upd 2001/01/25 *** End
            Me.Height = VB6.TwipsToPixelsY(10605)
            Me.Width = VB6.TwipsToPixelsX(14500)

        Else

        End If

    End Sub



    ''' <summary>
    ''' An add or change is committed here. Only modes 200 and 300 call DBProcs, and its return
    ''' decides the outcome. 0 (False) commits and shows message 30002 in the status bar. -999 shows
    ''' 31000, rolls back and is turned into 0. -1 means DBProcs already reported the problem, and
    ''' the edit stays open.
    ''' </summary>
    Public Sub OkBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OkBtn.Click
        Dim retc As Short
        Dim Msg As String

        Err.Clear()
        StatusBar1.Panels(1).Text = ""

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        On Error Resume Next
        ' retc starts at 0, so in any other mode the reset block below still runs and the current
        ' page is simply redrawn in normal mode.
        If EditMode = 300 Or EditMode = 200 Then
            retc = DBProcs(EditMode, SelectMcnk, SelectSetudanLascrmk)
            If retc = False Then

                MasinfDB.CommitTrans()
                ErrArgCnt = 1
                ErrArgTbl(0) = Trim(SelectMcnk)
                ' ***** Start Add 2010/01/14 *****
                Msg = GetErrMsg(30002, ErrLevel, ErrArgCnt, ErrArgTbl)
                ' ***** End Add 2010/01/14 *****

                StatusBar1.Panels(1).Text = Msg

            Else
                If retc = -999 Then
                    ErrArgCnt = 0
                    DspErrMsg(31000, ErrArgCnt, ErrArgTbl)

                    MasinfDB.RollbackTrans()
                    retc = False

                ElseIf retc = -1 Then
                    ' DBProcs の中でエラーメッセージ出力済みの場合
                    ' その他、メニュー連動ユーザーインターフェースへのメッセージも含む

                End If
            End If
        End If

        ' Only a committed or rolled-back result returns the screen to mode 100. After -1 or any
        ' other nonzero code the page stays in its edit mode, though the databases are still
        ' closed below.
        If retc = False Then

            ClearAllDBTouchedFlg(False)

            '処理モードを通常モード
            EditMode = 100

            If Trim(CurFormName) = ITEM_SETUDAN_INF Then
                ' 表示中の子画面を一度アンロードする
                UnloadAllSubForms()
                ' 表示中の子画面を表示する
                ShowChildForm(CurFormName)
                ' 表示中の子画面のコントロールスタイル設定
                SetUpControls(SetudanForm, EditMode)
                ' 上記の設定はメニュー項目のイネーブルプロパティには影響しないので、
                ' 次の処理でコントロールスタイルとメニュー項目のイネーブルプロパティを
                ' 整合性取れた状態にする
                SetUpMainFormControls(EditMode)
                ' 追加項目
                B_Chg.Enabled = False
                B_Del.Enabled = False
                Toolbar1.Buttons(CShort(3)).Enabled = B_Chg.Enabled
                Toolbar1.Buttons(CShort(4)).Enabled = B_Del.Enabled
                SetudanForm.BasePicSetudan.Enabled = True
                SetudanForm.Picture1.Enabled = True
                SetudanForm.Picture2.Enabled = True
                ' Unlike Cancel, OK also records the AriLst list as the selected list before
                ' SetBtnEnabled runs.
                WhichListSelected = SetudanForm.AriLst.Name
                SetudanForm.SetBtnEnabled()
                ' This is the same NC type list as in CancelBtn_Click; keep the two in step.
                If SelectMcnNCType = 40 Or _
                   SelectMcnNCType = 41 Or _
                   SelectMcnNCType = 1101 Or _
                   SelectMcnNCType = 1102 Or _
                   SelectMcnNCType = 1103 Or _
                   SelectMcnNCType = 1201 Or _
                   SelectMcnNCType = 1202 Or _
                   SelectMcnNCType = 1203 Or _
                   (11000 <= SelectMcnNCType And SelectMcnNCType <= 13999) Or _
                   (24000 <= SelectMcnNCType And SelectMcnNCType <= 29999) Then
                    SetudanForm.NCReadBtn.Visible = True
                    SetudanForm.LaserPiasBtn.Visible = True
                Else
                    SetudanForm.NCReadBtn.Visible = False
                    SetudanForm.LaserPiasBtn.Visible = False
                End If
            Else
                ShowChildForm(CurFormName)
                SetUpMainFormControls(EditMode)
            End If
        End If

        ' Databases are closed whether the save committed, rolled back or stayed in edit mode.
        CloseAllDB()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

End Class
