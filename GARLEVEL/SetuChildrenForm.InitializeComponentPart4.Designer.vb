Partial Friend Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._Label1_50.Location = New System.Drawing.Point(124, 17)
		Me._Label1_50.Name = "_Label1_50"
		Me._Label1_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_50.Size = New System.Drawing.Size(37, 13)
		Me._Label1_50.TabIndex = 375
		Me._Label1_50.Text = "上限値"
		Me._Label1_50.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_51.AutoSize = True
		Me._Label1_51.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_51.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_51.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_51, CType(51, Short))
		Me._Label1_51.Location = New System.Drawing.Point(82, 17)
		Me._Label1_51.Name = "_Label1_51"
		Me._Label1_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_51.Size = New System.Drawing.Size(33, 13)
		Me._Label1_51.TabIndex = 374
		Me._Label1_51.Text = "?イプ"
		Me._Label1_51.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Frame1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_6.Controls.Add(Me._Frame1_9)
		Me._Frame1_6.Controls.Add(Me._DECtype5xCmb_4)
		Me._Frame1_6.Controls.Add(Me._DECmax4xTxt_4)
		Me._Frame1_6.Controls.Add(Me._DECtype4xCmb_4)
		Me._Frame1_6.Controls.Add(Me._DECmax3xTxt_4)
		Me._Frame1_6.Controls.Add(Me._DECtype3xCmb_4)
		Me._Frame1_6.Controls.Add(Me._DECmax2xTxt_4)
		Me._Frame1_6.Controls.Add(Me._DECtype2xCmb_4)
		Me._Frame1_6.Controls.Add(Me._DECmax1xTxt_4)
		Me._Frame1_6.Controls.Add(Me._DECtype1xCmb_4)
		Me._Frame1_6.Controls.Add(Me._Label1_52)
		Me._Frame1_6.Controls.Add(Me._Label1_53)
		Me._Frame1_6.Controls.Add(Me._DECFromValue4Lbl_4)
		Me._Frame1_6.Controls.Add(Me._Label1_55)
		Me._Frame1_6.Controls.Add(Me._DECFromValue3Lbl_4)
		Me._Frame1_6.Controls.Add(Me._Label1_57)
		Me._Frame1_6.Controls.Add(Me._DECFromValue2Lbl_4)
		Me._Frame1_6.Controls.Add(Me._Label1_59)
		Me._Frame1_6.Controls.Add(Me._DECFromValue1Lbl_4)
		Me._Frame1_6.Controls.Add(Me._Label1_61)
		Me._Frame1_6.Controls.Add(Me._Label1_62)
		Me._Frame1_6.Controls.Add(Me._Label1_63)
		Me._Frame1_6.Controls.Add(Me._Label1_64)
		Me._Frame1_6.Font = New System.Drawing.Font("MS PGothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_6, CType(6, Short))
		Me._Frame1_6.Location = New System.Drawing.Point(2, 212)
		Me._Frame1_6.Name = "_Frame1_6"
		Me._Frame1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_6.Size = New System.Drawing.Size(230, 201)
		Me._Frame1_6.TabIndex = 359
		Me._Frame1_6.TabStop = False
		Me._Frame1_6.Text = "?状(角・長角)"
		Me._Frame1_9.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_9.Controls.Add(Me._DECchekx1Opt_4)
		Me._Frame1_9.Controls.Add(Me._DECchekx0Opt_4)
		Me._Frame1_9.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_9, CType(9, Short))
		Me._Frame1_9.Location = New System.Drawing.Point(21, 152)
		Me._Frame1_9.Name = "_Frame1_9"
		Me._Frame1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_9.Size = New System.Drawing.Size(194, 41)
		Me._Frame1_9.TabIndex = 833
		Me._Frame1_9.TabStop = False
		Me._Frame1_9.Text = "判定条件"
		Me._DECchekx1Opt_4.AutoSize = True
		Me._DECchekx1Opt_4.BackColor = System.Drawing.SystemColors.Control
		Me._DECchekx1Opt_4.Checked = True
		Me._DECchekx1Opt_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECchekx1Opt_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECchekx1Opt.SetIndex(Me._DECchekx1Opt_4, CType(4, Short))
		Me._DECchekx1Opt_4.Location = New System.Drawing.Point(104, 16)
		Me._DECchekx1Opt_4.Name = "_DECchekx1Opt_4"
		Me._DECchekx1Opt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECchekx1Opt_4.Size = New System.Drawing.Size(45, 17)
		Me._DECchekx1Opt_4.TabIndex = 39
		Me._DECchekx1Opt_4.TabStop = True
		Me._DECchekx1Opt_4.Text = "長さ"
		Me._DECchekx1Opt_4.UseVisualStyleBackColor = False
		Me._DECchekx0Opt_4.AutoSize = True
		Me._DECchekx0Opt_4.BackColor = System.Drawing.SystemColors.Control
		Me._DECchekx0Opt_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECchekx0Opt_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECchekx0Opt.SetIndex(Me._DECchekx0Opt_4, CType(4, Short))
		Me._DECchekx0Opt_4.Location = New System.Drawing.Point(20, 16)
		Me._DECchekx0Opt_4.Name = "_DECchekx0Opt_4"
		Me._DECchekx0Opt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECchekx0Opt_4.Size = New System.Drawing.Size(35, 17)
		Me._DECchekx0Opt_4.TabIndex = 38
		Me._DECchekx0Opt_4.TabStop = True
		Me._DECchekx0Opt_4.Text = "幅"
		Me._DECchekx0Opt_4.UseVisualStyleBackColor = False
		Me._DECtype5xCmb_4.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype5xCmb_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype5xCmb_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype5xCmb_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype5xCmb_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype5xCmb.SetIndex(Me._DECtype5xCmb_4, CType(4, Short))
		Me._DECtype5xCmb_4.Location = New System.Drawing.Point(77, 128)
		Me._DECtype5xCmb_4.Name = "_DECtype5xCmb_4"
		Me._DECtype5xCmb_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype5xCmb_4.Size = New System.Drawing.Size(45, 21)
		Me._DECtype5xCmb_4.TabIndex = 37
		Me._DECmax4xTxt_4.AcceptsReturn = True
		Me._DECmax4xTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax4xTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax4xTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax4xTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax4xTxt.SetIndex(Me._DECmax4xTxt_4, CType(4, Short))
		Me._DECmax4xTxt_4.Location = New System.Drawing.Point(138, 104)
		Me._DECmax4xTxt_4.MaxLength = 0
		Me._DECmax4xTxt_4.Name = "_DECmax4xTxt_4"
		Me._DECmax4xTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECmax4xTxt_4.Size = New System.Drawing.Size(70, 20)
		Me._DECmax4xTxt_4.TabIndex = 36
		Me._DECmax4xTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype4xCmb_4.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype4xCmb_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype4xCmb_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype4xCmb_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype4xCmb_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype4xCmb.SetIndex(Me._DECtype4xCmb_4, CType(4, Short))
		Me._DECtype4xCmb_4.Location = New System.Drawing.Point(77, 104)
		Me._DECtype4xCmb_4.Name = "_DECtype4xCmb_4"
		Me._DECtype4xCmb_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype4xCmb_4.Size = New System.Drawing.Size(45, 21)
		Me._DECtype4xCmb_4.TabIndex = 35
		Me._DECmax3xTxt_4.AcceptsReturn = True
		Me._DECmax3xTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax3xTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax3xTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax3xTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax3xTxt.SetIndex(Me._DECmax3xTxt_4, CType(4, Short))
		Me._DECmax3xTxt_4.Location = New System.Drawing.Point(138, 80)
		Me._DECmax3xTxt_4.MaxLength = 0
		Me._DECmax3xTxt_4.Name = "_DECmax3xTxt_4"
		Me._DECmax3xTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECmax3xTxt_4.Size = New System.Drawing.Size(70, 20)
		Me._DECmax3xTxt_4.TabIndex = 34
		Me._DECmax3xTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype3xCmb_4.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype3xCmb_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype3xCmb_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype3xCmb_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype3xCmb_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype3xCmb.SetIndex(Me._DECtype3xCmb_4, CType(4, Short))
		Me._DECtype3xCmb_4.Location = New System.Drawing.Point(77, 80)
		Me._DECtype3xCmb_4.Name = "_DECtype3xCmb_4"
		Me._DECtype3xCmb_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype3xCmb_4.Size = New System.Drawing.Size(45, 21)
		Me._DECtype3xCmb_4.TabIndex = 33
		Me._DECmax2xTxt_4.AcceptsReturn = True
		Me._DECmax2xTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax2xTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax2xTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax2xTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax2xTxt.SetIndex(Me._DECmax2xTxt_4, CType(4, Short))
		Me._DECmax2xTxt_4.Location = New System.Drawing.Point(138, 56)
		Me._DECmax2xTxt_4.MaxLength = 0
		Me._DECmax2xTxt_4.Name = "_DECmax2xTxt_4"
		Me._DECmax2xTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECmax2xTxt_4.Size = New System.Drawing.Size(70, 20)
		Me._DECmax2xTxt_4.TabIndex = 32
		Me._DECmax2xTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype2xCmb_4.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype2xCmb_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype2xCmb_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype2xCmb_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype2xCmb_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype2xCmb.SetIndex(Me._DECtype2xCmb_4, CType(4, Short))
		Me._DECtype2xCmb_4.Location = New System.Drawing.Point(77, 56)
		Me._DECtype2xCmb_4.Name = "_DECtype2xCmb_4"
		Me._DECtype2xCmb_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype2xCmb_4.Size = New System.Drawing.Size(45, 21)
		Me._DECtype2xCmb_4.TabIndex = 31
		Me._DECmax1xTxt_4.AcceptsReturn = True
		Me._DECmax1xTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax1xTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax1xTxt_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax1xTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax1xTxt.SetIndex(Me._DECmax1xTxt_4, CType(4, Short))
		Me._DECmax1xTxt_4.Location = New System.Drawing.Point(138, 32)
		Me._DECmax1xTxt_4.MaxLength = 0
		Me._DECmax1xTxt_4.Name = "_DECmax1xTxt_4"
		Me._DECmax1xTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECmax1xTxt_4.Size = New System.Drawing.Size(70, 20)
		Me._DECmax1xTxt_4.TabIndex = 30
		Me._DECmax1xTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype1xCmb_4.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype1xCmb_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype1xCmb_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype1xCmb_4.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype1xCmb_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype1xCmb.SetIndex(Me._DECtype1xCmb_4, CType(4, Short))
		Me._DECtype1xCmb_4.Location = New System.Drawing.Point(77, 32)
		Me._DECtype1xCmb_4.Name = "_DECtype1xCmb_4"
		Me._DECtype1xCmb_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype1xCmb_4.Size = New System.Drawing.Size(45, 21)
		Me._DECtype1xCmb_4.TabIndex = 29
		Me._Label1_52.AutoSize = True
		Me._Label1_52.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_52.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_52, CType(52, Short))
		Me._Label1_52.Location = New System.Drawing.Point(138, 132)
		Me._Label1_52.Name = "_Label1_52"
		Me._Label1_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_52.Size = New System.Drawing.Size(17, 13)
		Me._Label1_52.TabIndex = 372
		Me._Label1_52.Text = "∞"
		Me._Label1_53.AutoSize = True
		Me._Label1_53.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_53.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_53, CType(53, Short))
		Me._Label1_53.Location = New System.Drawing.Point(121, 132)
		Me._Label1_53.Name = "_Label1_53"
		Me._Label1_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_53.Size = New System.Drawing.Size(17, 13)
		Me._Label1_53.TabIndex = 371
		Me._Label1_53.Text = "≦"
		Me._DECFromValue4Lbl_4.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue4Lbl_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue4Lbl_4.Font = New System.Drawing.Font("MS PGothic", 9.0!)
        Me._DECFromValue4Lbl_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue4Lbl.SetIndex(Me._DECFromValue4Lbl_4, CType(4, Short))
		Me._DECFromValue4Lbl_4.Location = New System.Drawing.Point(5, 128)
		Me._DECFromValue4Lbl_4.Name = "_DECFromValue4Lbl_4"
		Me._DECFromValue4Lbl_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECFromValue4Lbl_4.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue4Lbl_4.TabIndex = 370
		Me._DECFromValue4Lbl_4.Text = "99999.999＜"
        Me._DECFromValue4Lbl_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_55.AutoSize = True
		Me._Label1_55.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_55.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_55, CType(55, Short))
		Me._Label1_55.Location = New System.Drawing.Point(121, 108)
		Me._Label1_55.Name = "_Label1_55"
		Me._Label1_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_55.Size = New System.Drawing.Size(17, 13)
		Me._Label1_55.TabIndex = 369
		Me._Label1_55.Text = "≦"
		Me._DECFromValue3Lbl_4.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue3Lbl_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECFromValue3Lbl_4.Font = New System.Drawing.Font("MS PGothic", 9.0!)
        Me._DECFromValue3Lbl_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue3Lbl.SetIndex(Me._DECFromValue3Lbl_4, CType(4, Short))
		Me._DECFromValue3Lbl_4.Location = New System.Drawing.Point(5, 104)
		Me._DECFromValue3Lbl_4.Name = "_DECFromValue3Lbl_4"
		Me._DECFromValue3Lbl_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECFromValue3Lbl_4.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue3Lbl_4.TabIndex = 368
		Me._DECFromValue3Lbl_4.Text = "99999.999＜"
        Me._DECFromValue3Lbl_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_57.AutoSize = True
		Me._Label1_57.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_57.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_57, CType(57, Short))
		Me._Label1_57.Location = New System.Drawing.Point(121, 84)
		Me._Label1_57.Name = "_Label1_57"
		Me._Label1_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_57.Size = New System.Drawing.Size(17, 13)
		Me._Label1_57.TabIndex = 367
		Me._Label1_57.Text = "≦"
		Me._DECFromValue2Lbl_4.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue2Lbl_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECFromValue2Lbl_4.Font = New System.Drawing.Font("MS PGothic", 9.0!)
		Me._DECFromValue2Lbl_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue2Lbl.SetIndex(Me._DECFromValue2Lbl_4, CType(4, Short))
		Me._DECFromValue2Lbl_4.Location = New System.Drawing.Point(5, 80)
		Me._DECFromValue2Lbl_4.Name = "_DECFromValue2Lbl_4"
		Me._DECFromValue2Lbl_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECFromValue2Lbl_4.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue2Lbl_4.TabIndex = 366
		Me._DECFromValue2Lbl_4.Text = "99999.999＜"
        Me._DECFromValue2Lbl_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_59.AutoSize = True
		Me._Label1_59.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_59.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_59, CType(59, Short))
		Me._Label1_59.Location = New System.Drawing.Point(121, 60)
		Me._Label1_59.Name = "_Label1_59"
		Me._Label1_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_59.Size = New System.Drawing.Size(17, 13)
		Me._Label1_59.TabIndex = 365
		Me._Label1_59.Text = "≦"
		Me._DECFromValue1Lbl_4.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue1Lbl_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECFromValue1Lbl_4.Font = New System.Drawing.Font("MS PGothic", 9.0!)
		Me._DECFromValue1Lbl_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue1Lbl.SetIndex(Me._DECFromValue1Lbl_4, CType(4, Short))
		Me._DECFromValue1Lbl_4.Location = New System.Drawing.Point(5, 56)
		Me._DECFromValue1Lbl_4.Name = "_DECFromValue1Lbl_4"
		Me._DECFromValue1Lbl_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECFromValue1Lbl_4.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue1Lbl_4.TabIndex = 364
		Me._DECFromValue1Lbl_4.Text = "99999.999＜"
        Me._DECFromValue1Lbl_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_61.AutoSize = True
		Me._Label1_61.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_61.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_61.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_61, CType(61, Short))
		Me._Label1_61.Location = New System.Drawing.Point(121, 36)
		Me._Label1_61.Name = "_Label1_61"
		Me._Label1_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_61.Size = New System.Drawing.Size(17, 13)
		Me._Label1_61.TabIndex = 363
		Me._Label1_61.Text = "≦"
		Me._Label1_62.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_62.Font = New System.Drawing.Font("MS PGothic", 9.0!)
		Me._Label1_62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_62, CType(62, Short))
		Me._Label1_62.Location = New System.Drawing.Point(5, 32)
		Me._Label1_62.Name = "_Label1_62"
		Me._Label1_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_62.Size = New System.Drawing.Size(67, 16)
		Me._Label1_62.TabIndex = 362
		Me._Label1_62.Text = "00000.000＜"
        Me._Label1_62.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_63.AutoSize = True
		Me._Label1_63.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_63.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_63.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_63, CType(63, Short))
		Me._Label1_63.Location = New System.Drawing.Point(125, 16)
		Me._Label1_63.Name = "_Label1_63"
		Me._Label1_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_63.Size = New System.Drawing.Size(37, 13)
		Me._Label1_63.TabIndex = 361
		Me._Label1_63.Text = "上限値"
		Me._Label1_63.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_64.AutoSize = True
		Me._Label1_64.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_64.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_64.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_64, CType(64, Short))
		Me._Label1_64.Location = New System.Drawing.Point(85, 16)
		Me._Label1_64.Name = "_Label1_64"
		Me._Label1_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_64.Size = New System.Drawing.Size(33, 13)
		Me._Label1_64.TabIndex = 360
		Me._Label1_64.Text = "?イプ"
		Me._Label1_64.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Frame1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_7.Controls.Add(Me._Frame1_10)
		Me._Frame1_7.Controls.Add(Me._DECtype1xCmb_5)
		Me._Frame1_7.Controls.Add(Me._DECmax1xTxt_5)
		Me._Frame1_7.Controls.Add(Me._DECtype2xCmb_5)
		Me._Frame1_7.Controls.Add(Me._DECmax2xTxt_5)
		Me._Frame1_7.Controls.Add(Me._DECtype3xCmb_5)
		Me._Frame1_7.Controls.Add(Me._DECmax3xTxt_5)
		Me._Frame1_7.Controls.Add(Me._DECtype4xCmb_5)
		Me._Frame1_7.Controls.Add(Me._DECmax4xTxt_5)
		Me._Frame1_7.Controls.Add(Me._DECtype5xCmb_5)
		Me._Frame1_7.Controls.Add(Me._Label1_65)
		Me._Frame1_7.Controls.Add(Me._Label1_66)
		Me._Frame1_7.Controls.Add(Me._Label1_67)
		Me._Frame1_7.Controls.Add(Me._Label1_68)
		Me._Frame1_7.Controls.Add(Me._DECFromValue1Lbl_5)
		Me._Frame1_7.Controls.Add(Me._Label1_70)
		Me._Frame1_7.Controls.Add(Me._DECFromValue2Lbl_5)
		Me._Frame1_7.Controls.Add(Me._Label1_72)
		Me._Frame1_7.Controls.Add(Me._DECFromValue3Lbl_5)
		Me._Frame1_7.Controls.Add(Me._Label1_75)
		Me._Frame1_7.Controls.Add(Me._DECFromValue4Lbl_5)
		Me._Frame1_7.Controls.Add(Me._Label1_78)
		Me._Frame1_7.Controls.Add(Me._Label1_79)
		Me._Frame1_7.Font = New System.Drawing.Font("MS PGothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_7, CType(7, Short))
		Me._Frame1_7.Location = New System.Drawing.Point(237, 212)
		Me._Frame1_7.Name = "_Frame1_7"
		Me._Frame1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_7.Size = New System.Drawing.Size(232, 201)
		Me._Frame1_7.TabIndex = 345
		Me._Frame1_7.TabStop = False
		Me._Frame1_7.Text = "?状(ＳＤ・ＤＤ)"
		Me._Frame1_10.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_10.Controls.Add(Me._DECchekx1Opt_5)
		Me._Frame1_10.Controls.Add(Me._DECchekx0Opt_5)
		Me._Frame1_10.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_10, CType(10, Short))
		Me._Frame1_10.Location = New System.Drawing.Point(21, 152)
		Me._Frame1_10.Name = "_Frame1_10"
		Me._Frame1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_10.Size = New System.Drawing.Size(194, 41)
		Me._Frame1_10.TabIndex = 834
		Me._Frame1_10.TabStop = False
		Me._Frame1_10.Text = "判定条件"
		Me._DECchekx1Opt_5.AutoSize = True
		Me._DECchekx1Opt_5.BackColor = System.Drawing.SystemColors.Control
		Me._DECchekx1Opt_5.Checked = True
		Me._DECchekx1Opt_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECchekx1Opt_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECchekx1Opt.SetIndex(Me._DECchekx1Opt_5, CType(5, Short))
		Me._DECchekx1Opt_5.Location = New System.Drawing.Point(104, 16)
		Me._DECchekx1Opt_5.Name = "_DECchekx1Opt_5"
		Me._DECchekx1Opt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECchekx1Opt_5.Size = New System.Drawing.Size(45, 17)
		Me._DECchekx1Opt_5.TabIndex = 50
		Me._DECchekx1Opt_5.TabStop = True
		Me._DECchekx1Opt_5.Text = "長さ"
		Me._DECchekx1Opt_5.UseVisualStyleBackColor = False
		Me._DECchekx0Opt_5.AutoSize = True
		Me._DECchekx0Opt_5.BackColor = System.Drawing.SystemColors.Control
		Me._DECchekx0Opt_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECchekx0Opt_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECchekx0Opt.SetIndex(Me._DECchekx0Opt_5, CType(5, Short))
		Me._DECchekx0Opt_5.Location = New System.Drawing.Point(20, 16)
		Me._DECchekx0Opt_5.Name = "_DECchekx0Opt_5"
		Me._DECchekx0Opt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECchekx0Opt_5.Size = New System.Drawing.Size(35, 17)
		Me._DECchekx0Opt_5.TabIndex = 49
		Me._DECchekx0Opt_5.TabStop = True
		Me._DECchekx0Opt_5.Text = "幅"
		Me._DECchekx0Opt_5.UseVisualStyleBackColor = False
		Me._DECtype1xCmb_5.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype1xCmb_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype1xCmb_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype1xCmb_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype1xCmb_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype1xCmb.SetIndex(Me._DECtype1xCmb_5, CType(5, Short))
		Me._DECtype1xCmb_5.Location = New System.Drawing.Point(79, 32)
		Me._DECtype1xCmb_5.Name = "_DECtype1xCmb_5"
		Me._DECtype1xCmb_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype1xCmb_5.Size = New System.Drawing.Size(45, 21)
		Me._DECtype1xCmb_5.TabIndex = 40
		Me._DECmax1xTxt_5.AcceptsReturn = True
		Me._DECmax1xTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax1xTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax1xTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax1xTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax1xTxt.SetIndex(Me._DECmax1xTxt_5, CType(5, Short))
		Me._DECmax1xTxt_5.Location = New System.Drawing.Point(140, 32)
		Me._DECmax1xTxt_5.MaxLength = 0
		Me._DECmax1xTxt_5.Name = "_DECmax1xTxt_5"
		Me._DECmax1xTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECmax1xTxt_5.Size = New System.Drawing.Size(70, 20)
		Me._DECmax1xTxt_5.TabIndex = 41
		Me._DECmax1xTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype2xCmb_5.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype2xCmb_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype2xCmb_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype2xCmb_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype2xCmb_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype2xCmb.SetIndex(Me._DECtype2xCmb_5, CType(5, Short))
		Me._DECtype2xCmb_5.Location = New System.Drawing.Point(79, 56)
		Me._DECtype2xCmb_5.Name = "_DECtype2xCmb_5"
		Me._DECtype2xCmb_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype2xCmb_5.Size = New System.Drawing.Size(45, 21)
		Me._DECtype2xCmb_5.TabIndex = 42
		Me._DECmax2xTxt_5.AcceptsReturn = True
		Me._DECmax2xTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax2xTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax2xTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax2xTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax2xTxt.SetIndex(Me._DECmax2xTxt_5, CType(5, Short))
		Me._DECmax2xTxt_5.Location = New System.Drawing.Point(140, 56)
		Me._DECmax2xTxt_5.MaxLength = 0
		Me._DECmax2xTxt_5.Name = "_DECmax2xTxt_5"
		Me._DECmax2xTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECmax2xTxt_5.Size = New System.Drawing.Size(70, 20)
		Me._DECmax2xTxt_5.TabIndex = 43
		Me._DECmax2xTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype3xCmb_5.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype3xCmb_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype3xCmb_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype3xCmb_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype3xCmb_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype3xCmb.SetIndex(Me._DECtype3xCmb_5, CType(5, Short))
		Me._DECtype3xCmb_5.Location = New System.Drawing.Point(79, 80)
		Me._DECtype3xCmb_5.Name = "_DECtype3xCmb_5"
		Me._DECtype3xCmb_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype3xCmb_5.Size = New System.Drawing.Size(45, 21)
		Me._DECtype3xCmb_5.TabIndex = 44
		Me._DECmax3xTxt_5.AcceptsReturn = True
		Me._DECmax3xTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax3xTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax3xTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax3xTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax3xTxt.SetIndex(Me._DECmax3xTxt_5, CType(5, Short))
		Me._DECmax3xTxt_5.Location = New System.Drawing.Point(140, 80)
		Me._DECmax3xTxt_5.MaxLength = 0
		Me._DECmax3xTxt_5.Name = "_DECmax3xTxt_5"
		Me._DECmax3xTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECmax3xTxt_5.Size = New System.Drawing.Size(70, 20)
		Me._DECmax3xTxt_5.TabIndex = 45
		Me._DECmax3xTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype4xCmb_5.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype4xCmb_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype4xCmb_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype4xCmb_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype4xCmb_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype4xCmb.SetIndex(Me._DECtype4xCmb_5, CType(5, Short))
		Me._DECtype4xCmb_5.Location = New System.Drawing.Point(79, 104)
		Me._DECtype4xCmb_5.Name = "_DECtype4xCmb_5"
		Me._DECtype4xCmb_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype4xCmb_5.Size = New System.Drawing.Size(45, 21)
		Me._DECtype4xCmb_5.TabIndex = 46
		Me._DECmax4xTxt_5.AcceptsReturn = True
		Me._DECmax4xTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax4xTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax4xTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax4xTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax4xTxt.SetIndex(Me._DECmax4xTxt_5, CType(5, Short))
		Me._DECmax4xTxt_5.Location = New System.Drawing.Point(140, 104)
		Me._DECmax4xTxt_5.MaxLength = 0
		Me._DECmax4xTxt_5.Name = "_DECmax4xTxt_5"
		Me._DECmax4xTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECmax4xTxt_5.Size = New System.Drawing.Size(70, 20)
		Me._DECmax4xTxt_5.TabIndex = 47
		Me._DECmax4xTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype5xCmb_5.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype5xCmb_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype5xCmb_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype5xCmb_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype5xCmb_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype5xCmb.SetIndex(Me._DECtype5xCmb_5, CType(5, Short))
		Me._DECtype5xCmb_5.Location = New System.Drawing.Point(79, 128)
		Me._DECtype5xCmb_5.Name = "_DECtype5xCmb_5"
		Me._DECtype5xCmb_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype5xCmb_5.Size = New System.Drawing.Size(45, 21)
		Me._DECtype5xCmb_5.TabIndex = 48
		Me._Label1_65.AutoSize = True
		Me._Label1_65.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_65.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_65.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_65.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_65, CType(65, Short))
		Me._Label1_65.Location = New System.Drawing.Point(85, 16)
		Me._Label1_65.Name = "_Label1_65"
		Me._Label1_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_65.Size = New System.Drawing.Size(33, 13)
		Me._Label1_65.TabIndex = 358
		Me._Label1_65.Text = "?イプ"
		Me._Label1_65.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_66.AutoSize = True
		Me._Label1_66.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_66.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_66.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_66, CType(66, Short))
		Me._Label1_66.Location = New System.Drawing.Point(126, 16)
		Me._Label1_66.Name = "_Label1_66"
		Me._Label1_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_66.Size = New System.Drawing.Size(37, 13)
		Me._Label1_66.TabIndex = 357
		Me._Label1_66.Text = "上限値"
		Me._Label1_66.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_67.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_67.Font = New System.Drawing.Font("MS PGothic", 9.0!)
		Me._Label1_67.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_67, CType(67, Short))
		Me._Label1_67.Location = New System.Drawing.Point(7, 32)
		Me._Label1_67.Name = "_Label1_67"
		Me._Label1_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_67.Size = New System.Drawing.Size(67, 16)
		Me._Label1_67.TabIndex = 356
		Me._Label1_67.Text = "00000.000＜"
        Me._Label1_67.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_68.AutoSize = True
		Me._Label1_68.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_68.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_68.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_68.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_68, CType(68, Short))
		Me._Label1_68.Location = New System.Drawing.Point(123, 36)
		Me._Label1_68.Name = "_Label1_68"
		Me._Label1_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_68.Size = New System.Drawing.Size(17, 13)
		Me._Label1_68.TabIndex = 355
		Me._Label1_68.Text = "≦"
		Me._DECFromValue1Lbl_5.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue1Lbl_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECFromValue1Lbl_5.Font = New System.Drawing.Font("MS PGothic", 9.0!)
		Me._DECFromValue1Lbl_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue1Lbl.SetIndex(Me._DECFromValue1Lbl_5, CType(5, Short))
		Me._DECFromValue1Lbl_5.Location = New System.Drawing.Point(7, 56)
		Me._DECFromValue1Lbl_5.Name = "_DECFromValue1Lbl_5"
		Me._DECFromValue1Lbl_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECFromValue1Lbl_5.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue1Lbl_5.TabIndex = 354
		Me._DECFromValue1Lbl_5.Text = "99999.999＜"
        Me._DECFromValue1Lbl_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_70.AutoSize = True
		Me._Label1_70.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_70.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_70.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_70, CType(70, Short))
		Me._Label1_70.Location = New System.Drawing.Point(123, 60)
		Me._Label1_70.Name = "_Label1_70"
		Me._Label1_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_70.Size = New System.Drawing.Size(17, 13)
		Me._Label1_70.TabIndex = 353
		Me._Label1_70.Text = "≦"
		Me._DECFromValue2Lbl_5.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue2Lbl_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECFromValue2Lbl_5.Font = New System.Drawing.Font("MS PGothic", 9.0!)
		Me._DECFromValue2Lbl_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue2Lbl.SetIndex(Me._DECFromValue2Lbl_5, CType(5, Short))
		Me._DECFromValue2Lbl_5.Location = New System.Drawing.Point(7, 80)
		Me._DECFromValue2Lbl_5.Name = "_DECFromValue2Lbl_5"
		Me._DECFromValue2Lbl_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECFromValue2Lbl_5.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue2Lbl_5.TabIndex = 352
		Me._DECFromValue2Lbl_5.Text = "99999.999＜"
        Me._DECFromValue2Lbl_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_72.AutoSize = True
		Me._Label1_72.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_72.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_72.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_72, CType(72, Short))
		Me._Label1_72.Location = New System.Drawing.Point(123, 84)
		Me._Label1_72.Name = "_Label1_72"
		Me._Label1_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_72.Size = New System.Drawing.Size(17, 13)
		Me._Label1_72.TabIndex = 351
		Me._Label1_72.Text = "≦"
		Me._DECFromValue3Lbl_5.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue3Lbl_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECFromValue3Lbl_5.Font = New System.Drawing.Font("MS PGothic", 9.0!)
		Me._DECFromValue3Lbl_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue3Lbl.SetIndex(Me._DECFromValue3Lbl_5, CType(5, Short))
		Me._DECFromValue3Lbl_5.Location = New System.Drawing.Point(7, 104)
		Me._DECFromValue3Lbl_5.Name = "_DECFromValue3Lbl_5"
		Me._DECFromValue3Lbl_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECFromValue3Lbl_5.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue3Lbl_5.TabIndex = 350
		Me._DECFromValue3Lbl_5.Text = "99999.999＜"
        Me._DECFromValue3Lbl_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_75.AutoSize = True
		Me._Label1_75.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_75.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_75.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_75.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_75, CType(75, Short))
		Me._Label1_75.Location = New System.Drawing.Point(123, 108)
		Me._Label1_75.Name = "_Label1_75"
		Me._Label1_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_75.Size = New System.Drawing.Size(17, 13)
		Me._Label1_75.TabIndex = 349
		Me._Label1_75.Text = "≦"
		Me._DECFromValue4Lbl_5.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue4Lbl_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECFromValue4Lbl_5.Font = New System.Drawing.Font("MS PGothic", 9.0!)
		Me._DECFromValue4Lbl_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue4Lbl.SetIndex(Me._DECFromValue4Lbl_5, CType(5, Short))
		Me._DECFromValue4Lbl_5.Location = New System.Drawing.Point(7, 128)
		Me._DECFromValue4Lbl_5.Name = "_DECFromValue4Lbl_5"
		Me._DECFromValue4Lbl_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECFromValue4Lbl_5.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue4Lbl_5.TabIndex = 348
		Me._DECFromValue4Lbl_5.Text = "99999.999＜"
        Me._DECFromValue4Lbl_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_78.AutoSize = True
		Me._Label1_78.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_78.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_78.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_78.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_78, CType(78, Short))
		Me._Label1_78.Location = New System.Drawing.Point(123, 132)
		Me._Label1_78.Name = "_Label1_78"
		Me._Label1_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_78.Size = New System.Drawing.Size(17, 13)
		Me._Label1_78.TabIndex = 347
		Me._Label1_78.Text = "≦"
		Me._Label1_79.AutoSize = True
		Me._Label1_79.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_79.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region 
End Class
