Partial Class SetuChildrenForm
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me._Label1_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_19, CType(19, Short))
        Me._Label1_19.Location = New System.Drawing.Point(389, 44)
        Me._Label1_19.Name = "_Label1_19"
        Me._Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_19.Size = New System.Drawing.Size(65, 35)
        Me._Label1_19.TabIndex = 430
        Me._Label1_19.Text = "ﾋﾞｰﾑ径"
        Me._Label1_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_18.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_18, CType(18, Short))
        Me._Label1_18.Location = New System.Drawing.Point(332, 44)
        Me._Label1_18.Name = "_Label1_18"
        Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_18.Size = New System.Drawing.Size(65, 35)
        Me._Label1_18.TabIndex = 429
        Me._Label1_18.Text = "基?変位置"
        Me._Label1_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(201, 32)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(126, 1)
        Me.Line1.TabIndex = 448
        Me._Label1_16.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_16, CType(16, Short))
        Me._Label1_16.Location = New System.Drawing.Point(285, 44)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.Size = New System.Drawing.Size(53, 34)
        Me._Label1_16.TabIndex = 427
        Me._Label1_16.Text = "切換時間"
        Me._Label1_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_15.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_15, CType(15, Short))
        Me._Label1_15.Location = New System.Drawing.Point(233, 44)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.Size = New System.Drawing.Size(50, 34)
        Me._Label1_15.TabIndex = 426
        Me._Label1_15.Text = "圧力"
        Me._Label1_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_14.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_14, CType(14, Short))
        Me._Label1_14.Location = New System.Drawing.Point(202, 44)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(32, 34)
        Me._Label1_14.TabIndex = 425
        Me._Label1_14.Text = "種類"
        Me._Label1_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_13.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(159, 44)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(45, 33)
        Me._Label1_13.TabIndex = 424
        Me._Label1_13.Text = "ﾃﾞ?ﾃｨ"
        Me._Label1_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_10.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(124, 44)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(41, 33)
        Me._Label1_10.TabIndex = 423
        Me._Label1_10.Text = "周波数"
        Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(85, 44)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(37, 34)
        Me._Label1_8.TabIndex = 422
        Me._Label1_8.Text = "出力"
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(27, 44)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(65, 34)
        Me._Label1_6.TabIndex = 421
        Me._Label1_6.Text = "速度"
        Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_2.AutoSize = True
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(-1, 44)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(28, 12)
        Me._Label1_2.TabIndex = 420
        Me._Label1_2.Text = "?イプ"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BasePicCPROC3.BackColor = System.Drawing.SystemColors.Control
        Me.BasePicCPROC3.Controls.Add(_K3PtpxTxt_1)
        Me.BasePicCPROC3.Controls.Add(_K3PnoxTxt_1)
        Me.BasePicCPROC3.Controls.Add(_K3FcsxTxt_1)
        Me.BasePicCPROC3.Controls.Add(_K3BmaxTxt_1)
        Me.BasePicCPROC3.Controls.Add(_K3GstxTxt_1)
        Me.BasePicCPROC3.Controls.Add(_K3GpsxTxt_1)
        Me.BasePicCPROC3.Controls.Add(_K3GkdxTxt_1)
        Me.BasePicCPROC3.Controls.Add(_K3DutxTxt_1)
        Me.BasePicCPROC3.Controls.Add(_K3FrqxTxt_1)
        Me.BasePicCPROC3.Controls.Add(_K3OutxTxt_1)
        Me.BasePicCPROC3.Controls.Add(_K3SpdxTxt_1)
        Me.BasePicCPROC3.Controls.Add(_K3PtpxTxt_0)
        Me.BasePicCPROC3.Controls.Add(_K3PnoxTxt_0)
        Me.BasePicCPROC3.Controls.Add(_K3PtmxTxt_0)
        Me.BasePicCPROC3.Controls.Add(_K3FcsxTxt_0)
        Me.BasePicCPROC3.Controls.Add(_K3GstxTxt_0)
        Me.BasePicCPROC3.Controls.Add(_K3GpsxTxt_0)
        Me.BasePicCPROC3.Controls.Add(_K3GkdxTxt_0)
        Me.BasePicCPROC3.Controls.Add(_K3DutxTxt_0)
        Me.BasePicCPROC3.Controls.Add(_K3FrqxTxt_0)
        Me.BasePicCPROC3.Controls.Add(_K3OutxTxt_0)
        Me.BasePicCPROC3.Controls.Add(_K3PtpxTxt_10)
        Me.BasePicCPROC3.Controls.Add(_K3PnoxTxt_10)
        Me.BasePicCPROC3.Controls.Add(_K3FcsxTxt_10)
        Me.BasePicCPROC3.Controls.Add(_K3BmaxTxt_10)
        Me.BasePicCPROC3.Controls.Add(_K3GstxTxt_10)
        Me.BasePicCPROC3.Controls.Add(_K3GpsxTxt_10)
        Me.BasePicCPROC3.Controls.Add(_K3GkdxTxt_10)
        Me.BasePicCPROC3.Controls.Add(_K3DutxTxt_10)
        Me.BasePicCPROC3.Controls.Add(_K3FrqxTxt_10)
        Me.BasePicCPROC3.Controls.Add(_K3OutxTxt_10)
        Me.BasePicCPROC3.Controls.Add(_K3SpdxTxt_10)
        Me.BasePicCPROC3.Controls.Add(_K3PtpxTxt_9)
        Me.BasePicCPROC3.Controls.Add(_K3PnoxTxt_9)
        Me.BasePicCPROC3.Controls.Add(_K3FcsxTxt_9)
        Me.BasePicCPROC3.Controls.Add(_K3BmaxTxt_9)
        Me.BasePicCPROC3.Controls.Add(_K3GstxTxt_9)
        Me.BasePicCPROC3.Controls.Add(_K3GpsxTxt_9)
        Me.BasePicCPROC3.Controls.Add(_K3GkdxTxt_9)
        Me.BasePicCPROC3.Controls.Add(_K3DutxTxt_9)
        Me.BasePicCPROC3.Controls.Add(_K3FrqxTxt_9)
        Me.BasePicCPROC3.Controls.Add(_K3OutxTxt_9)
        Me.BasePicCPROC3.Controls.Add(_K3SpdxTxt_9)
        Me.BasePicCPROC3.Controls.Add(_K3PtpxTxt_8)
        Me.BasePicCPROC3.Controls.Add(_K3PnoxTxt_8)
        Me.BasePicCPROC3.Controls.Add(_K3FcsxTxt_8)
        Me.BasePicCPROC3.Controls.Add(_K3BmaxTxt_8)
        Me.BasePicCPROC3.Controls.Add(_K3GstxTxt_8)
        Me.BasePicCPROC3.Controls.Add(_K3GpsxTxt_8)
        Me.BasePicCPROC3.Controls.Add(_K3GkdxTxt_8)
        Me.BasePicCPROC3.Controls.Add(_K3DutxTxt_8)
        Me.BasePicCPROC3.Controls.Add(_K3FrqxTxt_8)
        Me.BasePicCPROC3.Controls.Add(_K3OutxTxt_8)
        Me.BasePicCPROC3.Controls.Add(_K3SpdxTxt_8)
        Me.BasePicCPROC3.Controls.Add(_K3PtpxTxt_7)
        Me.BasePicCPROC3.Controls.Add(_K3PnoxTxt_7)
        Me.BasePicCPROC3.Controls.Add(_K3FcsxTxt_7)
        Me.BasePicCPROC3.Controls.Add(_K3BmaxTxt_7)
        Me.BasePicCPROC3.Controls.Add(_K3GstxTxt_7)
        Me.BasePicCPROC3.Controls.Add(_K3GpsxTxt_7)
        Me.BasePicCPROC3.Controls.Add(_K3GkdxTxt_7)
        Me.BasePicCPROC3.Controls.Add(_K3DutxTxt_7)
        Me.BasePicCPROC3.Controls.Add(_K3FrqxTxt_7)
        Me.BasePicCPROC3.Controls.Add(_K3OutxTxt_7)
        Me.BasePicCPROC3.Controls.Add(_K3SpdxTxt_7)
        Me.BasePicCPROC3.Controls.Add(_K3PtpxTxt_6)
        Me.BasePicCPROC3.Controls.Add(_K3PnoxTxt_6)
        Me.BasePicCPROC3.Controls.Add(_K3FcsxTxt_6)
        Me.BasePicCPROC3.Controls.Add(_K3BmaxTxt_6)
        Me.BasePicCPROC3.Controls.Add(_K3GstxTxt_6)
        Me.BasePicCPROC3.Controls.Add(_K3GpsxTxt_6)
        Me.BasePicCPROC3.Controls.Add(_K3GkdxTxt_6)
        Me.BasePicCPROC3.Controls.Add(_K3DutxTxt_6)
        Me.BasePicCPROC3.Controls.Add(_K3FrqxTxt_6)
        Me.BasePicCPROC3.Controls.Add(_K3OutxTxt_6)
        Me.BasePicCPROC3.Controls.Add(_K3SpdxTxt_6)
        Me.BasePicCPROC3.Controls.Add(_K3PtpxTxt_5)
        Me.BasePicCPROC3.Controls.Add(_K3PnoxTxt_5)
        Me.BasePicCPROC3.Controls.Add(_K3FcsxTxt_5)
        Me.BasePicCPROC3.Controls.Add(_K3BmaxTxt_5)
        Me.BasePicCPROC3.Controls.Add(_K3GstxTxt_5)
        Me.BasePicCPROC3.Controls.Add(_K3GpsxTxt_5)
        Me.BasePicCPROC3.Controls.Add(_K3GkdxTxt_5)
        Me.BasePicCPROC3.Controls.Add(_K3DutxTxt_5)
        Me.BasePicCPROC3.Controls.Add(_K3FrqxTxt_5)
        Me.BasePicCPROC3.Controls.Add(_K3OutxTxt_5)
        Me.BasePicCPROC3.Controls.Add(_K3SpdxTxt_5)
        Me.BasePicCPROC3.Controls.Add(_K3PtpxTxt_4)
        Me.BasePicCPROC3.Controls.Add(_K3PnoxTxt_4)
        Me.BasePicCPROC3.Controls.Add(_K3FcsxTxt_4)
        Me.BasePicCPROC3.Controls.Add(_K3BmaxTxt_4)
        Me.BasePicCPROC3.Controls.Add(_K3GstxTxt_4)
        Me.BasePicCPROC3.Controls.Add(_K3GpsxTxt_4)
        Me.BasePicCPROC3.Controls.Add(_K3GkdxTxt_4)
        Me.BasePicCPROC3.Controls.Add(_K3DutxTxt_4)
        Me.BasePicCPROC3.Controls.Add(_K3FrqxTxt_4)
        Me.BasePicCPROC3.Controls.Add(_K3OutxTxt_4)
        Me.BasePicCPROC3.Controls.Add(_K3SpdxTxt_4)
        Me.BasePicCPROC3.Controls.Add(_K3PtpxTxt_3)
        Me.BasePicCPROC3.Controls.Add(_K3PnoxTxt_3)
        Me.BasePicCPROC3.Controls.Add(_K3FcsxTxt_3)
        Me.BasePicCPROC3.Controls.Add(_K3BmaxTxt_3)
        Me.BasePicCPROC3.Controls.Add(_K3GstxTxt_3)
        Me.BasePicCPROC3.Controls.Add(_K3GpsxTxt_3)
        Me.BasePicCPROC3.Controls.Add(_K3GkdxTxt_3)
        Me.BasePicCPROC3.Controls.Add(_K3DutxTxt_3)
        Me.BasePicCPROC3.Controls.Add(_K3FrqxTxt_3)
        Me.BasePicCPROC3.Controls.Add(_K3OutxTxt_3)
        Me.BasePicCPROC3.Controls.Add(_K3SpdxTxt_3)
        Me.BasePicCPROC3.Controls.Add(_K3PtpxTxt_2)
        Me.BasePicCPROC3.Controls.Add(_K3PnoxTxt_2)
        Me.BasePicCPROC3.Controls.Add(_K3FcsxTxt_2)
        Me.BasePicCPROC3.Controls.Add(_K3BmaxTxt_2)
        Me.BasePicCPROC3.Controls.Add(_K3GstxTxt_2)
        Me.BasePicCPROC3.Controls.Add(_K3GpsxTxt_2)
        Me.BasePicCPROC3.Controls.Add(_K3GkdxTxt_2)
        Me.BasePicCPROC3.Controls.Add(_K3DutxTxt_2)
        Me.BasePicCPROC3.Controls.Add(_K3FrqxTxt_2)
        Me.BasePicCPROC3.Controls.Add(_K3OutxTxt_2)
        Me.BasePicCPROC3.Controls.Add(_K3SpdxTxt_2)
        Me.BasePicCPROC3.Controls.Add(_TypkLbl_42)
        Me.BasePicCPROC3.Controls.Add(_TypkLbl_41)
        Me.BasePicCPROC3.Controls.Add(_TypkLbl_40)
        Me.BasePicCPROC3.Controls.Add(_TypkLbl_39)
        Me.BasePicCPROC3.Controls.Add(_TypkLbl_38)
        Me.BasePicCPROC3.Controls.Add(_TypkLbl_37)
        Me.BasePicCPROC3.Controls.Add(_TypkLbl_36)
        Me.BasePicCPROC3.Controls.Add(_TypkLbl_35)
        Me.BasePicCPROC3.Controls.Add(_TypkLbl_34)
        Me.BasePicCPROC3.Controls.Add(_TypkLbl_33)
        Me.BasePicCPROC3.Controls.Add(_Label1_114)
        Me.BasePicCPROC3.Controls.Add(_Label1_113)
        Me.BasePicCPROC3.Controls.Add(_Label1_112)
        Me.BasePicCPROC3.Controls.Add(_Label1_111)
        Me.BasePicCPROC3.Controls.Add(_Label1_110)
        Me.BasePicCPROC3.Controls.Add(_Label1_109)
        Me.BasePicCPROC3.Controls.Add(_Label1_108)
        Me.BasePicCPROC3.Controls.Add(_TypkLbl_32)
        Me.BasePicCPROC3.Controls.Add(_Label1_107)
        Me.BasePicCPROC3.Controls.Add(_Label1_106)
        Me.BasePicCPROC3.Controls.Add(Line4)
        Me.BasePicCPROC3.Controls.Add(_Label1_105)
        Me.BasePicCPROC3.Controls.Add(_Label1_104)
        Me.BasePicCPROC3.Controls.Add(_Label1_103)
        Me.BasePicCPROC3.Controls.Add(_Label1_102)
        Me.BasePicCPROC3.Controls.Add(_Label1_101)
        Me.BasePicCPROC3.Controls.Add(_Label1_100)
        Me.BasePicCPROC3.Controls.Add(_Label1_99)
        Me.BasePicCPROC3.Controls.Add(_Label1_98)
        Me.BasePicCPROC3.Cursor = System.Windows.Forms.Cursors.Default
        Me.BasePicCPROC3.Font = New System.Drawing.Font("MS PGothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BasePicCPROC3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BasePicCPROC3.Location = New System.Drawing.Point(6, 18)
        Me.BasePicCPROC3.Name = "BasePicCPROC3"
        Me.BasePicCPROC3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BasePicCPROC3.Size = New System.Drawing.Size(670, 440)
        Me.BasePicCPROC3.TabIndex = 659
        Me.BasePicCPROC3.TabStop = True
        Me._K3PtpxTxt_1.AcceptsReturn = True
        Me._K3PtpxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K3PtpxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3PtpxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3PtpxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3PtpxTxt.SetIndex(_K3PtpxTxt_1, CType(1, Short))
        Me._K3PtpxTxt_1.Location = New System.Drawing.Point(618, 396)
        Me._K3PtpxTxt_1.MaxLength = 0
        Me._K3PtpxTxt_1.Name = "_K3PtpxTxt_1"
        Me._K3PtpxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3PtpxTxt_1.Size = New System.Drawing.Size(35, 20)
        Me._K3PtpxTxt_1.TabIndex = 187
        Me._K3PtpxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3PnoxTxt_1.AcceptsReturn = True
        Me._K3PnoxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K3PnoxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3PnoxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3PnoxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3PnoxTxt.SetIndex(_K3PnoxTxt_1, CType(1, Short))
        Me._K3PnoxTxt_1.Location = New System.Drawing.Point(560, 396)
        Me._K3PnoxTxt_1.MaxLength = 0
        Me._K3PnoxTxt_1.Name = "_K3PnoxTxt_1"
        Me._K3PnoxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3PnoxTxt_1.Size = New System.Drawing.Size(35, 20)
        Me._K3PnoxTxt_1.TabIndex = 186
        Me._K3PnoxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3FcsxTxt_1.AcceptsReturn = True
        Me._K3FcsxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K3FcsxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3FcsxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3FcsxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3FcsxTxt.SetIndex(_K3FcsxTxt_1, CType(1, Short))
        Me._K3FcsxTxt_1.Location = New System.Drawing.Point(447, 396)
        Me._K3FcsxTxt_1.MaxLength = 0
        Me._K3FcsxTxt_1.Name = "_K3FcsxTxt_1"
        Me._K3FcsxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3FcsxTxt_1.Size = New System.Drawing.Size(50, 20)
        Me._K3FcsxTxt_1.TabIndex = 185
        Me._K3FcsxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3BmaxTxt_1.AcceptsReturn = True
        Me._K3BmaxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K3BmaxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3BmaxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3BmaxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3BmaxTxt.SetIndex(_K3BmaxTxt_1, CType(1, Short))
        Me._K3BmaxTxt_1.Location = New System.Drawing.Point(384, 396)
        Me._K3BmaxTxt_1.MaxLength = 0
        Me._K3BmaxTxt_1.Name = "_K3BmaxTxt_1"
        Me._K3BmaxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3BmaxTxt_1.Size = New System.Drawing.Size(50, 20)
        Me._K3BmaxTxt_1.TabIndex = 184
        Me._K3BmaxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3GstxTxt_1.AcceptsReturn = True
        Me._K3GstxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K3GstxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3GstxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3GstxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3GstxTxt.SetIndex(_K3GstxTxt_1, CType(1, Short))
        Me._K3GstxTxt_1.Location = New System.Drawing.Point(330, 396)
        Me._K3GstxTxt_1.MaxLength = 0
        Me._K3GstxTxt_1.Name = "_K3GstxTxt_1"
        Me._K3GstxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3GstxTxt_1.Size = New System.Drawing.Size(42, 20)
        Me._K3GstxTxt_1.TabIndex = 183
        Me._K3GstxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3GpsxTxt_1.AcceptsReturn = True
        Me._K3GpsxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K3GpsxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3GpsxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3GpsxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3GpsxTxt.SetIndex(_K3GpsxTxt_1, CType(1, Short))
        Me._K3GpsxTxt_1.Location = New System.Drawing.Point(268, 396)
        Me._K3GpsxTxt_1.MaxLength = 0
        Me._K3GpsxTxt_1.Name = "_K3GpsxTxt_1"
        Me._K3GpsxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3GpsxTxt_1.Size = New System.Drawing.Size(50, 20)
        Me._K3GpsxTxt_1.TabIndex = 182
        Me._K3GpsxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3GkdxTxt_1.AcceptsReturn = True
        Me._K3GkdxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K3GkdxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3GkdxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3GkdxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3GkdxTxt.SetIndex(_K3GkdxTxt_1, CType(1, Short))
        Me._K3GkdxTxt_1.Location = New System.Drawing.Point(225, 396)
        Me._K3GkdxTxt_1.MaxLength = 0
        Me._K3GkdxTxt_1.Name = "_K3GkdxTxt_1"
        Me._K3GkdxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3GkdxTxt_1.Size = New System.Drawing.Size(35, 20)
        Me._K3GkdxTxt_1.TabIndex = 181
        Me._K3GkdxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3DutxTxt_1.AcceptsReturn = True
        Me._K3DutxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K3DutxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3DutxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3DutxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3DutxTxt.SetIndex(_K3DutxTxt_1, CType(1, Short))
        Me._K3DutxTxt_1.Location = New System.Drawing.Point(187, 396)
        Me._K3DutxTxt_1.MaxLength = 0
        Me._K3DutxTxt_1.Name = "_K3DutxTxt_1"
        Me._K3DutxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3DutxTxt_1.Size = New System.Drawing.Size(29, 20)
        Me._K3DutxTxt_1.TabIndex = 180
        Me._K3DutxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3FrqxTxt_1.AcceptsReturn = True
        Me._K3FrqxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K3FrqxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3FrqxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3FrqxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3FrqxTxt.SetIndex(_K3FrqxTxt_1, CType(1, Short))
        Me._K3FrqxTxt_1.Location = New System.Drawing.Point(139, 396)
        Me._K3FrqxTxt_1.MaxLength = 0
        Me._K3FrqxTxt_1.Name = "_K3FrqxTxt_1"
        Me._K3FrqxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3FrqxTxt_1.Size = New System.Drawing.Size(35, 20)
        Me._K3FrqxTxt_1.TabIndex = 179
        Me._K3FrqxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3OutxTxt_1.AcceptsReturn = True
        Me._K3OutxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K3OutxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3OutxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3OutxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3OutxTxt.SetIndex(_K3OutxTxt_1, CType(1, Short))
        Me._K3OutxTxt_1.Location = New System.Drawing.Point(92, 396)
        Me._K3OutxTxt_1.MaxLength = 0
        Me._K3OutxTxt_1.Name = "_K3OutxTxt_1"
        Me._K3OutxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3OutxTxt_1.Size = New System.Drawing.Size(35, 20)
        Me._K3OutxTxt_1.TabIndex = 178
        Me._K3OutxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3SpdxTxt_1.AcceptsReturn = True
        Me._K3SpdxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._K3SpdxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3SpdxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3SpdxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3SpdxTxt.SetIndex(_K3SpdxTxt_1, CType(1, Short))
        Me._K3SpdxTxt_1.Location = New System.Drawing.Point(40, 396)
        Me._K3SpdxTxt_1.MaxLength = 0
        Me._K3SpdxTxt_1.Name = "_K3SpdxTxt_1"
        Me._K3SpdxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3SpdxTxt_1.Size = New System.Drawing.Size(42, 20)
        Me._K3SpdxTxt_1.TabIndex = 177
        Me._K3SpdxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3PtpxTxt_0.AcceptsReturn = True
        Me._K3PtpxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K3PtpxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3PtpxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3PtpxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3PtpxTxt.SetIndex(_K3PtpxTxt_0, CType(0, Short))
        Me._K3PtpxTxt_0.Location = New System.Drawing.Point(618, 364)
        Me._K3PtpxTxt_0.MaxLength = 0
        Me._K3PtpxTxt_0.Name = "_K3PtpxTxt_0"
        Me._K3PtpxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3PtpxTxt_0.Size = New System.Drawing.Size(35, 20)
        Me._K3PtpxTxt_0.TabIndex = 176
        Me._K3PtpxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3PnoxTxt_0.AcceptsReturn = True
        Me._K3PnoxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K3PnoxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3PnoxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3PnoxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3PnoxTxt.SetIndex(_K3PnoxTxt_0, CType(0, Short))
        Me._K3PnoxTxt_0.Location = New System.Drawing.Point(560, 364)
        Me._K3PnoxTxt_0.MaxLength = 0
        Me._K3PnoxTxt_0.Name = "_K3PnoxTxt_0"
        Me._K3PnoxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3PnoxTxt_0.Size = New System.Drawing.Size(35, 20)
        Me._K3PnoxTxt_0.TabIndex = 175
        Me._K3PnoxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3PtmxTxt_0.AcceptsReturn = True
        Me._K3PtmxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K3PtmxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3PtmxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3PtmxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3PtmxTxt.SetIndex(_K3PtmxTxt_0, CType(0, Short))
        Me._K3PtmxTxt_0.Location = New System.Drawing.Point(502, 364)
        Me._K3PtmxTxt_0.MaxLength = 0
        Me._K3PtmxTxt_0.Name = "_K3PtmxTxt_0"
        Me._K3PtmxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3PtmxTxt_0.Size = New System.Drawing.Size(50, 20)
        Me._K3PtmxTxt_0.TabIndex = 174
        Me._K3PtmxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3FcsxTxt_0.AcceptsReturn = True
        Me._K3FcsxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K3FcsxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3FcsxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3FcsxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3FcsxTxt.SetIndex(_K3FcsxTxt_0, CType(0, Short))
        Me._K3FcsxTxt_0.Location = New System.Drawing.Point(447, 364)
        Me._K3FcsxTxt_0.MaxLength = 0
        Me._K3FcsxTxt_0.Name = "_K3FcsxTxt_0"
        Me._K3FcsxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3FcsxTxt_0.Size = New System.Drawing.Size(50, 20)
        Me._K3FcsxTxt_0.TabIndex = 173
        Me._K3FcsxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3GstxTxt_0.AcceptsReturn = True
        Me._K3GstxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K3GstxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3GstxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3GstxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3GstxTxt.SetIndex(_K3GstxTxt_0, CType(0, Short))
        Me._K3GstxTxt_0.Location = New System.Drawing.Point(330, 364)
        Me._K3GstxTxt_0.MaxLength = 0
        Me._K3GstxTxt_0.Name = "_K3GstxTxt_0"
        Me._K3GstxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3GstxTxt_0.Size = New System.Drawing.Size(42, 20)
        Me._K3GstxTxt_0.TabIndex = 172
        Me._K3GstxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3GpsxTxt_0.AcceptsReturn = True
        Me._K3GpsxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K3GpsxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3GpsxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3GpsxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3GpsxTxt.SetIndex(_K3GpsxTxt_0, CType(0, Short))
        Me._K3GpsxTxt_0.Location = New System.Drawing.Point(268, 364)
        Me._K3GpsxTxt_0.MaxLength = 0
        Me._K3GpsxTxt_0.Name = "_K3GpsxTxt_0"
        Me._K3GpsxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3GpsxTxt_0.Size = New System.Drawing.Size(50, 20)
        Me._K3GpsxTxt_0.TabIndex = 171
        Me._K3GpsxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3GkdxTxt_0.AcceptsReturn = True
        Me._K3GkdxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K3GkdxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3GkdxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3GkdxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3GkdxTxt.SetIndex(_K3GkdxTxt_0, CType(0, Short))
        Me._K3GkdxTxt_0.Location = New System.Drawing.Point(225, 364)
        Me._K3GkdxTxt_0.MaxLength = 0
        Me._K3GkdxTxt_0.Name = "_K3GkdxTxt_0"
        Me._K3GkdxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3GkdxTxt_0.Size = New System.Drawing.Size(35, 20)
        Me._K3GkdxTxt_0.TabIndex = 170
        Me._K3GkdxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3DutxTxt_0.AcceptsReturn = True
        Me._K3DutxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K3DutxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3DutxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3DutxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3DutxTxt.SetIndex(_K3DutxTxt_0, CType(0, Short))
        Me._K3DutxTxt_0.Location = New System.Drawing.Point(187, 364)
        Me._K3DutxTxt_0.MaxLength = 0
        Me._K3DutxTxt_0.Name = "_K3DutxTxt_0"
        Me._K3DutxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3DutxTxt_0.Size = New System.Drawing.Size(29, 20)
        Me._K3DutxTxt_0.TabIndex = 169
        Me._K3DutxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3FrqxTxt_0.AcceptsReturn = True
        Me._K3FrqxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K3FrqxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3FrqxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3FrqxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3FrqxTxt.SetIndex(_K3FrqxTxt_0, CType(0, Short))
        Me._K3FrqxTxt_0.Location = New System.Drawing.Point(139, 364)
        Me._K3FrqxTxt_0.MaxLength = 0
        Me._K3FrqxTxt_0.Name = "_K3FrqxTxt_0"
        Me._K3FrqxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3FrqxTxt_0.Size = New System.Drawing.Size(35, 20)
        Me._K3FrqxTxt_0.TabIndex = 168
        Me._K3FrqxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3OutxTxt_0.AcceptsReturn = True
        Me._K3OutxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._K3OutxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3OutxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3OutxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3OutxTxt.SetIndex(_K3OutxTxt_0, CType(0, Short))
        Me._K3OutxTxt_0.Location = New System.Drawing.Point(92, 364)
        Me._K3OutxTxt_0.MaxLength = 0
        Me._K3OutxTxt_0.Name = "_K3OutxTxt_0"
        Me._K3OutxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3OutxTxt_0.Size = New System.Drawing.Size(35, 20)
        Me._K3OutxTxt_0.TabIndex = 167
        Me._K3OutxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3PtpxTxt_10.AcceptsReturn = True
        Me._K3PtpxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K3PtpxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3PtpxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3PtpxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3PtpxTxt.SetIndex(_K3PtpxTxt_10, CType(10, Short))
        Me._K3PtpxTxt_10.Location = New System.Drawing.Point(618, 332)
        Me._K3PtpxTxt_10.MaxLength = 0
        Me._K3PtpxTxt_10.Name = "_K3PtpxTxt_10"
        Me._K3PtpxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3PtpxTxt_10.Size = New System.Drawing.Size(35, 20)
        Me._K3PtpxTxt_10.TabIndex = 166
        Me._K3PtpxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3PnoxTxt_10.AcceptsReturn = True
        Me._K3PnoxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K3PnoxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3PnoxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3PnoxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3PnoxTxt.SetIndex(_K3PnoxTxt_10, CType(10, Short))
        Me._K3PnoxTxt_10.Location = New System.Drawing.Point(560, 332)
        Me._K3PnoxTxt_10.MaxLength = 0
        Me._K3PnoxTxt_10.Name = "_K3PnoxTxt_10"
        Me._K3PnoxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3PnoxTxt_10.Size = New System.Drawing.Size(35, 20)
        Me._K3PnoxTxt_10.TabIndex = 165
        Me._K3PnoxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3FcsxTxt_10.AcceptsReturn = True
        Me._K3FcsxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K3FcsxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3FcsxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3FcsxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3FcsxTxt.SetIndex(_K3FcsxTxt_10, CType(10, Short))
        Me._K3FcsxTxt_10.Location = New System.Drawing.Point(447, 332)
        Me._K3FcsxTxt_10.MaxLength = 0
        Me._K3FcsxTxt_10.Name = "_K3FcsxTxt_10"
        Me._K3FcsxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3FcsxTxt_10.Size = New System.Drawing.Size(50, 20)
        Me._K3FcsxTxt_10.TabIndex = 164
        Me._K3FcsxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3BmaxTxt_10.AcceptsReturn = True
        Me._K3BmaxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K3BmaxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3BmaxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3BmaxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3BmaxTxt.SetIndex(_K3BmaxTxt_10, CType(10, Short))
        Me._K3BmaxTxt_10.Location = New System.Drawing.Point(384, 332)
        Me._K3BmaxTxt_10.MaxLength = 0
        Me._K3BmaxTxt_10.Name = "_K3BmaxTxt_10"
        Me._K3BmaxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3BmaxTxt_10.Size = New System.Drawing.Size(50, 20)
        Me._K3BmaxTxt_10.TabIndex = 163
        Me._K3BmaxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3GstxTxt_10.AcceptsReturn = True
        Me._K3GstxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K3GstxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3GstxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3GstxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3GstxTxt.SetIndex(_K3GstxTxt_10, CType(10, Short))
        Me._K3GstxTxt_10.Location = New System.Drawing.Point(330, 332)
        Me._K3GstxTxt_10.MaxLength = 0
        Me._K3GstxTxt_10.Name = "_K3GstxTxt_10"
        Me._K3GstxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3GstxTxt_10.Size = New System.Drawing.Size(42, 20)
        Me._K3GstxTxt_10.TabIndex = 162
        Me._K3GstxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3GpsxTxt_10.AcceptsReturn = True
        Me._K3GpsxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K3GpsxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3GpsxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3GpsxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3GpsxTxt.SetIndex(_K3GpsxTxt_10, CType(10, Short))
        Me._K3GpsxTxt_10.Location = New System.Drawing.Point(268, 332)
        Me._K3GpsxTxt_10.MaxLength = 0
        Me._K3GpsxTxt_10.Name = "_K3GpsxTxt_10"
        Me._K3GpsxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3GpsxTxt_10.Size = New System.Drawing.Size(50, 20)
        Me._K3GpsxTxt_10.TabIndex = 161
        Me._K3GpsxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3GkdxTxt_10.AcceptsReturn = True
        Me._K3GkdxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K3GkdxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3GkdxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3GkdxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3GkdxTxt.SetIndex(_K3GkdxTxt_10, CType(10, Short))
        Me._K3GkdxTxt_10.Location = New System.Drawing.Point(225, 332)
        Me._K3GkdxTxt_10.MaxLength = 0
        Me._K3GkdxTxt_10.Name = "_K3GkdxTxt_10"
        Me._K3GkdxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3GkdxTxt_10.Size = New System.Drawing.Size(35, 20)
        Me._K3GkdxTxt_10.TabIndex = 160
        Me._K3GkdxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3DutxTxt_10.AcceptsReturn = True
        Me._K3DutxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K3DutxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3DutxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3DutxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3DutxTxt.SetIndex(_K3DutxTxt_10, CType(10, Short))
        Me._K3DutxTxt_10.Location = New System.Drawing.Point(187, 332)
        Me._K3DutxTxt_10.MaxLength = 0
        Me._K3DutxTxt_10.Name = "_K3DutxTxt_10"
        Me._K3DutxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3DutxTxt_10.Size = New System.Drawing.Size(29, 20)
        Me._K3DutxTxt_10.TabIndex = 159
        Me._K3DutxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3FrqxTxt_10.AcceptsReturn = True
        Me._K3FrqxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K3FrqxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3FrqxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3FrqxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3FrqxTxt.SetIndex(_K3FrqxTxt_10, CType(10, Short))
        Me._K3FrqxTxt_10.Location = New System.Drawing.Point(139, 332)
        Me._K3FrqxTxt_10.MaxLength = 0
        Me._K3FrqxTxt_10.Name = "_K3FrqxTxt_10"
        Me._K3FrqxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3FrqxTxt_10.Size = New System.Drawing.Size(35, 20)
        Me._K3FrqxTxt_10.TabIndex = 158
        Me._K3FrqxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3OutxTxt_10.AcceptsReturn = True
        Me._K3OutxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K3OutxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3OutxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3OutxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3OutxTxt.SetIndex(_K3OutxTxt_10, CType(10, Short))
        Me._K3OutxTxt_10.Location = New System.Drawing.Point(92, 332)
        Me._K3OutxTxt_10.MaxLength = 0
        Me._K3OutxTxt_10.Name = "_K3OutxTxt_10"
        Me._K3OutxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3OutxTxt_10.Size = New System.Drawing.Size(35, 20)
        Me._K3OutxTxt_10.TabIndex = 157
        Me._K3OutxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3SpdxTxt_10.AcceptsReturn = True
        Me._K3SpdxTxt_10.BackColor = System.Drawing.SystemColors.Window
        Me._K3SpdxTxt_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3SpdxTxt_10.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._K3SpdxTxt_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3SpdxTxt.SetIndex(_K3SpdxTxt_10, CType(10, Short))
        Me._K3SpdxTxt_10.Location = New System.Drawing.Point(40, 332)
        Me._K3SpdxTxt_10.MaxLength = 0
        Me._K3SpdxTxt_10.Name = "_K3SpdxTxt_10"
        Me._K3SpdxTxt_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._K3SpdxTxt_10.Size = New System.Drawing.Size(42, 20)
        Me._K3SpdxTxt_10.TabIndex = 156
        Me._K3SpdxTxt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._K3PtpxTxt_9.AcceptsReturn = True
        Me._K3PtpxTxt_9.BackColor = System.Drawing.SystemColors.Window
        Me._K3PtpxTxt_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._K3PtpxTxt_9.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
#End Region 
End Class
