' Provides a dialog that lists the laser cutting-condition records of the machine in SelectMcnk
' and lets the user reassign each record's material. On load, the list is filled from TB_CUTHD and
' the material combo from TB_MATRL, and then the row named through SetMatDefault is preselected.
' Selecting rows updates the combo to match. Choosing a combo entry rewrites the material column
' of the selected rows and paints a row red when TB_RAWMA holds the same material and thickness.
' OK writes every row's material back to TB_CUTHD and sets BtnStatus True, while Cancel sets it
' False without writing; the query methods share the CuthdRS resultset variable.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Public Class BRIREVANLaserMaterialChg

    Private TITLE_NC_DEV_NAME As String
    Private TITLE_ZAISITU As String
    Private TITLE_ITAATU As String

    ''' <summary>
    ''' Holds the first-column text to preselect on load, so SetMatDefault must be called before the
    ''' form loads; if it is never set, the first row is selected instead.
    ''' </summary>
    Private strSelectMat As String
    Public Sub SetMatDefault(ByVal strMat As String)
        strSelectMat = strMat
    End Sub
    Private Sub BRIREVANLaserMaterialChg_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub BRIREVANLaserMaterialChg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' キャプション設定
        SetCaptions()
        ' Runs after SetCaptions because SetUpMatList builds the column headers from the TITLE_
        ' fields that SetCaptions fills.
        CreMatList()

        ' 材質コンボボックス初期設定
        MatTypeCmb.Items.Clear()
        ' The combo is filled before any row is selected below, because selecting a row raises the
        ' list's SelectedIndexChanged, which looks up the row's material among the combo items.
        GetMatrlDBForComb()

        Dim found As Boolean = False
        Dim item As ListViewItem
        For Each item In ListView_SltptLst.Items
            ' Exact, untrimmed comparison against the first column; the first matching row wins.
            If (item.Text = strSelectMat) Then
                item.Selected = True
                ' Scrolls the list so the preselected row is the first visible one.
                ListView_SltptLst.TopItem = item
                found = True
                Exit For
            End If
        Next

        ' With no match, the first row is selected, provided the list is not empty.
        If (found = False) AndAlso ListView_SltptLst.Items.Count > 0 Then
            ListView_SltptLst.Items.Item(0).Selected = True
        End If
        ListView_SltptLst.Focus()

    End Sub

    ' ********************************************************************************
    '   OKボタンクリック
    '
    '   機能：OKボタンクリック時処理
    '   戻値：なし
    ' ********************************************************************************
    Private Sub Button_OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_OK.Click
        ' The flag is set regardless of whether the row updates below succeed, since their results
        ' are not checked.
        BtnStatus = True
        SaveLasMatInDB()
        Me.Close()
    End Sub

    ' ********************************************************************************
    '   レーザー加工条件データの更新
    '
    '   機能：レーザー加工条件データの更新
    '   戻値：なし
    ' ********************************************************************************
    Private Sub SaveLasMatInDB()
        Dim lvItem As ListViewItem
        ' Every row is written back, whether or not its material was changed in the dialog.
        For Each lvItem In ListView_SltptLst.Items
            ' The first column and the thickness (passed as text) pick the record, and the second
            ' column becomes its new CUTmtlk.
            UpdateCUTHD(SelectMcnk, lvItem.Text, lvItem.SubItems(2).Text, lvItem.SubItems(1).Text)
        Next
    End Sub

    ' ********************************************************************************
    '   キャンセルボタンクリック
    '
    '   機能：キャンセルボタンクリック時処理
    '   戻値：なし
    ' ********************************************************************************
    Private Sub Button_Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Cancel.Click
        BtnStatus = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Applies the chosen material to every selected row and recomputes that row's red or black
    ''' marking from its own thickness column.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MatTypeCmb.SelectedIndexChanged
        Dim res As Boolean = False
        Dim lc As Int16

        Dim strMatType As String
        strMatType = MatTypeCmb.Text
        ' Text is empty when the list handler resets the combo to index -1, so nothing is
        ' rewritten in that case.
        If (strMatType = "") Then
            Exit Sub
        End If

        For lc = 0 To ListView_SltptLst.SelectedItems.Count - 1
            ListView_SltptLst.SelectedItems.Item(lc).SubItems(1).Text = strMatType

            res = LasMatInDB(strMatType, ListView_SltptLst.SelectedItems.Item(lc).SubItems(2).Text)

            If (res = True) Then
                ListView_SltptLst.SelectedItems.Item(lc).ForeColor = Color.Red
            Else
                ListView_SltptLst.SelectedItems.Item(lc).ForeColor = Color.Black
            End If

        Next

    End Sub

    ' ********************************************************************************
    '   データをセットアップする
    '
    '   機能：材質・板厚一覧を作成する
    '   戻値：なし
    ' ********************************************************************************
    Public Sub CreMatList()
        Call SetUpMatList()                         ' 一覧表へのデータセットアップ
        ' Adds one row per TB_CUTHD record of the machine in SelectMcnk; the function's Boolean
        ' result is not used here.
        GetCurDBForList(SelectMcnk)       ' データリスト作成
    End Sub

    ' ********************************************************************************
    '   データをリストにセットアップする
    '
    '   機能：データをリストにセットアップする(初期データのセットアップ)
    '   戻値：なし
    ' ********************************************************************************
    Public Sub SetUpMatList()

        ' 一覧表へのデータセットアップ
        ListView_SltptLst.Items.Clear()
        ' Columns are removed and re-added so a repeated call does not duplicate headers; the
        ' order fixes the subitem indexes other methods rely on: 0 is the first column text, 1 the
        ' material and 2 the thickness.
        ListView_SltptLst.Columns.Clear()

        ListView_SltptLst.Columns.Add(TITLE_NC_DEV_NAME, 200, HorizontalAlignment.Left)
        ListView_SltptLst.Columns.Add(TITLE_ZAISITU, 120, HorizontalAlignment.Left)
        ListView_SltptLst.Columns.Add(TITLE_ITAATU, 80, HorizontalAlignment.Left)
    End Sub

    ' ********************************************************************************
    '   キャプションのセットアップを行う
    '
    '   機能：キャプションのセットアップを行う
    '   戻値：なし
    ' ********************************************************************************
    Public Sub SetCaptions()
        ' キャプション設定
        Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))

        Me.Text = MyLoadResString(hLib, 2501)
        Label1.Text = MyLoadResString(hLib, 2502)
        Me.Button_OK.Text = MyLoadResString(hLib, 1)
        Me.Button_Cancel.Text = MyLoadResString(hLib, 2)

        ' Kept in fields rather than applied now, because the list columns are created later by
        ' SetUpMatList.
        TITLE_NC_DEV_NAME = MyLoadResString(hLib, 1109)
        TITLE_ZAISITU = MyLoadResString(hLib, 1110)
        TITLE_ITAATU = MyLoadResString(hLib, 1111)



    End Sub

    ' ********************************************************************************
    '   材料コンボ作成
    '
    '   機能：材料コンボを作成する
    '   戻値：なし
    ' ********************************************************************************
    Public Sub GetMatrlDBForComb()
        ' Runtime errors do not stop the method, so the query's outcome is judged by the rdoErrors
        ' check below instead.
        On Error Resume Next

        Dim strSQL As String
        Dim strMatTypeCmbTemp As String

        strSQL = "select * from TB_MATRL "

        CuthdRS = MasinfDB.OpenResultset(strSQL, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)

        ' Only return codes 0 and 1 of the first engine error entry count as success; any other
        ' code shows message 32000 and leaves the combo as it is.
        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            Exit Sub                                                       ' Error Exit
        End If

        ' データがある場合はコンボボックスにセットアップする
        Do While CuthdRS.EOF = False
            ' One combo entry is added per TB_MATRL row, with no duplicate filtering.
            strMatTypeCmbTemp = Trim((CuthdRS.rdoColumns("MTLmtlk").Value & Space(1)))              ' 材質テーブル：材質型式
            Call MatTypeCmb.Items.Add(strMatTypeCmbTemp)            ' コンボボックスに加える
            CuthdRS.MoveNext()
        Loop

        ' レコードセットのクローズ
        CuthdRS.Close()

    End Sub

    ' ********************************************************************************
    '   データをリストにセットアップする
    ' ********************************************************************************
    Function GetCurDBForList(ByRef i_mcnk As String) As Boolean
        On Error Resume Next

        GetCurDBForList = True
        Dim CtrlcdTemp As Short
        Dim strSQL As String
        Dim strMatType As String
        ' The machine key is trimmed and its single quotes are doubled so it can sit inside a SQL
        ' literal; rows come back ordered by material.
        strSQL = "select * from TB_CUTHD where CUTmcnk = '" & Replace(Trim(i_mcnk & Space(20)), "'", "''") & "' order by CUTmtlk "

        CuthdRS = MasinfDB.OpenResultset(strSQL, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)

        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            GetCurDBForList = False                                                       ' Error Exit
            Exit Function
        End If

        CtrlcdTemp = 0

        ' データがある場合はリストにセットアップする
        Do While CuthdRS.EOF = False

            Dim strTemp0 As String
            Dim strTemp1 As String
            Dim strTemp2 As String

            ' Appending a space and trimming turns each column value into a plain trimmed string.
            strTemp0 = Trim(CuthdRS.rdoColumns("CUTlascrmk").Value & Space(1))
            strTemp1 = Trim(CuthdRS.rdoColumns("CUTmtlk").Value & Space(1))

            ' Right-aligns the formatted thickness in six characters; for example, formatted text
            ' "1.50" becomes "  1.50", and longer text loses its leftmost characters.
            strTemp2 = Microsoft.VisualBasic.Right(Space(20) & DecimalFormat(CuthdRS.rdoColumns("CUTthnk"), 2, gl_keta), 6)
            strMatType = Trim(CuthdRS.rdoColumns("CUTtohk").Value & Space(1))

            Dim res As Boolean

            ' LasMatInDB opens its own local resultset, so the CuthdRS loop running here is not
            ' disturbed.
            res = LasMatInDB(strTemp1, strTemp2)

            Dim item As ListViewItem
            item = ListView_SltptLst.Items.Add(strTemp0)
            item.SubItems.Add(strTemp1)
            item.SubItems.Add(strTemp2)

            If (res = True) Then
                item.ForeColor = Color.Red
            Else
                item.ForeColor = Color.Black
            End If

            CuthdRS.MoveNext()
            CtrlcdTemp = CtrlcdTemp + 1
        Loop

        ' Returns False when the machine has no records, even though no error occurred.
        If (CtrlcdTemp = 0) Then
            GetCurDBForList = False
        End If


        ' レコードセットのクローズ
        CuthdRS.Close()

    End Function

    ''' <summary>
    ''' Returns True only when some TB_RAWMA row has the given material and a thickness whose
    ''' formatted text equals strThickness; it returns False on no match or on a query error.
    ''' </summary>
    Function LasMatInDB(ByVal strMatType As String, ByVal strThickness As String) As Boolean
        Dim RS As RDO.rdoResultset
        Dim strWorkThickness As String
        Dim strSql As String

        strWorkThickness = ""

        LasMatInDB = False

        On Error Resume Next

        ' The whole table is read and filtered in the loop below, so each call rescans every row.
        strSql = "select * from TB_RAWMA "

        RS = MasinfDB.OpenResultset(strSql, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)

        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            LasMatInDB = False
            Exit Function
        End If

        Do While RS.EOF = False
            If (strMatType = Trim((RS.rdoColumns("RAWmtlx").Value & Space(1)))) Then
                strWorkThickness = DecimalFormat(RS.rdoColumns("RAWthnx").Value, 2, gl_keta)

                ' Both sides are trimmed so the padded list text "  1.50" matches the formatted
                ' "1.50".
                If (Trim(strThickness) = Trim(strWorkThickness)) Then
                    LasMatInDB = True
                    Exit Do
                End If
            End If
            RS.MoveNext()
        Loop

        RS.Close()

    End Function

    ' ********************************************************************************
    '   レーザー加工条件データの更新
    '
    '   機能：レーザー加工条件データの更新
    ' ********************************************************************************
    Function UpdateCUTHD(ByRef i_mcnk As String, ByRef i_lascrmk As String, ByRef i_thnk As String, ByRef i_mtlk As String) As Boolean
        Dim mthn As Double
        Dim strSQLSTR As String
        Dim qy As RDO.rdoQuery


        ' The text-to-Double conversion happens before error trapping is switched on, so a
        ' non-numeric thickness is not silently ignored here.
        mthn = i_thnk
        On Error Resume Next
        UpdateCUTHD = False

        ' The machine and first-column values are escaped literals, while the thickness is bound
        ' as a parameter so it is compared numerically rather than as padded text.
        strSQLSTR = "select * from TB_CUTHD where CUTmcnk = '" & Replace(Trim(i_mcnk), "'", "''") & "'"
        strSQLSTR = strSQLSTR + " and CUTlascrmk = '" & Replace(Trim(i_lascrmk), "'", "''") & "'"
        strSQLSTR = strSQLSTR + " and CUTthnk = ?"
        qy = MasinfDB.CreateQuery("", strSQLSTR)
        qy.rdoParameters(0).Value = mthn
        ' A dynamic, locking resultset is opened because the record is edited in place below.
        CuthdRS = qy.OpenResultset(RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            ErrArgCnt = 0
            MessageBox.Show(RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateCUTHD = False
            Exit Function
        End If

        ' データがない場合は終了
        If (CuthdRS.EOF = True) Then
            CuthdRS.Close()
            Exit Function
        End If

        ' 更新処理
        Err.Clear()
        ' Only the current record, the first one matching the three keys, has its material
        ' changed.
        CuthdRS.Edit()
        CuthdRS.rdoColumns("CUTmtlk").Value = Trim(i_mtlk)
        CuthdRS.Update()
        ' The earlier Err.Clear makes this check see only errors raised by Edit or Update.
        If (Err.Number <> 0) Then
            MessageBox.Show(Err.Description)
            CuthdRS.Close()
            UpdateCUTHD = False
            Exit Function
        End If
        ' Pushes the edited row to the database after the local Update succeeded.
        CuthdRS.BatchUpdate()

        ' レコードセットのクローズ
        CuthdRS.Close()
        UpdateCUTHD = True

    End Function

    Private Sub ListView_SltptLst_DrawColumnHeader(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DrawListViewColumnHeaderEventArgs) Handles ListView_SltptLst.DrawColumnHeader
        ' Column headers keep their default background and text rendering.
        eventArgs.DrawBackground()
        eventArgs.DrawText()
    End Sub

    ''' <summary>
    ''' Paints each row itself: a light blue fill when the row is selected and a focus rectangle
    ''' when it is focused.
    ''' </summary>
    Private Sub ListView_SltptLst_DrawItem(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DrawListViewItemEventArgs) Handles ListView_SltptLst.DrawItem
        eventArgs.DrawBackground()

        Dim brush1 As Brush = New SolidBrush(Color.LightBlue)
        If eventArgs.Item.Selected = True Then
            eventArgs.Graphics.FillRectangle(brush1, eventArgs.Bounds)
        End If
        If eventArgs.Item.Focused = True Then
            eventArgs.DrawFocusRectangle()
        End If

        ' Every subitem is drawn with the row's ForeColor, so the red marking set elsewhere colors
        ' the whole row.
        Dim brush2 As Brush = New SolidBrush(eventArgs.Item.ForeColor)

        Dim it As ListViewItem.ListViewSubItem
        For Each it In eventArgs.Item.SubItems
            eventArgs.Graphics.DrawString(it.Text, _
                                          it.Font, _
                                          brush2, _
                                          it.Bounds)
        Next
        brush2.Dispose()
        brush1.Dispose()
    End Sub

    Private Sub ListView_SltptLst_DrawSubItem(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DrawListViewSubItemEventArgs) Handles ListView_SltptLst.DrawSubItem

    End Sub

    Private Sub ListView_SltptLst_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListView_SltptLst.SelectedIndexChanged
        ' The combo is cleared first so it stays blank when nothing is selected or the selected
        ' rows disagree.
        MatTypeCmb.SelectedIndex = -1

        If ListView_SltptLst.SelectedItems.Count < 1 Then
            Exit Sub
        End If

        Dim lc As Int16
        Dim strMatType As String
        If ListView_SltptLst.SelectedItems.Count = 1 Then
            strMatType = ListView_SltptLst.SelectedItems.Item(0).SubItems(1).Text
            ' Setting the index raises the combo handler, which writes the same material back to
            ' the row and refreshes its color.
            MatTypeCmb.SelectedIndex = GetCmbIdxByStr(MatTypeCmb, Trim(strMatType + Space(1)))
        Else
            strMatType = ListView_SltptLst.SelectedItems.Item(0).SubItems(1).Text

            ' For example, with two selected rows both "SS400" the combo shows SS400, while
            ' "SS400" and "SUS304" leave it blank.
            For lc = 1 To ListView_SltptLst.SelectedItems.Count - 1
                If (strMatType <> ListView_SltptLst.SelectedItems.Item(lc).SubItems(1).Text) Then
                    MatTypeCmb.SelectedIndex = -1
                    Exit Sub
                End If
            Next

            MatTypeCmb.SelectedIndex = GetCmbIdxByStr(MatTypeCmb, Trim(strMatType + Space(1)))
        End If

    End Sub

    ''' <summary>
    ''' Scans the combo items linearly, comparing trimmed text, and returns the first matching index
    ''' or -1; the index is returned as a String and converted back on assignment because Option
    ''' Strict is Off.
    ''' </summary>
    Function GetCmbIdxByStr(ByRef i_cmb As System.Windows.Forms.ComboBox, ByVal i_str As String) As String
        Dim li_loop As Short

        For li_loop = 0 To i_cmb.Items.Count - 1
            If Trim(VB6.GetItemString(i_cmb, li_loop)) = Trim(i_str) Then
                GetCmbIdxByStr = li_loop
                Exit Function
            End If
        Next
        GetCmbIdxByStr = -1

    End Function
End Class
