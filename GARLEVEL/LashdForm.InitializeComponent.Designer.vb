Partial Friend Class LashdForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.BasePicLaser = New System.Windows.Forms.Panel
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.LASRf1xTxt = New Module1.TextBoxEx
		Me.LASRf2xTxt = New Module1.TextBoxEx
		Me.LASRf3xTxt = New Module1.TextBoxEx
		Me.LASRf4xTxt = New Module1.TextBoxEx
		Me._Label11_7 = New System.Windows.Forms.Label
		Me._Label11_8 = New System.Windows.Forms.Label
		Me._Label11_9 = New System.Windows.Forms.Label
		Me._Label11_10 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.LASAxixTxt = New Module1.TextBoxEx
		Me.LASAxaxTxt = New Module1.TextBoxEx
		Me.LASAyixTxt = New Module1.TextBoxEx
		Me.LASAyaxTxt = New Module1.TextBoxEx
		Me.LASAzixTxt = New Module1.TextBoxEx
		Me.LASAzaxTxt = New Module1.TextBoxEx
		Me._Label11_32 = New System.Windows.Forms.Label
		Me._Label11_29 = New System.Windows.Forms.Label
		Me._Label11_1 = New System.Windows.Forms.Label
		Me._Label11_2 = New System.Windows.Forms.Label
		Me._Label11_3 = New System.Windows.Forms.Label
		Me.LAStbtypxCmb = New Module1.ComboBoxEx
		Me._Frame17_8 = New System.Windows.Forms.GroupBox
		Me._LASSbpxOpt_0 = New Module1.RadioButtonEx
		Me._LASSbpxOpt_1 = New Module1.RadioButtonEx
		Me._Frame18_1 = New System.Windows.Forms.GroupBox
		Me.LASPh1xxTxt = New Module1.TextBoxEx
		Me.LASPh1yxTxt = New Module1.TextBoxEx
		Me.LASPh2xxTxt = New Module1.TextBoxEx
		Me.LASPh2yxTxt = New Module1.TextBoxEx
		Me._Label11_28 = New System.Windows.Forms.Label
		Me._Label11_27 = New System.Windows.Forms.Label
		Me._Label11_26 = New System.Windows.Forms.Label
		Me._Label11_25 = New System.Windows.Forms.Label
		Me._Frame18_0 = New System.Windows.Forms.GroupBox
		Me.LASXpbp2yxTxt = New Module1.TextBoxEx
		Me.LASXpbp2xxTxt = New Module1.TextBoxEx
		Me.LASXpbp1yxTxt = New Module1.TextBoxEx
		Me.LASXpbp1xxTxt = New Module1.TextBoxEx
		Me._Label11_20 = New System.Windows.Forms.Label
		Me._Label11_19 = New System.Windows.Forms.Label
		Me._Label11_18 = New System.Windows.Forms.Label
		Me._Label11_17 = New System.Windows.Forms.Label
		Me._Frame17_7 = New System.Windows.Forms.GroupBox
		Me._LASAgsxOpt_0 = New Module1.RadioButtonEx
		Me._LASAgsxOpt_1 = New Module1.RadioButtonEx
		Me._Frame17_6 = New System.Windows.Forms.GroupBox
		Me._LASNcfxOpt_0 = New Module1.RadioButtonEx
		Me._LASNcfxOpt_1 = New Module1.RadioButtonEx
		Me.LASWhyxTxt = New Module1.TextBoxEx
		Me.LASIduxTxt = New Module1.TextBoxEx
		Me.LASHedxTxt = New Module1.TextBoxEx
		Me.LASZatxCmb = New Module1.ComboBoxEx
		Me.LASVrpxTxt = New Module1.TextBoxEx
		Me.LASMcsxTxt = New Module1.TextBoxEx
		Me._Frame17_3 = New System.Windows.Forms.GroupBox
		Me._LASZacxOpt_0 = New Module1.RadioButtonEx
		Me._LASZacxOpt_1 = New Module1.RadioButtonEx
		Me._Frame17_2 = New System.Windows.Forms.GroupBox
		Me._LASAlcxOpt_0 = New Module1.RadioButtonEx
		Me._LASAlcxOpt_1 = New Module1.RadioButtonEx
		Me._Frame17_1 = New System.Windows.Forms.GroupBox
		Me._LASClcxOpt_0 = New Module1.RadioButtonEx
		Me._LASClcxOpt_1 = New Module1.RadioButtonEx
		Me._Frame17_0 = New System.Windows.Forms.GroupBox
		Me._LASWnoxOpt_0 = New Module1.RadioButtonEx
		Me._LASWnoxOpt_1 = New Module1.RadioButtonEx
		Me._Label11_0 = New System.Windows.Forms.Label
		Me._Label11_16 = New System.Windows.Forms.Label
		Me._Label11_15 = New System.Windows.Forms.Label
		Me._Label11_14 = New System.Windows.Forms.Label
		Me._Label11_13 = New System.Windows.Forms.Label
		Me._Label11_12 = New System.Windows.Forms.Label
		Me._Label11_11 = New System.Windows.Forms.Label
		Me.NonDataLbl = New System.Windows.Forms.Label
		Me.Frame17 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Frame18 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.LASAgsxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LASAlcxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LASClcxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LASNcfxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LASSbpxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LASWnoxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LASZacxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.BasePicLaser.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me._Frame17_8.SuspendLayout()
		Me._Frame18_1.SuspendLayout()
		Me._Frame18_0.SuspendLayout()
		Me._Frame17_7.SuspendLayout()
		Me._Frame17_6.SuspendLayout()
		Me._Frame17_3.SuspendLayout()
		Me._Frame17_2.SuspendLayout()
		Me._Frame17_1.SuspendLayout()
		Me._Frame17_0.SuspendLayout()
		CType(Me.Frame17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Frame18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LASAgsxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LASAlcxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LASClcxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LASNcfxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LASSbpxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LASWnoxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LASZacxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'BasePicLaser
		'
		Me.BasePicLaser.BackColor = System.Drawing.SystemColors.Control
		Me.BasePicLaser.Controls.Add(Me.Frame2)
		Me.BasePicLaser.Controls.Add(Me.Frame1)
		Me.BasePicLaser.Controls.Add(Me.LAStbtypxCmb)
		Me.BasePicLaser.Controls.Add(Me._Frame17_8)
		Me.BasePicLaser.Controls.Add(Me._Frame18_1)
		Me.BasePicLaser.Controls.Add(Me._Frame18_0)
		Me.BasePicLaser.Controls.Add(Me._Frame17_7)
		Me.BasePicLaser.Controls.Add(Me._Frame17_6)
		Me.BasePicLaser.Controls.Add(Me.LASWhyxTxt)
		Me.BasePicLaser.Controls.Add(Me.LASIduxTxt)
		Me.BasePicLaser.Controls.Add(Me.LASHedxTxt)
		Me.BasePicLaser.Controls.Add(Me.LASZatxCmb)
		Me.BasePicLaser.Controls.Add(Me.LASVrpxTxt)
		Me.BasePicLaser.Controls.Add(Me.LASMcsxTxt)
		Me.BasePicLaser.Controls.Add(Me._Frame17_3)
		Me.BasePicLaser.Controls.Add(Me._Frame17_2)
		Me.BasePicLaser.Controls.Add(Me._Frame17_1)
		Me.BasePicLaser.Controls.Add(Me._Frame17_0)
		Me.BasePicLaser.Controls.Add(Me._Label11_0)
		Me.BasePicLaser.Controls.Add(Me._Label11_16)
		Me.BasePicLaser.Controls.Add(Me._Label11_15)
		Me.BasePicLaser.Controls.Add(Me._Label11_14)
		Me.BasePicLaser.Controls.Add(Me._Label11_13)
		Me.BasePicLaser.Controls.Add(Me._Label11_12)
		Me.BasePicLaser.Controls.Add(Me._Label11_11)
		Me.BasePicLaser.Cursor = System.Windows.Forms.Cursors.Default
		Me.BasePicLaser.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.BasePicLaser.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BasePicLaser.Location = New System.Drawing.Point(14, 21)
		Me.BasePicLaser.Name = "BasePicLaser"
		Me.BasePicLaser.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BasePicLaser.Size = New System.Drawing.Size(657, 485)
		Me.BasePicLaser.TabIndex = 39
		Me.BasePicLaser.TabStop = True
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.LASRf1xTxt)
		Me.Frame2.Controls.Add(Me.LASRf2xTxt)
		Me.Frame2.Controls.Add(Me.LASRf3xTxt)
		Me.Frame2.Controls.Add(Me.LASRf4xTxt)
		Me.Frame2.Controls.Add(Me._Label11_7)
		Me.Frame2.Controls.Add(Me._Label11_8)
		Me.Frame2.Controls.Add(Me._Label11_9)
		Me.Frame2.Controls.Add(Me._Label11_10)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(350, 188)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(301, 85)
		Me.Frame2.TabIndex = 71
		Me.Frame2.TabStop = False
		Me.Frame2.Text = " "
		'
		'LASRf1xTxt
		'
		Me.LASRf1xTxt.AcceptsReturn = True
		Me.LASRf1xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASRf1xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASRf1xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LASRf1xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASRf1xTxt.Location = New System.Drawing.Point(84, 20)
		Me.LASRf1xTxt.MaxLength = 0
		Me.LASRf1xTxt.Name = "LASRf1xTxt"
		Me.LASRf1xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASRf1xTxt.Size = New System.Drawing.Size(77, 19)
		Me.LASRf1xTxt.TabIndex = 33
		Me.LASRf1xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASRf2xTxt
		'
		Me.LASRf2xTxt.AcceptsReturn = True
		Me.LASRf2xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASRf2xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASRf2xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LASRf2xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASRf2xTxt.Location = New System.Drawing.Point(200, 20)
		Me.LASRf2xTxt.MaxLength = 0
		Me.LASRf2xTxt.Name = "LASRf2xTxt"
		Me.LASRf2xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASRf2xTxt.Size = New System.Drawing.Size(77, 19)
		Me.LASRf2xTxt.TabIndex = 34
		Me.LASRf2xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASRf3xTxt
		'
		Me.LASRf3xTxt.AcceptsReturn = True
		Me.LASRf3xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASRf3xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASRf3xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LASRf3xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASRf3xTxt.Location = New System.Drawing.Point(84, 52)
		Me.LASRf3xTxt.MaxLength = 0
		Me.LASRf3xTxt.Name = "LASRf3xTxt"
		Me.LASRf3xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASRf3xTxt.Size = New System.Drawing.Size(77, 19)
		Me.LASRf3xTxt.TabIndex = 35
		Me.LASRf3xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASRf4xTxt
		'
		Me.LASRf4xTxt.AcceptsReturn = True
		Me.LASRf4xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASRf4xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASRf4xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LASRf4xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASRf4xTxt.Location = New System.Drawing.Point(200, 52)
		Me.LASRf4xTxt.MaxLength = 0
		Me.LASRf4xTxt.Name = "LASRf4xTxt"
		Me.LASRf4xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASRf4xTxt.Size = New System.Drawing.Size(77, 19)
		Me.LASRf4xTxt.TabIndex = 36
		Me.LASRf4xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label11_7
		'
		Me._Label11_7.AutoSize = True
		Me._Label11_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_7.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_7, CType(7, Short))
		Me._Label11_7.Location = New System.Drawing.Point(56, 23)
		Me._Label11_7.Name = "_Label11_7"
		Me._Label11_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_7.Size = New System.Drawing.Size(29, 12)
		Me._Label11_7.TabIndex = 75
		Me._Label11_7.Text = "Ｚ１"
		'
		'_Label11_8
		'
		Me._Label11_8.AutoSize = True
		Me._Label11_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_8.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_8, CType(8, Short))
		Me._Label11_8.Location = New System.Drawing.Point(172, 23)
		Me._Label11_8.Name = "_Label11_8"
		Me._Label11_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_8.Size = New System.Drawing.Size(29, 12)
		Me._Label11_8.TabIndex = 74
		Me._Label11_8.Text = "Ｚ２"
		'
		'_Label11_9
		'
		Me._Label11_9.AutoSize = True
		Me._Label11_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_9.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_9, CType(9, Short))
		Me._Label11_9.Location = New System.Drawing.Point(56, 56)
		Me._Label11_9.Name = "_Label11_9"
		Me._Label11_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_9.Size = New System.Drawing.Size(29, 12)
		Me._Label11_9.TabIndex = 73
		Me._Label11_9.Text = "Ｚ３"
		'
		'_Label11_10
		'
		Me._Label11_10.AutoSize = True
		Me._Label11_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_10.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_10, CType(10, Short))
		Me._Label11_10.Location = New System.Drawing.Point(172, 56)
		Me._Label11_10.Name = "_Label11_10"
		Me._Label11_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_10.Size = New System.Drawing.Size(29, 12)
		Me._Label11_10.TabIndex = 72
		Me._Label11_10.Text = "Ｚ４"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.LASAxixTxt)
		Me.Frame1.Controls.Add(Me.LASAxaxTxt)
		Me.Frame1.Controls.Add(Me.LASAyixTxt)
		Me.Frame1.Controls.Add(Me.LASAyaxTxt)
		Me.Frame1.Controls.Add(Me.LASAzixTxt)
		Me.Frame1.Controls.Add(Me.LASAzaxTxt)
		Me.Frame1.Controls.Add(Me._Label11_32)
		Me.Frame1.Controls.Add(Me._Label11_29)
		Me.Frame1.Controls.Add(Me._Label11_1)
		Me.Frame1.Controls.Add(Me._Label11_2)
		Me.Frame1.Controls.Add(Me._Label11_3)
		Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(7, 0)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(317, 129)
		Me.Frame1.TabIndex = 65
		Me.Frame1.TabStop = False
		Me.Frame1.Text = " "
		'
		'LASAxixTxt
		'
		Me.LASAxixTxt.AcceptsReturn = True
		Me.LASAxixTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASAxixTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASAxixTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASAxixTxt.Location = New System.Drawing.Point(88, 36)
		Me.LASAxixTxt.MaxLength = 0
		Me.LASAxixTxt.Name = "LASAxixTxt"
		Me.LASAxixTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASAxixTxt.Size = New System.Drawing.Size(87, 21)
		Me.LASAxixTxt.TabIndex = 0
		Me.LASAxixTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASAxaxTxt
		'
		Me.LASAxaxTxt.AcceptsReturn = True
		Me.LASAxaxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASAxaxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASAxaxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASAxaxTxt.Location = New System.Drawing.Point(192, 36)
		Me.LASAxaxTxt.MaxLength = 0
		Me.LASAxaxTxt.Name = "LASAxaxTxt"
		Me.LASAxaxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASAxaxTxt.Size = New System.Drawing.Size(87, 21)
		Me.LASAxaxTxt.TabIndex = 1
		Me.LASAxaxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASAyixTxt
		'
		Me.LASAyixTxt.AcceptsReturn = True
		Me.LASAyixTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASAyixTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASAyixTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASAyixTxt.Location = New System.Drawing.Point(88, 68)
		Me.LASAyixTxt.MaxLength = 0
		Me.LASAyixTxt.Name = "LASAyixTxt"
		Me.LASAyixTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASAyixTxt.Size = New System.Drawing.Size(87, 21)
		Me.LASAyixTxt.TabIndex = 2
		Me.LASAyixTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASAyaxTxt
		'
		Me.LASAyaxTxt.AcceptsReturn = True
		Me.LASAyaxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASAyaxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASAyaxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASAyaxTxt.Location = New System.Drawing.Point(192, 68)
		Me.LASAyaxTxt.MaxLength = 0
		Me.LASAyaxTxt.Name = "LASAyaxTxt"
		Me.LASAyaxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASAyaxTxt.Size = New System.Drawing.Size(87, 21)
		Me.LASAyaxTxt.TabIndex = 3
		Me.LASAyaxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASAzixTxt
		'
		Me.LASAzixTxt.AcceptsReturn = True
		Me.LASAzixTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASAzixTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASAzixTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASAzixTxt.Location = New System.Drawing.Point(88, 100)
		Me.LASAzixTxt.MaxLength = 0
		Me.LASAzixTxt.Name = "LASAzixTxt"
		Me.LASAzixTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASAzixTxt.Size = New System.Drawing.Size(87, 21)
		Me.LASAzixTxt.TabIndex = 4
		Me.LASAzixTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASAzaxTxt
		'
		Me.LASAzaxTxt.AcceptsReturn = True
		Me.LASAzaxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASAzaxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASAzaxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASAzaxTxt.Location = New System.Drawing.Point(192, 100)
		Me.LASAzaxTxt.MaxLength = 0
		Me.LASAzaxTxt.Name = "LASAzaxTxt"
		Me.LASAzaxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASAzaxTxt.Size = New System.Drawing.Size(87, 21)
		Me.LASAzaxTxt.TabIndex = 5
		Me.LASAzaxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label11_32
		'
		Me._Label11_32.AutoSize = True
		Me._Label11_32.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_32, CType(32, Short))
		Me._Label11_32.Location = New System.Drawing.Point(220, 18)
		Me._Label11_32.Name = "_Label11_32"
		Me._Label11_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_32.Size = New System.Drawing.Size(31, 15)
		Me._Label11_32.TabIndex = 70
		Me._Label11_32.Text = "最大"
		'
		'_Label11_29
		'
		Me._Label11_29.AutoSize = True
		Me._Label11_29.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_29, CType(29, Short))
		Me._Label11_29.Location = New System.Drawing.Point(116, 18)
		Me._Label11_29.Name = "_Label11_29"
		Me._Label11_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_29.Size = New System.Drawing.Size(31, 15)
		Me._Label11_29.TabIndex = 69
		Me._Label11_29.Text = "最小"
		'
		'_Label11_1
		'
		Me._Label11_1.AutoSize = True
		Me._Label11_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_1, CType(1, Short))
		Me._Label11_1.Location = New System.Drawing.Point(70, 40)
		Me._Label11_1.Name = "_Label11_1"
		Me._Label11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_1.Size = New System.Drawing.Size(15, 15)
		Me._Label11_1.TabIndex = 68
		Me._Label11_1.Text = "Ｘ"
		'
		'_Label11_2
		'
		Me._Label11_2.AutoSize = True
		Me._Label11_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_2, CType(2, Short))
		Me._Label11_2.Location = New System.Drawing.Point(70, 72)
		Me._Label11_2.Name = "_Label11_2"
		Me._Label11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_2.Size = New System.Drawing.Size(15, 15)
		Me._Label11_2.TabIndex = 67
		Me._Label11_2.Text = "Ｙ"
		'
		'_Label11_3
		'
		Me._Label11_3.AutoSize = True
		Me._Label11_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_3, CType(3, Short))
		Me._Label11_3.Location = New System.Drawing.Point(70, 102)
		Me._Label11_3.Name = "_Label11_3"
		Me._Label11_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_3.Size = New System.Drawing.Size(15, 15)
		Me._Label11_3.TabIndex = 66
		Me._Label11_3.Text = "Ｚ"
		'
		'LAStbtypxCmb
		'
		Me.LAStbtypxCmb.BackColor = System.Drawing.SystemColors.Window
		Me.LAStbtypxCmb.Cursor = System.Windows.Forms.Cursors.Default
		Me.LAStbtypxCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.LAStbtypxCmb.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LAStbtypxCmb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LAStbtypxCmb.Location = New System.Drawing.Point(480, 288)
		Me.LAStbtypxCmb.Name = "LAStbtypxCmb"
		Me.LAStbtypxCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LAStbtypxCmb.Size = New System.Drawing.Size(97, 20)
		Me.LAStbtypxCmb.TabIndex = 37
		'
		'_Frame17_8
		'
		Me._Frame17_8.BackColor = System.Drawing.SystemColors.Control
		Me._Frame17_8.Controls.Add(Me._LASSbpxOpt_0)
		Me._Frame17_8.Controls.Add(Me._LASSbpxOpt_1)
		Me._Frame17_8.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame17_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame17.SetIndex(Me._Frame17_8, CType(8, Short))
		Me._Frame17_8.Location = New System.Drawing.Point(7, 427)
		Me._Frame17_8.Name = "_Frame17_8"
		Me._Frame17_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame17_8.Size = New System.Drawing.Size(209, 45)
		Me._Frame17_8.TabIndex = 56
		Me._Frame17_8.TabStop = False
		Me._Frame17_8.Text = "サブプロ出力"
		'
		'_LASSbpxOpt_0
		'
		Me._LASSbpxOpt_0.BackColor = System.Drawing.SystemColors.Control
		Me._LASSbpxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASSbpxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASSbpxOpt.SetIndex(Me._LASSbpxOpt_0, CType(0, Short))
		Me._LASSbpxOpt_0.Location = New System.Drawing.Point(84, 16)
		Me._LASSbpxOpt_0.Name = "_LASSbpxOpt_0"
		Me._LASSbpxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASSbpxOpt_0.Size = New System.Drawing.Size(45, 17)
		Me._LASSbpxOpt_0.TabIndex = 18
		Me._LASSbpxOpt_0.TabStop = True
		Me._LASSbpxOpt_0.Text = "無"
		Me._LASSbpxOpt_0.UseVisualStyleBackColor = False
		'
		'_LASSbpxOpt_1
		'
		Me._LASSbpxOpt_1.BackColor = System.Drawing.SystemColors.Control
		Me._LASSbpxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASSbpxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASSbpxOpt.SetIndex(Me._LASSbpxOpt_1, CType(1, Short))
		Me._LASSbpxOpt_1.Location = New System.Drawing.Point(16, 16)
		Me._LASSbpxOpt_1.Name = "_LASSbpxOpt_1"
		Me._LASSbpxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASSbpxOpt_1.Size = New System.Drawing.Size(45, 17)
		Me._LASSbpxOpt_1.TabIndex = 17
		Me._LASSbpxOpt_1.TabStop = True
		Me._LASSbpxOpt_1.Text = "有"
		Me._LASSbpxOpt_1.UseVisualStyleBackColor = False
		'
		'_Frame18_1
		'
		Me._Frame18_1.BackColor = System.Drawing.SystemColors.Control
		Me._Frame18_1.Controls.Add(Me.LASPh1xxTxt)
		Me._Frame18_1.Controls.Add(Me.LASPh1yxTxt)
		Me._Frame18_1.Controls.Add(Me.LASPh2xxTxt)
		Me._Frame18_1.Controls.Add(Me.LASPh2yxTxt)
		Me._Frame18_1.Controls.Add(Me._Label11_28)
		Me._Frame18_1.Controls.Add(Me._Label11_27)
		Me._Frame18_1.Controls.Add(Me._Label11_26)
		Me._Frame18_1.Controls.Add(Me._Label11_25)
		Me._Frame18_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame18.SetIndex(Me._Frame18_1, CType(1, Short))
		Me._Frame18_1.Location = New System.Drawing.Point(350, 92)
		Me._Frame18_1.Name = "_Frame18_1"
		Me._Frame18_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame18_1.Size = New System.Drawing.Size(301, 89)
		Me._Frame18_1.TabIndex = 51
		Me._Frame18_1.TabStop = False
		Me._Frame18_1.Text = "ピッチ"
		'
		'LASPh1xxTxt
		'
		Me.LASPh1xxTxt.AcceptsReturn = True
		Me.LASPh1xxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASPh1xxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASPh1xxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LASPh1xxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASPh1xxTxt.Location = New System.Drawing.Point(80, 28)
		Me.LASPh1xxTxt.MaxLength = 0
		Me.LASPh1xxTxt.Name = "LASPh1xxTxt"
		Me.LASPh1xxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASPh1xxTxt.Size = New System.Drawing.Size(77, 19)
		Me.LASPh1xxTxt.TabIndex = 29
		Me.LASPh1xxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASPh1yxTxt
		'
		Me.LASPh1yxTxt.AcceptsReturn = True
		Me.LASPh1yxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASPh1yxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASPh1yxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LASPh1yxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASPh1yxTxt.Location = New System.Drawing.Point(200, 28)
		Me.LASPh1yxTxt.MaxLength = 0
		Me.LASPh1yxTxt.Name = "LASPh1yxTxt"
		Me.LASPh1yxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASPh1yxTxt.Size = New System.Drawing.Size(77, 19)
		Me.LASPh1yxTxt.TabIndex = 30
		Me.LASPh1yxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASPh2xxTxt
		'
		Me.LASPh2xxTxt.AcceptsReturn = True
		Me.LASPh2xxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASPh2xxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASPh2xxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LASPh2xxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASPh2xxTxt.Location = New System.Drawing.Point(80, 59)
		Me.LASPh2xxTxt.MaxLength = 0
		Me.LASPh2xxTxt.Name = "LASPh2xxTxt"
		Me.LASPh2xxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASPh2xxTxt.Size = New System.Drawing.Size(77, 19)
		Me.LASPh2xxTxt.TabIndex = 31
		Me.LASPh2xxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASPh2yxTxt
		'
		Me.LASPh2yxTxt.AcceptsReturn = True
		Me.LASPh2yxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASPh2yxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASPh2yxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LASPh2yxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASPh2yxTxt.Location = New System.Drawing.Point(200, 59)
		Me.LASPh2yxTxt.MaxLength = 0
		Me.LASPh2yxTxt.Name = "LASPh2yxTxt"
		Me.LASPh2yxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASPh2yxTxt.Size = New System.Drawing.Size(77, 19)
		Me.LASPh2yxTxt.TabIndex = 32
		Me.LASPh2yxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label11_28
		'
		Me._Label11_28.AutoSize = True
		Me._Label11_28.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_28.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_28, CType(28, Short))
		Me._Label11_28.Location = New System.Drawing.Point(63, 30)
		Me._Label11_28.Name = "_Label11_28"
		Me._Label11_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_28.Size = New System.Drawing.Size(17, 12)
		Me._Label11_28.TabIndex = 55
		Me._Label11_28.Text = "１"
		'
		'_Label11_27
		'
		Me._Label11_27.AutoSize = True
		Me._Label11_27.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_27.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_27, CType(27, Short))
		Me._Label11_27.Location = New System.Drawing.Point(112, 14)
		Me._Label11_27.Name = "_Label11_27"
		Me._Label11_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_27.Size = New System.Drawing.Size(17, 12)
		Me._Label11_27.TabIndex = 54
		Me._Label11_27.Text = "Ｘ"
		'
		'_Label11_26
		'
		Me._Label11_26.AutoSize = True
		Me._Label11_26.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_26.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_26, CType(26, Short))
		Me._Label11_26.Location = New System.Drawing.Point(231, 14)
		Me._Label11_26.Name = "_Label11_26"
		Me._Label11_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_26.Size = New System.Drawing.Size(17, 12)
		Me._Label11_26.TabIndex = 53
		Me._Label11_26.Text = "Ｙ"
		'
		'_Label11_25
		'
		Me._Label11_25.AutoSize = True
		Me._Label11_25.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_25.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_25, CType(25, Short))
		Me._Label11_25.Location = New System.Drawing.Point(63, 62)
		Me._Label11_25.Name = "_Label11_25"
		Me._Label11_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_25.Size = New System.Drawing.Size(17, 12)
		Me._Label11_25.TabIndex = 52
		Me._Label11_25.Text = "２"
		'
		'_Frame18_0
		'
		Me._Frame18_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame18_0.Controls.Add(Me.LASXpbp2yxTxt)
		Me._Frame18_0.Controls.Add(Me.LASXpbp2xxTxt)
		Me._Frame18_0.Controls.Add(Me.LASXpbp1yxTxt)
		Me._Frame18_0.Controls.Add(Me.LASXpbp1xxTxt)
		Me._Frame18_0.Controls.Add(Me._Label11_20)
		Me._Frame18_0.Controls.Add(Me._Label11_19)
		Me._Frame18_0.Controls.Add(Me._Label11_18)
		Me._Frame18_0.Controls.Add(Me._Label11_17)
		Me._Frame18_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame18.SetIndex(Me._Frame18_0, CType(0, Short))
		Me._Frame18_0.Location = New System.Drawing.Point(350, 0)
		Me._Frame18_0.Name = "_Frame18_0"
		Me._Frame18_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame18_0.Size = New System.Drawing.Size(301, 89)
		Me._Frame18_0.TabIndex = 46
		Me._Frame18_0.TabStop = False
		Me._Frame18_0.Text = "針山基準位置"
		'
		'LASXpbp2yxTxt
		'
		Me.LASXpbp2yxTxt.AcceptsReturn = True
		Me.LASXpbp2yxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASXpbp2yxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASXpbp2yxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LASXpbp2yxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASXpbp2yxTxt.Location = New System.Drawing.Point(200, 59)
		Me.LASXpbp2yxTxt.MaxLength = 0
		Me.LASXpbp2yxTxt.Name = "LASXpbp2yxTxt"
		Me.LASXpbp2yxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASXpbp2yxTxt.Size = New System.Drawing.Size(77, 19)
		Me.LASXpbp2yxTxt.TabIndex = 28
		Me.LASXpbp2yxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASXpbp2xxTxt
		'
		Me.LASXpbp2xxTxt.AcceptsReturn = True
		Me.LASXpbp2xxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASXpbp2xxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASXpbp2xxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LASXpbp2xxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASXpbp2xxTxt.Location = New System.Drawing.Point(80, 59)
		Me.LASXpbp2xxTxt.MaxLength = 0
		Me.LASXpbp2xxTxt.Name = "LASXpbp2xxTxt"
		Me.LASXpbp2xxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASXpbp2xxTxt.Size = New System.Drawing.Size(77, 19)
		Me.LASXpbp2xxTxt.TabIndex = 27
		Me.LASXpbp2xxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASXpbp1yxTxt
		'
		Me.LASXpbp1yxTxt.AcceptsReturn = True
		Me.LASXpbp1yxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASXpbp1yxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASXpbp1yxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LASXpbp1yxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASXpbp1yxTxt.Location = New System.Drawing.Point(200, 28)
		Me.LASXpbp1yxTxt.MaxLength = 0
		Me.LASXpbp1yxTxt.Name = "LASXpbp1yxTxt"
		Me.LASXpbp1yxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASXpbp1yxTxt.Size = New System.Drawing.Size(77, 19)
		Me.LASXpbp1yxTxt.TabIndex = 26
		Me.LASXpbp1yxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASXpbp1xxTxt
		'
		Me.LASXpbp1xxTxt.AcceptsReturn = True
		Me.LASXpbp1xxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASXpbp1xxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASXpbp1xxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LASXpbp1xxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASXpbp1xxTxt.Location = New System.Drawing.Point(80, 28)
		Me.LASXpbp1xxTxt.MaxLength = 0
		Me.LASXpbp1xxTxt.Name = "LASXpbp1xxTxt"
		Me.LASXpbp1xxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASXpbp1xxTxt.Size = New System.Drawing.Size(77, 19)
		Me.LASXpbp1xxTxt.TabIndex = 25
		Me.LASXpbp1xxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label11_20
		'
		Me._Label11_20.AutoSize = True
		Me._Label11_20.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_20.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_20, CType(20, Short))
		Me._Label11_20.Location = New System.Drawing.Point(63, 62)
		Me._Label11_20.Name = "_Label11_20"
		Me._Label11_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_20.Size = New System.Drawing.Size(17, 12)
		Me._Label11_20.TabIndex = 50
		Me._Label11_20.Text = "２"
		'
		'_Label11_19
		'
		Me._Label11_19.AutoSize = True
		Me._Label11_19.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_19.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_19, CType(19, Short))
		Me._Label11_19.Location = New System.Drawing.Point(231, 14)
		Me._Label11_19.Name = "_Label11_19"
		Me._Label11_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_19.Size = New System.Drawing.Size(17, 12)
		Me._Label11_19.TabIndex = 49
		Me._Label11_19.Text = "Ｙ"
		'
		'_Label11_18
		'
		Me._Label11_18.AutoSize = True
		Me._Label11_18.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_18.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_18, CType(18, Short))
		Me._Label11_18.Location = New System.Drawing.Point(112, 14)
		Me._Label11_18.Name = "_Label11_18"
		Me._Label11_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_18.Size = New System.Drawing.Size(17, 12)
		Me._Label11_18.TabIndex = 48
		Me._Label11_18.Text = "Ｘ"
		'
		'_Label11_17
		'
		Me._Label11_17.AutoSize = True
		Me._Label11_17.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_17.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_17, CType(17, Short))
		Me._Label11_17.Location = New System.Drawing.Point(63, 30)
		Me._Label11_17.Name = "_Label11_17"
		Me._Label11_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_17.Size = New System.Drawing.Size(17, 12)
		Me._Label11_17.TabIndex = 47
		Me._Label11_17.Text = "１"
		'
		'_Frame17_7
		'
		Me._Frame17_7.BackColor = System.Drawing.SystemColors.Control
		Me._Frame17_7.Controls.Add(Me._LASAgsxOpt_0)
		Me._Frame17_7.Controls.Add(Me._LASAgsxOpt_1)
		Me._Frame17_7.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame17_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame17.SetIndex(Me._Frame17_7, CType(7, Short))
		Me._Frame17_7.Location = New System.Drawing.Point(170, 378)
		Me._Frame17_7.Name = "_Frame17_7"
		Me._Frame17_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame17_7.Size = New System.Drawing.Size(208, 45)
		Me._Frame17_7.TabIndex = 45
		Me._Frame17_7.TabStop = False
		Me._Frame17_7.Text = "ｱｼｽﾄｶﾞｽＮＣ制御"
		'
		'_LASAgsxOpt_0
		'
		Me._LASAgsxOpt_0.BackColor = System.Drawing.SystemColors.Control
		Me._LASAgsxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASAgsxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASAgsxOpt.SetIndex(Me._LASAgsxOpt_0, CType(0, Short))
		Me._LASAgsxOpt_0.Location = New System.Drawing.Point(114, 16)
		Me._LASAgsxOpt_0.Name = "_LASAgsxOpt_0"
		Me._LASAgsxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASAgsxOpt_0.Size = New System.Drawing.Size(45, 17)
		Me._LASAgsxOpt_0.TabIndex = 24
		Me._LASAgsxOpt_0.TabStop = True
		Me._LASAgsxOpt_0.Text = "無"
		Me._LASAgsxOpt_0.UseVisualStyleBackColor = False
		'
		'_LASAgsxOpt_1
		'
		Me._LASAgsxOpt_1.BackColor = System.Drawing.SystemColors.Control
		Me._LASAgsxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASAgsxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASAgsxOpt.SetIndex(Me._LASAgsxOpt_1, CType(1, Short))
		Me._LASAgsxOpt_1.Location = New System.Drawing.Point(62, 16)
		Me._LASAgsxOpt_1.Name = "_LASAgsxOpt_1"
		Me._LASAgsxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASAgsxOpt_1.Size = New System.Drawing.Size(45, 17)
		Me._LASAgsxOpt_1.TabIndex = 23
		Me._LASAgsxOpt_1.TabStop = True
		Me._LASAgsxOpt_1.Text = "有"
		Me._LASAgsxOpt_1.UseVisualStyleBackColor = False
		'
		'_Frame17_6
		'
		Me._Frame17_6.BackColor = System.Drawing.SystemColors.Control
		Me._Frame17_6.Controls.Add(Me._LASNcfxOpt_0)
		Me._Frame17_6.Controls.Add(Me._LASNcfxOpt_1)
		Me._Frame17_6.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame17_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame17.SetIndex(Me._Frame17_6, CType(6, Short))
		Me._Frame17_6.Location = New System.Drawing.Point(170, 329)
		Me._Frame17_6.Name = "_Frame17_6"
		Me._Frame17_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame17_6.Size = New System.Drawing.Size(163, 45)
		Me._Frame17_6.TabIndex = 44
		Me._Frame17_6.TabStop = False
		Me._Frame17_6.Text = " "
		'
		'_LASNcfxOpt_0
		'
		Me._LASNcfxOpt_0.BackColor = System.Drawing.SystemColors.Control
		Me._LASNcfxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASNcfxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASNcfxOpt.SetIndex(Me._LASNcfxOpt_0, CType(0, Short))
		Me._LASNcfxOpt_0.Location = New System.Drawing.Point(114, 16)
		Me._LASNcfxOpt_0.Name = "_LASNcfxOpt_0"
		Me._LASNcfxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASNcfxOpt_0.Size = New System.Drawing.Size(45, 17)
		Me._LASNcfxOpt_0.TabIndex = 22
		Me._LASNcfxOpt_0.TabStop = True
		Me._LASNcfxOpt_0.Text = "無"
		Me._LASNcfxOpt_0.UseVisualStyleBackColor = False
		'
		'_LASNcfxOpt_1
		'
		Me._LASNcfxOpt_1.BackColor = System.Drawing.SystemColors.Control
		Me._LASNcfxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASNcfxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASNcfxOpt.SetIndex(Me._LASNcfxOpt_1, CType(1, Short))
		Me._LASNcfxOpt_1.Location = New System.Drawing.Point(61, 18)
		Me._LASNcfxOpt_1.Name = "_LASNcfxOpt_1"
		Me._LASNcfxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASNcfxOpt_1.Size = New System.Drawing.Size(45, 17)
		Me._LASNcfxOpt_1.TabIndex = 21
		Me._LASNcfxOpt_1.TabStop = True
		Me._LASNcfxOpt_1.Text = "有"
		Me._LASNcfxOpt_1.UseVisualStyleBackColor = False
		'
		'LASWhyxTxt
		'
		Me.LASWhyxTxt.AcceptsReturn = True
		Me.LASWhyxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASWhyxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASWhyxTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LASWhyxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASWhyxTxt.Location = New System.Drawing.Point(247, 252)
		Me.LASWhyxTxt.MaxLength = 0
		Me.LASWhyxTxt.Name = "LASWhyxTxt"
		Me.LASWhyxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASWhyxTxt.Size = New System.Drawing.Size(78, 21)
		Me.LASWhyxTxt.TabIndex = 10
		Me.LASWhyxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASIduxTxt
		'
		Me.LASIduxTxt.AcceptsReturn = True
		Me.LASIduxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASIduxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASIduxTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LASIduxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASIduxTxt.Location = New System.Drawing.Point(247, 164)
		Me.LASIduxTxt.MaxLength = 0
		Me.LASIduxTxt.Name = "LASIduxTxt"
		Me.LASIduxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASIduxTxt.Size = New System.Drawing.Size(78, 21)
		Me.LASIduxTxt.TabIndex = 7
		Me.LASIduxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASHedxTxt
		'
		Me.LASHedxTxt.AcceptsReturn = True
		Me.LASHedxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASHedxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASHedxTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LASHedxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASHedxTxt.Location = New System.Drawing.Point(247, 192)
		Me.LASHedxTxt.MaxLength = 0
		Me.LASHedxTxt.Name = "LASHedxTxt"
		Me.LASHedxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASHedxTxt.Size = New System.Drawing.Size(78, 21)
		Me.LASHedxTxt.TabIndex = 8
		Me.LASHedxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LASZatxCmb
		'
		Me.LASZatxCmb.BackColor = System.Drawing.SystemColors.Window
		Me.LASZatxCmb.Cursor = System.Windows.Forms.Cursors.Default
		Me.LASZatxCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.LASZatxCmb.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LASZatxCmb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASZatxCmb.Location = New System.Drawing.Point(480, 316)
		Me.LASZatxCmb.Name = "LASZatxCmb"
		Me.LASZatxCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASZatxCmb.Size = New System.Drawing.Size(97, 20)
		Me.LASZatxCmb.TabIndex = 38
		'
		'LASVrpxTxt
		'
		Me.LASVrpxTxt.AcceptsReturn = True
		Me.LASVrpxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASVrpxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASVrpxTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LASVrpxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASVrpxTxt.Location = New System.Drawing.Point(247, 136)
		Me.LASVrpxTxt.MaxLength = 0
		Me.LASVrpxTxt.Name = "LASVrpxTxt"
		Me.LASVrpxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASVrpxTxt.Size = New System.Drawing.Size(78, 21)
		Me.LASVrpxTxt.TabIndex = 6
		Me.LASVrpxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.LASVrpxTxt.Visible = False
		'
		'LASMcsxTxt
		'
		Me.LASMcsxTxt.AcceptsReturn = True
		Me.LASMcsxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.LASMcsxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LASMcsxTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LASMcsxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LASMcsxTxt.Location = New System.Drawing.Point(247, 220)
		Me.LASMcsxTxt.MaxLength = 0
		Me.LASMcsxTxt.Name = "LASMcsxTxt"
		Me.LASMcsxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LASMcsxTxt.Size = New System.Drawing.Size(78, 21)
		Me.LASMcsxTxt.TabIndex = 9
		Me.LASMcsxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Frame17_3
		'
		Me._Frame17_3.BackColor = System.Drawing.SystemColors.Control
		Me._Frame17_3.Controls.Add(Me._LASZacxOpt_0)
		Me._Frame17_3.Controls.Add(Me._LASZacxOpt_1)
		Me._Frame17_3.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame17_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame17.SetIndex(Me._Frame17_3, CType(3, Short))
		Me._Frame17_3.Location = New System.Drawing.Point(7, 378)
		Me._Frame17_3.Name = "_Frame17_3"
		Me._Frame17_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame17_3.Size = New System.Drawing.Size(157, 45)
		Me._Frame17_3.TabIndex = 43
		Me._Frame17_3.TabStop = False
		Me._Frame17_3.Text = "Ｚ軸倣い"
		'
		'_LASZacxOpt_0
		'
		Me._LASZacxOpt_0.BackColor = System.Drawing.SystemColors.Control
		Me._LASZacxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASZacxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASZacxOpt.SetIndex(Me._LASZacxOpt_0, CType(0, Short))
		Me._LASZacxOpt_0.Location = New System.Drawing.Point(84, 20)
		Me._LASZacxOpt_0.Name = "_LASZacxOpt_0"
		Me._LASZacxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASZacxOpt_0.Size = New System.Drawing.Size(45, 17)
		Me._LASZacxOpt_0.TabIndex = 16
		Me._LASZacxOpt_0.TabStop = True
		Me._LASZacxOpt_0.Text = "無"
		Me._LASZacxOpt_0.UseVisualStyleBackColor = False
		'
		'_LASZacxOpt_1
		'
		Me._LASZacxOpt_1.BackColor = System.Drawing.SystemColors.Control
		Me._LASZacxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASZacxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASZacxOpt.SetIndex(Me._LASZacxOpt_1, CType(1, Short))
		Me._LASZacxOpt_1.Location = New System.Drawing.Point(16, 20)
		Me._LASZacxOpt_1.Name = "_LASZacxOpt_1"
		Me._LASZacxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASZacxOpt_1.Size = New System.Drawing.Size(45, 17)
		Me._LASZacxOpt_1.TabIndex = 15
		Me._LASZacxOpt_1.TabStop = True
		Me._LASZacxOpt_1.Text = "有"
		Me._LASZacxOpt_1.UseVisualStyleBackColor = False
		'
		'_Frame17_2
		'
		Me._Frame17_2.BackColor = System.Drawing.SystemColors.Control
		Me._Frame17_2.Controls.Add(Me._LASAlcxOpt_0)
		Me._Frame17_2.Controls.Add(Me._LASAlcxOpt_1)
		Me._Frame17_2.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame17_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame17.SetIndex(Me._Frame17_2, CType(2, Short))
		Me._Frame17_2.Location = New System.Drawing.Point(7, 329)
		Me._Frame17_2.Name = "_Frame17_2"
		Me._Frame17_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame17_2.Size = New System.Drawing.Size(157, 45)
		Me._Frame17_2.TabIndex = 42
		Me._Frame17_2.TabStop = False
		Me._Frame17_2.Text = "アルミカット"
		'
		'_LASAlcxOpt_0
		'
		Me._LASAlcxOpt_0.BackColor = System.Drawing.SystemColors.Control
		Me._LASAlcxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASAlcxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASAlcxOpt.SetIndex(Me._LASAlcxOpt_0, CType(0, Short))
		Me._LASAlcxOpt_0.Location = New System.Drawing.Point(84, 20)
		Me._LASAlcxOpt_0.Name = "_LASAlcxOpt_0"
		Me._LASAlcxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASAlcxOpt_0.Size = New System.Drawing.Size(45, 17)
		Me._LASAlcxOpt_0.TabIndex = 14
		Me._LASAlcxOpt_0.TabStop = True
		Me._LASAlcxOpt_0.Text = "無"
		Me._LASAlcxOpt_0.UseVisualStyleBackColor = False
		'
		'_LASAlcxOpt_1
		'
		Me._LASAlcxOpt_1.BackColor = System.Drawing.SystemColors.Control
		Me._LASAlcxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASAlcxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASAlcxOpt.SetIndex(Me._LASAlcxOpt_1, CType(1, Short))
		Me._LASAlcxOpt_1.Location = New System.Drawing.Point(16, 20)
		Me._LASAlcxOpt_1.Name = "_LASAlcxOpt_1"
		Me._LASAlcxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASAlcxOpt_1.Size = New System.Drawing.Size(45, 17)
		Me._LASAlcxOpt_1.TabIndex = 13
		Me._LASAlcxOpt_1.TabStop = True
		Me._LASAlcxOpt_1.Text = "有"
		Me._LASAlcxOpt_1.UseVisualStyleBackColor = False
		'
		'_Frame17_1
		'
		Me._Frame17_1.BackColor = System.Drawing.SystemColors.Control
		Me._Frame17_1.Controls.Add(Me._LASClcxOpt_0)
		Me._Frame17_1.Controls.Add(Me._LASClcxOpt_1)
		Me._Frame17_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame17_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame17.SetIndex(Me._Frame17_1, CType(1, Short))
		Me._Frame17_1.Location = New System.Drawing.Point(170, 280)
		Me._Frame17_1.Name = "_Frame17_1"
		Me._Frame17_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame17_1.Size = New System.Drawing.Size(163, 45)
		Me._Frame17_1.TabIndex = 41
		Me._Frame17_1.TabStop = False
		Me._Frame17_1.Text = " "
		'
		'_LASClcxOpt_0
		'
		Me._LASClcxOpt_0.BackColor = System.Drawing.SystemColors.Control
		Me._LASClcxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASClcxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASClcxOpt.SetIndex(Me._LASClcxOpt_0, CType(0, Short))
		Me._LASClcxOpt_0.Location = New System.Drawing.Point(114, 16)
		Me._LASClcxOpt_0.Name = "_LASClcxOpt_0"
		Me._LASClcxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASClcxOpt_0.Size = New System.Drawing.Size(45, 17)
		Me._LASClcxOpt_0.TabIndex = 20
		Me._LASClcxOpt_0.TabStop = True
		Me._LASClcxOpt_0.Text = "無"
		Me._LASClcxOpt_0.UseVisualStyleBackColor = False
		'
		'_LASClcxOpt_1
		'
		Me._LASClcxOpt_1.BackColor = System.Drawing.SystemColors.Control
		Me._LASClcxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASClcxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASClcxOpt.SetIndex(Me._LASClcxOpt_1, CType(1, Short))
		Me._LASClcxOpt_1.Location = New System.Drawing.Point(61, 18)
		Me._LASClcxOpt_1.Name = "_LASClcxOpt_1"
		Me._LASClcxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASClcxOpt_1.Size = New System.Drawing.Size(45, 17)
		Me._LASClcxOpt_1.TabIndex = 19
		Me._LASClcxOpt_1.TabStop = True
		Me._LASClcxOpt_1.Text = "有"
		Me._LASClcxOpt_1.UseVisualStyleBackColor = False
		'
		'_Frame17_0
		'
		Me._Frame17_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame17_0.Controls.Add(Me._LASWnoxOpt_0)
		Me._Frame17_0.Controls.Add(Me._LASWnoxOpt_1)
		Me._Frame17_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame17_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame17.SetIndex(Me._Frame17_0, CType(0, Short))
		Me._Frame17_0.Location = New System.Drawing.Point(7, 280)
		Me._Frame17_0.Name = "_Frame17_0"
		Me._Frame17_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame17_0.Size = New System.Drawing.Size(157, 45)
		Me._Frame17_0.TabIndex = 40
		Me._Frame17_0.TabStop = False
		Me._Frame17_0.Text = "水ノズル"
		'
		'_LASWnoxOpt_0
		'
		Me._LASWnoxOpt_0.BackColor = System.Drawing.SystemColors.Control
		Me._LASWnoxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASWnoxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASWnoxOpt.SetIndex(Me._LASWnoxOpt_0, CType(0, Short))
		Me._LASWnoxOpt_0.Location = New System.Drawing.Point(84, 16)
		Me._LASWnoxOpt_0.Name = "_LASWnoxOpt_0"
		Me._LASWnoxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASWnoxOpt_0.Size = New System.Drawing.Size(45, 17)
		Me._LASWnoxOpt_0.TabIndex = 12
		Me._LASWnoxOpt_0.TabStop = True
		Me._LASWnoxOpt_0.Text = "無"
		Me._LASWnoxOpt_0.UseVisualStyleBackColor = False
		'
		'_LASWnoxOpt_1
		'
		Me._LASWnoxOpt_1.BackColor = System.Drawing.SystemColors.Control
		Me._LASWnoxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LASWnoxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LASWnoxOpt.SetIndex(Me._LASWnoxOpt_1, CType(1, Short))
		Me._LASWnoxOpt_1.Location = New System.Drawing.Point(16, 16)
		Me._LASWnoxOpt_1.Name = "_LASWnoxOpt_1"
		Me._LASWnoxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LASWnoxOpt_1.Size = New System.Drawing.Size(45, 17)
		Me._LASWnoxOpt_1.TabIndex = 11
		Me._LASWnoxOpt_1.TabStop = True
		Me._LASWnoxOpt_1.Text = "有"
		Me._LASWnoxOpt_1.UseVisualStyleBackColor = False
		'
		'_Label11_0
		'
		Me._Label11_0.AutoSize = True
		Me._Label11_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_0, CType(0, Short))
		Me._Label11_0.Location = New System.Drawing.Point(352, 292)
		Me._Label11_0.Name = "_Label11_0"
		Me._Label11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_0.Size = New System.Drawing.Size(89, 12)
		Me._Label11_0.TabIndex = 64
		Me._Label11_0.Text = "テーブルタイプ"
		'
		'_Label11_16
		'
		Me._Label11_16.AutoSize = True
		Me._Label11_16.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_16, CType(16, Short))
		Me._Label11_16.Location = New System.Drawing.Point(8, 256)
		Me._Label11_16.Name = "_Label11_16"
		Me._Label11_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_16.Size = New System.Drawing.Size(131, 15)
		Me._Label11_16.TabIndex = 62
		Me._Label11_16.Text = "ワークホルダＹ軸固定位置"
		'
		'_Label11_15
		'
		Me._Label11_15.AutoSize = True
		Me._Label11_15.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_15, CType(15, Short))
		Me._Label11_15.Location = New System.Drawing.Point(8, 172)
		Me._Label11_15.Name = "_Label11_15"
		Me._Label11_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_15.Size = New System.Drawing.Size(79, 15)
		Me._Label11_15.TabIndex = 61
		Me._Label11_15.Text = "最小補正単位"
		'
		'_Label11_14
		'
		Me._Label11_14.AutoSize = True
		Me._Label11_14.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_14, CType(14, Short))
		Me._Label11_14.Location = New System.Drawing.Point(8, 200)
		Me._Label11_14.Name = "_Label11_14"
		Me._Label11_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_14.Size = New System.Drawing.Size(74, 15)
		Me._Label11_14.TabIndex = 60
		Me._Label11_14.Text = "レーザヘッド径"
		'
		'_Label11_13
		'
		Me._Label11_13.AutoSize = True
		Me._Label11_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_13.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label11_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_13, CType(13, Short))
		Me._Label11_13.Location = New System.Drawing.Point(352, 322)
		Me._Label11_13.Name = "_Label11_13"
		Me._Label11_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_13.Size = New System.Drawing.Size(65, 12)
		Me._Label11_13.TabIndex = 59
		Me._Label11_13.Text = "Ｚ軸タイプ"
		'
		'_Label11_12
		'
		Me._Label11_12.AutoSize = True
		Me._Label11_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_12, CType(12, Short))
		Me._Label11_12.Location = New System.Drawing.Point(8, 142)
		Me._Label11_12.Name = "_Label11_12"
		Me._Label11_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_12.Size = New System.Drawing.Size(60, 15)
		Me._Label11_12.TabIndex = 58
		Me._Label11_12.Text = "定寸リポ量"
		Me._Label11_12.Visible = False
		'
		'_Label11_11
		'
		Me._Label11_11.AutoSize = True
		Me._Label11_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_11, CType(11, Short))
		Me._Label11_11.Location = New System.Drawing.Point(8, 228)
		Me._Label11_11.Name = "_Label11_11"
		Me._Label11_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_11.Size = New System.Drawing.Size(10, 15)
		Me._Label11_11.TabIndex = 57
		Me._Label11_11.Text = " "
		'
		'NonDataLbl
		'
		Me.NonDataLbl.BackColor = System.Drawing.SystemColors.Control
		Me.NonDataLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.NonDataLbl.Font = New System.Drawing.Font("MS Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.NonDataLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NonDataLbl.Location = New System.Drawing.Point(224, 208)
		Me.NonDataLbl.Name = "NonDataLbl"
		Me.NonDataLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NonDataLbl.Size = New System.Drawing.Size(334, 33)
		Me.NonDataLbl.TabIndex = 63
		Me.NonDataLbl.Text = "データがありません"
		'
		'LashdForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(681, 534)
		Me.Controls.Add(Me.BasePicLaser)
		Me.Controls.Add(Me.NonDataLbl)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(59, 38)
		Me.Name = "LashdForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		Me.BasePicLaser.ResumeLayout(False)
		Me.BasePicLaser.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me._Frame17_8.ResumeLayout(False)
		Me._Frame18_1.ResumeLayout(False)
		Me._Frame18_1.PerformLayout()
		Me._Frame18_0.ResumeLayout(False)
		Me._Frame18_0.PerformLayout()
		Me._Frame17_7.ResumeLayout(False)
		Me._Frame17_6.ResumeLayout(False)
		Me._Frame17_3.ResumeLayout(False)
		Me._Frame17_2.ResumeLayout(False)
		Me._Frame17_1.ResumeLayout(False)
		Me._Frame17_0.ResumeLayout(False)
		CType(Me.Frame17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Frame18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LASAgsxOpt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LASAlcxOpt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LASClcxOpt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LASNcfxOpt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LASSbpxOpt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LASWnoxOpt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LASZacxOpt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
