Partial Friend Class TapinForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.BasePicTapin = New System.Windows.Forms.Panel
		Me._TAPDzxxTxt_7 = New Module1.TextBoxEx
		Me._TAPDzxxTxt_6 = New Module1.TextBoxEx
		Me._TAPDzxxTxt_5 = New Module1.TextBoxEx
		Me._TAPDzxxTxt_4 = New Module1.TextBoxEx
		Me._TAPDzxxTxt_3 = New Module1.TextBoxEx
		Me._TAPDzxxTxt_2 = New Module1.TextBoxEx
		Me._TAPDzxxTxt_1 = New Module1.TextBoxEx
		Me._TAPDzxxTxt_0 = New Module1.TextBoxEx
		Me._TAPDzrxTxt_7 = New Module1.TextBoxEx
		Me._TAPDzrxTxt_6 = New Module1.TextBoxEx
		Me._TAPDzrxTxt_5 = New Module1.TextBoxEx
		Me._TAPDzrxTxt_4 = New Module1.TextBoxEx
		Me._TAPDzrxTxt_3 = New Module1.TextBoxEx
		Me._TAPDzrxTxt_2 = New Module1.TextBoxEx
		Me._TAPDzrxTxt_1 = New Module1.TextBoxEx
		Me._TAPDzrxTxt_0 = New Module1.TextBoxEx
		Me._TapinChk_7 = New Module1.CheckBoxEx
		Me._TapinChk_6 = New Module1.CheckBoxEx
		Me._TapinChk_5 = New Module1.CheckBoxEx
		Me._TapinChk_4 = New Module1.CheckBoxEx
		Me._TapinChk_3 = New Module1.CheckBoxEx
		Me._TapinChk_2 = New Module1.CheckBoxEx
		Me._TapinChk_1 = New Module1.CheckBoxEx
		Me._TapinChk_0 = New Module1.CheckBoxEx
		Me._TAPPsxxTxt_0 = New Module1.TextBoxEx
		Me._TAPPsyxTxt_0 = New Module1.TextBoxEx
		Me._TAPSizxTxt_0 = New Module1.TextBoxEx
		Me._TAPDzlxTxt_0 = New Module1.TextBoxEx
		Me._TAPDzyxTxt_0 = New Module1.TextBoxEx
		Me._TAPSmcxTxt_0 = New Module1.TextBoxEx
		Me._TAPEmcxTxt_0 = New Module1.TextBoxEx
		Me._TAPDzyxTxt_1 = New Module1.TextBoxEx
		Me._TAPDzlxTxt_1 = New Module1.TextBoxEx
		Me._TAPSizxTxt_1 = New Module1.TextBoxEx
		Me._TAPPsyxTxt_1 = New Module1.TextBoxEx
		Me._TAPPsxxTxt_1 = New Module1.TextBoxEx
		Me._TAPSmcxTxt_1 = New Module1.TextBoxEx
		Me._TAPEmcxTxt_1 = New Module1.TextBoxEx
		Me._TAPDzyxTxt_2 = New Module1.TextBoxEx
		Me._TAPDzlxTxt_2 = New Module1.TextBoxEx
		Me._TAPSizxTxt_2 = New Module1.TextBoxEx
		Me._TAPPsyxTxt_2 = New Module1.TextBoxEx
		Me._TAPPsxxTxt_2 = New Module1.TextBoxEx
		Me._TAPSmcxTxt_2 = New Module1.TextBoxEx
		Me._TAPEmcxTxt_2 = New Module1.TextBoxEx
		Me._TAPDzyxTxt_3 = New Module1.TextBoxEx
		Me._TAPDzlxTxt_3 = New Module1.TextBoxEx
		Me._TAPSizxTxt_3 = New Module1.TextBoxEx
		Me._TAPPsyxTxt_3 = New Module1.TextBoxEx
		Me._TAPPsxxTxt_3 = New Module1.TextBoxEx
		Me._TAPSmcxTxt_3 = New Module1.TextBoxEx
		Me._TAPEmcxTxt_3 = New Module1.TextBoxEx
		Me._TAPDzyxTxt_4 = New Module1.TextBoxEx
		Me._TAPDzlxTxt_4 = New Module1.TextBoxEx
		Me._TAPSizxTxt_4 = New Module1.TextBoxEx
		Me._TAPPsyxTxt_4 = New Module1.TextBoxEx
		Me._TAPPsxxTxt_4 = New Module1.TextBoxEx
		Me._TAPSmcxTxt_4 = New Module1.TextBoxEx
		Me._TAPEmcxTxt_4 = New Module1.TextBoxEx
		Me._TAPDzyxTxt_5 = New Module1.TextBoxEx
		Me._TAPDzlxTxt_5 = New Module1.TextBoxEx
		Me._TAPSizxTxt_5 = New Module1.TextBoxEx
		Me._TAPPsyxTxt_5 = New Module1.TextBoxEx
		Me._TAPPsxxTxt_5 = New Module1.TextBoxEx
		Me._TAPSmcxTxt_5 = New Module1.TextBoxEx
		Me._TAPEmcxTxt_5 = New Module1.TextBoxEx
		Me._TAPDzyxTxt_6 = New Module1.TextBoxEx
		Me._TAPDzlxTxt_6 = New Module1.TextBoxEx
		Me._TAPSizxTxt_6 = New Module1.TextBoxEx
		Me._TAPPsyxTxt_6 = New Module1.TextBoxEx
		Me._TAPPsxxTxt_6 = New Module1.TextBoxEx
		Me._TAPSmcxTxt_6 = New Module1.TextBoxEx
		Me._TAPEmcxTxt_6 = New Module1.TextBoxEx
		Me._TAPDzyxTxt_7 = New Module1.TextBoxEx
		Me._TAPDzlxTxt_7 = New Module1.TextBoxEx
		Me._TAPSizxTxt_7 = New Module1.TextBoxEx
		Me._TAPPsyxTxt_7 = New Module1.TextBoxEx
		Me._TAPPsxxTxt_7 = New Module1.TextBoxEx
		Me._TAPSmcxTxt_7 = New Module1.TextBoxEx
		Me._TAPEmcxTxt_7 = New Module1.TextBoxEx
		Me._Label75_1 = New System.Windows.Forms.Label
		Me._Label75_2 = New System.Windows.Forms.Label
		Me._Label75_3 = New System.Windows.Forms.Label
		Me._Label75_4 = New System.Windows.Forms.Label
		Me._Label75_5 = New System.Windows.Forms.Label
		Me._Label75_7 = New System.Windows.Forms.Label
		Me._Label75_9 = New System.Windows.Forms.Label
		Me._Label75_10 = New System.Windows.Forms.Label
		Me._Label75_11 = New System.Windows.Forms.Label
		Me._Label75_12 = New System.Windows.Forms.Label
		Me._Label75_6 = New System.Windows.Forms.Label
		Me._Label75_13 = New System.Windows.Forms.Label
		Me._Label75_14 = New System.Windows.Forms.Label
		Me._Label75_15 = New System.Windows.Forms.Label
		Me._Label75_16 = New System.Windows.Forms.Label
		Me._Label75_17 = New System.Windows.Forms.Label
		Me._Label75_18 = New System.Windows.Forms.Label
		Me._Label75_19 = New System.Windows.Forms.Label
		Me._Label75_0 = New System.Windows.Forms.Label
		Me.NonDataLbl = New System.Windows.Forms.Label
		Me.Label75 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.TAPDzlxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.TAPDzrxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.TAPDzxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.TAPDzyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.TAPEmcxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.TAPPsxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.TAPPsyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.TAPSizxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.TAPSmcxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.TapinChk = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.BasePicTapin.SuspendLayout()
		CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TAPDzlxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TAPDzrxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TAPDzxxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TAPDzyxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TAPEmcxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TAPPsxxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TAPPsyxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TAPSizxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TAPSmcxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TapinChk, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'BasePicTapin
		'
		Me.BasePicTapin.BackColor = System.Drawing.SystemColors.Control
		Me.BasePicTapin.Controls.Add(Me._TAPDzxxTxt_7)
		Me.BasePicTapin.Controls.Add(Me._TAPDzxxTxt_6)
		Me.BasePicTapin.Controls.Add(Me._TAPDzxxTxt_5)
		Me.BasePicTapin.Controls.Add(Me._TAPDzxxTxt_4)
		Me.BasePicTapin.Controls.Add(Me._TAPDzxxTxt_3)
		Me.BasePicTapin.Controls.Add(Me._TAPDzxxTxt_2)
		Me.BasePicTapin.Controls.Add(Me._TAPDzxxTxt_1)
		Me.BasePicTapin.Controls.Add(Me._TAPDzxxTxt_0)
		Me.BasePicTapin.Controls.Add(Me._TAPDzrxTxt_7)
		Me.BasePicTapin.Controls.Add(Me._TAPDzrxTxt_6)
		Me.BasePicTapin.Controls.Add(Me._TAPDzrxTxt_5)
		Me.BasePicTapin.Controls.Add(Me._TAPDzrxTxt_4)
		Me.BasePicTapin.Controls.Add(Me._TAPDzrxTxt_3)
		Me.BasePicTapin.Controls.Add(Me._TAPDzrxTxt_2)
		Me.BasePicTapin.Controls.Add(Me._TAPDzrxTxt_1)
		Me.BasePicTapin.Controls.Add(Me._TAPDzrxTxt_0)
		Me.BasePicTapin.Controls.Add(Me._TapinChk_7)
		Me.BasePicTapin.Controls.Add(Me._TapinChk_6)
		Me.BasePicTapin.Controls.Add(Me._TapinChk_5)
		Me.BasePicTapin.Controls.Add(Me._TapinChk_4)
		Me.BasePicTapin.Controls.Add(Me._TapinChk_3)
		Me.BasePicTapin.Controls.Add(Me._TapinChk_2)
		Me.BasePicTapin.Controls.Add(Me._TapinChk_1)
		Me.BasePicTapin.Controls.Add(Me._TapinChk_0)
		Me.BasePicTapin.Controls.Add(Me._TAPPsxxTxt_0)
		Me.BasePicTapin.Controls.Add(Me._TAPPsyxTxt_0)
		Me.BasePicTapin.Controls.Add(Me._TAPSizxTxt_0)
		Me.BasePicTapin.Controls.Add(Me._TAPDzlxTxt_0)
		Me.BasePicTapin.Controls.Add(Me._TAPDzyxTxt_0)
		Me.BasePicTapin.Controls.Add(Me._TAPSmcxTxt_0)
		Me.BasePicTapin.Controls.Add(Me._TAPEmcxTxt_0)
		Me.BasePicTapin.Controls.Add(Me._TAPDzyxTxt_1)
		Me.BasePicTapin.Controls.Add(Me._TAPDzlxTxt_1)
		Me.BasePicTapin.Controls.Add(Me._TAPSizxTxt_1)
		Me.BasePicTapin.Controls.Add(Me._TAPPsyxTxt_1)
		Me.BasePicTapin.Controls.Add(Me._TAPPsxxTxt_1)
		Me.BasePicTapin.Controls.Add(Me._TAPSmcxTxt_1)
		Me.BasePicTapin.Controls.Add(Me._TAPEmcxTxt_1)
		Me.BasePicTapin.Controls.Add(Me._TAPDzyxTxt_2)
		Me.BasePicTapin.Controls.Add(Me._TAPDzlxTxt_2)
		Me.BasePicTapin.Controls.Add(Me._TAPSizxTxt_2)
		Me.BasePicTapin.Controls.Add(Me._TAPPsyxTxt_2)
		Me.BasePicTapin.Controls.Add(Me._TAPPsxxTxt_2)
		Me.BasePicTapin.Controls.Add(Me._TAPSmcxTxt_2)
		Me.BasePicTapin.Controls.Add(Me._TAPEmcxTxt_2)
		Me.BasePicTapin.Controls.Add(Me._TAPDzyxTxt_3)
		Me.BasePicTapin.Controls.Add(Me._TAPDzlxTxt_3)
		Me.BasePicTapin.Controls.Add(Me._TAPSizxTxt_3)
		Me.BasePicTapin.Controls.Add(Me._TAPPsyxTxt_3)
		Me.BasePicTapin.Controls.Add(Me._TAPPsxxTxt_3)
		Me.BasePicTapin.Controls.Add(Me._TAPSmcxTxt_3)
		Me.BasePicTapin.Controls.Add(Me._TAPEmcxTxt_3)
		Me.BasePicTapin.Controls.Add(Me._TAPDzyxTxt_4)
		Me.BasePicTapin.Controls.Add(Me._TAPDzlxTxt_4)
		Me.BasePicTapin.Controls.Add(Me._TAPSizxTxt_4)
		Me.BasePicTapin.Controls.Add(Me._TAPPsyxTxt_4)
		Me.BasePicTapin.Controls.Add(Me._TAPPsxxTxt_4)
		Me.BasePicTapin.Controls.Add(Me._TAPSmcxTxt_4)
		Me.BasePicTapin.Controls.Add(Me._TAPEmcxTxt_4)
		Me.BasePicTapin.Controls.Add(Me._TAPDzyxTxt_5)
		Me.BasePicTapin.Controls.Add(Me._TAPDzlxTxt_5)
		Me.BasePicTapin.Controls.Add(Me._TAPSizxTxt_5)
		Me.BasePicTapin.Controls.Add(Me._TAPPsyxTxt_5)
		Me.BasePicTapin.Controls.Add(Me._TAPPsxxTxt_5)
		Me.BasePicTapin.Controls.Add(Me._TAPSmcxTxt_5)
		Me.BasePicTapin.Controls.Add(Me._TAPEmcxTxt_5)
		Me.BasePicTapin.Controls.Add(Me._TAPDzyxTxt_6)
		Me.BasePicTapin.Controls.Add(Me._TAPDzlxTxt_6)
		Me.BasePicTapin.Controls.Add(Me._TAPSizxTxt_6)
		Me.BasePicTapin.Controls.Add(Me._TAPPsyxTxt_6)
		Me.BasePicTapin.Controls.Add(Me._TAPPsxxTxt_6)
		Me.BasePicTapin.Controls.Add(Me._TAPSmcxTxt_6)
		Me.BasePicTapin.Controls.Add(Me._TAPEmcxTxt_6)
		Me.BasePicTapin.Controls.Add(Me._TAPDzyxTxt_7)
		Me.BasePicTapin.Controls.Add(Me._TAPDzlxTxt_7)
		Me.BasePicTapin.Controls.Add(Me._TAPSizxTxt_7)
		Me.BasePicTapin.Controls.Add(Me._TAPPsyxTxt_7)
		Me.BasePicTapin.Controls.Add(Me._TAPPsxxTxt_7)
		Me.BasePicTapin.Controls.Add(Me._TAPSmcxTxt_7)
		Me.BasePicTapin.Controls.Add(Me._TAPEmcxTxt_7)
		Me.BasePicTapin.Controls.Add(Me._Label75_1)
		Me.BasePicTapin.Controls.Add(Me._Label75_2)
		Me.BasePicTapin.Controls.Add(Me._Label75_3)
		Me.BasePicTapin.Controls.Add(Me._Label75_4)
		Me.BasePicTapin.Controls.Add(Me._Label75_5)
		Me.BasePicTapin.Controls.Add(Me._Label75_7)
		Me.BasePicTapin.Controls.Add(Me._Label75_9)
		Me.BasePicTapin.Controls.Add(Me._Label75_10)
		Me.BasePicTapin.Controls.Add(Me._Label75_11)
		Me.BasePicTapin.Controls.Add(Me._Label75_12)
		Me.BasePicTapin.Controls.Add(Me._Label75_6)
		Me.BasePicTapin.Controls.Add(Me._Label75_13)
		Me.BasePicTapin.Controls.Add(Me._Label75_14)
		Me.BasePicTapin.Controls.Add(Me._Label75_15)
		Me.BasePicTapin.Controls.Add(Me._Label75_16)
		Me.BasePicTapin.Controls.Add(Me._Label75_17)
		Me.BasePicTapin.Controls.Add(Me._Label75_18)
		Me.BasePicTapin.Controls.Add(Me._Label75_19)
		Me.BasePicTapin.Controls.Add(Me._Label75_0)
		Me.BasePicTapin.Cursor = System.Windows.Forms.Cursors.Default
		Me.BasePicTapin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BasePicTapin.Location = New System.Drawing.Point(30, 72)
		Me.BasePicTapin.Name = "BasePicTapin"
		Me.BasePicTapin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BasePicTapin.Size = New System.Drawing.Size(663, 325)
		Me.BasePicTapin.TabIndex = 64
		Me.BasePicTapin.TabStop = True
		'
		'_TAPDzxxTxt_7
		'
		Me._TAPDzxxTxt_7.AcceptsReturn = True
		Me._TAPDzxxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzxxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzxxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzxxTxt.SetIndex(Me._TAPDzxxTxt_7, CType(7, Short))
		Me._TAPDzxxTxt_7.Location = New System.Drawing.Point(601, 256)
		Me._TAPDzxxTxt_7.MaxLength = 0
		Me._TAPDzxxTxt_7.Name = "_TAPDzxxTxt_7"
		Me._TAPDzxxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzxxTxt_7.Size = New System.Drawing.Size(57, 20)
		Me._TAPDzxxTxt_7.TabIndex = 100
		Me._TAPDzxxTxt_7.Visible = False
		'
		'_TAPDzxxTxt_6
		'
		Me._TAPDzxxTxt_6.AcceptsReturn = True
		Me._TAPDzxxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzxxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzxxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzxxTxt.SetIndex(Me._TAPDzxxTxt_6, CType(6, Short))
		Me._TAPDzxxTxt_6.Location = New System.Drawing.Point(601, 224)
		Me._TAPDzxxTxt_6.MaxLength = 0
		Me._TAPDzxxTxt_6.Name = "_TAPDzxxTxt_6"
		Me._TAPDzxxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzxxTxt_6.Size = New System.Drawing.Size(57, 20)
		Me._TAPDzxxTxt_6.TabIndex = 99
		Me._TAPDzxxTxt_6.Visible = False
		'
		'_TAPDzxxTxt_5
		'
		Me._TAPDzxxTxt_5.AcceptsReturn = True
		Me._TAPDzxxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzxxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzxxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzxxTxt.SetIndex(Me._TAPDzxxTxt_5, CType(5, Short))
		Me._TAPDzxxTxt_5.Location = New System.Drawing.Point(601, 200)
		Me._TAPDzxxTxt_5.MaxLength = 0
		Me._TAPDzxxTxt_5.Name = "_TAPDzxxTxt_5"
		Me._TAPDzxxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzxxTxt_5.Size = New System.Drawing.Size(57, 20)
		Me._TAPDzxxTxt_5.TabIndex = 98
		Me._TAPDzxxTxt_5.Visible = False
		'
		'_TAPDzxxTxt_4
		'
		Me._TAPDzxxTxt_4.AcceptsReturn = True
		Me._TAPDzxxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzxxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzxxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzxxTxt.SetIndex(Me._TAPDzxxTxt_4, CType(4, Short))
		Me._TAPDzxxTxt_4.Location = New System.Drawing.Point(601, 168)
		Me._TAPDzxxTxt_4.MaxLength = 0
		Me._TAPDzxxTxt_4.Name = "_TAPDzxxTxt_4"
		Me._TAPDzxxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzxxTxt_4.Size = New System.Drawing.Size(57, 20)
		Me._TAPDzxxTxt_4.TabIndex = 97
		Me._TAPDzxxTxt_4.Visible = False
		'
		'_TAPDzxxTxt_3
		'
		Me._TAPDzxxTxt_3.AcceptsReturn = True
		Me._TAPDzxxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzxxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzxxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzxxTxt.SetIndex(Me._TAPDzxxTxt_3, CType(3, Short))
		Me._TAPDzxxTxt_3.Location = New System.Drawing.Point(601, 144)
		Me._TAPDzxxTxt_3.MaxLength = 0
		Me._TAPDzxxTxt_3.Name = "_TAPDzxxTxt_3"
		Me._TAPDzxxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzxxTxt_3.Size = New System.Drawing.Size(57, 20)
		Me._TAPDzxxTxt_3.TabIndex = 96
		Me._TAPDzxxTxt_3.Visible = False
		'
		'_TAPDzxxTxt_2
		'
		Me._TAPDzxxTxt_2.AcceptsReturn = True
		Me._TAPDzxxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzxxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzxxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzxxTxt.SetIndex(Me._TAPDzxxTxt_2, CType(2, Short))
		Me._TAPDzxxTxt_2.Location = New System.Drawing.Point(601, 120)
		Me._TAPDzxxTxt_2.MaxLength = 0
		Me._TAPDzxxTxt_2.Name = "_TAPDzxxTxt_2"
		Me._TAPDzxxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzxxTxt_2.Size = New System.Drawing.Size(57, 20)
		Me._TAPDzxxTxt_2.TabIndex = 95
		Me._TAPDzxxTxt_2.Visible = False
		'
		'_TAPDzxxTxt_1
		'
		Me._TAPDzxxTxt_1.AcceptsReturn = True
		Me._TAPDzxxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzxxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzxxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzxxTxt.SetIndex(Me._TAPDzxxTxt_1, CType(1, Short))
		Me._TAPDzxxTxt_1.Location = New System.Drawing.Point(601, 96)
		Me._TAPDzxxTxt_1.MaxLength = 0
		Me._TAPDzxxTxt_1.Name = "_TAPDzxxTxt_1"
		Me._TAPDzxxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzxxTxt_1.Size = New System.Drawing.Size(57, 20)
		Me._TAPDzxxTxt_1.TabIndex = 94
		Me._TAPDzxxTxt_1.Visible = False
		'
		'_TAPDzxxTxt_0
		'
		Me._TAPDzxxTxt_0.AcceptsReturn = True
		Me._TAPDzxxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzxxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzxxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzxxTxt.SetIndex(Me._TAPDzxxTxt_0, CType(0, Short))
		Me._TAPDzxxTxt_0.Location = New System.Drawing.Point(601, 64)
		Me._TAPDzxxTxt_0.MaxLength = 0
		Me._TAPDzxxTxt_0.Name = "_TAPDzxxTxt_0"
		Me._TAPDzxxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzxxTxt_0.Size = New System.Drawing.Size(57, 20)
		Me._TAPDzxxTxt_0.TabIndex = 93
		Me._TAPDzxxTxt_0.Visible = False
		'
		'_TAPDzrxTxt_7
		'
		Me._TAPDzrxTxt_7.AcceptsReturn = True
		Me._TAPDzrxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzrxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzrxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzrxTxt.SetIndex(Me._TAPDzrxTxt_7, CType(7, Short))
		Me._TAPDzrxTxt_7.Location = New System.Drawing.Point(360, 259)
		Me._TAPDzrxTxt_7.MaxLength = 0
		Me._TAPDzrxTxt_7.Name = "_TAPDzrxTxt_7"
		Me._TAPDzrxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzrxTxt_7.Size = New System.Drawing.Size(71, 20)
		Me._TAPDzrxTxt_7.TabIndex = 91
		Me._TAPDzrxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzrxTxt_6
		'
		Me._TAPDzrxTxt_6.AcceptsReturn = True
		Me._TAPDzrxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzrxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzrxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzrxTxt.SetIndex(Me._TAPDzrxTxt_6, CType(6, Short))
		Me._TAPDzrxTxt_6.Location = New System.Drawing.Point(360, 231)
		Me._TAPDzrxTxt_6.MaxLength = 0
		Me._TAPDzrxTxt_6.Name = "_TAPDzrxTxt_6"
		Me._TAPDzrxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzrxTxt_6.Size = New System.Drawing.Size(71, 20)
		Me._TAPDzrxTxt_6.TabIndex = 90
		Me._TAPDzrxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzrxTxt_5
		'
		Me._TAPDzrxTxt_5.AcceptsReturn = True
		Me._TAPDzrxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzrxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzrxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzrxTxt.SetIndex(Me._TAPDzrxTxt_5, CType(5, Short))
		Me._TAPDzrxTxt_5.Location = New System.Drawing.Point(360, 203)
		Me._TAPDzrxTxt_5.MaxLength = 0
		Me._TAPDzrxTxt_5.Name = "_TAPDzrxTxt_5"
		Me._TAPDzrxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzrxTxt_5.Size = New System.Drawing.Size(71, 20)
		Me._TAPDzrxTxt_5.TabIndex = 89
		Me._TAPDzrxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzrxTxt_4
		'
		Me._TAPDzrxTxt_4.AcceptsReturn = True
		Me._TAPDzrxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzrxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzrxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzrxTxt.SetIndex(Me._TAPDzrxTxt_4, CType(4, Short))
		Me._TAPDzrxTxt_4.Location = New System.Drawing.Point(360, 175)
		Me._TAPDzrxTxt_4.MaxLength = 0
		Me._TAPDzrxTxt_4.Name = "_TAPDzrxTxt_4"
		Me._TAPDzrxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzrxTxt_4.Size = New System.Drawing.Size(71, 20)
		Me._TAPDzrxTxt_4.TabIndex = 88
		Me._TAPDzrxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzrxTxt_3
		'
		Me._TAPDzrxTxt_3.AcceptsReturn = True
		Me._TAPDzrxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzrxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzrxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzrxTxt.SetIndex(Me._TAPDzrxTxt_3, CType(3, Short))
		Me._TAPDzrxTxt_3.Location = New System.Drawing.Point(360, 147)
		Me._TAPDzrxTxt_3.MaxLength = 0
		Me._TAPDzrxTxt_3.Name = "_TAPDzrxTxt_3"
		Me._TAPDzrxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzrxTxt_3.Size = New System.Drawing.Size(71, 20)
		Me._TAPDzrxTxt_3.TabIndex = 87
		Me._TAPDzrxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzrxTxt_2
		'
		Me._TAPDzrxTxt_2.AcceptsReturn = True
		Me._TAPDzrxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzrxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzrxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzrxTxt.SetIndex(Me._TAPDzrxTxt_2, CType(2, Short))
		Me._TAPDzrxTxt_2.Location = New System.Drawing.Point(360, 119)
		Me._TAPDzrxTxt_2.MaxLength = 0
		Me._TAPDzrxTxt_2.Name = "_TAPDzrxTxt_2"
		Me._TAPDzrxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzrxTxt_2.Size = New System.Drawing.Size(71, 20)
		Me._TAPDzrxTxt_2.TabIndex = 86
		Me._TAPDzrxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzrxTxt_1
		'
		Me._TAPDzrxTxt_1.AcceptsReturn = True
		Me._TAPDzrxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzrxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzrxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzrxTxt.SetIndex(Me._TAPDzrxTxt_1, CType(1, Short))
		Me._TAPDzrxTxt_1.Location = New System.Drawing.Point(360, 92)
		Me._TAPDzrxTxt_1.MaxLength = 0
		Me._TAPDzrxTxt_1.Name = "_TAPDzrxTxt_1"
		Me._TAPDzrxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzrxTxt_1.Size = New System.Drawing.Size(71, 20)
		Me._TAPDzrxTxt_1.TabIndex = 85
		Me._TAPDzrxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzrxTxt_0
		'
		Me._TAPDzrxTxt_0.AcceptsReturn = True
		Me._TAPDzrxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzrxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzrxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzrxTxt.SetIndex(Me._TAPDzrxTxt_0, CType(0, Short))
		Me._TAPDzrxTxt_0.Location = New System.Drawing.Point(360, 63)
		Me._TAPDzrxTxt_0.MaxLength = 0
		Me._TAPDzrxTxt_0.Name = "_TAPDzrxTxt_0"
		Me._TAPDzrxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzrxTxt_0.Size = New System.Drawing.Size(71, 20)
		Me._TAPDzrxTxt_0.TabIndex = 84
		Me._TAPDzrxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TapinChk_7
		'
		Me._TapinChk_7.BackColor = System.Drawing.SystemColors.Control
		Me._TapinChk_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._TapinChk_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TapinChk.SetIndex(Me._TapinChk_7, CType(7, Short))
		Me._TapinChk_7.Location = New System.Drawing.Point(10, 263)
		Me._TapinChk_7.Name = "_TapinChk_7"
		Me._TapinChk_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TapinChk_7.Size = New System.Drawing.Size(13, 13)
		Me._TapinChk_7.TabIndex = 56
		Me._TapinChk_7.UseVisualStyleBackColor = False
		'
		'_TapinChk_6
		'
		Me._TapinChk_6.BackColor = System.Drawing.SystemColors.Control
		Me._TapinChk_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._TapinChk_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TapinChk.SetIndex(Me._TapinChk_6, CType(6, Short))
		Me._TapinChk_6.Location = New System.Drawing.Point(10, 235)
		Me._TapinChk_6.Name = "_TapinChk_6"
		Me._TapinChk_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TapinChk_6.Size = New System.Drawing.Size(13, 13)
		Me._TapinChk_6.TabIndex = 48
		Me._TapinChk_6.UseVisualStyleBackColor = False
		'
		'_TapinChk_5
		'
		Me._TapinChk_5.BackColor = System.Drawing.SystemColors.Control
		Me._TapinChk_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._TapinChk_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TapinChk.SetIndex(Me._TapinChk_5, CType(5, Short))
		Me._TapinChk_5.Location = New System.Drawing.Point(10, 207)
		Me._TapinChk_5.Name = "_TapinChk_5"
		Me._TapinChk_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TapinChk_5.Size = New System.Drawing.Size(13, 13)
		Me._TapinChk_5.TabIndex = 40
		Me._TapinChk_5.UseVisualStyleBackColor = False
		'
		'_TapinChk_4
		'
		Me._TapinChk_4.BackColor = System.Drawing.SystemColors.Control
		Me._TapinChk_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._TapinChk_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TapinChk.SetIndex(Me._TapinChk_4, CType(4, Short))
		Me._TapinChk_4.Location = New System.Drawing.Point(10, 179)
		Me._TapinChk_4.Name = "_TapinChk_4"
		Me._TapinChk_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TapinChk_4.Size = New System.Drawing.Size(13, 13)
		Me._TapinChk_4.TabIndex = 32
		Me._TapinChk_4.UseVisualStyleBackColor = False
		'
		'_TapinChk_3
		'
		Me._TapinChk_3.BackColor = System.Drawing.SystemColors.Control
		Me._TapinChk_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._TapinChk_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TapinChk.SetIndex(Me._TapinChk_3, CType(3, Short))
		Me._TapinChk_3.Location = New System.Drawing.Point(10, 151)
		Me._TapinChk_3.Name = "_TapinChk_3"
		Me._TapinChk_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TapinChk_3.Size = New System.Drawing.Size(13, 13)
		Me._TapinChk_3.TabIndex = 24
		Me._TapinChk_3.UseVisualStyleBackColor = False
		'
		'_TapinChk_2
		'
		Me._TapinChk_2.BackColor = System.Drawing.SystemColors.Control
		Me._TapinChk_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._TapinChk_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TapinChk.SetIndex(Me._TapinChk_2, CType(2, Short))
		Me._TapinChk_2.Location = New System.Drawing.Point(10, 123)
		Me._TapinChk_2.Name = "_TapinChk_2"
		Me._TapinChk_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TapinChk_2.Size = New System.Drawing.Size(13, 13)
		Me._TapinChk_2.TabIndex = 16
		Me._TapinChk_2.UseVisualStyleBackColor = False
		'
		'_TapinChk_1
		'
		Me._TapinChk_1.BackColor = System.Drawing.SystemColors.Control
		Me._TapinChk_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._TapinChk_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TapinChk.SetIndex(Me._TapinChk_1, CType(1, Short))
		Me._TapinChk_1.Location = New System.Drawing.Point(10, 95)
		Me._TapinChk_1.Name = "_TapinChk_1"
		Me._TapinChk_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TapinChk_1.Size = New System.Drawing.Size(13, 13)
		Me._TapinChk_1.TabIndex = 8
		Me._TapinChk_1.UseVisualStyleBackColor = False
		'
		'_TapinChk_0
		'
		Me._TapinChk_0.BackColor = System.Drawing.SystemColors.Control
		Me._TapinChk_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._TapinChk_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TapinChk.SetIndex(Me._TapinChk_0, CType(0, Short))
		Me._TapinChk_0.Location = New System.Drawing.Point(10, 67)
		Me._TapinChk_0.Name = "_TapinChk_0"
		Me._TapinChk_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TapinChk_0.Size = New System.Drawing.Size(13, 13)
		Me._TapinChk_0.TabIndex = 0
		Me._TapinChk_0.UseVisualStyleBackColor = False
		'
		'_TAPPsxxTxt_0
		'
		Me._TAPPsxxTxt_0.AcceptsReturn = True
		Me._TAPPsxxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsxxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsxxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsxxTxt.SetIndex(Me._TAPPsxxTxt_0, CType(0, Short))
		Me._TAPPsxxTxt_0.Location = New System.Drawing.Point(133, 63)
		Me._TAPPsxxTxt_0.MaxLength = 0
		Me._TAPPsxxTxt_0.Name = "_TAPPsxxTxt_0"
		Me._TAPPsxxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsxxTxt_0.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsxxTxt_0.TabIndex = 2
		Me._TAPPsxxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsyxTxt_0
		'
		Me._TAPPsyxTxt_0.AcceptsReturn = True
		Me._TAPPsyxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsyxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsyxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsyxTxt.SetIndex(Me._TAPPsyxTxt_0, CType(0, Short))
		Me._TAPPsyxTxt_0.Location = New System.Drawing.Point(202, 63)
		Me._TAPPsyxTxt_0.MaxLength = 0
		Me._TAPPsyxTxt_0.Name = "_TAPPsyxTxt_0"
		Me._TAPPsyxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsyxTxt_0.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsyxTxt_0.TabIndex = 3
		Me._TAPPsyxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSizxTxt_0
		'
		Me._TAPSizxTxt_0.AcceptsReturn = True
		Me._TAPSizxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSizxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSizxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSizxTxt.SetIndex(Me._TAPSizxTxt_0, CType(0, Short))
		Me._TAPSizxTxt_0.Location = New System.Drawing.Point(64, 63)
		Me._TAPSizxTxt_0.MaxLength = 0
		Me._TAPSizxTxt_0.Name = "_TAPSizxTxt_0"
		Me._TAPSizxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSizxTxt_0.Size = New System.Drawing.Size(61, 20)
		Me._TAPSizxTxt_0.TabIndex = 1
		Me._TAPSizxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzlxTxt_0
		'
		Me._TAPDzlxTxt_0.AcceptsReturn = True
		Me._TAPDzlxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzlxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzlxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzlxTxt.SetIndex(Me._TAPDzlxTxt_0, CType(0, Short))
		Me._TAPDzlxTxt_0.Location = New System.Drawing.Point(271, 63)
		Me._TAPDzlxTxt_0.MaxLength = 0
		Me._TAPDzlxTxt_0.Name = "_TAPDzlxTxt_0"
		Me._TAPDzlxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzlxTxt_0.Size = New System.Drawing.Size(74, 20)
		Me._TAPDzlxTxt_0.TabIndex = 4
		Me._TAPDzlxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzyxTxt_0
		'
		Me._TAPDzyxTxt_0.AcceptsReturn = True
		Me._TAPDzyxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzyxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzyxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzyxTxt.SetIndex(Me._TAPDzyxTxt_0, CType(0, Short))
		Me._TAPDzyxTxt_0.Location = New System.Drawing.Point(439, 63)
		Me._TAPDzyxTxt_0.MaxLength = 0
		Me._TAPDzyxTxt_0.Name = "_TAPDzyxTxt_0"
		Me._TAPDzyxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzyxTxt_0.Size = New System.Drawing.Size(61, 20)
		Me._TAPDzyxTxt_0.TabIndex = 5
		Me._TAPDzyxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSmcxTxt_0
		'
		Me._TAPSmcxTxt_0.AcceptsReturn = True
		Me._TAPSmcxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSmcxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSmcxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSmcxTxt.SetIndex(Me._TAPSmcxTxt_0, CType(0, Short))
		Me._TAPSmcxTxt_0.Location = New System.Drawing.Point(513, 63)
		Me._TAPSmcxTxt_0.MaxLength = 0
		Me._TAPSmcxTxt_0.Name = "_TAPSmcxTxt_0"
		Me._TAPSmcxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSmcxTxt_0.Size = New System.Drawing.Size(37, 20)
		Me._TAPSmcxTxt_0.TabIndex = 6
		Me._TAPSmcxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPEmcxTxt_0
		'
		Me._TAPEmcxTxt_0.AcceptsReturn = True
		Me._TAPEmcxTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._TAPEmcxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPEmcxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPEmcxTxt.SetIndex(Me._TAPEmcxTxt_0, CType(0, Short))
		Me._TAPEmcxTxt_0.Location = New System.Drawing.Point(555, 63)
		Me._TAPEmcxTxt_0.MaxLength = 0
		Me._TAPEmcxTxt_0.Name = "_TAPEmcxTxt_0"
		Me._TAPEmcxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPEmcxTxt_0.Size = New System.Drawing.Size(37, 20)
		Me._TAPEmcxTxt_0.TabIndex = 7
		Me._TAPEmcxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzyxTxt_1
		'
		Me._TAPDzyxTxt_1.AcceptsReturn = True
		Me._TAPDzyxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzyxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzyxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzyxTxt.SetIndex(Me._TAPDzyxTxt_1, CType(1, Short))
		Me._TAPDzyxTxt_1.Location = New System.Drawing.Point(439, 91)
		Me._TAPDzyxTxt_1.MaxLength = 0
		Me._TAPDzyxTxt_1.Name = "_TAPDzyxTxt_1"
		Me._TAPDzyxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzyxTxt_1.Size = New System.Drawing.Size(61, 20)
		Me._TAPDzyxTxt_1.TabIndex = 13
		Me._TAPDzyxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzlxTxt_1
		'
		Me._TAPDzlxTxt_1.AcceptsReturn = True
		Me._TAPDzlxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzlxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzlxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzlxTxt.SetIndex(Me._TAPDzlxTxt_1, CType(1, Short))
		Me._TAPDzlxTxt_1.Location = New System.Drawing.Point(271, 92)
		Me._TAPDzlxTxt_1.MaxLength = 0
		Me._TAPDzlxTxt_1.Name = "_TAPDzlxTxt_1"
		Me._TAPDzlxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzlxTxt_1.Size = New System.Drawing.Size(74, 20)
		Me._TAPDzlxTxt_1.TabIndex = 12
		Me._TAPDzlxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSizxTxt_1
		'
		Me._TAPSizxTxt_1.AcceptsReturn = True
		Me._TAPSizxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSizxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSizxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSizxTxt.SetIndex(Me._TAPSizxTxt_1, CType(1, Short))
		Me._TAPSizxTxt_1.Location = New System.Drawing.Point(64, 92)
		Me._TAPSizxTxt_1.MaxLength = 0
		Me._TAPSizxTxt_1.Name = "_TAPSizxTxt_1"
		Me._TAPSizxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSizxTxt_1.Size = New System.Drawing.Size(61, 20)
		Me._TAPSizxTxt_1.TabIndex = 9
		Me._TAPSizxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsyxTxt_1
		'
		Me._TAPPsyxTxt_1.AcceptsReturn = True
		Me._TAPPsyxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsyxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsyxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsyxTxt.SetIndex(Me._TAPPsyxTxt_1, CType(1, Short))
		Me._TAPPsyxTxt_1.Location = New System.Drawing.Point(202, 92)
		Me._TAPPsyxTxt_1.MaxLength = 0
		Me._TAPPsyxTxt_1.Name = "_TAPPsyxTxt_1"
		Me._TAPPsyxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsyxTxt_1.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsyxTxt_1.TabIndex = 11
		Me._TAPPsyxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsxxTxt_1
		'
		Me._TAPPsxxTxt_1.AcceptsReturn = True
		Me._TAPPsxxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsxxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsxxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsxxTxt.SetIndex(Me._TAPPsxxTxt_1, CType(1, Short))
		Me._TAPPsxxTxt_1.Location = New System.Drawing.Point(133, 92)
		Me._TAPPsxxTxt_1.MaxLength = 0
		Me._TAPPsxxTxt_1.Name = "_TAPPsxxTxt_1"
		Me._TAPPsxxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsxxTxt_1.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsxxTxt_1.TabIndex = 10
		Me._TAPPsxxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSmcxTxt_1
		'
		Me._TAPSmcxTxt_1.AcceptsReturn = True
		Me._TAPSmcxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSmcxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSmcxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSmcxTxt.SetIndex(Me._TAPSmcxTxt_1, CType(1, Short))
		Me._TAPSmcxTxt_1.Location = New System.Drawing.Point(513, 92)
		Me._TAPSmcxTxt_1.MaxLength = 0
		Me._TAPSmcxTxt_1.Name = "_TAPSmcxTxt_1"
		Me._TAPSmcxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSmcxTxt_1.Size = New System.Drawing.Size(37, 20)
		Me._TAPSmcxTxt_1.TabIndex = 14
		Me._TAPSmcxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPEmcxTxt_1
		'
		Me._TAPEmcxTxt_1.AcceptsReturn = True
		Me._TAPEmcxTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._TAPEmcxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPEmcxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPEmcxTxt.SetIndex(Me._TAPEmcxTxt_1, CType(1, Short))
		Me._TAPEmcxTxt_1.Location = New System.Drawing.Point(555, 91)
		Me._TAPEmcxTxt_1.MaxLength = 0
		Me._TAPEmcxTxt_1.Name = "_TAPEmcxTxt_1"
		Me._TAPEmcxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPEmcxTxt_1.Size = New System.Drawing.Size(37, 20)
		Me._TAPEmcxTxt_1.TabIndex = 15
		Me._TAPEmcxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzyxTxt_2
		'
		Me._TAPDzyxTxt_2.AcceptsReturn = True
		Me._TAPDzyxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzyxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzyxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzyxTxt.SetIndex(Me._TAPDzyxTxt_2, CType(2, Short))
		Me._TAPDzyxTxt_2.Location = New System.Drawing.Point(439, 119)
		Me._TAPDzyxTxt_2.MaxLength = 0
		Me._TAPDzyxTxt_2.Name = "_TAPDzyxTxt_2"
		Me._TAPDzyxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzyxTxt_2.Size = New System.Drawing.Size(61, 20)
		Me._TAPDzyxTxt_2.TabIndex = 21
		Me._TAPDzyxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzlxTxt_2
		'
		Me._TAPDzlxTxt_2.AcceptsReturn = True
		Me._TAPDzlxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzlxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzlxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzlxTxt.SetIndex(Me._TAPDzlxTxt_2, CType(2, Short))
		Me._TAPDzlxTxt_2.Location = New System.Drawing.Point(271, 119)
		Me._TAPDzlxTxt_2.MaxLength = 0
		Me._TAPDzlxTxt_2.Name = "_TAPDzlxTxt_2"
		Me._TAPDzlxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzlxTxt_2.Size = New System.Drawing.Size(74, 20)
		Me._TAPDzlxTxt_2.TabIndex = 20
		Me._TAPDzlxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSizxTxt_2
		'
		Me._TAPSizxTxt_2.AcceptsReturn = True
		Me._TAPSizxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSizxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSizxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSizxTxt.SetIndex(Me._TAPSizxTxt_2, CType(2, Short))
		Me._TAPSizxTxt_2.Location = New System.Drawing.Point(64, 119)
		Me._TAPSizxTxt_2.MaxLength = 0
		Me._TAPSizxTxt_2.Name = "_TAPSizxTxt_2"
		Me._TAPSizxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSizxTxt_2.Size = New System.Drawing.Size(61, 20)
		Me._TAPSizxTxt_2.TabIndex = 17
		Me._TAPSizxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsyxTxt_2
		'
		Me._TAPPsyxTxt_2.AcceptsReturn = True
		Me._TAPPsyxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsyxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsyxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsyxTxt.SetIndex(Me._TAPPsyxTxt_2, CType(2, Short))
		Me._TAPPsyxTxt_2.Location = New System.Drawing.Point(202, 119)
		Me._TAPPsyxTxt_2.MaxLength = 0
		Me._TAPPsyxTxt_2.Name = "_TAPPsyxTxt_2"
		Me._TAPPsyxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsyxTxt_2.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsyxTxt_2.TabIndex = 19
		Me._TAPPsyxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsxxTxt_2
		'
		Me._TAPPsxxTxt_2.AcceptsReturn = True
		Me._TAPPsxxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsxxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsxxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsxxTxt.SetIndex(Me._TAPPsxxTxt_2, CType(2, Short))
		Me._TAPPsxxTxt_2.Location = New System.Drawing.Point(133, 119)
		Me._TAPPsxxTxt_2.MaxLength = 0
		Me._TAPPsxxTxt_2.Name = "_TAPPsxxTxt_2"
		Me._TAPPsxxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsxxTxt_2.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsxxTxt_2.TabIndex = 18
		Me._TAPPsxxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSmcxTxt_2
		'
		Me._TAPSmcxTxt_2.AcceptsReturn = True
		Me._TAPSmcxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSmcxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSmcxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSmcxTxt.SetIndex(Me._TAPSmcxTxt_2, CType(2, Short))
		Me._TAPSmcxTxt_2.Location = New System.Drawing.Point(513, 119)
		Me._TAPSmcxTxt_2.MaxLength = 0
		Me._TAPSmcxTxt_2.Name = "_TAPSmcxTxt_2"
		Me._TAPSmcxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSmcxTxt_2.Size = New System.Drawing.Size(37, 20)
		Me._TAPSmcxTxt_2.TabIndex = 22
		Me._TAPSmcxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPEmcxTxt_2
		'
		Me._TAPEmcxTxt_2.AcceptsReturn = True
		Me._TAPEmcxTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._TAPEmcxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPEmcxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPEmcxTxt.SetIndex(Me._TAPEmcxTxt_2, CType(2, Short))
		Me._TAPEmcxTxt_2.Location = New System.Drawing.Point(555, 119)
		Me._TAPEmcxTxt_2.MaxLength = 0
		Me._TAPEmcxTxt_2.Name = "_TAPEmcxTxt_2"
		Me._TAPEmcxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPEmcxTxt_2.Size = New System.Drawing.Size(37, 20)
		Me._TAPEmcxTxt_2.TabIndex = 23
		Me._TAPEmcxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzyxTxt_3
		'
		Me._TAPDzyxTxt_3.AcceptsReturn = True
		Me._TAPDzyxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzyxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzyxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzyxTxt.SetIndex(Me._TAPDzyxTxt_3, CType(3, Short))
		Me._TAPDzyxTxt_3.Location = New System.Drawing.Point(439, 147)
		Me._TAPDzyxTxt_3.MaxLength = 0
		Me._TAPDzyxTxt_3.Name = "_TAPDzyxTxt_3"
		Me._TAPDzyxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzyxTxt_3.Size = New System.Drawing.Size(61, 20)
		Me._TAPDzyxTxt_3.TabIndex = 29
		Me._TAPDzyxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzlxTxt_3
		'
		Me._TAPDzlxTxt_3.AcceptsReturn = True
		Me._TAPDzlxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzlxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzlxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzlxTxt.SetIndex(Me._TAPDzlxTxt_3, CType(3, Short))
		Me._TAPDzlxTxt_3.Location = New System.Drawing.Point(271, 147)
		Me._TAPDzlxTxt_3.MaxLength = 0
		Me._TAPDzlxTxt_3.Name = "_TAPDzlxTxt_3"
		Me._TAPDzlxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzlxTxt_3.Size = New System.Drawing.Size(74, 20)
		Me._TAPDzlxTxt_3.TabIndex = 28
		Me._TAPDzlxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSizxTxt_3
		'
		Me._TAPSizxTxt_3.AcceptsReturn = True
		Me._TAPSizxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSizxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSizxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSizxTxt.SetIndex(Me._TAPSizxTxt_3, CType(3, Short))
		Me._TAPSizxTxt_3.Location = New System.Drawing.Point(64, 147)
		Me._TAPSizxTxt_3.MaxLength = 0
		Me._TAPSizxTxt_3.Name = "_TAPSizxTxt_3"
		Me._TAPSizxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSizxTxt_3.Size = New System.Drawing.Size(61, 20)
		Me._TAPSizxTxt_3.TabIndex = 25
		Me._TAPSizxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsyxTxt_3
		'
		Me._TAPPsyxTxt_3.AcceptsReturn = True
		Me._TAPPsyxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsyxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsyxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsyxTxt.SetIndex(Me._TAPPsyxTxt_3, CType(3, Short))
		Me._TAPPsyxTxt_3.Location = New System.Drawing.Point(202, 147)
		Me._TAPPsyxTxt_3.MaxLength = 0
		Me._TAPPsyxTxt_3.Name = "_TAPPsyxTxt_3"
		Me._TAPPsyxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsyxTxt_3.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsyxTxt_3.TabIndex = 27
		Me._TAPPsyxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsxxTxt_3
		'
		Me._TAPPsxxTxt_3.AcceptsReturn = True
		Me._TAPPsxxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsxxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsxxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsxxTxt.SetIndex(Me._TAPPsxxTxt_3, CType(3, Short))
		Me._TAPPsxxTxt_3.Location = New System.Drawing.Point(133, 147)
		Me._TAPPsxxTxt_3.MaxLength = 0
		Me._TAPPsxxTxt_3.Name = "_TAPPsxxTxt_3"
		Me._TAPPsxxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsxxTxt_3.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsxxTxt_3.TabIndex = 26
		Me._TAPPsxxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSmcxTxt_3
		'
		Me._TAPSmcxTxt_3.AcceptsReturn = True
		Me._TAPSmcxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSmcxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSmcxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSmcxTxt.SetIndex(Me._TAPSmcxTxt_3, CType(3, Short))
		Me._TAPSmcxTxt_3.Location = New System.Drawing.Point(513, 147)
		Me._TAPSmcxTxt_3.MaxLength = 0
		Me._TAPSmcxTxt_3.Name = "_TAPSmcxTxt_3"
		Me._TAPSmcxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSmcxTxt_3.Size = New System.Drawing.Size(37, 20)
		Me._TAPSmcxTxt_3.TabIndex = 30
		Me._TAPSmcxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPEmcxTxt_3
		'
		Me._TAPEmcxTxt_3.AcceptsReturn = True
		Me._TAPEmcxTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._TAPEmcxTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPEmcxTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPEmcxTxt.SetIndex(Me._TAPEmcxTxt_3, CType(3, Short))
		Me._TAPEmcxTxt_3.Location = New System.Drawing.Point(555, 147)
		Me._TAPEmcxTxt_3.MaxLength = 0
		Me._TAPEmcxTxt_3.Name = "_TAPEmcxTxt_3"
		Me._TAPEmcxTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPEmcxTxt_3.Size = New System.Drawing.Size(37, 20)
		Me._TAPEmcxTxt_3.TabIndex = 31
		Me._TAPEmcxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzyxTxt_4
		'
		Me._TAPDzyxTxt_4.AcceptsReturn = True
		Me._TAPDzyxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzyxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzyxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzyxTxt.SetIndex(Me._TAPDzyxTxt_4, CType(4, Short))
		Me._TAPDzyxTxt_4.Location = New System.Drawing.Point(439, 175)
		Me._TAPDzyxTxt_4.MaxLength = 0
		Me._TAPDzyxTxt_4.Name = "_TAPDzyxTxt_4"
		Me._TAPDzyxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzyxTxt_4.Size = New System.Drawing.Size(61, 20)
		Me._TAPDzyxTxt_4.TabIndex = 37
		Me._TAPDzyxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzlxTxt_4
		'
		Me._TAPDzlxTxt_4.AcceptsReturn = True
		Me._TAPDzlxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzlxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzlxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzlxTxt.SetIndex(Me._TAPDzlxTxt_4, CType(4, Short))
		Me._TAPDzlxTxt_4.Location = New System.Drawing.Point(271, 175)
		Me._TAPDzlxTxt_4.MaxLength = 0
		Me._TAPDzlxTxt_4.Name = "_TAPDzlxTxt_4"
		Me._TAPDzlxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzlxTxt_4.Size = New System.Drawing.Size(74, 20)
		Me._TAPDzlxTxt_4.TabIndex = 36
		Me._TAPDzlxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSizxTxt_4
		'
		Me._TAPSizxTxt_4.AcceptsReturn = True
		Me._TAPSizxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSizxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSizxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSizxTxt.SetIndex(Me._TAPSizxTxt_4, CType(4, Short))
		Me._TAPSizxTxt_4.Location = New System.Drawing.Point(64, 175)
		Me._TAPSizxTxt_4.MaxLength = 0
		Me._TAPSizxTxt_4.Name = "_TAPSizxTxt_4"
		Me._TAPSizxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSizxTxt_4.Size = New System.Drawing.Size(61, 20)
		Me._TAPSizxTxt_4.TabIndex = 33
		Me._TAPSizxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsyxTxt_4
		'
		Me._TAPPsyxTxt_4.AcceptsReturn = True
		Me._TAPPsyxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsyxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsyxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsyxTxt.SetIndex(Me._TAPPsyxTxt_4, CType(4, Short))
		Me._TAPPsyxTxt_4.Location = New System.Drawing.Point(202, 175)
		Me._TAPPsyxTxt_4.MaxLength = 0
		Me._TAPPsyxTxt_4.Name = "_TAPPsyxTxt_4"
		Me._TAPPsyxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsyxTxt_4.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsyxTxt_4.TabIndex = 35
		Me._TAPPsyxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsxxTxt_4
		'
		Me._TAPPsxxTxt_4.AcceptsReturn = True
		Me._TAPPsxxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsxxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsxxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsxxTxt.SetIndex(Me._TAPPsxxTxt_4, CType(4, Short))
		Me._TAPPsxxTxt_4.Location = New System.Drawing.Point(133, 175)
		Me._TAPPsxxTxt_4.MaxLength = 0
		Me._TAPPsxxTxt_4.Name = "_TAPPsxxTxt_4"
		Me._TAPPsxxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsxxTxt_4.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsxxTxt_4.TabIndex = 34
		Me._TAPPsxxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSmcxTxt_4
		'
		Me._TAPSmcxTxt_4.AcceptsReturn = True
		Me._TAPSmcxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSmcxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSmcxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSmcxTxt.SetIndex(Me._TAPSmcxTxt_4, CType(4, Short))
		Me._TAPSmcxTxt_4.Location = New System.Drawing.Point(513, 175)
		Me._TAPSmcxTxt_4.MaxLength = 0
		Me._TAPSmcxTxt_4.Name = "_TAPSmcxTxt_4"
		Me._TAPSmcxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSmcxTxt_4.Size = New System.Drawing.Size(37, 20)
		Me._TAPSmcxTxt_4.TabIndex = 38
		Me._TAPSmcxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPEmcxTxt_4
		'
		Me._TAPEmcxTxt_4.AcceptsReturn = True
		Me._TAPEmcxTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._TAPEmcxTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPEmcxTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPEmcxTxt.SetIndex(Me._TAPEmcxTxt_4, CType(4, Short))
		Me._TAPEmcxTxt_4.Location = New System.Drawing.Point(555, 175)
		Me._TAPEmcxTxt_4.MaxLength = 0
		Me._TAPEmcxTxt_4.Name = "_TAPEmcxTxt_4"
		Me._TAPEmcxTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPEmcxTxt_4.Size = New System.Drawing.Size(37, 20)
		Me._TAPEmcxTxt_4.TabIndex = 39
		Me._TAPEmcxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzyxTxt_5
		'
		Me._TAPDzyxTxt_5.AcceptsReturn = True
		Me._TAPDzyxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzyxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzyxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzyxTxt.SetIndex(Me._TAPDzyxTxt_5, CType(5, Short))
		Me._TAPDzyxTxt_5.Location = New System.Drawing.Point(439, 203)
		Me._TAPDzyxTxt_5.MaxLength = 0
		Me._TAPDzyxTxt_5.Name = "_TAPDzyxTxt_5"
		Me._TAPDzyxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzyxTxt_5.Size = New System.Drawing.Size(61, 20)
		Me._TAPDzyxTxt_5.TabIndex = 45
		Me._TAPDzyxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzlxTxt_5
		'
		Me._TAPDzlxTxt_5.AcceptsReturn = True
		Me._TAPDzlxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzlxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzlxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzlxTxt.SetIndex(Me._TAPDzlxTxt_5, CType(5, Short))
		Me._TAPDzlxTxt_5.Location = New System.Drawing.Point(271, 203)
		Me._TAPDzlxTxt_5.MaxLength = 0
		Me._TAPDzlxTxt_5.Name = "_TAPDzlxTxt_5"
		Me._TAPDzlxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzlxTxt_5.Size = New System.Drawing.Size(74, 20)
		Me._TAPDzlxTxt_5.TabIndex = 44
		Me._TAPDzlxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSizxTxt_5
		'
		Me._TAPSizxTxt_5.AcceptsReturn = True
		Me._TAPSizxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSizxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSizxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSizxTxt.SetIndex(Me._TAPSizxTxt_5, CType(5, Short))
		Me._TAPSizxTxt_5.Location = New System.Drawing.Point(64, 203)
		Me._TAPSizxTxt_5.MaxLength = 0
		Me._TAPSizxTxt_5.Name = "_TAPSizxTxt_5"
		Me._TAPSizxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSizxTxt_5.Size = New System.Drawing.Size(61, 20)
		Me._TAPSizxTxt_5.TabIndex = 41
		Me._TAPSizxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsyxTxt_5
		'
		Me._TAPPsyxTxt_5.AcceptsReturn = True
		Me._TAPPsyxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsyxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsyxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsyxTxt.SetIndex(Me._TAPPsyxTxt_5, CType(5, Short))
		Me._TAPPsyxTxt_5.Location = New System.Drawing.Point(202, 203)
		Me._TAPPsyxTxt_5.MaxLength = 0
		Me._TAPPsyxTxt_5.Name = "_TAPPsyxTxt_5"
		Me._TAPPsyxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsyxTxt_5.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsyxTxt_5.TabIndex = 43
		Me._TAPPsyxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsxxTxt_5
		'
		Me._TAPPsxxTxt_5.AcceptsReturn = True
		Me._TAPPsxxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsxxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsxxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsxxTxt.SetIndex(Me._TAPPsxxTxt_5, CType(5, Short))
		Me._TAPPsxxTxt_5.Location = New System.Drawing.Point(133, 203)
		Me._TAPPsxxTxt_5.MaxLength = 0
		Me._TAPPsxxTxt_5.Name = "_TAPPsxxTxt_5"
		Me._TAPPsxxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsxxTxt_5.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsxxTxt_5.TabIndex = 42
		Me._TAPPsxxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSmcxTxt_5
		'
		Me._TAPSmcxTxt_5.AcceptsReturn = True
		Me._TAPSmcxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSmcxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSmcxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSmcxTxt.SetIndex(Me._TAPSmcxTxt_5, CType(5, Short))
		Me._TAPSmcxTxt_5.Location = New System.Drawing.Point(513, 203)
		Me._TAPSmcxTxt_5.MaxLength = 0
		Me._TAPSmcxTxt_5.Name = "_TAPSmcxTxt_5"
		Me._TAPSmcxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSmcxTxt_5.Size = New System.Drawing.Size(37, 20)
		Me._TAPSmcxTxt_5.TabIndex = 46
		Me._TAPSmcxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPEmcxTxt_5
		'
		Me._TAPEmcxTxt_5.AcceptsReturn = True
		Me._TAPEmcxTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._TAPEmcxTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPEmcxTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPEmcxTxt.SetIndex(Me._TAPEmcxTxt_5, CType(5, Short))
		Me._TAPEmcxTxt_5.Location = New System.Drawing.Point(555, 203)
		Me._TAPEmcxTxt_5.MaxLength = 0
		Me._TAPEmcxTxt_5.Name = "_TAPEmcxTxt_5"
		Me._TAPEmcxTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPEmcxTxt_5.Size = New System.Drawing.Size(37, 20)
		Me._TAPEmcxTxt_5.TabIndex = 47
		Me._TAPEmcxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzyxTxt_6
		'
		Me._TAPDzyxTxt_6.AcceptsReturn = True
		Me._TAPDzyxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzyxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzyxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzyxTxt.SetIndex(Me._TAPDzyxTxt_6, CType(6, Short))
		Me._TAPDzyxTxt_6.Location = New System.Drawing.Point(439, 231)
		Me._TAPDzyxTxt_6.MaxLength = 0
		Me._TAPDzyxTxt_6.Name = "_TAPDzyxTxt_6"
		Me._TAPDzyxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzyxTxt_6.Size = New System.Drawing.Size(61, 20)
		Me._TAPDzyxTxt_6.TabIndex = 53
		Me._TAPDzyxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzlxTxt_6
		'
		Me._TAPDzlxTxt_6.AcceptsReturn = True
		Me._TAPDzlxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzlxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzlxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzlxTxt.SetIndex(Me._TAPDzlxTxt_6, CType(6, Short))
		Me._TAPDzlxTxt_6.Location = New System.Drawing.Point(271, 231)
		Me._TAPDzlxTxt_6.MaxLength = 0
		Me._TAPDzlxTxt_6.Name = "_TAPDzlxTxt_6"
		Me._TAPDzlxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzlxTxt_6.Size = New System.Drawing.Size(74, 20)
		Me._TAPDzlxTxt_6.TabIndex = 52
		Me._TAPDzlxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSizxTxt_6
		'
		Me._TAPSizxTxt_6.AcceptsReturn = True
		Me._TAPSizxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSizxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSizxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSizxTxt.SetIndex(Me._TAPSizxTxt_6, CType(6, Short))
		Me._TAPSizxTxt_6.Location = New System.Drawing.Point(64, 231)
		Me._TAPSizxTxt_6.MaxLength = 0
		Me._TAPSizxTxt_6.Name = "_TAPSizxTxt_6"
		Me._TAPSizxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSizxTxt_6.Size = New System.Drawing.Size(61, 20)
		Me._TAPSizxTxt_6.TabIndex = 49
		Me._TAPSizxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsyxTxt_6
		'
		Me._TAPPsyxTxt_6.AcceptsReturn = True
		Me._TAPPsyxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsyxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsyxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsyxTxt.SetIndex(Me._TAPPsyxTxt_6, CType(6, Short))
		Me._TAPPsyxTxt_6.Location = New System.Drawing.Point(202, 231)
		Me._TAPPsyxTxt_6.MaxLength = 0
		Me._TAPPsyxTxt_6.Name = "_TAPPsyxTxt_6"
		Me._TAPPsyxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsyxTxt_6.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsyxTxt_6.TabIndex = 51
		Me._TAPPsyxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsxxTxt_6
		'
		Me._TAPPsxxTxt_6.AcceptsReturn = True
		Me._TAPPsxxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsxxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsxxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsxxTxt.SetIndex(Me._TAPPsxxTxt_6, CType(6, Short))
		Me._TAPPsxxTxt_6.Location = New System.Drawing.Point(133, 231)
		Me._TAPPsxxTxt_6.MaxLength = 0
		Me._TAPPsxxTxt_6.Name = "_TAPPsxxTxt_6"
		Me._TAPPsxxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsxxTxt_6.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsxxTxt_6.TabIndex = 50
		Me._TAPPsxxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSmcxTxt_6
		'
		Me._TAPSmcxTxt_6.AcceptsReturn = True
		Me._TAPSmcxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSmcxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSmcxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSmcxTxt.SetIndex(Me._TAPSmcxTxt_6, CType(6, Short))
		Me._TAPSmcxTxt_6.Location = New System.Drawing.Point(513, 231)
		Me._TAPSmcxTxt_6.MaxLength = 0
		Me._TAPSmcxTxt_6.Name = "_TAPSmcxTxt_6"
		Me._TAPSmcxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSmcxTxt_6.Size = New System.Drawing.Size(37, 20)
		Me._TAPSmcxTxt_6.TabIndex = 54
		Me._TAPSmcxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPEmcxTxt_6
		'
		Me._TAPEmcxTxt_6.AcceptsReturn = True
		Me._TAPEmcxTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._TAPEmcxTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPEmcxTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPEmcxTxt.SetIndex(Me._TAPEmcxTxt_6, CType(6, Short))
		Me._TAPEmcxTxt_6.Location = New System.Drawing.Point(555, 231)
		Me._TAPEmcxTxt_6.MaxLength = 0
		Me._TAPEmcxTxt_6.Name = "_TAPEmcxTxt_6"
		Me._TAPEmcxTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPEmcxTxt_6.Size = New System.Drawing.Size(37, 20)
		Me._TAPEmcxTxt_6.TabIndex = 55
		Me._TAPEmcxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzyxTxt_7
		'
		Me._TAPDzyxTxt_7.AcceptsReturn = True
		Me._TAPDzyxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzyxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzyxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzyxTxt.SetIndex(Me._TAPDzyxTxt_7, CType(7, Short))
		Me._TAPDzyxTxt_7.Location = New System.Drawing.Point(439, 259)
		Me._TAPDzyxTxt_7.MaxLength = 0
		Me._TAPDzyxTxt_7.Name = "_TAPDzyxTxt_7"
		Me._TAPDzyxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzyxTxt_7.Size = New System.Drawing.Size(61, 20)
		Me._TAPDzyxTxt_7.TabIndex = 61
		Me._TAPDzyxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPDzlxTxt_7
		'
		Me._TAPDzlxTxt_7.AcceptsReturn = True
		Me._TAPDzlxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._TAPDzlxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPDzlxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPDzlxTxt.SetIndex(Me._TAPDzlxTxt_7, CType(7, Short))
		Me._TAPDzlxTxt_7.Location = New System.Drawing.Point(271, 259)
		Me._TAPDzlxTxt_7.MaxLength = 0
		Me._TAPDzlxTxt_7.Name = "_TAPDzlxTxt_7"
		Me._TAPDzlxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPDzlxTxt_7.Size = New System.Drawing.Size(74, 20)
		Me._TAPDzlxTxt_7.TabIndex = 60
		Me._TAPDzlxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSizxTxt_7
		'
		Me._TAPSizxTxt_7.AcceptsReturn = True
		Me._TAPSizxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSizxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSizxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSizxTxt.SetIndex(Me._TAPSizxTxt_7, CType(7, Short))
		Me._TAPSizxTxt_7.Location = New System.Drawing.Point(64, 259)
		Me._TAPSizxTxt_7.MaxLength = 0
		Me._TAPSizxTxt_7.Name = "_TAPSizxTxt_7"
		Me._TAPSizxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSizxTxt_7.Size = New System.Drawing.Size(61, 20)
		Me._TAPSizxTxt_7.TabIndex = 57
		Me._TAPSizxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsyxTxt_7
		'
		Me._TAPPsyxTxt_7.AcceptsReturn = True
		Me._TAPPsyxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsyxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsyxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsyxTxt.SetIndex(Me._TAPPsyxTxt_7, CType(7, Short))
		Me._TAPPsyxTxt_7.Location = New System.Drawing.Point(202, 259)
		Me._TAPPsyxTxt_7.MaxLength = 0
		Me._TAPPsyxTxt_7.Name = "_TAPPsyxTxt_7"
		Me._TAPPsyxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsyxTxt_7.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsyxTxt_7.TabIndex = 59
		Me._TAPPsyxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPPsxxTxt_7
		'
		Me._TAPPsxxTxt_7.AcceptsReturn = True
		Me._TAPPsxxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._TAPPsxxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPPsxxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPPsxxTxt.SetIndex(Me._TAPPsxxTxt_7, CType(7, Short))
		Me._TAPPsxxTxt_7.Location = New System.Drawing.Point(133, 259)
		Me._TAPPsxxTxt_7.MaxLength = 0
		Me._TAPPsxxTxt_7.Name = "_TAPPsxxTxt_7"
		Me._TAPPsxxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPPsxxTxt_7.Size = New System.Drawing.Size(61, 20)
		Me._TAPPsxxTxt_7.TabIndex = 58
		Me._TAPPsxxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPSmcxTxt_7
		'
		Me._TAPSmcxTxt_7.AcceptsReturn = True
		Me._TAPSmcxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._TAPSmcxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPSmcxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPSmcxTxt.SetIndex(Me._TAPSmcxTxt_7, CType(7, Short))
		Me._TAPSmcxTxt_7.Location = New System.Drawing.Point(513, 259)
		Me._TAPSmcxTxt_7.MaxLength = 0
		Me._TAPSmcxTxt_7.Name = "_TAPSmcxTxt_7"
		Me._TAPSmcxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPSmcxTxt_7.Size = New System.Drawing.Size(37, 20)
		Me._TAPSmcxTxt_7.TabIndex = 62
		Me._TAPSmcxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TAPEmcxTxt_7
		'
		Me._TAPEmcxTxt_7.AcceptsReturn = True
		Me._TAPEmcxTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._TAPEmcxTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TAPEmcxTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAPEmcxTxt.SetIndex(Me._TAPEmcxTxt_7, CType(7, Short))
		Me._TAPEmcxTxt_7.Location = New System.Drawing.Point(555, 259)
		Me._TAPEmcxTxt_7.MaxLength = 0
		Me._TAPEmcxTxt_7.Name = "_TAPEmcxTxt_7"
		Me._TAPEmcxTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TAPEmcxTxt_7.Size = New System.Drawing.Size(37, 20)
		Me._TAPEmcxTxt_7.TabIndex = 63
		Me._TAPEmcxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label75_1
		'
		Me._Label75_1.AutoSize = True
		Me._Label75_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label75_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_1, CType(1, Short))
		Me._Label75_1.Location = New System.Drawing.Point(357, 42)
		Me._Label75_1.Name = "_Label75_1"
		Me._Label75_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_1.Size = New System.Drawing.Size(29, 12)
		Me._Label75_1.TabIndex = 92
		Me._Label75_1.Text = "右側"
		Me._Label75_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label75_2
		'
		Me._Label75_2.AutoSize = True
		Me._Label75_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_2.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label75_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_2, CType(2, Short))
		Me._Label75_2.Location = New System.Drawing.Point(74, 42)
		Me._Label75_2.Name = "_Label75_2"
		Me._Label75_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_2.Size = New System.Drawing.Size(41, 12)
		Me._Label75_2.TabIndex = 82
		Me._Label75_2.Text = "サイズ"
		Me._Label75_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label75_3
		'
		Me._Label75_3.AutoSize = True
		Me._Label75_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_3.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label75_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_3, CType(3, Short))
		Me._Label75_3.Location = New System.Drawing.Point(128, 21)
		Me._Label75_3.Name = "_Label75_3"
		Me._Label75_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_3.Size = New System.Drawing.Size(77, 12)
		Me._Label75_3.TabIndex = 81
		Me._Label75_3.Text = "取り付け位置"
		Me._Label75_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label75_4
		'
		Me._Label75_4.AutoSize = True
		Me._Label75_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_4.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label75_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_4, CType(4, Short))
		Me._Label75_4.Location = New System.Drawing.Point(224, 42)
		Me._Label75_4.Name = "_Label75_4"
		Me._Label75_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_4.Size = New System.Drawing.Size(17, 12)
		Me._Label75_4.TabIndex = 80
		Me._Label75_4.Text = "Ｙ"
		Me._Label75_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label75_5
		'
		Me._Label75_5.AutoSize = True
		Me._Label75_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_5.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label75_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_5, CType(5, Short))
		Me._Label75_5.Location = New System.Drawing.Point(324, 21)
		Me._Label75_5.Name = "_Label75_5"
		Me._Label75_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_5.Size = New System.Drawing.Size(83, 12)
		Me._Label75_5.TabIndex = 79
		Me._Label75_5.Text = "デッドゾー・"""
		Me._Label75_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label75_7
		'
		Me._Label75_7.AutoSize = True
		Me._Label75_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_7.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label75_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_7, CType(7, Short))
		Me._Label75_7.Location = New System.Drawing.Point(508, 42)
		Me._Label75_7.Name = "_Label75_7"
		Me._Label75_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_7.Size = New System.Drawing.Size(53, 12)
		Me._Label75_7.TabIndex = 78
		Me._Label75_7.Text = "スタート"
		Me._Label75_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label75_9
		'
		Me._Label75_9.AutoSize = True
		Me._Label75_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_9.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label75_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_9, CType(9, Short))
		Me._Label75_9.Location = New System.Drawing.Point(155, 42)
		Me._Label75_9.Name = "_Label75_9"
		Me._Label75_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_9.Size = New System.Drawing.Size(17, 12)
		Me._Label75_9.TabIndex = 77
		Me._Label75_9.Text = "Ｘ"
		Me._Label75_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label75_10
		'
		Me._Label75_10.AutoSize = True
		Me._Label75_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_10.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label75_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_10, CType(10, Short))
		Me._Label75_10.Location = New System.Drawing.Point(256, 42)
		Me._Label75_10.Name = "_Label75_10"
		Me._Label75_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_10.Size = New System.Drawing.Size(29, 12)
		Me._Label75_10.TabIndex = 76
		Me._Label75_10.Text = "左側"
		Me._Label75_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label75_11
		'
		Me._Label75_11.AutoSize = True
		Me._Label75_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_11.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label75_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_11, CType(11, Short))
		Me._Label75_11.Location = New System.Drawing.Point(466, 42)
		Me._Label75_11.Name = "_Label75_11"
		Me._Label75_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_11.Size = New System.Drawing.Size(29, 12)
		Me._Label75_11.TabIndex = 75
		Me._Label75_11.Text = "高さ"
		Me._Label75_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label75_12
		'
		Me._Label75_12.AutoSize = True
		Me._Label75_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_12.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label75_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_12, CType(12, Short))
		Me._Label75_12.Location = New System.Drawing.Point(521, 21)
		Me._Label75_12.Name = "_Label75_12"
		Me._Label75_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_12.Size = New System.Drawing.Size(53, 12)
		Me._Label75_12.TabIndex = 74
		Me._Label75_12.Text = "Ｍコード"
		Me._Label75_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label75_6
		'
		Me._Label75_6.AutoSize = True
		Me._Label75_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_6, CType(6, Short))
		Me._Label75_6.Location = New System.Drawing.Point(25, 64)
		Me._Label75_6.Name = "_Label75_6"
		Me._Label75_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_6.Size = New System.Drawing.Size(27, 13)
		Me._Label75_6.TabIndex = 73
		Me._Label75_6.Text = "第１"
		'
		'_Label75_13
		'
		Me._Label75_13.AutoSize = True
		Me._Label75_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_13, CType(13, Short))
		Me._Label75_13.Location = New System.Drawing.Point(25, 94)
		Me._Label75_13.Name = "_Label75_13"
		Me._Label75_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_13.Size = New System.Drawing.Size(27, 13)
		Me._Label75_13.TabIndex = 72
		Me._Label75_13.Text = "第２"
		'
		'_Label75_14
		'
		Me._Label75_14.AutoSize = True
		Me._Label75_14.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_14, CType(14, Short))
		Me._Label75_14.Location = New System.Drawing.Point(25, 122)
		Me._Label75_14.Name = "_Label75_14"
		Me._Label75_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_14.Size = New System.Drawing.Size(27, 13)
		Me._Label75_14.TabIndex = 71
		Me._Label75_14.Text = "第３"
		'
		'_Label75_15
		'
		Me._Label75_15.AutoSize = True
		Me._Label75_15.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_15, CType(15, Short))
		Me._Label75_15.Location = New System.Drawing.Point(25, 150)
		Me._Label75_15.Name = "_Label75_15"
		Me._Label75_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_15.Size = New System.Drawing.Size(27, 13)
		Me._Label75_15.TabIndex = 70
		Me._Label75_15.Text = "第４"
		'
		'_Label75_16
		'
		Me._Label75_16.AutoSize = True
		Me._Label75_16.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_16, CType(16, Short))
		Me._Label75_16.Location = New System.Drawing.Point(25, 178)
		Me._Label75_16.Name = "_Label75_16"
		Me._Label75_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_16.Size = New System.Drawing.Size(27, 13)
		Me._Label75_16.TabIndex = 69
		Me._Label75_16.Text = "第５"
		'
		'_Label75_17
		'
		Me._Label75_17.AutoSize = True
		Me._Label75_17.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_17, CType(17, Short))
		Me._Label75_17.Location = New System.Drawing.Point(25, 206)
		Me._Label75_17.Name = "_Label75_17"
		Me._Label75_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_17.Size = New System.Drawing.Size(27, 13)
		Me._Label75_17.TabIndex = 68
		Me._Label75_17.Text = "第６"
		'
		'_Label75_18
		'
		Me._Label75_18.AutoSize = True
		Me._Label75_18.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_18, CType(18, Short))
		Me._Label75_18.Location = New System.Drawing.Point(25, 234)
		Me._Label75_18.Name = "_Label75_18"
		Me._Label75_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_18.Size = New System.Drawing.Size(27, 13)
		Me._Label75_18.TabIndex = 67
		Me._Label75_18.Text = "第７"
		'
		'_Label75_19
		'
		Me._Label75_19.AutoSize = True
		Me._Label75_19.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_19, CType(19, Short))
		Me._Label75_19.Location = New System.Drawing.Point(25, 262)
		Me._Label75_19.Name = "_Label75_19"
		Me._Label75_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_19.Size = New System.Drawing.Size(27, 13)
		Me._Label75_19.TabIndex = 66
		Me._Label75_19.Text = "第８"
		'
		'_Label75_0
		'
		Me._Label75_0.AutoSize = True
		Me._Label75_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label75_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label75_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label75_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.SetIndex(Me._Label75_0, CType(0, Short))
		Me._Label75_0.Location = New System.Drawing.Point(555, 42)
		Me._Label75_0.Name = "_Label75_0"
		Me._Label75_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label75_0.Size = New System.Drawing.Size(11, 12)
		Me._Label75_0.TabIndex = 65
		Me._Label75_0.Text = " "
		Me._Label75_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
		Me.NonDataLbl.TabIndex = 83
		Me.NonDataLbl.Text = "データがありません"
		'
		'TapinForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(700, 525)
		Me.Controls.Add(BasePicTapin)
		Me.Controls.Add(NonDataLbl)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(56, 109)
		Me.Name = "TapinForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		Me.BasePicTapin.ResumeLayout(False)
		Me.BasePicTapin.PerformLayout()
		CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TAPDzlxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TAPDzrxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TAPDzxxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TAPDzyxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TAPEmcxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TAPPsxxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TAPPsyxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TAPSizxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TAPSmcxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TapinChk, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
