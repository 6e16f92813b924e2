Partial Friend Class SetuChildrenForm
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナ生成コード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart18()
        Me._PASFrqixTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASFrqixTxt.SetIndex(Me._PASFrqixTxt_0, CType(0, Short))
        Me._PASFrqixTxt_0.Location = New System.Drawing.Point(72, 105)
        Me._PASFrqixTxt_0.MaxLength = 0
        Me._PASFrqixTxt_0.Name = "_PASFrqixTxt_0"
        Me._PASFrqixTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASFrqixTxt_0.Size = New System.Drawing.Size(43, 20)
        Me._PASFrqixTxt_0.TabIndex = 690
        Me._PASFrqixTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._PASOutxTxt_0.AcceptsReturn = True
        Me._PASOutxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._PASOutxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PASOutxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PASOutxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PASOutxTxt.SetIndex(Me._PASOutxTxt_0, CType(0, Short))
        Me._PASOutxTxt_0.Location = New System.Drawing.Point(33, 105)
        Me._PASOutxTxt_0.MaxLength = 0
        Me._PASOutxTxt_0.Name = "_PASOutxTxt_0"
        Me._PASOutxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PASOutxTxt_0.Size = New System.Drawing.Size(35, 20)
        Me._PASOutxTxt_0.TabIndex = 689
        Me._PASOutxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Label1_149.AutoSize = True
        Me._Label1_149.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_149.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_149, CType(149, Short))
        Me._Label1_149.Location = New System.Drawing.Point(523, 49)
        Me._Label1_149.Name = "_Label1_149"
        Me._Label1_149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_149.Size = New System.Drawing.Size(19, 12)
        Me._Label1_149.TabIndex = 836
        Me._Label1_149.Text = "基?"
        Me._Label1_149.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._PnokLbl_2.AutoSize = True
        Me._PnokLbl_2.BackColor = System.Drawing.SystemColors.Control
        Me._PnokLbl_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._PnokLbl_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PnokLbl.SetIndex(Me._PnokLbl_2, CType(2, Short))
        Me._PnokLbl_2.Location = New System.Drawing.Point(3, 186)
        Me._PnokLbl_2.Name = "_PnokLbl_2"
        Me._PnokLbl_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PnokLbl_2.Size = New System.Drawing.Size(23, 12)
        Me._PnokLbl_2.TabIndex = 756
        Me._PnokLbl_2.Text = "103"
        Me._PnokLbl_1.AutoSize = True
        Me._PnokLbl_1.BackColor = System.Drawing.SystemColors.Control
        Me._PnokLbl_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._PnokLbl_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PnokLbl.SetIndex(Me._PnokLbl_1, CType(1, Short))
        Me._PnokLbl_1.Location = New System.Drawing.Point(3, 146)
        Me._PnokLbl_1.Name = "_PnokLbl_1"
        Me._PnokLbl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PnokLbl_1.Size = New System.Drawing.Size(23, 12)
        Me._PnokLbl_1.TabIndex = 755
        Me._PnokLbl_1.Text = "102"
        Me._Label1_201.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_201.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_201.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_201, CType(201, Short))
        Me._Label1_201.Location = New System.Drawing.Point(654, 65)
        Me._Label1_201.Name = "_Label1_201"
        Me._Label1_201.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_201.Size = New System.Drawing.Size(42, 16)
        Me._Label1_201.TabIndex = 754
        Me._Label1_201.Text = "Type"
        Me._Label1_201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_200.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_200.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_200.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_200, CType(200, Short))
        Me._Label1_200.Location = New System.Drawing.Point(654, 47)
        Me._Label1_200.Name = "_Label1_200"
        Me._Label1_200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_200.Size = New System.Drawing.Size(47, 15)
        Me._Label1_200.TabIndex = 753
        Me._Label1_200.Text = "Pierce"
        Me._Label1_200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_134.AutoSize = True
        Me._Label1_134.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_134.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_134, CType(134, Short))
        Me._Label1_134.Location = New System.Drawing.Point(624, 65)
        Me._Label1_134.Name = "_Label1_134"
        Me._Label1_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_134.Size = New System.Drawing.Size(26, 12)
        Me._Label1_134.TabIndex = 754
        Me._Label1_134.Text = "ﾀｲﾌﾟ"
        Me._Label1_134.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_133.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_133.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_133, CType(133, Short))
        Me._Label1_133.Location = New System.Drawing.Point(599, 46)
        Me._Label1_133.Name = "_Label1_133"
        Me._Label1_133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_133.Size = New System.Drawing.Size(57, 17)
        Me._Label1_133.TabIndex = 753
        Me._Label1_133.Text = "ﾊﾟﾙｽ"
        Me._Label1_133.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_132.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_132.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_132, CType(132, Short))
        Me._Label1_132.Location = New System.Drawing.Point(564, 66)
        Me._Label1_132.Name = "_Label1_132"
        Me._Label1_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_132.Size = New System.Drawing.Size(60, 36)
        Me._Label1_132.TabIndex = 752
        Me._Label1_132.Text = "焦?"
        Me._Label1_132.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_131.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_131.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_131, CType(131, Short))
        Me._Label1_131.Location = New System.Drawing.Point(523, 66)
        Me._Label1_131.Name = "_Label1_131"
        Me._Label1_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_131.Size = New System.Drawing.Size(41, 36)
        Me._Label1_131.TabIndex = 751
        Me._Label1_131.Text = "変位置"
        Me._Label1_131.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_130.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_130.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_130, CType(130, Short))
        Me._Label1_130.Location = New System.Drawing.Point(402, 36)
        Me._Label1_130.Name = "_Label1_130"
        Me._Label1_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_130.Size = New System.Drawing.Size(92, 15)
        Me._Label1_130.TabIndex = 750
        Me._Label1_130.Text = "ガス"
        Me._Label1_130.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Line8_3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line8.SetIndex(Me._Line8_3, CType(3, Short))
        Me._Line8_3.Location = New System.Drawing.Point(386, 57)
        Me._Line8_3.Name = "_Line8_3"
        Me._Line8_3.Size = New System.Drawing.Size(125, 1)
        Me._Line8_3.TabIndex = 837
        Me._Label1_129.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_129.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_129, CType(129, Short))
        Me._Label1_129.Location = New System.Drawing.Point(470, 66)
        Me._Label1_129.Name = "_Label1_129"
        Me._Label1_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_129.Size = New System.Drawing.Size(53, 36)
        Me._Label1_129.TabIndex = 749
        Me._Label1_129.Text = "切換時間"
        Me._Label1_129.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_128.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_128.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_128, CType(128, Short))
        Me._Label1_128.Location = New System.Drawing.Point(410, 66)
        Me._Label1_128.Name = "_Label1_128"
        Me._Label1_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_128.Size = New System.Drawing.Size(65, 36)
        Me._Label1_128.TabIndex = 748
        Me._Label1_128.Text = "圧力"
        Me._Label1_128.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_127.AutoSize = True
        Me._Label1_127.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_127.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_127, CType(127, Short))
        Me._Label1_127.Location = New System.Drawing.Point(382, 66)
        Me._Label1_127.Name = "_Label1_127"
        Me._Label1_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_127.Size = New System.Drawing.Size(23, 12)
        Me._Label1_127.TabIndex = 747
        Me._Label1_127.Text = "種類"
        Me._Label1_127.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_126.AutoSize = True
        Me._Label1_126.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_126.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_126, CType(126, Short))
        Me._Label1_126.Location = New System.Drawing.Point(247, 36)
        Me._Label1_126.Name = "_Label1_126"
        Me._Label1_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_126.Size = New System.Drawing.Size(41, 12)
        Me._Label1_126.TabIndex = 746
        Me._Label1_126.Text = "ステップ"
        Me._Label1_126.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Line7_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line7.SetIndex(Me._Line7_2, CType(2, Short))
        Me._Line7_2.Location = New System.Drawing.Point(243, 58)
        Me._Line7_2.Name = "_Line7_2"
        Me._Line7_2.Size = New System.Drawing.Size(64, 1)
        Me._Line7_2.TabIndex = 838
        Me._Label1_125.AutoSize = True
        Me._Label1_125.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_125.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_125, CType(125, Short))
        Me._Label1_125.Location = New System.Drawing.Point(287, 66)
        Me._Label1_125.Name = "_Label1_125"
        Me._Label1_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_125.Size = New System.Drawing.Size(14, 12)
        Me._Label1_125.TabIndex = 745
        Me._Label1_125.Text = "数"
        Me._Label1_125.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_124.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_124.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_124, CType(124, Short))
        Me._Label1_124.Location = New System.Drawing.Point(239, 66)
        Me._Label1_124.Name = "_Label1_124"
        Me._Label1_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_124.Size = New System.Drawing.Size(50, 36)
        Me._Label1_124.TabIndex = 744
        Me._Label1_124.Text = "時間"
        Me._Label1_124.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_123.AutoSize = True
        Me._Label1_123.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_123.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_123, CType(123, Short))
        Me._Label1_123.Location = New System.Drawing.Point(160, 36)
        Me._Label1_123.Name = "_Label1_123"
        Me._Label1_123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_123.Size = New System.Drawing.Size(23, 12)
        Me._Label1_123.TabIndex = 743
        Me._Label1_123.Text = "増分"
        Me._Label1_123.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Line6_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.SetIndex(Me._Line6_1, CType(1, Short))
        Me._Line6_1.Location = New System.Drawing.Point(156, 58)
        Me._Line6_1.Name = "_Line6_1"
        Me._Line6_1.Size = New System.Drawing.Size(72, 1)
        Me._Line6_1.TabIndex = 839
        Me._Label1_122.AutoSize = True
        Me._Label1_122.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_122.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_122, CType(122, Short))
        Me._Label1_122.Location = New System.Drawing.Point(38, 37)
        Me._Label1_122.Name = "_Label1_122"
        Me._Label1_122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_122.Size = New System.Drawing.Size(32, 12)
        Me._Label1_122.TabIndex = 742
        Me._Label1_122.Text = "初期値"
        Me._Label1_122.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Line5_0.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line5.SetIndex(Me._Line5_0, CType(0, Short))
        Me._Line5_0.Location = New System.Drawing.Point(32, 58)
        Me._Line5_0.Name = "_Line5_0"
        Me._Line5_0.Size = New System.Drawing.Size(114, 1)
        Me._Line5_0.TabIndex = 840
        Me._Label1_121.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_121.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_121, CType(121, Short))
        Me._Label1_121.Location = New System.Drawing.Point(314, 66)
        Me._Label1_121.Name = "_Label1_121"
        Me._Label1_121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_121.Size = New System.Drawing.Size(70, 38)
        Me._Label1_121.TabIndex = 741
        Me._Label1_121.Text = "ﾋﾟｱｽ時間"
        Me._Label1_120.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_120.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_120, CType(120, Short))
        Me._Label1_120.Location = New System.Drawing.Point(194, 66)
        Me._Label1_120.Name = "_Label1_120"
        Me._Label1_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_120.Size = New System.Drawing.Size(52, 36)
        Me._Label1_120.TabIndex = 740
        Me._Label1_120.Text = "ﾃﾞ?ﾃｨ"
        Me._Label1_120.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_119.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_119.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_119, CType(119, Short))
        Me._Label1_119.Location = New System.Drawing.Point(158, 66)
        Me._Label1_119.Name = "_Label1_119"
        Me._Label1_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_119.Size = New System.Drawing.Size(41, 36)
        Me._Label1_119.TabIndex = 739
        Me._Label1_119.Text = "周波数"
        Me._Label1_119.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_118.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_118.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_118, CType(118, Short))
        Me._Label1_118.Location = New System.Drawing.Point(111, 66)
        Me._Label1_118.Name = "_Label1_118"
        Me._Label1_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_118.Size = New System.Drawing.Size(51, 36)
        Me._Label1_118.TabIndex = 738
        Me._Label1_118.Text = "ﾃﾞ?ﾃｨ"
        Me._Label1_118.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._PnokLbl_0.AutoSize = True
        Me._PnokLbl_0.BackColor = System.Drawing.SystemColors.Control
        Me._PnokLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._PnokLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PnokLbl.SetIndex(Me._PnokLbl_0, CType(0, Short))
        Me._PnokLbl_0.Location = New System.Drawing.Point(3, 107)
        Me._PnokLbl_0.Name = "_PnokLbl_0"
        Me._PnokLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PnokLbl_0.Size = New System.Drawing.Size(23, 12)
        Me._PnokLbl_0.TabIndex = 737
        Me._PnokLbl_0.Text = "101"
        Me._Label1_117.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_117.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_117, CType(117, Short))
        Me._Label1_117.Location = New System.Drawing.Point(34, 66)
        Me._Label1_117.Name = "_Label1_117"
        Me._Label1_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_117.Size = New System.Drawing.Size(41, 36)
        Me._Label1_117.TabIndex = 736
        Me._Label1_117.Text = "出力"
        Me._Label1_117.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_116.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_116.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_116, CType(116, Short))
        Me._Label1_116.Location = New System.Drawing.Point(76, 66)
        Me._Label1_116.Name = "_Label1_116"
        Me._Label1_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_116.Size = New System.Drawing.Size(41, 36)
        Me._Label1_116.TabIndex = 735
        Me._Label1_116.Text = "周波数"
        Me._Label1_116.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_115.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_115.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_115, CType(115, Short))
        Me._Label1_115.Location = New System.Drawing.Point(-2, 66)
        Me._Label1_115.Name = "_Label1_115"
        Me._Label1_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_115.Size = New System.Drawing.Size(33, 36)
        Me._Label1_115.TabIndex = 734
        Me._Label1_115.Text = "ﾋﾟｱｽNo."
        Me._Label1_115.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._CpiasDetailBtn_1.BackColor = System.Drawing.SystemColors.Control
        Me._CpiasDetailBtn_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CpiasDetailBtn_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CpiasDetailBtn.SetIndex(Me._CpiasDetailBtn_1, CType(1, Short))
        Me._CpiasDetailBtn_1.Location = New System.Drawing.Point(585, 299)
        Me._CpiasDetailBtn_1.Name = "_CpiasDetailBtn_1"
        Me._CpiasDetailBtn_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CpiasDetailBtn_1.Size = New System.Drawing.Size(41, 19)
        Me._CpiasDetailBtn_1.TabIndex = 718
        Me._CpiasDetailBtn_1.Text = "詳細"
        Me._CpiasDetailBtn_1.UseVisualStyleBackColor = False
        Me._CpiasDetailBtn_0.BackColor = System.Drawing.SystemColors.Control
        Me._CpiasDetailBtn_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CpiasDetailBtn_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CpiasDetailBtn.SetIndex(Me._CpiasDetailBtn_0, CType(0, Short))
        Me._CpiasDetailBtn_0.Location = New System.Drawing.Point(585, 263)
        Me._CpiasDetailBtn_0.Name = "_CpiasDetailBtn_0"
        Me._CpiasDetailBtn_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CpiasDetailBtn_0.Size = New System.Drawing.Size(41, 19)
        Me._CpiasDetailBtn_0.TabIndex = 703
        Me._CpiasDetailBtn_0.Text = "詳細"
        Me._CpiasDetailBtn_0.UseVisualStyleBackColor = False
        Me._SSTab1_TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me._SSTab1_TabPage3.Controls.Add(Me.BasePicCEDGE_2)
        Me._SSTab1_TabPage3.Controls.Add(Me.BasePicCEDGE)
        Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
        Me._SSTab1_TabPage3.Size = New System.Drawing.Size(708, 485)
        Me._SSTab1_TabPage3.TabIndex = 3
        Me._SSTab1_TabPage3.Text = "Tab 3"
        Me.BasePicCEDGE.BackColor = System.Drawing.SystemColors.Control
        Me.BasePicCEDGE.Controls.Add(Me._EGERdtxTxt_4)
        Me.BasePicCEDGE.Controls.Add(Me._EGERfqxTxt_4)
        Me.BasePicCEDGE.Controls.Add(Me._EGERspxTxt_4)
        Me.BasePicCEDGE.Controls.Add(Me._EGERdsxTxt_4)
        Me.BasePicCEDGE.Controls.Add(Me._EGEGkdxTxt_4)
        Me.BasePicCEDGE.Controls.Add(Me._EGEGpsxTxt_4)
        Me.BasePicCEDGE.Controls.Add(Me._EGETimxTxt_4)
        Me.BasePicCEDGE.Controls.Add(Me._EGEDutxTxt_4)
        Me.BasePicCEDGE.Controls.Add(Me._EGEFrqxTxt_4)
        Me.BasePicCEDGE.Controls.Add(Me._EGEOutxTxt_4)
        Me.BasePicCEDGE.Controls.Add(Me._EGEAnlxTxt_4)
        Me.BasePicCEDGE.Controls.Add(Me._EGERdtxTxt_3)
        Me.BasePicCEDGE.Controls.Add(Me._EGERfqxTxt_3)
        Me.BasePicCEDGE.Controls.Add(Me._EGERspxTxt_3)
        Me.BasePicCEDGE.Controls.Add(Me._EGERdsxTxt_3)
        Me.BasePicCEDGE.Controls.Add(Me._EGEGkdxTxt_3)
        Me.BasePicCEDGE.Controls.Add(Me._EGEGpsxTxt_3)
        Me.BasePicCEDGE.Controls.Add(Me._EGETimxTxt_3)
        Me.BasePicCEDGE.Controls.Add(Me._EGEDutxTxt_3)
        Me.BasePicCEDGE.Controls.Add(Me._EGEFrqxTxt_3)
        Me.BasePicCEDGE.Controls.Add(Me._EGEOutxTxt_3)
        Me.BasePicCEDGE.Controls.Add(Me._EGEAnlxTxt_3)
        Me.BasePicCEDGE.Controls.Add(Me._EGERdtxTxt_2)
        Me.BasePicCEDGE.Controls.Add(Me._EGERfqxTxt_2)
        Me.BasePicCEDGE.Controls.Add(Me._EGERspxTxt_2)
        Me.BasePicCEDGE.Controls.Add(Me._EGERdsxTxt_2)
        Me.BasePicCEDGE.Controls.Add(Me._EGEGkdxTxt_2)
        Me.BasePicCEDGE.Controls.Add(Me._EGEGpsxTxt_2)
        Me.BasePicCEDGE.Controls.Add(Me._EGETimxTxt_2)
        Me.BasePicCEDGE.Controls.Add(Me._EGEDutxTxt_2)
        Me.BasePicCEDGE.Controls.Add(Me._EGEFrqxTxt_2)
        Me.BasePicCEDGE.Controls.Add(Me._EGEOutxTxt_2)
        Me.BasePicCEDGE.Controls.Add(Me._EGEAnlxTxt_2)
        Me.BasePicCEDGE.Controls.Add(Me._EGERdtxTxt_1)
        Me.BasePicCEDGE.Controls.Add(Me._EGERfqxTxt_1)
        Me.BasePicCEDGE.Controls.Add(Me._EGERspxTxt_1)
        Me.BasePicCEDGE.Controls.Add(Me._EGERdsxTxt_1)
        Me.BasePicCEDGE.Controls.Add(Me._EGEGkdxTxt_1)
        Me.BasePicCEDGE.Controls.Add(Me._EGEGpsxTxt_1)
        Me.BasePicCEDGE.Controls.Add(Me._EGETimxTxt_1)
        Me.BasePicCEDGE.Controls.Add(Me._EGEDutxTxt_1)
        Me.BasePicCEDGE.Controls.Add(Me._EGEFrqxTxt_1)
        Me.BasePicCEDGE.Controls.Add(Me._EGEOutxTxt_1)
        Me.BasePicCEDGE.Controls.Add(Me._EGEAnlxTxt_1)
        Me.BasePicCEDGE.Controls.Add(Me._EGERdtxTxt_0)
        Me.BasePicCEDGE.Controls.Add(Me._EGERfqxTxt_0)
        Me.BasePicCEDGE.Controls.Add(Me._EGERspxTxt_0)
        Me.BasePicCEDGE.Controls.Add(Me._EGERdsxTxt_0)
        Me.BasePicCEDGE.Controls.Add(Me._EGEGkdxTxt_0)
        Me.BasePicCEDGE.Controls.Add(Me._EGEGpsxTxt_0)
        Me.BasePicCEDGE.Controls.Add(Me._EGETimxTxt_0)
        Me.BasePicCEDGE.Controls.Add(Me._EGEDutxTxt_0)
        Me.BasePicCEDGE.Controls.Add(Me._EGEFrqxTxt_0)
        Me.BasePicCEDGE.Controls.Add(Me._EGEOutxTxt_0)
        Me.BasePicCEDGE.Controls.Add(Me._EGEAnlxTxt_0)
        Me.BasePicCEDGE.Controls.Add(Me._EnokLbl_4)
        Me.BasePicCEDGE.Controls.Add(Me._EnokLbl_3)
        Me.BasePicCEDGE.Controls.Add(Me._EnokLbl_2)
        Me.BasePicCEDGE.Controls.Add(Me._EnokLbl_1)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_148)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_147)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_146)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_145)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_144)
        Me.BasePicCEDGE.Controls.Add(Me._Line10_1)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_143)
        Me.BasePicCEDGE.Controls.Add(Me._Line9_0)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_142)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_141)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_140)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_139)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_138)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_137)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_136)
        Me.BasePicCEDGE.Controls.Add(Me._EnokLbl_0)
        Me.BasePicCEDGE.Controls.Add(Me._Label1_135)
        Me.BasePicCEDGE.Cursor = System.Windows.Forms.Cursors.Default
        Me.BasePicCEDGE.Font = New System.Drawing.Font("MS PGothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BasePicCEDGE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BasePicCEDGE.Location = New System.Drawing.Point(8, 43)
        Me.BasePicCEDGE.Name = "BasePicCEDGE"
        Me.BasePicCEDGE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BasePicCEDGE.Size = New System.Drawing.Size(685, 246)
        Me.BasePicCEDGE.TabIndex = 757
        Me.BasePicCEDGE.TabStop = True
        Me._EGERdtxTxt_4.AcceptsReturn = True
        Me._EGERdtxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._EGERdtxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERdtxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGERdtxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERdtxTxt.SetIndex(Me._EGERdtxTxt_4, CType(4, Short))
        Me._EGERdtxTxt_4.Location = New System.Drawing.Point(636, 218)
        Me._EGERdtxTxt_4.MaxLength = 0
        Me._EGERdtxTxt_4.Name = "_EGERdtxTxt_4"
        Me._EGERdtxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERdtxTxt_4.Size = New System.Drawing.Size(29, 20)
        Me._EGERdtxTxt_4.TabIndex = 812
        Me._EGERdtxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGERfqxTxt_4.AcceptsReturn = True
        Me._EGERfqxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._EGERfqxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERfqxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGERfqxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERfqxTxt.SetIndex(Me._EGERfqxTxt_4, CType(4, Short))
        Me._EGERfqxTxt_4.Location = New System.Drawing.Point(571, 218)
        Me._EGERfqxTxt_4.MaxLength = 0
        Me._EGERfqxTxt_4.Name = "_EGERfqxTxt_4"
        Me._EGERfqxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERfqxTxt_4.Size = New System.Drawing.Size(47, 20)
        Me._EGERfqxTxt_4.TabIndex = 811
        Me._EGERfqxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGERspxTxt_4.AcceptsReturn = True
        Me._EGERspxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._EGERspxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERspxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGERspxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERspxTxt.SetIndex(Me._EGERspxTxt_4, CType(4, Short))
        Me._EGERspxTxt_4.Location = New System.Drawing.Point(518, 218)
        Me._EGERspxTxt_4.MaxLength = 0
        Me._EGERspxTxt_4.Name = "_EGERspxTxt_4"
        Me._EGERspxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERspxTxt_4.Size = New System.Drawing.Size(35, 20)
        Me._EGERspxTxt_4.TabIndex = 810
        Me._EGERspxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGERdsxTxt_4.AcceptsReturn = True
        Me._EGERdsxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._EGERdsxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERdsxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGERdsxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERdsxTxt.SetIndex(Me._EGERdsxTxt_4, CType(4, Short))
        Me._EGERdsxTxt_4.Location = New System.Drawing.Point(446, 218)
        Me._EGERdsxTxt_4.MaxLength = 0
        Me._EGERdsxTxt_4.Name = "_EGERdsxTxt_4"
        Me._EGERdsxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERdsxTxt_4.Size = New System.Drawing.Size(49, 20)
        Me._EGERdsxTxt_4.TabIndex = 809
        Me._EGERdsxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGEGkdxTxt_4.AcceptsReturn = True
        Me._EGEGkdxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._EGEGkdxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEGkdxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGEGkdxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEGkdxTxt.SetIndex(Me._EGEGkdxTxt_4, CType(4, Short))
        Me._EGEGkdxTxt_4.Location = New System.Drawing.Point(399, 218)
        Me._EGEGkdxTxt_4.MaxLength = 0
        Me._EGEGkdxTxt_4.Name = "_EGEGkdxTxt_4"
        Me._EGEGkdxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEGkdxTxt_4.Size = New System.Drawing.Size(24, 20)
        Me._EGEGkdxTxt_4.TabIndex = 808
        Me._EGEGkdxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGEGpsxTxt_4.AcceptsReturn = True
        Me._EGEGpsxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._EGEGpsxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEGpsxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGEGpsxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEGpsxTxt.SetIndex(Me._EGEGpsxTxt_4, CType(4, Short))
        Me._EGEGpsxTxt_4.Location = New System.Drawing.Point(328, 218)
        Me._EGEGpsxTxt_4.MaxLength = 0
        Me._EGEGpsxTxt_4.Name = "_EGEGpsxTxt_4"
        Me._EGEGpsxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEGpsxTxt_4.Size = New System.Drawing.Size(49, 20)
        Me._EGEGpsxTxt_4.TabIndex = 807
        Me._EGEGpsxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGETimxTxt_4.AcceptsReturn = True
        Me._EGETimxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._EGETimxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGETimxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGETimxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGETimxTxt.SetIndex(Me._EGETimxTxt_4, CType(4, Short))
        Me._EGETimxTxt_4.Location = New System.Drawing.Point(262, 218)
        Me._EGETimxTxt_4.MaxLength = 0
        Me._EGETimxTxt_4.Name = "_EGETimxTxt_4"
        Me._EGETimxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGETimxTxt_4.Size = New System.Drawing.Size(49, 20)
        Me._EGETimxTxt_4.TabIndex = 806
        Me._EGETimxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGEDutxTxt_4.AcceptsReturn = True
        Me._EGEDutxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._EGEDutxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEDutxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGEDutxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEDutxTxt.SetIndex(Me._EGEDutxTxt_4, CType(4, Short))
        Me._EGEDutxTxt_4.Location = New System.Drawing.Point(220, 218)
        Me._EGEDutxTxt_4.MaxLength = 0
        Me._EGEDutxTxt_4.Name = "_EGEDutxTxt_4"
        Me._EGEDutxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEDutxTxt_4.Size = New System.Drawing.Size(29, 20)
        Me._EGEDutxTxt_4.TabIndex = 805
        Me._EGEDutxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGEFrqxTxt_4.AcceptsReturn = True
        Me._EGEFrqxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._EGEFrqxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEFrqxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGEFrqxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEFrqxTxt.SetIndex(Me._EGEFrqxTxt_4, CType(4, Short))
        Me._EGEFrqxTxt_4.Location = New System.Drawing.Point(160, 218)
        Me._EGEFrqxTxt_4.MaxLength = 0
        Me._EGEFrqxTxt_4.Name = "_EGEFrqxTxt_4"
        Me._EGEFrqxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEFrqxTxt_4.Size = New System.Drawing.Size(48, 20)
        Me._EGEFrqxTxt_4.TabIndex = 804
        Me._EGEFrqxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGEOutxTxt_4.AcceptsReturn = True
        Me._EGEOutxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._EGEOutxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEOutxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGEOutxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEOutxTxt.SetIndex(Me._EGEOutxTxt_4, CType(4, Short))
        Me._EGEOutxTxt_4.Location = New System.Drawing.Point(115, 218)
        Me._EGEOutxTxt_4.MaxLength = 0
        Me._EGEOutxTxt_4.Name = "_EGEOutxTxt_4"
        Me._EGEOutxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEOutxTxt_4.Size = New System.Drawing.Size(35, 20)
        Me._EGEOutxTxt_4.TabIndex = 803
        Me._EGEOutxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGEAnlxTxt_4.AcceptsReturn = True
        Me._EGEAnlxTxt_4.BackColor = System.Drawing.SystemColors.Window
        Me._EGEAnlxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEAnlxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGEAnlxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEAnlxTxt.SetIndex(Me._EGEAnlxTxt_4, CType(4, Short))
        Me._EGEAnlxTxt_4.Location = New System.Drawing.Point(71, 218)
        Me._EGEAnlxTxt_4.MaxLength = 0
        Me._EGEAnlxTxt_4.Name = "_EGEAnlxTxt_4"
        Me._EGEAnlxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEAnlxTxt_4.Size = New System.Drawing.Size(29, 20)
        Me._EGEAnlxTxt_4.TabIndex = 802
        Me._EGEAnlxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGERdtxTxt_3.AcceptsReturn = True
        Me._EGERdtxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._EGERdtxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERdtxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGERdtxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERdtxTxt.SetIndex(Me._EGERdtxTxt_3, CType(3, Short))
        Me._EGERdtxTxt_3.Location = New System.Drawing.Point(636, 186)
        Me._EGERdtxTxt_3.MaxLength = 0
        Me._EGERdtxTxt_3.Name = "_EGERdtxTxt_3"
        Me._EGERdtxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERdtxTxt_3.Size = New System.Drawing.Size(29, 20)
        Me._EGERdtxTxt_3.TabIndex = 801
        Me._EGERdtxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGERfqxTxt_3.AcceptsReturn = True
        Me._EGERfqxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._EGERfqxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERfqxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGERfqxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERfqxTxt.SetIndex(Me._EGERfqxTxt_3, CType(3, Short))
        Me._EGERfqxTxt_3.Location = New System.Drawing.Point(571, 186)
        Me._EGERfqxTxt_3.MaxLength = 0
        Me._EGERfqxTxt_3.Name = "_EGERfqxTxt_3"
        Me._EGERfqxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERfqxTxt_3.Size = New System.Drawing.Size(47, 20)
        Me._EGERfqxTxt_3.TabIndex = 800
        Me._EGERfqxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGERspxTxt_3.AcceptsReturn = True
        Me._EGERspxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._EGERspxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERspxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGERspxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERspxTxt.SetIndex(Me._EGERspxTxt_3, CType(3, Short))
        Me._EGERspxTxt_3.Location = New System.Drawing.Point(518, 186)
        Me._EGERspxTxt_3.MaxLength = 0
        Me._EGERspxTxt_3.Name = "_EGERspxTxt_3"
        Me._EGERspxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERspxTxt_3.Size = New System.Drawing.Size(35, 20)
        Me._EGERspxTxt_3.TabIndex = 799
        Me._EGERspxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGERdsxTxt_3.AcceptsReturn = True
        Me._EGERdsxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._EGERdsxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERdsxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGERdsxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERdsxTxt.SetIndex(Me._EGERdsxTxt_3, CType(3, Short))
        Me._EGERdsxTxt_3.Location = New System.Drawing.Point(446, 186)
        Me._EGERdsxTxt_3.MaxLength = 0
        Me._EGERdsxTxt_3.Name = "_EGERdsxTxt_3"
        Me._EGERdsxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERdsxTxt_3.Size = New System.Drawing.Size(49, 20)
        Me._EGERdsxTxt_3.TabIndex = 798
        Me._EGERdsxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGEGkdxTxt_3.AcceptsReturn = True
        Me._EGEGkdxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._EGEGkdxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEGkdxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGEGkdxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEGkdxTxt.SetIndex(Me._EGEGkdxTxt_3, CType(3, Short))
        Me._EGEGkdxTxt_3.Location = New System.Drawing.Point(399, 186)
        Me._EGEGkdxTxt_3.MaxLength = 0
        Me._EGEGkdxTxt_3.Name = "_EGEGkdxTxt_3"
        Me._EGEGkdxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEGkdxTxt_3.Size = New System.Drawing.Size(24, 20)
        Me._EGEGkdxTxt_3.TabIndex = 797
        Me._EGEGkdxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGEGpsxTxt_3.AcceptsReturn = True
        Me._EGEGpsxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._EGEGpsxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEGpsxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGEGpsxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEGpsxTxt.SetIndex(Me._EGEGpsxTxt_3, CType(3, Short))
        Me._EGEGpsxTxt_3.Location = New System.Drawing.Point(328, 186)
        Me._EGEGpsxTxt_3.MaxLength = 0
        Me._EGEGpsxTxt_3.Name = "_EGEGpsxTxt_3"
        Me._EGEGpsxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEGpsxTxt_3.Size = New System.Drawing.Size(49, 20)
        Me._EGEGpsxTxt_3.TabIndex = 796
        Me._EGEGpsxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGETimxTxt_3.AcceptsReturn = True
        Me._EGETimxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._EGETimxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGETimxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGETimxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGETimxTxt.SetIndex(Me._EGETimxTxt_3, CType(3, Short))
        Me._EGETimxTxt_3.Location = New System.Drawing.Point(262, 186)
        Me._EGETimxTxt_3.MaxLength = 0
        Me._EGETimxTxt_3.Name = "_EGETimxTxt_3"
        Me._EGETimxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGETimxTxt_3.Size = New System.Drawing.Size(49, 20)
        Me._EGETimxTxt_3.TabIndex = 795
        Me._EGETimxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGEDutxTxt_3.AcceptsReturn = True
        Me._EGEDutxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._EGEDutxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEDutxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGEDutxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEDutxTxt.SetIndex(Me._EGEDutxTxt_3, CType(3, Short))
        Me._EGEDutxTxt_3.Location = New System.Drawing.Point(220, 186)
        Me._EGEDutxTxt_3.MaxLength = 0
        Me._EGEDutxTxt_3.Name = "_EGEDutxTxt_3"
        Me._EGEDutxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEDutxTxt_3.Size = New System.Drawing.Size(29, 20)
        Me._EGEDutxTxt_3.TabIndex = 794
        Me._EGEDutxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._EGEFrqxTxt_3.AcceptsReturn = True
        Me._EGEFrqxTxt_3.BackColor = System.Drawing.SystemColors.Window
        Me._EGEFrqxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEFrqxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EGEFrqxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEFrqxTxt.SetIndex(Me._EGEFrqxTxt_3, CType(3, Short))
        Me._EGEFrqxTxt_3.Location = New System.Drawing.Point(160, 186)
        Me._EGEFrqxTxt_3.MaxLength = 0
        Me._EGEFrqxTxt_3.Name = "_EGEFrqxTxt_3"
        Me._EGEFrqxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
#End Region 
End Class
