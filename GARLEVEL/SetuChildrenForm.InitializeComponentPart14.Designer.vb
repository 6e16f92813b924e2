Partial Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
		Me._Label1_77.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_77.Size = New System.Drawing.Size(23, 12)
		Me._Label1_77.TabIndex = 638
		Me._Label1_77.Text = "速度"
		Me._Label1_77.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_73.AutoSize = True
		Me._Label1_73.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_73.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_73.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_73, CType(73, Short))
		Me._Label1_73.Location = New System.Drawing.Point(4, 40)
		Me._Label1_73.Name = "_Label1_73"
		Me._Label1_73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_73.Size = New System.Drawing.Size(28, 12)
		Me._Label1_73.TabIndex = 637
		Me._Label1_73.Text = "?イプ"
		Me._Label1_73.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.BasePicCPROC1.BackColor = System.Drawing.SystemColors.Control
		Me.BasePicCPROC1.Controls.Add(Me._K1PtpxTxt_1)
		Me.BasePicCPROC1.Controls.Add(Me._K1BmaxTxt_1)
		Me.BasePicCPROC1.Controls.Add(Me._K1GstxTxt_1)
		Me.BasePicCPROC1.Controls.Add(Me._K1GkdxTxt_1)
		Me.BasePicCPROC1.Controls.Add(Me._K1DutxTxt_1)
		Me.BasePicCPROC1.Controls.Add(Me._K1FrqxTxt_1)
		Me.BasePicCPROC1.Controls.Add(Me._K1OutxTxt_1)
		Me.BasePicCPROC1.Controls.Add(Me._K1SpdxTxt_1)
		Me.BasePicCPROC1.Controls.Add(Me._K1PtpxTxt_0)
		Me.BasePicCPROC1.Controls.Add(Me._K1PtmxTxt_0)
		Me.BasePicCPROC1.Controls.Add(Me._K1GstxTxt_0)
		Me.BasePicCPROC1.Controls.Add(Me._K1GkdxTxt_0)
		Me.BasePicCPROC1.Controls.Add(Me._K1DutxTxt_0)
		Me.BasePicCPROC1.Controls.Add(Me._K1FrqxTxt_0)
		Me.BasePicCPROC1.Controls.Add(Me._K1OutxTxt_0)
		Me.BasePicCPROC1.Controls.Add(Me._K1PtpxTxt_10)
		Me.BasePicCPROC1.Controls.Add(Me._K1BmaxTxt_10)
		Me.BasePicCPROC1.Controls.Add(Me._K1GstxTxt_10)
		Me.BasePicCPROC1.Controls.Add(Me._K1GkdxTxt_10)
		Me.BasePicCPROC1.Controls.Add(Me._K1DutxTxt_10)
		Me.BasePicCPROC1.Controls.Add(Me._K1FrqxTxt_10)
		Me.BasePicCPROC1.Controls.Add(Me._K1OutxTxt_10)
		Me.BasePicCPROC1.Controls.Add(Me._K1SpdxTxt_10)
		Me.BasePicCPROC1.Controls.Add(Me._K1PtpxTxt_9)
		Me.BasePicCPROC1.Controls.Add(Me._K1BmaxTxt_9)
		Me.BasePicCPROC1.Controls.Add(Me._K1GstxTxt_9)
		Me.BasePicCPROC1.Controls.Add(Me._K1GkdxTxt_9)
		Me.BasePicCPROC1.Controls.Add(Me._K1DutxTxt_9)
		Me.BasePicCPROC1.Controls.Add(Me._K1FrqxTxt_9)
		Me.BasePicCPROC1.Controls.Add(Me._K1OutxTxt_9)
		Me.BasePicCPROC1.Controls.Add(Me._K1SpdxTxt_9)
		Me.BasePicCPROC1.Controls.Add(Me._K1PtpxTxt_8)
		Me.BasePicCPROC1.Controls.Add(Me._K1BmaxTxt_8)
		Me.BasePicCPROC1.Controls.Add(Me._K1GstxTxt_8)
		Me.BasePicCPROC1.Controls.Add(Me._K1GkdxTxt_8)
		Me.BasePicCPROC1.Controls.Add(Me._K1DutxTxt_8)
		Me.BasePicCPROC1.Controls.Add(Me._K1FrqxTxt_8)
		Me.BasePicCPROC1.Controls.Add(Me._K1OutxTxt_8)
		Me.BasePicCPROC1.Controls.Add(Me._K1SpdxTxt_8)
		Me.BasePicCPROC1.Controls.Add(Me._K1PtpxTxt_7)
		Me.BasePicCPROC1.Controls.Add(Me._K1BmaxTxt_7)
		Me.BasePicCPROC1.Controls.Add(Me._K1GstxTxt_7)
		Me.BasePicCPROC1.Controls.Add(Me._K1GkdxTxt_7)
		Me.BasePicCPROC1.Controls.Add(Me._K1DutxTxt_7)
		Me.BasePicCPROC1.Controls.Add(Me._K1FrqxTxt_7)
		Me.BasePicCPROC1.Controls.Add(Me._K1OutxTxt_7)
		Me.BasePicCPROC1.Controls.Add(Me._K1SpdxTxt_7)
		Me.BasePicCPROC1.Controls.Add(Me._K1PtpxTxt_6)
		Me.BasePicCPROC1.Controls.Add(Me._K1BmaxTxt_6)
		Me.BasePicCPROC1.Controls.Add(Me._K1GstxTxt_6)
		Me.BasePicCPROC1.Controls.Add(Me._K1GkdxTxt_6)
		Me.BasePicCPROC1.Controls.Add(Me._K1DutxTxt_6)
		Me.BasePicCPROC1.Controls.Add(Me._K1FrqxTxt_6)
		Me.BasePicCPROC1.Controls.Add(Me._K1OutxTxt_6)
		Me.BasePicCPROC1.Controls.Add(Me._K1SpdxTxt_6)
		Me.BasePicCPROC1.Controls.Add(Me._K1PtpxTxt_5)
		Me.BasePicCPROC1.Controls.Add(Me._K1BmaxTxt_5)
		Me.BasePicCPROC1.Controls.Add(Me._K1GstxTxt_5)
		Me.BasePicCPROC1.Controls.Add(Me._K1GkdxTxt_5)
		Me.BasePicCPROC1.Controls.Add(Me._K1DutxTxt_5)
		Me.BasePicCPROC1.Controls.Add(Me._K1FrqxTxt_5)
		Me.BasePicCPROC1.Controls.Add(Me._K1OutxTxt_5)
		Me.BasePicCPROC1.Controls.Add(Me._K1SpdxTxt_5)
		Me.BasePicCPROC1.Controls.Add(Me._K1PtpxTxt_4)
		Me.BasePicCPROC1.Controls.Add(Me._K1BmaxTxt_4)
		Me.BasePicCPROC1.Controls.Add(Me._K1GstxTxt_4)
		Me.BasePicCPROC1.Controls.Add(Me._K1GkdxTxt_4)
		Me.BasePicCPROC1.Controls.Add(Me._K1DutxTxt_4)
		Me.BasePicCPROC1.Controls.Add(Me._K1FrqxTxt_4)
		Me.BasePicCPROC1.Controls.Add(Me._K1OutxTxt_4)
		Me.BasePicCPROC1.Controls.Add(Me._K1SpdxTxt_4)
		Me.BasePicCPROC1.Controls.Add(Me._K1PtpxTxt_3)
		Me.BasePicCPROC1.Controls.Add(Me._K1BmaxTxt_3)
		Me.BasePicCPROC1.Controls.Add(Me._K1GstxTxt_3)
		Me.BasePicCPROC1.Controls.Add(Me._K1GkdxTxt_3)
		Me.BasePicCPROC1.Controls.Add(Me._K1DutxTxt_3)
		Me.BasePicCPROC1.Controls.Add(Me._K1FrqxTxt_3)
		Me.BasePicCPROC1.Controls.Add(Me._K1OutxTxt_3)
		Me.BasePicCPROC1.Controls.Add(Me._K1SpdxTxt_3)
		Me.BasePicCPROC1.Controls.Add(Me._K1PtpxTxt_2)
		Me.BasePicCPROC1.Controls.Add(Me._K1BmaxTxt_2)
		Me.BasePicCPROC1.Controls.Add(Me._K1GstxTxt_2)
		Me.BasePicCPROC1.Controls.Add(Me._K1GkdxTxt_2)
		Me.BasePicCPROC1.Controls.Add(Me._K1DutxTxt_2)
		Me.BasePicCPROC1.Controls.Add(Me._K1FrqxTxt_2)
		Me.BasePicCPROC1.Controls.Add(Me._K1OutxTxt_2)
		Me.BasePicCPROC1.Controls.Add(Me._K1SpdxTxt_2)
		Me.BasePicCPROC1.Controls.Add(Me._TypkLbl_20)
		Me.BasePicCPROC1.Controls.Add(Me._TypkLbl_19)
		Me.BasePicCPROC1.Controls.Add(Me._TypkLbl_18)
		Me.BasePicCPROC1.Controls.Add(Me._TypkLbl_17)
		Me.BasePicCPROC1.Controls.Add(Me._TypkLbl_16)
		Me.BasePicCPROC1.Controls.Add(Me._TypkLbl_15)
		Me.BasePicCPROC1.Controls.Add(Me._TypkLbl_14)
		Me.BasePicCPROC1.Controls.Add(Me._TypkLbl_13)
		Me.BasePicCPROC1.Controls.Add(Me._TypkLbl_12)
		Me.BasePicCPROC1.Controls.Add(Me._TypkLbl_11)
		Me.BasePicCPROC1.Controls.Add(Me._Label1_71)
		Me.BasePicCPROC1.Controls.Add(Me._Label1_69)
		Me.BasePicCPROC1.Controls.Add(Me._Label1_60)
		Me.BasePicCPROC1.Controls.Add(Me._Label1_58)
		Me.BasePicCPROC1.Controls.Add(Me._TypkLbl_0)
		Me.BasePicCPROC1.Controls.Add(Me._Label1_56)
		Me.BasePicCPROC1.Controls.Add(Me.Line2)
		Me.BasePicCPROC1.Controls.Add(Me._Label1_47)
		Me.BasePicCPROC1.Controls.Add(Me._Label1_45)
		Me.BasePicCPROC1.Controls.Add(Me._Label1_43)
		Me.BasePicCPROC1.Controls.Add(Me._Label1_41)
		Me.BasePicCPROC1.Controls.Add(Me._Label1_34)
		Me.BasePicCPROC1.Controls.Add(Me._Label1_32)
		Me.BasePicCPROC1.Controls.Add(Me._Label1_30)
		Me.BasePicCPROC1.Controls.Add(Me._Label1_54)
		Me.BasePicCPROC1.Cursor = System.Windows.Forms.Cursors.Default
		Me.BasePicCPROC1.Font = New System.Drawing.Font("MS PGothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.BasePicCPROC1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BasePicCPROC1.Location = New System.Drawing.Point(3, 0)
		Me.BasePicCPROC1.Name = "BasePicCPROC1"
		Me.BasePicCPROC1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BasePicCPROC1.Size = New System.Drawing.Size(610, 423)
		Me.BasePicCPROC1.TabIndex = 448
		Me.BasePicCPROC1.TabStop = True
		Me._K1PtpxTxt_1.AcceptsReturn = True
		Me._K1PtpxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._K1PtpxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1PtpxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1PtpxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1PtpxTxt.SetIndex(_K1PtpxTxt_1, CType(1, Short))
		Me._K1PtpxTxt_1.Location = New System.Drawing.Point(511, 384)
		Me._K1PtpxTxt_1.MaxLength = 0
		Me._K1PtpxTxt_1.Name = "_K1PtpxTxt_1"
		Me._K1PtpxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1PtpxTxt_1.Size = New System.Drawing.Size(35, 20)
		Me._K1PtpxTxt_1.TabIndex = 535
		Me._K1PtpxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1BmaxTxt_1.AcceptsReturn = True
		Me._K1BmaxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._K1BmaxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1BmaxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1BmaxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1BmaxTxt.SetIndex(_K1BmaxTxt_1, CType(1, Short))
		Me._K1BmaxTxt_1.Location = New System.Drawing.Point(381, 384)
		Me._K1BmaxTxt_1.MaxLength = 0
		Me._K1BmaxTxt_1.Name = "_K1BmaxTxt_1"
		Me._K1BmaxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1BmaxTxt_1.Size = New System.Drawing.Size(50, 20)
		Me._K1BmaxTxt_1.TabIndex = 534
		Me._K1BmaxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1GstxTxt_1.AcceptsReturn = True
		Me._K1GstxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._K1GstxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GstxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GstxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GstxTxt.SetIndex(_K1GstxTxt_1, CType(1, Short))
		Me._K1GstxTxt_1.Location = New System.Drawing.Point(331, 384)
		Me._K1GstxTxt_1.MaxLength = 0
		Me._K1GstxTxt_1.Name = "_K1GstxTxt_1"
		Me._K1GstxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GstxTxt_1.Size = New System.Drawing.Size(42, 20)
		Me._K1GstxTxt_1.TabIndex = 533
		Me._K1GstxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1GkdxTxt_1.AcceptsReturn = True
		Me._K1GkdxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._K1GkdxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GkdxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GkdxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GkdxTxt.SetIndex(_K1GkdxTxt_1, CType(1, Short))
		Me._K1GkdxTxt_1.Location = New System.Drawing.Point(284, 384)
		Me._K1GkdxTxt_1.MaxLength = 0
		Me._K1GkdxTxt_1.Name = "_K1GkdxTxt_1"
		Me._K1GkdxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GkdxTxt_1.Size = New System.Drawing.Size(35, 20)
		Me._K1GkdxTxt_1.TabIndex = 532
		Me._K1GkdxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1DutxTxt_1.AcceptsReturn = True
		Me._K1DutxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._K1DutxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1DutxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1DutxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1DutxTxt.SetIndex(_K1DutxTxt_1, CType(1, Short))
		Me._K1DutxTxt_1.Location = New System.Drawing.Point(228, 384)
		Me._K1DutxTxt_1.MaxLength = 0
		Me._K1DutxTxt_1.Name = "_K1DutxTxt_1"
		Me._K1DutxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1DutxTxt_1.Size = New System.Drawing.Size(29, 20)
		Me._K1DutxTxt_1.TabIndex = 531
		Me._K1DutxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1FrqxTxt_1.AcceptsReturn = True
		Me._K1FrqxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._K1FrqxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1FrqxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1FrqxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1FrqxTxt.SetIndex(_K1FrqxTxt_1, CType(1, Short))
		Me._K1FrqxTxt_1.Location = New System.Drawing.Point(172, 384)
		Me._K1FrqxTxt_1.MaxLength = 0
		Me._K1FrqxTxt_1.Name = "_K1FrqxTxt_1"
		Me._K1FrqxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1FrqxTxt_1.Size = New System.Drawing.Size(35, 20)
		Me._K1FrqxTxt_1.TabIndex = 530
		Me._K1FrqxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1OutxTxt_1.AcceptsReturn = True
		Me._K1OutxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._K1OutxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1OutxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1OutxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1OutxTxt.SetIndex(_K1OutxTxt_1, CType(1, Short))
		Me._K1OutxTxt_1.Location = New System.Drawing.Point(116, 384)
		Me._K1OutxTxt_1.MaxLength = 0
		Me._K1OutxTxt_1.Name = "_K1OutxTxt_1"
		Me._K1OutxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1OutxTxt_1.Size = New System.Drawing.Size(35, 20)
		Me._K1OutxTxt_1.TabIndex = 529
		Me._K1OutxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1SpdxTxt_1.AcceptsReturn = True
		Me._K1SpdxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._K1SpdxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1SpdxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1SpdxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1SpdxTxt.SetIndex(_K1SpdxTxt_1, CType(1, Short))
		Me._K1SpdxTxt_1.Location = New System.Drawing.Point(52, 384)
		Me._K1SpdxTxt_1.MaxLength = 0
		Me._K1SpdxTxt_1.Name = "_K1SpdxTxt_1"
		Me._K1SpdxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1SpdxTxt_1.Size = New System.Drawing.Size(42, 20)
		Me._K1SpdxTxt_1.TabIndex = 528
		Me._K1SpdxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1PtpxTxt_0.AcceptsReturn = True
		Me._K1PtpxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._K1PtpxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1PtpxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1PtpxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1PtpxTxt.SetIndex(_K1PtpxTxt_0, CType(0, Short))
		Me._K1PtpxTxt_0.Location = New System.Drawing.Point(511, 352)
		Me._K1PtpxTxt_0.MaxLength = 0
		Me._K1PtpxTxt_0.Name = "_K1PtpxTxt_0"
		Me._K1PtpxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1PtpxTxt_0.Size = New System.Drawing.Size(35, 20)
		Me._K1PtpxTxt_0.TabIndex = 527
		Me._K1PtpxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1PtmxTxt_0.AcceptsReturn = True
		Me._K1PtmxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._K1PtmxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1PtmxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1PtmxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1PtmxTxt.SetIndex(_K1PtmxTxt_0, CType(0, Short))
		Me._K1PtmxTxt_0.Location = New System.Drawing.Point(446, 352)
		Me._K1PtmxTxt_0.MaxLength = 0
		Me._K1PtmxTxt_0.Name = "_K1PtmxTxt_0"
		Me._K1PtmxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1PtmxTxt_0.Size = New System.Drawing.Size(50, 20)
		Me._K1PtmxTxt_0.TabIndex = 526
		Me._K1PtmxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1GstxTxt_0.AcceptsReturn = True
		Me._K1GstxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._K1GstxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GstxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GstxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GstxTxt.SetIndex(_K1GstxTxt_0, CType(0, Short))
		Me._K1GstxTxt_0.Location = New System.Drawing.Point(332, 352)
		Me._K1GstxTxt_0.MaxLength = 0
		Me._K1GstxTxt_0.Name = "_K1GstxTxt_0"
		Me._K1GstxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GstxTxt_0.Size = New System.Drawing.Size(42, 20)
		Me._K1GstxTxt_0.TabIndex = 525
		Me._K1GstxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1GkdxTxt_0.AcceptsReturn = True
		Me._K1GkdxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._K1GkdxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GkdxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GkdxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GkdxTxt.SetIndex(_K1GkdxTxt_0, CType(0, Short))
		Me._K1GkdxTxt_0.Location = New System.Drawing.Point(284, 352)
		Me._K1GkdxTxt_0.MaxLength = 0
		Me._K1GkdxTxt_0.Name = "_K1GkdxTxt_0"
		Me._K1GkdxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GkdxTxt_0.Size = New System.Drawing.Size(35, 20)
		Me._K1GkdxTxt_0.TabIndex = 524
		Me._K1GkdxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1DutxTxt_0.AcceptsReturn = True
		Me._K1DutxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._K1DutxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1DutxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1DutxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1DutxTxt.SetIndex(_K1DutxTxt_0, CType(0, Short))
		Me._K1DutxTxt_0.Location = New System.Drawing.Point(228, 352)
		Me._K1DutxTxt_0.MaxLength = 0
		Me._K1DutxTxt_0.Name = "_K1DutxTxt_0"
		Me._K1DutxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1DutxTxt_0.Size = New System.Drawing.Size(29, 20)
		Me._K1DutxTxt_0.TabIndex = 523
		Me._K1DutxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1FrqxTxt_0.AcceptsReturn = True
		Me._K1FrqxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._K1FrqxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1FrqxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1FrqxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1FrqxTxt.SetIndex(_K1FrqxTxt_0, CType(0, Short))
		Me._K1FrqxTxt_0.Location = New System.Drawing.Point(172, 352)
		Me._K1FrqxTxt_0.MaxLength = 0
		Me._K1FrqxTxt_0.Name = "_K1FrqxTxt_0"
		Me._K1FrqxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1FrqxTxt_0.Size = New System.Drawing.Size(35, 20)
		Me._K1FrqxTxt_0.TabIndex = 522
		Me._K1FrqxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1OutxTxt_0.AcceptsReturn = True
		Me._K1OutxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._K1OutxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1OutxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1OutxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1OutxTxt.SetIndex(_K1OutxTxt_0, CType(0, Short))
		Me._K1OutxTxt_0.Location = New System.Drawing.Point(116, 352)
		Me._K1OutxTxt_0.MaxLength = 0
		Me._K1OutxTxt_0.Name = "_K1OutxTxt_0"
		Me._K1OutxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1OutxTxt_0.Size = New System.Drawing.Size(35, 20)
		Me._K1OutxTxt_0.TabIndex = 521
		Me._K1OutxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1PtpxTxt_10.AcceptsReturn = True
		Me._K1PtpxTxt_10.BackColor = System.Drawing.SystemColors.Window
		Me._K1PtpxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1PtpxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1PtpxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1PtpxTxt.SetIndex(_K1PtpxTxt_10, CType(10, Short))
		Me._K1PtpxTxt_10.Location = New System.Drawing.Point(511, 320)
		Me._K1PtpxTxt_10.MaxLength = 0
		Me._K1PtpxTxt_10.Name = "_K1PtpxTxt_10"
		Me._K1PtpxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1PtpxTxt_10.Size = New System.Drawing.Size(35, 20)
		Me._K1PtpxTxt_10.TabIndex = 520
		Me._K1PtpxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1BmaxTxt_10.AcceptsReturn = True
		Me._K1BmaxTxt_10.BackColor = System.Drawing.SystemColors.Window
		Me._K1BmaxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1BmaxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1BmaxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1BmaxTxt.SetIndex(_K1BmaxTxt_10, CType(10, Short))
		Me._K1BmaxTxt_10.Location = New System.Drawing.Point(381, 320)
		Me._K1BmaxTxt_10.MaxLength = 0
		Me._K1BmaxTxt_10.Name = "_K1BmaxTxt_10"
		Me._K1BmaxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1BmaxTxt_10.Size = New System.Drawing.Size(50, 20)
		Me._K1BmaxTxt_10.TabIndex = 519
		Me._K1BmaxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1GstxTxt_10.AcceptsReturn = True
		Me._K1GstxTxt_10.BackColor = System.Drawing.SystemColors.Window
		Me._K1GstxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GstxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GstxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GstxTxt.SetIndex(_K1GstxTxt_10, CType(10, Short))
		Me._K1GstxTxt_10.Location = New System.Drawing.Point(332, 320)
		Me._K1GstxTxt_10.MaxLength = 0
		Me._K1GstxTxt_10.Name = "_K1GstxTxt_10"
		Me._K1GstxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GstxTxt_10.Size = New System.Drawing.Size(42, 20)
		Me._K1GstxTxt_10.TabIndex = 518
		Me._K1GstxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1GkdxTxt_10.AcceptsReturn = True
		Me._K1GkdxTxt_10.BackColor = System.Drawing.SystemColors.Window
		Me._K1GkdxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GkdxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GkdxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GkdxTxt.SetIndex(_K1GkdxTxt_10, CType(10, Short))
		Me._K1GkdxTxt_10.Location = New System.Drawing.Point(284, 320)
		Me._K1GkdxTxt_10.MaxLength = 0
		Me._K1GkdxTxt_10.Name = "_K1GkdxTxt_10"
		Me._K1GkdxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GkdxTxt_10.Size = New System.Drawing.Size(35, 20)
		Me._K1GkdxTxt_10.TabIndex = 517
		Me._K1GkdxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1DutxTxt_10.AcceptsReturn = True
		Me._K1DutxTxt_10.BackColor = System.Drawing.SystemColors.Window
		Me._K1DutxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1DutxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1DutxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1DutxTxt.SetIndex(_K1DutxTxt_10, CType(10, Short))
		Me._K1DutxTxt_10.Location = New System.Drawing.Point(228, 320)
		Me._K1DutxTxt_10.MaxLength = 0
		Me._K1DutxTxt_10.Name = "_K1DutxTxt_10"
		Me._K1DutxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1DutxTxt_10.Size = New System.Drawing.Size(29, 20)
		Me._K1DutxTxt_10.TabIndex = 516
		Me._K1DutxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1FrqxTxt_10.AcceptsReturn = True
		Me._K1FrqxTxt_10.BackColor = System.Drawing.SystemColors.Window
		Me._K1FrqxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1FrqxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1FrqxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1FrqxTxt.SetIndex(_K1FrqxTxt_10, CType(10, Short))
		Me._K1FrqxTxt_10.Location = New System.Drawing.Point(172, 320)
		Me._K1FrqxTxt_10.MaxLength = 0
		Me._K1FrqxTxt_10.Name = "_K1FrqxTxt_10"
		Me._K1FrqxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1FrqxTxt_10.Size = New System.Drawing.Size(35, 20)
		Me._K1FrqxTxt_10.TabIndex = 515
		Me._K1FrqxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1OutxTxt_10.AcceptsReturn = True
		Me._K1OutxTxt_10.BackColor = System.Drawing.SystemColors.Window
		Me._K1OutxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1OutxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1OutxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1OutxTxt.SetIndex(_K1OutxTxt_10, CType(10, Short))
		Me._K1OutxTxt_10.Location = New System.Drawing.Point(116, 320)
		Me._K1OutxTxt_10.MaxLength = 0
		Me._K1OutxTxt_10.Name = "_K1OutxTxt_10"
		Me._K1OutxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1OutxTxt_10.Size = New System.Drawing.Size(35, 20)
		Me._K1OutxTxt_10.TabIndex = 514
		Me._K1OutxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1SpdxTxt_10.AcceptsReturn = True
		Me._K1SpdxTxt_10.BackColor = System.Drawing.SystemColors.Window
		Me._K1SpdxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1SpdxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1SpdxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1SpdxTxt.SetIndex(_K1SpdxTxt_10, CType(10, Short))
		Me._K1SpdxTxt_10.Location = New System.Drawing.Point(52, 320)
		Me._K1SpdxTxt_10.MaxLength = 0
		Me._K1SpdxTxt_10.Name = "_K1SpdxTxt_10"
		Me._K1SpdxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1SpdxTxt_10.Size = New System.Drawing.Size(42, 20)
		Me._K1SpdxTxt_10.TabIndex = 513
		Me._K1SpdxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1PtpxTxt_9.AcceptsReturn = True
		Me._K1PtpxTxt_9.BackColor = System.Drawing.SystemColors.Window
		Me._K1PtpxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1PtpxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1PtpxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1PtpxTxt.SetIndex(_K1PtpxTxt_9, CType(9, Short))
		Me._K1PtpxTxt_9.Location = New System.Drawing.Point(511, 288)
		Me._K1PtpxTxt_9.MaxLength = 0
		Me._K1PtpxTxt_9.Name = "_K1PtpxTxt_9"
		Me._K1PtpxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1PtpxTxt_9.Size = New System.Drawing.Size(35, 20)
		Me._K1PtpxTxt_9.TabIndex = 512
		Me._K1PtpxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1BmaxTxt_9.AcceptsReturn = True
		Me._K1BmaxTxt_9.BackColor = System.Drawing.SystemColors.Window
		Me._K1BmaxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1BmaxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1BmaxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1BmaxTxt.SetIndex(_K1BmaxTxt_9, CType(9, Short))
		Me._K1BmaxTxt_9.Location = New System.Drawing.Point(381, 288)
		Me._K1BmaxTxt_9.MaxLength = 0
		Me._K1BmaxTxt_9.Name = "_K1BmaxTxt_9"
		Me._K1BmaxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1BmaxTxt_9.Size = New System.Drawing.Size(50, 20)
		Me._K1BmaxTxt_9.TabIndex = 511
		Me._K1BmaxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1GstxTxt_9.AcceptsReturn = True
		Me._K1GstxTxt_9.BackColor = System.Drawing.SystemColors.Window
		Me._K1GstxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GstxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GstxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GstxTxt.SetIndex(_K1GstxTxt_9, CType(9, Short))
		Me._K1GstxTxt_9.Location = New System.Drawing.Point(331, 288)
		Me._K1GstxTxt_9.MaxLength = 0
		Me._K1GstxTxt_9.Name = "_K1GstxTxt_9"
		Me._K1GstxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GstxTxt_9.Size = New System.Drawing.Size(42, 20)
		Me._K1GstxTxt_9.TabIndex = 510
		Me._K1GstxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1GkdxTxt_9.AcceptsReturn = True
		Me._K1GkdxTxt_9.BackColor = System.Drawing.SystemColors.Window
		Me._K1GkdxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GkdxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GkdxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GkdxTxt.SetIndex(_K1GkdxTxt_9, CType(9, Short))
		Me._K1GkdxTxt_9.Location = New System.Drawing.Point(284, 288)
		Me._K1GkdxTxt_9.MaxLength = 0
		Me._K1GkdxTxt_9.Name = "_K1GkdxTxt_9"
		Me._K1GkdxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GkdxTxt_9.Size = New System.Drawing.Size(35, 20)
		Me._K1GkdxTxt_9.TabIndex = 509
		Me._K1GkdxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1DutxTxt_9.AcceptsReturn = True
		Me._K1DutxTxt_9.BackColor = System.Drawing.SystemColors.Window
		Me._K1DutxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1DutxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1DutxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1DutxTxt.SetIndex(_K1DutxTxt_9, CType(9, Short))
		Me._K1DutxTxt_9.Location = New System.Drawing.Point(228, 288)
		Me._K1DutxTxt_9.MaxLength = 0
		Me._K1DutxTxt_9.Name = "_K1DutxTxt_9"
		Me._K1DutxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1DutxTxt_9.Size = New System.Drawing.Size(29, 20)
		Me._K1DutxTxt_9.TabIndex = 508
		Me._K1DutxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1FrqxTxt_9.AcceptsReturn = True
		Me._K1FrqxTxt_9.BackColor = System.Drawing.SystemColors.Window
		Me._K1FrqxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1FrqxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1FrqxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1FrqxTxt.SetIndex(_K1FrqxTxt_9, CType(9, Short))
		Me._K1FrqxTxt_9.Location = New System.Drawing.Point(172, 288)
		Me._K1FrqxTxt_9.MaxLength = 0
		Me._K1FrqxTxt_9.Name = "_K1FrqxTxt_9"
		Me._K1FrqxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1FrqxTxt_9.Size = New System.Drawing.Size(35, 20)
		Me._K1FrqxTxt_9.TabIndex = 507
		Me._K1FrqxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1OutxTxt_9.AcceptsReturn = True
		Me._K1OutxTxt_9.BackColor = System.Drawing.SystemColors.Window
		Me._K1OutxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1OutxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1OutxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1OutxTxt.SetIndex(_K1OutxTxt_9, CType(9, Short))
		Me._K1OutxTxt_9.Location = New System.Drawing.Point(116, 288)
		Me._K1OutxTxt_9.MaxLength = 0
		Me._K1OutxTxt_9.Name = "_K1OutxTxt_9"
		Me._K1OutxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1OutxTxt_9.Size = New System.Drawing.Size(35, 20)
		Me._K1OutxTxt_9.TabIndex = 506
		Me._K1OutxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1SpdxTxt_9.AcceptsReturn = True
		Me._K1SpdxTxt_9.BackColor = System.Drawing.SystemColors.Window
		Me._K1SpdxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1SpdxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1SpdxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1SpdxTxt.SetIndex(_K1SpdxTxt_9, CType(9, Short))
		Me._K1SpdxTxt_9.Location = New System.Drawing.Point(52, 288)
		Me._K1SpdxTxt_9.MaxLength = 0
		Me._K1SpdxTxt_9.Name = "_K1SpdxTxt_9"
		Me._K1SpdxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1SpdxTxt_9.Size = New System.Drawing.Size(42, 20)
		Me._K1SpdxTxt_9.TabIndex = 505
		Me._K1SpdxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1PtpxTxt_8.AcceptsReturn = True
		Me._K1PtpxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K1PtpxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1PtpxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1PtpxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1PtpxTxt.SetIndex(_K1PtpxTxt_8, CType(8, Short))
		Me._K1PtpxTxt_8.Location = New System.Drawing.Point(511, 256)
		Me._K1PtpxTxt_8.MaxLength = 0
		Me._K1PtpxTxt_8.Name = "_K1PtpxTxt_8"
		Me._K1PtpxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1PtpxTxt_8.Size = New System.Drawing.Size(35, 20)
		Me._K1PtpxTxt_8.TabIndex = 504
		Me._K1PtpxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1BmaxTxt_8.AcceptsReturn = True
		Me._K1BmaxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K1BmaxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1BmaxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1BmaxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1BmaxTxt.SetIndex(_K1BmaxTxt_8, CType(8, Short))
		Me._K1BmaxTxt_8.Location = New System.Drawing.Point(381, 256)
		Me._K1BmaxTxt_8.MaxLength = 0
		Me._K1BmaxTxt_8.Name = "_K1BmaxTxt_8"
		Me._K1BmaxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1BmaxTxt_8.Size = New System.Drawing.Size(50, 20)
		Me._K1BmaxTxt_8.TabIndex = 503
		Me._K1BmaxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1GstxTxt_8.AcceptsReturn = True
		Me._K1GstxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K1GstxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GstxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GstxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GstxTxt.SetIndex(_K1GstxTxt_8, CType(8, Short))
		Me._K1GstxTxt_8.Location = New System.Drawing.Point(332, 256)
		Me._K1GstxTxt_8.MaxLength = 0
		Me._K1GstxTxt_8.Name = "_K1GstxTxt_8"
		Me._K1GstxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GstxTxt_8.Size = New System.Drawing.Size(42, 20)
		Me._K1GstxTxt_8.TabIndex = 502
		Me._K1GstxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1GkdxTxt_8.AcceptsReturn = True
		Me._K1GkdxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K1GkdxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GkdxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GkdxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GkdxTxt.SetIndex(_K1GkdxTxt_8, CType(8, Short))
		Me._K1GkdxTxt_8.Location = New System.Drawing.Point(284, 256)
		Me._K1GkdxTxt_8.MaxLength = 0
		Me._K1GkdxTxt_8.Name = "_K1GkdxTxt_8"
		Me._K1GkdxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GkdxTxt_8.Size = New System.Drawing.Size(35, 20)
		Me._K1GkdxTxt_8.TabIndex = 501
		Me._K1GkdxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1DutxTxt_8.AcceptsReturn = True
		Me._K1DutxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K1DutxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1DutxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1DutxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1DutxTxt.SetIndex(_K1DutxTxt_8, CType(8, Short))
		Me._K1DutxTxt_8.Location = New System.Drawing.Point(228, 256)
		Me._K1DutxTxt_8.MaxLength = 0
		Me._K1DutxTxt_8.Name = "_K1DutxTxt_8"
		Me._K1DutxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1DutxTxt_8.Size = New System.Drawing.Size(29, 20)
		Me._K1DutxTxt_8.TabIndex = 500
		Me._K1DutxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1FrqxTxt_8.AcceptsReturn = True
		Me._K1FrqxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K1FrqxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1FrqxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1FrqxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1FrqxTxt.SetIndex(_K1FrqxTxt_8, CType(8, Short))
		Me._K1FrqxTxt_8.Location = New System.Drawing.Point(172, 256)
		Me._K1FrqxTxt_8.MaxLength = 0
		Me._K1FrqxTxt_8.Name = "_K1FrqxTxt_8"
		Me._K1FrqxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1FrqxTxt_8.Size = New System.Drawing.Size(35, 20)
		Me._K1FrqxTxt_8.TabIndex = 499
		Me._K1FrqxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1OutxTxt_8.AcceptsReturn = True
		Me._K1OutxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K1OutxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1OutxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1OutxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1OutxTxt.SetIndex(_K1OutxTxt_8, CType(8, Short))
		Me._K1OutxTxt_8.Location = New System.Drawing.Point(116, 256)
		Me._K1OutxTxt_8.MaxLength = 0
		Me._K1OutxTxt_8.Name = "_K1OutxTxt_8"
		Me._K1OutxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1OutxTxt_8.Size = New System.Drawing.Size(35, 20)
		Me._K1OutxTxt_8.TabIndex = 498
		Me._K1OutxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1SpdxTxt_8.AcceptsReturn = True
		Me._K1SpdxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K1SpdxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1SpdxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1SpdxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1SpdxTxt.SetIndex(_K1SpdxTxt_8, CType(8, Short))
		Me._K1SpdxTxt_8.Location = New System.Drawing.Point(52, 256)
		Me._K1SpdxTxt_8.MaxLength = 0
		Me._K1SpdxTxt_8.Name = "_K1SpdxTxt_8"
		Me._K1SpdxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1SpdxTxt_8.Size = New System.Drawing.Size(42, 20)
		Me._K1SpdxTxt_8.TabIndex = 497
		Me._K1SpdxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1PtpxTxt_7.AcceptsReturn = True
		Me._K1PtpxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K1PtpxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1PtpxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1PtpxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1PtpxTxt.SetIndex(_K1PtpxTxt_7, CType(7, Short))
		Me._K1PtpxTxt_7.Location = New System.Drawing.Point(511, 224)
		Me._K1PtpxTxt_7.MaxLength = 0
		Me._K1PtpxTxt_7.Name = "_K1PtpxTxt_7"
		Me._K1PtpxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1PtpxTxt_7.Size = New System.Drawing.Size(35, 20)
		Me._K1PtpxTxt_7.TabIndex = 496
		Me._K1PtpxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1BmaxTxt_7.AcceptsReturn = True
		Me._K1BmaxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K1BmaxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1BmaxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1BmaxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1BmaxTxt.SetIndex(_K1BmaxTxt_7, CType(7, Short))
		Me._K1BmaxTxt_7.Location = New System.Drawing.Point(381, 224)
		Me._K1BmaxTxt_7.MaxLength = 0
		Me._K1BmaxTxt_7.Name = "_K1BmaxTxt_7"
		Me._K1BmaxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1BmaxTxt_7.Size = New System.Drawing.Size(50, 20)
		Me._K1BmaxTxt_7.TabIndex = 495
		Me._K1BmaxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1GstxTxt_7.AcceptsReturn = True
		Me._K1GstxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K1GstxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GstxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GstxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GstxTxt.SetIndex(_K1GstxTxt_7, CType(7, Short))
		Me._K1GstxTxt_7.Location = New System.Drawing.Point(331, 224)
		Me._K1GstxTxt_7.MaxLength = 0
		Me._K1GstxTxt_7.Name = "_K1GstxTxt_7"
		Me._K1GstxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GstxTxt_7.Size = New System.Drawing.Size(42, 20)
		Me._K1GstxTxt_7.TabIndex = 494
		Me._K1GstxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._K1GkdxTxt_7.AcceptsReturn = True
		Me._K1GkdxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K1GkdxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
	End Sub
#End Region
End Class
