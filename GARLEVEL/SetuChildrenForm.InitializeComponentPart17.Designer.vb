Partial Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()
		Me._PnokLbl_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PnokLbl_4.Size = New System.Drawing.Size(23, 12)
		Me._PnokLbl_4.TabIndex = 874
		Me._PnokLbl_4.Text = "105"
		Me._PnokLbl_3.AutoSize = True
		Me._PnokLbl_3.BackColor = System.Drawing.SystemColors.Control
		Me._PnokLbl_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._PnokLbl_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PnokLbl.SetIndex(_PnokLbl_3, CType(3, Short))
		Me._PnokLbl_3.Location = New System.Drawing.Point(3, 10)
		Me._PnokLbl_3.Name = "_PnokLbl_3"
		Me._PnokLbl_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PnokLbl_3.Size = New System.Drawing.Size(23, 12)
		Me._PnokLbl_3.TabIndex = 873
		Me._PnokLbl_3.Text = "104"
		Me._CpiasDetailBtn_2.BackColor = System.Drawing.SystemColors.Control
		Me._CpiasDetailBtn_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._CpiasDetailBtn_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CpiasDetailBtn.SetIndex(_CpiasDetailBtn_2, CType(2, Short))
		Me._CpiasDetailBtn_2.Location = New System.Drawing.Point(585, 379)
		Me._CpiasDetailBtn_2.Name = "_CpiasDetailBtn_2"
		Me._CpiasDetailBtn_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CpiasDetailBtn_2.Size = New System.Drawing.Size(41, 19)
		Me._CpiasDetailBtn_2.TabIndex = 733
		Me._CpiasDetailBtn_2.Text = "詳細"
		Me._CpiasDetailBtn_2.UseVisualStyleBackColor = False
		Me.BasePicCPIAS.BackColor = System.Drawing.SystemColors.Control
		Me.BasePicCPIAS.Controls.Add(Me._PASPPicxTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASPltpxTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASFcusxTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASOfstxTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASGsgsxTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASGspsxTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASGskdxTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASPatmxTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASStnmxTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASSttmxTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASDutpxTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASFrqpxTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASDutixTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASFrqixTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASOutxTxt_2)
		Me.BasePicCPIAS.Controls.Add(Me._PASPPicxTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASPltpxTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASFcusxTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASOfstxTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASGsgsxTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASGspsxTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASGskdxTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASPatmxTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASStnmxTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASSttmxTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASDutpxTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASFrqpxTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASDutixTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASFrqixTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASOutxTxt_1)
		Me.BasePicCPIAS.Controls.Add(Me._PASPPicxTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASPltpxTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASFcusxTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASOfstxTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASGsgsxTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASGspsxTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASGskdxTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASPatmxTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASStnmxTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASSttmxTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASDutpxTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASFrqpxTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASDutixTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASFrqixTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._PASOutxTxt_0)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_149)
		Me.BasePicCPIAS.Controls.Add(Me._PnokLbl_2)
		Me.BasePicCPIAS.Controls.Add(Me._PnokLbl_1)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_201)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_200)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_134)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_133)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_132)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_131)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_130)
		Me.BasePicCPIAS.Controls.Add(Me._Line8_3)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_129)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_128)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_127)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_126)
		Me.BasePicCPIAS.Controls.Add(Me._Line7_2)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_125)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_124)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_123)
		Me.BasePicCPIAS.Controls.Add(Me._Line6_1)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_122)
		Me.BasePicCPIAS.Controls.Add(Me._Line5_0)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_121)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_120)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_119)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_118)
		Me.BasePicCPIAS.Controls.Add(Me._PnokLbl_0)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_117)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_116)
		Me.BasePicCPIAS.Controls.Add(Me._Label1_115)
		Me.BasePicCPIAS.Cursor = System.Windows.Forms.Cursors.Default
		Me.BasePicCPIAS.Font = New System.Drawing.Font("MS PGothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.BasePicCPIAS.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BasePicCPIAS.Location = New System.Drawing.Point(4, 68)
		Me.BasePicCPIAS.Name = "BasePicCPIAS"
		Me.BasePicCPIAS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BasePicCPIAS.Size = New System.Drawing.Size(700, 209)
		Me.BasePicCPIAS.TabIndex = 688
		Me.BasePicCPIAS.TabStop = True
		Me._PASPPicxTxt_2.AcceptsReturn = True
		Me._PASPPicxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASPPicxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASPPicxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASPPicxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASPPicxTxt.SetIndex(_PASPPicxTxt_2, CType(2, Short))
		Me._PASPPicxTxt_2.Location = New System.Drawing.Point(655, 182)
		Me._PASPPicxTxt_2.MaxLength = 0
		Me._PASPPicxTxt_2.Name = "_PASPPicxTxt_2"
		Me._PASPPicxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASPPicxTxt_2.Size = New System.Drawing.Size(37, 20)
		Me._PASPPicxTxt_2.TabIndex = 732
		Me._PASPPicxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASPltpxTxt_2.AcceptsReturn = True
		Me._PASPltpxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASPltpxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASPltpxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASPltpxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASPltpxTxt.SetIndex(_PASPltpxTxt_2, CType(2, Short))
		Me._PASPltpxTxt_2.Location = New System.Drawing.Point(621, 182)
		Me._PASPltpxTxt_2.MaxLength = 0
		Me._PASPltpxTxt_2.Name = "_PASPltpxTxt_2"
		Me._PASPltpxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASPltpxTxt_2.Size = New System.Drawing.Size(28, 20)
		Me._PASPltpxTxt_2.TabIndex = 732
		Me._PASPltpxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASFcusxTxt_2.AcceptsReturn = True
		Me._PASFcusxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASFcusxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASFcusxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASFcusxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASFcusxTxt.SetIndex(_PASFcusxTxt_2, CType(2, Short))
		Me._PASFcusxTxt_2.Location = New System.Drawing.Point(571, 182)
		Me._PASFcusxTxt_2.MaxLength = 0
		Me._PASFcusxTxt_2.Name = "_PASFcusxTxt_2"
		Me._PASFcusxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASFcusxTxt_2.Size = New System.Drawing.Size(42, 20)
		Me._PASFcusxTxt_2.TabIndex = 731
		Me._PASFcusxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASOfstxTxt_2.AcceptsReturn = True
		Me._PASOfstxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASOfstxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASOfstxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASOfstxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASOfstxTxt.SetIndex(_PASOfstxTxt_2, CType(2, Short))
		Me._PASOfstxTxt_2.Location = New System.Drawing.Point(521, 182)
		Me._PASOfstxTxt_2.MaxLength = 0
		Me._PASOfstxTxt_2.Name = "_PASOfstxTxt_2"
		Me._PASOfstxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASOfstxTxt_2.Size = New System.Drawing.Size(42, 20)
		Me._PASOfstxTxt_2.TabIndex = 730
		Me._PASOfstxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASGsgsxTxt_2.AcceptsReturn = True
		Me._PASGsgsxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASGsgsxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASGsgsxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASGsgsxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASGsgsxTxt.SetIndex(_PASGsgsxTxt_2, CType(2, Short))
		Me._PASGsgsxTxt_2.Location = New System.Drawing.Point(474, 182)
		Me._PASGsgsxTxt_2.MaxLength = 0
		Me._PASGsgsxTxt_2.Name = "_PASGsgsxTxt_2"
		Me._PASGsgsxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASGsgsxTxt_2.Size = New System.Drawing.Size(42, 20)
		Me._PASGsgsxTxt_2.TabIndex = 729
		Me._PASGsgsxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASGspsxTxt_2.AcceptsReturn = True
		Me._PASGspsxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASGspsxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASGspsxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASGspsxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASGspsxTxt.SetIndex(_PASGspsxTxt_2, CType(2, Short))
		Me._PASGspsxTxt_2.Location = New System.Drawing.Point(411, 182)
		Me._PASGspsxTxt_2.MaxLength = 0
		Me._PASGspsxTxt_2.Name = "_PASGspsxTxt_2"
		Me._PASGspsxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASGspsxTxt_2.Size = New System.Drawing.Size(51, 20)
		Me._PASGspsxTxt_2.TabIndex = 728
		Me._PASGspsxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASGskdxTxt_2.AcceptsReturn = True
		Me._PASGskdxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASGskdxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASGskdxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASGskdxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASGskdxTxt.SetIndex(_PASGskdxTxt_2, CType(2, Short))
		Me._PASGskdxTxt_2.Location = New System.Drawing.Point(387, 182)
		Me._PASGskdxTxt_2.MaxLength = 0
		Me._PASGskdxTxt_2.Name = "_PASGskdxTxt_2"
		Me._PASGskdxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASGskdxTxt_2.Size = New System.Drawing.Size(15, 20)
		Me._PASGskdxTxt_2.TabIndex = 727
		Me._PASGskdxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASPatmxTxt_2.AcceptsReturn = True
		Me._PASPatmxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASPatmxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASPatmxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASPatmxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASPatmxTxt.SetIndex(_PASPatmxTxt_2, CType(2, Short))
		Me._PASPatmxTxt_2.Location = New System.Drawing.Point(318, 182)
		Me._PASPatmxTxt_2.MaxLength = 0
		Me._PASPatmxTxt_2.Name = "_PASPatmxTxt_2"
		Me._PASPatmxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASPatmxTxt_2.Size = New System.Drawing.Size(51, 20)
		Me._PASPatmxTxt_2.TabIndex = 726
		Me._PASPatmxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASStnmxTxt_2.AcceptsReturn = True
		Me._PASStnmxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASStnmxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASStnmxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASStnmxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASStnmxTxt.SetIndex(_PASStnmxTxt_2, CType(2, Short))
		Me._PASStnmxTxt_2.Location = New System.Drawing.Point(288, 182)
		Me._PASStnmxTxt_2.MaxLength = 0
		Me._PASStnmxTxt_2.Name = "_PASStnmxTxt_2"
		Me._PASStnmxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASStnmxTxt_2.Size = New System.Drawing.Size(21, 20)
		Me._PASStnmxTxt_2.TabIndex = 725
		Me._PASStnmxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASSttmxTxt_2.AcceptsReturn = True
		Me._PASSttmxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASSttmxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASSttmxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASSttmxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASSttmxTxt.SetIndex(_PASSttmxTxt_2, CType(2, Short))
		Me._PASSttmxTxt_2.Location = New System.Drawing.Point(240, 182)
		Me._PASSttmxTxt_2.MaxLength = 0
		Me._PASSttmxTxt_2.Name = "_PASSttmxTxt_2"
		Me._PASSttmxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASSttmxTxt_2.Size = New System.Drawing.Size(42, 20)
		Me._PASSttmxTxt_2.TabIndex = 724
		Me._PASSttmxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASDutpxTxt_2.AcceptsReturn = True
		Me._PASDutpxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASDutpxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASDutpxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASDutpxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASDutpxTxt.SetIndex(_PASDutpxTxt_2, CType(2, Short))
		Me._PASDutpxTxt_2.Location = New System.Drawing.Point(203, 182)
		Me._PASDutpxTxt_2.MaxLength = 0
		Me._PASDutpxTxt_2.Name = "_PASDutpxTxt_2"
		Me._PASDutpxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASDutpxTxt_2.Size = New System.Drawing.Size(21, 20)
		Me._PASDutpxTxt_2.TabIndex = 723
		Me._PASDutpxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASFrqpxTxt_2.AcceptsReturn = True
		Me._PASFrqpxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASFrqpxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASFrqpxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASFrqpxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASFrqpxTxt.SetIndex(_PASFrqpxTxt_2, CType(2, Short))
		Me._PASFrqpxTxt_2.Location = New System.Drawing.Point(152, 182)
		Me._PASFrqpxTxt_2.MaxLength = 0
		Me._PASFrqpxTxt_2.Name = "_PASFrqpxTxt_2"
		Me._PASFrqpxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASFrqpxTxt_2.Size = New System.Drawing.Size(46, 20)
		Me._PASFrqpxTxt_2.TabIndex = 722
		Me._PASFrqpxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASDutixTxt_2.AcceptsReturn = True
		Me._PASDutixTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASDutixTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASDutixTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASDutixTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASDutixTxt.SetIndex(_PASDutixTxt_2, CType(2, Short))
		Me._PASDutixTxt_2.Location = New System.Drawing.Point(118, 182)
		Me._PASDutixTxt_2.MaxLength = 0
		Me._PASDutixTxt_2.Name = "_PASDutixTxt_2"
		Me._PASDutixTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASDutixTxt_2.Size = New System.Drawing.Size(28, 20)
		Me._PASDutixTxt_2.TabIndex = 721
		Me._PASDutixTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASFrqixTxt_2.AcceptsReturn = True
		Me._PASFrqixTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASFrqixTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASFrqixTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASFrqixTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASFrqixTxt.SetIndex(_PASFrqixTxt_2, CType(2, Short))
		Me._PASFrqixTxt_2.Location = New System.Drawing.Point(72, 182)
		Me._PASFrqixTxt_2.MaxLength = 0
		Me._PASFrqixTxt_2.Name = "_PASFrqixTxt_2"
		Me._PASFrqixTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASFrqixTxt_2.Size = New System.Drawing.Size(43, 20)
		Me._PASFrqixTxt_2.TabIndex = 720
		Me._PASFrqixTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASOutxTxt_2.AcceptsReturn = True
		Me._PASOutxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PASOutxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASOutxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASOutxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASOutxTxt.SetIndex(_PASOutxTxt_2, CType(2, Short))
		Me._PASOutxTxt_2.Location = New System.Drawing.Point(33, 182)
		Me._PASOutxTxt_2.MaxLength = 0
		Me._PASOutxTxt_2.Name = "_PASOutxTxt_2"
		Me._PASOutxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASOutxTxt_2.Size = New System.Drawing.Size(35, 20)
		Me._PASOutxTxt_2.TabIndex = 719
		Me._PASOutxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASPPicxTxt_1.AcceptsReturn = True
		Me._PASPPicxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASPPicxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASPPicxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASPPicxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASPPicxTxt.SetIndex(_PASPPicxTxt_1, CType(1, Short))
		Me._PASPPicxTxt_1.Location = New System.Drawing.Point(655, 142)
		Me._PASPPicxTxt_1.MaxLength = 0
		Me._PASPPicxTxt_1.Name = "_PASPPicxTxt_1"
		Me._PASPPicxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASPPicxTxt_1.Size = New System.Drawing.Size(37, 20)
		Me._PASPPicxTxt_1.TabIndex = 717
		Me._PASPPicxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASPltpxTxt_1.AcceptsReturn = True
		Me._PASPltpxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASPltpxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASPltpxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASPltpxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASPltpxTxt.SetIndex(_PASPltpxTxt_1, CType(1, Short))
		Me._PASPltpxTxt_1.Location = New System.Drawing.Point(621, 142)
		Me._PASPltpxTxt_1.MaxLength = 0
		Me._PASPltpxTxt_1.Name = "_PASPltpxTxt_1"
		Me._PASPltpxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASPltpxTxt_1.Size = New System.Drawing.Size(28, 20)
		Me._PASPltpxTxt_1.TabIndex = 717
		Me._PASPltpxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASFcusxTxt_1.AcceptsReturn = True
		Me._PASFcusxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASFcusxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASFcusxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASFcusxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASFcusxTxt.SetIndex(_PASFcusxTxt_1, CType(1, Short))
		Me._PASFcusxTxt_1.Location = New System.Drawing.Point(571, 142)
		Me._PASFcusxTxt_1.MaxLength = 0
		Me._PASFcusxTxt_1.Name = "_PASFcusxTxt_1"
		Me._PASFcusxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASFcusxTxt_1.Size = New System.Drawing.Size(42, 20)
		Me._PASFcusxTxt_1.TabIndex = 716
		Me._PASFcusxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASOfstxTxt_1.AcceptsReturn = True
		Me._PASOfstxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASOfstxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASOfstxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASOfstxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASOfstxTxt.SetIndex(_PASOfstxTxt_1, CType(1, Short))
		Me._PASOfstxTxt_1.Location = New System.Drawing.Point(521, 142)
		Me._PASOfstxTxt_1.MaxLength = 0
		Me._PASOfstxTxt_1.Name = "_PASOfstxTxt_1"
		Me._PASOfstxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASOfstxTxt_1.Size = New System.Drawing.Size(42, 20)
		Me._PASOfstxTxt_1.TabIndex = 715
		Me._PASOfstxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASGsgsxTxt_1.AcceptsReturn = True
		Me._PASGsgsxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASGsgsxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASGsgsxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASGsgsxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASGsgsxTxt.SetIndex(_PASGsgsxTxt_1, CType(1, Short))
		Me._PASGsgsxTxt_1.Location = New System.Drawing.Point(474, 142)
		Me._PASGsgsxTxt_1.MaxLength = 0
		Me._PASGsgsxTxt_1.Name = "_PASGsgsxTxt_1"
		Me._PASGsgsxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASGsgsxTxt_1.Size = New System.Drawing.Size(42, 20)
		Me._PASGsgsxTxt_1.TabIndex = 714
		Me._PASGsgsxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASGspsxTxt_1.AcceptsReturn = True
		Me._PASGspsxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASGspsxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASGspsxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASGspsxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASGspsxTxt.SetIndex(_PASGspsxTxt_1, CType(1, Short))
		Me._PASGspsxTxt_1.Location = New System.Drawing.Point(411, 142)
		Me._PASGspsxTxt_1.MaxLength = 0
		Me._PASGspsxTxt_1.Name = "_PASGspsxTxt_1"
		Me._PASGspsxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASGspsxTxt_1.Size = New System.Drawing.Size(51, 20)
		Me._PASGspsxTxt_1.TabIndex = 713
		Me._PASGspsxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASGskdxTxt_1.AcceptsReturn = True
		Me._PASGskdxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASGskdxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASGskdxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASGskdxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASGskdxTxt.SetIndex(_PASGskdxTxt_1, CType(1, Short))
		Me._PASGskdxTxt_1.Location = New System.Drawing.Point(387, 142)
		Me._PASGskdxTxt_1.MaxLength = 0
		Me._PASGskdxTxt_1.Name = "_PASGskdxTxt_1"
		Me._PASGskdxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASGskdxTxt_1.Size = New System.Drawing.Size(15, 20)
		Me._PASGskdxTxt_1.TabIndex = 712
		Me._PASGskdxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASPatmxTxt_1.AcceptsReturn = True
		Me._PASPatmxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASPatmxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASPatmxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASPatmxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASPatmxTxt.SetIndex(_PASPatmxTxt_1, CType(1, Short))
		Me._PASPatmxTxt_1.Location = New System.Drawing.Point(318, 142)
		Me._PASPatmxTxt_1.MaxLength = 0
		Me._PASPatmxTxt_1.Name = "_PASPatmxTxt_1"
		Me._PASPatmxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASPatmxTxt_1.Size = New System.Drawing.Size(51, 20)
		Me._PASPatmxTxt_1.TabIndex = 711
		Me._PASPatmxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASStnmxTxt_1.AcceptsReturn = True
		Me._PASStnmxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASStnmxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASStnmxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASStnmxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASStnmxTxt.SetIndex(_PASStnmxTxt_1, CType(1, Short))
		Me._PASStnmxTxt_1.Location = New System.Drawing.Point(288, 142)
		Me._PASStnmxTxt_1.MaxLength = 0
		Me._PASStnmxTxt_1.Name = "_PASStnmxTxt_1"
		Me._PASStnmxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASStnmxTxt_1.Size = New System.Drawing.Size(21, 20)
		Me._PASStnmxTxt_1.TabIndex = 710
		Me._PASStnmxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASSttmxTxt_1.AcceptsReturn = True
		Me._PASSttmxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASSttmxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASSttmxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASSttmxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASSttmxTxt.SetIndex(_PASSttmxTxt_1, CType(1, Short))
		Me._PASSttmxTxt_1.Location = New System.Drawing.Point(240, 142)
		Me._PASSttmxTxt_1.MaxLength = 0
		Me._PASSttmxTxt_1.Name = "_PASSttmxTxt_1"
		Me._PASSttmxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASSttmxTxt_1.Size = New System.Drawing.Size(42, 20)
		Me._PASSttmxTxt_1.TabIndex = 709
		Me._PASSttmxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASDutpxTxt_1.AcceptsReturn = True
		Me._PASDutpxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASDutpxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASDutpxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASDutpxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASDutpxTxt.SetIndex(_PASDutpxTxt_1, CType(1, Short))
		Me._PASDutpxTxt_1.Location = New System.Drawing.Point(203, 142)
		Me._PASDutpxTxt_1.MaxLength = 0
		Me._PASDutpxTxt_1.Name = "_PASDutpxTxt_1"
		Me._PASDutpxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASDutpxTxt_1.Size = New System.Drawing.Size(21, 20)
		Me._PASDutpxTxt_1.TabIndex = 708
		Me._PASDutpxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASFrqpxTxt_1.AcceptsReturn = True
		Me._PASFrqpxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASFrqpxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASFrqpxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASFrqpxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASFrqpxTxt.SetIndex(_PASFrqpxTxt_1, CType(1, Short))
		Me._PASFrqpxTxt_1.Location = New System.Drawing.Point(152, 142)
		Me._PASFrqpxTxt_1.MaxLength = 0
		Me._PASFrqpxTxt_1.Name = "_PASFrqpxTxt_1"
		Me._PASFrqpxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASFrqpxTxt_1.Size = New System.Drawing.Size(46, 20)
		Me._PASFrqpxTxt_1.TabIndex = 707
		Me._PASFrqpxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASDutixTxt_1.AcceptsReturn = True
		Me._PASDutixTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASDutixTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASDutixTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASDutixTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASDutixTxt.SetIndex(_PASDutixTxt_1, CType(1, Short))
		Me._PASDutixTxt_1.Location = New System.Drawing.Point(118, 142)
		Me._PASDutixTxt_1.MaxLength = 0
		Me._PASDutixTxt_1.Name = "_PASDutixTxt_1"
		Me._PASDutixTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASDutixTxt_1.Size = New System.Drawing.Size(28, 20)
		Me._PASDutixTxt_1.TabIndex = 706
		Me._PASDutixTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASFrqixTxt_1.AcceptsReturn = True
		Me._PASFrqixTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASFrqixTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASFrqixTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASFrqixTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASFrqixTxt.SetIndex(_PASFrqixTxt_1, CType(1, Short))
		Me._PASFrqixTxt_1.Location = New System.Drawing.Point(72, 142)
		Me._PASFrqixTxt_1.MaxLength = 0
		Me._PASFrqixTxt_1.Name = "_PASFrqixTxt_1"
		Me._PASFrqixTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASFrqixTxt_1.Size = New System.Drawing.Size(43, 20)
		Me._PASFrqixTxt_1.TabIndex = 705
		Me._PASFrqixTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASOutxTxt_1.AcceptsReturn = True
		Me._PASOutxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PASOutxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASOutxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASOutxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASOutxTxt.SetIndex(_PASOutxTxt_1, CType(1, Short))
		Me._PASOutxTxt_1.Location = New System.Drawing.Point(33, 142)
		Me._PASOutxTxt_1.MaxLength = 0
		Me._PASOutxTxt_1.Name = "_PASOutxTxt_1"
		Me._PASOutxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASOutxTxt_1.Size = New System.Drawing.Size(35, 20)
		Me._PASOutxTxt_1.TabIndex = 704
		Me._PASOutxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASPPicxTxt_0.AcceptsReturn = True
		Me._PASPPicxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASPPicxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASPPicxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASPPicxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASPPicxTxt.SetIndex(_PASPPicxTxt_0, CType(0, Short))
		Me._PASPPicxTxt_0.Location = New System.Drawing.Point(654, 105)
		Me._PASPPicxTxt_0.MaxLength = 0
		Me._PASPPicxTxt_0.Name = "_PASPPicxTxt_0"
		Me._PASPPicxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASPPicxTxt_0.Size = New System.Drawing.Size(37, 20)
		Me._PASPPicxTxt_0.TabIndex = 702
		Me._PASPPicxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASPltpxTxt_0.AcceptsReturn = True
		Me._PASPltpxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASPltpxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASPltpxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASPltpxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASPltpxTxt.SetIndex(_PASPltpxTxt_0, CType(0, Short))
		Me._PASPltpxTxt_0.Location = New System.Drawing.Point(620, 105)
		Me._PASPltpxTxt_0.MaxLength = 0
		Me._PASPltpxTxt_0.Name = "_PASPltpxTxt_0"
		Me._PASPltpxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASPltpxTxt_0.Size = New System.Drawing.Size(28, 20)
		Me._PASPltpxTxt_0.TabIndex = 702
		Me._PASPltpxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASFcusxTxt_0.AcceptsReturn = True
		Me._PASFcusxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASFcusxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASFcusxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASFcusxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASFcusxTxt.SetIndex(_PASFcusxTxt_0, CType(0, Short))
		Me._PASFcusxTxt_0.Location = New System.Drawing.Point(571, 105)
		Me._PASFcusxTxt_0.MaxLength = 0
		Me._PASFcusxTxt_0.Name = "_PASFcusxTxt_0"
		Me._PASFcusxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASFcusxTxt_0.Size = New System.Drawing.Size(42, 20)
		Me._PASFcusxTxt_0.TabIndex = 701
		Me._PASFcusxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASOfstxTxt_0.AcceptsReturn = True
		Me._PASOfstxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASOfstxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASOfstxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASOfstxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASOfstxTxt.SetIndex(_PASOfstxTxt_0, CType(0, Short))
		Me._PASOfstxTxt_0.Location = New System.Drawing.Point(521, 105)
		Me._PASOfstxTxt_0.MaxLength = 0
		Me._PASOfstxTxt_0.Name = "_PASOfstxTxt_0"
		Me._PASOfstxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASOfstxTxt_0.Size = New System.Drawing.Size(42, 20)
		Me._PASOfstxTxt_0.TabIndex = 700
		Me._PASOfstxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASGsgsxTxt_0.AcceptsReturn = True
		Me._PASGsgsxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASGsgsxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASGsgsxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASGsgsxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASGsgsxTxt.SetIndex(_PASGsgsxTxt_0, CType(0, Short))
		Me._PASGsgsxTxt_0.Location = New System.Drawing.Point(474, 105)
		Me._PASGsgsxTxt_0.MaxLength = 0
		Me._PASGsgsxTxt_0.Name = "_PASGsgsxTxt_0"
		Me._PASGsgsxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASGsgsxTxt_0.Size = New System.Drawing.Size(42, 20)
		Me._PASGsgsxTxt_0.TabIndex = 699
		Me._PASGsgsxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASGspsxTxt_0.AcceptsReturn = True
		Me._PASGspsxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASGspsxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASGspsxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASGspsxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASGspsxTxt.SetIndex(_PASGspsxTxt_0, CType(0, Short))
		Me._PASGspsxTxt_0.Location = New System.Drawing.Point(411, 105)
		Me._PASGspsxTxt_0.MaxLength = 0
		Me._PASGspsxTxt_0.Name = "_PASGspsxTxt_0"
		Me._PASGspsxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASGspsxTxt_0.Size = New System.Drawing.Size(51, 20)
		Me._PASGspsxTxt_0.TabIndex = 698
		Me._PASGspsxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASGskdxTxt_0.AcceptsReturn = True
		Me._PASGskdxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASGskdxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASGskdxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASGskdxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASGskdxTxt.SetIndex(_PASGskdxTxt_0, CType(0, Short))
		Me._PASGskdxTxt_0.Location = New System.Drawing.Point(387, 105)
		Me._PASGskdxTxt_0.MaxLength = 0
		Me._PASGskdxTxt_0.Name = "_PASGskdxTxt_0"
		Me._PASGskdxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASGskdxTxt_0.Size = New System.Drawing.Size(15, 20)
		Me._PASGskdxTxt_0.TabIndex = 697
		Me._PASGskdxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASPatmxTxt_0.AcceptsReturn = True
		Me._PASPatmxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASPatmxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASPatmxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASPatmxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASPatmxTxt.SetIndex(_PASPatmxTxt_0, CType(0, Short))
		Me._PASPatmxTxt_0.Location = New System.Drawing.Point(320, 105)
		Me._PASPatmxTxt_0.MaxLength = 0
		Me._PASPatmxTxt_0.Name = "_PASPatmxTxt_0"
		Me._PASPatmxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASPatmxTxt_0.Size = New System.Drawing.Size(51, 20)
		Me._PASPatmxTxt_0.TabIndex = 696
		Me._PASPatmxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASStnmxTxt_0.AcceptsReturn = True
		Me._PASStnmxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASStnmxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASStnmxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASStnmxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASStnmxTxt.SetIndex(_PASStnmxTxt_0, CType(0, Short))
		Me._PASStnmxTxt_0.Location = New System.Drawing.Point(288, 105)
		Me._PASStnmxTxt_0.MaxLength = 0
		Me._PASStnmxTxt_0.Name = "_PASStnmxTxt_0"
		Me._PASStnmxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASStnmxTxt_0.Size = New System.Drawing.Size(21, 20)
		Me._PASStnmxTxt_0.TabIndex = 695
		Me._PASStnmxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASSttmxTxt_0.AcceptsReturn = True
		Me._PASSttmxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASSttmxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASSttmxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASSttmxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASSttmxTxt.SetIndex(_PASSttmxTxt_0, CType(0, Short))
		Me._PASSttmxTxt_0.Location = New System.Drawing.Point(240, 105)
		Me._PASSttmxTxt_0.MaxLength = 0
		Me._PASSttmxTxt_0.Name = "_PASSttmxTxt_0"
		Me._PASSttmxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASSttmxTxt_0.Size = New System.Drawing.Size(42, 20)
		Me._PASSttmxTxt_0.TabIndex = 694
		Me._PASSttmxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASDutpxTxt_0.AcceptsReturn = True
		Me._PASDutpxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASDutpxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASDutpxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASDutpxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASDutpxTxt.SetIndex(_PASDutpxTxt_0, CType(0, Short))
		Me._PASDutpxTxt_0.Location = New System.Drawing.Point(204, 105)
		Me._PASDutpxTxt_0.MaxLength = 0
		Me._PASDutpxTxt_0.Name = "_PASDutpxTxt_0"
		Me._PASDutpxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASDutpxTxt_0.Size = New System.Drawing.Size(21, 20)
		Me._PASDutpxTxt_0.TabIndex = 693
		Me._PASDutpxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASFrqpxTxt_0.AcceptsReturn = True
		Me._PASFrqpxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASFrqpxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASFrqpxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASFrqpxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASFrqpxTxt.SetIndex(_PASFrqpxTxt_0, CType(0, Short))
		Me._PASFrqpxTxt_0.Location = New System.Drawing.Point(152, 105)
		Me._PASFrqpxTxt_0.MaxLength = 0
		Me._PASFrqpxTxt_0.Name = "_PASFrqpxTxt_0"
		Me._PASFrqpxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASFrqpxTxt_0.Size = New System.Drawing.Size(46, 20)
		Me._PASFrqpxTxt_0.TabIndex = 692
		Me._PASFrqpxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASDutixTxt_0.AcceptsReturn = True
		Me._PASDutixTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASDutixTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASDutixTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._PASDutixTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PASDutixTxt.SetIndex(_PASDutixTxt_0, CType(0, Short))
		Me._PASDutixTxt_0.Location = New System.Drawing.Point(118, 105)
		Me._PASDutixTxt_0.MaxLength = 0
		Me._PASDutixTxt_0.Name = "_PASDutixTxt_0"
		Me._PASDutixTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PASDutixTxt_0.Size = New System.Drawing.Size(28, 20)
		Me._PASDutixTxt_0.TabIndex = 691
		Me._PASDutixTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._PASFrqixTxt_0.AcceptsReturn = True
		Me._PASFrqixTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PASFrqixTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PASFrqixTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
	End Sub
#End Region 
End Class
