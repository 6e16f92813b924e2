Partial Class SetuChildrenForm
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナが生成したコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
        'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更してください。  
        'コード エディタを使って変更しないでください。
        Me._Label1_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_69, CType(69, Short))
        Me._Label1_69.Location = New System.Drawing.Point(530, 24)
        Me._Label1_69.Name = "_Label1_69"
        Me._Label1_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_69.Size = New System.Drawing.Size(29, 12)
        Me._Label1_69.TabIndex = 548
        Me._Label1_69.Text = "ﾊﾟﾙｽ"
        Me._Label1_69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_60.AutoSize = True
        Me._Label1_60.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_60, CType(60, Short))
        Me._Label1_60.Location = New System.Drawing.Point(457, 40)
        Me._Label1_60.Name = "_Label1_60"
        Me._Label1_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_60.Size = New System.Drawing.Size(23, 12)
        Me._Label1_60.TabIndex = 547
        Me._Label1_60.Text = "時間"
        Me._Label1_60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_58.AutoSize = True
        Me._Label1_58.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_58, CType(58, Short))
        Me._Label1_58.Location = New System.Drawing.Point(457, 24)
        Me._Label1_58.Name = "_Label1_58"
        Me._Label1_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_58.Size = New System.Drawing.Size(26, 12)
        Me._Label1_58.TabIndex = 546
        Me._Label1_58.Text = "ﾋﾟｱｽ"
        Me._Label1_58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._TypkLbl_0.AutoSize = True
        Me._TypkLbl_0.BackColor = System.Drawing.SystemColors.Control
        Me._TypkLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TypkLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TypkLbl.SetIndex(Me._TypkLbl_0, CType(0, Short))
        Me._TypkLbl_0.Location = New System.Drawing.Point(12, 74)
        Me._TypkLbl_0.Name = "_TypkLbl_0"
        Me._TypkLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TypkLbl_0.Size = New System.Drawing.Size(14, 12)
        Me._TypkLbl_0.TabIndex = 545
        Me._TypkLbl_0.Text = "Ｌ"
        Me._Label1_56.AutoSize = True
        Me._Label1_56.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_56, CType(56, Short))
        Me._Label1_56.Location = New System.Drawing.Point(387, 40)
        Me._Label1_56.Name = "_Label1_56"
        Me._Label1_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_56.Size = New System.Drawing.Size(35, 12)
        Me._Label1_56.TabIndex = 544
        Me._Label1_56.Text = "ﾋﾞｰﾑ径"
        Me._Label1_56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(281, 32)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(96, 1)
        Me.Line2.TabIndex = 560
        Me._Label1_47.AutoSize = True
        Me._Label1_47.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_47, CType(47, Short))
        Me._Label1_47.Location = New System.Drawing.Point(326, 40)
        Me._Label1_47.Name = "_Label1_47"
        Me._Label1_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_47.Size = New System.Drawing.Size(41, 12)
        Me._Label1_47.TabIndex = 542
        Me._Label1_47.Text = "切換時間"
        Me._Label1_47.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_45.AutoSize = True
        Me._Label1_45.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_45, CType(45, Short))
        Me._Label1_45.Location = New System.Drawing.Point(289, 40)
        Me._Label1_45.Name = "_Label1_45"
        Me._Label1_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_45.Size = New System.Drawing.Size(23, 12)
        Me._Label1_45.TabIndex = 541
        Me._Label1_45.Text = "種類"
        Me._Label1_45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_43.AutoSize = True
        Me._Label1_43.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_43, CType(43, Short))
        Me._Label1_43.Location = New System.Drawing.Point(229, 40)
        Me._Label1_43.Name = "_Label1_43"
        Me._Label1_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_43.Size = New System.Drawing.Size(28, 12)
        Me._Label1_43.TabIndex = 540
        Me._Label1_43.Text = "ﾃﾞ?ﾃｨ"
        Me._Label1_43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_41.AutoSize = True
        Me._Label1_41.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_41, CType(41, Short))
        Me._Label1_41.Location = New System.Drawing.Point(169, 40)
        Me._Label1_41.Name = "_Label1_41"
        Me._Label1_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_41.Size = New System.Drawing.Size(32, 12)
        Me._Label1_41.TabIndex = 539
        Me._Label1_41.Text = "周波数"
        Me._Label1_41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_34.AutoSize = True
        Me._Label1_34.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_34, CType(34, Short))
        Me._Label1_34.Location = New System.Drawing.Point(121, 40)
        Me._Label1_34.Name = "_Label1_34"
        Me._Label1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_34.Size = New System.Drawing.Size(23, 12)
        Me._Label1_34.TabIndex = 538
        Me._Label1_34.Text = "出力"
        Me._Label1_34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_32.AutoSize = True
        Me._Label1_32.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_32, CType(32, Short))
        Me._Label1_32.Location = New System.Drawing.Point(57, 40)
        Me._Label1_32.Name = "_Label1_32"
        Me._Label1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_32.Size = New System.Drawing.Size(23, 12)
        Me._Label1_32.TabIndex = 537
        Me._Label1_32.Text = "速度"
        Me._Label1_32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_30.AutoSize = True
        Me._Label1_30.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_30, CType(30, Short))
        Me._Label1_30.Location = New System.Drawing.Point(5, 40)
        Me._Label1_30.Name = "_Label1_30"
        Me._Label1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_30.Size = New System.Drawing.Size(28, 12)
        Me._Label1_30.TabIndex = 536
        Me._Label1_30.Text = "?イプ"
        Me._Label1_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_54.AutoSize = True
        Me._Label1_54.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_54, CType(54, Short))
        Me._Label1_54.Location = New System.Drawing.Point(290, 16)
        Me._Label1_54.Name = "_Label1_54"
        Me._Label1_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_54.Size = New System.Drawing.Size(59, 12)
        Me._Label1_54.TabIndex = 543
        Me._Label1_54.Text = "アシストガス"
        Me._Label1_54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Cproc4DetailBtn_7.BackColor = System.Drawing.SystemColors.Control
        Me._Cproc4DetailBtn_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cproc4DetailBtn_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cproc4DetailBtn.SetIndex(Me._Cproc4DetailBtn_7, CType(7, Short))
        Me._Cproc4DetailBtn_7.Location = New System.Drawing.Point(640, 598)
        Me._Cproc4DetailBtn_7.Name = "_Cproc4DetailBtn_7"
        Me._Cproc4DetailBtn_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cproc4DetailBtn_7.Size = New System.Drawing.Size(41, 19)
        Me._Cproc4DetailBtn_7.TabIndex = 299
        Me._Cproc4DetailBtn_7.Text = "詳細"
        Me._Cproc4DetailBtn_7.UseVisualStyleBackColor = False
        Me._Cproc4DetailBtn_7.Visible = False
        Me._Cproc4DetailBtn_2.BackColor = System.Drawing.SystemColors.Control
        Me._Cproc4DetailBtn_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cproc4DetailBtn_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cproc4DetailBtn.SetIndex(Me._Cproc4DetailBtn_2, CType(2, Short))
        Me._Cproc4DetailBtn_2.Location = New System.Drawing.Point(640, 438)
        Me._Cproc4DetailBtn_2.Name = "_Cproc4DetailBtn_2"
        Me._Cproc4DetailBtn_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cproc4DetailBtn_2.Size = New System.Drawing.Size(41, 19)
        Me._Cproc4DetailBtn_2.TabIndex = 229
        Me._Cproc4DetailBtn_2.Text = "詳細"
        Me._Cproc4DetailBtn_2.UseVisualStyleBackColor = False
        Me._Cproc4DetailBtn_2.Visible = False
        Me._Cproc4DetailBtn_6.BackColor = System.Drawing.SystemColors.Control
        Me._Cproc4DetailBtn_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cproc4DetailBtn_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cproc4DetailBtn.SetIndex(Me._Cproc4DetailBtn_6, CType(6, Short))
        Me._Cproc4DetailBtn_6.Location = New System.Drawing.Point(640, 566)
        Me._Cproc4DetailBtn_6.Name = "_Cproc4DetailBtn_6"
        Me._Cproc4DetailBtn_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cproc4DetailBtn_6.Size = New System.Drawing.Size(41, 19)
        Me._Cproc4DetailBtn_6.TabIndex = 285
        Me._Cproc4DetailBtn_6.Text = "詳細"
        Me._Cproc4DetailBtn_6.UseVisualStyleBackColor = False
        Me._Cproc4DetailBtn_6.Visible = False
        Me._Cproc4DetailBtn_10.BackColor = System.Drawing.SystemColors.Control
        Me._Cproc4DetailBtn_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cproc4DetailBtn_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cproc4DetailBtn.SetIndex(Me._Cproc4DetailBtn_10, CType(10, Short))
        Me._Cproc4DetailBtn_10.Location = New System.Drawing.Point(640, 694)
        Me._Cproc4DetailBtn_10.Name = "_Cproc4DetailBtn_10"
        Me._Cproc4DetailBtn_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cproc4DetailBtn_10.Size = New System.Drawing.Size(41, 19)
        Me._Cproc4DetailBtn_10.TabIndex = 201
        Me._Cproc4DetailBtn_10.Text = "詳細"
        Me._Cproc4DetailBtn_10.UseVisualStyleBackColor = False
        Me._Cproc4DetailBtn_10.Visible = False
        Me._Cproc4DetailBtn_5.BackColor = System.Drawing.SystemColors.Control
        Me._Cproc4DetailBtn_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cproc4DetailBtn_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cproc4DetailBtn.SetIndex(Me._Cproc4DetailBtn_5, CType(5, Short))
        Me._Cproc4DetailBtn_5.Location = New System.Drawing.Point(640, 534)
        Me._Cproc4DetailBtn_5.Name = "_Cproc4DetailBtn_5"
        Me._Cproc4DetailBtn_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cproc4DetailBtn_5.Size = New System.Drawing.Size(41, 19)
        Me._Cproc4DetailBtn_5.TabIndex = 271
        Me._Cproc4DetailBtn_5.Text = "詳細"
        Me._Cproc4DetailBtn_5.UseVisualStyleBackColor = False
        Me._Cproc4DetailBtn_5.Visible = False
        Me._Cproc4DetailBtn_1.BackColor = System.Drawing.SystemColors.Control
        Me._Cproc4DetailBtn_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cproc4DetailBtn_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cproc4DetailBtn.SetIndex(Me._Cproc4DetailBtn_1, CType(1, Short))
        Me._Cproc4DetailBtn_1.Location = New System.Drawing.Point(640, 726)
        Me._Cproc4DetailBtn_1.Name = "_Cproc4DetailBtn_1"
        Me._Cproc4DetailBtn_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cproc4DetailBtn_1.Size = New System.Drawing.Size(41, 19)
        Me._Cproc4DetailBtn_1.TabIndex = 215
        Me._Cproc4DetailBtn_1.Text = "詳細"
        Me._Cproc4DetailBtn_1.UseVisualStyleBackColor = False
        Me._Cproc4DetailBtn_1.Visible = False
        Me._Cproc4DetailBtn_4.BackColor = System.Drawing.SystemColors.Control
        Me._Cproc4DetailBtn_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cproc4DetailBtn_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cproc4DetailBtn.SetIndex(Me._Cproc4DetailBtn_4, CType(4, Short))
        Me._Cproc4DetailBtn_4.Location = New System.Drawing.Point(640, 502)
        Me._Cproc4DetailBtn_4.Name = "_Cproc4DetailBtn_4"
        Me._Cproc4DetailBtn_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cproc4DetailBtn_4.Size = New System.Drawing.Size(41, 19)
        Me._Cproc4DetailBtn_4.TabIndex = 257
        Me._Cproc4DetailBtn_4.Text = "詳細"
        Me._Cproc4DetailBtn_4.UseVisualStyleBackColor = False
        Me._Cproc4DetailBtn_4.Visible = False
        Me._Cproc4DetailBtn_3.BackColor = System.Drawing.SystemColors.Control
        Me._Cproc4DetailBtn_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cproc4DetailBtn_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cproc4DetailBtn.SetIndex(Me._Cproc4DetailBtn_3, CType(3, Short))
        Me._Cproc4DetailBtn_3.Location = New System.Drawing.Point(640, 470)
        Me._Cproc4DetailBtn_3.Name = "_Cproc4DetailBtn_3"
        Me._Cproc4DetailBtn_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cproc4DetailBtn_3.Size = New System.Drawing.Size(41, 19)
        Me._Cproc4DetailBtn_3.TabIndex = 243
        Me._Cproc4DetailBtn_3.Text = "詳細"
        Me._Cproc4DetailBtn_3.UseVisualStyleBackColor = False
        Me._Cproc4DetailBtn_3.Visible = False
        Me._SSTab1_TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me._SSTab1_TabPage2.Controls.Add(Me.BasePicCPIAS_2)
        Me._SSTab1_TabPage2.Controls.Add(Me._CpiasDetailBtn_2)
        Me._SSTab1_TabPage2.Controls.Add(Me.BasePicCPIAS)
        Me._SSTab1_TabPage2.Controls.Add(Me._CpiasDetailBtn_1)
        Me._SSTab1_TabPage2.Controls.Add(Me._CpiasDetailBtn_0)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(708, 485)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = "Tab 2"
        Me.BasePicCPIAS_2.Controls.Add(Me._PASPPicxTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASPltpxTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASFcusxTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASOfstxTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASGsgsxTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASGspsxTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASGskdxTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASPatmxTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASStnmxTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASSttmxTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASDutpxTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASFrqpxTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASDutixTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASFrqixTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASOutxTxt_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASPPicxTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASPltpxTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASFcusxTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASOfstxTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASGsgsxTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASGspsxTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASGskdxTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASPatmxTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASStnmxTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASSttmxTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASDutpxTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASFrqpxTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASDutixTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASFrqixTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PASOutxTxt_3)
        Me.BasePicCPIAS_2.Controls.Add(Me._PnokLbl_4)
        Me.BasePicCPIAS_2.Controls.Add(Me._PnokLbl_3)
        Me.BasePicCPIAS_2.Location = New System.Drawing.Point(4, 276)
        Me.BasePicCPIAS_2.Name = "BasePicCPIAS_2"
        Me.BasePicCPIAS_2.Size = New System.Drawing.Size(700, 79)
        Me.BasePicCPIAS_2.TabIndex = 734
        Me.BasePicCPIAS_2.Visible = False
        Me._PASPPicxTxt_4.AcceptsReturn = True
        Me._PASPPicxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASPPicxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASPPicxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASPPicxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASPPicxTxt.SetIndex(Me._PASPPicxTxt_4, CType(4, Short))
        Me._PASPPicxTxt_4.Location = New System.Drawing.Point(656, 46)
        Me._PASPPicxTxt_4.MaxLength = 0
        Me._PASPPicxTxt_4.Name = "_PASPPicxTxt_4"
        Me._PASPPicxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASPPicxTxt_4.Size = New System.Drawing.Size(37, 20)
        Me._PASPPicxTxt_4.TabIndex = 904
        Me._PASPPicxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASPltpxTxt_4.AcceptsReturn = True
        Me._PASPltpxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASPltpxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASPltpxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASPltpxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASPltpxTxt.SetIndex(Me._PASPltpxTxt_4, CType(4, Short))
        Me._PASPltpxTxt_4.Location = New System.Drawing.Point(621, 46)
        Me._PASPltpxTxt_4.MaxLength = 0
        Me._PASPltpxTxt_4.Name = "_PASPltpxTxt_4"
        Me._PASPltpxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASPltpxTxt_4.Size = New System.Drawing.Size(28, 20)
        Me._PASPltpxTxt_4.TabIndex = 903
        Me._PASPltpxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASFcusxTxt_4.AcceptsReturn = True
        Me._PASFcusxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASFcusxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASFcusxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASFcusxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASFcusxTxt.SetIndex(Me._PASFcusxTxt_4, CType(4, Short))
        Me._PASFcusxTxt_4.Location = New System.Drawing.Point(571, 46)
        Me._PASFcusxTxt_4.MaxLength = 0
        Me._PASFcusxTxt_4.Name = "_PASFcusxTxt_4"
        Me._PASFcusxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASFcusxTxt_4.Size = New System.Drawing.Size(42, 20)
        Me._PASFcusxTxt_4.TabIndex = 902
        Me._PASFcusxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASOfstxTxt_4.AcceptsReturn = True
        Me._PASOfstxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASOfstxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASOfstxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASOfstxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASOfstxTxt.SetIndex(Me._PASOfstxTxt_4, CType(4, Short))
        Me._PASOfstxTxt_4.Location = New System.Drawing.Point(521, 46)
        Me._PASOfstxTxt_4.MaxLength = 0
        Me._PASOfstxTxt_4.Name = "_PASOfstxTxt_4"
        Me._PASOfstxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASOfstxTxt_4.Size = New System.Drawing.Size(42, 20)
        Me._PASOfstxTxt_4.TabIndex = 901
        Me._PASOfstxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASGsgsxTxt_4.AcceptsReturn = True
        Me._PASGsgsxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASGsgsxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASGsgsxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASGsgsxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASGsgsxTxt.SetIndex(Me._PASGsgsxTxt_4, CType(4, Short))
        Me._PASGsgsxTxt_4.Location = New System.Drawing.Point(474, 46)
        Me._PASGsgsxTxt_4.MaxLength = 0
        Me._PASGsgsxTxt_4.Name = "_PASGsgsxTxt_4"
        Me._PASGsgsxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASGsgsxTxt_4.Size = New System.Drawing.Size(42, 20)
        Me._PASGsgsxTxt_4.TabIndex = 900
        Me._PASGsgsxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASGspsxTxt_4.AcceptsReturn = True
        Me._PASGspsxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASGspsxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASGspsxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASGspsxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASGspsxTxt.SetIndex(Me._PASGspsxTxt_4, CType(4, Short))
        Me._PASGspsxTxt_4.Location = New System.Drawing.Point(411, 46)
        Me._PASGspsxTxt_4.MaxLength = 0
        Me._PASGspsxTxt_4.Name = "_PASGspsxTxt_4"
        Me._PASGspsxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASGspsxTxt_4.Size = New System.Drawing.Size(51, 20)
        Me._PASGspsxTxt_4.TabIndex = 899
        Me._PASGspsxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASGskdxTxt_4.AcceptsReturn = True
        Me._PASGskdxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASGskdxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASGskdxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASGskdxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASGskdxTxt.SetIndex(Me._PASGskdxTxt_4, CType(4, Short))
        Me._PASGskdxTxt_4.Location = New System.Drawing.Point(387, 46)
        Me._PASGskdxTxt_4.MaxLength = 0
        Me._PASGskdxTxt_4.Name = "_PASGskdxTxt_4"
        Me._PASGskdxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASGskdxTxt_4.Size = New System.Drawing.Size(15, 20)
        Me._PASGskdxTxt_4.TabIndex = 898
        Me._PASGskdxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASPatmxTxt_4.AcceptsReturn = True
        Me._PASPatmxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASPatmxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASPatmxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASPatmxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASPatmxTxt.SetIndex(Me._PASPatmxTxt_4, CType(4, Short))
        Me._PASPatmxTxt_4.Location = New System.Drawing.Point(318, 46)
        Me._PASPatmxTxt_4.MaxLength = 0
        Me._PASPatmxTxt_4.Name = "_PASPatmxTxt_4"
        Me._PASPatmxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASPatmxTxt_4.Size = New System.Drawing.Size(51, 20)
        Me._PASPatmxTxt_4.TabIndex = 897
        Me._PASPatmxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASStnmxTxt_4.AcceptsReturn = True
        Me._PASStnmxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASStnmxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASStnmxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASStnmxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASStnmxTxt.SetIndex(Me._PASStnmxTxt_4, CType(4, Short))
        Me._PASStnmxTxt_4.Location = New System.Drawing.Point(288, 46)
        Me._PASStnmxTxt_4.MaxLength = 0
        Me._PASStnmxTxt_4.Name = "_PASStnmxTxt_4"
        Me._PASStnmxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASStnmxTxt_4.Size = New System.Drawing.Size(21, 20)
        Me._PASStnmxTxt_4.TabIndex = 896
        Me._PASStnmxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASSttmxTxt_4.AcceptsReturn = True
        Me._PASSttmxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASSttmxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASSttmxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASSttmxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASSttmxTxt.SetIndex(Me._PASSttmxTxt_4, CType(4, Short))
        Me._PASSttmxTxt_4.Location = New System.Drawing.Point(240, 46)
        Me._PASSttmxTxt_4.MaxLength = 0
        Me._PASSttmxTxt_4.Name = "_PASSttmxTxt_4"
        Me._PASSttmxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASSttmxTxt_4.Size = New System.Drawing.Size(42, 20)
        Me._PASSttmxTxt_4.TabIndex = 895
        Me._PASSttmxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASDutpxTxt_4.AcceptsReturn = True
        Me._PASDutpxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASDutpxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASDutpxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASDutpxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASDutpxTxt.SetIndex(Me._PASDutpxTxt_4, CType(4, Short))
        Me._PASDutpxTxt_4.Location = New System.Drawing.Point(203, 46)
        Me._PASDutpxTxt_4.MaxLength = 0
        Me._PASDutpxTxt_4.Name = "_PASDutpxTxt_4"
        Me._PASDutpxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASDutpxTxt_4.Size = New System.Drawing.Size(21, 20)
        Me._PASDutpxTxt_4.TabIndex = 894
        Me._PASDutpxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASFrqpxTxt_4.AcceptsReturn = True
        Me._PASFrqpxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASFrqpxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASFrqpxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASFrqpxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASFrqpxTxt.SetIndex(Me._PASFrqpxTxt_4, CType(4, Short))
        Me._PASFrqpxTxt_4.Location = New System.Drawing.Point(152, 46)
        Me._PASFrqpxTxt_4.MaxLength = 0
        Me._PASFrqpxTxt_4.Name = "_PASFrqpxTxt_4"
        Me._PASFrqpxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASFrqpxTxt_4.Size = New System.Drawing.Size(46, 20)
        Me._PASFrqpxTxt_4.TabIndex = 893
        Me._PASFrqpxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASDutixTxt_4.AcceptsReturn = True
        Me._PASDutixTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASDutixTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASDutixTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASDutixTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASDutixTxt.SetIndex(Me._PASDutixTxt_4, CType(4, Short))
        Me._PASDutixTxt_4.Location = New System.Drawing.Point(118, 46)
        Me._PASDutixTxt_4.MaxLength = 0
        Me._PASDutixTxt_4.Name = "_PASDutixTxt_4"
        Me._PASDutixTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASDutixTxt_4.Size = New System.Drawing.Size(28, 20)
        Me._PASDutixTxt_4.TabIndex = 892
        Me._PASDutixTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASFrqixTxt_4.AcceptsReturn = True
        Me._PASFrqixTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASFrqixTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASFrqixTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASFrqixTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASFrqixTxt.SetIndex(Me._PASFrqixTxt_4, CType(4, Short))
        Me._PASFrqixTxt_4.Location = New System.Drawing.Point(72, 46)
        Me._PASFrqixTxt_4.MaxLength = 0
        Me._PASFrqixTxt_4.Name = "_PASFrqixTxt_4"
        Me._PASFrqixTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASFrqixTxt_4.Size = New System.Drawing.Size(43, 20)
        Me._PASFrqixTxt_4.TabIndex = 891
        Me._PASFrqixTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASOutxTxt_4.AcceptsReturn = True
        Me._PASOutxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._PASOutxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASOutxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASOutxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASOutxTxt.SetIndex(Me._PASOutxTxt_4, CType(4, Short))
        Me._PASOutxTxt_4.Location = New System.Drawing.Point(33, 46)
        Me._PASOutxTxt_4.MaxLength = 0
        Me._PASOutxTxt_4.Name = "_PASOutxTxt_4"
        Me._PASOutxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASOutxTxt_4.Size = New System.Drawing.Size(35, 20)
        Me._PASOutxTxt_4.TabIndex = 890
        Me._PASOutxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASPPicxTxt_3.AcceptsReturn = True
        Me._PASPPicxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASPPicxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASPPicxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASPPicxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASPPicxTxt.SetIndex(Me._PASPPicxTxt_3, CType(3, Short))
        Me._PASPPicxTxt_3.Location = New System.Drawing.Point(656, 6)
        Me._PASPPicxTxt_3.MaxLength = 0
        Me._PASPPicxTxt_3.Name = "_PASPPicxTxt_3"
        Me._PASPPicxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASPPicxTxt_3.Size = New System.Drawing.Size(37, 20)
        Me._PASPPicxTxt_3.TabIndex = 889
        Me._PASPPicxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASPltpxTxt_3.AcceptsReturn = True
        Me._PASPltpxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASPltpxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASPltpxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASPltpxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASPltpxTxt.SetIndex(Me._PASPltpxTxt_3, CType(3, Short))
        Me._PASPltpxTxt_3.Location = New System.Drawing.Point(621, 6)
        Me._PASPltpxTxt_3.MaxLength = 0
        Me._PASPltpxTxt_3.Name = "_PASPltpxTxt_3"
        Me._PASPltpxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASPltpxTxt_3.Size = New System.Drawing.Size(28, 20)
        Me._PASPltpxTxt_3.TabIndex = 888
        Me._PASPltpxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASFcusxTxt_3.AcceptsReturn = True
        Me._PASFcusxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASFcusxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASFcusxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASFcusxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASFcusxTxt.SetIndex(Me._PASFcusxTxt_3, CType(3, Short))
        Me._PASFcusxTxt_3.Location = New System.Drawing.Point(571, 6)
        Me._PASFcusxTxt_3.MaxLength = 0
        Me._PASFcusxTxt_3.Name = "_PASFcusxTxt_3"
        Me._PASFcusxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASFcusxTxt_3.Size = New System.Drawing.Size(42, 20)
        Me._PASFcusxTxt_3.TabIndex = 887
        Me._PASFcusxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASOfstxTxt_3.AcceptsReturn = True
        Me._PASOfstxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASOfstxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASOfstxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASOfstxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASOfstxTxt.SetIndex(Me._PASOfstxTxt_3, CType(3, Short))
        Me._PASOfstxTxt_3.Location = New System.Drawing.Point(521, 6)
        Me._PASOfstxTxt_3.MaxLength = 0
        Me._PASOfstxTxt_3.Name = "_PASOfstxTxt_3"
        Me._PASOfstxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASOfstxTxt_3.Size = New System.Drawing.Size(42, 20)
        Me._PASOfstxTxt_3.TabIndex = 886
        Me._PASOfstxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASGsgsxTxt_3.AcceptsReturn = True
        Me._PASGsgsxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASGsgsxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASGsgsxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASGsgsxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASGsgsxTxt.SetIndex(Me._PASGsgsxTxt_3, CType(3, Short))
        Me._PASGsgsxTxt_3.Location = New System.Drawing.Point(474, 6)
        Me._PASGsgsxTxt_3.MaxLength = 0
        Me._PASGsgsxTxt_3.Name = "_PASGsgsxTxt_3"
        Me._PASGsgsxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASGsgsxTxt_3.Size = New System.Drawing.Size(42, 20)
        Me._PASGsgsxTxt_3.TabIndex = 885
        Me._PASGsgsxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASGspsxTxt_3.AcceptsReturn = True
        Me._PASGspsxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASGspsxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASGspsxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASGspsxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASGspsxTxt.SetIndex(Me._PASGspsxTxt_3, CType(3, Short))
        Me._PASGspsxTxt_3.Location = New System.Drawing.Point(411, 6)
        Me._PASGspsxTxt_3.MaxLength = 0
        Me._PASGspsxTxt_3.Name = "_PASGspsxTxt_3"
        Me._PASGspsxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASGspsxTxt_3.Size = New System.Drawing.Size(51, 20)
        Me._PASGspsxTxt_3.TabIndex = 884
        Me._PASGspsxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASGskdxTxt_3.AcceptsReturn = True
        Me._PASGskdxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASGskdxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASGskdxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASGskdxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASGskdxTxt.SetIndex(Me._PASGskdxTxt_3, CType(3, Short))
        Me._PASGskdxTxt_3.Location = New System.Drawing.Point(387, 6)
        Me._PASGskdxTxt_3.MaxLength = 0
        Me._PASGskdxTxt_3.Name = "_PASGskdxTxt_3"
        Me._PASGskdxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASGskdxTxt_3.Size = New System.Drawing.Size(15, 20)
        Me._PASGskdxTxt_3.TabIndex = 883
        Me._PASGskdxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASPatmxTxt_3.AcceptsReturn = True
        Me._PASPatmxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASPatmxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASPatmxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASPatmxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASPatmxTxt.SetIndex(Me._PASPatmxTxt_3, CType(3, Short))
        Me._PASPatmxTxt_3.Location = New System.Drawing.Point(318, 6)
        Me._PASPatmxTxt_3.MaxLength = 0
        Me._PASPatmxTxt_3.Name = "_PASPatmxTxt_3"
        Me._PASPatmxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASPatmxTxt_3.Size = New System.Drawing.Size(51, 20)
        Me._PASPatmxTxt_3.TabIndex = 882
        Me._PASPatmxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASStnmxTxt_3.AcceptsReturn = True
        Me._PASStnmxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASStnmxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASStnmxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASStnmxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASStnmxTxt.SetIndex(Me._PASStnmxTxt_3, CType(3, Short))
        Me._PASStnmxTxt_3.Location = New System.Drawing.Point(288, 6)
        Me._PASStnmxTxt_3.MaxLength = 0
        Me._PASStnmxTxt_3.Name = "_PASStnmxTxt_3"
        Me._PASStnmxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASStnmxTxt_3.Size = New System.Drawing.Size(21, 20)
        Me._PASStnmxTxt_3.TabIndex = 881
        Me._PASStnmxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASSttmxTxt_3.AcceptsReturn = True
        Me._PASSttmxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASSttmxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASSttmxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASSttmxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASSttmxTxt.SetIndex(Me._PASSttmxTxt_3, CType(3, Short))
        Me._PASSttmxTxt_3.Location = New System.Drawing.Point(240, 6)
        Me._PASSttmxTxt_3.MaxLength = 0
        Me._PASSttmxTxt_3.Name = "_PASSttmxTxt_3"
        Me._PASSttmxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASSttmxTxt_3.Size = New System.Drawing.Size(42, 20)
        Me._PASSttmxTxt_3.TabIndex = 880
        Me._PASSttmxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASDutpxTxt_3.AcceptsReturn = True
        Me._PASDutpxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASDutpxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASDutpxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASDutpxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASDutpxTxt.SetIndex(Me._PASDutpxTxt_3, CType(3, Short))
        Me._PASDutpxTxt_3.Location = New System.Drawing.Point(203, 6)
        Me._PASDutpxTxt_3.MaxLength = 0
        Me._PASDutpxTxt_3.Name = "_PASDutpxTxt_3"
        Me._PASDutpxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASDutpxTxt_3.Size = New System.Drawing.Size(21, 20)
        Me._PASDutpxTxt_3.TabIndex = 879
        Me._PASDutpxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASFrqpxTxt_3.AcceptsReturn = True
        Me._PASFrqpxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASFrqpxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASFrqpxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASFrqpxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASFrqpxTxt.SetIndex(Me._PASFrqpxTxt_3, CType(3, Short))
        Me._PASFrqpxTxt_3.Location = New System.Drawing.Point(152, 6)
        Me._PASFrqpxTxt_3.MaxLength = 0
        Me._PASFrqpxTxt_3.Name = "_PASFrqpxTxt_3"
        Me._PASFrqpxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASFrqpxTxt_3.Size = New System.Drawing.Size(46, 20)
        Me._PASFrqpxTxt_3.TabIndex = 878
        Me._PASFrqpxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASDutixTxt_3.AcceptsReturn = True
        Me._PASDutixTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASDutixTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASDutixTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASDutixTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASDutixTxt.SetIndex(Me._PASDutixTxt_3, CType(3, Short))
        Me._PASDutixTxt_3.Location = New System.Drawing.Point(118, 6)
        Me._PASDutixTxt_3.MaxLength = 0
        Me._PASDutixTxt_3.Name = "_PASDutixTxt_3"
        Me._PASDutixTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASDutixTxt_3.Size = New System.Drawing.Size(28, 20)
        Me._PASDutixTxt_3.TabIndex = 877
        Me._PASDutixTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASFrqixTxt_3.AcceptsReturn = True
        Me._PASFrqixTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASFrqixTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASFrqixTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASFrqixTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASFrqixTxt.SetIndex(Me._PASFrqixTxt_3, CType(3, Short))
        Me._PASFrqixTxt_3.Location = New System.Drawing.Point(72, 6)
        Me._PASFrqixTxt_3.MaxLength = 0
        Me._PASFrqixTxt_3.Name = "_PASFrqixTxt_3"
        Me._PASFrqixTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASFrqixTxt_3.Size = New System.Drawing.Size(43, 20)
        Me._PASFrqixTxt_3.TabIndex = 876
        Me._PASFrqixTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASOutxTxt_3.AcceptsReturn = True
        Me._PASOutxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._PASOutxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASOutxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASOutxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASOutxTxt.SetIndex(Me._PASOutxTxt_3, CType(3, Short))
        Me._PASOutxTxt_3.Location = New System.Drawing.Point(33, 6)
        Me._PASOutxTxt_3.MaxLength = 0
        Me._PASOutxTxt_3.Name = "_PASOutxTxt_3"
        Me._PASOutxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASOutxTxt_3.Size = New System.Drawing.Size(35, 20)
        Me._PASOutxTxt_3.TabIndex = 875
        Me._PASOutxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PnokLbl_4.AutoSize = True
        Me._PnokLbl_4.BackColor = System.Drawing.SystemColors.Control
        Me._PnokLbl_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._PnokLbl_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PnokLbl.SetIndex(Me._PnokLbl_4, CType(4, Short))
        Me._PnokLbl_4.Location = New System.Drawing.Point(3, 50)
        Me._PnokLbl_4.Name = "_PnokLbl_4"
    End Sub
#End Region 
End Class
