Partial Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
		'
		'_K1GkdxTxt_7
		'
		Me._K1GkdxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GkdxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GkdxTxt.SetIndex(Me._K1GkdxTxt_7, CType(7, Short))
		Me._K1GkdxTxt_7.Location = New System.Drawing.Point(284, 224)
		Me._K1GkdxTxt_7.MaxLength = 0
		Me._K1GkdxTxt_7.Name = "_K1GkdxTxt_7"
		Me._K1GkdxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GkdxTxt_7.Size = New System.Drawing.Size(35, 20)
		Me._K1GkdxTxt_7.TabIndex = 493
		Me._K1GkdxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1DutxTxt_7
		'
		Me._K1DutxTxt_7.AcceptsReturn = True
		Me._K1DutxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K1DutxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1DutxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1DutxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1DutxTxt.SetIndex(Me._K1DutxTxt_7, CType(7, Short))
		Me._K1DutxTxt_7.Location = New System.Drawing.Point(228, 224)
		Me._K1DutxTxt_7.MaxLength = 0
		Me._K1DutxTxt_7.Name = "_K1DutxTxt_7"
		Me._K1DutxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1DutxTxt_7.Size = New System.Drawing.Size(29, 20)
		Me._K1DutxTxt_7.TabIndex = 492
		Me._K1DutxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1FrqxTxt_7
		'
		Me._K1FrqxTxt_7.AcceptsReturn = True
		Me._K1FrqxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K1FrqxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1FrqxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1FrqxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1FrqxTxt.SetIndex(Me._K1FrqxTxt_7, CType(7, Short))
		Me._K1FrqxTxt_7.Location = New System.Drawing.Point(172, 224)
		Me._K1FrqxTxt_7.MaxLength = 0
		Me._K1FrqxTxt_7.Name = "_K1FrqxTxt_7"
		Me._K1FrqxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1FrqxTxt_7.Size = New System.Drawing.Size(35, 20)
		Me._K1FrqxTxt_7.TabIndex = 491
		Me._K1FrqxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1OutxTxt_7
		'
		Me._K1OutxTxt_7.AcceptsReturn = True
		Me._K1OutxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K1OutxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1OutxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1OutxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1OutxTxt.SetIndex(Me._K1OutxTxt_7, CType(7, Short))
		Me._K1OutxTxt_7.Location = New System.Drawing.Point(116, 224)
		Me._K1OutxTxt_7.MaxLength = 0
		Me._K1OutxTxt_7.Name = "_K1OutxTxt_7"
		Me._K1OutxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1OutxTxt_7.Size = New System.Drawing.Size(35, 20)
		Me._K1OutxTxt_7.TabIndex = 490
		Me._K1OutxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1SpdxTxt_7
		'
		Me._K1SpdxTxt_7.AcceptsReturn = True
		Me._K1SpdxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K1SpdxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1SpdxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1SpdxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1SpdxTxt.SetIndex(Me._K1SpdxTxt_7, CType(7, Short))
		Me._K1SpdxTxt_7.Location = New System.Drawing.Point(52, 224)
		Me._K1SpdxTxt_7.MaxLength = 0
		Me._K1SpdxTxt_7.Name = "_K1SpdxTxt_7"
		Me._K1SpdxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1SpdxTxt_7.Size = New System.Drawing.Size(42, 20)
		Me._K1SpdxTxt_7.TabIndex = 489
		Me._K1SpdxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1PtpxTxt_6
		'
		Me._K1PtpxTxt_6.AcceptsReturn = True
		Me._K1PtpxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K1PtpxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1PtpxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1PtpxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1PtpxTxt.SetIndex(Me._K1PtpxTxt_6, CType(6, Short))
		Me._K1PtpxTxt_6.Location = New System.Drawing.Point(511, 192)
		Me._K1PtpxTxt_6.MaxLength = 0
		Me._K1PtpxTxt_6.Name = "_K1PtpxTxt_6"
		Me._K1PtpxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1PtpxTxt_6.Size = New System.Drawing.Size(35, 20)
		Me._K1PtpxTxt_6.TabIndex = 488
		Me._K1PtpxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1BmaxTxt_6
		'
		Me._K1BmaxTxt_6.AcceptsReturn = True
		Me._K1BmaxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K1BmaxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1BmaxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1BmaxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1BmaxTxt.SetIndex(Me._K1BmaxTxt_6, CType(6, Short))
		Me._K1BmaxTxt_6.Location = New System.Drawing.Point(380, 192)
		Me._K1BmaxTxt_6.MaxLength = 0
		Me._K1BmaxTxt_6.Name = "_K1BmaxTxt_6"
		Me._K1BmaxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1BmaxTxt_6.Size = New System.Drawing.Size(50, 20)
		Me._K1BmaxTxt_6.TabIndex = 487
		Me._K1BmaxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1GstxTxt_6
		'
		Me._K1GstxTxt_6.AcceptsReturn = True
		Me._K1GstxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K1GstxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GstxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GstxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GstxTxt.SetIndex(Me._K1GstxTxt_6, CType(6, Short))
		Me._K1GstxTxt_6.Location = New System.Drawing.Point(332, 192)
		Me._K1GstxTxt_6.MaxLength = 0
		Me._K1GstxTxt_6.Name = "_K1GstxTxt_6"
		Me._K1GstxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GstxTxt_6.Size = New System.Drawing.Size(42, 20)
		Me._K1GstxTxt_6.TabIndex = 486
		Me._K1GstxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1GkdxTxt_6
		'
		Me._K1GkdxTxt_6.AcceptsReturn = True
		Me._K1GkdxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K1GkdxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GkdxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GkdxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GkdxTxt.SetIndex(Me._K1GkdxTxt_6, CType(6, Short))
		Me._K1GkdxTxt_6.Location = New System.Drawing.Point(284, 192)
		Me._K1GkdxTxt_6.MaxLength = 0
		Me._K1GkdxTxt_6.Name = "_K1GkdxTxt_6"
		Me._K1GkdxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GkdxTxt_6.Size = New System.Drawing.Size(35, 20)
		Me._K1GkdxTxt_6.TabIndex = 485
		Me._K1GkdxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1DutxTxt_6
		'
		Me._K1DutxTxt_6.AcceptsReturn = True
		Me._K1DutxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K1DutxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1DutxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1DutxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1DutxTxt.SetIndex(Me._K1DutxTxt_6, CType(6, Short))
		Me._K1DutxTxt_6.Location = New System.Drawing.Point(228, 192)
		Me._K1DutxTxt_6.MaxLength = 0
		Me._K1DutxTxt_6.Name = "_K1DutxTxt_6"
		Me._K1DutxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1DutxTxt_6.Size = New System.Drawing.Size(29, 20)
		Me._K1DutxTxt_6.TabIndex = 484
		Me._K1DutxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1FrqxTxt_6
		'
		Me._K1FrqxTxt_6.AcceptsReturn = True
		Me._K1FrqxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K1FrqxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1FrqxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1FrqxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1FrqxTxt.SetIndex(Me._K1FrqxTxt_6, CType(6, Short))
		Me._K1FrqxTxt_6.Location = New System.Drawing.Point(172, 192)
		Me._K1FrqxTxt_6.MaxLength = 0
		Me._K1FrqxTxt_6.Name = "_K1FrqxTxt_6"
		Me._K1FrqxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1FrqxTxt_6.Size = New System.Drawing.Size(35, 20)
		Me._K1FrqxTxt_6.TabIndex = 483
		Me._K1FrqxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1OutxTxt_6
		'
		Me._K1OutxTxt_6.AcceptsReturn = True
		Me._K1OutxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K1OutxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1OutxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1OutxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1OutxTxt.SetIndex(Me._K1OutxTxt_6, CType(6, Short))
		Me._K1OutxTxt_6.Location = New System.Drawing.Point(116, 192)
		Me._K1OutxTxt_6.MaxLength = 0
		Me._K1OutxTxt_6.Name = "_K1OutxTxt_6"
		Me._K1OutxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1OutxTxt_6.Size = New System.Drawing.Size(35, 20)
		Me._K1OutxTxt_6.TabIndex = 482
		Me._K1OutxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1SpdxTxt_6
		'
		Me._K1SpdxTxt_6.AcceptsReturn = True
		Me._K1SpdxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K1SpdxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1SpdxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1SpdxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1SpdxTxt.SetIndex(Me._K1SpdxTxt_6, CType(6, Short))
		Me._K1SpdxTxt_6.Location = New System.Drawing.Point(52, 192)
		Me._K1SpdxTxt_6.MaxLength = 0
		Me._K1SpdxTxt_6.Name = "_K1SpdxTxt_6"
		Me._K1SpdxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1SpdxTxt_6.Size = New System.Drawing.Size(42, 20)
		Me._K1SpdxTxt_6.TabIndex = 481
		Me._K1SpdxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1PtpxTxt_5
		'
		Me._K1PtpxTxt_5.AcceptsReturn = True
		Me._K1PtpxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K1PtpxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1PtpxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1PtpxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1PtpxTxt.SetIndex(Me._K1PtpxTxt_5, CType(5, Short))
		Me._K1PtpxTxt_5.Location = New System.Drawing.Point(511, 160)
		Me._K1PtpxTxt_5.MaxLength = 0
		Me._K1PtpxTxt_5.Name = "_K1PtpxTxt_5"
		Me._K1PtpxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1PtpxTxt_5.Size = New System.Drawing.Size(35, 20)
		Me._K1PtpxTxt_5.TabIndex = 480
		Me._K1PtpxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1BmaxTxt_5
		'
		Me._K1BmaxTxt_5.AcceptsReturn = True
		Me._K1BmaxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K1BmaxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1BmaxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1BmaxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1BmaxTxt.SetIndex(Me._K1BmaxTxt_5, CType(5, Short))
		Me._K1BmaxTxt_5.Location = New System.Drawing.Point(381, 160)
		Me._K1BmaxTxt_5.MaxLength = 0
		Me._K1BmaxTxt_5.Name = "_K1BmaxTxt_5"
		Me._K1BmaxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1BmaxTxt_5.Size = New System.Drawing.Size(50, 20)
		Me._K1BmaxTxt_5.TabIndex = 479
		Me._K1BmaxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1GstxTxt_5
		'
		Me._K1GstxTxt_5.AcceptsReturn = True
		Me._K1GstxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K1GstxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GstxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GstxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GstxTxt.SetIndex(Me._K1GstxTxt_5, CType(5, Short))
		Me._K1GstxTxt_5.Location = New System.Drawing.Point(331, 160)
		Me._K1GstxTxt_5.MaxLength = 0
		Me._K1GstxTxt_5.Name = "_K1GstxTxt_5"
		Me._K1GstxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GstxTxt_5.Size = New System.Drawing.Size(42, 20)
		Me._K1GstxTxt_5.TabIndex = 478
		Me._K1GstxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1GkdxTxt_5
		'
		Me._K1GkdxTxt_5.AcceptsReturn = True
		Me._K1GkdxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K1GkdxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GkdxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GkdxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GkdxTxt.SetIndex(Me._K1GkdxTxt_5, CType(5, Short))
		Me._K1GkdxTxt_5.Location = New System.Drawing.Point(284, 160)
		Me._K1GkdxTxt_5.MaxLength = 0
		Me._K1GkdxTxt_5.Name = "_K1GkdxTxt_5"
		Me._K1GkdxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GkdxTxt_5.Size = New System.Drawing.Size(35, 20)
		Me._K1GkdxTxt_5.TabIndex = 477
		Me._K1GkdxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1DutxTxt_5
		'
		Me._K1DutxTxt_5.AcceptsReturn = True
		Me._K1DutxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K1DutxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1DutxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1DutxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1DutxTxt.SetIndex(Me._K1DutxTxt_5, CType(5, Short))
		Me._K1DutxTxt_5.Location = New System.Drawing.Point(228, 160)
		Me._K1DutxTxt_5.MaxLength = 0
		Me._K1DutxTxt_5.Name = "_K1DutxTxt_5"
		Me._K1DutxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1DutxTxt_5.Size = New System.Drawing.Size(29, 20)
		Me._K1DutxTxt_5.TabIndex = 476
		Me._K1DutxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1FrqxTxt_5
		'
		Me._K1FrqxTxt_5.AcceptsReturn = True
		Me._K1FrqxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K1FrqxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1FrqxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1FrqxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1FrqxTxt.SetIndex(Me._K1FrqxTxt_5, CType(5, Short))
		Me._K1FrqxTxt_5.Location = New System.Drawing.Point(172, 160)
		Me._K1FrqxTxt_5.MaxLength = 0
		Me._K1FrqxTxt_5.Name = "_K1FrqxTxt_5"
		Me._K1FrqxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1FrqxTxt_5.Size = New System.Drawing.Size(35, 20)
		Me._K1FrqxTxt_5.TabIndex = 475
		Me._K1FrqxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1OutxTxt_5
		'
		Me._K1OutxTxt_5.AcceptsReturn = True
		Me._K1OutxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K1OutxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1OutxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1OutxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1OutxTxt.SetIndex(Me._K1OutxTxt_5, CType(5, Short))
		Me._K1OutxTxt_5.Location = New System.Drawing.Point(116, 160)
		Me._K1OutxTxt_5.MaxLength = 0
		Me._K1OutxTxt_5.Name = "_K1OutxTxt_5"
		Me._K1OutxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1OutxTxt_5.Size = New System.Drawing.Size(35, 20)
		Me._K1OutxTxt_5.TabIndex = 474
		Me._K1OutxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1SpdxTxt_5
		'
		Me._K1SpdxTxt_5.AcceptsReturn = True
		Me._K1SpdxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K1SpdxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1SpdxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1SpdxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1SpdxTxt.SetIndex(Me._K1SpdxTxt_5, CType(5, Short))
		Me._K1SpdxTxt_5.Location = New System.Drawing.Point(52, 160)
		Me._K1SpdxTxt_5.MaxLength = 0
		Me._K1SpdxTxt_5.Name = "_K1SpdxTxt_5"
		Me._K1SpdxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1SpdxTxt_5.Size = New System.Drawing.Size(42, 20)
		Me._K1SpdxTxt_5.TabIndex = 473
		Me._K1SpdxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1PtpxTxt_4
		'
		Me._K1PtpxTxt_4.AcceptsReturn = True
		Me._K1PtpxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._K1PtpxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1PtpxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1PtpxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1PtpxTxt.SetIndex(Me._K1PtpxTxt_4, CType(4, Short))
		Me._K1PtpxTxt_4.Location = New System.Drawing.Point(511, 128)
		Me._K1PtpxTxt_4.MaxLength = 0
		Me._K1PtpxTxt_4.Name = "_K1PtpxTxt_4"
		Me._K1PtpxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1PtpxTxt_4.Size = New System.Drawing.Size(35, 20)
		Me._K1PtpxTxt_4.TabIndex = 472
		Me._K1PtpxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1BmaxTxt_4
		'
		Me._K1BmaxTxt_4.AcceptsReturn = True
		Me._K1BmaxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._K1BmaxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1BmaxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1BmaxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1BmaxTxt.SetIndex(Me._K1BmaxTxt_4, CType(4, Short))
		Me._K1BmaxTxt_4.Location = New System.Drawing.Point(381, 128)
		Me._K1BmaxTxt_4.MaxLength = 0
		Me._K1BmaxTxt_4.Name = "_K1BmaxTxt_4"
		Me._K1BmaxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1BmaxTxt_4.Size = New System.Drawing.Size(50, 20)
		Me._K1BmaxTxt_4.TabIndex = 471
		Me._K1BmaxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1GstxTxt_4
		'
		Me._K1GstxTxt_4.AcceptsReturn = True
		Me._K1GstxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._K1GstxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GstxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GstxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GstxTxt.SetIndex(Me._K1GstxTxt_4, CType(4, Short))
		Me._K1GstxTxt_4.Location = New System.Drawing.Point(331, 128)
		Me._K1GstxTxt_4.MaxLength = 0
		Me._K1GstxTxt_4.Name = "_K1GstxTxt_4"
		Me._K1GstxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GstxTxt_4.Size = New System.Drawing.Size(42, 20)
		Me._K1GstxTxt_4.TabIndex = 470
		Me._K1GstxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1GkdxTxt_4
		'
		Me._K1GkdxTxt_4.AcceptsReturn = True
		Me._K1GkdxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._K1GkdxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GkdxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GkdxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GkdxTxt.SetIndex(Me._K1GkdxTxt_4, CType(4, Short))
		Me._K1GkdxTxt_4.Location = New System.Drawing.Point(284, 128)
		Me._K1GkdxTxt_4.MaxLength = 0
		Me._K1GkdxTxt_4.Name = "_K1GkdxTxt_4"
		Me._K1GkdxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GkdxTxt_4.Size = New System.Drawing.Size(35, 20)
		Me._K1GkdxTxt_4.TabIndex = 469
		Me._K1GkdxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1DutxTxt_4
		'
		Me._K1DutxTxt_4.AcceptsReturn = True
		Me._K1DutxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._K1DutxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1DutxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1DutxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1DutxTxt.SetIndex(Me._K1DutxTxt_4, CType(4, Short))
		Me._K1DutxTxt_4.Location = New System.Drawing.Point(228, 128)
		Me._K1DutxTxt_4.MaxLength = 0
		Me._K1DutxTxt_4.Name = "_K1DutxTxt_4"
		Me._K1DutxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1DutxTxt_4.Size = New System.Drawing.Size(29, 20)
		Me._K1DutxTxt_4.TabIndex = 468
		Me._K1DutxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1FrqxTxt_4
		'
		Me._K1FrqxTxt_4.AcceptsReturn = True
		Me._K1FrqxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._K1FrqxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1FrqxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1FrqxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1FrqxTxt.SetIndex(Me._K1FrqxTxt_4, CType(4, Short))
		Me._K1FrqxTxt_4.Location = New System.Drawing.Point(172, 128)
		Me._K1FrqxTxt_4.MaxLength = 0
		Me._K1FrqxTxt_4.Name = "_K1FrqxTxt_4"
		Me._K1FrqxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1FrqxTxt_4.Size = New System.Drawing.Size(35, 20)
		Me._K1FrqxTxt_4.TabIndex = 467
		Me._K1FrqxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1OutxTxt_4
		'
		Me._K1OutxTxt_4.AcceptsReturn = True
		Me._K1OutxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._K1OutxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1OutxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1OutxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1OutxTxt.SetIndex(Me._K1OutxTxt_4, CType(4, Short))
		Me._K1OutxTxt_4.Location = New System.Drawing.Point(116, 128)
		Me._K1OutxTxt_4.MaxLength = 0
		Me._K1OutxTxt_4.Name = "_K1OutxTxt_4"
		Me._K1OutxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1OutxTxt_4.Size = New System.Drawing.Size(35, 20)
		Me._K1OutxTxt_4.TabIndex = 466
		Me._K1OutxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1SpdxTxt_4
		'
		Me._K1SpdxTxt_4.AcceptsReturn = True
		Me._K1SpdxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._K1SpdxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1SpdxTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1SpdxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1SpdxTxt.SetIndex(Me._K1SpdxTxt_4, CType(4, Short))
		Me._K1SpdxTxt_4.Location = New System.Drawing.Point(52, 128)
		Me._K1SpdxTxt_4.MaxLength = 0
		Me._K1SpdxTxt_4.Name = "_K1SpdxTxt_4"
		Me._K1SpdxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1SpdxTxt_4.Size = New System.Drawing.Size(42, 20)
		Me._K1SpdxTxt_4.TabIndex = 465
		Me._K1SpdxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1PtpxTxt_3
		'
		Me._K1PtpxTxt_3.AcceptsReturn = True
		Me._K1PtpxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._K1PtpxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1PtpxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1PtpxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1PtpxTxt.SetIndex(Me._K1PtpxTxt_3, CType(3, Short))
		Me._K1PtpxTxt_3.Location = New System.Drawing.Point(511, 96)
		Me._K1PtpxTxt_3.MaxLength = 0
		Me._K1PtpxTxt_3.Name = "_K1PtpxTxt_3"
		Me._K1PtpxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1PtpxTxt_3.Size = New System.Drawing.Size(35, 20)
		Me._K1PtpxTxt_3.TabIndex = 464
		Me._K1PtpxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1BmaxTxt_3
		'
		Me._K1BmaxTxt_3.AcceptsReturn = True
		Me._K1BmaxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._K1BmaxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1BmaxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1BmaxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1BmaxTxt.SetIndex(Me._K1BmaxTxt_3, CType(3, Short))
		Me._K1BmaxTxt_3.Location = New System.Drawing.Point(380, 96)
		Me._K1BmaxTxt_3.MaxLength = 0
		Me._K1BmaxTxt_3.Name = "_K1BmaxTxt_3"
		Me._K1BmaxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1BmaxTxt_3.Size = New System.Drawing.Size(50, 20)
		Me._K1BmaxTxt_3.TabIndex = 463
		Me._K1BmaxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1GstxTxt_3
		'
		Me._K1GstxTxt_3.AcceptsReturn = True
		Me._K1GstxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._K1GstxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GstxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GstxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GstxTxt.SetIndex(Me._K1GstxTxt_3, CType(3, Short))
		Me._K1GstxTxt_3.Location = New System.Drawing.Point(331, 96)
		Me._K1GstxTxt_3.MaxLength = 0
		Me._K1GstxTxt_3.Name = "_K1GstxTxt_3"
		Me._K1GstxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GstxTxt_3.Size = New System.Drawing.Size(42, 20)
		Me._K1GstxTxt_3.TabIndex = 462
		Me._K1GstxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1GkdxTxt_3
		'
		Me._K1GkdxTxt_3.AcceptsReturn = True
		Me._K1GkdxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._K1GkdxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GkdxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GkdxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GkdxTxt.SetIndex(Me._K1GkdxTxt_3, CType(3, Short))
		Me._K1GkdxTxt_3.Location = New System.Drawing.Point(284, 96)
		Me._K1GkdxTxt_3.MaxLength = 0
		Me._K1GkdxTxt_3.Name = "_K1GkdxTxt_3"
		Me._K1GkdxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GkdxTxt_3.Size = New System.Drawing.Size(35, 20)
		Me._K1GkdxTxt_3.TabIndex = 461
		Me._K1GkdxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1DutxTxt_3
		'
		Me._K1DutxTxt_3.AcceptsReturn = True
		Me._K1DutxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._K1DutxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1DutxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1DutxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1DutxTxt.SetIndex(Me._K1DutxTxt_3, CType(3, Short))
		Me._K1DutxTxt_3.Location = New System.Drawing.Point(228, 96)
		Me._K1DutxTxt_3.MaxLength = 0
		Me._K1DutxTxt_3.Name = "_K1DutxTxt_3"
		Me._K1DutxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1DutxTxt_3.Size = New System.Drawing.Size(29, 20)
		Me._K1DutxTxt_3.TabIndex = 460
		Me._K1DutxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1FrqxTxt_3
		'
		Me._K1FrqxTxt_3.AcceptsReturn = True
		Me._K1FrqxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._K1FrqxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1FrqxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1FrqxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1FrqxTxt.SetIndex(Me._K1FrqxTxt_3, CType(3, Short))
		Me._K1FrqxTxt_3.Location = New System.Drawing.Point(172, 96)
		Me._K1FrqxTxt_3.MaxLength = 0
		Me._K1FrqxTxt_3.Name = "_K1FrqxTxt_3"
		Me._K1FrqxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1FrqxTxt_3.Size = New System.Drawing.Size(35, 20)
		Me._K1FrqxTxt_3.TabIndex = 459
		Me._K1FrqxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1OutxTxt_3
		'
		Me._K1OutxTxt_3.AcceptsReturn = True
		Me._K1OutxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._K1OutxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1OutxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1OutxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1OutxTxt.SetIndex(Me._K1OutxTxt_3, CType(3, Short))
		Me._K1OutxTxt_3.Location = New System.Drawing.Point(116, 96)
		Me._K1OutxTxt_3.MaxLength = 0
		Me._K1OutxTxt_3.Name = "_K1OutxTxt_3"
		Me._K1OutxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1OutxTxt_3.Size = New System.Drawing.Size(35, 20)
		Me._K1OutxTxt_3.TabIndex = 458
		Me._K1OutxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1SpdxTxt_3
		'
		Me._K1SpdxTxt_3.AcceptsReturn = True
		Me._K1SpdxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._K1SpdxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1SpdxTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1SpdxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1SpdxTxt.SetIndex(Me._K1SpdxTxt_3, CType(3, Short))
		Me._K1SpdxTxt_3.Location = New System.Drawing.Point(52, 96)
		Me._K1SpdxTxt_3.MaxLength = 0
		Me._K1SpdxTxt_3.Name = "_K1SpdxTxt_3"
		Me._K1SpdxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1SpdxTxt_3.Size = New System.Drawing.Size(42, 20)
		Me._K1SpdxTxt_3.TabIndex = 457
		Me._K1SpdxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1PtpxTxt_2
		'
		Me._K1PtpxTxt_2.AcceptsReturn = True
		Me._K1PtpxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._K1PtpxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1PtpxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1PtpxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1PtpxTxt.SetIndex(Me._K1PtpxTxt_2, CType(2, Short))
		Me._K1PtpxTxt_2.Location = New System.Drawing.Point(511, 64)
		Me._K1PtpxTxt_2.MaxLength = 0
		Me._K1PtpxTxt_2.Name = "_K1PtpxTxt_2"
		Me._K1PtpxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1PtpxTxt_2.Size = New System.Drawing.Size(35, 20)
		Me._K1PtpxTxt_2.TabIndex = 456
		Me._K1PtpxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1BmaxTxt_2
		'
		Me._K1BmaxTxt_2.AcceptsReturn = True
		Me._K1BmaxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._K1BmaxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1BmaxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1BmaxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1BmaxTxt.SetIndex(Me._K1BmaxTxt_2, CType(2, Short))
		Me._K1BmaxTxt_2.Location = New System.Drawing.Point(381, 64)
		Me._K1BmaxTxt_2.MaxLength = 0
		Me._K1BmaxTxt_2.Name = "_K1BmaxTxt_2"
		Me._K1BmaxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1BmaxTxt_2.Size = New System.Drawing.Size(50, 20)
		Me._K1BmaxTxt_2.TabIndex = 455
		Me._K1BmaxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1GstxTxt_2
		'
		Me._K1GstxTxt_2.AcceptsReturn = True
		Me._K1GstxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._K1GstxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GstxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GstxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GstxTxt.SetIndex(Me._K1GstxTxt_2, CType(2, Short))
		Me._K1GstxTxt_2.Location = New System.Drawing.Point(331, 64)
		Me._K1GstxTxt_2.MaxLength = 0
		Me._K1GstxTxt_2.Name = "_K1GstxTxt_2"
		Me._K1GstxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GstxTxt_2.Size = New System.Drawing.Size(42, 20)
		Me._K1GstxTxt_2.TabIndex = 454
		Me._K1GstxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1GkdxTxt_2
		'
		Me._K1GkdxTxt_2.AcceptsReturn = True
		Me._K1GkdxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._K1GkdxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1GkdxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1GkdxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1GkdxTxt.SetIndex(Me._K1GkdxTxt_2, CType(2, Short))
		Me._K1GkdxTxt_2.Location = New System.Drawing.Point(284, 64)
		Me._K1GkdxTxt_2.MaxLength = 0
		Me._K1GkdxTxt_2.Name = "_K1GkdxTxt_2"
		Me._K1GkdxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1GkdxTxt_2.Size = New System.Drawing.Size(35, 20)
		Me._K1GkdxTxt_2.TabIndex = 453
		Me._K1GkdxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1DutxTxt_2
		'
		Me._K1DutxTxt_2.AcceptsReturn = True
		Me._K1DutxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._K1DutxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1DutxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1DutxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1DutxTxt.SetIndex(Me._K1DutxTxt_2, CType(2, Short))
		Me._K1DutxTxt_2.Location = New System.Drawing.Point(228, 64)
		Me._K1DutxTxt_2.MaxLength = 0
		Me._K1DutxTxt_2.Name = "_K1DutxTxt_2"
		Me._K1DutxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1DutxTxt_2.Size = New System.Drawing.Size(29, 20)
		Me._K1DutxTxt_2.TabIndex = 452
		Me._K1DutxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1FrqxTxt_2
		'
		Me._K1FrqxTxt_2.AcceptsReturn = True
		Me._K1FrqxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._K1FrqxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1FrqxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1FrqxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1FrqxTxt.SetIndex(Me._K1FrqxTxt_2, CType(2, Short))
		Me._K1FrqxTxt_2.Location = New System.Drawing.Point(172, 64)
		Me._K1FrqxTxt_2.MaxLength = 0
		Me._K1FrqxTxt_2.Name = "_K1FrqxTxt_2"
		Me._K1FrqxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1FrqxTxt_2.Size = New System.Drawing.Size(35, 20)
		Me._K1FrqxTxt_2.TabIndex = 451
		Me._K1FrqxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1OutxTxt_2
		'
		Me._K1OutxTxt_2.AcceptsReturn = True
		Me._K1OutxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._K1OutxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1OutxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1OutxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1OutxTxt.SetIndex(Me._K1OutxTxt_2, CType(2, Short))
		Me._K1OutxTxt_2.Location = New System.Drawing.Point(116, 64)
		Me._K1OutxTxt_2.MaxLength = 0
		Me._K1OutxTxt_2.Name = "_K1OutxTxt_2"
		Me._K1OutxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1OutxTxt_2.Size = New System.Drawing.Size(35, 20)
		Me._K1OutxTxt_2.TabIndex = 450
		Me._K1OutxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K1SpdxTxt_2
		'
		Me._K1SpdxTxt_2.AcceptsReturn = True
		Me._K1SpdxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._K1SpdxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K1SpdxTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K1SpdxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K1SpdxTxt.SetIndex(Me._K1SpdxTxt_2, CType(2, Short))
		Me._K1SpdxTxt_2.Location = New System.Drawing.Point(52, 64)
		Me._K1SpdxTxt_2.MaxLength = 0
		Me._K1SpdxTxt_2.Name = "_K1SpdxTxt_2"
		Me._K1SpdxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K1SpdxTxt_2.Size = New System.Drawing.Size(42, 20)
		Me._K1SpdxTxt_2.TabIndex = 449
		Me._K1SpdxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TypkLbl_20
		'
		Me._TypkLbl_20.AutoSize = True
		Me._TypkLbl_20.BackColor = System.Drawing.SystemColors.Control
		Me._TypkLbl_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._TypkLbl_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TypkLbl.SetIndex(Me._TypkLbl_20, CType(20, Short))
		Me._TypkLbl_20.Location = New System.Drawing.Point(12, 392)
		Me._TypkLbl_20.Name = "_TypkLbl_20"
		Me._TypkLbl_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TypkLbl_20.Size = New System.Drawing.Size(14, 12)
		Me._TypkLbl_20.TabIndex = 559
		Me._TypkLbl_20.Text = "Ｋ"
		'
		'_TypkLbl_19
		'
		Me._TypkLbl_19.AutoSize = True
		Me._TypkLbl_19.BackColor = System.Drawing.SystemColors.Control
		Me._TypkLbl_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._TypkLbl_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TypkLbl.SetIndex(Me._TypkLbl_19, CType(19, Short))
		Me._TypkLbl_19.Location = New System.Drawing.Point(12, 362)
		Me._TypkLbl_19.Name = "_TypkLbl_19"
		Me._TypkLbl_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TypkLbl_19.Size = New System.Drawing.Size(14, 12)
		Me._TypkLbl_19.TabIndex = 558
		Me._TypkLbl_19.Text = "Ｐ"
		'
		'_TypkLbl_18
		'
		Me._TypkLbl_18.AutoSize = True
		Me._TypkLbl_18.BackColor = System.Drawing.SystemColors.Control
		Me._TypkLbl_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._TypkLbl_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TypkLbl.SetIndex(Me._TypkLbl_18, CType(18, Short))
		Me._TypkLbl_18.Location = New System.Drawing.Point(12, 330)
		Me._TypkLbl_18.Name = "_TypkLbl_18"
		Me._TypkLbl_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TypkLbl_18.Size = New System.Drawing.Size(23, 12)
		Me._TypkLbl_18.TabIndex = 557
		Me._TypkLbl_18.Text = "Ｕ５"
		'
		'_TypkLbl_17
		'
		Me._TypkLbl_17.AutoSize = True
		Me._TypkLbl_17.BackColor = System.Drawing.SystemColors.Control
		Me._TypkLbl_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._TypkLbl_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TypkLbl.SetIndex(Me._TypkLbl_17, CType(17, Short))
		Me._TypkLbl_17.Location = New System.Drawing.Point(12, 298)
		Me._TypkLbl_17.Name = "_TypkLbl_17"
		Me._TypkLbl_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TypkLbl_17.Size = New System.Drawing.Size(23, 12)
		Me._TypkLbl_17.TabIndex = 556
		Me._TypkLbl_17.Text = "Ｕ４"
		'
		'_TypkLbl_16
		'
		Me._TypkLbl_16.AutoSize = True
		Me._TypkLbl_16.BackColor = System.Drawing.SystemColors.Control
		Me._TypkLbl_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._TypkLbl_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TypkLbl.SetIndex(Me._TypkLbl_16, CType(16, Short))
		Me._TypkLbl_16.Location = New System.Drawing.Point(12, 266)
		Me._TypkLbl_16.Name = "_TypkLbl_16"
		Me._TypkLbl_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TypkLbl_16.Size = New System.Drawing.Size(23, 12)
		Me._TypkLbl_16.TabIndex = 555
		Me._TypkLbl_16.Text = "Ｕ３"
		'
		'_TypkLbl_15
		'
		Me._TypkLbl_15.AutoSize = True
		Me._TypkLbl_15.BackColor = System.Drawing.SystemColors.Control
		Me._TypkLbl_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._TypkLbl_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TypkLbl.SetIndex(Me._TypkLbl_15, CType(15, Short))
		Me._TypkLbl_15.Location = New System.Drawing.Point(12, 234)
		Me._TypkLbl_15.Name = "_TypkLbl_15"
		Me._TypkLbl_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TypkLbl_15.Size = New System.Drawing.Size(23, 12)
		Me._TypkLbl_15.TabIndex = 554
		Me._TypkLbl_15.Text = "Ｕ２"
		'
		'_TypkLbl_14
		'
		Me._TypkLbl_14.AutoSize = True
		Me._TypkLbl_14.BackColor = System.Drawing.SystemColors.Control
		Me._TypkLbl_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._TypkLbl_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TypkLbl.SetIndex(Me._TypkLbl_14, CType(14, Short))
		Me._TypkLbl_14.Location = New System.Drawing.Point(12, 202)
		Me._TypkLbl_14.Name = "_TypkLbl_14"
		Me._TypkLbl_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TypkLbl_14.Size = New System.Drawing.Size(23, 12)
		Me._TypkLbl_14.TabIndex = 553
		Me._TypkLbl_14.Text = "Ｕ１"
		'
		'_TypkLbl_13
		'
		Me._TypkLbl_13.AutoSize = True
		Me._TypkLbl_13.BackColor = System.Drawing.SystemColors.Control
		Me._TypkLbl_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._TypkLbl_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TypkLbl.SetIndex(Me._TypkLbl_13, CType(13, Short))
		Me._TypkLbl_13.Location = New System.Drawing.Point(12, 170)
		Me._TypkLbl_13.Name = "_TypkLbl_13"
		Me._TypkLbl_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TypkLbl_13.Size = New System.Drawing.Size(14, 12)
		Me._TypkLbl_13.TabIndex = 552
		Me._TypkLbl_13.Text = "Ｕ"
		'
		'_TypkLbl_12
		'
		Me._TypkLbl_12.AutoSize = True
		Me._TypkLbl_12.BackColor = System.Drawing.SystemColors.Control
		Me._TypkLbl_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._TypkLbl_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TypkLbl.SetIndex(Me._TypkLbl_12, CType(12, Short))
		Me._TypkLbl_12.Location = New System.Drawing.Point(12, 138)
		Me._TypkLbl_12.Name = "_TypkLbl_12"
		Me._TypkLbl_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TypkLbl_12.Size = New System.Drawing.Size(14, 12)
		Me._TypkLbl_12.TabIndex = 551
		Me._TypkLbl_12.Text = "Ｈ"
		'
		'_TypkLbl_11
		'
		Me._TypkLbl_11.AutoSize = True
		Me._TypkLbl_11.BackColor = System.Drawing.SystemColors.Control
		Me._TypkLbl_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._TypkLbl_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TypkLbl.SetIndex(Me._TypkLbl_11, CType(11, Short))
		Me._TypkLbl_11.Location = New System.Drawing.Point(12, 106)
		Me._TypkLbl_11.Name = "_TypkLbl_11"
		Me._TypkLbl_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TypkLbl_11.Size = New System.Drawing.Size(14, 12)
		Me._TypkLbl_11.TabIndex = 550
		Me._TypkLbl_11.Text = "Ｍ"
		'
		'_Label1_71
		'
		Me._Label1_71.AutoSize = True
		Me._Label1_71.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_71.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_71, CType(71, Short))
		Me._Label1_71.Location = New System.Drawing.Point(520, 40)
		Me._Label1_71.Name = "_Label1_71"
		Me._Label1_71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_71.Size = New System.Drawing.Size(26, 12)
		Me._Label1_71.TabIndex = 549
		Me._Label1_71.Text = "ﾀｲﾌﾟ"
		Me._Label1_71.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_69
		'
		Me._Label1_69.AutoSize = True
		Me._Label1_69.BackColor = System.Drawing.SystemColors.Control
	End Sub
#End Region 
End Class
