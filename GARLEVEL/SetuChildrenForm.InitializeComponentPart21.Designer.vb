Partial Class SetuChildrenForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart21()
		'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
		'Windows フォーム デザイナーを使用して変更できます。  
		'コード エディターで変更しないでください。
		'
		'_EGERfqxTxt_5
		'
		Me._EGERfqxTxt_5.Size = New System.Drawing.Size(47, 20)
		Me._EGERfqxTxt_5.TabIndex = 841
		Me._EGERfqxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_EGERspxTxt_5
		'
		Me._EGERspxTxt_5.AcceptsReturn = True
		Me._EGERspxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._EGERspxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._EGERspxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EGERspxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EGERspxTxt.SetIndex(Me._EGERspxTxt_5, CType(5, Short))
		Me._EGERspxTxt_5.Location = New System.Drawing.Point(518, 4)
		Me._EGERspxTxt_5.MaxLength = 0
		Me._EGERspxTxt_5.Name = "_EGERspxTxt_5"
		Me._EGERspxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EGERspxTxt_5.Size = New System.Drawing.Size(35, 20)
		Me._EGERspxTxt_5.TabIndex = 840
		Me._EGERspxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_EGERdsxTxt_5
		'
		Me._EGERdsxTxt_5.AcceptsReturn = True
		Me._EGERdsxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._EGERdsxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._EGERdsxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EGERdsxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EGERdsxTxt.SetIndex(Me._EGERdsxTxt_5, CType(5, Short))
		Me._EGERdsxTxt_5.Location = New System.Drawing.Point(446, 4)
		Me._EGERdsxTxt_5.MaxLength = 0
		Me._EGERdsxTxt_5.Name = "_EGERdsxTxt_5"
		Me._EGERdsxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EGERdsxTxt_5.Size = New System.Drawing.Size(49, 20)
		Me._EGERdsxTxt_5.TabIndex = 839
		Me._EGERdsxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_EGEGkdxTxt_5
		'
		Me._EGEGkdxTxt_5.AcceptsReturn = True
		Me._EGEGkdxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._EGEGkdxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._EGEGkdxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EGEGkdxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EGEGkdxTxt.SetIndex(Me._EGEGkdxTxt_5, CType(5, Short))
		Me._EGEGkdxTxt_5.Location = New System.Drawing.Point(399, 4)
		Me._EGEGkdxTxt_5.MaxLength = 0
		Me._EGEGkdxTxt_5.Name = "_EGEGkdxTxt_5"
		Me._EGEGkdxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EGEGkdxTxt_5.Size = New System.Drawing.Size(24, 20)
		Me._EGEGkdxTxt_5.TabIndex = 838
		Me._EGEGkdxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_EGEGpsxTxt_5
		'
		Me._EGEGpsxTxt_5.AcceptsReturn = True
		Me._EGEGpsxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._EGEGpsxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._EGEGpsxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EGEGpsxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EGEGpsxTxt.SetIndex(Me._EGEGpsxTxt_5, CType(5, Short))
		Me._EGEGpsxTxt_5.Location = New System.Drawing.Point(328, 4)
		Me._EGEGpsxTxt_5.MaxLength = 0
		Me._EGEGpsxTxt_5.Name = "_EGEGpsxTxt_5"
		Me._EGEGpsxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EGEGpsxTxt_5.Size = New System.Drawing.Size(49, 20)
		Me._EGEGpsxTxt_5.TabIndex = 837
		Me._EGEGpsxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_EGETimxTxt_5
		'
		Me._EGETimxTxt_5.AcceptsReturn = True
		Me._EGETimxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._EGETimxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._EGETimxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EGETimxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EGETimxTxt.SetIndex(Me._EGETimxTxt_5, CType(5, Short))
		Me._EGETimxTxt_5.Location = New System.Drawing.Point(262, 4)
		Me._EGETimxTxt_5.MaxLength = 0
		Me._EGETimxTxt_5.Name = "_EGETimxTxt_5"
		Me._EGETimxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EGETimxTxt_5.Size = New System.Drawing.Size(49, 20)
		Me._EGETimxTxt_5.TabIndex = 836
		Me._EGETimxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_EGEDutxTxt_5
		'
		Me._EGEDutxTxt_5.AcceptsReturn = True
		Me._EGEDutxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._EGEDutxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._EGEDutxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EGEDutxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EGEDutxTxt.SetIndex(Me._EGEDutxTxt_5, CType(5, Short))
		Me._EGEDutxTxt_5.Location = New System.Drawing.Point(220, 4)
		Me._EGEDutxTxt_5.MaxLength = 0
		Me._EGEDutxTxt_5.Name = "_EGEDutxTxt_5"
		Me._EGEDutxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EGEDutxTxt_5.Size = New System.Drawing.Size(29, 20)
		Me._EGEDutxTxt_5.TabIndex = 835
		Me._EGEDutxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_EGEFrqxTxt_5
		'
		Me._EGEFrqxTxt_5.AcceptsReturn = True
		Me._EGEFrqxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._EGEFrqxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._EGEFrqxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EGEFrqxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EGEFrqxTxt.SetIndex(Me._EGEFrqxTxt_5, CType(5, Short))
		Me._EGEFrqxTxt_5.Location = New System.Drawing.Point(160, 4)
		Me._EGEFrqxTxt_5.MaxLength = 0
		Me._EGEFrqxTxt_5.Name = "_EGEFrqxTxt_5"
		Me._EGEFrqxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EGEFrqxTxt_5.Size = New System.Drawing.Size(48, 20)
		Me._EGEFrqxTxt_5.TabIndex = 834
		Me._EGEFrqxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_EGEOutxTxt_5
		'
		Me._EGEOutxTxt_5.AcceptsReturn = True
		Me._EGEOutxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._EGEOutxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._EGEOutxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EGEOutxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EGEOutxTxt.SetIndex(Me._EGEOutxTxt_5, CType(5, Short))
		Me._EGEOutxTxt_5.Location = New System.Drawing.Point(115, 5)
		Me._EGEOutxTxt_5.MaxLength = 0
		Me._EGEOutxTxt_5.Name = "_EGEOutxTxt_5"
		Me._EGEOutxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EGEOutxTxt_5.Size = New System.Drawing.Size(35, 20)
		Me._EGEOutxTxt_5.TabIndex = 833
		Me._EGEOutxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_EGEAnlxTxt_5
		'
		Me._EGEAnlxTxt_5.AcceptsReturn = True
		Me._EGEAnlxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._EGEAnlxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._EGEAnlxTxt_5.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EGEAnlxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EGEAnlxTxt.SetIndex(Me._EGEAnlxTxt_5, CType(5, Short))
		Me._EGEAnlxTxt_5.Location = New System.Drawing.Point(71, 5)
		Me._EGEAnlxTxt_5.MaxLength = 0
		Me._EGEAnlxTxt_5.Name = "_EGEAnlxTxt_5"
		Me._EGEAnlxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EGEAnlxTxt_5.Size = New System.Drawing.Size(29, 20)
		Me._EGEAnlxTxt_5.TabIndex = 832
		Me._EGEAnlxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_EnokLbl_9
		'
		Me._EnokLbl_9.AutoSize = True
		Me._EnokLbl_9.BackColor = System.Drawing.SystemColors.Control
		Me._EnokLbl_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._EnokLbl_9.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EnokLbl_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EnokLbl.SetIndex(Me._EnokLbl_9, CType(9, Short))
		Me._EnokLbl_9.Location = New System.Drawing.Point(18, 136)
		Me._EnokLbl_9.Name = "_EnokLbl_9"
		Me._EnokLbl_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EnokLbl_9.Size = New System.Drawing.Size(28, 13)
		Me._EnokLbl_9.TabIndex = 891
		Me._EnokLbl_9.Text = "210"
		'
		'_EnokLbl_8
		'
		Me._EnokLbl_8.AutoSize = True
		Me._EnokLbl_8.BackColor = System.Drawing.SystemColors.Control
		Me._EnokLbl_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._EnokLbl_8.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EnokLbl_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EnokLbl.SetIndex(Me._EnokLbl_8, CType(8, Short))
		Me._EnokLbl_8.Location = New System.Drawing.Point(18, 104)
		Me._EnokLbl_8.Name = "_EnokLbl_8"
		Me._EnokLbl_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EnokLbl_8.Size = New System.Drawing.Size(28, 13)
		Me._EnokLbl_8.TabIndex = 890
		Me._EnokLbl_8.Text = "209"
		'
		'_EnokLbl_7
		'
		Me._EnokLbl_7.AutoSize = True
		Me._EnokLbl_7.BackColor = System.Drawing.SystemColors.Control
		Me._EnokLbl_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._EnokLbl_7.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EnokLbl_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EnokLbl.SetIndex(Me._EnokLbl_7, CType(7, Short))
		Me._EnokLbl_7.Location = New System.Drawing.Point(18, 72)
		Me._EnokLbl_7.Name = "_EnokLbl_7"
		Me._EnokLbl_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EnokLbl_7.Size = New System.Drawing.Size(28, 13)
		Me._EnokLbl_7.TabIndex = 889
		Me._EnokLbl_7.Text = "208"
		'
		'_EnokLbl_6
		'
		Me._EnokLbl_6.AutoSize = True
		Me._EnokLbl_6.BackColor = System.Drawing.SystemColors.Control
		Me._EnokLbl_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._EnokLbl_6.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EnokLbl_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EnokLbl.SetIndex(Me._EnokLbl_6, CType(6, Short))
		Me._EnokLbl_6.Location = New System.Drawing.Point(18, 40)
		Me._EnokLbl_6.Name = "_EnokLbl_6"
		Me._EnokLbl_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EnokLbl_6.Size = New System.Drawing.Size(28, 13)
		Me._EnokLbl_6.TabIndex = 888
		Me._EnokLbl_6.Text = "207"
		'
		'_EnokLbl_5
		'
		Me._EnokLbl_5.AutoSize = True
		Me._EnokLbl_5.BackColor = System.Drawing.SystemColors.Control
		Me._EnokLbl_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._EnokLbl_5.Font = New System.Drawing.Font("MS Gothic", 9.75!)
		Me._EnokLbl_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EnokLbl.SetIndex(Me._EnokLbl_5, CType(5, Short))
		Me._EnokLbl_5.Location = New System.Drawing.Point(18, 8)
		Me._EnokLbl_5.Name = "_EnokLbl_5"
		Me._EnokLbl_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._EnokLbl_5.Size = New System.Drawing.Size(28, 13)
		Me._EnokLbl_5.TabIndex = 887
		Me._EnokLbl_5.Text = "206"
		'
		'SetuChildrenForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(733, 555)
		Me.Controls.Add(Me.SSTab1)
		Me.Controls.Add(Me.SelectThnxLbl)
		Me.Controls.Add(Me._Label2_2)
		Me.Controls.Add(Me.SelectMtlxLbl)
		Me.Controls.Add(Me._Label2_1)
		Me.Controls.Add(Me.SelectLascrmkLbl)
		Me.Controls.Add(Me._Label2_0)
		Me.Controls.Add(Me.NonDataLbl)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(132, 130)
		Me.Name = "SetuChildrenForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		Me.SSTab1.ResumeLayout(False)
		Me._SSTab1_TabPage0.ResumeLayout(False)
		Me.BasePicCDECS.ResumeLayout(False)
		Me.BasePicCDECS.PerformLayout()
		Me._Frame1_1.ResumeLayout(False)
		Me._Frame1_0.ResumeLayout(False)
		Me._Frame1_3.ResumeLayout(False)
		Me._Frame1_3.PerformLayout()
		Me._Frame1_4.ResumeLayout(False)
		Me._Frame1_4.PerformLayout()
		Me._Frame1_5.ResumeLayout(False)
		Me._Frame1_5.PerformLayout()
		Me._Frame1_2.ResumeLayout(False)
		Me._Frame1_2.PerformLayout()
		Me._Frame1_6.ResumeLayout(False)
		Me._Frame1_6.PerformLayout()
		Me._Frame1_9.ResumeLayout(False)
		Me._Frame1_9.PerformLayout()
		Me._Frame1_7.ResumeLayout(False)
		Me._Frame1_7.PerformLayout()
		Me._Frame1_10.ResumeLayout(False)
		Me._Frame1_10.PerformLayout()
		Me._Frame1_8.ResumeLayout(False)
		Me._Frame1_8.PerformLayout()
		Me._Frame1_11.ResumeLayout(False)
		Me._Frame1_11.PerformLayout()
		Me._SSTab1_TabPage1.ResumeLayout(False)
		Me.BasePicCPROC4.ResumeLayout(False)
		Me.BasePicCPROC4.PerformLayout()
		Me.BasePicCPROC3.ResumeLayout(False)
		Me.BasePicCPROC3.PerformLayout()
		Me.BasePicCPROC2.ResumeLayout(False)
		Me.BasePicCPROC2.PerformLayout()
		Me.BasePicCPROC1.ResumeLayout(False)
		Me.BasePicCPROC1.PerformLayout()
		Me._SSTab1_TabPage2.ResumeLayout(False)
		Me.BasePicCPIAS_2.ResumeLayout(False)
		Me.BasePicCPIAS_2.PerformLayout()
		Me.BasePicCPIAS.ResumeLayout(False)
		Me.BasePicCPIAS.PerformLayout()
		Me._SSTab1_TabPage3.ResumeLayout(False)
		Me.BasePicCEDGE.ResumeLayout(False)
		Me.BasePicCEDGE.PerformLayout()
		CType(Me.CUTapproachxOpt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CUTwnozinfxOpt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CpiasDetailBtn, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Cproc4DetailBtn, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECFromValue1Lbl, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECFromValue2Lbl, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECFromValue3Lbl, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECFromValue4Lbl, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECchekx0Opt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECchekx1Opt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECmax1xTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECmax2xTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECmax3xTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECmax4xTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECtype1xCmb, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECtype2xCmb, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECtype3xCmb, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECtype4xCmb, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DECtype5xCmb, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EGEAnlxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EGEDutxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EGEFrqxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EGEGkdxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EGEGpsxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EGEOutxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EGERdsxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EGERdtxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EGERfqxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EGERspxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EGETimxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EnokLbl, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K1BmaxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K1DutxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K1FrqxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K1GkdxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K1GstxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K1OutxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K1PtmxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K1PtpxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K1SpdxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K2BmaxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K2DutxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K2FrqxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K2GflxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K2GkdxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K2OutxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K2PtmxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K2SpdxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K3BmaxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K3DutxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K3FcsxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K3FrqxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K3GkdxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K3GpsxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K3GstxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K3OutxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K3PnoxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K3PtmxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K3PtpxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K3SpdxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4ApsxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4BmaxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4DutxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4EgsxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4FcsxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4FrqxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4GkdxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4GpsxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4GstxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4OstxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4OutxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4PtpxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4SpdxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4PpicTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.K4PhedTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASDutixTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASDutpxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASFcusxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASFrqixTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASFrqpxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASGsgsxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASGskdxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASGspsxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASOfstxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASOutxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASPatmxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASPltpxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASPPicxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASStnmxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PASSttmxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PnokLbl, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TypkLbl, System.ComponentModel.ISupportInitialize).EndInit()
		Me.BasePicCEDGE_2.ResumeLayout(False)
		Me.BasePicCEDGE_2.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
