Imports VB = Microsoft.VisualBasic
Partial Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナ生成コード "
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないで下さい。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._Label1_79.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_79.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_79, CType(79, Short))
		Me._Label1_79.Location = New System.Drawing.Point(142, 132)
		Me._Label1_79.Name = "_Label1_79"
		Me._Label1_79.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_79.Size = New System.Drawing.Size(17, 13)
		Me._Label1_79.TabIndex = 346
		Me._Label1_79.Text = "∞"
		Me._Frame1_8.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_8.Controls.Add(_Frame1_11)
		Me._Frame1_8.Controls.Add(_DECtype5xCmb_6)
		Me._Frame1_8.Controls.Add(_DECmax4xTxt_6)
		Me._Frame1_8.Controls.Add(_DECtype4xCmb_6)
		Me._Frame1_8.Controls.Add(_DECmax3xTxt_6)
		Me._Frame1_8.Controls.Add(_DECtype3xCmb_6)
		Me._Frame1_8.Controls.Add(_DECmax2xTxt_6)
		Me._Frame1_8.Controls.Add(_DECtype2xCmb_6)
		Me._Frame1_8.Controls.Add(_DECmax1xTxt_6)
		Me._Frame1_8.Controls.Add(_DECtype1xCmb_6)
		Me._Frame1_8.Controls.Add(_Label1_80)
		Me._Frame1_8.Controls.Add(_Label1_81)
		Me._Frame1_8.Controls.Add(_DECFromValue4Lbl_6)
		Me._Frame1_8.Controls.Add(_Label1_83)
		Me._Frame1_8.Controls.Add(_DECFromValue3Lbl_6)
		Me._Frame1_8.Controls.Add(_Label1_85)
		Me._Frame1_8.Controls.Add(_DECFromValue2Lbl_6)
		Me._Frame1_8.Controls.Add(_Label1_87)
		Me._Frame1_8.Controls.Add(_DECFromValue1Lbl_6)
		Me._Frame1_8.Controls.Add(_Label1_89)
		Me._Frame1_8.Controls.Add(_Label1_90)
		Me._Frame1_8.Controls.Add(_Label1_91)
		Me._Frame1_8.Controls.Add(_Label1_92)
		Me._Frame1_8.Font = New System.Drawing.Font("MS PGothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_8, CType(8, Short))
		Me._Frame1_8.Location = New System.Drawing.Point(474, 212)
		Me._Frame1_8.Name = "_Frame1_8"
		Me._Frame1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_8.Size = New System.Drawing.Size(230, 201)
		Me._Frame1_8.TabIndex = 331
		Me._Frame1_8.TabStop = False
		Me._Frame1_8.Text = "?状(Ｒ付角)"
		Me._Frame1_11.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_11.Controls.Add(_DECchekx1Opt_6)
		Me._Frame1_11.Controls.Add(_DECchekx0Opt_6)
		Me._Frame1_11.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_11, CType(11, Short))
		Me._Frame1_11.Location = New System.Drawing.Point(20, 152)
		Me._Frame1_11.Name = "_Frame1_11"
		Me._Frame1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_11.Size = New System.Drawing.Size(194, 41)
		Me._Frame1_11.TabIndex = 835
		Me._Frame1_11.TabStop = False
		Me._Frame1_11.Text = "判定条件"
		Me._DECchekx1Opt_6.AutoSize = True
		Me._DECchekx1Opt_6.BackColor = System.Drawing.SystemColors.Control
		Me._DECchekx1Opt_6.Checked = True
		Me._DECchekx1Opt_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECchekx1Opt_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECchekx1Opt.SetIndex(_DECchekx1Opt_6, CType(6, Short))
		Me._DECchekx1Opt_6.Location = New System.Drawing.Point(100, 16)
		Me._DECchekx1Opt_6.Name = "_DECchekx1Opt_6"
		Me._DECchekx1Opt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECchekx1Opt_6.Size = New System.Drawing.Size(45, 17)
		Me._DECchekx1Opt_6.TabIndex = 61
		Me._DECchekx1Opt_6.TabStop = True
		Me._DECchekx1Opt_6.Text = "長さ"
		Me._DECchekx1Opt_6.UseVisualStyleBackColor = False
		Me._DECchekx0Opt_6.AutoSize = True
		Me._DECchekx0Opt_6.BackColor = System.Drawing.SystemColors.Control
		Me._DECchekx0Opt_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECchekx0Opt_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECchekx0Opt.SetIndex(_DECchekx0Opt_6, CType(6, Short))
		Me._DECchekx0Opt_6.Location = New System.Drawing.Point(16, 16)
		Me._DECchekx0Opt_6.Name = "_DECchekx0Opt_6"
		Me._DECchekx0Opt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECchekx0Opt_6.Size = New System.Drawing.Size(35, 17)
		Me._DECchekx0Opt_6.TabIndex = 60
		Me._DECchekx0Opt_6.TabStop = True
		Me._DECchekx0Opt_6.Text = "幅"
		Me._DECchekx0Opt_6.UseVisualStyleBackColor = False
		Me._DECtype5xCmb_6.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype5xCmb_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype5xCmb_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype5xCmb_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype5xCmb_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype5xCmb.SetIndex(_DECtype5xCmb_6, CType(6, Short))
		Me._DECtype5xCmb_6.Location = New System.Drawing.Point(78, 128)
		Me._DECtype5xCmb_6.Name = "_DECtype5xCmb_6"
		Me._DECtype5xCmb_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype5xCmb_6.Size = New System.Drawing.Size(45, 21)
		Me._DECtype5xCmb_6.TabIndex = 59
		Me._DECmax4xTxt_6.AcceptsReturn = True
		Me._DECmax4xTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax4xTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax4xTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax4xTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax4xTxt.SetIndex(_DECmax4xTxt_6, CType(6, Short))
		Me._DECmax4xTxt_6.Location = New System.Drawing.Point(139, 104)
		Me._DECmax4xTxt_6.MaxLength = 0
		Me._DECmax4xTxt_6.Name = "_DECmax4xTxt_6"
		Me._DECmax4xTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECmax4xTxt_6.Size = New System.Drawing.Size(70, 20)
		Me._DECmax4xTxt_6.TabIndex = 58
		Me._DECmax4xTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype4xCmb_6.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype4xCmb_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype4xCmb_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype4xCmb_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype4xCmb_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype4xCmb.SetIndex(_DECtype4xCmb_6, CType(6, Short))
		Me._DECtype4xCmb_6.Location = New System.Drawing.Point(78, 104)
		Me._DECtype4xCmb_6.Name = "_DECtype4xCmb_6"
		Me._DECtype4xCmb_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype4xCmb_6.Size = New System.Drawing.Size(45, 21)
		Me._DECtype4xCmb_6.TabIndex = 57
		Me._DECmax3xTxt_6.AcceptsReturn = True
		Me._DECmax3xTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax3xTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax3xTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax3xTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax3xTxt.SetIndex(_DECmax3xTxt_6, CType(6, Short))
		Me._DECmax3xTxt_6.Location = New System.Drawing.Point(139, 80)
		Me._DECmax3xTxt_6.MaxLength = 0
		Me._DECmax3xTxt_6.Name = "_DECmax3xTxt_6"
		Me._DECmax3xTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECmax3xTxt_6.Size = New System.Drawing.Size(70, 20)
		Me._DECmax3xTxt_6.TabIndex = 56
		Me._DECmax3xTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype3xCmb_6.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype3xCmb_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype3xCmb_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype3xCmb_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype3xCmb_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype3xCmb.SetIndex(_DECtype3xCmb_6, CType(6, Short))
		Me._DECtype3xCmb_6.Location = New System.Drawing.Point(78, 80)
		Me._DECtype3xCmb_6.Name = "_DECtype3xCmb_6"
		Me._DECtype3xCmb_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype3xCmb_6.Size = New System.Drawing.Size(45, 21)
		Me._DECtype3xCmb_6.TabIndex = 55
		Me._DECmax2xTxt_6.AcceptsReturn = True
		Me._DECmax2xTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax2xTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax2xTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax2xTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax2xTxt.SetIndex(_DECmax2xTxt_6, CType(6, Short))
		Me._DECmax2xTxt_6.Location = New System.Drawing.Point(139, 56)
		Me._DECmax2xTxt_6.MaxLength = 0
		Me._DECmax2xTxt_6.Name = "_DECmax2xTxt_6"
		Me._DECmax2xTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECmax2xTxt_6.Size = New System.Drawing.Size(70, 20)
		Me._DECmax2xTxt_6.TabIndex = 54
		Me._DECmax2xTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype2xCmb_6.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype2xCmb_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype2xCmb_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype2xCmb_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype2xCmb_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype2xCmb.SetIndex(_DECtype2xCmb_6, CType(6, Short))
		Me._DECtype2xCmb_6.Location = New System.Drawing.Point(78, 56)
		Me._DECtype2xCmb_6.Name = "_DECtype2xCmb_6"
		Me._DECtype2xCmb_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype2xCmb_6.Size = New System.Drawing.Size(45, 21)
		Me._DECtype2xCmb_6.TabIndex = 53
		Me._DECmax1xTxt_6.AcceptsReturn = True
		Me._DECmax1xTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax1xTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax1xTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax1xTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax1xTxt.SetIndex(_DECmax1xTxt_6, CType(6, Short))
		Me._DECmax1xTxt_6.Location = New System.Drawing.Point(139, 32)
		Me._DECmax1xTxt_6.MaxLength = 0
		Me._DECmax1xTxt_6.Name = "_DECmax1xTxt_6"
		Me._DECmax1xTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECmax1xTxt_6.Size = New System.Drawing.Size(70, 20)
		Me._DECmax1xTxt_6.TabIndex = 52
		Me._DECmax1xTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype1xCmb_6.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype1xCmb_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype1xCmb_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype1xCmb_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype1xCmb_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype1xCmb.SetIndex(_DECtype1xCmb_6, CType(6, Short))
		Me._DECtype1xCmb_6.Location = New System.Drawing.Point(78, 32)
		Me._DECtype1xCmb_6.Name = "_DECtype1xCmb_6"
		Me._DECtype1xCmb_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype1xCmb_6.Size = New System.Drawing.Size(45, 21)
		Me._DECtype1xCmb_6.TabIndex = 51
		Me._Label1_80.AutoSize = True
		Me._Label1_80.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_80.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_80.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_80, CType(80, Short))
		Me._Label1_80.Location = New System.Drawing.Point(138, 132)
		Me._Label1_80.Name = "_Label1_80"
		Me._Label1_80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_80.Size = New System.Drawing.Size(17, 13)
		Me._Label1_80.TabIndex = 344
		Me._Label1_80.Text = "∞"
		Me._Label1_81.AutoSize = True
		Me._Label1_81.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_81.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_81.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_81.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_81, CType(81, Short))
		Me._Label1_81.Location = New System.Drawing.Point(122, 132)
		Me._Label1_81.Name = "_Label1_81"
		Me._Label1_81.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_81.Size = New System.Drawing.Size(17, 13)
		Me._Label1_81.TabIndex = 343
		Me._Label1_81.Text = "≦"
		Me._DECFromValue4Lbl_6.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue4Lbl_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue4Lbl_6.Font = New System.Drawing.Font("MS PGothic", 9.0!)
		Me._DECFromValue4Lbl_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue4Lbl.SetIndex(_DECFromValue4Lbl_6, CType(6, Short))
		Me._DECFromValue4Lbl_6.Location = New System.Drawing.Point(6, 128)
		Me._DECFromValue4Lbl_6.Name = "_DECFromValue4Lbl_6"
		Me._DECFromValue4Lbl_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue4Lbl_6.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue4Lbl_6.TabIndex = 342
		Me._DECFromValue4Lbl_6.Text = "99999.999＜"
		Me._DECFromValue4Lbl_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_83.AutoSize = True
		Me._Label1_83.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_83.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_83.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_83.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_83, CType(83, Short))
		Me._Label1_83.Location = New System.Drawing.Point(122, 108)
		Me._Label1_83.Name = "_Label1_83"
		Me._Label1_83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_83.Size = New System.Drawing.Size(17, 13)
		Me._Label1_83.TabIndex = 341
		Me._Label1_83.Text = "≦"
		Me._DECFromValue3Lbl_6.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue3Lbl_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue3Lbl_6.Font = New System.Drawing.Font("MS PGothic", 9.0!)
		Me._DECFromValue3Lbl_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue3Lbl.SetIndex(_DECFromValue3Lbl_6, CType(6, Short))
		Me._DECFromValue3Lbl_6.Location = New System.Drawing.Point(6, 104)
		Me._DECFromValue3Lbl_6.Name = "_DECFromValue3Lbl_6"
		Me._DECFromValue3Lbl_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue3Lbl_6.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue3Lbl_6.TabIndex = 340
		Me._DECFromValue3Lbl_6.Text = "99999.999＜"
		Me._DECFromValue3Lbl_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_85.AutoSize = True
		Me._Label1_85.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_85.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_85.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_85.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_85, CType(85, Short))
		Me._Label1_85.Location = New System.Drawing.Point(122, 84)
		Me._Label1_85.Name = "_Label1_85"
		Me._Label1_85.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_85.Size = New System.Drawing.Size(17, 13)
		Me._Label1_85.TabIndex = 339
		Me._Label1_85.Text = "≦"
		Me._DECFromValue2Lbl_6.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue2Lbl_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue2Lbl_6.Font = New System.Drawing.Font("MS PGothic", 9.0!)
		Me._DECFromValue2Lbl_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue2Lbl.SetIndex(_DECFromValue2Lbl_6, CType(6, Short))
		Me._DECFromValue2Lbl_6.Location = New System.Drawing.Point(6, 80)
		Me._DECFromValue2Lbl_6.Name = "_DECFromValue2Lbl_6"
		Me._DECFromValue2Lbl_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue2Lbl_6.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue2Lbl_6.TabIndex = 338
		Me._DECFromValue2Lbl_6.Text = "99999.999＜"
		Me._DECFromValue2Lbl_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_87.AutoSize = True
		Me._Label1_87.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_87.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_87.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_87.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_87, CType(87, Short))
		Me._Label1_87.Location = New System.Drawing.Point(122, 60)
		Me._Label1_87.Name = "_Label1_87"
		Me._Label1_87.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_87.Size = New System.Drawing.Size(17, 13)
		Me._Label1_87.TabIndex = 337
		Me._Label1_87.Text = "≦"
		Me._DECFromValue1Lbl_6.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue1Lbl_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue1Lbl_6.Font = New System.Drawing.Font("MS PGothic", 9.0!)
		Me._DECFromValue1Lbl_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue1Lbl.SetIndex(_DECFromValue1Lbl_6, CType(6, Short))
		Me._DECFromValue1Lbl_6.Location = New System.Drawing.Point(6, 56)
		Me._DECFromValue1Lbl_6.Name = "_DECFromValue1Lbl_6"
		Me._DECFromValue1Lbl_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue1Lbl_6.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue1Lbl_6.TabIndex = 336
		Me._DECFromValue1Lbl_6.Text = "99999.999＜"
		Me._DECFromValue1Lbl_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_89.AutoSize = True
		Me._Label1_89.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_89.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_89.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_89.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_89, CType(89, Short))
		Me._Label1_89.Location = New System.Drawing.Point(122, 36)
		Me._Label1_89.Name = "_Label1_89"
		Me._Label1_89.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_89.Size = New System.Drawing.Size(17, 13)
		Me._Label1_89.TabIndex = 335
		Me._Label1_89.Text = "≦"
		Me._Label1_90.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_90.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_90.Font = New System.Drawing.Font("MS PGothic", 9.0!)
		Me._Label1_90.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_90, CType(90, Short))
		Me._Label1_90.Location = New System.Drawing.Point(6, 32)
		Me._Label1_90.Name = "_Label1_90"
		Me._Label1_90.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_90.Size = New System.Drawing.Size(68, 16)
		Me._Label1_90.TabIndex = 334
		Me._Label1_90.Text = "00000.000＜"
		Me._Label1_90.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_91.AutoSize = True
		Me._Label1_91.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_91.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_91.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_91.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_91, CType(91, Short))
		Me._Label1_91.Location = New System.Drawing.Point(123, 16)
		Me._Label1_91.Name = "_Label1_91"
		Me._Label1_91.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_91.Size = New System.Drawing.Size(37, 13)
		Me._Label1_91.TabIndex = 333
		Me._Label1_91.Text = "上限値"
		Me._Label1_91.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_92.AutoSize = True
		Me._Label1_92.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_92.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_92.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_92.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_92, CType(92, Short))
		Me._Label1_92.Location = New System.Drawing.Point(84, 16)
		Me._Label1_92.Name = "_Label1_92"
		Me._Label1_92.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_92.Size = New System.Drawing.Size(33, 13)
		Me._Label1_92.TabIndex = 332
		Me._Label1_92.Text = "?イプ"
		Me._Label1_92.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_76.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_76.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_76.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_76.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_76, CType(76, Short))
		Me._Label1_76.Location = New System.Drawing.Point(269, 444)
		Me._Label1_76.Name = "_Label1_76"
		Me._Label1_76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_76.Size = New System.Drawing.Size(57, 13)
		Me._Label1_76.TabIndex = 418
		Me._Label1_76.Text = "ピアスＮｏ．"
		Me._Label1_76.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_74.AutoSize = True
		Me._Label1_74.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_74.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_74.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_74.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_74, CType(74, Short))
		Me._Label1_74.Location = New System.Drawing.Point(4, 444)
		Me._Label1_74.Name = "_Label1_74"
		Me._Label1_74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_74.Size = New System.Drawing.Size(47, 13)
		Me._Label1_74.TabIndex = 417
		Me._Label1_74.Text = "材料情報"
		Me._Label1_74.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._SSTab1_TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me._SSTab1_TabPage1.Controls.Add(Me.BasePicCPROC4)
        Me._SSTab1_TabPage1.Controls.Add(Me.BasePicCPROC3)
        Me._SSTab1_TabPage1.Controls.Add(Me._Cproc4DetailBtn_9)
        Me._SSTab1_TabPage1.Controls.Add(Me._Cproc4DetailBtn_8)
        Me._SSTab1_TabPage1.Controls.Add(Me.BasePicCPROC2)
        Me._SSTab1_TabPage1.Controls.Add(Me.BasePicCPROC1)
        Me._SSTab1_TabPage1.Controls.Add(Me._Cproc4DetailBtn_7)
        Me._SSTab1_TabPage1.Controls.Add(Me._Cproc4DetailBtn_2)
        Me._SSTab1_TabPage1.Controls.Add(Me._Cproc4DetailBtn_6)
        Me._SSTab1_TabPage1.Controls.Add(Me._Cproc4DetailBtn_10)
        Me._SSTab1_TabPage1.Controls.Add(Me._Cproc4DetailBtn_5)
        Me._SSTab1_TabPage1.Controls.Add(Me._Cproc4DetailBtn_1)
        Me._SSTab1_TabPage1.Controls.Add(Me._Cproc4DetailBtn_4)
        Me._SSTab1_TabPage1.Controls.Add(Me._Cproc4DetailBtn_3)
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(708, 485)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "Tab 1"
        Me.BasePicCPROC4.BackColor = System.Drawing.SystemColors.Control
        Me.BasePicCPROC4.Controls.Add(Me._Label1_17)
        Me.BasePicCPROC4.Controls.Add(Me._K4PhedTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4PhedTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4PhedTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4PhedTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4PhedTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4PhedTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4PhedTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4PhedTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4PhedTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4PhedTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_803)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_802)
        Me.BasePicCPROC4.Controls.Add(Me._K4PpicTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4PpicTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4PpicTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4PpicTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4PpicTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4PpicTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4PpicTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4PpicTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4PpicTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4PpicTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_801)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_800)
        Me.BasePicCPROC4.Controls.Add(Me._K4PtpxTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4FcsxTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4EgsxTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4ApsxTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4BmaxTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4OstxTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4GstxTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4GpsxTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4GkdxTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4DutxTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4FrqxTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4OutxTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4SpdxTxt_1)
        Me.BasePicCPROC4.Controls.Add(Me._K4PtpxTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4FcsxTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4EgsxTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4ApsxTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4BmaxTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4OstxTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4GstxTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4GpsxTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4GkdxTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4DutxTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4FrqxTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4OutxTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4SpdxTxt_10)
        Me.BasePicCPROC4.Controls.Add(Me._K4PtpxTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4FcsxTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4EgsxTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4ApsxTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4BmaxTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4OstxTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4GstxTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4GpsxTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4GkdxTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4DutxTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4FrqxTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4OutxTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4SpdxTxt_9)
        Me.BasePicCPROC4.Controls.Add(Me._K4PtpxTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4FcsxTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4EgsxTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4ApsxTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4BmaxTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4OstxTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4GstxTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4GpsxTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4GkdxTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4DutxTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4FrqxTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4OutxTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4SpdxTxt_8)
        Me.BasePicCPROC4.Controls.Add(Me._K4PtpxTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4FcsxTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4EgsxTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4ApsxTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4BmaxTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4OstxTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4GstxTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4GpsxTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4GkdxTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4DutxTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4FrqxTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4OutxTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4SpdxTxt_7)
        Me.BasePicCPROC4.Controls.Add(Me._K4PtpxTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4FcsxTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4EgsxTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4ApsxTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4BmaxTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4OstxTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4GstxTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4GpsxTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4GkdxTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4DutxTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4FrqxTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4OutxTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4SpdxTxt_6)
        Me.BasePicCPROC4.Controls.Add(Me._K4PtpxTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4FcsxTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4EgsxTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4ApsxTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4BmaxTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4OstxTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4GstxTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4GpsxTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4GkdxTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4DutxTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4FrqxTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4OutxTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4SpdxTxt_5)
        Me.BasePicCPROC4.Controls.Add(Me._K4PtpxTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4FcsxTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4EgsxTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4ApsxTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4BmaxTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4OstxTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4GstxTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4GpsxTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4GkdxTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4DutxTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4FrqxTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4OutxTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4SpdxTxt_4)
        Me.BasePicCPROC4.Controls.Add(Me._K4PtpxTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4FcsxTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4EgsxTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4ApsxTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4BmaxTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4OstxTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4GstxTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4GpsxTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4GkdxTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4DutxTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4FrqxTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4OutxTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4SpdxTxt_3)
        Me.BasePicCPROC4.Controls.Add(Me._K4PtpxTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._K4FcsxTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._K4EgsxTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._K4ApsxTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._K4BmaxTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._K4OstxTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._K4GstxTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._K4GpsxTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._K4GkdxTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._K4DutxTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._K4FrqxTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._K4OutxTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._K4SpdxTxt_2)
        Me.BasePicCPROC4.Controls.Add(Me._TypkLbl_1)
        Me.BasePicCPROC4.Controls.Add(Me._TypkLbl_10)
        Me.BasePicCPROC4.Controls.Add(Me._TypkLbl_9)
        Me.BasePicCPROC4.Controls.Add(Me._TypkLbl_8)
        Me.BasePicCPROC4.Controls.Add(Me._TypkLbl_7)
        Me.BasePicCPROC4.Controls.Add(Me._TypkLbl_6)
        Me.BasePicCPROC4.Controls.Add(Me._TypkLbl_5)
        Me.BasePicCPROC4.Controls.Add(Me._TypkLbl_4)
        Me.BasePicCPROC4.Controls.Add(Me._TypkLbl_3)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_28)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_25)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_24)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_23)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_22)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_21)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_20)
        Me.BasePicCPROC4.Controls.Add(Me._TypkLbl_2)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_19)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_18)
        Me.BasePicCPROC4.Controls.Add(Me.Line1)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_16)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_15)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_14)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_13)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_10)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_8)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_6)
        Me.BasePicCPROC4.Controls.Add(Me._Label1_2)
        Me.BasePicCPROC4.Cursor = System.Windows.Forms.Cursors.Default
        Me.BasePicCPROC4.Font = New System.Drawing.Font("MS PGothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BasePicCPROC4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BasePicCPROC4.Location = New System.Drawing.Point(3, 35)
        Me.BasePicCPROC4.Name = "BasePicCPROC4"
        Me.BasePicCPROC4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BasePicCPROC4.Size = New System.Drawing.Size(700, 393)
        Me.BasePicCPROC4.TabIndex = 419
        Me.BasePicCPROC4.TabStop = True
        Me._Label1_17.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_17, CType(17, Short))
        Me._Label1_17.Location = New System.Drawing.Point(206, 14)
        Me._Label1_17.Name = "_Label1_17"
        Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_17.Size = New System.Drawing.Size(109, 18)
        Me._Label1_17.TabIndex = 428
        Me._Label1_17.Text = "アシストガス"
        Me._Label1_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._K4PhedTxt_1.AcceptsReturn = True
        Me._K4PhedTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K4PhedTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K4PhedTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K4PhedTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K4PhedTxt.SetIndex(_K4PhedTxt_1, CType(1, Short))
        Me._K4PhedTxt_1.Location = New System.Drawing.Point(663, 370)
        Me._K4PhedTxt_1.MaxLength = 0
        Me._K4PhedTxt_1.Name = "_K4PhedTxt_1"
        Me._K4PhedTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K4PhedTxt_1.Size = New System.Drawing.Size(30, 20)
        Me._K4PhedTxt_1.TabIndex = 470
        Me._K4PhedTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K4PhedTxt_10.AcceptsReturn = True
        Me._K4PhedTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K4PhedTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K4PhedTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K4PhedTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K4PhedTxt.SetIndex(_K4PhedTxt_10, CType(10, Short))
        Me._K4PhedTxt_10.Location = New System.Drawing.Point(663, 336)
        Me._K4PhedTxt_10.MaxLength = 0
        Me._K4PhedTxt_10.Name = "_K4PhedTxt_10"
        Me._K4PhedTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K4PhedTxt_10.Size = New System.Drawing.Size(30, 20)
        Me._K4PhedTxt_10.TabIndex = 469
        Me._K4PhedTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K4PhedTxt_9.AcceptsReturn = True
        Me._K4PhedTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._K4PhedTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K4PhedTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K4PhedTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K4PhedTxt.SetIndex(_K4PhedTxt_9, CType(9, Short))
        Me._K4PhedTxt_9.Location = New System.Drawing.Point(663, 304)
        Me._K4PhedTxt_9.MaxLength = 0
        Me._K4PhedTxt_9.Name = "_K4PhedTxt_9"
        Me._K4PhedTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K4PhedTxt_9.Size = New System.Drawing.Size(30, 20)
        Me._K4PhedTxt_9.TabIndex = 468
        Me._K4PhedTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K4PhedTxt_8.AcceptsReturn = True
        Me._K4PhedTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._K4PhedTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K4PhedTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K4PhedTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K4PhedTxt.SetIndex(_K4PhedTxt_8, CType(8, Short))
        Me._K4PhedTxt_8.Location = New System.Drawing.Point(663, 272)
        Me._K4PhedTxt_8.MaxLength = 0
        Me._K4PhedTxt_8.Name = "_K4PhedTxt_8"
        Me._K4PhedTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K4PhedTxt_8.Size = New System.Drawing.Size(30, 20)
        Me._K4PhedTxt_8.TabIndex = 467
        Me._K4PhedTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K4PhedTxt_7.AcceptsReturn = True
        Me._K4PhedTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._K4PhedTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K4PhedTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K4PhedTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K4PhedTxt.SetIndex(_K4PhedTxt_7, CType(7, Short))
        Me._K4PhedTxt_7.Location = New System.Drawing.Point(663, 240)
        Me._K4PhedTxt_7.MaxLength = 0
        Me._K4PhedTxt_7.Name = "_K4PhedTxt_7"
        Me._K4PhedTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K4PhedTxt_7.Size = New System.Drawing.Size(30, 20)
        Me._K4PhedTxt_7.TabIndex = 466
        Me._K4PhedTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K4PhedTxt_6.AcceptsReturn = True
        Me._K4PhedTxt_6.BackColor = System.Drawing.SystemColors.Window
        Me._K4PhedTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K4PhedTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K4PhedTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K4PhedTxt.SetIndex(_K4PhedTxt_6, CType(6, Short))
        Me._K4PhedTxt_6.Location = New System.Drawing.Point(663, 208)
        Me._K4PhedTxt_6.MaxLength = 0
        Me._K4PhedTxt_6.Name = "_K4PhedTxt_6"
        Me._K4PhedTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K4PhedTxt_6.Size = New System.Drawing.Size(30, 20)
        Me._K4PhedTxt_6.TabIndex = 465
        Me._K4PhedTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K4PhedTxt_5.AcceptsReturn = True
        Me._K4PhedTxt_5.BackColor = System.Drawing.SystemColors.Window
        Me._K4PhedTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K4PhedTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K4PhedTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K4PhedTxt.SetIndex(_K4PhedTxt_5, CType(5, Short))
    End Sub
#End Region 
End Class
