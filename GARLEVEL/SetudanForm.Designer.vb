<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class SetudanForm
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
		Me.MdiParent = MDIForm1
		MDIForm1.Show()
	End Sub
	'フォームは Dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents LaserPiasBtn As System.Windows.Forms.Button
	Public WithEvents EtcNCSetBtn As System.Windows.Forms.Button
	Public WithEvents NCReadBtn As System.Windows.Forms.Button
	Public WithEvents CpyBtn As System.Windows.Forms.Button
	Public WithEvents DelBtn As System.Windows.Forms.Button
	Public WithEvents ChgBtn As System.Windows.Forms.Button
	Public WithEvents NasiLst As AxComctlLib.AxListView
	Public WithEvents Picture2 As System.Windows.Forms.Panel
	Public WithEvents AriLst As AxComctlLib.AxListView
	Public WithEvents Picture1 As System.Windows.Forms.Panel
	Public WithEvents AriListLbl As System.Windows.Forms.Label
	Public WithEvents NasiListLbl As System.Windows.Forms.Label
	Public WithEvents BasePicSetudan As System.Windows.Forms.Panel
	Public WithEvents StatusBar1 As AxComctlLib.AxStatusBar
	Public WithEvents NonDataLbl As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetudanForm))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.BasePicSetudan = New System.Windows.Forms.Panel
		Me.LaserPiasBtn = New System.Windows.Forms.Button
		Me.EtcNCSetBtn = New System.Windows.Forms.Button
		Me.NCReadBtn = New System.Windows.Forms.Button
		Me.CpyBtn = New System.Windows.Forms.Button
		Me.DelBtn = New System.Windows.Forms.Button
		Me.ChgBtn = New System.Windows.Forms.Button
		Me.Picture2 = New System.Windows.Forms.Panel
		Me.NasiLst = New AxComctlLib.AxListView
		Me.Picture1 = New System.Windows.Forms.Panel
		Me.AriLst = New AxComctlLib.AxListView
		Me.AriListLbl = New System.Windows.Forms.Label
		Me.NasiListLbl = New System.Windows.Forms.Label
		Me.NonDataLbl = New System.Windows.Forms.Label
		Me.Button_ChgMat = New System.Windows.Forms.Button
		Me.StatusBar1 = New AxComctlLib.AxStatusBar
		Me.BasePicSetudan.SuspendLayout()
		Me.Picture2.SuspendLayout()
		CType(Me.NasiLst, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Picture1.SuspendLayout()
		CType(Me.AriLst, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'BasePicSetudan
		'
		Me.BasePicSetudan.BackColor = System.Drawing.SystemColors.Control
		Me.BasePicSetudan.Controls.Add(Me.LaserPiasBtn)
		Me.BasePicSetudan.Controls.Add(Me.EtcNCSetBtn)
		Me.BasePicSetudan.Controls.Add(Me.NCReadBtn)
		Me.BasePicSetudan.Controls.Add(Me.CpyBtn)
		Me.BasePicSetudan.Controls.Add(Me.DelBtn)
		Me.BasePicSetudan.Controls.Add(Me.ChgBtn)
		Me.BasePicSetudan.Controls.Add(Me.Picture2)
		Me.BasePicSetudan.Controls.Add(Me.Picture1)
		Me.BasePicSetudan.Controls.Add(Me.AriListLbl)
		Me.BasePicSetudan.Controls.Add(Me.NasiListLbl)
		Me.BasePicSetudan.Cursor = System.Windows.Forms.Cursors.Default
		Me.BasePicSetudan.ForeColor = System.Drawing.SystemColors.WindowText
		Me.BasePicSetudan.Location = New System.Drawing.Point(0, -3)
		Me.BasePicSetudan.Name = "BasePicSetudan"
		Me.BasePicSetudan.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BasePicSetudan.Size = New System.Drawing.Size(716, 548)
		Me.BasePicSetudan.TabIndex = 9
		Me.BasePicSetudan.TabStop = True
		'
		'LaserPiasBtn
		'
		Me.LaserPiasBtn.BackColor = System.Drawing.SystemColors.Control
		Me.LaserPiasBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.LaserPiasBtn.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LaserPiasBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LaserPiasBtn.Location = New System.Drawing.Point(116, 450)
		Me.LaserPiasBtn.Name = "LaserPiasBtn"
		Me.LaserPiasBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LaserPiasBtn.Size = New System.Drawing.Size(109, 53)
		Me.LaserPiasBtn.TabIndex = 1
		Me.LaserPiasBtn.Text = "XXXXXX"
		Me.LaserPiasBtn.UseVisualStyleBackColor = False
		Me.LaserPiasBtn.Visible = False
		'
		'EtcNCSetBtn
		'
		Me.EtcNCSetBtn.BackColor = System.Drawing.SystemColors.Control
		Me.EtcNCSetBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.EtcNCSetBtn.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.EtcNCSetBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EtcNCSetBtn.Location = New System.Drawing.Point(228, 450)
		Me.EtcNCSetBtn.Name = "EtcNCSetBtn"
		Me.EtcNCSetBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EtcNCSetBtn.Size = New System.Drawing.Size(109, 53)
		Me.EtcNCSetBtn.TabIndex = 2
		Me.EtcNCSetBtn.Text = "XXXXX"
		Me.EtcNCSetBtn.UseVisualStyleBackColor = False
		'
		'NCReadBtn
		'
		Me.NCReadBtn.BackColor = System.Drawing.SystemColors.Control
		Me.NCReadBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.NCReadBtn.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.NCReadBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NCReadBtn.Location = New System.Drawing.Point(4, 450)
		Me.NCReadBtn.Name = "NCReadBtn"
		Me.NCReadBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NCReadBtn.Size = New System.Drawing.Size(109, 53)
		Me.NCReadBtn.TabIndex = 0
		Me.NCReadBtn.Text = "XXXXXX"
		Me.NCReadBtn.UseVisualStyleBackColor = False
		Me.NCReadBtn.Visible = False
		'
		'CpyBtn
		'
		Me.CpyBtn.BackColor = System.Drawing.SystemColors.Control
		Me.CpyBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.CpyBtn.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CpyBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CpyBtn.Location = New System.Drawing.Point(589, 450)
		Me.CpyBtn.Name = "CpyBtn"
		Me.CpyBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CpyBtn.Size = New System.Drawing.Size(118, 53)
		Me.CpyBtn.TabIndex = 5
		Me.CpyBtn.Text = "切断条件複写"
		Me.CpyBtn.UseVisualStyleBackColor = False
		'
		'DelBtn
		'
		Me.DelBtn.BackColor = System.Drawing.SystemColors.Control
		Me.DelBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.DelBtn.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.DelBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DelBtn.Location = New System.Drawing.Point(465, 450)
		Me.DelBtn.Name = "DelBtn"
		Me.DelBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DelBtn.Size = New System.Drawing.Size(118, 53)
		Me.DelBtn.TabIndex = 4
		Me.DelBtn.Text = "切断条件削除"
		Me.DelBtn.UseVisualStyleBackColor = False
		'
		'ChgBtn
		'
		Me.ChgBtn.BackColor = System.Drawing.SystemColors.Control
		Me.ChgBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.ChgBtn.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.ChgBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ChgBtn.Location = New System.Drawing.Point(340, 450)
		Me.ChgBtn.Name = "ChgBtn"
		Me.ChgBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ChgBtn.Size = New System.Drawing.Size(118, 53)
		Me.ChgBtn.TabIndex = 3
		Me.ChgBtn.Text = "XXXXX"
		Me.ChgBtn.UseVisualStyleBackColor = False
		'
		'Picture2
		'
		Me.Picture2.BackColor = System.Drawing.SystemColors.Control
		Me.Picture2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Picture2.Controls.Add(Me.NasiLst)
		Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture2.Location = New System.Drawing.Point(390, 24)
		Me.Picture2.Name = "Picture2"
		Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture2.Size = New System.Drawing.Size(314, 422)
		Me.Picture2.TabIndex = 14
		Me.Picture2.TabStop = True
		'
		'NasiLst
		'
		Me.NasiLst.Location = New System.Drawing.Point(-1, 0)
		Me.NasiLst.Name = "NasiLst"
		Me.NasiLst.OcxState = CType(resources.GetObject("NasiLst.OcxState"), System.Windows.Forms.AxHost.State)
		Me.NasiLst.Size = New System.Drawing.Size(313, 420)
		Me.NasiLst.TabIndex = 7
		'
		'Picture1
		'
		Me.Picture1.BackColor = System.Drawing.SystemColors.Control
		Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Picture1.Controls.Add(Me.AriLst)
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.Location = New System.Drawing.Point(0, 24)
		Me.Picture1.Name = "Picture1"
		Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture1.Size = New System.Drawing.Size(384, 422)
		Me.Picture1.TabIndex = 13
		Me.Picture1.TabStop = True
		'
		'AriLst
		'
		Me.AriLst.Location = New System.Drawing.Point(-2, -2)
		Me.AriLst.Name = "AriLst"
		Me.AriLst.OcxState = CType(resources.GetObject("AriLst.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AriLst.Size = New System.Drawing.Size(384, 422)
		Me.AriLst.TabIndex = 6
		'
		'AriListLbl
		'
		Me.AriListLbl.BackColor = System.Drawing.SystemColors.Control
		Me.AriListLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.AriListLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.AriListLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.AriListLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.AriListLbl.Location = New System.Drawing.Point(0, 4)
		Me.AriListLbl.Name = "AriListLbl"
		Me.AriListLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AriListLbl.Size = New System.Drawing.Size(384, 17)
		Me.AriListLbl.TabIndex = 11
		Me.AriListLbl.Text = "切断条件設定有り"
		Me.AriListLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'NasiListLbl
		'
		Me.NasiListLbl.BackColor = System.Drawing.SystemColors.Control
		Me.NasiListLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.NasiListLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.NasiListLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.NasiListLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NasiListLbl.Location = New System.Drawing.Point(390, 4)
		Me.NasiListLbl.Name = "NasiListLbl"
		Me.NasiListLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NasiListLbl.Size = New System.Drawing.Size(314, 17)
		Me.NasiListLbl.TabIndex = 10
		Me.NasiListLbl.Text = "切断条件設定無し"
		Me.NasiListLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'NonDataLbl
		'
		Me.NonDataLbl.BackColor = System.Drawing.SystemColors.Control
		Me.NonDataLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.NonDataLbl.Font = New System.Drawing.Font("MS PGothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.NonDataLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NonDataLbl.Location = New System.Drawing.Point(224, 184)
		Me.NonDataLbl.Name = "NonDataLbl"
		Me.NonDataLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NonDataLbl.Size = New System.Drawing.Size(237, 33)
		Me.NonDataLbl.TabIndex = 12
		Me.NonDataLbl.Text = "データがありません"
		'
		'Button_ChgMat
		'
		Me.Button_ChgMat.BackColor = System.Drawing.SystemColors.Control
		Me.Button_ChgMat.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button_ChgMat.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button_ChgMat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button_ChgMat.Location = New System.Drawing.Point(3, 502)
		Me.Button_ChgMat.Name = "Button_ChgMat"
		Me.Button_ChgMat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button_ChgMat.Size = New System.Drawing.Size(158, 30)
		Me.Button_ChgMat.TabIndex = 15
		Me.Button_ChgMat.Text = "XXXXXX"
		Me.Button_ChgMat.UseVisualStyleBackColor = False
		'
		'StatusBar1
		'
		Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.StatusBar1.Location = New System.Drawing.Point(0, 558)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.OcxState = CType(resources.GetObject("StatusBar1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.StatusBar1.Size = New System.Drawing.Size(716, 2)
		Me.StatusBar1.TabIndex = 8
		'
		'SetudanForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(716, 560)
		Me.ControlBox = False
		Me.Controls.Add(Me.Button_ChgMat)
		Me.Controls.Add(Me.BasePicSetudan)
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.NonDataLbl)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(263, 110)
		Me.Name = "SetudanForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		Me.BasePicSetudan.ResumeLayout(False)
		Me.Picture2.ResumeLayout(False)
		CType(Me.NasiLst, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Picture1.ResumeLayout(False)
		CType(Me.AriLst, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Public WithEvents Button_ChgMat As System.Windows.Forms.Button
#End Region 
End Class
