Partial Class SetuChildrenForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart20()
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(_Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(538, 5)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(32, 12)
        Me._Label2_2.TabIndex = 841
        Me._Label2_2.Text = "板厚："
        Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SelectMtlxLbl
        '
        Me.SelectMtlxLbl.BackColor = System.Drawing.Color.White
        Me.SelectMtlxLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SelectMtlxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectMtlxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SelectMtlxLbl.Location = New System.Drawing.Point(451, 5)
        Me.SelectMtlxLbl.Name = "SelectMtlxLbl"
        Me.SelectMtlxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectMtlxLbl.Size = New System.Drawing.Size(77, 17)
        Me.SelectMtlxLbl.TabIndex = 840
        '
        '_Label2_1
        '
        Me._Label2_1.AutoSize = True
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(_Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(353, 5)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(32, 12)
        Me._Label2_1.TabIndex = 839
        Me._Label2_1.Text = "材質："
        Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SelectLascrmkLbl
        '
        Me.SelectLascrmkLbl.BackColor = System.Drawing.Color.White
        Me.SelectLascrmkLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SelectLascrmkLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectLascrmkLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SelectLascrmkLbl.Location = New System.Drawing.Point(223, 5)
        Me.SelectLascrmkLbl.Name = "SelectLascrmkLbl"
        Me.SelectLascrmkLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectLascrmkLbl.Size = New System.Drawing.Size(116, 17)
        Me.SelectLascrmkLbl.TabIndex = 838
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(_Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(10, 5)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(204, 15)
        Me._Label2_0.TabIndex = 837
        Me._Label2_0.Text = "レ?ザ用材料名称："
        Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'NonDataLbl
        '
        Me.NonDataLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NonDataLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NonDataLbl.Font = New System.Drawing.Font("MS PGothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NonDataLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NonDataLbl.Location = New System.Drawing.Point(224, 208)
        Me.NonDataLbl.Name = "NonDataLbl"
        Me.NonDataLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NonDataLbl.Size = New System.Drawing.Size(237, 33)
        Me.NonDataLbl.TabIndex = 328
        Me.NonDataLbl.Text = "デ??がありません"
        '
        'BasePicCEDGE_2
        '
        Me.BasePicCEDGE_2.BackColor = System.Drawing.SystemColors.Control
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERdtxTxt_9)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERfqxTxt_9)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERspxTxt_9)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERdsxTxt_9)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEGkdxTxt_9)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEGpsxTxt_9)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGETimxTxt_9)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEDutxTxt_9)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEFrqxTxt_9)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEOutxTxt_9)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEAnlxTxt_9)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERdtxTxt_8)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERfqxTxt_8)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERspxTxt_8)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERdsxTxt_8)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEGkdxTxt_8)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEGpsxTxt_8)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGETimxTxt_8)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEDutxTxt_8)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEFrqxTxt_8)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEOutxTxt_8)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEAnlxTxt_8)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERdtxTxt_7)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERfqxTxt_7)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERspxTxt_7)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERdsxTxt_7)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEGkdxTxt_7)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEGpsxTxt_7)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGETimxTxt_7)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEDutxTxt_7)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEFrqxTxt_7)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEOutxTxt_7)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEAnlxTxt_7)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERdtxTxt_6)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERfqxTxt_6)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERspxTxt_6)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERdsxTxt_6)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEGkdxTxt_6)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEGpsxTxt_6)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGETimxTxt_6)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEDutxTxt_6)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEFrqxTxt_6)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEOutxTxt_6)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEAnlxTxt_6)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERdtxTxt_5)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERfqxTxt_5)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERspxTxt_5)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGERdsxTxt_5)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEGkdxTxt_5)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEGpsxTxt_5)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGETimxTxt_5)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEDutxTxt_5)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEFrqxTxt_5)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEOutxTxt_5)
        Me.BasePicCEDGE_2.Controls.Add(Me._EGEAnlxTxt_5)
        Me.BasePicCEDGE_2.Controls.Add(Me._EnokLbl_9)
        Me.BasePicCEDGE_2.Controls.Add(Me._EnokLbl_8)
        Me.BasePicCEDGE_2.Controls.Add(Me._EnokLbl_7)
        Me.BasePicCEDGE_2.Controls.Add(Me._EnokLbl_6)
        Me.BasePicCEDGE_2.Controls.Add(Me._EnokLbl_5)
        Me.BasePicCEDGE_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.BasePicCEDGE_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BasePicCEDGE_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BasePicCEDGE_2.Location = New System.Drawing.Point(8, 290)
        Me.BasePicCEDGE_2.Name = "BasePicCEDGE_2"
        Me.BasePicCEDGE_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BasePicCEDGE_2.Size = New System.Drawing.Size(686, 166)
        Me.BasePicCEDGE_2.TabIndex = 844
        Me.BasePicCEDGE_2.TabStop = True
        Me.BasePicCEDGE_2.Visible = False
        '
        '_EGERdtxTxt_9
        '
        Me._EGERdtxTxt_9.AcceptsReturn = True
        Me._EGERdtxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._EGERdtxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERdtxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERdtxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERdtxTxt.SetIndex(_EGERdtxTxt_9, CType(9, Short))
        Me._EGERdtxTxt_9.Location = New System.Drawing.Point(636, 133)
        Me._EGERdtxTxt_9.MaxLength = 0
        Me._EGERdtxTxt_9.Name = "_EGERdtxTxt_9"
        Me._EGERdtxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERdtxTxt_9.Size = New System.Drawing.Size(29, 20)
        Me._EGERdtxTxt_9.TabIndex = 886
        Me._EGERdtxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERfqxTxt_9
        '
        Me._EGERfqxTxt_9.AcceptsReturn = True
        Me._EGERfqxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._EGERfqxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERfqxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERfqxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERfqxTxt.SetIndex(_EGERfqxTxt_9, CType(9, Short))
        Me._EGERfqxTxt_9.Location = New System.Drawing.Point(571, 132)
        Me._EGERfqxTxt_9.MaxLength = 0
        Me._EGERfqxTxt_9.Name = "_EGERfqxTxt_9"
        Me._EGERfqxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERfqxTxt_9.Size = New System.Drawing.Size(47, 20)
        Me._EGERfqxTxt_9.TabIndex = 885
        Me._EGERfqxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERspxTxt_9
        '
        Me._EGERspxTxt_9.AcceptsReturn = True
        Me._EGERspxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._EGERspxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERspxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERspxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERspxTxt.SetIndex(_EGERspxTxt_9, CType(9, Short))
        Me._EGERspxTxt_9.Location = New System.Drawing.Point(518, 132)
        Me._EGERspxTxt_9.MaxLength = 0
        Me._EGERspxTxt_9.Name = "_EGERspxTxt_9"
        Me._EGERspxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERspxTxt_9.Size = New System.Drawing.Size(35, 20)
        Me._EGERspxTxt_9.TabIndex = 884
        Me._EGERspxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERdsxTxt_9
        '
        Me._EGERdsxTxt_9.AcceptsReturn = True
        Me._EGERdsxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._EGERdsxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERdsxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERdsxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERdsxTxt.SetIndex(_EGERdsxTxt_9, CType(9, Short))
        Me._EGERdsxTxt_9.Location = New System.Drawing.Point(446, 132)
        Me._EGERdsxTxt_9.MaxLength = 0
        Me._EGERdsxTxt_9.Name = "_EGERdsxTxt_9"
        Me._EGERdsxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERdsxTxt_9.Size = New System.Drawing.Size(49, 20)
        Me._EGERdsxTxt_9.TabIndex = 883
        Me._EGERdsxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEGkdxTxt_9
        '
        Me._EGEGkdxTxt_9.AcceptsReturn = True
        Me._EGEGkdxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._EGEGkdxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEGkdxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEGkdxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEGkdxTxt.SetIndex(_EGEGkdxTxt_9, CType(9, Short))
        Me._EGEGkdxTxt_9.Location = New System.Drawing.Point(399, 132)
        Me._EGEGkdxTxt_9.MaxLength = 0
        Me._EGEGkdxTxt_9.Name = "_EGEGkdxTxt_9"
        Me._EGEGkdxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEGkdxTxt_9.Size = New System.Drawing.Size(24, 20)
        Me._EGEGkdxTxt_9.TabIndex = 882
        Me._EGEGkdxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEGpsxTxt_9
        '
        Me._EGEGpsxTxt_9.AcceptsReturn = True
        Me._EGEGpsxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._EGEGpsxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEGpsxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEGpsxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEGpsxTxt.SetIndex(_EGEGpsxTxt_9, CType(9, Short))
        Me._EGEGpsxTxt_9.Location = New System.Drawing.Point(328, 132)
        Me._EGEGpsxTxt_9.MaxLength = 0
        Me._EGEGpsxTxt_9.Name = "_EGEGpsxTxt_9"
        Me._EGEGpsxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEGpsxTxt_9.Size = New System.Drawing.Size(49, 20)
        Me._EGEGpsxTxt_9.TabIndex = 881
        Me._EGEGpsxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGETimxTxt_9
        '
        Me._EGETimxTxt_9.AcceptsReturn = True
        Me._EGETimxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._EGETimxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGETimxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGETimxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGETimxTxt.SetIndex(_EGETimxTxt_9, CType(9, Short))
        Me._EGETimxTxt_9.Location = New System.Drawing.Point(262, 132)
        Me._EGETimxTxt_9.MaxLength = 0
        Me._EGETimxTxt_9.Name = "_EGETimxTxt_9"
        Me._EGETimxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGETimxTxt_9.Size = New System.Drawing.Size(49, 20)
        Me._EGETimxTxt_9.TabIndex = 880
        Me._EGETimxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEDutxTxt_9
        '
        Me._EGEDutxTxt_9.AcceptsReturn = True
        Me._EGEDutxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._EGEDutxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEDutxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEDutxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEDutxTxt.SetIndex(_EGEDutxTxt_9, CType(9, Short))
        Me._EGEDutxTxt_9.Location = New System.Drawing.Point(220, 132)
        Me._EGEDutxTxt_9.MaxLength = 0
        Me._EGEDutxTxt_9.Name = "_EGEDutxTxt_9"
        Me._EGEDutxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEDutxTxt_9.Size = New System.Drawing.Size(29, 20)
        Me._EGEDutxTxt_9.TabIndex = 879
        Me._EGEDutxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEFrqxTxt_9
        '
        Me._EGEFrqxTxt_9.AcceptsReturn = True
        Me._EGEFrqxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._EGEFrqxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEFrqxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEFrqxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEFrqxTxt.SetIndex(_EGEFrqxTxt_9, CType(9, Short))
        Me._EGEFrqxTxt_9.Location = New System.Drawing.Point(160, 132)
        Me._EGEFrqxTxt_9.MaxLength = 0
        Me._EGEFrqxTxt_9.Name = "_EGEFrqxTxt_9"
        Me._EGEFrqxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEFrqxTxt_9.Size = New System.Drawing.Size(48, 20)
        Me._EGEFrqxTxt_9.TabIndex = 878
        Me._EGEFrqxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEOutxTxt_9
        '
        Me._EGEOutxTxt_9.AcceptsReturn = True
        Me._EGEOutxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._EGEOutxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEOutxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEOutxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEOutxTxt.SetIndex(_EGEOutxTxt_9, CType(9, Short))
        Me._EGEOutxTxt_9.Location = New System.Drawing.Point(115, 133)
        Me._EGEOutxTxt_9.MaxLength = 0
        Me._EGEOutxTxt_9.Name = "_EGEOutxTxt_9"
        Me._EGEOutxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEOutxTxt_9.Size = New System.Drawing.Size(35, 20)
        Me._EGEOutxTxt_9.TabIndex = 877
        Me._EGEOutxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEAnlxTxt_9
        '
        Me._EGEAnlxTxt_9.AcceptsReturn = True
        Me._EGEAnlxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._EGEAnlxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEAnlxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEAnlxTxt_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEAnlxTxt.SetIndex(_EGEAnlxTxt_9, CType(9, Short))
        Me._EGEAnlxTxt_9.Location = New System.Drawing.Point(71, 133)
        Me._EGEAnlxTxt_9.MaxLength = 0
        Me._EGEAnlxTxt_9.Name = "_EGEAnlxTxt_9"
        Me._EGEAnlxTxt_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEAnlxTxt_9.Size = New System.Drawing.Size(29, 20)
        Me._EGEAnlxTxt_9.TabIndex = 876
        Me._EGEAnlxTxt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERdtxTxt_8
        '
        Me._EGERdtxTxt_8.AcceptsReturn = True
        Me._EGERdtxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._EGERdtxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERdtxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERdtxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERdtxTxt.SetIndex(_EGERdtxTxt_8, CType(8, Short))
        Me._EGERdtxTxt_8.Location = New System.Drawing.Point(636, 101)
        Me._EGERdtxTxt_8.MaxLength = 0
        Me._EGERdtxTxt_8.Name = "_EGERdtxTxt_8"
        Me._EGERdtxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERdtxTxt_8.Size = New System.Drawing.Size(29, 20)
        Me._EGERdtxTxt_8.TabIndex = 875
        Me._EGERdtxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERfqxTxt_8
        '
        Me._EGERfqxTxt_8.AcceptsReturn = True
        Me._EGERfqxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._EGERfqxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERfqxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERfqxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERfqxTxt.SetIndex(_EGERfqxTxt_8, CType(8, Short))
        Me._EGERfqxTxt_8.Location = New System.Drawing.Point(571, 100)
        Me._EGERfqxTxt_8.MaxLength = 0
        Me._EGERfqxTxt_8.Name = "_EGERfqxTxt_8"
        Me._EGERfqxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERfqxTxt_8.Size = New System.Drawing.Size(47, 20)
        Me._EGERfqxTxt_8.TabIndex = 874
        Me._EGERfqxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERspxTxt_8
        '
        Me._EGERspxTxt_8.AcceptsReturn = True
        Me._EGERspxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._EGERspxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERspxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERspxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERspxTxt.SetIndex(_EGERspxTxt_8, CType(8, Short))
        Me._EGERspxTxt_8.Location = New System.Drawing.Point(518, 100)
        Me._EGERspxTxt_8.MaxLength = 0
        Me._EGERspxTxt_8.Name = "_EGERspxTxt_8"
        Me._EGERspxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERspxTxt_8.Size = New System.Drawing.Size(35, 20)
        Me._EGERspxTxt_8.TabIndex = 873
        Me._EGERspxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERdsxTxt_8
        '
        Me._EGERdsxTxt_8.AcceptsReturn = True
        Me._EGERdsxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._EGERdsxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERdsxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERdsxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERdsxTxt.SetIndex(_EGERdsxTxt_8, CType(8, Short))
        Me._EGERdsxTxt_8.Location = New System.Drawing.Point(446, 100)
        Me._EGERdsxTxt_8.MaxLength = 0
        Me._EGERdsxTxt_8.Name = "_EGERdsxTxt_8"
        Me._EGERdsxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERdsxTxt_8.Size = New System.Drawing.Size(49, 20)
        Me._EGERdsxTxt_8.TabIndex = 872
        Me._EGERdsxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEGkdxTxt_8
        '
        Me._EGEGkdxTxt_8.AcceptsReturn = True
        Me._EGEGkdxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._EGEGkdxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEGkdxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEGkdxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEGkdxTxt.SetIndex(_EGEGkdxTxt_8, CType(8, Short))
        Me._EGEGkdxTxt_8.Location = New System.Drawing.Point(399, 100)
        Me._EGEGkdxTxt_8.MaxLength = 0
        Me._EGEGkdxTxt_8.Name = "_EGEGkdxTxt_8"
        Me._EGEGkdxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEGkdxTxt_8.Size = New System.Drawing.Size(24, 20)
        Me._EGEGkdxTxt_8.TabIndex = 871
        Me._EGEGkdxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEGpsxTxt_8
        '
        Me._EGEGpsxTxt_8.AcceptsReturn = True
        Me._EGEGpsxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._EGEGpsxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEGpsxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEGpsxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEGpsxTxt.SetIndex(_EGEGpsxTxt_8, CType(8, Short))
        Me._EGEGpsxTxt_8.Location = New System.Drawing.Point(328, 100)
        Me._EGEGpsxTxt_8.MaxLength = 0
        Me._EGEGpsxTxt_8.Name = "_EGEGpsxTxt_8"
        Me._EGEGpsxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEGpsxTxt_8.Size = New System.Drawing.Size(49, 20)
        Me._EGEGpsxTxt_8.TabIndex = 870
        Me._EGEGpsxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGETimxTxt_8
        '
        Me._EGETimxTxt_8.AcceptsReturn = True
        Me._EGETimxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._EGETimxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGETimxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGETimxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGETimxTxt.SetIndex(_EGETimxTxt_8, CType(8, Short))
        Me._EGETimxTxt_8.Location = New System.Drawing.Point(262, 100)
        Me._EGETimxTxt_8.MaxLength = 0
        Me._EGETimxTxt_8.Name = "_EGETimxTxt_8"
        Me._EGETimxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGETimxTxt_8.Size = New System.Drawing.Size(49, 20)
        Me._EGETimxTxt_8.TabIndex = 869
        Me._EGETimxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEDutxTxt_8
        '
        Me._EGEDutxTxt_8.AcceptsReturn = True
        Me._EGEDutxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._EGEDutxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEDutxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEDutxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEDutxTxt.SetIndex(_EGEDutxTxt_8, CType(8, Short))
        Me._EGEDutxTxt_8.Location = New System.Drawing.Point(220, 100)
        Me._EGEDutxTxt_8.MaxLength = 0
        Me._EGEDutxTxt_8.Name = "_EGEDutxTxt_8"
        Me._EGEDutxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEDutxTxt_8.Size = New System.Drawing.Size(29, 20)
        Me._EGEDutxTxt_8.TabIndex = 868
        Me._EGEDutxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEFrqxTxt_8
        '
        Me._EGEFrqxTxt_8.AcceptsReturn = True
        Me._EGEFrqxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._EGEFrqxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEFrqxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEFrqxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEFrqxTxt.SetIndex(_EGEFrqxTxt_8, CType(8, Short))
        Me._EGEFrqxTxt_8.Location = New System.Drawing.Point(160, 100)
        Me._EGEFrqxTxt_8.MaxLength = 0
        Me._EGEFrqxTxt_8.Name = "_EGEFrqxTxt_8"
        Me._EGEFrqxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEFrqxTxt_8.Size = New System.Drawing.Size(48, 20)
        Me._EGEFrqxTxt_8.TabIndex = 867
        Me._EGEFrqxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEOutxTxt_8
        '
        Me._EGEOutxTxt_8.AcceptsReturn = True
        Me._EGEOutxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._EGEOutxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEOutxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEOutxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEOutxTxt.SetIndex(_EGEOutxTxt_8, CType(8, Short))
        Me._EGEOutxTxt_8.Location = New System.Drawing.Point(115, 101)
        Me._EGEOutxTxt_8.MaxLength = 0
        Me._EGEOutxTxt_8.Name = "_EGEOutxTxt_8"
        Me._EGEOutxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEOutxTxt_8.Size = New System.Drawing.Size(35, 20)
        Me._EGEOutxTxt_8.TabIndex = 866
        Me._EGEOutxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEAnlxTxt_8
        '
        Me._EGEAnlxTxt_8.AcceptsReturn = True
        Me._EGEAnlxTxt_8.BackColor = System.Drawing.SystemColors.Window
        Me._EGEAnlxTxt_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEAnlxTxt_8.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEAnlxTxt_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEAnlxTxt.SetIndex(_EGEAnlxTxt_8, CType(8, Short))
        Me._EGEAnlxTxt_8.Location = New System.Drawing.Point(71, 101)
        Me._EGEAnlxTxt_8.MaxLength = 0
        Me._EGEAnlxTxt_8.Name = "_EGEAnlxTxt_8"
        Me._EGEAnlxTxt_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEAnlxTxt_8.Size = New System.Drawing.Size(29, 20)
        Me._EGEAnlxTxt_8.TabIndex = 865
        Me._EGEAnlxTxt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERdtxTxt_7
        '
        Me._EGERdtxTxt_7.AcceptsReturn = True
        Me._EGERdtxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._EGERdtxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERdtxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERdtxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERdtxTxt.SetIndex(_EGERdtxTxt_7, CType(7, Short))
        Me._EGERdtxTxt_7.Location = New System.Drawing.Point(636, 69)
        Me._EGERdtxTxt_7.MaxLength = 0
        Me._EGERdtxTxt_7.Name = "_EGERdtxTxt_7"
        Me._EGERdtxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERdtxTxt_7.Size = New System.Drawing.Size(29, 20)
        Me._EGERdtxTxt_7.TabIndex = 864
        Me._EGERdtxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERfqxTxt_7
        '
        Me._EGERfqxTxt_7.AcceptsReturn = True
        Me._EGERfqxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._EGERfqxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERfqxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERfqxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERfqxTxt.SetIndex(_EGERfqxTxt_7, CType(7, Short))
        Me._EGERfqxTxt_7.Location = New System.Drawing.Point(571, 68)
        Me._EGERfqxTxt_7.MaxLength = 0
        Me._EGERfqxTxt_7.Name = "_EGERfqxTxt_7"
        Me._EGERfqxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERfqxTxt_7.Size = New System.Drawing.Size(47, 20)
        Me._EGERfqxTxt_7.TabIndex = 863
        Me._EGERfqxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERspxTxt_7
        '
        Me._EGERspxTxt_7.AcceptsReturn = True
        Me._EGERspxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._EGERspxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERspxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERspxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERspxTxt.SetIndex(_EGERspxTxt_7, CType(7, Short))
        Me._EGERspxTxt_7.Location = New System.Drawing.Point(518, 68)
        Me._EGERspxTxt_7.MaxLength = 0
        Me._EGERspxTxt_7.Name = "_EGERspxTxt_7"
        Me._EGERspxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERspxTxt_7.Size = New System.Drawing.Size(35, 20)
        Me._EGERspxTxt_7.TabIndex = 862
        Me._EGERspxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERdsxTxt_7
        '
        Me._EGERdsxTxt_7.AcceptsReturn = True
        Me._EGERdsxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._EGERdsxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERdsxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERdsxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERdsxTxt.SetIndex(_EGERdsxTxt_7, CType(7, Short))
        Me._EGERdsxTxt_7.Location = New System.Drawing.Point(446, 68)
        Me._EGERdsxTxt_7.MaxLength = 0
        Me._EGERdsxTxt_7.Name = "_EGERdsxTxt_7"
        Me._EGERdsxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERdsxTxt_7.Size = New System.Drawing.Size(49, 20)
        Me._EGERdsxTxt_7.TabIndex = 861
        Me._EGERdsxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEGkdxTxt_7
        '
        Me._EGEGkdxTxt_7.AcceptsReturn = True
        Me._EGEGkdxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._EGEGkdxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEGkdxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEGkdxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEGkdxTxt.SetIndex(_EGEGkdxTxt_7, CType(7, Short))
        Me._EGEGkdxTxt_7.Location = New System.Drawing.Point(399, 68)
        Me._EGEGkdxTxt_7.MaxLength = 0
        Me._EGEGkdxTxt_7.Name = "_EGEGkdxTxt_7"
        Me._EGEGkdxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEGkdxTxt_7.Size = New System.Drawing.Size(24, 20)
        Me._EGEGkdxTxt_7.TabIndex = 860
        Me._EGEGkdxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEGpsxTxt_7
        '
        Me._EGEGpsxTxt_7.AcceptsReturn = True
        Me._EGEGpsxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._EGEGpsxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEGpsxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEGpsxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEGpsxTxt.SetIndex(_EGEGpsxTxt_7, CType(7, Short))
        Me._EGEGpsxTxt_7.Location = New System.Drawing.Point(328, 68)
        Me._EGEGpsxTxt_7.MaxLength = 0
        Me._EGEGpsxTxt_7.Name = "_EGEGpsxTxt_7"
        Me._EGEGpsxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEGpsxTxt_7.Size = New System.Drawing.Size(49, 20)
        Me._EGEGpsxTxt_7.TabIndex = 859
        Me._EGEGpsxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGETimxTxt_7
        '
        Me._EGETimxTxt_7.AcceptsReturn = True
        Me._EGETimxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._EGETimxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGETimxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGETimxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGETimxTxt.SetIndex(_EGETimxTxt_7, CType(7, Short))
        Me._EGETimxTxt_7.Location = New System.Drawing.Point(262, 68)
        Me._EGETimxTxt_7.MaxLength = 0
        Me._EGETimxTxt_7.Name = "_EGETimxTxt_7"
        Me._EGETimxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGETimxTxt_7.Size = New System.Drawing.Size(49, 20)
        Me._EGETimxTxt_7.TabIndex = 858
        Me._EGETimxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEDutxTxt_7
        '
        Me._EGEDutxTxt_7.AcceptsReturn = True
        Me._EGEDutxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._EGEDutxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEDutxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEDutxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEDutxTxt.SetIndex(_EGEDutxTxt_7, CType(7, Short))
        Me._EGEDutxTxt_7.Location = New System.Drawing.Point(220, 68)
        Me._EGEDutxTxt_7.MaxLength = 0
        Me._EGEDutxTxt_7.Name = "_EGEDutxTxt_7"
        Me._EGEDutxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEDutxTxt_7.Size = New System.Drawing.Size(29, 20)
        Me._EGEDutxTxt_7.TabIndex = 857
        Me._EGEDutxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEFrqxTxt_7
        '
        Me._EGEFrqxTxt_7.AcceptsReturn = True
        Me._EGEFrqxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._EGEFrqxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEFrqxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEFrqxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEFrqxTxt.SetIndex(_EGEFrqxTxt_7, CType(7, Short))
        Me._EGEFrqxTxt_7.Location = New System.Drawing.Point(160, 68)
        Me._EGEFrqxTxt_7.MaxLength = 0
        Me._EGEFrqxTxt_7.Name = "_EGEFrqxTxt_7"
        Me._EGEFrqxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEFrqxTxt_7.Size = New System.Drawing.Size(48, 20)
        Me._EGEFrqxTxt_7.TabIndex = 856
        Me._EGEFrqxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEOutxTxt_7
        '
        Me._EGEOutxTxt_7.AcceptsReturn = True
        Me._EGEOutxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._EGEOutxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEOutxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEOutxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEOutxTxt.SetIndex(_EGEOutxTxt_7, CType(7, Short))
        Me._EGEOutxTxt_7.Location = New System.Drawing.Point(115, 69)
        Me._EGEOutxTxt_7.MaxLength = 0
        Me._EGEOutxTxt_7.Name = "_EGEOutxTxt_7"
        Me._EGEOutxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEOutxTxt_7.Size = New System.Drawing.Size(35, 20)
        Me._EGEOutxTxt_7.TabIndex = 855
        Me._EGEOutxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEAnlxTxt_7
        '
        Me._EGEAnlxTxt_7.AcceptsReturn = True
        Me._EGEAnlxTxt_7.BackColor = System.Drawing.SystemColors.Window
        Me._EGEAnlxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEAnlxTxt_7.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEAnlxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEAnlxTxt.SetIndex(_EGEAnlxTxt_7, CType(7, Short))
        Me._EGEAnlxTxt_7.Location = New System.Drawing.Point(71, 69)
        Me._EGEAnlxTxt_7.MaxLength = 0
        Me._EGEAnlxTxt_7.Name = "_EGEAnlxTxt_7"
        Me._EGEAnlxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEAnlxTxt_7.Size = New System.Drawing.Size(29, 20)
        Me._EGEAnlxTxt_7.TabIndex = 854
        Me._EGEAnlxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERdtxTxt_6
        '
        Me._EGERdtxTxt_6.AcceptsReturn = True
        Me._EGERdtxTxt_6.BackColor = System.Drawing.SystemColors.Window
        Me._EGERdtxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERdtxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERdtxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERdtxTxt.SetIndex(_EGERdtxTxt_6, CType(6, Short))
        Me._EGERdtxTxt_6.Location = New System.Drawing.Point(636, 37)
        Me._EGERdtxTxt_6.MaxLength = 0
        Me._EGERdtxTxt_6.Name = "_EGERdtxTxt_6"
        Me._EGERdtxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERdtxTxt_6.Size = New System.Drawing.Size(29, 20)
        Me._EGERdtxTxt_6.TabIndex = 853
        Me._EGERdtxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERfqxTxt_6
        '
        Me._EGERfqxTxt_6.AcceptsReturn = True
        Me._EGERfqxTxt_6.BackColor = System.Drawing.SystemColors.Window
        Me._EGERfqxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERfqxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERfqxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERfqxTxt.SetIndex(_EGERfqxTxt_6, CType(6, Short))
        Me._EGERfqxTxt_6.Location = New System.Drawing.Point(571, 36)
        Me._EGERfqxTxt_6.MaxLength = 0
        Me._EGERfqxTxt_6.Name = "_EGERfqxTxt_6"
        Me._EGERfqxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERfqxTxt_6.Size = New System.Drawing.Size(47, 20)
        Me._EGERfqxTxt_6.TabIndex = 852
        Me._EGERfqxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERspxTxt_6
        '
        Me._EGERspxTxt_6.AcceptsReturn = True
        Me._EGERspxTxt_6.BackColor = System.Drawing.SystemColors.Window
        Me._EGERspxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERspxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERspxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERspxTxt.SetIndex(_EGERspxTxt_6, CType(6, Short))
        Me._EGERspxTxt_6.Location = New System.Drawing.Point(518, 36)
        Me._EGERspxTxt_6.MaxLength = 0
        Me._EGERspxTxt_6.Name = "_EGERspxTxt_6"
        Me._EGERspxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERspxTxt_6.Size = New System.Drawing.Size(35, 20)
        Me._EGERspxTxt_6.TabIndex = 851
        Me._EGERspxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERdsxTxt_6
        '
        Me._EGERdsxTxt_6.AcceptsReturn = True
        Me._EGERdsxTxt_6.BackColor = System.Drawing.SystemColors.Window
        Me._EGERdsxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERdsxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERdsxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERdsxTxt.SetIndex(_EGERdsxTxt_6, CType(6, Short))
        Me._EGERdsxTxt_6.Location = New System.Drawing.Point(446, 36)
        Me._EGERdsxTxt_6.MaxLength = 0
        Me._EGERdsxTxt_6.Name = "_EGERdsxTxt_6"
        Me._EGERdsxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERdsxTxt_6.Size = New System.Drawing.Size(49, 20)
        Me._EGERdsxTxt_6.TabIndex = 850
        Me._EGERdsxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEGkdxTxt_6
        '
        Me._EGEGkdxTxt_6.AcceptsReturn = True
        Me._EGEGkdxTxt_6.BackColor = System.Drawing.SystemColors.Window
        Me._EGEGkdxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEGkdxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEGkdxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEGkdxTxt.SetIndex(_EGEGkdxTxt_6, CType(6, Short))
        Me._EGEGkdxTxt_6.Location = New System.Drawing.Point(399, 36)
        Me._EGEGkdxTxt_6.MaxLength = 0
        Me._EGEGkdxTxt_6.Name = "_EGEGkdxTxt_6"
        Me._EGEGkdxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEGkdxTxt_6.Size = New System.Drawing.Size(24, 20)
        Me._EGEGkdxTxt_6.TabIndex = 849
        Me._EGEGkdxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEGpsxTxt_6
        '
        Me._EGEGpsxTxt_6.AcceptsReturn = True
        Me._EGEGpsxTxt_6.BackColor = System.Drawing.SystemColors.Window
        Me._EGEGpsxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEGpsxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEGpsxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEGpsxTxt.SetIndex(_EGEGpsxTxt_6, CType(6, Short))
        Me._EGEGpsxTxt_6.Location = New System.Drawing.Point(328, 36)
        Me._EGEGpsxTxt_6.MaxLength = 0
        Me._EGEGpsxTxt_6.Name = "_EGEGpsxTxt_6"
        Me._EGEGpsxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEGpsxTxt_6.Size = New System.Drawing.Size(49, 20)
        Me._EGEGpsxTxt_6.TabIndex = 848
        Me._EGEGpsxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGETimxTxt_6
        '
        Me._EGETimxTxt_6.AcceptsReturn = True
        Me._EGETimxTxt_6.BackColor = System.Drawing.SystemColors.Window
        Me._EGETimxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGETimxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGETimxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGETimxTxt.SetIndex(_EGETimxTxt_6, CType(6, Short))
        Me._EGETimxTxt_6.Location = New System.Drawing.Point(262, 36)
        Me._EGETimxTxt_6.MaxLength = 0
        Me._EGETimxTxt_6.Name = "_EGETimxTxt_6"
        Me._EGETimxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGETimxTxt_6.Size = New System.Drawing.Size(49, 20)
        Me._EGETimxTxt_6.TabIndex = 847
        Me._EGETimxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEDutxTxt_6
        '
        Me._EGEDutxTxt_6.AcceptsReturn = True
        Me._EGEDutxTxt_6.BackColor = System.Drawing.SystemColors.Window
        Me._EGEDutxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEDutxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEDutxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEDutxTxt.SetIndex(_EGEDutxTxt_6, CType(6, Short))
        Me._EGEDutxTxt_6.Location = New System.Drawing.Point(220, 36)
        Me._EGEDutxTxt_6.MaxLength = 0
        Me._EGEDutxTxt_6.Name = "_EGEDutxTxt_6"
        Me._EGEDutxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEDutxTxt_6.Size = New System.Drawing.Size(29, 20)
        Me._EGEDutxTxt_6.TabIndex = 846
        Me._EGEDutxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEFrqxTxt_6
        '
        Me._EGEFrqxTxt_6.AcceptsReturn = True
        Me._EGEFrqxTxt_6.BackColor = System.Drawing.SystemColors.Window
        Me._EGEFrqxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEFrqxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEFrqxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEFrqxTxt.SetIndex(_EGEFrqxTxt_6, CType(6, Short))
        Me._EGEFrqxTxt_6.Location = New System.Drawing.Point(160, 36)
        Me._EGEFrqxTxt_6.MaxLength = 0
        Me._EGEFrqxTxt_6.Name = "_EGEFrqxTxt_6"
        Me._EGEFrqxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEFrqxTxt_6.Size = New System.Drawing.Size(48, 20)
        Me._EGEFrqxTxt_6.TabIndex = 845
        Me._EGEFrqxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEOutxTxt_6
        '
        Me._EGEOutxTxt_6.AcceptsReturn = True
        Me._EGEOutxTxt_6.BackColor = System.Drawing.SystemColors.Window
        Me._EGEOutxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEOutxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEOutxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEOutxTxt.SetIndex(_EGEOutxTxt_6, CType(6, Short))
        Me._EGEOutxTxt_6.Location = New System.Drawing.Point(115, 37)
        Me._EGEOutxTxt_6.MaxLength = 0
        Me._EGEOutxTxt_6.Name = "_EGEOutxTxt_6"
        Me._EGEOutxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEOutxTxt_6.Size = New System.Drawing.Size(35, 20)
        Me._EGEOutxTxt_6.TabIndex = 844
        Me._EGEOutxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGEAnlxTxt_6
        '
        Me._EGEAnlxTxt_6.AcceptsReturn = True
        Me._EGEAnlxTxt_6.BackColor = System.Drawing.SystemColors.Window
        Me._EGEAnlxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGEAnlxTxt_6.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGEAnlxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGEAnlxTxt.SetIndex(_EGEAnlxTxt_6, CType(6, Short))
        Me._EGEAnlxTxt_6.Location = New System.Drawing.Point(71, 37)
        Me._EGEAnlxTxt_6.MaxLength = 0
        Me._EGEAnlxTxt_6.Name = "_EGEAnlxTxt_6"
        Me._EGEAnlxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGEAnlxTxt_6.Size = New System.Drawing.Size(29, 20)
        Me._EGEAnlxTxt_6.TabIndex = 843
        Me._EGEAnlxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERdtxTxt_5
        '
        Me._EGERdtxTxt_5.AcceptsReturn = True
        Me._EGERdtxTxt_5.BackColor = System.Drawing.SystemColors.Window
        Me._EGERdtxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERdtxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERdtxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERdtxTxt.SetIndex(_EGERdtxTxt_5, CType(5, Short))
        Me._EGERdtxTxt_5.Location = New System.Drawing.Point(636, 5)
        Me._EGERdtxTxt_5.MaxLength = 0
        Me._EGERdtxTxt_5.Name = "_EGERdtxTxt_5"
        Me._EGERdtxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EGERdtxTxt_5.Size = New System.Drawing.Size(29, 20)
        Me._EGERdtxTxt_5.TabIndex = 842
        Me._EGERdtxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_EGERfqxTxt_5
        '
        Me._EGERfqxTxt_5.AcceptsReturn = True
        Me._EGERfqxTxt_5.BackColor = System.Drawing.SystemColors.Window
        Me._EGERfqxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._EGERfqxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!)
        Me._EGERfqxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EGERfqxTxt.SetIndex(_EGERfqxTxt_5, CType(5, Short))
        Me._EGERfqxTxt_5.Location = New System.Drawing.Point(571, 4)
        Me._EGERfqxTxt_5.MaxLength = 0
        Me._EGERfqxTxt_5.Name = "_EGERfqxTxt_5"
        Me._EGERfqxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
#End Region
End Class
