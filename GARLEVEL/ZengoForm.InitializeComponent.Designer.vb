Partial Class ZengoForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.BasePicLULPT = New System.Windows.Forms.Panel
		Me.GroupBox_Shelf_Type = New System.Windows.Forms.GroupBox
		Me.CheckBox_AS_C1 = New Module1.CheckBoxEx
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.LULRn1xTxt = New Module1.TextBoxEx
		Me.LULRn2xTxt = New Module1.TextBoxEx
		Me.LULRn3xTxt = New Module1.TextBoxEx
		Me.LULRn4xTxt = New Module1.TextBoxEx
		Me.LULRn5xTxt = New Module1.TextBoxEx
		Me.LULRx1xTxt = New Module1.TextBoxEx
		Me.LULRx2xTxt = New Module1.TextBoxEx
		Me.LULRx3xTxt = New Module1.TextBoxEx
		Me.LULRx4xTxt = New Module1.TextBoxEx
		Me.LULRx5xTxt = New Module1.TextBoxEx
		Me.LULRm1xTxt = New Module1.TextBoxEx
		Me.LULRm2xTxt = New Module1.TextBoxEx
		Me.LULRm3xTxt = New Module1.TextBoxEx
		Me.LULRm4xTxt = New Module1.TextBoxEx
		Me.LULRm5xTxt = New Module1.TextBoxEx
		Me._Label1_13 = New System.Windows.Forms.Label
		Me._Label1_12 = New System.Windows.Forms.Label
		Me._Label1_11 = New System.Windows.Forms.Label
		Me._Label1_10 = New System.Windows.Forms.Label
		Me._Label1_9 = New System.Windows.Forms.Label
		Me._Label67_11 = New System.Windows.Forms.Label
		Me._Label67_10 = New System.Windows.Forms.Label
		Me._Label67_6 = New System.Windows.Forms.Label
		Me.Line2 = New System.Windows.Forms.Label
		Me._Label67_7 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.LULM2nxTxt = New Module1.TextBoxEx
		Me.LULM3nxTxt = New Module1.TextBoxEx
		Me.LULM4nxTxt = New Module1.TextBoxEx
		Me.LULM5nxTxt = New Module1.TextBoxEx
		Me.LULM6nxTxt = New Module1.TextBoxEx
		Me.LULM7nxTxt = New Module1.TextBoxEx
		Me.LULM8nxTxt = New Module1.TextBoxEx
		Me.LULM9nxTxt = New Module1.TextBoxEx
		Me.LULManxTxt = New Module1.TextBoxEx
		Me.LULM2xxTxt = New Module1.TextBoxEx
		Me.LULM3xxTxt = New Module1.TextBoxEx
		Me.LULM4xxTxt = New Module1.TextBoxEx
		Me.LULM5xxTxt = New Module1.TextBoxEx
		Me.LULM6xxTxt = New Module1.TextBoxEx
		Me.LULM7xxTxt = New Module1.TextBoxEx
		Me.LULM8xxTxt = New Module1.TextBoxEx
		Me.LULM9xxTxt = New Module1.TextBoxEx
		Me.LULMaxxTxt = New Module1.TextBoxEx
		Me.LULM1cxTxt = New Module1.TextBoxEx
		Me.LULM2cxTxt = New Module1.TextBoxEx
		Me.LULM3cxTxt = New Module1.TextBoxEx
		Me.LULM4cxTxt = New Module1.TextBoxEx
		Me.LULM5cxTxt = New Module1.TextBoxEx
		Me.LULM6cxTxt = New Module1.TextBoxEx
		Me.LULM7cxTxt = New Module1.TextBoxEx
		Me.LULM8cxTxt = New Module1.TextBoxEx
		Me.LULM9cxTxt = New Module1.TextBoxEx
		Me.LULMacxTxt = New Module1.TextBoxEx
		Me._Label1_8 = New System.Windows.Forms.Label
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._Label1_6 = New System.Windows.Forms.Label
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._Label67_9 = New System.Windows.Forms.Label
		Me._Label67_8 = New System.Windows.Forms.Label
		Me._Label67_4 = New System.Windows.Forms.Label
		Me.Line1 = New System.Windows.Forms.Label
		Me._Label67_2 = New System.Windows.Forms.Label
		Me._Label67_3 = New System.Windows.Forms.Label
		Me.LULBbtxCmb = New Module1.ComboBoxEx
		Me._Label67_5 = New System.Windows.Forms.Label
		Me._Label67_1 = New System.Windows.Forms.Label
		Me._Label67_0 = New System.Windows.Forms.Label
		Me.NonDataLbl = New System.Windows.Forms.Label
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label67 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.BasePicLULPT.SuspendLayout()
		Me.GroupBox_Shelf_Type.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'BasePicLULPT
		'
		Me.BasePicLULPT.BackColor = System.Drawing.SystemColors.Control
		Me.BasePicLULPT.Controls.Add(Me.GroupBox_Shelf_Type)
		Me.BasePicLULPT.Controls.Add(Me.Frame2)
		Me.BasePicLULPT.Controls.Add(Me.Frame1)
		Me.BasePicLULPT.Controls.Add(Me.LULBbtxCmb)
		Me.BasePicLULPT.Controls.Add(Me._Label67_5)
		Me.BasePicLULPT.Controls.Add(Me._Label67_1)
		Me.BasePicLULPT.Controls.Add(Me._Label67_0)
		Me.BasePicLULPT.Cursor = System.Windows.Forms.Cursors.Default
		Me.BasePicLULPT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BasePicLULPT.Location = New System.Drawing.Point(7, 24)
		Me.BasePicLULPT.Name = "BasePicLULPT"
		Me.BasePicLULPT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BasePicLULPT.Size = New System.Drawing.Size(685, 504)
		Me.BasePicLULPT.TabIndex = 44
		'
		'GroupBox_Shelf_Type
		'
		Me.GroupBox_Shelf_Type.Controls.Add(Me.CheckBox_AS_C1)
		Me.GroupBox_Shelf_Type.Location = New System.Drawing.Point(3, 453)
		Me.GroupBox_Shelf_Type.Name = "GroupBox_Shelf_Type"
		Me.GroupBox_Shelf_Type.Size = New System.Drawing.Size(200, 42)
		Me.GroupBox_Shelf_Type.TabIndex = 65
		Me.GroupBox_Shelf_Type.TabStop = False
		Me.GroupBox_Shelf_Type.Text = "Shelf type"
		'
		'CheckBox_AS_C1
		'
		Me.CheckBox_AS_C1.AutoSize = True
		Me.CheckBox_AS_C1.Location = New System.Drawing.Point(21, 19)
		Me.CheckBox_AS_C1.Name = "CheckBox_AS_C1"
		Me.CheckBox_AS_C1.Size = New System.Drawing.Size(59, 17)
		Me.CheckBox_AS_C1.TabIndex = 0
		Me.CheckBox_AS_C1.Text = "AS_C1"
		Me.CheckBox_AS_C1.UseVisualStyleBackColor = True
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.LULRn1xTxt)
		Me.Frame2.Controls.Add(Me.LULRn2xTxt)
		Me.Frame2.Controls.Add(Me.LULRn3xTxt)
		Me.Frame2.Controls.Add(Me.LULRn4xTxt)
		Me.Frame2.Controls.Add(Me.LULRn5xTxt)
		Me.Frame2.Controls.Add(Me.LULRx1xTxt)
		Me.Frame2.Controls.Add(Me.LULRx2xTxt)
		Me.Frame2.Controls.Add(Me.LULRx3xTxt)
		Me.Frame2.Controls.Add(Me.LULRx4xTxt)
		Me.Frame2.Controls.Add(Me.LULRx5xTxt)
		Me.Frame2.Controls.Add(Me.LULRm1xTxt)
		Me.Frame2.Controls.Add(Me.LULRm2xTxt)
		Me.Frame2.Controls.Add(Me.LULRm3xTxt)
		Me.Frame2.Controls.Add(Me.LULRm4xTxt)
		Me.Frame2.Controls.Add(Me.LULRm5xTxt)
		Me.Frame2.Controls.Add(Me._Label1_13)
		Me.Frame2.Controls.Add(Me._Label1_12)
		Me.Frame2.Controls.Add(Me._Label1_11)
		Me.Frame2.Controls.Add(Me._Label1_10)
		Me.Frame2.Controls.Add(Me._Label1_9)
		Me.Frame2.Controls.Add(Me._Label67_11)
		Me.Frame2.Controls.Add(Me._Label67_10)
		Me.Frame2.Controls.Add(Me._Label67_6)
		Me.Frame2.Controls.Add(Me.Line2)
		Me.Frame2.Controls.Add(Me._Label67_7)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(321, 41)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(359, 405)
		Me.Frame2.TabIndex = 64
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "後退端指令Ｍコード"
		'
		'LULRn1xTxt
		'
		Me.LULRn1xTxt.AcceptsReturn = True
		Me.LULRn1xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRn1xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRn1xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRn1xTxt.Location = New System.Drawing.Point(13, 84)
		Me.LULRn1xTxt.MaxLength = 0
		Me.LULRn1xTxt.Name = "LULRn1xTxt"
		Me.LULRn1xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRn1xTxt.Size = New System.Drawing.Size(69, 20)
		Me.LULRn1xTxt.TabIndex = 29
		Me.LULRn1xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRn2xTxt
		'
		Me.LULRn2xTxt.AcceptsReturn = True
		Me.LULRn2xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRn2xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRn2xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRn2xTxt.Location = New System.Drawing.Point(13, 116)
		Me.LULRn2xTxt.MaxLength = 0
		Me.LULRn2xTxt.Name = "LULRn2xTxt"
		Me.LULRn2xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRn2xTxt.Size = New System.Drawing.Size(69, 20)
		Me.LULRn2xTxt.TabIndex = 32
		Me.LULRn2xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRn3xTxt
		'
		Me.LULRn3xTxt.AcceptsReturn = True
		Me.LULRn3xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRn3xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRn3xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRn3xTxt.Location = New System.Drawing.Point(13, 148)
		Me.LULRn3xTxt.MaxLength = 0
		Me.LULRn3xTxt.Name = "LULRn3xTxt"
		Me.LULRn3xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRn3xTxt.Size = New System.Drawing.Size(69, 20)
		Me.LULRn3xTxt.TabIndex = 35
		Me.LULRn3xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRn4xTxt
		'
		Me.LULRn4xTxt.AcceptsReturn = True
		Me.LULRn4xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRn4xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRn4xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRn4xTxt.Location = New System.Drawing.Point(13, 180)
		Me.LULRn4xTxt.MaxLength = 0
		Me.LULRn4xTxt.Name = "LULRn4xTxt"
		Me.LULRn4xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRn4xTxt.Size = New System.Drawing.Size(69, 20)
		Me.LULRn4xTxt.TabIndex = 38
		Me.LULRn4xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRn5xTxt
		'
		Me.LULRn5xTxt.AcceptsReturn = True
		Me.LULRn5xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRn5xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRn5xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRn5xTxt.Location = New System.Drawing.Point(13, 212)
		Me.LULRn5xTxt.MaxLength = 0
		Me.LULRn5xTxt.Name = "LULRn5xTxt"
		Me.LULRn5xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRn5xTxt.Size = New System.Drawing.Size(69, 20)
		Me.LULRn5xTxt.TabIndex = 41
		Me.LULRn5xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRx1xTxt
		'
		Me.LULRx1xTxt.AcceptsReturn = True
		Me.LULRx1xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRx1xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRx1xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRx1xTxt.Location = New System.Drawing.Point(117, 84)
		Me.LULRx1xTxt.MaxLength = 0
		Me.LULRx1xTxt.Name = "LULRx1xTxt"
		Me.LULRx1xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRx1xTxt.Size = New System.Drawing.Size(69, 20)
		Me.LULRx1xTxt.TabIndex = 30
		Me.LULRx1xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRx2xTxt
		'
		Me.LULRx2xTxt.AcceptsReturn = True
		Me.LULRx2xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRx2xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRx2xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRx2xTxt.Location = New System.Drawing.Point(117, 116)
		Me.LULRx2xTxt.MaxLength = 0
		Me.LULRx2xTxt.Name = "LULRx2xTxt"
		Me.LULRx2xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRx2xTxt.Size = New System.Drawing.Size(69, 20)
		Me.LULRx2xTxt.TabIndex = 33
		Me.LULRx2xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRx3xTxt
		'
		Me.LULRx3xTxt.AcceptsReturn = True
		Me.LULRx3xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRx3xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRx3xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRx3xTxt.Location = New System.Drawing.Point(117, 148)
		Me.LULRx3xTxt.MaxLength = 0
		Me.LULRx3xTxt.Name = "LULRx3xTxt"
		Me.LULRx3xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRx3xTxt.Size = New System.Drawing.Size(69, 20)
		Me.LULRx3xTxt.TabIndex = 36
		Me.LULRx3xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRx4xTxt
		'
		Me.LULRx4xTxt.AcceptsReturn = True
		Me.LULRx4xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRx4xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRx4xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRx4xTxt.Location = New System.Drawing.Point(117, 180)
		Me.LULRx4xTxt.MaxLength = 0
		Me.LULRx4xTxt.Name = "LULRx4xTxt"
		Me.LULRx4xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRx4xTxt.Size = New System.Drawing.Size(69, 20)
		Me.LULRx4xTxt.TabIndex = 39
		Me.LULRx4xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRx5xTxt
		'
		Me.LULRx5xTxt.AcceptsReturn = True
		Me.LULRx5xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRx5xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRx5xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRx5xTxt.Location = New System.Drawing.Point(117, 212)
		Me.LULRx5xTxt.MaxLength = 0
		Me.LULRx5xTxt.Name = "LULRx5xTxt"
		Me.LULRx5xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRx5xTxt.Size = New System.Drawing.Size(69, 20)
		Me.LULRx5xTxt.TabIndex = 42
		Me.LULRx5xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRm1xTxt
		'
		Me.LULRm1xTxt.AcceptsReturn = True
		Me.LULRm1xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRm1xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRm1xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRm1xTxt.Location = New System.Drawing.Point(245, 84)
		Me.LULRm1xTxt.MaxLength = 0
		Me.LULRm1xTxt.Name = "LULRm1xTxt"
		Me.LULRm1xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRm1xTxt.Size = New System.Drawing.Size(37, 20)
		Me.LULRm1xTxt.TabIndex = 31
		Me.LULRm1xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRm2xTxt
		'
		Me.LULRm2xTxt.AcceptsReturn = True
		Me.LULRm2xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRm2xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRm2xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRm2xTxt.Location = New System.Drawing.Point(245, 116)
		Me.LULRm2xTxt.MaxLength = 0
		Me.LULRm2xTxt.Name = "LULRm2xTxt"
		Me.LULRm2xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRm2xTxt.Size = New System.Drawing.Size(37, 20)
		Me.LULRm2xTxt.TabIndex = 34
		Me.LULRm2xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRm3xTxt
		'
		Me.LULRm3xTxt.AcceptsReturn = True
		Me.LULRm3xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRm3xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRm3xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRm3xTxt.Location = New System.Drawing.Point(245, 148)
		Me.LULRm3xTxt.MaxLength = 0
		Me.LULRm3xTxt.Name = "LULRm3xTxt"
		Me.LULRm3xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRm3xTxt.Size = New System.Drawing.Size(37, 20)
		Me.LULRm3xTxt.TabIndex = 37
		Me.LULRm3xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRm4xTxt
		'
		Me.LULRm4xTxt.AcceptsReturn = True
		Me.LULRm4xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRm4xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRm4xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRm4xTxt.Location = New System.Drawing.Point(245, 180)
		Me.LULRm4xTxt.MaxLength = 0
		Me.LULRm4xTxt.Name = "LULRm4xTxt"
		Me.LULRm4xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRm4xTxt.Size = New System.Drawing.Size(37, 20)
		Me.LULRm4xTxt.TabIndex = 40
		Me.LULRm4xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULRm5xTxt
		'
		Me.LULRm5xTxt.AcceptsReturn = True
		Me.LULRm5xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULRm5xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULRm5xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULRm5xTxt.Location = New System.Drawing.Point(245, 212)
		Me.LULRm5xTxt.MaxLength = 0
		Me.LULRm5xTxt.Name = "LULRm5xTxt"
		Me.LULRm5xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULRm5xTxt.Size = New System.Drawing.Size(37, 20)
		Me.LULRm5xTxt.TabIndex = 43
		Me.LULRm5xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label1_13
		'
		Me._Label1_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
		Me._Label1_13.Location = New System.Drawing.Point(89, 220)
		Me._Label1_13.Name = "_Label1_13"
		Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_13.Size = New System.Drawing.Size(21, 17)
		Me._Label1_13.TabIndex = 73
		Me._Label1_13.Text = "～"
		Me._Label1_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_12
		'
		Me._Label1_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
		Me._Label1_12.Location = New System.Drawing.Point(89, 188)
		Me._Label1_12.Name = "_Label1_12"
		Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_12.Size = New System.Drawing.Size(21, 17)
		Me._Label1_12.TabIndex = 72
		Me._Label1_12.Text = "～"
		Me._Label1_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_11
		'
		Me._Label1_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
		Me._Label1_11.Location = New System.Drawing.Point(89, 156)
		Me._Label1_11.Name = "_Label1_11"
		Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_11.Size = New System.Drawing.Size(21, 17)
		Me._Label1_11.TabIndex = 71
		Me._Label1_11.Text = "～"
		Me._Label1_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_10
		'
		Me._Label1_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
		Me._Label1_10.Location = New System.Drawing.Point(89, 124)
		Me._Label1_10.Name = "_Label1_10"
		Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_10.Size = New System.Drawing.Size(21, 17)
		Me._Label1_10.TabIndex = 70
		Me._Label1_10.Text = "～"
		Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_9
		'
		Me._Label1_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
		Me._Label1_9.Location = New System.Drawing.Point(89, 92)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_9.Size = New System.Drawing.Size(21, 17)
		Me._Label1_9.TabIndex = 69
		Me._Label1_9.Text = "～"
		Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label67_11
		'
		Me._Label67_11.AutoSize = True
		Me._Label67_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label67_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label67_11.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label67_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.SetIndex(Me._Label67_11, CType(11, Short))
		Me._Label67_11.Location = New System.Drawing.Point(241, 52)
		Me._Label67_11.Name = "_Label67_11"
		Me._Label67_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label67_11.Size = New System.Drawing.Size(53, 12)
		Me._Label67_11.TabIndex = 68
		Me._Label67_11.Text = "Ｍコード"
		'
		'_Label67_10
		'
		Me._Label67_10.AutoSize = True
		Me._Label67_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label67_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label67_10.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label67_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.SetIndex(Me._Label67_10, CType(10, Short))
		Me._Label67_10.Location = New System.Drawing.Point(139, 52)
		Me._Label67_10.Name = "_Label67_10"
		Me._Label67_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label67_10.Size = New System.Drawing.Size(29, 12)
		Me._Label67_10.TabIndex = 67
		Me._Label67_10.Text = "最大"
		Me._Label67_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label67_6
		'
		Me._Label67_6.AutoSize = True
		Me._Label67_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label67_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label67_6.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label67_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.SetIndex(Me._Label67_6, CType(6, Short))
		Me._Label67_6.Location = New System.Drawing.Point(32, 52)
		Me._Label67_6.Name = "_Label67_6"
		Me._Label67_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label67_6.Size = New System.Drawing.Size(29, 12)
		Me._Label67_6.TabIndex = 66
		Me._Label67_6.Text = "最小"
		Me._Label67_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Line2
		'
		Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line2.Location = New System.Drawing.Point(5, 76)
		Me.Line2.Name = "Line2"
		Me.Line2.Size = New System.Drawing.Size(296, 1)
		Me.Line2.TabIndex = 74
		'
		'_Label67_7
		'
		Me._Label67_7.AutoSize = True
		Me._Label67_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label67_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label67_7.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label67_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.SetIndex(Me._Label67_7, CType(7, Short))
		Me._Label67_7.Location = New System.Drawing.Point(79, 28)
		Me._Label67_7.Name = "_Label67_7"
		Me._Label67_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label67_7.Size = New System.Drawing.Size(11, 12)
		Me._Label67_7.TabIndex = 65
		Me._Label67_7.Text = " "
		Me._Label67_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.LULM2nxTxt)
		Me.Frame1.Controls.Add(Me.LULM3nxTxt)
		Me.Frame1.Controls.Add(Me.LULM4nxTxt)
		Me.Frame1.Controls.Add(Me.LULM5nxTxt)
		Me.Frame1.Controls.Add(Me.LULM6nxTxt)
		Me.Frame1.Controls.Add(Me.LULM7nxTxt)
		Me.Frame1.Controls.Add(Me.LULM8nxTxt)
		Me.Frame1.Controls.Add(Me.LULM9nxTxt)
		Me.Frame1.Controls.Add(Me.LULManxTxt)
		Me.Frame1.Controls.Add(Me.LULM2xxTxt)
		Me.Frame1.Controls.Add(Me.LULM3xxTxt)
		Me.Frame1.Controls.Add(Me.LULM4xxTxt)
		Me.Frame1.Controls.Add(Me.LULM5xxTxt)
		Me.Frame1.Controls.Add(Me.LULM6xxTxt)
		Me.Frame1.Controls.Add(Me.LULM7xxTxt)
		Me.Frame1.Controls.Add(Me.LULM8xxTxt)
		Me.Frame1.Controls.Add(Me.LULM9xxTxt)
		Me.Frame1.Controls.Add(Me.LULMaxxTxt)
		Me.Frame1.Controls.Add(Me.LULM1cxTxt)
		Me.Frame1.Controls.Add(Me.LULM2cxTxt)
		Me.Frame1.Controls.Add(Me.LULM3cxTxt)
		Me.Frame1.Controls.Add(Me.LULM4cxTxt)
		Me.Frame1.Controls.Add(Me.LULM5cxTxt)
		Me.Frame1.Controls.Add(Me.LULM6cxTxt)
		Me.Frame1.Controls.Add(Me.LULM7cxTxt)
		Me.Frame1.Controls.Add(Me.LULM8cxTxt)
		Me.Frame1.Controls.Add(Me.LULM9cxTxt)
		Me.Frame1.Controls.Add(Me.LULMacxTxt)
		Me.Frame1.Controls.Add(Me._Label1_8)
		Me.Frame1.Controls.Add(Me._Label1_7)
		Me.Frame1.Controls.Add(Me._Label1_6)
		Me.Frame1.Controls.Add(Me._Label1_5)
		Me.Frame1.Controls.Add(Me._Label1_4)
		Me.Frame1.Controls.Add(Me._Label1_3)
		Me.Frame1.Controls.Add(Me._Label1_2)
		Me.Frame1.Controls.Add(Me._Label1_1)
		Me.Frame1.Controls.Add(Me._Label1_0)
		Me.Frame1.Controls.Add(Me._Label67_9)
		Me.Frame1.Controls.Add(Me._Label67_8)
		Me.Frame1.Controls.Add(Me._Label67_4)
		Me.Frame1.Controls.Add(Me.Line1)
		Me.Frame1.Controls.Add(Me._Label67_2)
		Me.Frame1.Controls.Add(Me._Label67_3)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(0, 41)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(319, 405)
		Me.Frame1.TabIndex = 49
		Me.Frame1.TabStop = False
		Me.Frame1.Text = " "
		'
		'LULM2nxTxt
		'
		Me.LULM2nxTxt.AcceptsReturn = True
		Me.LULM2nxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM2nxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM2nxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM2nxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM2nxTxt.Location = New System.Drawing.Point(13, 116)
		Me.LULM2nxTxt.MaxLength = 0
		Me.LULM2nxTxt.Name = "LULM2nxTxt"
		Me.LULM2nxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM2nxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM2nxTxt.TabIndex = 2
		Me.LULM2nxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM3nxTxt
		'
		Me.LULM3nxTxt.AcceptsReturn = True
		Me.LULM3nxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM3nxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM3nxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM3nxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM3nxTxt.Location = New System.Drawing.Point(13, 148)
		Me.LULM3nxTxt.MaxLength = 0
		Me.LULM3nxTxt.Name = "LULM3nxTxt"
		Me.LULM3nxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM3nxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM3nxTxt.TabIndex = 5
		Me.LULM3nxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM4nxTxt
		'
		Me.LULM4nxTxt.AcceptsReturn = True
		Me.LULM4nxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM4nxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM4nxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM4nxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM4nxTxt.Location = New System.Drawing.Point(13, 180)
		Me.LULM4nxTxt.MaxLength = 0
		Me.LULM4nxTxt.Name = "LULM4nxTxt"
		Me.LULM4nxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM4nxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM4nxTxt.TabIndex = 8
		Me.LULM4nxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM5nxTxt
		'
		Me.LULM5nxTxt.AcceptsReturn = True
		Me.LULM5nxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM5nxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM5nxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM5nxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM5nxTxt.Location = New System.Drawing.Point(13, 212)
		Me.LULM5nxTxt.MaxLength = 0
		Me.LULM5nxTxt.Name = "LULM5nxTxt"
		Me.LULM5nxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM5nxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM5nxTxt.TabIndex = 11
		Me.LULM5nxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM6nxTxt
		'
		Me.LULM6nxTxt.AcceptsReturn = True
		Me.LULM6nxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM6nxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM6nxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM6nxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM6nxTxt.Location = New System.Drawing.Point(13, 244)
		Me.LULM6nxTxt.MaxLength = 0
		Me.LULM6nxTxt.Name = "LULM6nxTxt"
		Me.LULM6nxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM6nxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM6nxTxt.TabIndex = 14
		Me.LULM6nxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM7nxTxt
		'
		Me.LULM7nxTxt.AcceptsReturn = True
		Me.LULM7nxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM7nxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM7nxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM7nxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM7nxTxt.Location = New System.Drawing.Point(13, 276)
		Me.LULM7nxTxt.MaxLength = 0
		Me.LULM7nxTxt.Name = "LULM7nxTxt"
		Me.LULM7nxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM7nxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM7nxTxt.TabIndex = 17
		Me.LULM7nxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM8nxTxt
		'
		Me.LULM8nxTxt.AcceptsReturn = True
		Me.LULM8nxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM8nxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM8nxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM8nxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM8nxTxt.Location = New System.Drawing.Point(13, 308)
		Me.LULM8nxTxt.MaxLength = 0
		Me.LULM8nxTxt.Name = "LULM8nxTxt"
		Me.LULM8nxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM8nxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM8nxTxt.TabIndex = 20
		Me.LULM8nxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM9nxTxt
		'
		Me.LULM9nxTxt.AcceptsReturn = True
		Me.LULM9nxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM9nxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM9nxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM9nxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM9nxTxt.Location = New System.Drawing.Point(13, 340)
		Me.LULM9nxTxt.MaxLength = 0
		Me.LULM9nxTxt.Name = "LULM9nxTxt"
		Me.LULM9nxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM9nxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM9nxTxt.TabIndex = 23
		Me.LULM9nxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULManxTxt
		'
		Me.LULManxTxt.AcceptsReturn = True
		Me.LULManxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULManxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULManxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULManxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULManxTxt.Location = New System.Drawing.Point(13, 372)
		Me.LULManxTxt.MaxLength = 0
		Me.LULManxTxt.Name = "LULManxTxt"
		Me.LULManxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULManxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULManxTxt.TabIndex = 26
		Me.LULManxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM2xxTxt
		'
		Me.LULM2xxTxt.AcceptsReturn = True
		Me.LULM2xxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM2xxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM2xxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM2xxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM2xxTxt.Location = New System.Drawing.Point(117, 116)
		Me.LULM2xxTxt.MaxLength = 0
		Me.LULM2xxTxt.Name = "LULM2xxTxt"
		Me.LULM2xxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM2xxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM2xxTxt.TabIndex = 3
		Me.LULM2xxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM3xxTxt
		'
		Me.LULM3xxTxt.AcceptsReturn = True
		Me.LULM3xxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM3xxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM3xxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM3xxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM3xxTxt.Location = New System.Drawing.Point(117, 148)
		Me.LULM3xxTxt.MaxLength = 0
		Me.LULM3xxTxt.Name = "LULM3xxTxt"
		Me.LULM3xxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM3xxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM3xxTxt.TabIndex = 6
		Me.LULM3xxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM4xxTxt
		'
		Me.LULM4xxTxt.AcceptsReturn = True
		Me.LULM4xxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM4xxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM4xxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM4xxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM4xxTxt.Location = New System.Drawing.Point(117, 180)
		Me.LULM4xxTxt.MaxLength = 0
		Me.LULM4xxTxt.Name = "LULM4xxTxt"
		Me.LULM4xxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM4xxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM4xxTxt.TabIndex = 9
		Me.LULM4xxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM5xxTxt
		'
		Me.LULM5xxTxt.AcceptsReturn = True
		Me.LULM5xxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM5xxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM5xxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM5xxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM5xxTxt.Location = New System.Drawing.Point(117, 212)
		Me.LULM5xxTxt.MaxLength = 0
		Me.LULM5xxTxt.Name = "LULM5xxTxt"
		Me.LULM5xxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM5xxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM5xxTxt.TabIndex = 12
		Me.LULM5xxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM6xxTxt
		'
		Me.LULM6xxTxt.AcceptsReturn = True
		Me.LULM6xxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM6xxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM6xxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM6xxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM6xxTxt.Location = New System.Drawing.Point(117, 244)
		Me.LULM6xxTxt.MaxLength = 0
		Me.LULM6xxTxt.Name = "LULM6xxTxt"
		Me.LULM6xxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM6xxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM6xxTxt.TabIndex = 15
		Me.LULM6xxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM7xxTxt
		'
		Me.LULM7xxTxt.AcceptsReturn = True
		Me.LULM7xxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM7xxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM7xxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM7xxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM7xxTxt.Location = New System.Drawing.Point(117, 276)
		Me.LULM7xxTxt.MaxLength = 0
		Me.LULM7xxTxt.Name = "LULM7xxTxt"
		Me.LULM7xxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM7xxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM7xxTxt.TabIndex = 18
		Me.LULM7xxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM8xxTxt
		'
		Me.LULM8xxTxt.AcceptsReturn = True
		Me.LULM8xxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM8xxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM8xxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM8xxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM8xxTxt.Location = New System.Drawing.Point(117, 308)
		Me.LULM8xxTxt.MaxLength = 0
		Me.LULM8xxTxt.Name = "LULM8xxTxt"
		Me.LULM8xxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM8xxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM8xxTxt.TabIndex = 21
		Me.LULM8xxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM9xxTxt
		'
		Me.LULM9xxTxt.AcceptsReturn = True
		Me.LULM9xxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM9xxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM9xxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM9xxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM9xxTxt.Location = New System.Drawing.Point(117, 340)
		Me.LULM9xxTxt.MaxLength = 0
		Me.LULM9xxTxt.Name = "LULM9xxTxt"
		Me.LULM9xxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM9xxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULM9xxTxt.TabIndex = 24
		Me.LULM9xxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULMaxxTxt
		'
		Me.LULMaxxTxt.AcceptsReturn = True
		Me.LULMaxxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULMaxxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULMaxxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULMaxxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULMaxxTxt.Location = New System.Drawing.Point(117, 372)
		Me.LULMaxxTxt.MaxLength = 0
		Me.LULMaxxTxt.Name = "LULMaxxTxt"
		Me.LULMaxxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULMaxxTxt.Size = New System.Drawing.Size(69, 19)
		Me.LULMaxxTxt.TabIndex = 27
		Me.LULMaxxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM1cxTxt
		'
		Me.LULM1cxTxt.AcceptsReturn = True
		Me.LULM1cxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM1cxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM1cxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM1cxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM1cxTxt.Location = New System.Drawing.Point(241, 84)
		Me.LULM1cxTxt.MaxLength = 0
		Me.LULM1cxTxt.Name = "LULM1cxTxt"
		Me.LULM1cxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM1cxTxt.Size = New System.Drawing.Size(37, 19)
		Me.LULM1cxTxt.TabIndex = 1
		Me.LULM1cxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM2cxTxt
		'
		Me.LULM2cxTxt.AcceptsReturn = True
		Me.LULM2cxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM2cxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM2cxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM2cxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM2cxTxt.Location = New System.Drawing.Point(241, 116)
		Me.LULM2cxTxt.MaxLength = 0
		Me.LULM2cxTxt.Name = "LULM2cxTxt"
		Me.LULM2cxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM2cxTxt.Size = New System.Drawing.Size(37, 19)
		Me.LULM2cxTxt.TabIndex = 4
		Me.LULM2cxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM3cxTxt
		'
		Me.LULM3cxTxt.AcceptsReturn = True
		Me.LULM3cxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM3cxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM3cxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM3cxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM3cxTxt.Location = New System.Drawing.Point(241, 148)
		Me.LULM3cxTxt.MaxLength = 0
		Me.LULM3cxTxt.Name = "LULM3cxTxt"
		Me.LULM3cxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM3cxTxt.Size = New System.Drawing.Size(37, 19)
		Me.LULM3cxTxt.TabIndex = 7
		Me.LULM3cxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM4cxTxt
		'
		Me.LULM4cxTxt.AcceptsReturn = True
		Me.LULM4cxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM4cxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM4cxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM4cxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM4cxTxt.Location = New System.Drawing.Point(241, 180)
		Me.LULM4cxTxt.MaxLength = 0
		Me.LULM4cxTxt.Name = "LULM4cxTxt"
		Me.LULM4cxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM4cxTxt.Size = New System.Drawing.Size(37, 19)
		Me.LULM4cxTxt.TabIndex = 10
		Me.LULM4cxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM5cxTxt
		'
		Me.LULM5cxTxt.AcceptsReturn = True
		Me.LULM5cxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM5cxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM5cxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM5cxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM5cxTxt.Location = New System.Drawing.Point(241, 212)
		Me.LULM5cxTxt.MaxLength = 0
		Me.LULM5cxTxt.Name = "LULM5cxTxt"
		Me.LULM5cxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM5cxTxt.Size = New System.Drawing.Size(37, 19)
		Me.LULM5cxTxt.TabIndex = 13
		Me.LULM5cxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM6cxTxt
		'
		Me.LULM6cxTxt.AcceptsReturn = True
		Me.LULM6cxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM6cxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM6cxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM6cxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM6cxTxt.Location = New System.Drawing.Point(241, 244)
		Me.LULM6cxTxt.MaxLength = 0
		Me.LULM6cxTxt.Name = "LULM6cxTxt"
		Me.LULM6cxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM6cxTxt.Size = New System.Drawing.Size(37, 19)
		Me.LULM6cxTxt.TabIndex = 16
		Me.LULM6cxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM7cxTxt
		'
		Me.LULM7cxTxt.AcceptsReturn = True
		Me.LULM7cxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM7cxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM7cxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM7cxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM7cxTxt.Location = New System.Drawing.Point(241, 276)
		Me.LULM7cxTxt.MaxLength = 0
		Me.LULM7cxTxt.Name = "LULM7cxTxt"
		Me.LULM7cxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM7cxTxt.Size = New System.Drawing.Size(37, 19)
		Me.LULM7cxTxt.TabIndex = 19
		Me.LULM7cxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM8cxTxt
		'
		Me.LULM8cxTxt.AcceptsReturn = True
		Me.LULM8cxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM8cxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM8cxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM8cxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM8cxTxt.Location = New System.Drawing.Point(241, 308)
		Me.LULM8cxTxt.MaxLength = 0
		Me.LULM8cxTxt.Name = "LULM8cxTxt"
		Me.LULM8cxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM8cxTxt.Size = New System.Drawing.Size(37, 19)
		Me.LULM8cxTxt.TabIndex = 22
		Me.LULM8cxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULM9cxTxt
		'
		Me.LULM9cxTxt.AcceptsReturn = True
		Me.LULM9cxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULM9cxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULM9cxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULM9cxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULM9cxTxt.Location = New System.Drawing.Point(241, 340)
		Me.LULM9cxTxt.MaxLength = 0
		Me.LULM9cxTxt.Name = "LULM9cxTxt"
		Me.LULM9cxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULM9cxTxt.Size = New System.Drawing.Size(37, 19)
		Me.LULM9cxTxt.TabIndex = 25
		Me.LULM9cxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LULMacxTxt
		'
		Me.LULMacxTxt.AcceptsReturn = True
		Me.LULMacxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LULMacxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LULMacxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LULMacxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULMacxTxt.Location = New System.Drawing.Point(241, 372)
		Me.LULMacxTxt.MaxLength = 0
		Me.LULMacxTxt.Name = "LULMacxTxt"
		Me.LULMacxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULMacxTxt.Size = New System.Drawing.Size(37, 19)
		Me.LULMacxTxt.TabIndex = 28
		Me.LULMacxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label1_8
		'
		Me._Label1_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_8.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
		Me._Label1_8.Location = New System.Drawing.Point(89, 380)
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_8.Size = New System.Drawing.Size(21, 17)
		Me._Label1_8.TabIndex = 63
		Me._Label1_8.Text = "～"
		Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_7
		'
		Me._Label1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_7.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
		Me._Label1_7.Location = New System.Drawing.Point(89, 348)
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_7.Size = New System.Drawing.Size(21, 17)
		Me._Label1_7.TabIndex = 62
		Me._Label1_7.Text = "～"
		Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_6
		'
		Me._Label1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_6.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
		Me._Label1_6.Location = New System.Drawing.Point(89, 316)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_6.Size = New System.Drawing.Size(21, 17)
		Me._Label1_6.TabIndex = 61
		Me._Label1_6.Text = "～"
		Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_5
		'
		Me._Label1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
		Me._Label1_5.Location = New System.Drawing.Point(89, 284)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_5.Size = New System.Drawing.Size(21, 17)
		Me._Label1_5.TabIndex = 60
		Me._Label1_5.Text = "～"
		Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_4
		'
		Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
		Me._Label1_4.Location = New System.Drawing.Point(89, 252)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(21, 17)
		Me._Label1_4.TabIndex = 59
		Me._Label1_4.Text = "～"
		Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_3
		'
		Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(89, 220)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(21, 17)
		Me._Label1_3.TabIndex = 58
		Me._Label1_3.Text = "～"
		Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_2
		'
		Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
		Me._Label1_2.Location = New System.Drawing.Point(89, 188)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(21, 17)
		Me._Label1_2.TabIndex = 57
		Me._Label1_2.Text = "～"
		Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_1
		'
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(89, 156)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(21, 17)
		Me._Label1_1.TabIndex = 56
		Me._Label1_1.Text = "～"
		Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_0
		'
		Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
		Me._Label1_0.Location = New System.Drawing.Point(89, 124)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(21, 17)
		Me._Label1_0.TabIndex = 55
		Me._Label1_0.Text = "～"
		Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label67_9
		'
		Me._Label67_9.AutoSize = True
		Me._Label67_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label67_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label67_9.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label67_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.SetIndex(Me._Label67_9, CType(9, Short))
		Me._Label67_9.Location = New System.Drawing.Point(241, 52)
		Me._Label67_9.Name = "_Label67_9"
		Me._Label67_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label67_9.Size = New System.Drawing.Size(53, 12)
		Me._Label67_9.TabIndex = 54
		Me._Label67_9.Text = "Ｍコード"
		'
		'_Label67_8
		'
		Me._Label67_8.AutoSize = True
		Me._Label67_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label67_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label67_8.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label67_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.SetIndex(Me._Label67_8, CType(8, Short))
		Me._Label67_8.Location = New System.Drawing.Point(137, 52)
		Me._Label67_8.Name = "_Label67_8"
		Me._Label67_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label67_8.Size = New System.Drawing.Size(29, 12)
		Me._Label67_8.TabIndex = 53
		Me._Label67_8.Text = "最大"
		Me._Label67_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label67_4
		'
		Me._Label67_4.AutoSize = True
		Me._Label67_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label67_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label67_4.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label67_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.SetIndex(Me._Label67_4, CType(4, Short))
		Me._Label67_4.Location = New System.Drawing.Point(70, 92)
		Me._Label67_4.Name = "_Label67_4"
		Me._Label67_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label67_4.Size = New System.Drawing.Size(77, 12)
		Me._Label67_4.TabIndex = 52
		Me._Label67_4.Text = "（検出禁止）"
		Me._Label67_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Line1
		'
		Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.Location = New System.Drawing.Point(9, 76)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(296, 1)
		Me.Line1.TabIndex = 64
		'
		'_Label67_2
		'
		Me._Label67_2.AutoSize = True
		Me._Label67_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label67_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label67_2.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label67_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.SetIndex(Me._Label67_2, CType(2, Short))
		Me._Label67_2.Location = New System.Drawing.Point(127, 28)
		Me._Label67_2.Name = "_Label67_2"
		Me._Label67_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label67_2.Size = New System.Drawing.Size(11, 12)
		Me._Label67_2.TabIndex = 51
		Me._Label67_2.Text = " "
		Me._Label67_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label67_3
		'
		Me._Label67_3.AutoSize = True
		Me._Label67_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label67_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label67_3.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label67_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.SetIndex(Me._Label67_3, CType(3, Short))
		Me._Label67_3.Location = New System.Drawing.Point(32, 52)
		Me._Label67_3.Name = "_Label67_3"
		Me._Label67_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label67_3.Size = New System.Drawing.Size(29, 12)
		Me._Label67_3.TabIndex = 50
		Me._Label67_3.Text = "最小"
		Me._Label67_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'LULBbtxCmb
		'
		Me.LULBbtxCmb.BackColor = System.Drawing.SystemColors.Window
		Me.LULBbtxCmb.Cursor = System.Windows.Forms.Cursors.Default
		Me.LULBbtxCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.LULBbtxCmb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LULBbtxCmb.Location = New System.Drawing.Point(234, 8)
		Me.LULBbtxCmb.Name = "LULBbtxCmb"
		Me.LULBbtxCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LULBbtxCmb.Size = New System.Drawing.Size(313, 21)
		Me.LULBbtxCmb.TabIndex = 0
		'
		'_Label67_5
		'
		Me._Label67_5.AutoSize = True
		Me._Label67_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label67_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label67_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label67_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.SetIndex(Me._Label67_5, CType(5, Short))
		Me._Label67_5.Location = New System.Drawing.Point(317, 8)
		Me._Label67_5.Name = "_Label67_5"
		Me._Label67_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label67_5.Size = New System.Drawing.Size(107, 15)
		Me._Label67_5.TabIndex = 48
		Me._Label67_5.Text = "後退端指令Ｍコード"
		Me._Label67_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label67_1
		'
		Me._Label67_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label67_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label67_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label67_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.SetIndex(Me._Label67_1, CType(1, Short))
		Me._Label67_1.Location = New System.Drawing.Point(234, 8)
		Me._Label67_1.Name = "_Label67_1"
		Me._Label67_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label67_1.Size = New System.Drawing.Size(145, 17)
		Me._Label67_1.TabIndex = 47
		Me._Label67_1.Text = " "
		Me._Label67_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label67_0
		'
		Me._Label67_0.AutoSize = True
		Me._Label67_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label67_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label67_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label67_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.SetIndex(Me._Label67_0, CType(0, Short))
		Me._Label67_0.Location = New System.Drawing.Point(38, 12)
		Me._Label67_0.Name = "_Label67_0"
		Me._Label67_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label67_0.Size = New System.Drawing.Size(89, 12)
		Me._Label67_0.TabIndex = 45
		Me._Label67_0.Text = "前後装置タイプ"
		Me._Label67_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'NonDataLbl
		'
		Me.NonDataLbl.BackColor = System.Drawing.SystemColors.Control
		Me.NonDataLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.NonDataLbl.Font = New System.Drawing.Font("MS PGothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.NonDataLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NonDataLbl.Location = New System.Drawing.Point(213, 208)
		Me.NonDataLbl.Name = "NonDataLbl"
		Me.NonDataLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NonDataLbl.Size = New System.Drawing.Size(334, 33)
		Me.NonDataLbl.TabIndex = 46
		Me.NonDataLbl.Text = "データがありません"
		'
		'ZengoForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(700, 525)
		Me.ControlBox = False
		Me.Controls.Add(Me.BasePicLULPT)
		Me.Controls.Add(Me.NonDataLbl)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(121, 114)
		Me.Name = "ZengoForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		Me.BasePicLULPT.ResumeLayout(False)
		Me.BasePicLULPT.PerformLayout()
		Me.GroupBox_Shelf_Type.ResumeLayout(False)
		Me.GroupBox_Shelf_Type.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
