Partial Class SetuChildrenForm
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        Me._Label1_102.TabIndex = 664
        Me._Label1_102.Text = "ﾃﾞ?ﾃｨ"
        Me._Label1_102.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_101.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_101.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_101, CType(101, Short))
        Me._Label1_101.Location = New System.Drawing.Point(134, 40)
        Me._Label1_101.Name = "_Label1_101"
        Me._Label1_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_101.Size = New System.Drawing.Size(46, 33)
        Me._Label1_101.TabIndex = 663
        Me._Label1_101.Text = "周波数"
        Me._Label1_101.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_100.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_100.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_100, CType(100, Short))
        Me._Label1_100.Location = New System.Drawing.Point(90, 40)
        Me._Label1_100.Name = "_Label1_100"
        Me._Label1_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_100.Size = New System.Drawing.Size(38, 33)
        Me._Label1_100.TabIndex = 662
        Me._Label1_100.Text = "出力"
        Me._Label1_100.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_99.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_99.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_99, CType(99, Short))
        Me._Label1_99.Location = New System.Drawing.Point(27, 40)
        Me._Label1_99.Name = "_Label1_99"
        Me._Label1_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_99.Size = New System.Drawing.Size(66, 33)
        Me._Label1_99.TabIndex = 661
        Me._Label1_99.Text = "速度"
        Me._Label1_99.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_98.AutoSize = True
        Me._Label1_98.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_98.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_98, CType(98, Short))
        Me._Label1_98.Location = New System.Drawing.Point(- 2, 40)
        Me._Label1_98.Name = "_Label1_98"
        Me._Label1_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_98.Size = New System.Drawing.Size(28, 12)
        Me._Label1_98.TabIndex = 660
        Me._Label1_98.Text = "?イプ"
        Me._Label1_98.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Cproc4DetailBtn_9.BackColor = System.Drawing.SystemColors.Control
        Me._Cproc4DetailBtn_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cproc4DetailBtn_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cproc4DetailBtn.SetIndex(_Cproc4DetailBtn_9, CType(9, Short))
        Me._Cproc4DetailBtn_9.Location = New System.Drawing.Point(640, 662)
        Me._Cproc4DetailBtn_9.Name = "_Cproc4DetailBtn_9"
        Me._Cproc4DetailBtn_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cproc4DetailBtn_9.Size = New System.Drawing.Size(41, 19)
        Me._Cproc4DetailBtn_9.TabIndex = 327
        Me._Cproc4DetailBtn_9.Text = "詳細"
        Me._Cproc4DetailBtn_9.UseVisualStyleBackColor = False
        Me._Cproc4DetailBtn_9.Visible = False
        Me._Cproc4DetailBtn_8.BackColor = System.Drawing.SystemColors.Control
        Me._Cproc4DetailBtn_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Cproc4DetailBtn_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cproc4DetailBtn.SetIndex(_Cproc4DetailBtn_8, CType(8, Short))
        Me._Cproc4DetailBtn_8.Location = New System.Drawing.Point(640, 630)
        Me._Cproc4DetailBtn_8.Name = "_Cproc4DetailBtn_8"
        Me._Cproc4DetailBtn_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Cproc4DetailBtn_8.Size = New System.Drawing.Size(41, 19)
        Me._Cproc4DetailBtn_8.TabIndex = 313
        Me._Cproc4DetailBtn_8.Text = "詳細"
        Me._Cproc4DetailBtn_8.UseVisualStyleBackColor = False
        Me._Cproc4DetailBtn_8.Visible = False
        Me.BasePicCPROC2.BackColor = System.Drawing.SystemColors.Control
        Me.BasePicCPROC2.Controls.Add(_K2BmaxTxt_1)
        Me.BasePicCPROC2.Controls.Add(_K2GflxTxt_1)
        Me.BasePicCPROC2.Controls.Add(_K2GkdxTxt_1)
        Me.BasePicCPROC2.Controls.Add(_K2DutxTxt_1)
        Me.BasePicCPROC2.Controls.Add(_K2FrqxTxt_1)
        Me.BasePicCPROC2.Controls.Add(_K2OutxTxt_1)
        Me.BasePicCPROC2.Controls.Add(_K2SpdxTxt_1)
        Me.BasePicCPROC2.Controls.Add(_K2PtmxTxt_0)
        Me.BasePicCPROC2.Controls.Add(_K2GflxTxt_0)
        Me.BasePicCPROC2.Controls.Add(_K2GkdxTxt_0)
        Me.BasePicCPROC2.Controls.Add(_K2DutxTxt_0)
        Me.BasePicCPROC2.Controls.Add(_K2FrqxTxt_0)
        Me.BasePicCPROC2.Controls.Add(_K2OutxTxt_0)
        Me.BasePicCPROC2.Controls.Add(_K2BmaxTxt_10)
        Me.BasePicCPROC2.Controls.Add(_K2GflxTxt_10)
        Me.BasePicCPROC2.Controls.Add(_K2GkdxTxt_10)
        Me.BasePicCPROC2.Controls.Add(_K2DutxTxt_10)
        Me.BasePicCPROC2.Controls.Add(_K2FrqxTxt_10)
        Me.BasePicCPROC2.Controls.Add(_K2OutxTxt_10)
        Me.BasePicCPROC2.Controls.Add(_K2SpdxTxt_10)
        Me.BasePicCPROC2.Controls.Add(_K2BmaxTxt_9)
        Me.BasePicCPROC2.Controls.Add(_K2GflxTxt_9)
        Me.BasePicCPROC2.Controls.Add(_K2GkdxTxt_9)
        Me.BasePicCPROC2.Controls.Add(_K2DutxTxt_9)
        Me.BasePicCPROC2.Controls.Add(_K2FrqxTxt_9)
        Me.BasePicCPROC2.Controls.Add(_K2OutxTxt_9)
        Me.BasePicCPROC2.Controls.Add(_K2SpdxTxt_9)
        Me.BasePicCPROC2.Controls.Add(_K2BmaxTxt_8)
        Me.BasePicCPROC2.Controls.Add(_K2GflxTxt_8)
        Me.BasePicCPROC2.Controls.Add(_K2GkdxTxt_8)
        Me.BasePicCPROC2.Controls.Add(_K2DutxTxt_8)
        Me.BasePicCPROC2.Controls.Add(_K2FrqxTxt_8)
        Me.BasePicCPROC2.Controls.Add(_K2OutxTxt_8)
        Me.BasePicCPROC2.Controls.Add(_K2SpdxTxt_8)
        Me.BasePicCPROC2.Controls.Add(_K2BmaxTxt_7)
        Me.BasePicCPROC2.Controls.Add(_K2GflxTxt_7)
        Me.BasePicCPROC2.Controls.Add(_K2GkdxTxt_7)
        Me.BasePicCPROC2.Controls.Add(_K2DutxTxt_7)
        Me.BasePicCPROC2.Controls.Add(_K2FrqxTxt_7)
        Me.BasePicCPROC2.Controls.Add(_K2OutxTxt_7)
        Me.BasePicCPROC2.Controls.Add(_K2SpdxTxt_7)
        Me.BasePicCPROC2.Controls.Add(_K2BmaxTxt_6)
        Me.BasePicCPROC2.Controls.Add(_K2GflxTxt_6)
        Me.BasePicCPROC2.Controls.Add(_K2GkdxTxt_6)
        Me.BasePicCPROC2.Controls.Add(_K2DutxTxt_6)
        Me.BasePicCPROC2.Controls.Add(_K2FrqxTxt_6)
        Me.BasePicCPROC2.Controls.Add(_K2OutxTxt_6)
        Me.BasePicCPROC2.Controls.Add(_K2SpdxTxt_6)
        Me.BasePicCPROC2.Controls.Add(_K2BmaxTxt_5)
        Me.BasePicCPROC2.Controls.Add(_K2GflxTxt_5)
        Me.BasePicCPROC2.Controls.Add(_K2GkdxTxt_5)
        Me.BasePicCPROC2.Controls.Add(_K2DutxTxt_5)
        Me.BasePicCPROC2.Controls.Add(_K2FrqxTxt_5)
        Me.BasePicCPROC2.Controls.Add(_K2OutxTxt_5)
        Me.BasePicCPROC2.Controls.Add(_K2SpdxTxt_5)
        Me.BasePicCPROC2.Controls.Add(_K2BmaxTxt_4)
        Me.BasePicCPROC2.Controls.Add(_K2GflxTxt_4)
        Me.BasePicCPROC2.Controls.Add(_K2GkdxTxt_4)
        Me.BasePicCPROC2.Controls.Add(_K2DutxTxt_4)
        Me.BasePicCPROC2.Controls.Add(_K2FrqxTxt_4)
        Me.BasePicCPROC2.Controls.Add(_K2OutxTxt_4)
        Me.BasePicCPROC2.Controls.Add(_K2SpdxTxt_4)
        Me.BasePicCPROC2.Controls.Add(_K2BmaxTxt_3)
        Me.BasePicCPROC2.Controls.Add(_K2GflxTxt_3)
        Me.BasePicCPROC2.Controls.Add(_K2GkdxTxt_3)
        Me.BasePicCPROC2.Controls.Add(_K2DutxTxt_3)
        Me.BasePicCPROC2.Controls.Add(_K2FrqxTxt_3)
        Me.BasePicCPROC2.Controls.Add(_K2OutxTxt_3)
        Me.BasePicCPROC2.Controls.Add(_K2SpdxTxt_3)
        Me.BasePicCPROC2.Controls.Add(_K2BmaxTxt_2)
        Me.BasePicCPROC2.Controls.Add(_K2GflxTxt_2)
        Me.BasePicCPROC2.Controls.Add(_K2GkdxTxt_2)
        Me.BasePicCPROC2.Controls.Add(_K2DutxTxt_2)
        Me.BasePicCPROC2.Controls.Add(_K2FrqxTxt_2)
        Me.BasePicCPROC2.Controls.Add(_K2OutxTxt_2)
        Me.BasePicCPROC2.Controls.Add(_K2SpdxTxt_2)
        Me.BasePicCPROC2.Controls.Add(_TypkLbl_31)
        Me.BasePicCPROC2.Controls.Add(_TypkLbl_30)
        Me.BasePicCPROC2.Controls.Add(_TypkLbl_29)
        Me.BasePicCPROC2.Controls.Add(_TypkLbl_28)
        Me.BasePicCPROC2.Controls.Add(_TypkLbl_27)
        Me.BasePicCPROC2.Controls.Add(_TypkLbl_26)
        Me.BasePicCPROC2.Controls.Add(_TypkLbl_25)
        Me.BasePicCPROC2.Controls.Add(_TypkLbl_24)
        Me.BasePicCPROC2.Controls.Add(_TypkLbl_23)
        Me.BasePicCPROC2.Controls.Add(_TypkLbl_22)
        Me.BasePicCPROC2.Controls.Add(_Label1_97)
        Me.BasePicCPROC2.Controls.Add(_Label1_96)
        Me.BasePicCPROC2.Controls.Add(_TypkLbl_21)
        Me.BasePicCPROC2.Controls.Add(_Label1_95)
        Me.BasePicCPROC2.Controls.Add(_Label1_94)
        Me.BasePicCPROC2.Controls.Add(Line3)
        Me.BasePicCPROC2.Controls.Add(_Label1_93)
        Me.BasePicCPROC2.Controls.Add(_Label1_88)
        Me.BasePicCPROC2.Controls.Add(_Label1_86)
        Me.BasePicCPROC2.Controls.Add(_Label1_84)
        Me.BasePicCPROC2.Controls.Add(_Label1_82)
        Me.BasePicCPROC2.Controls.Add(_Label1_77)
        Me.BasePicCPROC2.Controls.Add(_Label1_73)
        Me.BasePicCPROC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.BasePicCPROC2.Font = New System.Drawing.Font("MS PGothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BasePicCPROC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BasePicCPROC2.Location = New System.Drawing.Point(3, 33)
        Me.BasePicCPROC2.Name = "BasePicCPROC2"
        Me.BasePicCPROC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BasePicCPROC2.Size = New System.Drawing.Size(802, 422)
        Me.BasePicCPROC2.TabIndex = 560
        Me.BasePicCPROC2.TabStop = True
        Me._K2BmaxTxt_1.AcceptsReturn = True
        Me._K2BmaxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K2BmaxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2BmaxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2BmaxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2BmaxTxt.SetIndex(_K2BmaxTxt_1, CType(1, Short))
        Me._K2BmaxTxt_1.Location = New System.Drawing.Point(396, 384)
        Me._K2BmaxTxt_1.MaxLength = 0
        Me._K2BmaxTxt_1.Name = "_K2BmaxTxt_1"
        Me._K2BmaxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2BmaxTxt_1.Size = New System.Drawing.Size(50, 20)
        Me._K2BmaxTxt_1.TabIndex = 636
        Me._K2BmaxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2GflxTxt_1.AcceptsReturn = True
        Me._K2GflxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K2GflxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2GflxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2GflxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2GflxTxt.SetIndex(_K2GflxTxt_1, CType(1, Short))
        Me._K2GflxTxt_1.Location = New System.Drawing.Point(348, 384)
        Me._K2GflxTxt_1.MaxLength = 0
        Me._K2GflxTxt_1.Name = "_K2GflxTxt_1"
        Me._K2GflxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2GflxTxt_1.Size = New System.Drawing.Size(17, 20)
        Me._K2GflxTxt_1.TabIndex = 635
        Me._K2GflxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2GkdxTxt_1.AcceptsReturn = True
        Me._K2GkdxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K2GkdxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2GkdxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2GkdxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2GkdxTxt.SetIndex(_K2GkdxTxt_1, CType(1, Short))
        Me._K2GkdxTxt_1.Location = New System.Drawing.Point(300, 384)
        Me._K2GkdxTxt_1.MaxLength = 0
        Me._K2GkdxTxt_1.Name = "_K2GkdxTxt_1"
        Me._K2GkdxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2GkdxTxt_1.Size = New System.Drawing.Size(17, 20)
        Me._K2GkdxTxt_1.TabIndex = 634
        Me._K2GkdxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2DutxTxt_1.AcceptsReturn = True
        Me._K2DutxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K2DutxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2DutxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2DutxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2DutxTxt.SetIndex(_K2DutxTxt_1, CType(1, Short))
        Me._K2DutxTxt_1.Location = New System.Drawing.Point(228, 384)
        Me._K2DutxTxt_1.MaxLength = 0
        Me._K2DutxTxt_1.Name = "_K2DutxTxt_1"
        Me._K2DutxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2DutxTxt_1.Size = New System.Drawing.Size(29, 20)
        Me._K2DutxTxt_1.TabIndex = 633
        Me._K2DutxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2FrqxTxt_1.AcceptsReturn = True
        Me._K2FrqxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K2FrqxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2FrqxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2FrqxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2FrqxTxt.SetIndex(_K2FrqxTxt_1, CType(1, Short))
        Me._K2FrqxTxt_1.Location = New System.Drawing.Point(172, 384)
        Me._K2FrqxTxt_1.MaxLength = 0
        Me._K2FrqxTxt_1.Name = "_K2FrqxTxt_1"
        Me._K2FrqxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2FrqxTxt_1.Size = New System.Drawing.Size(35, 20)
        Me._K2FrqxTxt_1.TabIndex = 632
        Me._K2FrqxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2OutxTxt_1.AcceptsReturn = True
        Me._K2OutxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K2OutxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2OutxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2OutxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2OutxTxt.SetIndex(_K2OutxTxt_1, CType(1, Short))
        Me._K2OutxTxt_1.Location = New System.Drawing.Point(116, 384)
        Me._K2OutxTxt_1.MaxLength = 0
        Me._K2OutxTxt_1.Name = "_K2OutxTxt_1"
        Me._K2OutxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2OutxTxt_1.Size = New System.Drawing.Size(35, 20)
        Me._K2OutxTxt_1.TabIndex = 631
        Me._K2OutxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2SpdxTxt_1.AcceptsReturn = True
        Me._K2SpdxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K2SpdxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2SpdxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2SpdxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2SpdxTxt.SetIndex(_K2SpdxTxt_1, CType(1, Short))
        Me._K2SpdxTxt_1.Location = New System.Drawing.Point(52, 384)
        Me._K2SpdxTxt_1.MaxLength = 0
        Me._K2SpdxTxt_1.Name = "_K2SpdxTxt_1"
        Me._K2SpdxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2SpdxTxt_1.Size = New System.Drawing.Size(42, 20)
        Me._K2SpdxTxt_1.TabIndex = 630
        Me._K2SpdxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2PtmxTxt_0.AcceptsReturn = True
        Me._K2PtmxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K2PtmxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2PtmxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2PtmxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2PtmxTxt.SetIndex(_K2PtmxTxt_0, CType(0, Short))
        Me._K2PtmxTxt_0.Location = New System.Drawing.Point(464, 352)
        Me._K2PtmxTxt_0.MaxLength = 0
        Me._K2PtmxTxt_0.Name = "_K2PtmxTxt_0"
        Me._K2PtmxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2PtmxTxt_0.Size = New System.Drawing.Size(50, 20)
        Me._K2PtmxTxt_0.TabIndex = 629
        Me._K2PtmxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2GflxTxt_0.AcceptsReturn = True
        Me._K2GflxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K2GflxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2GflxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2GflxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2GflxTxt.SetIndex(_K2GflxTxt_0, CType(0, Short))
        Me._K2GflxTxt_0.Location = New System.Drawing.Point(348, 352)
        Me._K2GflxTxt_0.MaxLength = 0
        Me._K2GflxTxt_0.Name = "_K2GflxTxt_0"
        Me._K2GflxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2GflxTxt_0.Size = New System.Drawing.Size(17, 20)
        Me._K2GflxTxt_0.TabIndex = 628
        Me._K2GflxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2GkdxTxt_0.AcceptsReturn = True
        Me._K2GkdxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K2GkdxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2GkdxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2GkdxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2GkdxTxt.SetIndex(_K2GkdxTxt_0, CType(0, Short))
        Me._K2GkdxTxt_0.Location = New System.Drawing.Point(300, 352)
        Me._K2GkdxTxt_0.MaxLength = 0
        Me._K2GkdxTxt_0.Name = "_K2GkdxTxt_0"
        Me._K2GkdxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2GkdxTxt_0.Size = New System.Drawing.Size(17, 20)
        Me._K2GkdxTxt_0.TabIndex = 627
        Me._K2GkdxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2DutxTxt_0.AcceptsReturn = True
        Me._K2DutxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K2DutxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2DutxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2DutxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2DutxTxt.SetIndex(_K2DutxTxt_0, CType(0, Short))
        Me._K2DutxTxt_0.Location = New System.Drawing.Point(228, 352)
        Me._K2DutxTxt_0.MaxLength = 0
        Me._K2DutxTxt_0.Name = "_K2DutxTxt_0"
        Me._K2DutxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2DutxTxt_0.Size = New System.Drawing.Size(29, 20)
        Me._K2DutxTxt_0.TabIndex = 626
        Me._K2DutxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2FrqxTxt_0.AcceptsReturn = True
        Me._K2FrqxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K2FrqxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2FrqxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2FrqxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2FrqxTxt.SetIndex(_K2FrqxTxt_0, CType(0, Short))
        Me._K2FrqxTxt_0.Location = New System.Drawing.Point(172, 352)
        Me._K2FrqxTxt_0.MaxLength = 0
        Me._K2FrqxTxt_0.Name = "_K2FrqxTxt_0"
        Me._K2FrqxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2FrqxTxt_0.Size = New System.Drawing.Size(35, 20)
        Me._K2FrqxTxt_0.TabIndex = 625
        Me._K2FrqxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2OutxTxt_0.AcceptsReturn = True
        Me._K2OutxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K2OutxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2OutxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2OutxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2OutxTxt.SetIndex(_K2OutxTxt_0, CType(0, Short))
        Me._K2OutxTxt_0.Location = New System.Drawing.Point(116, 352)
        Me._K2OutxTxt_0.MaxLength = 0
        Me._K2OutxTxt_0.Name = "_K2OutxTxt_0"
        Me._K2OutxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2OutxTxt_0.Size = New System.Drawing.Size(35, 20)
        Me._K2OutxTxt_0.TabIndex = 624
        Me._K2OutxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2BmaxTxt_10.AcceptsReturn = True
        Me._K2BmaxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K2BmaxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2BmaxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2BmaxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2BmaxTxt.SetIndex(_K2BmaxTxt_10, CType(10, Short))
        Me._K2BmaxTxt_10.Location = New System.Drawing.Point(396, 320)
        Me._K2BmaxTxt_10.MaxLength = 0
        Me._K2BmaxTxt_10.Name = "_K2BmaxTxt_10"
        Me._K2BmaxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2BmaxTxt_10.Size = New System.Drawing.Size(50, 20)
        Me._K2BmaxTxt_10.TabIndex = 623
        Me._K2BmaxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2GflxTxt_10.AcceptsReturn = True
        Me._K2GflxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K2GflxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2GflxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2GflxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2GflxTxt.SetIndex(_K2GflxTxt_10, CType(10, Short))
        Me._K2GflxTxt_10.Location = New System.Drawing.Point(348, 320)
        Me._K2GflxTxt_10.MaxLength = 0
        Me._K2GflxTxt_10.Name = "_K2GflxTxt_10"
        Me._K2GflxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2GflxTxt_10.Size = New System.Drawing.Size(17, 20)
        Me._K2GflxTxt_10.TabIndex = 622
        Me._K2GflxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2GkdxTxt_10.AcceptsReturn = True
        Me._K2GkdxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K2GkdxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2GkdxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2GkdxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2GkdxTxt.SetIndex(_K2GkdxTxt_10, CType(10, Short))
        Me._K2GkdxTxt_10.Location = New System.Drawing.Point(299, 320)
        Me._K2GkdxTxt_10.MaxLength = 0
        Me._K2GkdxTxt_10.Name = "_K2GkdxTxt_10"
        Me._K2GkdxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2GkdxTxt_10.Size = New System.Drawing.Size(17, 20)
        Me._K2GkdxTxt_10.TabIndex = 621
        Me._K2GkdxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2DutxTxt_10.AcceptsReturn = True
        Me._K2DutxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K2DutxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2DutxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2DutxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2DutxTxt.SetIndex(_K2DutxTxt_10, CType(10, Short))
        Me._K2DutxTxt_10.Location = New System.Drawing.Point(228, 320)
        Me._K2DutxTxt_10.MaxLength = 0
        Me._K2DutxTxt_10.Name = "_K2DutxTxt_10"
        Me._K2DutxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2DutxTxt_10.Size = New System.Drawing.Size(29, 20)
        Me._K2DutxTxt_10.TabIndex = 620
        Me._K2DutxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2FrqxTxt_10.AcceptsReturn = True
        Me._K2FrqxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K2FrqxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2FrqxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2FrqxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2FrqxTxt.SetIndex(_K2FrqxTxt_10, CType(10, Short))
        Me._K2FrqxTxt_10.Location = New System.Drawing.Point(172, 320)
        Me._K2FrqxTxt_10.MaxLength = 0
        Me._K2FrqxTxt_10.Name = "_K2FrqxTxt_10"
        Me._K2FrqxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2FrqxTxt_10.Size = New System.Drawing.Size(35, 20)
        Me._K2FrqxTxt_10.TabIndex = 619
        Me._K2FrqxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2OutxTxt_10.AcceptsReturn = True
        Me._K2OutxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K2OutxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2OutxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2OutxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2OutxTxt.SetIndex(_K2OutxTxt_10, CType(10, Short))
        Me._K2OutxTxt_10.Location = New System.Drawing.Point(116, 320)
        Me._K2OutxTxt_10.MaxLength = 0
        Me._K2OutxTxt_10.Name = "_K2OutxTxt_10"
        Me._K2OutxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2OutxTxt_10.Size = New System.Drawing.Size(35, 20)
        Me._K2OutxTxt_10.TabIndex = 618
        Me._K2OutxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2SpdxTxt_10.AcceptsReturn = True
        Me._K2SpdxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K2SpdxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2SpdxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2SpdxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2SpdxTxt.SetIndex(_K2SpdxTxt_10, CType(10, Short))
        Me._K2SpdxTxt_10.Location = New System.Drawing.Point(52, 320)
        Me._K2SpdxTxt_10.MaxLength = 0
        Me._K2SpdxTxt_10.Name = "_K2SpdxTxt_10"
        Me._K2SpdxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2SpdxTxt_10.Size = New System.Drawing.Size(42, 20)
        Me._K2SpdxTxt_10.TabIndex = 617
        Me._K2SpdxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2BmaxTxt_9.AcceptsReturn = True
        Me._K2BmaxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._K2BmaxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2BmaxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2BmaxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2BmaxTxt.SetIndex(_K2BmaxTxt_9, CType(9, Short))
        Me._K2BmaxTxt_9.Location = New System.Drawing.Point(396, 288)
        Me._K2BmaxTxt_9.MaxLength = 0
        Me._K2BmaxTxt_9.Name = "_K2BmaxTxt_9"
        Me._K2BmaxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2BmaxTxt_9.Size = New System.Drawing.Size(50, 20)
        Me._K2BmaxTxt_9.TabIndex = 616
        Me._K2BmaxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2GflxTxt_9.AcceptsReturn = True
        Me._K2GflxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._K2GflxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2GflxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2GflxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2GflxTxt.SetIndex(_K2GflxTxt_9, CType(9, Short))
        Me._K2GflxTxt_9.Location = New System.Drawing.Point(348, 288)
        Me._K2GflxTxt_9.MaxLength = 0
        Me._K2GflxTxt_9.Name = "_K2GflxTxt_9"
        Me._K2GflxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2GflxTxt_9.Size = New System.Drawing.Size(17, 20)
        Me._K2GflxTxt_9.TabIndex = 615
        Me._K2GflxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2GkdxTxt_9.AcceptsReturn = True
        Me._K2GkdxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._K2GkdxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2GkdxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2GkdxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2GkdxTxt.SetIndex(_K2GkdxTxt_9, CType(9, Short))
        Me._K2GkdxTxt_9.Location = New System.Drawing.Point(299, 288)
        Me._K2GkdxTxt_9.MaxLength = 0
        Me._K2GkdxTxt_9.Name = "_K2GkdxTxt_9"
        Me._K2GkdxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2GkdxTxt_9.Size = New System.Drawing.Size(17, 20)
        Me._K2GkdxTxt_9.TabIndex = 614
        Me._K2GkdxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2DutxTxt_9.AcceptsReturn = True
        Me._K2DutxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._K2DutxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2DutxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2DutxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2DutxTxt.SetIndex(_K2DutxTxt_9, CType(9, Short))
        Me._K2DutxTxt_9.Location = New System.Drawing.Point(228, 288)
        Me._K2DutxTxt_9.MaxLength = 0
        Me._K2DutxTxt_9.Name = "_K2DutxTxt_9"
        Me._K2DutxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2DutxTxt_9.Size = New System.Drawing.Size(29, 20)
        Me._K2DutxTxt_9.TabIndex = 613
        Me._K2DutxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2FrqxTxt_9.AcceptsReturn = True
        Me._K2FrqxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._K2FrqxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2FrqxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2FrqxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2FrqxTxt.SetIndex(_K2FrqxTxt_9, CType(9, Short))
        Me._K2FrqxTxt_9.Location = New System.Drawing.Point(172, 288)
        Me._K2FrqxTxt_9.MaxLength = 0
        Me._K2FrqxTxt_9.Name = "_K2FrqxTxt_9"
        Me._K2FrqxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2FrqxTxt_9.Size = New System.Drawing.Size(35, 20)
        Me._K2FrqxTxt_9.TabIndex = 612
        Me._K2FrqxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2OutxTxt_9.AcceptsReturn = True
        Me._K2OutxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._K2OutxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2OutxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2OutxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2OutxTxt.SetIndex(_K2OutxTxt_9, CType(9, Short))
        Me._K2OutxTxt_9.Location = New System.Drawing.Point(116, 288)
        Me._K2OutxTxt_9.MaxLength = 0
        Me._K2OutxTxt_9.Name = "_K2OutxTxt_9"
        Me._K2OutxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2OutxTxt_9.Size = New System.Drawing.Size(35, 20)
        Me._K2OutxTxt_9.TabIndex = 611
        Me._K2OutxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2SpdxTxt_9.AcceptsReturn = True
        Me._K2SpdxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._K2SpdxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2SpdxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2SpdxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2SpdxTxt.SetIndex(_K2SpdxTxt_9, CType(9, Short))
        Me._K2SpdxTxt_9.Location = New System.Drawing.Point(52, 288)
        Me._K2SpdxTxt_9.MaxLength = 0
        Me._K2SpdxTxt_9.Name = "_K2SpdxTxt_9"
        Me._K2SpdxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2SpdxTxt_9.Size = New System.Drawing.Size(42, 20)
        Me._K2SpdxTxt_9.TabIndex = 610
        Me._K2SpdxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2BmaxTxt_8.AcceptsReturn = True
        Me._K2BmaxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._K2BmaxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2BmaxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2BmaxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2BmaxTxt.SetIndex(_K2BmaxTxt_8, CType(8, Short))
        Me._K2BmaxTxt_8.Location = New System.Drawing.Point(396, 256)
        Me._K2BmaxTxt_8.MaxLength = 0
        Me._K2BmaxTxt_8.Name = "_K2BmaxTxt_8"
        Me._K2BmaxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2BmaxTxt_8.Size = New System.Drawing.Size(50, 20)
        Me._K2BmaxTxt_8.TabIndex = 609
        Me._K2BmaxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2GflxTxt_8.AcceptsReturn = True
        Me._K2GflxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._K2GflxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2GflxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2GflxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2GflxTxt.SetIndex(_K2GflxTxt_8, CType(8, Short))
        Me._K2GflxTxt_8.Location = New System.Drawing.Point(348, 256)
        Me._K2GflxTxt_8.MaxLength = 0
        Me._K2GflxTxt_8.Name = "_K2GflxTxt_8"
        Me._K2GflxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2GflxTxt_8.Size = New System.Drawing.Size(17, 20)
        Me._K2GflxTxt_8.TabIndex = 608
        Me._K2GflxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2GkdxTxt_8.AcceptsReturn = True
        Me._K2GkdxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._K2GkdxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2GkdxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2GkdxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2GkdxTxt.SetIndex(_K2GkdxTxt_8, CType(8, Short))
        Me._K2GkdxTxt_8.Location = New System.Drawing.Point(299, 256)
        Me._K2GkdxTxt_8.MaxLength = 0
        Me._K2GkdxTxt_8.Name = "_K2GkdxTxt_8"
        Me._K2GkdxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2GkdxTxt_8.Size = New System.Drawing.Size(17, 20)
        Me._K2GkdxTxt_8.TabIndex = 607
        Me._K2GkdxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2DutxTxt_8.AcceptsReturn = True
        Me._K2DutxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._K2DutxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2DutxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2DutxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2DutxTxt.SetIndex(_K2DutxTxt_8, CType(8, Short))
        Me._K2DutxTxt_8.Location = New System.Drawing.Point(228, 256)
        Me._K2DutxTxt_8.MaxLength = 0
        Me._K2DutxTxt_8.Name = "_K2DutxTxt_8"
        Me._K2DutxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2DutxTxt_8.Size = New System.Drawing.Size(29, 20)
        Me._K2DutxTxt_8.TabIndex = 606
        Me._K2DutxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2FrqxTxt_8.AcceptsReturn = True
        Me._K2FrqxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._K2FrqxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2FrqxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2FrqxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2FrqxTxt.SetIndex(_K2FrqxTxt_8, CType(8, Short))
        Me._K2FrqxTxt_8.Location = New System.Drawing.Point(172, 256)
        Me._K2FrqxTxt_8.MaxLength = 0
        Me._K2FrqxTxt_8.Name = "_K2FrqxTxt_8"
        Me._K2FrqxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2FrqxTxt_8.Size = New System.Drawing.Size(35, 20)
        Me._K2FrqxTxt_8.TabIndex = 605
        Me._K2FrqxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2OutxTxt_8.AcceptsReturn = True
        Me._K2OutxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._K2OutxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2OutxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2OutxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2OutxTxt.SetIndex(_K2OutxTxt_8, CType(8, Short))
        Me._K2OutxTxt_8.Location = New System.Drawing.Point(116, 256)
        Me._K2OutxTxt_8.MaxLength = 0
        Me._K2OutxTxt_8.Name = "_K2OutxTxt_8"
        Me._K2OutxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2OutxTxt_8.Size = New System.Drawing.Size(35, 20)
        Me._K2OutxTxt_8.TabIndex = 604
        Me._K2OutxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2SpdxTxt_8.AcceptsReturn = True
        Me._K2SpdxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._K2SpdxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2SpdxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2SpdxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2SpdxTxt.SetIndex(_K2SpdxTxt_8, CType(8, Short))
        Me._K2SpdxTxt_8.Location = New System.Drawing.Point(52, 256)
        Me._K2SpdxTxt_8.MaxLength = 0
        Me._K2SpdxTxt_8.Name = "_K2SpdxTxt_8"
        Me._K2SpdxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2SpdxTxt_8.Size = New System.Drawing.Size(42, 20)
        Me._K2SpdxTxt_8.TabIndex = 603
        Me._K2SpdxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2BmaxTxt_7.AcceptsReturn = True
        Me._K2BmaxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._K2BmaxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2BmaxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2BmaxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2BmaxTxt.SetIndex(_K2BmaxTxt_7, CType(7, Short))
        Me._K2BmaxTxt_7.Location = New System.Drawing.Point(396, 224)
        Me._K2BmaxTxt_7.MaxLength = 0
        Me._K2BmaxTxt_7.Name = "_K2BmaxTxt_7"
        Me._K2BmaxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2BmaxTxt_7.Size = New System.Drawing.Size(50, 20)
        Me._K2BmaxTxt_7.TabIndex = 602
        Me._K2BmaxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2GflxTxt_7.AcceptsReturn = True
        Me._K2GflxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._K2GflxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2GflxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2GflxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2GflxTxt.SetIndex(_K2GflxTxt_7, CType(7, Short))
        Me._K2GflxTxt_7.Location = New System.Drawing.Point(348, 224)
        Me._K2GflxTxt_7.MaxLength = 0
        Me._K2GflxTxt_7.Name = "_K2GflxTxt_7"
        Me._K2GflxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2GflxTxt_7.Size = New System.Drawing.Size(17, 20)
        Me._K2GflxTxt_7.TabIndex = 601
        Me._K2GflxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2GkdxTxt_7.AcceptsReturn = True
        Me._K2GkdxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._K2GkdxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2GkdxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2GkdxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2GkdxTxt.SetIndex(_K2GkdxTxt_7, CType(7, Short))
        Me._K2GkdxTxt_7.Location = New System.Drawing.Point(299, 224)
        Me._K2GkdxTxt_7.MaxLength = 0
        Me._K2GkdxTxt_7.Name = "_K2GkdxTxt_7"
        Me._K2GkdxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2GkdxTxt_7.Size = New System.Drawing.Size(17, 20)
        Me._K2GkdxTxt_7.TabIndex = 600
        Me._K2GkdxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2DutxTxt_7.AcceptsReturn = True
        Me._K2DutxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._K2DutxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2DutxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2DutxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2DutxTxt.SetIndex(_K2DutxTxt_7, CType(7, Short))
        Me._K2DutxTxt_7.Location = New System.Drawing.Point(228, 224)
        Me._K2DutxTxt_7.MaxLength = 0
        Me._K2DutxTxt_7.Name = "_K2DutxTxt_7"
        Me._K2DutxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2DutxTxt_7.Size = New System.Drawing.Size(29, 20)
        Me._K2DutxTxt_7.TabIndex = 599
        Me._K2DutxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2FrqxTxt_7.AcceptsReturn = True
        Me._K2FrqxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._K2FrqxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K2FrqxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K2FrqxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2FrqxTxt.SetIndex(_K2FrqxTxt_7, CType(7, Short))
        Me._K2FrqxTxt_7.Location = New System.Drawing.Point(172, 224)
        Me._K2FrqxTxt_7.MaxLength = 0
        Me._K2FrqxTxt_7.Name = "_K2FrqxTxt_7"
        Me._K2FrqxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K2FrqxTxt_7.Size = New System.Drawing.Size(35, 20)
        Me._K2FrqxTxt_7.TabIndex = 598
        Me._K2FrqxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K2OutxTxt_7.AcceptsReturn = True
        Me._K2OutxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._K2OutxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
    End Sub
#End Region
End Class
