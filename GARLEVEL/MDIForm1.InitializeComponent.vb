Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class MDIForm1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIForm1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Picture2 = New System.Windows.Forms.Panel()
        Me.CancelBtn = New System.Windows.Forms.Button()
        Me.OkBtn = New System.Windows.Forms.Button()
        Me.TreeView1Base = New System.Windows.Forms.Panel()
        Me.TreeView_window = New GARLEVEL.Module1.TreeViewEx()
        Me.TreeView1 = New AxComctlLib.AxTreeView()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Picture1 = New System.Windows.Forms.Panel()
        Me.Toolbar1 = New AxComctlLib.AxToolbar()
        Me.ModeLbl = New System.Windows.Forms.Label()
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog()
        Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog()
        Me.CommonDialog1Font = New System.Windows.Forms.FontDialog()
        Me.CommonDialog1Color = New System.Windows.Forms.ColorDialog()
        Me.CommonDialog1Print = New System.Windows.Forms.PrintDialog()
        Me.StatusBar1 = New AxComctlLib.AxStatusBar()
        Me.ImageList1 = New AxComctlLib.AxImageList()
        Me.ImageList2 = New AxComctlLib.AxImageList()
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.M_File = New System.Windows.Forms.ToolStripMenuItem()
        Me.B_Add = New System.Windows.Forms.ToolStripMenuItem()
        Me.B_Add_FENVILIN = New System.Windows.Forms.ToolStripMenuItem()
        Me.B_Add_PDL = New System.Windows.Forms.ToolStripMenuItem()
        Me.B_Add_MACHINE_D = New System.Windows.Forms.ToolStripMenuItem()
        Me.B_Chg = New System.Windows.Forms.ToolStripMenuItem()
        Me.B_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.sep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.B_Del = New System.Windows.Forms.ToolStripMenuItem()
        Me.sep11 = New System.Windows.Forms.ToolStripSeparator()
        Me.B_End = New System.Windows.Forms.ToolStripMenuItem()
        Me.M_Display = New System.Windows.Forms.ToolStripMenuItem()
        Me.B_Redisplay = New System.Windows.Forms.ToolStripMenuItem()
        Me.M_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.H_Topic = New System.Windows.Forms.ToolStripMenuItem()
        Me.sep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.B_Version = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList_Tree = New System.Windows.Forms.ImageList(Me.components)
        Me.Picture2.SuspendLayout()
        Me.TreeView1Base.SuspendLayout()
        CType(Me.TreeView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Picture1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageList2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Picture2
        '
        Me.Picture2.BackColor = System.Drawing.SystemColors.Control
        Me.Picture2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture2.Controls.Add(Me.CancelBtn)
        Me.Picture2.Controls.Add(Me.OkBtn)
        Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Picture2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture2.Location = New System.Drawing.Point(214, 592)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture2.Size = New System.Drawing.Size(744, 43)
        Me.Picture2.TabIndex = 6
        Me.Picture2.TabStop = True
        '
        'CancelBtn
        '
        Me.CancelBtn.BackColor = System.Drawing.SystemColors.Control
        Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelBtn.Location = New System.Drawing.Point(548, 4)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelBtn.Size = New System.Drawing.Size(133, 33)
        Me.CancelBtn.TabIndex = 9
        Me.CancelBtn.Text = "ｷｬﾝｾﾙ"
        Me.CancelBtn.UseVisualStyleBackColor = False
        '
        'OkBtn
        '
        Me.OkBtn.BackColor = System.Drawing.SystemColors.Control
        Me.OkBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.OkBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OkBtn.Location = New System.Drawing.Point(400, 4)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OkBtn.Size = New System.Drawing.Size(133, 33)
        Me.OkBtn.TabIndex = 8
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = False
        '
        'TreeView1Base
        '
        Me.TreeView1Base.BackColor = System.Drawing.SystemColors.Control
        Me.TreeView1Base.Controls.Add(Me.TreeView_window)
        Me.TreeView1Base.Controls.Add(Me.TreeView1)
        Me.TreeView1Base.Controls.Add(Me.Label66)
        Me.TreeView1Base.Cursor = System.Windows.Forms.Cursors.Default
        Me.TreeView1Base.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeView1Base.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TreeView1Base.Location = New System.Drawing.Point(0, 57)
        Me.TreeView1Base.Name = "TreeView1Base"
        Me.TreeView1Base.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TreeView1Base.Size = New System.Drawing.Size(214, 578)
        Me.TreeView1Base.TabIndex = 2
        '
        'TreeView_window
        '
        Me.TreeView_window.Location = New System.Drawing.Point(0, 28)
        Me.TreeView_window.Name = "TreeView_window"
        Me.TreeView_window.ShowRootLines = False
        Me.TreeView_window.Size = New System.Drawing.Size(210, 512)
        Me.TreeView_window.TabIndex = 5
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(-1, 87)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.OcxState = CType(resources.GetObject("TreeView1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.TreeView1.Size = New System.Drawing.Size(209, 485)
        Me.TreeView1.TabIndex = 3
        Me.TreeView1.Visible = False
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.SystemColors.Control
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(0, 4)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(214, 18)
        Me.Label66.TabIndex = 4
        Me.Label66.Text = "機械名称一覧"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.Controls.Add(Me.Toolbar1)
        Me.Picture1.Controls.Add(Me.ModeLbl)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Location = New System.Drawing.Point(0, 24)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(958, 33)
        Me.Picture1.TabIndex = 0
        '
        'Toolbar1
        '
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.OcxState = CType(resources.GetObject("Toolbar1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Toolbar1.Size = New System.Drawing.Size(958, 34)
        Me.Toolbar1.TabIndex = 1
        '
        'ModeLbl
        '
        Me.ModeLbl.BackColor = System.Drawing.SystemColors.Control
        Me.ModeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ModeLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ModeLbl.Location = New System.Drawing.Point(680, 12)
        Me.ModeLbl.Name = "ModeLbl"
        Me.ModeLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ModeLbl.Size = New System.Drawing.Size(117, 17)
        Me.ModeLbl.TabIndex = 7
        Me.ModeLbl.Text = "表示モード"
        Me.ModeLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'StatusBar1
        '
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar1.Location = New System.Drawing.Point(0, 635)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.OcxState = CType(resources.GetObject("StatusBar1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.StatusBar1.Size = New System.Drawing.Size(958, 26)
        Me.StatusBar1.TabIndex = 5
        '
        'ImageList1
        '
        Me.ImageList1.Enabled = True
        Me.ImageList1.Location = New System.Drawing.Point(376, 80)
        Me.ImageList1.Name = "ImageList1"
        Me.ImageList1.OcxState = CType(resources.GetObject("ImageList1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ImageList1.Size = New System.Drawing.Size(38, 38)
        Me.ImageList1.TabIndex = 7
        '
        'ImageList2
        '
        Me.ImageList2.Enabled = True
        Me.ImageList2.Location = New System.Drawing.Point(424, 80)
        Me.ImageList2.Name = "ImageList2"
        Me.ImageList2.OcxState = CType(resources.GetObject("ImageList2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ImageList2.Size = New System.Drawing.Size(38, 38)
        Me.ImageList2.TabIndex = 8
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_File, Me.M_Display, Me.M_Help})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(958, 24)
        Me.MainMenu1.TabIndex = 9
        '
        'M_File
        '
        Me.M_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.B_Add, Me.B_Chg, Me.B_Copy, Me.sep1, Me.B_Del, Me.sep11, Me.B_End})
        Me.M_File.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.M_File.Name = "M_File"
        Me.M_File.Size = New System.Drawing.Size(59, 20)
        Me.M_File.Text = "操作(&O)"
        '
        'B_Add
        '
        Me.B_Add.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.B_Add_FENVILIN, Me.B_Add_PDL, Me.B_Add_MACHINE_D})
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(164, 22)
        Me.B_Add.Text = "追加(&N)"
        '
        'B_Add_FENVILIN
        '
        Me.B_Add_FENVILIN.Name = "B_Add_FENVILIN"
        Me.B_Add_FENVILIN.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.B_Add_FENVILIN.Size = New System.Drawing.Size(197, 22)
        Me.B_Add_FENVILIN.Text = "アマダ機(&N)..."
        '
        'B_Add_PDL
        '
        Me.B_Add_PDL.Name = "B_Add_PDL"
        Me.B_Add_PDL.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.B_Add_PDL.Size = New System.Drawing.Size(197, 22)
        Me.B_Add_PDL.Text = "他社機(&PDL)..."
        '
        'B_Add_MACHINE_D
        '
        Me.B_Add_MACHINE_D.Name = "B_Add_MACHINE_D"
        Me.B_Add_MACHINE_D.Size = New System.Drawing.Size(197, 22)
        Me.B_Add_MACHINE_D.Text = "他社機(ﾏｼﾝﾄﾞﾗｲﾊﾞ版)..."
        '
        'B_Chg
        '
        Me.B_Chg.Name = "B_Chg"
        Me.B_Chg.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.B_Chg.Size = New System.Drawing.Size(164, 22)
        Me.B_Chg.Text = "変更(&A)..."
        '
        'B_Copy
        '
        Me.B_Copy.Name = "B_Copy"
        Me.B_Copy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.B_Copy.Size = New System.Drawing.Size(164, 22)
        Me.B_Copy.Text = "複写(&T)..."
        '
        'sep1
        '
        Me.sep1.Name = "sep1"
        Me.sep1.Size = New System.Drawing.Size(161, 6)
        '
        'B_Del
        '
        Me.B_Del.Name = "B_Del"
        Me.B_Del.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.B_Del.Size = New System.Drawing.Size(164, 22)
        Me.B_Del.Text = "削除(&D)..."
        '
        'sep11
        '
        Me.sep11.Name = "sep11"
        Me.sep11.Size = New System.Drawing.Size(161, 6)
        '
        'B_End
        '
        Me.B_End.Name = "B_End"
        Me.B_End.Size = New System.Drawing.Size(164, 22)
        Me.B_End.Text = "終了(&X)"
        '
        'M_Display
        '
        Me.M_Display.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.B_Redisplay})
        Me.M_Display.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.M_Display.Name = "M_Display"
        Me.M_Display.Size = New System.Drawing.Size(57, 20)
        Me.M_Display.Text = "表示(&V)"
        '
        'B_Redisplay
        '
        Me.B_Redisplay.Name = "B_Redisplay"
        Me.B_Redisplay.Size = New System.Drawing.Size(180, 22)
        Me.B_Redisplay.Text = "最新の情報に更新(&R)"
        '
        'M_Help
        '
        Me.M_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.H_Topic, Me.sep2, Me.B_Version})
        Me.M_Help.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.M_Help.Name = "M_Help"
        Me.M_Help.Size = New System.Drawing.Size(63, 20)
        Me.M_Help.Text = "ヘルプ(&H)"
        '
        'H_Topic
        '
        Me.H_Topic.Name = "H_Topic"
        Me.H_Topic.Size = New System.Drawing.Size(166, 22)
        Me.H_Topic.Text = "ﾄﾋﾟｯｸの検索(&H)"
        '
        'sep2
        '
        Me.sep2.Name = "sep2"
        Me.sep2.Size = New System.Drawing.Size(163, 6)
        '
        'B_Version
        '
        Me.B_Version.Name = "B_Version"
        Me.B_Version.Size = New System.Drawing.Size(166, 22)
        Me.B_Version.Text = "ﾊﾞｰｼﾞｮﾝ情報(&A)..."
        '
        'ImageList_Tree
        '
        Me.ImageList_Tree.ImageStream = CType(resources.GetObject("ImageList_Tree.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_Tree.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_Tree.Images.SetKeyName(0, "m_0.bmp")
        Me.ImageList_Tree.Images.SetKeyName(1, "m_1.bmp")
        Me.ImageList_Tree.Images.SetKeyName(2, "m_2.bmp")
        Me.ImageList_Tree.Images.SetKeyName(3, "m_3.bmp")
        Me.ImageList_Tree.Images.SetKeyName(4, "m_4.bmp")
        '
        'MDIForm1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(958, 661)
        Me.Controls.Add(Me.Picture2)
        Me.Controls.Add(Me.TreeView1Base)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ImageList1)
        Me.Controls.Add(Me.ImageList2)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(49, 84)
        Me.Name = "MDIForm1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "機械管理"
        Me.Picture2.ResumeLayout(False)
        Me.TreeView1Base.ResumeLayout(False)
        CType(Me.TreeView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Picture1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageList2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#Region "ﾗｲﾌﾞﾗﾘ_未保存ﾌﾗｸﾞ監視"
    ''' <summary>
    ''' Returns False at the first negative entry, after showing the error and moving focus there,
    ''' so later fields are not checked. Only a lower bound of 0 applies here.
    ''' </summary>
    Public Function ChkLibraFormSLIDECLAMP() As Boolean
        ' The result starts as True and is set to False only at a failing field, so a form whose
        ' checked fields are all zero or more returns True.
        ChkLibraFormSLIDECLAMP = True

        Dim mybox As TextBox
        'ｽﾄﾛｰｸ（先端）
        With LibraForm.SLID_CLUMPStrock_headTxt
            If MyVal(.Text) < 0 Then
                ' ErrArgCnt and ErrArgTbl are shared, so the count and first slot are filled just
                ' before DspErrMsg reads them; message 30201 takes one argument, the field's label
                ' text.
                ErrArgCnt = 1
                ErrArgTbl(0) = LibraForm.SLID_CLUMPStrock_headLbl.Text
                Call DspErrMsg(30201, ErrArgCnt, ErrArgTbl)
                Call MySetFocus(LibraForm.SLID_CLUMPStrock_headTxt)
                ChkLibraFormSLIDECLAMP = False
                Exit Function
            End If
        End With
        Dim index As Short
        ' Checks spacing boxes 1 through 3 of the control array, in that order.
        For index = 1 To 3
            ' Only boxes 1 to 3 of the control array are read, so any box at another index is not
            ' checked here.
            mybox = LibraForm.SLIDE_CLUMPSpaceTxt.Item(index)
            With mybox
                If MyVal(.Text) < 0 Then
                    ErrArgCnt = 1
                    ' The label at the same index names the failing box, so the message and the
                    ' focus point at the same entry.
                    ErrArgTbl(0) = LibraForm.SLIDE_CLUMPSpaceLbl.Item(index).Text
                    Call DspErrMsg(30201, ErrArgCnt, ErrArgTbl)
                    Call MySetFocus(LibraForm.SLIDE_CLUMPSpaceTxt.Item(index))
                    ChkLibraFormSLIDECLAMP = False
                    Exit Function
                End If
            End With
        Next
    End Function
#End Region

    Public Function ChkTB_TK_RAIL_CON() As Boolean
        ' Starts True, so with both entries in range the function returns True without showing a
        ' message.
        ChkTB_TK_RAIL_CON = True

        ' Accepts 0 to HighValue9999 inclusive. Because of the ElseIf, Y is checked only when X
        ' passes, so at most one message is shown.
        If MyVal(TakeOutForm.Ad_std_xTxt.Text) < 0 Or MyVal(TakeOutForm.Ad_std_xTxt.Text) > HighValue9999 Then
            ErrArgCnt = 3
            ErrArgTbl(0) = TakeOutForm.Ad_std_xLbl.Text
            ' Message 33020 takes three arguments: field label, lower bound and upper bound as
            ' text.
            ErrArgTbl(1) = "0"
            ErrArgTbl(2) = VB6.Format(HighValue9999)
            Call DspErrMsg(33020, ErrArgCnt, ErrArgTbl)
            ' Example: X text "-5" gives -5 < 0, so the X label and range are shown, focus goes to
            ' the X box and False is returned, even if Y is also out of range.
            Call MySetFocus(TakeOutForm.Ad_std_xTxt)
            ChkTB_TK_RAIL_CON = False
        ElseIf MyVal((TakeOutForm.Ad_std_yTxt.Text)) < 0 Or MyVal((TakeOutForm.Ad_std_yTxt.Text)) > HighValue9999 Then
            ErrArgCnt = 3
            ErrArgTbl(0) = TakeOutForm.Ad_std_yLbl.Text
            ErrArgTbl(1) = "0"
            ErrArgTbl(2) = VB6.Format(HighValue9999)
            Call DspErrMsg(33020, ErrArgCnt, ErrArgTbl)
            Call MySetFocus(TakeOutForm.Ad_std_yTxt)
            ChkTB_TK_RAIL_CON = False
        End If
    End Function
End Class
