Partial Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
		'
		'_K4FrqxTxt_9
		'
		Me._K4FrqxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4FrqxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4FrqxTxt.SetIndex(_K4FrqxTxt_9, CType(9, Short))
		Me._K4FrqxTxt_9.Location = New System.Drawing.Point(125, 304)
		Me._K4FrqxTxt_9.MaxLength = 0
		Me._K4FrqxTxt_9.Name = "_K4FrqxTxt_9"
		Me._K4FrqxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4FrqxTxt_9.Size = New System.Drawing.Size(42, 20)
		Me._K4FrqxTxt_9.TabIndex = 288
		Me._K4FrqxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4OutxTxt_9
		'
		Me._K4OutxTxt_9.AcceptsReturn = True
		Me._K4OutxTxt_9.BackColor = System.Drawing.SystemColors.Window
		Me._K4OutxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4OutxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4OutxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4OutxTxt.SetIndex(_K4OutxTxt_9, CType(9, Short))
		Me._K4OutxTxt_9.Location = New System.Drawing.Point(87, 304)
		Me._K4OutxTxt_9.MaxLength = 0
		Me._K4OutxTxt_9.Name = "_K4OutxTxt_9"
		Me._K4OutxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4OutxTxt_9.Size = New System.Drawing.Size(35, 20)
		Me._K4OutxTxt_9.TabIndex = 287
		Me._K4OutxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4SpdxTxt_9
		'
		Me._K4SpdxTxt_9.AcceptsReturn = True
		Me._K4SpdxTxt_9.BackColor = System.Drawing.SystemColors.Window
		Me._K4SpdxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4SpdxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4SpdxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4SpdxTxt.SetIndex(_K4SpdxTxt_9, CType(9, Short))
		Me._K4SpdxTxt_9.Location = New System.Drawing.Point(41, 304)
		Me._K4SpdxTxt_9.MaxLength = 0
		Me._K4SpdxTxt_9.Name = "_K4SpdxTxt_9"
		Me._K4SpdxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4SpdxTxt_9.Size = New System.Drawing.Size(42, 20)
		Me._K4SpdxTxt_9.TabIndex = 286
		Me._K4SpdxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4PtpxTxt_8
		'
		Me._K4PtpxTxt_8.AcceptsReturn = True
		Me._K4PtpxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K4PtpxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4PtpxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4PtpxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4PtpxTxt.SetIndex(_K4PtpxTxt_8, CType(8, Short))
		Me._K4PtpxTxt_8.Location = New System.Drawing.Point(586, 272)
		Me._K4PtpxTxt_8.MaxLength = 0
		Me._K4PtpxTxt_8.Name = "_K4PtpxTxt_8"
		Me._K4PtpxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4PtpxTxt_8.Size = New System.Drawing.Size(35, 20)
		Me._K4PtpxTxt_8.TabIndex = 284
		Me._K4PtpxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4FcsxTxt_8
		'
		Me._K4FcsxTxt_8.AcceptsReturn = True
		Me._K4FcsxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K4FcsxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4FcsxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4FcsxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4FcsxTxt.SetIndex(_K4FcsxTxt_8, CType(8, Short))
		Me._K4FcsxTxt_8.Location = New System.Drawing.Point(529, 272)
		Me._K4FcsxTxt_8.MaxLength = 0
		Me._K4FcsxTxt_8.Name = "_K4FcsxTxt_8"
		Me._K4FcsxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4FcsxTxt_8.Size = New System.Drawing.Size(50, 20)
		Me._K4FcsxTxt_8.TabIndex = 283
		Me._K4FcsxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4EgsxTxt_8
		'
		Me._K4EgsxTxt_8.AcceptsReturn = True
		Me._K4EgsxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K4EgsxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4EgsxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4EgsxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4EgsxTxt.SetIndex(_K4EgsxTxt_8, CType(8, Short))
		Me._K4EgsxTxt_8.Location = New System.Drawing.Point(491, 272)
		Me._K4EgsxTxt_8.MaxLength = 0
		Me._K4EgsxTxt_8.Name = "_K4EgsxTxt_8"
		Me._K4EgsxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4EgsxTxt_8.Size = New System.Drawing.Size(29, 20)
		Me._K4EgsxTxt_8.TabIndex = 282
		Me._K4EgsxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4ApsxTxt_8
		'
		Me._K4ApsxTxt_8.AcceptsReturn = True
		Me._K4ApsxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K4ApsxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4ApsxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4ApsxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4ApsxTxt.SetIndex(_K4ApsxTxt_8, CType(8, Short))
		Me._K4ApsxTxt_8.Location = New System.Drawing.Point(452, 272)
		Me._K4ApsxTxt_8.MaxLength = 0
		Me._K4ApsxTxt_8.Name = "_K4ApsxTxt_8"
		Me._K4ApsxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4ApsxTxt_8.Size = New System.Drawing.Size(29, 20)
		Me._K4ApsxTxt_8.TabIndex = 281
		Me._K4ApsxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4BmaxTxt_8
		'
		Me._K4BmaxTxt_8.AcceptsReturn = True
		Me._K4BmaxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K4BmaxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4BmaxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4BmaxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4BmaxTxt.SetIndex(_K4BmaxTxt_8, CType(8, Short))
		Me._K4BmaxTxt_8.Location = New System.Drawing.Point(398, 272)
		Me._K4BmaxTxt_8.MaxLength = 0
		Me._K4BmaxTxt_8.Name = "_K4BmaxTxt_8"
		Me._K4BmaxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4BmaxTxt_8.Size = New System.Drawing.Size(50, 20)
		Me._K4BmaxTxt_8.TabIndex = 280
		Me._K4BmaxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4OstxTxt_8
		'
		Me._K4OstxTxt_8.AcceptsReturn = True
		Me._K4OstxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K4OstxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4OstxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4OstxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4OstxTxt.SetIndex(_K4OstxTxt_8, CType(8, Short))
		Me._K4OstxTxt_8.Location = New System.Drawing.Point(341, 272)
		Me._K4OstxTxt_8.MaxLength = 0
		Me._K4OstxTxt_8.Name = "_K4OstxTxt_8"
		Me._K4OstxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4OstxTxt_8.Size = New System.Drawing.Size(50, 20)
		Me._K4OstxTxt_8.TabIndex = 279
		Me._K4OstxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4GstxTxt_8
		'
		Me._K4GstxTxt_8.AcceptsReturn = True
		Me._K4GstxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K4GstxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4GstxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4GstxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4GstxTxt.SetIndex(_K4GstxTxt_8, CType(8, Short))
		Me._K4GstxTxt_8.Location = New System.Drawing.Point(292, 272)
		Me._K4GstxTxt_8.MaxLength = 0
		Me._K4GstxTxt_8.Name = "_K4GstxTxt_8"
		Me._K4GstxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4GstxTxt_8.Size = New System.Drawing.Size(42, 20)
		Me._K4GstxTxt_8.TabIndex = 278
		Me._K4GstxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4GpsxTxt_8
		'
		Me._K4GpsxTxt_8.AcceptsReturn = True
		Me._K4GpsxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K4GpsxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4GpsxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4GpsxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4GpsxTxt.SetIndex(_K4GpsxTxt_8, CType(8, Short))
		Me._K4GpsxTxt_8.Location = New System.Drawing.Point(232, 272)
		Me._K4GpsxTxt_8.MaxLength = 0
		Me._K4GpsxTxt_8.Name = "_K4GpsxTxt_8"
		Me._K4GpsxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4GpsxTxt_8.Size = New System.Drawing.Size(50, 20)
		Me._K4GpsxTxt_8.TabIndex = 277
		Me._K4GpsxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4GkdxTxt_8
		'
		Me._K4GkdxTxt_8.AcceptsReturn = True
		Me._K4GkdxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K4GkdxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4GkdxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4GkdxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4GkdxTxt.SetIndex(_K4GkdxTxt_8, CType(8, Short))
		Me._K4GkdxTxt_8.Location = New System.Drawing.Point(209, 272)
		Me._K4GkdxTxt_8.MaxLength = 0
		Me._K4GkdxTxt_8.Name = "_K4GkdxTxt_8"
		Me._K4GkdxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4GkdxTxt_8.Size = New System.Drawing.Size(15, 20)
		Me._K4GkdxTxt_8.TabIndex = 276
		Me._K4GkdxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4DutxTxt_8
		'
		Me._K4DutxTxt_8.AcceptsReturn = True
		Me._K4DutxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K4DutxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4DutxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4DutxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4DutxTxt.SetIndex(_K4DutxTxt_8, CType(8, Short))
		Me._K4DutxTxt_8.Location = New System.Drawing.Point(171, 272)
		Me._K4DutxTxt_8.MaxLength = 0
		Me._K4DutxTxt_8.Name = "_K4DutxTxt_8"
		Me._K4DutxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4DutxTxt_8.Size = New System.Drawing.Size(29, 20)
		Me._K4DutxTxt_8.TabIndex = 275
		Me._K4DutxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4FrqxTxt_8
		'
		Me._K4FrqxTxt_8.AcceptsReturn = True
		Me._K4FrqxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K4FrqxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4FrqxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4FrqxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4FrqxTxt.SetIndex(_K4FrqxTxt_8, CType(8, Short))
		Me._K4FrqxTxt_8.Location = New System.Drawing.Point(125, 272)
		Me._K4FrqxTxt_8.MaxLength = 0
		Me._K4FrqxTxt_8.Name = "_K4FrqxTxt_8"
		Me._K4FrqxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4FrqxTxt_8.Size = New System.Drawing.Size(42, 20)
		Me._K4FrqxTxt_8.TabIndex = 274
		Me._K4FrqxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4OutxTxt_8
		'
		Me._K4OutxTxt_8.AcceptsReturn = True
		Me._K4OutxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K4OutxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4OutxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4OutxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4OutxTxt.SetIndex(_K4OutxTxt_8, CType(8, Short))
		Me._K4OutxTxt_8.Location = New System.Drawing.Point(87, 272)
		Me._K4OutxTxt_8.MaxLength = 0
		Me._K4OutxTxt_8.Name = "_K4OutxTxt_8"
		Me._K4OutxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4OutxTxt_8.Size = New System.Drawing.Size(35, 20)
		Me._K4OutxTxt_8.TabIndex = 273
		Me._K4OutxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4SpdxTxt_8
		'
		Me._K4SpdxTxt_8.AcceptsReturn = True
		Me._K4SpdxTxt_8.BackColor = System.Drawing.SystemColors.Window
		Me._K4SpdxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4SpdxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4SpdxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4SpdxTxt.SetIndex(_K4SpdxTxt_8, CType(8, Short))
		Me._K4SpdxTxt_8.Location = New System.Drawing.Point(41, 272)
		Me._K4SpdxTxt_8.MaxLength = 0
		Me._K4SpdxTxt_8.Name = "_K4SpdxTxt_8"
		Me._K4SpdxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4SpdxTxt_8.Size = New System.Drawing.Size(42, 20)
		Me._K4SpdxTxt_8.TabIndex = 272
		Me._K4SpdxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4PtpxTxt_7
		'
		Me._K4PtpxTxt_7.AcceptsReturn = True
		Me._K4PtpxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K4PtpxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4PtpxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4PtpxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4PtpxTxt.SetIndex(_K4PtpxTxt_7, CType(7, Short))
		Me._K4PtpxTxt_7.Location = New System.Drawing.Point(586, 240)
		Me._K4PtpxTxt_7.MaxLength = 0
		Me._K4PtpxTxt_7.Name = "_K4PtpxTxt_7"
		Me._K4PtpxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4PtpxTxt_7.Size = New System.Drawing.Size(35, 20)
		Me._K4PtpxTxt_7.TabIndex = 270
		Me._K4PtpxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4FcsxTxt_7
		'
		Me._K4FcsxTxt_7.AcceptsReturn = True
		Me._K4FcsxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K4FcsxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4FcsxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4FcsxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4FcsxTxt.SetIndex(_K4FcsxTxt_7, CType(7, Short))
		Me._K4FcsxTxt_7.Location = New System.Drawing.Point(529, 240)
		Me._K4FcsxTxt_7.MaxLength = 0
		Me._K4FcsxTxt_7.Name = "_K4FcsxTxt_7"
		Me._K4FcsxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4FcsxTxt_7.Size = New System.Drawing.Size(50, 20)
		Me._K4FcsxTxt_7.TabIndex = 269
		Me._K4FcsxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4EgsxTxt_7
		'
		Me._K4EgsxTxt_7.AcceptsReturn = True
		Me._K4EgsxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K4EgsxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4EgsxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4EgsxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4EgsxTxt.SetIndex(_K4EgsxTxt_7, CType(7, Short))
		Me._K4EgsxTxt_7.Location = New System.Drawing.Point(491, 240)
		Me._K4EgsxTxt_7.MaxLength = 0
		Me._K4EgsxTxt_7.Name = "_K4EgsxTxt_7"
		Me._K4EgsxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4EgsxTxt_7.Size = New System.Drawing.Size(29, 20)
		Me._K4EgsxTxt_7.TabIndex = 268
		Me._K4EgsxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4ApsxTxt_7
		'
		Me._K4ApsxTxt_7.AcceptsReturn = True
		Me._K4ApsxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K4ApsxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4ApsxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4ApsxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4ApsxTxt.SetIndex(_K4ApsxTxt_7, CType(7, Short))
		Me._K4ApsxTxt_7.Location = New System.Drawing.Point(452, 240)
		Me._K4ApsxTxt_7.MaxLength = 0
		Me._K4ApsxTxt_7.Name = "_K4ApsxTxt_7"
		Me._K4ApsxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4ApsxTxt_7.Size = New System.Drawing.Size(29, 20)
		Me._K4ApsxTxt_7.TabIndex = 267
		Me._K4ApsxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4BmaxTxt_7
		'
		Me._K4BmaxTxt_7.AcceptsReturn = True
		Me._K4BmaxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K4BmaxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4BmaxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4BmaxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4BmaxTxt.SetIndex(_K4BmaxTxt_7, CType(7, Short))
		Me._K4BmaxTxt_7.Location = New System.Drawing.Point(398, 240)
		Me._K4BmaxTxt_7.MaxLength = 0
		Me._K4BmaxTxt_7.Name = "_K4BmaxTxt_7"
		Me._K4BmaxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4BmaxTxt_7.Size = New System.Drawing.Size(50, 20)
		Me._K4BmaxTxt_7.TabIndex = 266
		Me._K4BmaxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4OstxTxt_7
		'
		Me._K4OstxTxt_7.AcceptsReturn = True
		Me._K4OstxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K4OstxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4OstxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4OstxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4OstxTxt.SetIndex(_K4OstxTxt_7, CType(7, Short))
		Me._K4OstxTxt_7.Location = New System.Drawing.Point(341, 240)
		Me._K4OstxTxt_7.MaxLength = 0
		Me._K4OstxTxt_7.Name = "_K4OstxTxt_7"
		Me._K4OstxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4OstxTxt_7.Size = New System.Drawing.Size(50, 20)
		Me._K4OstxTxt_7.TabIndex = 265
		Me._K4OstxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4GstxTxt_7
		'
		Me._K4GstxTxt_7.AcceptsReturn = True
		Me._K4GstxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K4GstxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4GstxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4GstxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4GstxTxt.SetIndex(_K4GstxTxt_7, CType(7, Short))
		Me._K4GstxTxt_7.Location = New System.Drawing.Point(292, 240)
		Me._K4GstxTxt_7.MaxLength = 0
		Me._K4GstxTxt_7.Name = "_K4GstxTxt_7"
		Me._K4GstxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4GstxTxt_7.Size = New System.Drawing.Size(42, 20)
		Me._K4GstxTxt_7.TabIndex = 264
		Me._K4GstxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4GpsxTxt_7
		'
		Me._K4GpsxTxt_7.AcceptsReturn = True
		Me._K4GpsxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K4GpsxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4GpsxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4GpsxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4GpsxTxt.SetIndex(_K4GpsxTxt_7, CType(7, Short))
		Me._K4GpsxTxt_7.Location = New System.Drawing.Point(232, 240)
		Me._K4GpsxTxt_7.MaxLength = 0
		Me._K4GpsxTxt_7.Name = "_K4GpsxTxt_7"
		Me._K4GpsxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4GpsxTxt_7.Size = New System.Drawing.Size(50, 20)
		Me._K4GpsxTxt_7.TabIndex = 263
		Me._K4GpsxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4GkdxTxt_7
		'
		Me._K4GkdxTxt_7.AcceptsReturn = True
		Me._K4GkdxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K4GkdxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4GkdxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4GkdxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4GkdxTxt.SetIndex(_K4GkdxTxt_7, CType(7, Short))
		Me._K4GkdxTxt_7.Location = New System.Drawing.Point(209, 240)
		Me._K4GkdxTxt_7.MaxLength = 0
		Me._K4GkdxTxt_7.Name = "_K4GkdxTxt_7"
		Me._K4GkdxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4GkdxTxt_7.Size = New System.Drawing.Size(15, 20)
		Me._K4GkdxTxt_7.TabIndex = 262
		Me._K4GkdxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4DutxTxt_7
		'
		Me._K4DutxTxt_7.AcceptsReturn = True
		Me._K4DutxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K4DutxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4DutxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4DutxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4DutxTxt.SetIndex(_K4DutxTxt_7, CType(7, Short))
		Me._K4DutxTxt_7.Location = New System.Drawing.Point(171, 240)
		Me._K4DutxTxt_7.MaxLength = 0
		Me._K4DutxTxt_7.Name = "_K4DutxTxt_7"
		Me._K4DutxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4DutxTxt_7.Size = New System.Drawing.Size(29, 20)
		Me._K4DutxTxt_7.TabIndex = 261
		Me._K4DutxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4FrqxTxt_7
		'
		Me._K4FrqxTxt_7.AcceptsReturn = True
		Me._K4FrqxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K4FrqxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4FrqxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4FrqxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4FrqxTxt.SetIndex(_K4FrqxTxt_7, CType(7, Short))
		Me._K4FrqxTxt_7.Location = New System.Drawing.Point(125, 240)
		Me._K4FrqxTxt_7.MaxLength = 0
		Me._K4FrqxTxt_7.Name = "_K4FrqxTxt_7"
		Me._K4FrqxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4FrqxTxt_7.Size = New System.Drawing.Size(42, 20)
		Me._K4FrqxTxt_7.TabIndex = 260
		Me._K4FrqxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4OutxTxt_7
		'
		Me._K4OutxTxt_7.AcceptsReturn = True
		Me._K4OutxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K4OutxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4OutxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4OutxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4OutxTxt.SetIndex(_K4OutxTxt_7, CType(7, Short))
		Me._K4OutxTxt_7.Location = New System.Drawing.Point(87, 240)
		Me._K4OutxTxt_7.MaxLength = 0
		Me._K4OutxTxt_7.Name = "_K4OutxTxt_7"
		Me._K4OutxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4OutxTxt_7.Size = New System.Drawing.Size(35, 20)
		Me._K4OutxTxt_7.TabIndex = 259
		Me._K4OutxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4SpdxTxt_7
		'
		Me._K4SpdxTxt_7.AcceptsReturn = True
		Me._K4SpdxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._K4SpdxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4SpdxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4SpdxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4SpdxTxt.SetIndex(_K4SpdxTxt_7, CType(7, Short))
		Me._K4SpdxTxt_7.Location = New System.Drawing.Point(41, 240)
		Me._K4SpdxTxt_7.MaxLength = 0
		Me._K4SpdxTxt_7.Name = "_K4SpdxTxt_7"
		Me._K4SpdxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4SpdxTxt_7.Size = New System.Drawing.Size(42, 20)
		Me._K4SpdxTxt_7.TabIndex = 258
		Me._K4SpdxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4PtpxTxt_6
		'
		Me._K4PtpxTxt_6.AcceptsReturn = True
		Me._K4PtpxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K4PtpxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4PtpxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4PtpxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4PtpxTxt.SetIndex(_K4PtpxTxt_6, CType(6, Short))
		Me._K4PtpxTxt_6.Location = New System.Drawing.Point(586, 208)
		Me._K4PtpxTxt_6.MaxLength = 0
		Me._K4PtpxTxt_6.Name = "_K4PtpxTxt_6"
		Me._K4PtpxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4PtpxTxt_6.Size = New System.Drawing.Size(35, 20)
		Me._K4PtpxTxt_6.TabIndex = 256
		Me._K4PtpxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4FcsxTxt_6
		'
		Me._K4FcsxTxt_6.AcceptsReturn = True
		Me._K4FcsxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K4FcsxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4FcsxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4FcsxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4FcsxTxt.SetIndex(_K4FcsxTxt_6, CType(6, Short))
		Me._K4FcsxTxt_6.Location = New System.Drawing.Point(529, 208)
		Me._K4FcsxTxt_6.MaxLength = 0
		Me._K4FcsxTxt_6.Name = "_K4FcsxTxt_6"
		Me._K4FcsxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4FcsxTxt_6.Size = New System.Drawing.Size(50, 20)
		Me._K4FcsxTxt_6.TabIndex = 255
		Me._K4FcsxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4EgsxTxt_6
		'
		Me._K4EgsxTxt_6.AcceptsReturn = True
		Me._K4EgsxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K4EgsxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4EgsxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4EgsxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4EgsxTxt.SetIndex(_K4EgsxTxt_6, CType(6, Short))
		Me._K4EgsxTxt_6.Location = New System.Drawing.Point(491, 208)
		Me._K4EgsxTxt_6.MaxLength = 0
		Me._K4EgsxTxt_6.Name = "_K4EgsxTxt_6"
		Me._K4EgsxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4EgsxTxt_6.Size = New System.Drawing.Size(29, 20)
		Me._K4EgsxTxt_6.TabIndex = 254
		Me._K4EgsxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4ApsxTxt_6
		'
		Me._K4ApsxTxt_6.AcceptsReturn = True
		Me._K4ApsxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K4ApsxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4ApsxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4ApsxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4ApsxTxt.SetIndex(_K4ApsxTxt_6, CType(6, Short))
		Me._K4ApsxTxt_6.Location = New System.Drawing.Point(452, 208)
		Me._K4ApsxTxt_6.MaxLength = 0
		Me._K4ApsxTxt_6.Name = "_K4ApsxTxt_6"
		Me._K4ApsxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4ApsxTxt_6.Size = New System.Drawing.Size(29, 20)
		Me._K4ApsxTxt_6.TabIndex = 253
		Me._K4ApsxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4BmaxTxt_6
		'
		Me._K4BmaxTxt_6.AcceptsReturn = True
		Me._K4BmaxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K4BmaxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4BmaxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4BmaxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4BmaxTxt.SetIndex(_K4BmaxTxt_6, CType(6, Short))
		Me._K4BmaxTxt_6.Location = New System.Drawing.Point(398, 208)
		Me._K4BmaxTxt_6.MaxLength = 0
		Me._K4BmaxTxt_6.Name = "_K4BmaxTxt_6"
		Me._K4BmaxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4BmaxTxt_6.Size = New System.Drawing.Size(50, 20)
		Me._K4BmaxTxt_6.TabIndex = 252
		Me._K4BmaxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4OstxTxt_6
		'
		Me._K4OstxTxt_6.AcceptsReturn = True
		Me._K4OstxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K4OstxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4OstxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4OstxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4OstxTxt.SetIndex(_K4OstxTxt_6, CType(6, Short))
		Me._K4OstxTxt_6.Location = New System.Drawing.Point(341, 208)
		Me._K4OstxTxt_6.MaxLength = 0
		Me._K4OstxTxt_6.Name = "_K4OstxTxt_6"
		Me._K4OstxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4OstxTxt_6.Size = New System.Drawing.Size(50, 20)
		Me._K4OstxTxt_6.TabIndex = 251
		Me._K4OstxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4GstxTxt_6
		'
		Me._K4GstxTxt_6.AcceptsReturn = True
		Me._K4GstxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K4GstxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4GstxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4GstxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4GstxTxt.SetIndex(_K4GstxTxt_6, CType(6, Short))
		Me._K4GstxTxt_6.Location = New System.Drawing.Point(292, 208)
		Me._K4GstxTxt_6.MaxLength = 0
		Me._K4GstxTxt_6.Name = "_K4GstxTxt_6"
		Me._K4GstxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4GstxTxt_6.Size = New System.Drawing.Size(42, 20)
		Me._K4GstxTxt_6.TabIndex = 250
		Me._K4GstxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4GpsxTxt_6
		'
		Me._K4GpsxTxt_6.AcceptsReturn = True
		Me._K4GpsxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K4GpsxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4GpsxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4GpsxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4GpsxTxt.SetIndex(_K4GpsxTxt_6, CType(6, Short))
		Me._K4GpsxTxt_6.Location = New System.Drawing.Point(232, 208)
		Me._K4GpsxTxt_6.MaxLength = 0
		Me._K4GpsxTxt_6.Name = "_K4GpsxTxt_6"
		Me._K4GpsxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4GpsxTxt_6.Size = New System.Drawing.Size(50, 20)
		Me._K4GpsxTxt_6.TabIndex = 249
		Me._K4GpsxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4GkdxTxt_6
		'
		Me._K4GkdxTxt_6.AcceptsReturn = True
		Me._K4GkdxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K4GkdxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4GkdxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4GkdxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4GkdxTxt.SetIndex(_K4GkdxTxt_6, CType(6, Short))
		Me._K4GkdxTxt_6.Location = New System.Drawing.Point(209, 208)
		Me._K4GkdxTxt_6.MaxLength = 0
		Me._K4GkdxTxt_6.Name = "_K4GkdxTxt_6"
		Me._K4GkdxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4GkdxTxt_6.Size = New System.Drawing.Size(15, 20)
		Me._K4GkdxTxt_6.TabIndex = 248
		Me._K4GkdxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4DutxTxt_6
		'
		Me._K4DutxTxt_6.AcceptsReturn = True
		Me._K4DutxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K4DutxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4DutxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4DutxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4DutxTxt.SetIndex(_K4DutxTxt_6, CType(6, Short))
		Me._K4DutxTxt_6.Location = New System.Drawing.Point(171, 208)
		Me._K4DutxTxt_6.MaxLength = 0
		Me._K4DutxTxt_6.Name = "_K4DutxTxt_6"
		Me._K4DutxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4DutxTxt_6.Size = New System.Drawing.Size(29, 20)
		Me._K4DutxTxt_6.TabIndex = 247
		Me._K4DutxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4FrqxTxt_6
		'
		Me._K4FrqxTxt_6.AcceptsReturn = True
		Me._K4FrqxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K4FrqxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4FrqxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4FrqxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4FrqxTxt.SetIndex(_K4FrqxTxt_6, CType(6, Short))
		Me._K4FrqxTxt_6.Location = New System.Drawing.Point(125, 208)
		Me._K4FrqxTxt_6.MaxLength = 0
		Me._K4FrqxTxt_6.Name = "_K4FrqxTxt_6"
		Me._K4FrqxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4FrqxTxt_6.Size = New System.Drawing.Size(42, 20)
		Me._K4FrqxTxt_6.TabIndex = 246
		Me._K4FrqxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4OutxTxt_6
		'
		Me._K4OutxTxt_6.AcceptsReturn = True
		Me._K4OutxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K4OutxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4OutxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4OutxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4OutxTxt.SetIndex(_K4OutxTxt_6, CType(6, Short))
		Me._K4OutxTxt_6.Location = New System.Drawing.Point(87, 208)
		Me._K4OutxTxt_6.MaxLength = 0
		Me._K4OutxTxt_6.Name = "_K4OutxTxt_6"
		Me._K4OutxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4OutxTxt_6.Size = New System.Drawing.Size(35, 20)
		Me._K4OutxTxt_6.TabIndex = 245
		Me._K4OutxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4SpdxTxt_6
		'
		Me._K4SpdxTxt_6.AcceptsReturn = True
		Me._K4SpdxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._K4SpdxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4SpdxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4SpdxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4SpdxTxt.SetIndex(_K4SpdxTxt_6, CType(6, Short))
		Me._K4SpdxTxt_6.Location = New System.Drawing.Point(41, 208)
		Me._K4SpdxTxt_6.MaxLength = 0
		Me._K4SpdxTxt_6.Name = "_K4SpdxTxt_6"
		Me._K4SpdxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4SpdxTxt_6.Size = New System.Drawing.Size(42, 20)
		Me._K4SpdxTxt_6.TabIndex = 244
		Me._K4SpdxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4PtpxTxt_5
		'
		Me._K4PtpxTxt_5.AcceptsReturn = True
		Me._K4PtpxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K4PtpxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4PtpxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4PtpxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4PtpxTxt.SetIndex(_K4PtpxTxt_5, CType(5, Short))
		Me._K4PtpxTxt_5.Location = New System.Drawing.Point(586, 176)
		Me._K4PtpxTxt_5.MaxLength = 0
		Me._K4PtpxTxt_5.Name = "_K4PtpxTxt_5"
		Me._K4PtpxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4PtpxTxt_5.Size = New System.Drawing.Size(35, 20)
		Me._K4PtpxTxt_5.TabIndex = 242
		Me._K4PtpxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4FcsxTxt_5
		'
		Me._K4FcsxTxt_5.AcceptsReturn = True
		Me._K4FcsxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K4FcsxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4FcsxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4FcsxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4FcsxTxt.SetIndex(_K4FcsxTxt_5, CType(5, Short))
		Me._K4FcsxTxt_5.Location = New System.Drawing.Point(529, 176)
		Me._K4FcsxTxt_5.MaxLength = 0
		Me._K4FcsxTxt_5.Name = "_K4FcsxTxt_5"
		Me._K4FcsxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4FcsxTxt_5.Size = New System.Drawing.Size(50, 20)
		Me._K4FcsxTxt_5.TabIndex = 241
		Me._K4FcsxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4EgsxTxt_5
		'
		Me._K4EgsxTxt_5.AcceptsReturn = True
		Me._K4EgsxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K4EgsxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4EgsxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4EgsxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4EgsxTxt.SetIndex(_K4EgsxTxt_5, CType(5, Short))
		Me._K4EgsxTxt_5.Location = New System.Drawing.Point(491, 176)
		Me._K4EgsxTxt_5.MaxLength = 0
		Me._K4EgsxTxt_5.Name = "_K4EgsxTxt_5"
		Me._K4EgsxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4EgsxTxt_5.Size = New System.Drawing.Size(29, 20)
		Me._K4EgsxTxt_5.TabIndex = 240
		Me._K4EgsxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4ApsxTxt_5
		'
		Me._K4ApsxTxt_5.AcceptsReturn = True
		Me._K4ApsxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K4ApsxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4ApsxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4ApsxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4ApsxTxt.SetIndex(_K4ApsxTxt_5, CType(5, Short))
		Me._K4ApsxTxt_5.Location = New System.Drawing.Point(452, 176)
		Me._K4ApsxTxt_5.MaxLength = 0
		Me._K4ApsxTxt_5.Name = "_K4ApsxTxt_5"
		Me._K4ApsxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4ApsxTxt_5.Size = New System.Drawing.Size(29, 20)
		Me._K4ApsxTxt_5.TabIndex = 239
		Me._K4ApsxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4BmaxTxt_5
		'
		Me._K4BmaxTxt_5.AcceptsReturn = True
		Me._K4BmaxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K4BmaxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4BmaxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4BmaxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4BmaxTxt.SetIndex(_K4BmaxTxt_5, CType(5, Short))
		Me._K4BmaxTxt_5.Location = New System.Drawing.Point(398, 176)
		Me._K4BmaxTxt_5.MaxLength = 0
		Me._K4BmaxTxt_5.Name = "_K4BmaxTxt_5"
		Me._K4BmaxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4BmaxTxt_5.Size = New System.Drawing.Size(50, 20)
		Me._K4BmaxTxt_5.TabIndex = 238
		Me._K4BmaxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4OstxTxt_5
		'
		Me._K4OstxTxt_5.AcceptsReturn = True
		Me._K4OstxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K4OstxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4OstxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4OstxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4OstxTxt.SetIndex(_K4OstxTxt_5, CType(5, Short))
		Me._K4OstxTxt_5.Location = New System.Drawing.Point(341, 176)
		Me._K4OstxTxt_5.MaxLength = 0
		Me._K4OstxTxt_5.Name = "_K4OstxTxt_5"
		Me._K4OstxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4OstxTxt_5.Size = New System.Drawing.Size(50, 20)
		Me._K4OstxTxt_5.TabIndex = 237
		Me._K4OstxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4GstxTxt_5
		'
		Me._K4GstxTxt_5.AcceptsReturn = True
		Me._K4GstxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K4GstxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4GstxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4GstxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4GstxTxt.SetIndex(_K4GstxTxt_5, CType(5, Short))
		Me._K4GstxTxt_5.Location = New System.Drawing.Point(292, 176)
		Me._K4GstxTxt_5.MaxLength = 0
		Me._K4GstxTxt_5.Name = "_K4GstxTxt_5"
		Me._K4GstxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4GstxTxt_5.Size = New System.Drawing.Size(42, 20)
		Me._K4GstxTxt_5.TabIndex = 236
		Me._K4GstxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4GpsxTxt_5
		'
		Me._K4GpsxTxt_5.AcceptsReturn = True
		Me._K4GpsxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K4GpsxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4GpsxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4GpsxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4GpsxTxt.SetIndex(_K4GpsxTxt_5, CType(5, Short))
		Me._K4GpsxTxt_5.Location = New System.Drawing.Point(232, 176)
		Me._K4GpsxTxt_5.MaxLength = 0
		Me._K4GpsxTxt_5.Name = "_K4GpsxTxt_5"
		Me._K4GpsxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4GpsxTxt_5.Size = New System.Drawing.Size(50, 20)
		Me._K4GpsxTxt_5.TabIndex = 235
		Me._K4GpsxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4GkdxTxt_5
		'
		Me._K4GkdxTxt_5.AcceptsReturn = True
		Me._K4GkdxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K4GkdxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4GkdxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4GkdxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4GkdxTxt.SetIndex(_K4GkdxTxt_5, CType(5, Short))
		Me._K4GkdxTxt_5.Location = New System.Drawing.Point(209, 176)
		Me._K4GkdxTxt_5.MaxLength = 0
		Me._K4GkdxTxt_5.Name = "_K4GkdxTxt_5"
		Me._K4GkdxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4GkdxTxt_5.Size = New System.Drawing.Size(15, 20)
		Me._K4GkdxTxt_5.TabIndex = 234
		Me._K4GkdxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4DutxTxt_5
		'
		Me._K4DutxTxt_5.AcceptsReturn = True
		Me._K4DutxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K4DutxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4DutxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4DutxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4DutxTxt.SetIndex(_K4DutxTxt_5, CType(5, Short))
		Me._K4DutxTxt_5.Location = New System.Drawing.Point(171, 176)
		Me._K4DutxTxt_5.MaxLength = 0
		Me._K4DutxTxt_5.Name = "_K4DutxTxt_5"
		Me._K4DutxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4DutxTxt_5.Size = New System.Drawing.Size(29, 20)
		Me._K4DutxTxt_5.TabIndex = 233
		Me._K4DutxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4FrqxTxt_5
		'
		Me._K4FrqxTxt_5.AcceptsReturn = True
		Me._K4FrqxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K4FrqxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4FrqxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4FrqxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4FrqxTxt.SetIndex(_K4FrqxTxt_5, CType(5, Short))
		Me._K4FrqxTxt_5.Location = New System.Drawing.Point(125, 176)
		Me._K4FrqxTxt_5.MaxLength = 0
		Me._K4FrqxTxt_5.Name = "_K4FrqxTxt_5"
		Me._K4FrqxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._K4FrqxTxt_5.Size = New System.Drawing.Size(42, 20)
		Me._K4FrqxTxt_5.TabIndex = 232
		Me._K4FrqxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_K4OutxTxt_5
		'
		Me._K4OutxTxt_5.AcceptsReturn = True
		Me._K4OutxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._K4OutxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._K4OutxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._K4OutxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.K4OutxTxt.SetIndex(_K4OutxTxt_5, CType(5, Short))
		Me._K4OutxTxt_5.Location = New System.Drawing.Point(87, 176)
	End Sub
#End Region 
End Class
