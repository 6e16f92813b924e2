<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class RailInfForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
	Public WithEvents Size_x1Txt As Module1.TextBoxEx
	Public WithEvents Size_y1Txt As Module1.TextBoxEx
	Public WithEvents Size_x2Txt As Module1.TextBoxEx
	Public WithEvents Size_y2Txt As Module1.TextBoxEx
	Public WithEvents Size_x3Txt As Module1.TextBoxEx
	Public WithEvents Size_y3Txt As Module1.TextBoxEx
	Public WithEvents X1Lbl As System.Windows.Forms.Label
	Public WithEvents Y1Lbl As System.Windows.Forms.Label
	Public WithEvents X2Lbl As System.Windows.Forms.Label
	Public WithEvents Y2Lbl As System.Windows.Forms.Label
	Public WithEvents X3Lbl As System.Windows.Forms.Label
	Public WithEvents Y3Lbl As System.Windows.Forms.Label
	Public WithEvents SizeFrm As System.Windows.Forms.GroupBox
	Public WithEvents OnOpt As Module1.RadioButtonEx
	Public WithEvents OffOpt As Module1.RadioButtonEx
	Public WithEvents OnOffFrm As System.Windows.Forms.GroupBox
	Public WithEvents On_OffLbl As System.Windows.Forms.Label
	Public WithEvents RailPic As System.Windows.Forms.Panel
	Public WithEvents RailFrm As System.Windows.Forms.Panel
	Public WithEvents TabStrip1 As AxComctlLib.AxTabStrip
	Public WithEvents CancelBtn As System.Windows.Forms.Button
	Public WithEvents OkBtn As System.Windows.Forms.Button
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RailInfForm))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.RailPic = New System.Windows.Forms.Panel
		Me.SizeFrm = New System.Windows.Forms.GroupBox
		Me.Size_x1Txt = New Module1.TextBoxEx
		Me.Size_y1Txt = New Module1.TextBoxEx
		Me.Size_x2Txt = New Module1.TextBoxEx
		Me.Size_y2Txt = New Module1.TextBoxEx
		Me.Size_x3Txt = New Module1.TextBoxEx
		Me.Size_y3Txt = New Module1.TextBoxEx
		Me.X1Lbl = New System.Windows.Forms.Label
		Me.Y1Lbl = New System.Windows.Forms.Label
		Me.X2Lbl = New System.Windows.Forms.Label
		Me.Y2Lbl = New System.Windows.Forms.Label
		Me.X3Lbl = New System.Windows.Forms.Label
		Me.Y3Lbl = New System.Windows.Forms.Label
		Me.OnOffFrm = New System.Windows.Forms.GroupBox
		Me.OnOpt = New Module1.RadioButtonEx
		Me.OffOpt = New Module1.RadioButtonEx
		Me.On_OffLbl = New System.Windows.Forms.Label
		Me.RailFrm = New System.Windows.Forms.Panel
		Me.TabStrip1 = New AxComctlLib.AxTabStrip
		Me.CancelBtn = New System.Windows.Forms.Button
		Me.OkBtn = New System.Windows.Forms.Button
		Me.RailPic.SuspendLayout()
		Me.SizeFrm.SuspendLayout()
		Me.OnOffFrm.SuspendLayout()
		CType(Me.TabStrip1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'RailPic
		'
		Me.RailPic.BackColor = System.Drawing.SystemColors.Control
		Me.RailPic.Controls.Add(Me.SizeFrm)
		Me.RailPic.Controls.Add(Me.OnOffFrm)
		Me.RailPic.Controls.Add(Me.On_OffLbl)
		Me.RailPic.Cursor = System.Windows.Forms.Cursors.Default
		Me.RailPic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RailPic.Location = New System.Drawing.Point(16, 40)
		Me.RailPic.Name = "RailPic"
		Me.RailPic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RailPic.Size = New System.Drawing.Size(353, 193)
		Me.RailPic.TabIndex = 13
		Me.RailPic.TabStop = True
		'
		'SizeFrm
		'
		Me.SizeFrm.BackColor = System.Drawing.SystemColors.Control
		Me.SizeFrm.Controls.Add(Me.Size_x1Txt)
		Me.SizeFrm.Controls.Add(Me.Size_y1Txt)
		Me.SizeFrm.Controls.Add(Me.Size_x2Txt)
		Me.SizeFrm.Controls.Add(Me.Size_y2Txt)
		Me.SizeFrm.Controls.Add(Me.Size_x3Txt)
		Me.SizeFrm.Controls.Add(Me.Size_y3Txt)
		Me.SizeFrm.Controls.Add(Me.X1Lbl)
		Me.SizeFrm.Controls.Add(Me.Y1Lbl)
		Me.SizeFrm.Controls.Add(Me.X2Lbl)
		Me.SizeFrm.Controls.Add(Me.Y2Lbl)
		Me.SizeFrm.Controls.Add(Me.X3Lbl)
		Me.SizeFrm.Controls.Add(Me.Y3Lbl)
		Me.SizeFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SizeFrm.Location = New System.Drawing.Point(0, 48)
		Me.SizeFrm.Name = "SizeFrm"
		Me.SizeFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SizeFrm.Size = New System.Drawing.Size(345, 137)
		Me.SizeFrm.TabIndex = 2
		Me.SizeFrm.TabStop = False
		Me.SizeFrm.Text = "サイズ"
		'
		'Size_x1Txt
		'
		Me.Size_x1Txt.AcceptsReturn = True
		Me.Size_x1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Size_x1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Size_x1Txt.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Size_x1Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Size_x1Txt.Location = New System.Drawing.Point(64, 32)
		Me.Size_x1Txt.MaxLength = 0
		Me.Size_x1Txt.Name = "Size_x1Txt"
		Me.Size_x1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Size_x1Txt.Size = New System.Drawing.Size(97, 19)
		Me.Size_x1Txt.TabIndex = 3
		Me.Size_x1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Size_y1Txt
		'
		Me.Size_y1Txt.AcceptsReturn = True
		Me.Size_y1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Size_y1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Size_y1Txt.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Size_y1Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Size_y1Txt.Location = New System.Drawing.Point(64, 56)
		Me.Size_y1Txt.MaxLength = 0
		Me.Size_y1Txt.Name = "Size_y1Txt"
		Me.Size_y1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Size_y1Txt.Size = New System.Drawing.Size(97, 19)
		Me.Size_y1Txt.TabIndex = 4
		Me.Size_y1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Size_x2Txt
		'
		Me.Size_x2Txt.AcceptsReturn = True
		Me.Size_x2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Size_x2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Size_x2Txt.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Size_x2Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Size_x2Txt.Location = New System.Drawing.Point(64, 80)
		Me.Size_x2Txt.MaxLength = 0
		Me.Size_x2Txt.Name = "Size_x2Txt"
		Me.Size_x2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Size_x2Txt.Size = New System.Drawing.Size(97, 19)
		Me.Size_x2Txt.TabIndex = 5
		Me.Size_x2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Size_y2Txt
		'
		Me.Size_y2Txt.AcceptsReturn = True
		Me.Size_y2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Size_y2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Size_y2Txt.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Size_y2Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Size_y2Txt.Location = New System.Drawing.Point(64, 104)
		Me.Size_y2Txt.MaxLength = 0
		Me.Size_y2Txt.Name = "Size_y2Txt"
		Me.Size_y2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Size_y2Txt.Size = New System.Drawing.Size(97, 19)
		Me.Size_y2Txt.TabIndex = 6
		Me.Size_y2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Size_x3Txt
		'
		Me.Size_x3Txt.AcceptsReturn = True
		Me.Size_x3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Size_x3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Size_x3Txt.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Size_x3Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Size_x3Txt.Location = New System.Drawing.Point(224, 32)
		Me.Size_x3Txt.MaxLength = 0
		Me.Size_x3Txt.Name = "Size_x3Txt"
		Me.Size_x3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Size_x3Txt.Size = New System.Drawing.Size(97, 19)
		Me.Size_x3Txt.TabIndex = 7
		Me.Size_x3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Size_y3Txt
		'
		Me.Size_y3Txt.AcceptsReturn = True
		Me.Size_y3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Size_y3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Size_y3Txt.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Size_y3Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Size_y3Txt.Location = New System.Drawing.Point(224, 56)
		Me.Size_y3Txt.MaxLength = 0
		Me.Size_y3Txt.Name = "Size_y3Txt"
		Me.Size_y3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Size_y3Txt.Size = New System.Drawing.Size(97, 19)
		Me.Size_y3Txt.TabIndex = 8
		Me.Size_y3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'X1Lbl
		'
		Me.X1Lbl.BackColor = System.Drawing.SystemColors.Control
		Me.X1Lbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.X1Lbl.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.X1Lbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.X1Lbl.Location = New System.Drawing.Point(24, 36)
		Me.X1Lbl.Name = "X1Lbl"
		Me.X1Lbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.X1Lbl.Size = New System.Drawing.Size(33, 17)
		Me.X1Lbl.TabIndex = 20
		Me.X1Lbl.Text = "X1"
		'
		'Y1Lbl
		'
		Me.Y1Lbl.BackColor = System.Drawing.SystemColors.Control
		Me.Y1Lbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Y1Lbl.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Y1Lbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Y1Lbl.Location = New System.Drawing.Point(24, 60)
		Me.Y1Lbl.Name = "Y1Lbl"
		Me.Y1Lbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Y1Lbl.Size = New System.Drawing.Size(33, 17)
		Me.Y1Lbl.TabIndex = 19
		Me.Y1Lbl.Text = "Y1"
		'
		'X2Lbl
		'
		Me.X2Lbl.BackColor = System.Drawing.SystemColors.Control
		Me.X2Lbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.X2Lbl.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.X2Lbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.X2Lbl.Location = New System.Drawing.Point(24, 84)
		Me.X2Lbl.Name = "X2Lbl"
		Me.X2Lbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.X2Lbl.Size = New System.Drawing.Size(33, 17)
		Me.X2Lbl.TabIndex = 18
		Me.X2Lbl.Text = "X2"
		'
		'Y2Lbl
		'
		Me.Y2Lbl.BackColor = System.Drawing.SystemColors.Control
		Me.Y2Lbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Y2Lbl.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Y2Lbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Y2Lbl.Location = New System.Drawing.Point(24, 108)
		Me.Y2Lbl.Name = "Y2Lbl"
		Me.Y2Lbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Y2Lbl.Size = New System.Drawing.Size(33, 17)
		Me.Y2Lbl.TabIndex = 17
		Me.Y2Lbl.Text = "Y2"
		'
		'X3Lbl
		'
		Me.X3Lbl.BackColor = System.Drawing.SystemColors.Control
		Me.X3Lbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.X3Lbl.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.X3Lbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.X3Lbl.Location = New System.Drawing.Point(184, 36)
		Me.X3Lbl.Name = "X3Lbl"
		Me.X3Lbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.X3Lbl.Size = New System.Drawing.Size(33, 17)
		Me.X3Lbl.TabIndex = 16
		Me.X3Lbl.Text = "X3"
		'
		'Y3Lbl
		'
		Me.Y3Lbl.BackColor = System.Drawing.SystemColors.Control
		Me.Y3Lbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Y3Lbl.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Y3Lbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Y3Lbl.Location = New System.Drawing.Point(184, 60)
		Me.Y3Lbl.Name = "Y3Lbl"
		Me.Y3Lbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Y3Lbl.Size = New System.Drawing.Size(33, 17)
		Me.Y3Lbl.TabIndex = 15
		Me.Y3Lbl.Text = "Y3"
		'
		'OnOffFrm
		'
		Me.OnOffFrm.BackColor = System.Drawing.SystemColors.Control
		Me.OnOffFrm.Controls.Add(Me.OnOpt)
		Me.OnOffFrm.Controls.Add(Me.OffOpt)
		Me.OnOffFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OnOffFrm.Location = New System.Drawing.Point(104, 2)
		Me.OnOffFrm.Name = "OnOffFrm"
		Me.OnOffFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OnOffFrm.Size = New System.Drawing.Size(145, 41)
		Me.OnOffFrm.TabIndex = 14
		Me.OnOffFrm.TabStop = False
		'
		'OnOpt
		'
		Me.OnOpt.BackColor = System.Drawing.SystemColors.Control
		Me.OnOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.OnOpt.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.OnOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OnOpt.Location = New System.Drawing.Point(16, 16)
		Me.OnOpt.Name = "OnOpt"
		Me.OnOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OnOpt.Size = New System.Drawing.Size(57, 17)
		Me.OnOpt.TabIndex = 0
		Me.OnOpt.TabStop = True
		Me.OnOpt.Text = "ON"
		Me.OnOpt.UseVisualStyleBackColor = False
		'
		'OffOpt
		'
		Me.OffOpt.BackColor = System.Drawing.SystemColors.Control
		Me.OffOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.OffOpt.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.OffOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OffOpt.Location = New System.Drawing.Point(80, 16)
		Me.OffOpt.Name = "OffOpt"
		Me.OffOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OffOpt.Size = New System.Drawing.Size(57, 17)
		Me.OffOpt.TabIndex = 1
		Me.OffOpt.TabStop = True
		Me.OffOpt.Text = "OFF"
		Me.OffOpt.UseVisualStyleBackColor = False
		'
		'On_OffLbl
		'
		Me.On_OffLbl.BackColor = System.Drawing.SystemColors.Control
		Me.On_OffLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.On_OffLbl.Font = New System.Drawing.Font("MS Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.On_OffLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.On_OffLbl.Location = New System.Drawing.Point(8, 18)
		Me.On_OffLbl.Name = "On_OffLbl"
		Me.On_OffLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.On_OffLbl.Size = New System.Drawing.Size(81, 17)
		Me.On_OffLbl.TabIndex = 21
		Me.On_OffLbl.Text = "レール"
		'
		'RailFrm
		'
		Me.RailFrm.BackColor = System.Drawing.SystemColors.Control
		Me.RailFrm.Cursor = System.Windows.Forms.Cursors.Default
		Me.RailFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RailFrm.Location = New System.Drawing.Point(16, 40)
		Me.RailFrm.Name = "RailFrm"
		Me.RailFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RailFrm.Size = New System.Drawing.Size(361, 201)
		Me.RailFrm.TabIndex = 12
		'
		'TabStrip1
		'
		Me.TabStrip1.Location = New System.Drawing.Point(8, 8)
		Me.TabStrip1.Name = "TabStrip1"
		Me.TabStrip1.OcxState = CType(resources.GetObject("TabStrip1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.TabStrip1.Size = New System.Drawing.Size(377, 241)
		Me.TabStrip1.TabIndex = 11
		'
		'CancelBtn
		'
		Me.CancelBtn.BackColor = System.Drawing.SystemColors.Control
		Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.CancelBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CancelBtn.Location = New System.Drawing.Point(276, 256)
		Me.CancelBtn.Name = "CancelBtn"
		Me.CancelBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CancelBtn.Size = New System.Drawing.Size(109, 25)
		Me.CancelBtn.TabIndex = 10
		Me.CancelBtn.Text = "ｷｬﾝｾﾙ"
		Me.CancelBtn.UseVisualStyleBackColor = False
		'
		'OkBtn
		'
		Me.OkBtn.BackColor = System.Drawing.SystemColors.Control
		Me.OkBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.OkBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OkBtn.Location = New System.Drawing.Point(160, 256)
		Me.OkBtn.Name = "OkBtn"
		Me.OkBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OkBtn.Size = New System.Drawing.Size(101, 25)
		Me.OkBtn.TabIndex = 9
		Me.OkBtn.Text = "OK"
		Me.OkBtn.UseVisualStyleBackColor = False
		'
		'RailInfForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96!, 96!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(402, 289)
		Me.Controls.Add(Me.RailPic)
		Me.Controls.Add(Me.RailFrm)
		Me.Controls.Add(Me.TabStrip1)
		Me.Controls.Add(Me.CancelBtn)
		Me.Controls.Add(Me.OkBtn)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(311, 97)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "RailInfForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "レール情報"
		Me.RailPic.ResumeLayout(False)
		Me.SizeFrm.ResumeLayout(False)
		Me.SizeFrm.PerformLayout()
		Me.OnOffFrm.ResumeLayout(False)
		CType(Me.TabStrip1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
