<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class TrnptForm
#Region "Windows フォーム デザイナで生成されたコード "
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
    Public WithEvents TRNPbxxTxt As Module1.TextBoxEx
    Public WithEvents TRNPbixTxt As Module1.TextBoxEx
    Public WithEvents TRNPsxxTxt As Module1.TextBoxEx
    Public WithEvents TRNPsixTxt As Module1.TextBoxEx
	Public WithEvents _Label9_13 As System.Windows.Forms.Label
	Public WithEvents _Label9_12 As System.Windows.Forms.Label
	Public WithEvents _Label9_11 As System.Windows.Forms.Label
	Public WithEvents _Label9_10 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents TRNTbzxTxt As Module1.TextBoxEx
    Public WithEvents TRNTbyxTxt As Module1.TextBoxEx
    Public WithEvents TRNTszxTxt As Module1.TextBoxEx
    Public WithEvents TRNTsyxTxt As Module1.TextBoxEx
	Public WithEvents _Label9_7 As System.Windows.Forms.Label
	Public WithEvents _Label9_6 As System.Windows.Forms.Label
	Public WithEvents _Label9_5 As System.Windows.Forms.Label
	Public WithEvents _Label9_4 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents _TRNFlgxOpt_1 As Module1.RadioButtonEx
	Public WithEvents _TRNFlgxOpt_0 As Module1.RadioButtonEx
    Public WithEvents _Frame12_0 As System.Windows.Forms.GroupBox
    Public WithEvents TRNCutxTxt As Module1.TextBoxEx
    Public WithEvents TRNDezxTxt As Module1.TextBoxEx
    Public WithEvents TRNNozxTxt As Module1.TextBoxEx
    Public WithEvents TRNPasxTxt As Module1.TextBoxEx
    Public WithEvents TRNRlbxTxt As Module1.TextBoxEx
    Public WithEvents TRNRolxTxt As Module1.TextBoxEx
	Public WithEvents _TRNChkxOpt_1 As Module1.RadioButtonEx
	Public WithEvents _TRNChkxOpt_0 As Module1.RadioButtonEx
    Public WithEvents _Frame12_1 As System.Windows.Forms.GroupBox
    Public WithEvents TRNPipxTxt As Module1.TextBoxEx
    Public WithEvents TRNGeaxTxt As Module1.TextBoxEx
	Public WithEvents _Label9_1 As System.Windows.Forms.Label
	Public WithEvents _Label9_2 As System.Windows.Forms.Label
	Public WithEvents _Label9_8 As System.Windows.Forms.Label
	Public WithEvents _Label9_14 As System.Windows.Forms.Label
	Public WithEvents _Label9_15 As System.Windows.Forms.Label
	Public WithEvents _Label9_16 As System.Windows.Forms.Label
	Public WithEvents _Label9_18 As System.Windows.Forms.Label
	Public WithEvents _Label9_19 As System.Windows.Forms.Label
	Public WithEvents BasePicTrnpt As System.Windows.Forms.Panel
    Public WithEvents NonDataLbl As System.Windows.Forms.Label
	Public WithEvents Frame12 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents TRNChkxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents TRNFlgxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.BasePicTrnpt = New System.Windows.Forms.Panel
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.TRNPbxxTxt = New Module1.TextBoxEx
		Me.TRNPbixTxt = New Module1.TextBoxEx
		Me.TRNPsxxTxt = New Module1.TextBoxEx
		Me.TRNPsixTxt = New Module1.TextBoxEx
		Me._Label9_13 = New System.Windows.Forms.Label
		Me._Label9_12 = New System.Windows.Forms.Label
		Me._Label9_11 = New System.Windows.Forms.Label
		Me._Label9_10 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.TRNTbzxTxt = New Module1.TextBoxEx
		Me.TRNTbyxTxt = New Module1.TextBoxEx
		Me.TRNTszxTxt = New Module1.TextBoxEx
		Me.TRNTsyxTxt = New Module1.TextBoxEx
		Me._Label9_7 = New System.Windows.Forms.Label
		Me._Label9_6 = New System.Windows.Forms.Label
		Me._Label9_5 = New System.Windows.Forms.Label
		Me._Label9_4 = New System.Windows.Forms.Label
		Me._Frame12_0 = New System.Windows.Forms.GroupBox
		Me._TRNFlgxOpt_1 = New Module1.RadioButtonEx
		Me._TRNFlgxOpt_0 = New Module1.RadioButtonEx
		Me.TRNCutxTxt = New Module1.TextBoxEx
		Me.TRNDezxTxt = New Module1.TextBoxEx
		Me.TRNNozxTxt = New Module1.TextBoxEx
		Me.TRNPasxTxt = New Module1.TextBoxEx
		Me.TRNRlbxTxt = New Module1.TextBoxEx
		Me.TRNRolxTxt = New Module1.TextBoxEx
		Me._Frame12_1 = New System.Windows.Forms.GroupBox
		Me._TRNChkxOpt_1 = New Module1.RadioButtonEx
		Me._TRNChkxOpt_0 = New Module1.RadioButtonEx
		Me.TRNPipxTxt = New Module1.TextBoxEx
		Me.TRNGeaxTxt = New Module1.TextBoxEx
		Me._Label9_1 = New System.Windows.Forms.Label
		Me._Label9_2 = New System.Windows.Forms.Label
		Me._Label9_8 = New System.Windows.Forms.Label
		Me._Label9_14 = New System.Windows.Forms.Label
		Me._Label9_15 = New System.Windows.Forms.Label
		Me._Label9_16 = New System.Windows.Forms.Label
		Me._Label9_18 = New System.Windows.Forms.Label
		Me._Label9_19 = New System.Windows.Forms.Label
		Me.NonDataLbl = New System.Windows.Forms.Label
		Me.Frame12 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.TRNChkxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.TRNFlgxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.BasePicTrnpt.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me._Frame12_0.SuspendLayout()
		Me._Frame12_1.SuspendLayout()
		CType(Me.Frame12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TRNChkxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TRNFlgxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'BasePicTrnpt
		'
		Me.BasePicTrnpt.BackColor = System.Drawing.SystemColors.Control
		Me.BasePicTrnpt.Controls.Add(Me.Frame2)
		Me.BasePicTrnpt.Controls.Add(Me.Frame1)
		Me.BasePicTrnpt.Controls.Add(Me._Frame12_0)
		Me.BasePicTrnpt.Controls.Add(Me.TRNCutxTxt)
		Me.BasePicTrnpt.Controls.Add(Me.TRNDezxTxt)
		Me.BasePicTrnpt.Controls.Add(Me.TRNNozxTxt)
		Me.BasePicTrnpt.Controls.Add(Me.TRNPasxTxt)
		Me.BasePicTrnpt.Controls.Add(Me.TRNRlbxTxt)
		Me.BasePicTrnpt.Controls.Add(Me.TRNRolxTxt)
		Me.BasePicTrnpt.Controls.Add(Me._Frame12_1)
		Me.BasePicTrnpt.Controls.Add(Me.TRNPipxTxt)
		Me.BasePicTrnpt.Controls.Add(Me.TRNGeaxTxt)
		Me.BasePicTrnpt.Controls.Add(Me._Label9_1)
		Me.BasePicTrnpt.Controls.Add(Me._Label9_2)
		Me.BasePicTrnpt.Controls.Add(Me._Label9_8)
		Me.BasePicTrnpt.Controls.Add(Me._Label9_14)
		Me.BasePicTrnpt.Controls.Add(Me._Label9_15)
		Me.BasePicTrnpt.Controls.Add(Me._Label9_16)
		Me.BasePicTrnpt.Controls.Add(Me._Label9_18)
		Me.BasePicTrnpt.Controls.Add(Me._Label9_19)
		Me.BasePicTrnpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.BasePicTrnpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BasePicTrnpt.Location = New System.Drawing.Point(12, 16)
		Me.BasePicTrnpt.Name = "BasePicTrnpt"
		Me.BasePicTrnpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BasePicTrnpt.Size = New System.Drawing.Size(678, 441)
		Me.BasePicTrnpt.TabIndex = 20
		Me.BasePicTrnpt.TabStop = True
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.TRNPbxxTxt)
		Me.Frame2.Controls.Add(Me.TRNPbixTxt)
		Me.Frame2.Controls.Add(Me.TRNPsxxTxt)
		Me.Frame2.Controls.Add(Me.TRNPsixTxt)
		Me.Frame2.Controls.Add(Me._Label9_13)
		Me.Frame2.Controls.Add(Me._Label9_12)
		Me.Frame2.Controls.Add(Me._Label9_11)
		Me.Frame2.Controls.Add(Me._Label9_10)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(5, 292)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(267, 113)
		Me.Frame2.TabIndex = 37
		Me.Frame2.TabStop = False
		Me.Frame2.Text = " "
		'
		'TRNPbxxTxt
		'
		Me.TRNPbxxTxt.AcceptsReturn = True
		Me.TRNPbxxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNPbxxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNPbxxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNPbxxTxt.Location = New System.Drawing.Point(167, 72)
		Me.TRNPbxxTxt.MaxLength = 0
		Me.TRNPbxxTxt.Name = "TRNPbxxTxt"
		Me.TRNPbxxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNPbxxTxt.Size = New System.Drawing.Size(77, 20)
		Me.TRNPbxxTxt.TabIndex = 12
		Me.TRNPbxxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TRNPbixTxt
		'
		Me.TRNPbixTxt.AcceptsReturn = True
		Me.TRNPbixTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNPbixTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNPbixTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNPbixTxt.Location = New System.Drawing.Point(167, 40)
		Me.TRNPbixTxt.MaxLength = 0
		Me.TRNPbixTxt.Name = "TRNPbixTxt"
		Me.TRNPbixTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNPbixTxt.Size = New System.Drawing.Size(77, 20)
		Me.TRNPbixTxt.TabIndex = 10
		Me.TRNPbixTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TRNPsxxTxt
		'
		Me.TRNPsxxTxt.AcceptsReturn = True
		Me.TRNPsxxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNPsxxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNPsxxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNPsxxTxt.Location = New System.Drawing.Point(61, 72)
		Me.TRNPsxxTxt.MaxLength = 0
		Me.TRNPsxxTxt.Name = "TRNPsxxTxt"
		Me.TRNPsxxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNPsxxTxt.Size = New System.Drawing.Size(69, 20)
		Me.TRNPsxxTxt.TabIndex = 11
		Me.TRNPsxxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TRNPsixTxt
		'
		Me.TRNPsixTxt.AcceptsReturn = True
		Me.TRNPsixTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNPsixTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNPsixTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNPsixTxt.Location = New System.Drawing.Point(61, 40)
		Me.TRNPsixTxt.MaxLength = 0
		Me.TRNPsixTxt.Name = "TRNPsixTxt"
		Me.TRNPsixTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNPsixTxt.Size = New System.Drawing.Size(69, 20)
		Me.TRNPsixTxt.TabIndex = 9
		Me.TRNPsixTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label9_13
		'
		Me._Label9_13.AutoSize = True
		Me._Label9_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_13, CType(13, Short))
		Me._Label9_13.Location = New System.Drawing.Point(5, 77)
		Me._Label9_13.Name = "_Label9_13"
		Me._Label9_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_13.Size = New System.Drawing.Size(31, 13)
		Me._Label9_13.TabIndex = 41
		Me._Label9_13.Text = "最大"
		'
		'_Label9_12
		'
		Me._Label9_12.AutoSize = True
		Me._Label9_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_12, CType(12, Short))
		Me._Label9_12.Location = New System.Drawing.Point(5, 42)
		Me._Label9_12.Name = "_Label9_12"
		Me._Label9_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_12.Size = New System.Drawing.Size(31, 13)
		Me._Label9_12.TabIndex = 40
		Me._Label9_12.Text = "最小"
		'
		'_Label9_11
		'
		Me._Label9_11.AutoSize = True
		Me._Label9_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_11, CType(11, Short))
		Me._Label9_11.Location = New System.Drawing.Point(140, 20)
		Me._Label9_11.Name = "_Label9_11"
		Me._Label9_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_11.Size = New System.Drawing.Size(31, 13)
		Me._Label9_11.TabIndex = 39
		Me._Label9_11.Text = "大径"
		Me._Label9_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label9_10
		'
		Me._Label9_10.AutoSize = True
		Me._Label9_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_10, CType(10, Short))
		Me._Label9_10.Location = New System.Drawing.Point(18, 20)
		Me._Label9_10.Name = "_Label9_10"
		Me._Label9_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_10.Size = New System.Drawing.Size(31, 13)
		Me._Label9_10.TabIndex = 38
		Me._Label9_10.Text = "小径"
		Me._Label9_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.TRNTbzxTxt)
		Me.Frame1.Controls.Add(Me.TRNTbyxTxt)
		Me.Frame1.Controls.Add(Me.TRNTszxTxt)
		Me.Frame1.Controls.Add(Me.TRNTsyxTxt)
		Me.Frame1.Controls.Add(Me._Label9_7)
		Me.Frame1.Controls.Add(Me._Label9_6)
		Me.Frame1.Controls.Add(Me._Label9_5)
		Me.Frame1.Controls.Add(Me._Label9_4)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(5, 136)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(267, 109)
		Me.Frame1.TabIndex = 32
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "テーブル固定位置"
		'
		'TRNTbzxTxt
		'
		Me.TRNTbzxTxt.AcceptsReturn = True
		Me.TRNTbzxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNTbzxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNTbzxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNTbzxTxt.Location = New System.Drawing.Point(167, 72)
		Me.TRNTbzxTxt.MaxLength = 0
		Me.TRNTbzxTxt.Name = "TRNTbzxTxt"
		Me.TRNTbzxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNTbzxTxt.Size = New System.Drawing.Size(77, 20)
		Me.TRNTbzxTxt.TabIndex = 7
		Me.TRNTbzxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TRNTbyxTxt
		'
		Me.TRNTbyxTxt.AcceptsReturn = True
		Me.TRNTbyxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNTbyxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNTbyxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNTbyxTxt.Location = New System.Drawing.Point(167, 40)
		Me.TRNTbyxTxt.MaxLength = 0
		Me.TRNTbyxTxt.Name = "TRNTbyxTxt"
		Me.TRNTbyxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNTbyxTxt.Size = New System.Drawing.Size(77, 20)
		Me.TRNTbyxTxt.TabIndex = 5
		Me.TRNTbyxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TRNTszxTxt
		'
		Me.TRNTszxTxt.AcceptsReturn = True
		Me.TRNTszxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNTszxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNTszxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNTszxTxt.Location = New System.Drawing.Point(50, 72)
		Me.TRNTszxTxt.MaxLength = 0
		Me.TRNTszxTxt.Name = "TRNTszxTxt"
		Me.TRNTszxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNTszxTxt.Size = New System.Drawing.Size(77, 20)
		Me.TRNTszxTxt.TabIndex = 6
		Me.TRNTszxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TRNTsyxTxt
		'
		Me.TRNTsyxTxt.AcceptsReturn = True
		Me.TRNTsyxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNTsyxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNTsyxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNTsyxTxt.Location = New System.Drawing.Point(50, 40)
		Me.TRNTsyxTxt.MaxLength = 0
		Me.TRNTsyxTxt.Name = "TRNTsyxTxt"
		Me.TRNTsyxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNTsyxTxt.Size = New System.Drawing.Size(77, 20)
		Me.TRNTsyxTxt.TabIndex = 4
		Me.TRNTsyxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label9_7
		'
		Me._Label9_7.AutoSize = True
		Me._Label9_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_7, CType(7, Short))
		Me._Label9_7.Location = New System.Drawing.Point(17, 77)
		Me._Label9_7.Name = "_Label9_7"
		Me._Label9_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_7.Size = New System.Drawing.Size(15, 13)
		Me._Label9_7.TabIndex = 36
		Me._Label9_7.Text = "Ｚ"
		'
		'_Label9_6
		'
		Me._Label9_6.AutoSize = True
		Me._Label9_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_6, CType(6, Short))
		Me._Label9_6.Location = New System.Drawing.Point(17, 42)
		Me._Label9_6.Name = "_Label9_6"
		Me._Label9_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_6.Size = New System.Drawing.Size(15, 13)
		Me._Label9_6.TabIndex = 35
		Me._Label9_6.Text = "Ｙ"
		'
		'_Label9_5
		'
		Me._Label9_5.AutoSize = True
		Me._Label9_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_5, CType(5, Short))
		Me._Label9_5.Location = New System.Drawing.Point(140, 24)
		Me._Label9_5.Name = "_Label9_5"
		Me._Label9_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_5.Size = New System.Drawing.Size(31, 13)
		Me._Label9_5.TabIndex = 34
		Me._Label9_5.Text = "大径"
		Me._Label9_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label9_4
		'
		Me._Label9_4.AutoSize = True
		Me._Label9_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
		Me._Label9_4.Location = New System.Drawing.Point(18, 24)
		Me._Label9_4.Name = "_Label9_4"
		Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_4.Size = New System.Drawing.Size(31, 13)
		Me._Label9_4.TabIndex = 33
		Me._Label9_4.Text = "小径"
		Me._Label9_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Frame12_0
		'
		Me._Frame12_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame12_0.Controls.Add(Me._TRNFlgxOpt_1)
		Me._Frame12_0.Controls.Add(Me._TRNFlgxOpt_0)
		Me._Frame12_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame12.SetIndex(Me._Frame12_0, CType(0, Short))
		Me._Frame12_0.Location = New System.Drawing.Point(5, 4)
		Me._Frame12_0.Name = "_Frame12_0"
		Me._Frame12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame12_0.Size = New System.Drawing.Size(245, 50)
		Me._Frame12_0.TabIndex = 22
		Me._Frame12_0.TabStop = False
		Me._Frame12_0.Text = " "
		'
		'_TRNFlgxOpt_1
		'
		Me._TRNFlgxOpt_1.AutoSize = True
		Me._TRNFlgxOpt_1.BackColor = System.Drawing.SystemColors.Control
		Me._TRNFlgxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._TRNFlgxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TRNFlgxOpt.SetIndex(Me._TRNFlgxOpt_1, CType(1, Short))
		Me._TRNFlgxOpt_1.Location = New System.Drawing.Point(44, 17)
		Me._TRNFlgxOpt_1.Name = "_TRNFlgxOpt_1"
		Me._TRNFlgxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TRNFlgxOpt_1.Size = New System.Drawing.Size(37, 17)
		Me._TRNFlgxOpt_1.TabIndex = 0
		Me._TRNFlgxOpt_1.TabStop = True
		Me._TRNFlgxOpt_1.Text = "有"
		Me._TRNFlgxOpt_1.UseVisualStyleBackColor = False
		'
		'_TRNFlgxOpt_0
		'
		Me._TRNFlgxOpt_0.AutoSize = True
		Me._TRNFlgxOpt_0.BackColor = System.Drawing.SystemColors.Control
		Me._TRNFlgxOpt_0.Checked = True
		Me._TRNFlgxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._TRNFlgxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TRNFlgxOpt.SetIndex(Me._TRNFlgxOpt_0, CType(0, Short))
		Me._TRNFlgxOpt_0.Location = New System.Drawing.Point(140, 17)
		Me._TRNFlgxOpt_0.Name = "_TRNFlgxOpt_0"
		Me._TRNFlgxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TRNFlgxOpt_0.Size = New System.Drawing.Size(37, 17)
		Me._TRNFlgxOpt_0.TabIndex = 1
		Me._TRNFlgxOpt_0.TabStop = True
		Me._TRNFlgxOpt_0.Text = "無"
		Me._TRNFlgxOpt_0.UseVisualStyleBackColor = False
		'
		'TRNCutxTxt
		'
		Me.TRNCutxTxt.AcceptsReturn = True
		Me.TRNCutxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNCutxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNCutxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNCutxTxt.Location = New System.Drawing.Point(172, 60)
		Me.TRNCutxTxt.MaxLength = 0
		Me.TRNCutxTxt.Name = "TRNCutxTxt"
		Me.TRNCutxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNCutxTxt.Size = New System.Drawing.Size(77, 20)
		Me.TRNCutxTxt.TabIndex = 2
		Me.TRNCutxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TRNDezxTxt
		'
		Me.TRNDezxTxt.AcceptsReturn = True
		Me.TRNDezxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNDezxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNDezxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNDezxTxt.Location = New System.Drawing.Point(172, 100)
		Me.TRNDezxTxt.MaxLength = 0
		Me.TRNDezxTxt.Name = "TRNDezxTxt"
		Me.TRNDezxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNDezxTxt.Size = New System.Drawing.Size(77, 20)
		Me.TRNDezxTxt.TabIndex = 3
		Me.TRNDezxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TRNNozxTxt
		'
		Me.TRNNozxTxt.AcceptsReturn = True
		Me.TRNNozxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNNozxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNNozxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNNozxTxt.Location = New System.Drawing.Point(131, 256)
		Me.TRNNozxTxt.MaxLength = 0
		Me.TRNNozxTxt.Name = "TRNNozxTxt"
		Me.TRNNozxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNNozxTxt.Size = New System.Drawing.Size(77, 20)
		Me.TRNNozxTxt.TabIndex = 8
		Me.TRNNozxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TRNPasxTxt
		'
		Me.TRNPasxTxt.AcceptsReturn = True
		Me.TRNPasxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNPasxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNPasxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNPasxTxt.Location = New System.Drawing.Point(588, 15)
		Me.TRNPasxTxt.MaxLength = 0
		Me.TRNPasxTxt.Name = "TRNPasxTxt"
		Me.TRNPasxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNPasxTxt.Size = New System.Drawing.Size(60, 20)
		Me.TRNPasxTxt.TabIndex = 13
		Me.TRNPasxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TRNRlbxTxt
		'
		Me.TRNRlbxTxt.AcceptsReturn = True
		Me.TRNRlbxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNRlbxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNRlbxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNRlbxTxt.Location = New System.Drawing.Point(588, 59)
		Me.TRNRlbxTxt.MaxLength = 0
		Me.TRNRlbxTxt.Name = "TRNRlbxTxt"
		Me.TRNRlbxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNRlbxTxt.Size = New System.Drawing.Size(60, 20)
		Me.TRNRlbxTxt.TabIndex = 14
		Me.TRNRlbxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TRNRolxTxt
		'
		Me.TRNRolxTxt.AcceptsReturn = True
		Me.TRNRolxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNRolxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNRolxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNRolxTxt.Location = New System.Drawing.Point(588, 107)
		Me.TRNRolxTxt.MaxLength = 0
		Me.TRNRolxTxt.Name = "TRNRolxTxt"
		Me.TRNRolxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNRolxTxt.Size = New System.Drawing.Size(60, 20)
		Me.TRNRolxTxt.TabIndex = 15
		Me.TRNRolxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Frame12_1
		'
		Me._Frame12_1.BackColor = System.Drawing.SystemColors.Control
		Me._Frame12_1.Controls.Add(Me._TRNChkxOpt_1)
		Me._Frame12_1.Controls.Add(Me._TRNChkxOpt_0)
		Me._Frame12_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame12.SetIndex(Me._Frame12_1, CType(1, Short))
		Me._Frame12_1.Location = New System.Drawing.Point(282, 244)
		Me._Frame12_1.Name = "_Frame12_1"
		Me._Frame12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame12_1.Size = New System.Drawing.Size(374, 49)
		Me._Frame12_1.TabIndex = 21
		Me._Frame12_1.TabStop = False
		Me._Frame12_1.Text = "チャック取付位置"
		'
		'_TRNChkxOpt_1
		'
		Me._TRNChkxOpt_1.AutoSize = True
		Me._TRNChkxOpt_1.BackColor = System.Drawing.SystemColors.Control
		Me._TRNChkxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._TRNChkxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TRNChkxOpt.SetIndex(Me._TRNChkxOpt_1, CType(1, Short))
		Me._TRNChkxOpt_1.Location = New System.Drawing.Point(145, 20)
		Me._TRNChkxOpt_1.Name = "_TRNChkxOpt_1"
		Me._TRNChkxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TRNChkxOpt_1.Size = New System.Drawing.Size(28, 17)
		Me._TRNChkxOpt_1.TabIndex = 19
		Me._TRNChkxOpt_1.TabStop = True
		Me._TRNChkxOpt_1.Text = " "
		Me._TRNChkxOpt_1.UseVisualStyleBackColor = False
		'
		'_TRNChkxOpt_0
		'
		Me._TRNChkxOpt_0.AutoSize = True
		Me._TRNChkxOpt_0.BackColor = System.Drawing.SystemColors.Control
		Me._TRNChkxOpt_0.Checked = True
		Me._TRNChkxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._TRNChkxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TRNChkxOpt.SetIndex(Me._TRNChkxOpt_0, CType(0, Short))
		Me._TRNChkxOpt_0.Location = New System.Drawing.Point(16, 20)
		Me._TRNChkxOpt_0.Name = "_TRNChkxOpt_0"
		Me._TRNChkxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TRNChkxOpt_0.Size = New System.Drawing.Size(28, 17)
		Me._TRNChkxOpt_0.TabIndex = 18
		Me._TRNChkxOpt_0.TabStop = True
		Me._TRNChkxOpt_0.Text = " "
		Me._TRNChkxOpt_0.UseVisualStyleBackColor = False
		'
		'TRNPipxTxt
		'
		Me.TRNPipxTxt.AcceptsReturn = True
		Me.TRNPipxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNPipxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNPipxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNPipxTxt.Location = New System.Drawing.Point(588, 191)
		Me.TRNPipxTxt.MaxLength = 0
		Me.TRNPipxTxt.Name = "TRNPipxTxt"
		Me.TRNPipxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNPipxTxt.Size = New System.Drawing.Size(60, 20)
		Me.TRNPipxTxt.TabIndex = 17
		Me.TRNPipxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TRNGeaxTxt
		'
		Me.TRNGeaxTxt.AcceptsReturn = True
		Me.TRNGeaxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TRNGeaxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TRNGeaxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TRNGeaxTxt.Location = New System.Drawing.Point(588, 151)
		Me.TRNGeaxTxt.MaxLength = 0
		Me.TRNGeaxTxt.Name = "TRNGeaxTxt"
		Me.TRNGeaxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRNGeaxTxt.Size = New System.Drawing.Size(60, 20)
		Me.TRNGeaxTxt.TabIndex = 16
		Me.TRNGeaxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label9_1
		'
		Me._Label9_1.AutoSize = True
		Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
		Me._Label9_1.Location = New System.Drawing.Point(14, 63)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(67, 13)
		Me._Label9_1.TabIndex = 30
		Me._Label9_1.Text = "最大切断長"
		'
		'_Label9_2
		'
		Me._Label9_2.AutoSize = True
		Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
		Me._Label9_2.Location = New System.Drawing.Point(14, 105)
		Me._Label9_2.Name = "_Label9_2"
		Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_2.Size = New System.Drawing.Size(64, 13)
		Me._Label9_2.TabIndex = 29
		Me._Label9_2.Text = "デッドゾー・"""
		'
		'_Label9_8
		'
		Me._Label9_8.AutoSize = True
		Me._Label9_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_8, CType(8, Short))
		Me._Label9_8.Location = New System.Drawing.Point(14, 259)
		Me._Label9_8.Name = "_Label9_8"
		Me._Label9_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_8.Size = New System.Drawing.Size(55, 13)
		Me._Label9_8.TabIndex = 28
		Me._Label9_8.Text = "ノズル高さ"
		'
		'_Label9_14
		'
		Me._Label9_14.AutoSize = True
		Me._Label9_14.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_14.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label9_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_14, CType(14, Short))
		Me._Label9_14.Location = New System.Drawing.Point(278, 20)
		Me._Label9_14.Name = "_Label9_14"
		Me._Label9_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_14.Size = New System.Drawing.Size(71, 12)
		Me._Label9_14.TabIndex = 27
		Me._Label9_14.Text = "パスライ・"""
		'
		'_Label9_15
		'
		Me._Label9_15.AutoSize = True
		Me._Label9_15.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_15.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label9_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_15, CType(15, Short))
		Me._Label9_15.Location = New System.Drawing.Point(278, 64)
		Me._Label9_15.Name = "_Label9_15"
		Me._Label9_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_15.Size = New System.Drawing.Size(11, 12)
		Me._Label9_15.TabIndex = 26
		Me._Label9_15.Text = " "
		'
		'_Label9_16
		'
		Me._Label9_16.AutoSize = True
		Me._Label9_16.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_16.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label9_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_16, CType(16, Short))
		Me._Label9_16.Location = New System.Drawing.Point(278, 112)
		Me._Label9_16.Name = "_Label9_16"
		Me._Label9_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_16.Size = New System.Drawing.Size(77, 12)
		Me._Label9_16.TabIndex = 25
		Me._Label9_16.Text = "ローラー距離"
		'
		'_Label9_18
		'
		Me._Label9_18.AutoSize = True
		Me._Label9_18.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_18.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label9_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_18, CType(18, Short))
		Me._Label9_18.Location = New System.Drawing.Point(278, 196)
		Me._Label9_18.Name = "_Label9_18"
		Me._Label9_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_18.Size = New System.Drawing.Size(11, 12)
		Me._Label9_18.TabIndex = 24
		Me._Label9_18.Text = " "
		'
		'_Label9_19
		'
		Me._Label9_19.AutoSize = True
		Me._Label9_19.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_19.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label9_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_19, CType(19, Short))
		Me._Label9_19.Location = New System.Drawing.Point(278, 156)
		Me._Label9_19.Name = "_Label9_19"
		Me._Label9_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_19.Size = New System.Drawing.Size(11, 12)
		Me._Label9_19.TabIndex = 23
		Me._Label9_19.Text = " "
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
		Me.NonDataLbl.Size = New System.Drawing.Size(334, 33)
		Me.NonDataLbl.TabIndex = 31
		Me.NonDataLbl.Text = "データがありません"
		'
		'TrnptForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(692, 525)
		Me.Controls.Add(Me.BasePicTrnpt)
		Me.Controls.Add(Me.NonDataLbl)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(108, 116)
		Me.Name = "TrnptForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		Me.BasePicTrnpt.ResumeLayout(False)
		Me.BasePicTrnpt.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me._Frame12_0.ResumeLayout(False)
		Me._Frame12_0.PerformLayout()
		Me._Frame12_1.ResumeLayout(False)
		Me._Frame12_1.PerformLayout()
		CType(Me.Frame12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TRNChkxOpt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TRNFlgxOpt, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
