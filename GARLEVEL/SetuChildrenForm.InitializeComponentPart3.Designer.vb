Partial Class SetuChildrenForm
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._DECFromValue3Lbl_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue3Lbl_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._DECFromValue3Lbl_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue3Lbl.SetIndex(Me._DECFromValue3Lbl_1, CType(1, Short))
		Me._DECFromValue3Lbl_1.Location = New System.Drawing.Point(7, 108)
		Me._DECFromValue3Lbl_1.Name = "_DECFromValue3Lbl_1"
		Me._DECFromValue3Lbl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue3Lbl_1.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue3Lbl_1.TabIndex = 406
		Me._DECFromValue3Lbl_1.Text = "99999.999＜"
		Me._DECFromValue3Lbl_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_9.AutoSize = True
		Me._Label1_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_9.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
		Me._Label1_9.Location = New System.Drawing.Point(119, 109)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_9.Size = New System.Drawing.Size(17, 13)
		Me._Label1_9.TabIndex = 405
		Me._Label1_9.Text = "≦"
		Me._DECFromValue4Lbl_1.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue4Lbl_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue4Lbl_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._DECFromValue4Lbl_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue4Lbl.SetIndex(Me._DECFromValue4Lbl_1, CType(1, Short))
		Me._DECFromValue4Lbl_1.Location = New System.Drawing.Point(7, 133)
		Me._DECFromValue4Lbl_1.Name = "_DECFromValue4Lbl_1"
		Me._DECFromValue4Lbl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue4Lbl_1.Size = New System.Drawing.Size(67, 17)
		Me._DECFromValue4Lbl_1.TabIndex = 404
		Me._DECFromValue4Lbl_1.Text = "99999.999＜"
		Me._DECFromValue4Lbl_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_11.AutoSize = True
		Me._Label1_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_11.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
		Me._Label1_11.Location = New System.Drawing.Point(119, 133)
		Me._Label1_11.Name = "_Label1_11"
		Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_11.Size = New System.Drawing.Size(17, 13)
		Me._Label1_11.TabIndex = 403
		Me._Label1_11.Text = "≦"
		Me._Label1_12.AutoSize = True
		Me._Label1_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_12.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
		Me._Label1_12.Location = New System.Drawing.Point(139, 133)
		Me._Label1_12.Name = "_Label1_12"
		Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_12.Size = New System.Drawing.Size(17, 13)
		Me._Label1_12.TabIndex = 402
		Me._Label1_12.Text = "∞"
		Me._Frame1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_4.Controls.Add(Me._DECtype5xCmb_2)
		Me._Frame1_4.Controls.Add(Me._DECmax4xTxt_2)
		Me._Frame1_4.Controls.Add(Me._DECtype4xCmb_2)
		Me._Frame1_4.Controls.Add(Me._DECmax3xTxt_2)
		Me._Frame1_4.Controls.Add(Me._DECtype3xCmb_2)
		Me._Frame1_4.Controls.Add(Me._DECmax2xTxt_2)
		Me._Frame1_4.Controls.Add(Me._DECtype2xCmb_2)
		Me._Frame1_4.Controls.Add(Me._DECmax1xTxt_2)
		Me._Frame1_4.Controls.Add(Me._DECtype1xCmb_2)
		Me._Frame1_4.Controls.Add(Me._Label1_26)
		Me._Frame1_4.Controls.Add(Me._Label1_27)
		Me._Frame1_4.Controls.Add(Me._DECFromValue4Lbl_2)
		Me._Frame1_4.Controls.Add(Me._Label1_29)
		Me._Frame1_4.Controls.Add(Me._DECFromValue3Lbl_2)
		Me._Frame1_4.Controls.Add(Me._Label1_31)
		Me._Frame1_4.Controls.Add(Me._DECFromValue2Lbl_2)
		Me._Frame1_4.Controls.Add(Me._Label1_33)
		Me._Frame1_4.Controls.Add(Me._DECFromValue1Lbl_2)
		Me._Frame1_4.Controls.Add(Me._Label1_35)
		Me._Frame1_4.Controls.Add(Me._Label1_36)
		Me._Frame1_4.Controls.Add(Me._Label1_37)
		Me._Frame1_4.Controls.Add(Me._Label1_38)
		Me._Frame1_4.Font = New System.Drawing.Font("MS PGothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_4, CType(4, Short))
		Me._Frame1_4.Location = New System.Drawing.Point(237, 4)
		Me._Frame1_4.Name = "_Frame1_4"
		Me._Frame1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_4.Size = New System.Drawing.Size(232, 197)
		Me._Frame1_4.TabIndex = 387
		Me._Frame1_4.TabStop = False
		Me._Frame1_4.Text = "?状(?弧)"
		Me._DECtype5xCmb_2.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype5xCmb_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype5xCmb_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype5xCmb_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype5xCmb_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype5xCmb.SetIndex(Me._DECtype5xCmb_2, CType(2, Short))
		Me._DECtype5xCmb_2.Location = New System.Drawing.Point(74, 129)
		Me._DECtype5xCmb_2.Name = "_DECtype5xCmb_2"
		Me._DECtype5xCmb_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype5xCmb_2.Size = New System.Drawing.Size(45, 21)
		Me._DECtype5xCmb_2.TabIndex = 17
		Me._DECmax4xTxt_2.AcceptsReturn = True
		Me._DECmax4xTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax4xTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax4xTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax4xTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax4xTxt.SetIndex(Me._DECmax4xTxt_2, CType(2, Short))
		Me._DECmax4xTxt_2.Location = New System.Drawing.Point(135, 105)
		Me._DECmax4xTxt_2.MaxLength = 0
		Me._DECmax4xTxt_2.Name = "_DECmax4xTxt_2"
		Me._DECmax4xTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECmax4xTxt_2.Size = New System.Drawing.Size(70, 20)
		Me._DECmax4xTxt_2.TabIndex = 16
		Me._DECmax4xTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype4xCmb_2.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype4xCmb_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype4xCmb_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype4xCmb_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype4xCmb_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype4xCmb.SetIndex(Me._DECtype4xCmb_2, CType(2, Short))
		Me._DECtype4xCmb_2.Location = New System.Drawing.Point(74, 105)
		Me._DECtype4xCmb_2.Name = "_DECtype4xCmb_2"
		Me._DECtype4xCmb_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype4xCmb_2.Size = New System.Drawing.Size(45, 21)
		Me._DECtype4xCmb_2.TabIndex = 15
		Me._DECmax3xTxt_2.AcceptsReturn = True
		Me._DECmax3xTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax3xTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax3xTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax3xTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax3xTxt.SetIndex(Me._DECmax3xTxt_2, CType(2, Short))
		Me._DECmax3xTxt_2.Location = New System.Drawing.Point(135, 81)
		Me._DECmax3xTxt_2.MaxLength = 0
		Me._DECmax3xTxt_2.Name = "_DECmax3xTxt_2"
		Me._DECmax3xTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECmax3xTxt_2.Size = New System.Drawing.Size(70, 20)
		Me._DECmax3xTxt_2.TabIndex = 14
		Me._DECmax3xTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype3xCmb_2.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype3xCmb_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype3xCmb_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype3xCmb_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype3xCmb_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype3xCmb.SetIndex(Me._DECtype3xCmb_2, CType(2, Short))
		Me._DECtype3xCmb_2.Location = New System.Drawing.Point(74, 81)
		Me._DECtype3xCmb_2.Name = "_DECtype3xCmb_2"
		Me._DECtype3xCmb_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype3xCmb_2.Size = New System.Drawing.Size(45, 21)
		Me._DECtype3xCmb_2.TabIndex = 13
		Me._DECmax2xTxt_2.AcceptsReturn = True
		Me._DECmax2xTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax2xTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax2xTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax2xTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax2xTxt.SetIndex(Me._DECmax2xTxt_2, CType(2, Short))
		Me._DECmax2xTxt_2.Location = New System.Drawing.Point(135, 57)
		Me._DECmax2xTxt_2.MaxLength = 0
		Me._DECmax2xTxt_2.Name = "_DECmax2xTxt_2"
		Me._DECmax2xTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECmax2xTxt_2.Size = New System.Drawing.Size(70, 20)
		Me._DECmax2xTxt_2.TabIndex = 12
		Me._DECmax2xTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype2xCmb_2.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype2xCmb_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype2xCmb_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype2xCmb_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype2xCmb_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype2xCmb.SetIndex(Me._DECtype2xCmb_2, CType(2, Short))
		Me._DECtype2xCmb_2.Location = New System.Drawing.Point(74, 57)
		Me._DECtype2xCmb_2.Name = "_DECtype2xCmb_2"
		Me._DECtype2xCmb_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype2xCmb_2.Size = New System.Drawing.Size(45, 21)
		Me._DECtype2xCmb_2.TabIndex = 11
		Me._DECmax1xTxt_2.AcceptsReturn = True
		Me._DECmax1xTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax1xTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax1xTxt_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax1xTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax1xTxt.SetIndex(Me._DECmax1xTxt_2, CType(2, Short))
		Me._DECmax1xTxt_2.Location = New System.Drawing.Point(135, 33)
		Me._DECmax1xTxt_2.MaxLength = 0
		Me._DECmax1xTxt_2.Name = "_DECmax1xTxt_2"
		Me._DECmax1xTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECmax1xTxt_2.Size = New System.Drawing.Size(70, 20)
		Me._DECmax1xTxt_2.TabIndex = 10
		Me._DECmax1xTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype1xCmb_2.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype1xCmb_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype1xCmb_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype1xCmb_2.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype1xCmb_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype1xCmb.SetIndex(Me._DECtype1xCmb_2, CType(2, Short))
		Me._DECtype1xCmb_2.Location = New System.Drawing.Point(74, 33)
		Me._DECtype1xCmb_2.Name = "_DECtype1xCmb_2"
		Me._DECtype1xCmb_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype1xCmb_2.Size = New System.Drawing.Size(45, 21)
		Me._DECtype1xCmb_2.TabIndex = 9
		Me._Label1_26.AutoSize = True
		Me._Label1_26.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_26.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_26, CType(26, Short))
		Me._Label1_26.Location = New System.Drawing.Point(134, 133)
		Me._Label1_26.Name = "_Label1_26"
		Me._Label1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_26.Size = New System.Drawing.Size(17, 13)
		Me._Label1_26.TabIndex = 400
		Me._Label1_26.Text = "∞"
		Me._Label1_27.AutoSize = True
		Me._Label1_27.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_27.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_27, CType(27, Short))
		Me._Label1_27.Location = New System.Drawing.Point(118, 133)
		Me._Label1_27.Name = "_Label1_27"
		Me._Label1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_27.Size = New System.Drawing.Size(17, 13)
		Me._Label1_27.TabIndex = 399
		Me._Label1_27.Text = "≦"
		Me._DECFromValue4Lbl_2.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue4Lbl_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue4Lbl_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._DECFromValue4Lbl_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue4Lbl.SetIndex(Me._DECFromValue4Lbl_2, CType(2, Short))
		Me._DECFromValue4Lbl_2.Location = New System.Drawing.Point(6, 129)
		Me._DECFromValue4Lbl_2.Name = "_DECFromValue4Lbl_2"
		Me._DECFromValue4Lbl_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue4Lbl_2.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue4Lbl_2.TabIndex = 398
		Me._DECFromValue4Lbl_2.Text = "99999.999＜"
		Me._DECFromValue4Lbl_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_29.AutoSize = True
		Me._Label1_29.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_29.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_29, CType(29, Short))
		Me._Label1_29.Location = New System.Drawing.Point(118, 109)
		Me._Label1_29.Name = "_Label1_29"
		Me._Label1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_29.Size = New System.Drawing.Size(17, 13)
		Me._Label1_29.TabIndex = 397
		Me._Label1_29.Text = "≦"
		Me._DECFromValue3Lbl_2.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue3Lbl_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue3Lbl_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._DECFromValue3Lbl_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue3Lbl.SetIndex(Me._DECFromValue3Lbl_2, CType(2, Short))
		Me._DECFromValue3Lbl_2.Location = New System.Drawing.Point(6, 105)
		Me._DECFromValue3Lbl_2.Name = "_DECFromValue3Lbl_2"
		Me._DECFromValue3Lbl_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue3Lbl_2.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue3Lbl_2.TabIndex = 396
		Me._DECFromValue3Lbl_2.Text = "99999.999＜"
		Me._DECFromValue3Lbl_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_31.AutoSize = True
		Me._Label1_31.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_31.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_31, CType(31, Short))
		Me._Label1_31.Location = New System.Drawing.Point(118, 85)
		Me._Label1_31.Name = "_Label1_31"
		Me._Label1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_31.Size = New System.Drawing.Size(17, 13)
		Me._Label1_31.TabIndex = 395
		Me._Label1_31.Text = "≦"
		Me._DECFromValue2Lbl_2.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue2Lbl_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue2Lbl_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._DECFromValue2Lbl_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue2Lbl.SetIndex(Me._DECFromValue2Lbl_2, CType(2, Short))
		Me._DECFromValue2Lbl_2.Location = New System.Drawing.Point(6, 81)
		Me._DECFromValue2Lbl_2.Name = "_DECFromValue2Lbl_2"
		Me._DECFromValue2Lbl_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue2Lbl_2.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue2Lbl_2.TabIndex = 394
		Me._DECFromValue2Lbl_2.Text = "99999.999＜"
		Me._DECFromValue2Lbl_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_33.AutoSize = True
		Me._Label1_33.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_33.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_33, CType(33, Short))
		Me._Label1_33.Location = New System.Drawing.Point(118, 61)
		Me._Label1_33.Name = "_Label1_33"
		Me._Label1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_33.Size = New System.Drawing.Size(17, 13)
		Me._Label1_33.TabIndex = 393
		Me._Label1_33.Text = "≦"
		Me._DECFromValue1Lbl_2.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue1Lbl_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue1Lbl_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._DECFromValue1Lbl_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue1Lbl.SetIndex(Me._DECFromValue1Lbl_2, CType(2, Short))
		Me._DECFromValue1Lbl_2.Location = New System.Drawing.Point(6, 57)
		Me._DECFromValue1Lbl_2.Name = "_DECFromValue1Lbl_2"
		Me._DECFromValue1Lbl_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue1Lbl_2.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue1Lbl_2.TabIndex = 392
		Me._DECFromValue1Lbl_2.Text = "99999.999＜"
		Me._DECFromValue1Lbl_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_35.AutoSize = True
		Me._Label1_35.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_35.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_35, CType(35, Short))
		Me._Label1_35.Location = New System.Drawing.Point(118, 37)
		Me._Label1_35.Name = "_Label1_35"
		Me._Label1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_35.Size = New System.Drawing.Size(17, 13)
		Me._Label1_35.TabIndex = 391
		Me._Label1_35.Text = "≦"
		Me._Label1_36.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_36, CType(36, Short))
		Me._Label1_36.Location = New System.Drawing.Point(5, 33)
		Me._Label1_36.Name = "_Label1_36"
		Me._Label1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_36.Size = New System.Drawing.Size(69, 16)
		Me._Label1_36.TabIndex = 390
		Me._Label1_36.Text = "00000.000＜"
		Me._Label1_36.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_37.AutoSize = True
		Me._Label1_37.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_37.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_37, CType(37, Short))
		Me._Label1_37.Location = New System.Drawing.Point(126, 17)
		Me._Label1_37.Name = "_Label1_37"
		Me._Label1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_37.Size = New System.Drawing.Size(37, 13)
		Me._Label1_37.TabIndex = 389
		Me._Label1_37.Text = "上限値"
		Me._Label1_37.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_38.AutoSize = True
		Me._Label1_38.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_38.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_38, CType(38, Short))
		Me._Label1_38.Location = New System.Drawing.Point(80, 17)
		Me._Label1_38.Name = "_Label1_38"
		Me._Label1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_38.Size = New System.Drawing.Size(33, 13)
		Me._Label1_38.TabIndex = 388
		Me._Label1_38.Text = "?イプ"
		Me._Label1_38.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Frame1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_5.Controls.Add(Me._Frame1_2)
		Me._Frame1_5.Controls.Add(Me._DECtype5xCmb_3)
		Me._Frame1_5.Controls.Add(Me._DECmax4xTxt_3)
		Me._Frame1_5.Controls.Add(Me._DECtype4xCmb_3)
		Me._Frame1_5.Controls.Add(Me._DECmax3xTxt_3)
		Me._Frame1_5.Controls.Add(Me._DECtype3xCmb_3)
		Me._Frame1_5.Controls.Add(Me._DECmax2xTxt_3)
		Me._Frame1_5.Controls.Add(Me._DECtype2xCmb_3)
		Me._Frame1_5.Controls.Add(Me._DECmax1xTxt_3)
		Me._Frame1_5.Controls.Add(Me._DECtype1xCmb_3)
		Me._Frame1_5.Controls.Add(Me._Label1_39)
		Me._Frame1_5.Controls.Add(Me._Label1_40)
		Me._Frame1_5.Controls.Add(Me._DECFromValue4Lbl_3)
		Me._Frame1_5.Controls.Add(Me._Label1_42)
		Me._Frame1_5.Controls.Add(Me._DECFromValue3Lbl_3)
		Me._Frame1_5.Controls.Add(Me._Label1_44)
		Me._Frame1_5.Controls.Add(Me._DECFromValue2Lbl_3)
		Me._Frame1_5.Controls.Add(Me._Label1_46)
		Me._Frame1_5.Controls.Add(Me._DECFromValue1Lbl_3)
		Me._Frame1_5.Controls.Add(Me._Label1_48)
		Me._Frame1_5.Controls.Add(Me._Label1_49)
		Me._Frame1_5.Controls.Add(Me._Label1_50)
		Me._Frame1_5.Controls.Add(Me._Label1_51)
		Me._Frame1_5.Font = New System.Drawing.Font("MS PGothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_5, CType(5, Short))
		Me._Frame1_5.Location = New System.Drawing.Point(474, 4)
		Me._Frame1_5.Name = "_Frame1_5"
		Me._Frame1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_5.Size = New System.Drawing.Size(230, 197)
		Me._Frame1_5.TabIndex = 373
		Me._Frame1_5.TabStop = False
		Me._Frame1_5.Text = "?状(丸・長丸)"
		Me._Frame1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_2.Controls.Add(Me._DECchekx1Opt_3)
		Me._Frame1_2.Controls.Add(Me._DECchekx0Opt_3)
		Me._Frame1_2.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_2, CType(2, Short))
		Me._Frame1_2.Location = New System.Drawing.Point(19, 152)
		Me._Frame1_2.Name = "_Frame1_2"
		Me._Frame1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_2.Size = New System.Drawing.Size(194, 40)
		Me._Frame1_2.TabIndex = 832
		Me._Frame1_2.TabStop = False
		Me._Frame1_2.Text = "判定条件"
		Me._DECchekx1Opt_3.AutoSize = True
		Me._DECchekx1Opt_3.BackColor = System.Drawing.SystemColors.Control
		Me._DECchekx1Opt_3.Checked = True
		Me._DECchekx1Opt_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECchekx1Opt_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECchekx1Opt.SetIndex(Me._DECchekx1Opt_3, CType(3, Short))
		Me._DECchekx1Opt_3.Location = New System.Drawing.Point(101, 16)
		Me._DECchekx1Opt_3.Name = "_DECchekx1Opt_3"
		Me._DECchekx1Opt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECchekx1Opt_3.Size = New System.Drawing.Size(45, 17)
		Me._DECchekx1Opt_3.TabIndex = 28
		Me._DECchekx1Opt_3.TabStop = True
		Me._DECchekx1Opt_3.Text = "長さ"
		Me._DECchekx1Opt_3.UseVisualStyleBackColor = False
		Me._DECchekx0Opt_3.AutoSize = True
		Me._DECchekx0Opt_3.BackColor = System.Drawing.SystemColors.Control
		Me._DECchekx0Opt_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECchekx0Opt_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECchekx0Opt.SetIndex(Me._DECchekx0Opt_3, CType(3, Short))
		Me._DECchekx0Opt_3.Location = New System.Drawing.Point(17, 16)
		Me._DECchekx0Opt_3.Name = "_DECchekx0Opt_3"
		Me._DECchekx0Opt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECchekx0Opt_3.Size = New System.Drawing.Size(35, 17)
		Me._DECchekx0Opt_3.TabIndex = 27
		Me._DECchekx0Opt_3.TabStop = True
		Me._DECchekx0Opt_3.Text = "幅"
		Me._DECchekx0Opt_3.UseVisualStyleBackColor = False
		Me._DECtype5xCmb_3.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype5xCmb_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype5xCmb_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype5xCmb_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype5xCmb_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype5xCmb.SetIndex(Me._DECtype5xCmb_3, CType(3, Short))
		Me._DECtype5xCmb_3.Location = New System.Drawing.Point(76, 129)
		Me._DECtype5xCmb_3.Name = "_DECtype5xCmb_3"
		Me._DECtype5xCmb_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype5xCmb_3.Size = New System.Drawing.Size(45, 21)
		Me._DECtype5xCmb_3.TabIndex = 26
		Me._DECmax4xTxt_3.AcceptsReturn = True
		Me._DECmax4xTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax4xTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax4xTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax4xTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax4xTxt.SetIndex(Me._DECmax4xTxt_3, CType(3, Short))
		Me._DECmax4xTxt_3.Location = New System.Drawing.Point(139, 104)
		Me._DECmax4xTxt_3.MaxLength = 0
		Me._DECmax4xTxt_3.Name = "_DECmax4xTxt_3"
		Me._DECmax4xTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECmax4xTxt_3.Size = New System.Drawing.Size(70, 20)
		Me._DECmax4xTxt_3.TabIndex = 25
		Me._DECmax4xTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype4xCmb_3.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype4xCmb_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype4xCmb_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype4xCmb_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype4xCmb_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype4xCmb.SetIndex(Me._DECtype4xCmb_3, CType(3, Short))
		Me._DECtype4xCmb_3.Location = New System.Drawing.Point(76, 105)
		Me._DECtype4xCmb_3.Name = "_DECtype4xCmb_3"
		Me._DECtype4xCmb_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype4xCmb_3.Size = New System.Drawing.Size(45, 21)
		Me._DECtype4xCmb_3.TabIndex = 24
		Me._DECmax3xTxt_3.AcceptsReturn = True
		Me._DECmax3xTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax3xTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax3xTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax3xTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax3xTxt.SetIndex(Me._DECmax3xTxt_3, CType(3, Short))
		Me._DECmax3xTxt_3.Location = New System.Drawing.Point(139, 80)
		Me._DECmax3xTxt_3.MaxLength = 0
		Me._DECmax3xTxt_3.Name = "_DECmax3xTxt_3"
		Me._DECmax3xTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECmax3xTxt_3.Size = New System.Drawing.Size(70, 20)
		Me._DECmax3xTxt_3.TabIndex = 23
		Me._DECmax3xTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype3xCmb_3.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype3xCmb_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype3xCmb_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype3xCmb_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype3xCmb_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype3xCmb.SetIndex(Me._DECtype3xCmb_3, CType(3, Short))
		Me._DECtype3xCmb_3.Location = New System.Drawing.Point(76, 81)
		Me._DECtype3xCmb_3.Name = "_DECtype3xCmb_3"
		Me._DECtype3xCmb_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype3xCmb_3.Size = New System.Drawing.Size(45, 21)
		Me._DECtype3xCmb_3.TabIndex = 22
		Me._DECmax2xTxt_3.AcceptsReturn = True
		Me._DECmax2xTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax2xTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax2xTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax2xTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax2xTxt.SetIndex(Me._DECmax2xTxt_3, CType(3, Short))
		Me._DECmax2xTxt_3.Location = New System.Drawing.Point(139, 56)
		Me._DECmax2xTxt_3.MaxLength = 0
		Me._DECmax2xTxt_3.Name = "_DECmax2xTxt_3"
		Me._DECmax2xTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECmax2xTxt_3.Size = New System.Drawing.Size(70, 20)
		Me._DECmax2xTxt_3.TabIndex = 21
		Me._DECmax2xTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype2xCmb_3.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype2xCmb_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype2xCmb_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype2xCmb_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype2xCmb_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype2xCmb.SetIndex(Me._DECtype2xCmb_3, CType(3, Short))
		Me._DECtype2xCmb_3.Location = New System.Drawing.Point(76, 57)
		Me._DECtype2xCmb_3.Name = "_DECtype2xCmb_3"
		Me._DECtype2xCmb_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype2xCmb_3.Size = New System.Drawing.Size(45, 21)
		Me._DECtype2xCmb_3.TabIndex = 20
		Me._DECmax1xTxt_3.AcceptsReturn = True
		Me._DECmax1xTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._DECmax1xTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._DECmax1xTxt_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECmax1xTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECmax1xTxt.SetIndex(Me._DECmax1xTxt_3, CType(3, Short))
		Me._DECmax1xTxt_3.Location = New System.Drawing.Point(139, 32)
		Me._DECmax1xTxt_3.MaxLength = 0
		Me._DECmax1xTxt_3.Name = "_DECmax1xTxt_3"
		Me._DECmax1xTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECmax1xTxt_3.Size = New System.Drawing.Size(70, 20)
		Me._DECmax1xTxt_3.TabIndex = 19
		Me._DECmax1xTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._DECtype1xCmb_3.BackColor = System.Drawing.SystemColors.Window
		Me._DECtype1xCmb_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECtype1xCmb_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DECtype1xCmb_3.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._DECtype1xCmb_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DECtype1xCmb.SetIndex(Me._DECtype1xCmb_3, CType(3, Short))
		Me._DECtype1xCmb_3.Location = New System.Drawing.Point(76, 33)
		Me._DECtype1xCmb_3.Name = "_DECtype1xCmb_3"
		Me._DECtype1xCmb_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECtype1xCmb_3.Size = New System.Drawing.Size(45, 21)
		Me._DECtype1xCmb_3.TabIndex = 18
		Me._Label1_39.AutoSize = True
		Me._Label1_39.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_39.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_39, CType(39, Short))
		Me._Label1_39.Location = New System.Drawing.Point(136, 133)
		Me._Label1_39.Name = "_Label1_39"
		Me._Label1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_39.Size = New System.Drawing.Size(17, 13)
		Me._Label1_39.TabIndex = 386
		Me._Label1_39.Text = "∞"
		Me._Label1_40.AutoSize = True
		Me._Label1_40.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_40.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_40, CType(40, Short))
		Me._Label1_40.Location = New System.Drawing.Point(120, 133)
		Me._Label1_40.Name = "_Label1_40"
		Me._Label1_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_40.Size = New System.Drawing.Size(17, 13)
		Me._Label1_40.TabIndex = 385
		Me._Label1_40.Text = "≦"
		Me._DECFromValue4Lbl_3.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue4Lbl_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue4Lbl_3.Font = New System.Drawing.Font("MS PGothic", 9!)
		Me._DECFromValue4Lbl_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue4Lbl.SetIndex(Me._DECFromValue4Lbl_3, CType(3, Short))
		Me._DECFromValue4Lbl_3.Location = New System.Drawing.Point(4, 129)
		Me._DECFromValue4Lbl_3.Name = "_DECFromValue4Lbl_3"
		Me._DECFromValue4Lbl_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue4Lbl_3.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue4Lbl_3.TabIndex = 384
		Me._DECFromValue4Lbl_3.Text = "99999.999＜"
		Me._DECFromValue4Lbl_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_42.AutoSize = True
		Me._Label1_42.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_42.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_42, CType(42, Short))
		Me._Label1_42.Location = New System.Drawing.Point(120, 109)
		Me._Label1_42.Name = "_Label1_42"
		Me._Label1_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_42.Size = New System.Drawing.Size(17, 13)
		Me._Label1_42.TabIndex = 383
		Me._Label1_42.Text = "≦"
		Me._DECFromValue3Lbl_3.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue3Lbl_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue3Lbl_3.Font = New System.Drawing.Font("MS PGothic", 9!)
		Me._DECFromValue3Lbl_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue3Lbl.SetIndex(Me._DECFromValue3Lbl_3, CType(3, Short))
		Me._DECFromValue3Lbl_3.Location = New System.Drawing.Point(4, 105)
		Me._DECFromValue3Lbl_3.Name = "_DECFromValue3Lbl_3"
		Me._DECFromValue3Lbl_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue3Lbl_3.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue3Lbl_3.TabIndex = 382
		Me._DECFromValue3Lbl_3.Text = "99999.999＜"
		Me._DECFromValue3Lbl_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_44.AutoSize = True
		Me._Label1_44.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_44.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_44, CType(44, Short))
		Me._Label1_44.Location = New System.Drawing.Point(120, 85)
		Me._Label1_44.Name = "_Label1_44"
		Me._Label1_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_44.Size = New System.Drawing.Size(17, 13)
		Me._Label1_44.TabIndex = 381
		Me._Label1_44.Text = "≦"
		Me._DECFromValue2Lbl_3.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue2Lbl_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue2Lbl_3.Font = New System.Drawing.Font("MS PGothic", 9!)
		Me._DECFromValue2Lbl_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue2Lbl.SetIndex(Me._DECFromValue2Lbl_3, CType(3, Short))
		Me._DECFromValue2Lbl_3.Location = New System.Drawing.Point(4, 81)
		Me._DECFromValue2Lbl_3.Name = "_DECFromValue2Lbl_3"
		Me._DECFromValue2Lbl_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue2Lbl_3.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue2Lbl_3.TabIndex = 380
		Me._DECFromValue2Lbl_3.Text = "99999.999＜"
		Me._DECFromValue2Lbl_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_46.AutoSize = True
		Me._Label1_46.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_46.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_46, CType(46, Short))
		Me._Label1_46.Location = New System.Drawing.Point(120, 61)
		Me._Label1_46.Name = "_Label1_46"
		Me._Label1_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_46.Size = New System.Drawing.Size(17, 13)
		Me._Label1_46.TabIndex = 379
		Me._Label1_46.Text = "≦"
		Me._DECFromValue1Lbl_3.BackColor = System.Drawing.SystemColors.Control
		Me._DECFromValue1Lbl_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._DECFromValue1Lbl_3.Font = New System.Drawing.Font("MS PGothic", 9!)
		Me._DECFromValue1Lbl_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DECFromValue1Lbl.SetIndex(Me._DECFromValue1Lbl_3, CType(3, Short))
		Me._DECFromValue1Lbl_3.Location = New System.Drawing.Point(4, 57)
		Me._DECFromValue1Lbl_3.Name = "_DECFromValue1Lbl_3"
		Me._DECFromValue1Lbl_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DECFromValue1Lbl_3.Size = New System.Drawing.Size(67, 16)
		Me._DECFromValue1Lbl_3.TabIndex = 378
		Me._DECFromValue1Lbl_3.Text = "99999.999＜"
		Me._DECFromValue1Lbl_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_48.AutoSize = True
		Me._Label1_48.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_48.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_48, CType(48, Short))
		Me._Label1_48.Location = New System.Drawing.Point(120, 37)
		Me._Label1_48.Name = "_Label1_48"
		Me._Label1_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_48.Size = New System.Drawing.Size(17, 13)
		Me._Label1_48.TabIndex = 377
		Me._Label1_48.Text = "≦"
		Me._Label1_49.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_49.Font = New System.Drawing.Font("MS PGothic", 9!)
		Me._Label1_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_49, CType(49, Short))
		Me._Label1_49.Location = New System.Drawing.Point(4, 33)
		Me._Label1_49.Name = "_Label1_49"
		Me._Label1_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_49.Size = New System.Drawing.Size(68, 16)
		Me._Label1_49.TabIndex = 376
		Me._Label1_49.Text = "00000.000＜"
		Me._Label1_49.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_50.AutoSize = True
		Me._Label1_50.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_50.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_50, CType(50, Short))
	End Sub
#End Region 
End Class
