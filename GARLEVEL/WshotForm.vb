' Edits two parallel slots of values for the currently selected key on an MDI child form. On Load
' the two combo boxes are filled first. GetCurDBWSHOT then reads the matching TB_WSHOT rows
' through the shared CurRS recordset, and SetDBToGlobalWSHOT stores each row as text in the gl_
' arrays. SetGlobalToGamenWSHOT copies those arrays into the slot controls. A row goes to the slot
' given by the absolute value of its WSTwnok minus one, and the sign of that number follows the
' slot's checkbox, which also enables or disables the slot's inputs. Key presses, check changes
' and combo changes set the shared TB_WSHOT_Touched flag.
Option Strict Off
Option Explicit On

Imports System.Math
Imports VB = Microsoft.VisualBasic

Friend Class WshotForm
	Inherits System.Windows.Forms.Form

    Private FormLoadFlg As Boolean

    ''' <summary>
    ''' Makes the form a child of MDIForm1 right after the designer builds its controls, and shows
    ''' the parent so the child has a visible container.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MdiParent = MDIForm1
        MDIForm1.Show()
    End Sub

    ''' <summary>
    ''' Fills both slot combo boxes, index 0 and 1, with the same entries from WSHOTopenTbl, read
    ''' from position 1 up to WSHOTopenTblCnt. Items are appended without clearing, so a second call
    ''' would list every entry twice. Combo indexes start at 0, so table entry j lands at combo
    ''' index j-1, and SetGlobalToGamenWSHOT relies on that when it turns a stored number into a
    ''' SelectedIndex.
    ''' </summary>
    Public Sub CreCmbsWSHOT()

        Dim i As Short
        Dim j As Short

        ' Both slots must have their items before any SelectedIndex is assigned; assigning an
        ' index to an empty combo fails.
        For i = 0 To 1
            For j = 1 To WSHOTopenTblCnt
                WSTOpenCmb(i).Items.Add(WSHOTopenTbl(j).Data)
            Next j
        Next i

    End Sub

    ''' <summary>
    ''' Applies the font names from resources 10000 and 10001 to the whole form, then loads every
    ''' caption from the resource library hLib, so the visible text comes from hLib and not from the
    ''' designer.
    ''' </summary>
    Public Sub SetCaptions()

        Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))

        Label33(12).Text = MyLoadResString(hLib, 1402)
        Label33(13).Text = MyLoadResString(hLib, 1401)
        Label33(1).Text = MyLoadResString(hLib, 1410)
        ' Labels 2, 4, 9 and 11 share resource 1403, so they always show the same caption.
        Label33(2).Text = MyLoadResString(hLib, 1403)
        Label33(4).Text = MyLoadResString(hLib, 1403)
        Label33(9).Text = MyLoadResString(hLib, 1403)
        Label33(11).Text = MyLoadResString(hLib, 1403)
        Label33(3).Text = MyLoadResString(hLib, 1409)
        Label33(5).Text = MyLoadResString(hLib, 1408)
        Label33(6).Text = MyLoadResString(hLib, 1407)
        Label33(7).Text = MyLoadResString(hLib, 1406)
        Label33(8).Text = MyLoadResString(hLib, 1405)
        Label33(10).Text = MyLoadResString(hLib, 1404)
        Label33(14).Text = MyLoadResString(hLib, 1418)

        ' NonDataLbl is the text that Load shows in place of the input panel when no row matches.
        NonDataLbl.Text = MyLoadResString(hLib, 5)

        ' ｺﾒﾝﾄﾗﾍﾞﾙをセットする
        Label1.Text = MyLoadResString(hLib, 707)
        ' Label2 to Label4 reuse the resource used for Label1.
        Label2.Text = MyLoadResString(hLib, 707)
        Label3.Text = MyLoadResString(hLib, 707)
        Label4.Text = MyLoadResString(hLib, 707)

    End Sub

    '*******************************************************************************
    '　機能：コントロールのアトリビュートを設定
    '  引数：i_idx  = （I ) WSHOT　index
    '        i_enabled   = (I) True / False
    '  機能：アトリビュートを設定
    '*******************************************************************************
    Public Sub SetEnabled(ByRef i_idx As Short, ByRef i_enabled As Boolean)
        ' Switches all eleven input text boxes and the combo box of slot i_idx on or off together.
        ' The slot's WshotChk checkbox is not in this list, so a disabled slot can still be
        ' re-enabled by checking it. Callers are the checkbox handler and SetGlobalToGamenWSHOT.
        WSTSzxxTxt(i_idx).Enabled = i_enabled
        WSTSzyxTxt(i_idx).Enabled = i_enabled
        WSTPsxxTxt(i_idx).Enabled = i_enabled
        WSTPsyxTxt(i_idx).Enabled = i_enabled
        WSTDtixTxt(i_idx).Enabled = i_enabled
        WSTSmcxTxt(i_idx).Enabled = i_enabled
        WSTEmcxTxt(i_idx).Enabled = i_enabled
        WSTDpxxTxt(i_idx).Enabled = i_enabled
        WSTDpyxTxt(i_idx).Enabled = i_enabled
        WSTDexxTxt(i_idx).Enabled = i_enabled
        WSTDeyxTxt(i_idx).Enabled = i_enabled
        WSTOpenCmb(i_idx).Enabled = i_enabled
    End Sub

    Private Sub WshotForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Ret is a Short that receives a Boolean. True converts to -1, and the comparison below
        ' also converts True to -1, so a successful read gives -1 = -1 and the panel is shown.
        Dim Ret As Short

        ' Captions and fonts are applied before any data is displayed.
        Call SetCaptions()

        Me.Dock = System.Windows.Forms.DockStyle.Fill

        ' 全部のLoad完了を知る為のｶﾚﾝﾄｵﾌﾞｼﾞｪｸﾄをｾｯﾄ
        FormLoadFlg = True

        ' マウスポインタ
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' Repaints at once, so the form and wait cursor appear before the database read holds the
        ' UI thread.
        Me.Refresh()

        '====================================================================
        ' ｺﾝﾎﾞﾎﾞｯｸｽにﾃﾞｰﾀｰを追加する
        Call CreCmbsWSHOT()

        ' 今のMcnkに該当するWshotを取得する
        Ret = GetCurDBWSHOT(SelectMcnk)

        ' The combos were filled before the read because SetGlobalToGamenWSHOT assigns
        ' SelectedIndex on them, which needs the items already present.
        If Ret = True Then

            ' Rows were found, so the placeholder label is hidden and BasePicWShot is shown in its
            ' place.
            NonDataLbl.Visible = False
            BasePicWShot.Visible = True

            '   入力画面へグローバル変数の内容を表示
            Call SetGlobalToGamenWSHOT()

        Else
            ' This branch covers both no matching row and a failed query. Only the placeholder
            ' label is shown, and nothing is copied into the slot controls.
            NonDataLbl.Visible = True
            BasePicWShot.Visible = False

        End If
        '====================================================================

        Call SetUpControls(Me, EditMode)

        ' マウスポインタ
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    '*******************************************************************************
    '  機能：チェックボックスマーク状態保持
    '  機能：チェックボックスのONかOFF状態に応じGL_WShotChkにフラグを投入、
    '        GL_WSTWnokの値を正の値にするか負の値にするか決定する。
    '*******************************************************************************
    Private Sub WshotChk_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WshotChk.CheckStateChanged
        ' Index is the checkbox's position in the WshotChk control array. The same number
        ' addresses the gl_ arrays and that slot's input controls.
        Dim Index As Short = WshotChk.GetIndex(eventSender)
        ' テキストボックスの変更をつたえる
        TB_WSHOT_Touched = True
        Dim Chk As Boolean

        ' The stored WSTwnok text keeps its magnitude and only changes sign. For "2", checking
        ' gives "2" and unchecking gives "-2". SetDBToGlobalWSHOT uses the same rule in reverse: a
        ' sign of zero or above means checked.
        If WshotChk(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            Chk = True
            ' WSTWnokを正の値にする
            gl_WSTwnok(Index) = CStr(Abs(CDbl(gl_WSTwnok(Index))))
        Else
            Chk = False
            ' WSTWnokを負の値にする
            gl_WSTwnok(Index) = CStr(-Abs(CDbl(gl_WSTwnok(Index))))
        End If

        ' Records the new state, then enables or disables every input of this slot to match it.
        gl_WShotChk(Index) = Chk
        Call SetEnabled(Index, Chk)

    End Sub
    Private Sub WSTDexxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTDexxTxt.TextChanged
        Dim Index As Short = WSTDexxTxt.GetIndex(eventSender)
        ' Input2Num gets 4 and gl_keta, the same figures SetDBToGlobalWSHOT passes to
        ' DecimalFormat for WSTdexx. Typed and loaded values therefore go through matching
        ' settings.
        Call Input2Num(WSTDexxTxt(Index), 4, gl_keta, 0)  '数字以外の文字を消す 2013/08/21
    End Sub
    '*******************************************************************************
    '  機能：テキストフィールドをフォーカス取得
    '*******************************************************************************
    Private Sub WSTDexxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTDexxTxt.Enter
        Dim Index As Short = WSTDexxTxt.GetIndex(eventSender)
        ' Each slot input box uses the same focus handling through EventGotFocus with argument 2.
        Call EventGotFocus(WSTDexxTxt(Index), 2)
    End Sub
    '*******************************************************************************
    '  機能：文字入力チェック
    '  機能：WshotOKボタンが押されていれば、テキストボックスの変更をつたえる
    '*******************************************************************************
    Private Sub WSTDexxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles WSTDexxTxt.KeyPress
        ' The key is turned into a Short code so EventKeyPress can work on it. The code, which may
        ' have been changed, is written back into KeyChar below.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = WSTDexxTxt.GetIndex(eventSender)
        ' テキストボックスの変更をつたえる
        TB_WSHOT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' A code of 0 after EventKeyPress means the key is rejected. Handled stops the TextBox
        ' from inserting it.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub WSTDeyxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTDeyxTxt.TextChanged
        Dim Index As Short = WSTDeyxTxt.GetIndex(eventSender)
        ' Uses the same figures as DecimalFormat for WSTdeyx, 4 and gl_keta.
        Call Input2Num(WSTDeyxTxt(Index), 4, gl_keta, 0)  '数字以外の文字を消す 2013/08/21
    End Sub
    '*******************************************************************************
    '  機能：テキストフィールドをフォーカス取得
    '*******************************************************************************
    Private Sub WSTDeyxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTDeyxTxt.Enter
        Dim Index As Short = WSTDeyxTxt.GetIndex(eventSender)
        ' Same focus handling as the other slot boxes.
        Call EventGotFocus(WSTDeyxTxt(Index), 2)
    End Sub
    '*******************************************************************************
    '  機能：文字入力チェック
    '  機能：WshotOKボタンが押されていれば、テキストボックスの変更をつたえる
    '*******************************************************************************
    Private Sub WSTDeyxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles WSTDeyxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = WSTDeyxTxt.GetIndex(eventSender)
        ' テキストボックスの変更をつたえる
        TB_WSHOT_Touched = True
        ' The flag is set before EventKeyPress runs, so even a key that gets rejected marks the
        ' data as changed.
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub WSTDpxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTDpxxTxt.TextChanged
        Dim Index As Short = WSTDpxxTxt.GetIndex(eventSender)
        ' WSTdpxx is formatted with 4 and gl_keta on load, and the same pair is used here.
        Call Input2Num(WSTDpxxTxt(Index), 4, gl_keta, 0)  '数字以外の文字を消す 2013/08/21
    End Sub
    '*******************************************************************************
    '  機能：テキストフィールドをフォーカス取得
    '*******************************************************************************
    Private Sub WSTDpxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTDpxxTxt.Enter
        Dim Index As Short = WSTDpxxTxt.GetIndex(eventSender)
        ' Focus handling matches every other slot box.
        Call EventGotFocus(WSTDpxxTxt(Index), 2)
    End Sub
    '*******************************************************************************
    '  機能：文字入力チェック
    '  機能：WshotOKボタンが押されていれば、テキストボックスの変更をつたえる
    '*******************************************************************************
    Private Sub WSTDpxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles WSTDpxxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = WSTDpxxTxt.GetIndex(eventSender)
        ' テキストボックスの変更をつたえる
        TB_WSHOT_Touched = True
        ' As in the other KeyPress handlers, EventKeyPress decides whether the key stays. A result
        ' of 0 swallows it.
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub WSTDpyxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTDpyxTxt.TextChanged
        Dim Index As Short = WSTDpyxTxt.GetIndex(eventSender)
        ' WSTdpyx uses the 4 and gl_keta pair on both the load path and the edit path.
        Call Input2Num(WSTDpyxTxt(Index), 4, gl_keta, 0)  '数字以外の文字を消す 2013/08/21
    End Sub
    '*******************************************************************************
    '  機能：テキストフィールドをフォーカス取得
    '*******************************************************************************
    Private Sub WSTDpyxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTDpyxTxt.Enter
        Dim Index As Short = WSTDpyxTxt.GetIndex(eventSender)
        Call EventGotFocus(WSTDpyxTxt(Index), 2)
    End Sub
    '*******************************************************************************
    '  機能：文字入力チェック
    '  機能：WshotOKボタンが押されていれば、テキストボックスの変更をつたえる
    '*******************************************************************************
    Private Sub WSTDpyxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles WSTDpyxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = WSTDpyxTxt.GetIndex(eventSender)
        ' テキストボックスの変更をつたえる
        TB_WSHOT_Touched = True
        ' The same key filter as the other numeric boxes, with the change flag already raised.
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub WSTDtixTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTDtixTxt.TextChanged
        Dim Index As Short = WSTDtixTxt.GetIndex(eventSender)
        ' WSTdtix follows the common 4 and gl_keta settings.
        Call Input2Num(WSTDtixTxt(Index), 4, gl_keta, 0)  '数字以外の文字を消す 2013/08/21
    End Sub
    '*******************************************************************************
    '  機能：テキストフィールドをフォーカス取得
    '*******************************************************************************
    Private Sub WSTDtixTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTDtixTxt.Enter
        Dim Index As Short = WSTDtixTxt.GetIndex(eventSender)
        Call EventGotFocus(WSTDtixTxt(Index), 2)
    End Sub
    '*******************************************************************************
    '  機能：文字入力チェック
    '  機能：WshotOKボタンが押されていれば、テキストボックスの変更をつたえる
    '*******************************************************************************
    Private Sub WSTDtixTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles WSTDtixTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = WSTDtixTxt.GetIndex(eventSender)
        ' テキストボックスの変更をつたえる
        TB_WSHOT_Touched = True
        ' Rejected keys come back as 0 and are swallowed below. Accepted keys pass through,
        ' possibly altered.
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub WSTEmcxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTEmcxTxt.TextChanged
        Dim Index As Short = WSTEmcxTxt.GetIndex(eventSender)
        ' WSTsmcx and WSTemcx use 3 and 0, unlike most boxes, which use 4 and gl_keta. This
        ' matches DecimalFormat(…, 3, 0) for those columns in SetDBToGlobalWSHOT.
        Call Input2Num(WSTEmcxTxt(Index), 3, 0, 0)  '数字以外の文字を消す 2013/08/21
    End Sub
    '*******************************************************************************
    '  機能：テキストフィールドをフォーカス取得
    '*******************************************************************************
    Private Sub WSTEmcxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTEmcxTxt.Enter
        Dim Index As Short = WSTEmcxTxt.GetIndex(eventSender)
        Call EventGotFocus(WSTEmcxTxt(Index), 2)
    End Sub
    '*******************************************************************************
    '  機能：文字入力チェック
    '  機能：WshotOKボタンが押されていれば、テキストボックスの変更をつたえる
    '*******************************************************************************
    Private Sub WSTEmcxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles WSTEmcxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = WSTEmcxTxt.GetIndex(eventSender)
        ' テキストボックスの変更をつたえる
        TB_WSHOT_Touched = True
        ' Same key filter as the other boxes. This box differs only in its TextChanged settings.
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    '*******************************************************************************
    '  機能：WorkClapmセレクタ入力値変更
    '  機能：WshotOKボタンが押されていれば、テキストボックスの変更をつたえる
    '*******************************************************************************
    Private Sub WSTOpenCmb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTOpenCmb.SelectedIndexChanged
        ' Only marks the data as changed. Selection changes made in code, such as
        ' SetGlobalToGamenWSHOT assigning SelectedIndex, also raise this event and set the flag.
        Dim Index As Short = WSTOpenCmb.GetIndex(eventSender)
        TB_WSHOT_Touched = True

    End Sub
    Private Sub WSTPsxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTPsxxTxt.TextChanged
        Dim Index As Short = WSTPsxxTxt.GetIndex(eventSender)
        ' WSTpsxx is filtered with the common 4 and gl_keta pair.
        Call Input2Num(WSTPsxxTxt(Index), 4, gl_keta, 0)  '数字以外の文字を消す 2013/08/21
    End Sub
    '*******************************************************************************
    '  機能：テキストフィールドをフォーカス取得
    '*******************************************************************************
    Private Sub WSTPsxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTPsxxTxt.Enter
        Dim Index As Short = WSTPsxxTxt.GetIndex(eventSender)
        Call EventGotFocus(WSTPsxxTxt(Index), 2)
    End Sub
    '*******************************************************************************
    '  機能：文字入力チェック
    '  機能：WshotOKボタンが押されていれば、テキストボックスの変更をつたえる
    '*******************************************************************************
    Private Sub WSTPsxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles WSTPsxxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = WSTPsxxTxt.GetIndex(eventSender)
        ' テキストボックスの変更をつたえる
        TB_WSHOT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub WSTPsyxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTPsyxTxt.TextChanged
        Dim Index As Short = WSTPsyxTxt.GetIndex(eventSender)
        ' WSTpsyx is filtered with the common 4 and gl_keta pair.
        Call Input2Num(WSTPsyxTxt(Index), 4, gl_keta, 0)  '数字以外の文字を消す 2013/08/21
    End Sub
    '*******************************************************************************
    '  機能：テキストフィールドをフォーカス取得
    '*******************************************************************************
    Private Sub WSTPsyxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTPsyxTxt.Enter
        Dim Index As Short = WSTPsyxTxt.GetIndex(eventSender)
        Call EventGotFocus(WSTPsyxTxt(Index), 2)
    End Sub
    '*******************************************************************************
    '  機能：文字入力チェック
    '  機能：WshotOKボタンが押されていれば、テキストボックスの変更をつたえる
    '*******************************************************************************
    Private Sub WSTPsyxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles WSTPsyxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = WSTPsyxTxt.GetIndex(eventSender)
        ' テキストボックスの変更をつたえる
        TB_WSHOT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub WSTSmcxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTSmcxTxt.TextChanged
        Dim Index As Short = WSTSmcxTxt.GetIndex(eventSender)
        ' Same 3 and 0 settings as WSTEmcxTxt, matching how WSTsmcx is formatted on load.
        Call Input2Num(WSTSmcxTxt(Index), 3, 0, 0)  '数字以外の文字を消す 2013/08/21
    End Sub
    '*******************************************************************************
    '  機能：テキストフィールドをフォーカス取得
    '*******************************************************************************
    Private Sub WSTSmcxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTSmcxTxt.Enter
        Dim Index As Short = WSTSmcxTxt.GetIndex(eventSender)
        Call EventGotFocus(WSTSmcxTxt(Index), 2)
    End Sub
    '*******************************************************************************
    '  機能：文字入力チェック
    '  機能：WshotOKボタンが押されていれば、テキストボックスの変更をつたえる
    '*******************************************************************************
    Private Sub WSTSmcxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles WSTSmcxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = WSTSmcxTxt.GetIndex(eventSender)
        ' テキストボックスの変更をつたえる
        TB_WSHOT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub WSTSzxxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTSzxxTxt.TextChanged
        Dim Index As Short = WSTSzxxTxt.GetIndex(eventSender)
        ' WSTszxx uses the 4 and gl_keta pair, like its load formatting.
        Call Input2Num(WSTSzxxTxt(Index), 4, gl_keta, 0)  '数字以外の文字を消す 2013/08/21
    End Sub
    '*******************************************************************************
    '  機能：テキストフィールドをフォーカス取得
    '*******************************************************************************
    Private Sub WSTSzxxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTSzxxTxt.Enter
        Dim Index As Short = WSTSzxxTxt.GetIndex(eventSender)
        Call EventGotFocus(WSTSzxxTxt(Index), 2)
    End Sub
    '*******************************************************************************
    '  機能：文字入力チェック
    '  機能：WshotOKボタンが押されていれば、テキストボックスの変更をつたえる
    '*******************************************************************************
    Private Sub WSTSzxxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles WSTSzxxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = WSTSzxxTxt.GetIndex(eventSender)
        ' テキストボックスの変更をつたえる
        TB_WSHOT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub WSTSzyxTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTSzyxTxt.TextChanged
        Dim Index As Short = WSTSzyxTxt.GetIndex(eventSender)
        ' WSTszyx uses the 4 and gl_keta pair, like its load formatting.
        Call Input2Num(WSTSzyxTxt(Index), 4, gl_keta, 0)  '数字以外の文字を消す 2013/08/21
    End Sub
    '*******************************************************************************
    '  機能：テキストフィールドをフォーカス取得
    '*******************************************************************************
    Private Sub WSTSzyxTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WSTSzyxTxt.Enter
        Dim Index As Short = WSTSzyxTxt.GetIndex(eventSender)
        Call EventGotFocus(WSTSzyxTxt(Index), 2)
    End Sub
    '*******************************************************************************
    '  機能：文字入力チェック
    '  機能：WshotOKボタンが押されていれば、テキストボックスの変更をつたえる
    '*******************************************************************************
    Private Sub WSTSzyxTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles WSTSzyxTxt.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = WSTSzyxTxt.GetIndex(eventSender)
        ' テキストボックスの変更をつたえる
        TB_WSHOT_Touched = True
        Call EventKeyPress(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ' DESCRIPTION   : WSHOTデータ取得                                       *
    '                                                                       *
    ' ARGUMENT      : MCNK                                                  *
    ' RETURN        : False = 該当データ無し                                *
    '                 True  = 該当データ有り                                *
    '*************************************************************************
    Private Function GetCurDBWSHOT(ByRef i_mcnk As String) As Boolean
        ' With On Error Resume Next, a failing statement does not stop the function. The query's
        ' outcome is judged from the RDO error collection below, not from an exception.
        On Error Resume Next

        ' The result starts as True. It becomes False only on a query error or when no row is
        ' read.
        GetCurDBWSHOT = True

        ' The key is trimmed, because Trim removes the appended Space(20) again. Each single quote
        ' is doubled so the key stays inside the SQL string literal. The static, read-only
        ' resultset is then walked forward with MoveNext.
        WshotRS = MasinfDB.OpenResultset("select * from TB_WSHOT where WSTmcnk = '" & Replace(Trim(i_mcnk & Space(20)), "'", "''") & "' ", RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)

        'カレントレコードが存在しない場合はEOFとなる
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 _
           Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            ' Any SQLRetcode other than 0 or 1 counts as a failed query. Message 32000 is shown
            ' with no arguments, the result is False, and the resultset is closed before leaving.
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            GetCurDBWSHOT = False
            WshotRS.Close()
            Exit Function
        End If

        Dim cnt As Short = 0

        ' Each row is published through the shared CurRS before SetDBToGlobalWSHOT runs, because
        ' that method reads its columns from CurRS and not from a parameter.
        Do Until WshotRS.EOF

            CurRS = WshotRS
            ' The target slot comes from the row's own WSTwnok, not from read order. Two rows with
            ' the same absolute WSTwnok write the same slot, and the later row wins.
            Call SetDBToGlobalWSHOT(cnt)
            cnt += 1
            WshotRS.MoveNext()
        Loop

        '取得レコードがない時
        If cnt = 0 Then
            ' A successful query that returns zero rows also gives False, so Load shows NonDataLbl
            ' in this case and in the error case alike.
            GetCurDBWSHOT = False
        End If

        ' The resultset is closed on both the success path and the empty path. The error path
        ' closes it before its early exit.
        WshotRS.Close()
    End Function
    '*******************************************************************************
    '  機能：DBからグローバル変数へ
    '*******************************************************************************
    Public Sub SetDBToGlobalWSHOT(ByRef i_idx As Short)

        ' The slot is |WSTwnok| - 1, so a row whose WSTwnok is -2 fills slot 1.
        Dim idx As Short = Abs(CurRS.rdoColumns("WSTwnok").Value) - 1

        ' The formatted number keeps its sign. For that row, slot 1 stores "-2", and the checkbox
        ' flag below becomes False. Zero or a positive value counts as checked.
        gl_WSTwnok(idx) = DecimalFormat(CurRS.rdoColumns("WSTwnok"), 1, 0)

        If MyVal(gl_WSTwnok(idx)) >= 0 Then
            gl_WShotChk(idx) = True
        Else
            gl_WShotChk(idx) = False
        End If

        ' Each column is turned into text with its own digit settings. The slot's TextChanged
        ' handlers pass the same pairs to Input2Num: 4 and gl_keta for most columns, and 3 and 0
        ' for WSTsmcx and WSTemcx.
        gl_WSTszxx(idx) = DecimalFormat(CurRS.rdoColumns("WSTszxx"), 4, gl_keta)
        gl_WSTszyx(idx) = DecimalFormat(CurRS.rdoColumns("WSTszyx"), 4, gl_keta)
        gl_WSTpsxx(idx) = DecimalFormat(CurRS.rdoColumns("WSTpsxx"), 4, gl_keta)
        gl_WSTpsyx(idx) = DecimalFormat(CurRS.rdoColumns("WSTpsyx"), 4, gl_keta)
        gl_WSTdtix(idx) = DecimalFormat(CurRS.rdoColumns("WSTdtix"), 4, gl_keta)
        gl_WSTsmcx(idx) = DecimalFormat(CurRS.rdoColumns("WSTsmcx"), 3, 0)
        gl_WSTemcx(idx) = DecimalFormat(CurRS.rdoColumns("WSTemcx"), 3, 0)
        gl_WSTdpxx(idx) = DecimalFormat(CurRS.rdoColumns("WSTdpxx"), 4, gl_keta)
        gl_WSTdpyx(idx) = DecimalFormat(CurRS.rdoColumns("WSTdpyx"), 4, gl_keta)
        gl_WSTdexx(idx) = DecimalFormat(CurRS.rdoColumns("WSTdexx"), 4, gl_keta)
        gl_WSTdeyx(idx) = DecimalFormat(CurRS.rdoColumns("WSTdeyx"), 4, gl_keta)
        ' Open_Direction is kept as a whole-number string. SetGlobalToGamenWSHOT uses it directly
        ' as the combo's SelectedIndex.
        gl_WSTopen(idx) = DecimalFormat(CurRS.rdoColumns("Open_Direction"), 1, 0)

    End Sub
    '*********************************************************
    ' Name:         SetGlobalToGamen
    '
    ' Purpose:      対応するデータをテキストボックスに表示
    ' Inputs:       なし
    ' Outputs:      なし
    '*********************************************************
    Public Sub SetGlobalToGamenWSHOT()

        Dim i As Short

        ' Each slot is disabled first, so a slot without usable data stays disabled.
        For i = 0 To 1
            Call SetEnabled(i, False)

            ' Idx at GlobalArray to Idx at Gamen
            Dim Idx As Short = Abs(MyVal(gl_WSTwnok(i))) - 1
            ' The display index is recomputed from the stored number: |-2| - 1 = 1. A magnitude of
            ' 0 gives -1, and that slot's controls are left as they are.
            If Idx >= 0 Then

                ' The flag is read at i while the controls are addressed at Idx. Because
                ' SetDBToGlobalWSHOT stored each row at its own |WSTwnok| - 1, the two are equal
                ' for loaded rows, for example i = 1 and Idx = 1 for "-2".
                If gl_WShotChk(i) Then
                    ' Setting CheckState to a different state raises CheckStateChanged. That
                    ' handler rewrites gl_WSTwnok with the same sign, calls SetEnabled and sets
                    ' TB_WSHOT_Touched.
                    WshotChk(Idx).CheckState = System.Windows.Forms.CheckState.Checked
                Else
                    WshotChk(Idx).CheckState = System.Windows.Forms.CheckState.Unchecked
                End If
                ' チェックの状態によってテキストボックス使用可不可
                Call SetEnabled(Idx, gl_WShotChk(i))

                ' Assigning Text raises each box's TextChanged, so loaded values also pass through
                ' Input2Num.
                WSTSzxxTxt(Idx).Text = gl_WSTszxx(i)
                WSTSzyxTxt(Idx).Text = gl_WSTszyx(i)
                WSTPsxxTxt(Idx).Text = gl_WSTpsxx(i)
                WSTPsyxTxt(Idx).Text = gl_WSTpsyx(i)
                WSTDtixTxt(Idx).Text = gl_WSTdtix(i)
                WSTSmcxTxt(Idx).Text = gl_WSTsmcx(i)
                WSTEmcxTxt(Idx).Text = gl_WSTemcx(i)
                WSTDpxxTxt(Idx).Text = gl_WSTdpxx(i)
                WSTDpyxTxt(Idx).Text = gl_WSTdpyx(i)
                WSTDexxTxt(Idx).Text = gl_WSTdexx(i)
                WSTDeyxTxt(Idx).Text = gl_WSTdeyx(i)

                ' A blank or negative stored value clears the selection. Otherwise a value such as
                ' "1" selects combo index 1, which is the entry added from WSHOTopenTbl position
                ' 2.
                If Trim(gl_WSTopen(i)) = "" _
                   Or MyVal(gl_WSTopen(i)) < 0 Then
                    WSTOpenCmb(Idx).SelectedIndex = -1
                Else
                    WSTOpenCmb(Idx).SelectedIndex = MyVal(gl_WSTopen(i))
                End If


            End If

        Next
    End Sub

End Class
