<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class SubPunchInfForm
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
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
	Public WithEvents TnoTxt As GARLEVEL.TextBoxEx
	Public WithEvents Proc_y_minTxt As GARLEVEL.TextBoxEx
	Public WithEvents Proc_x_minTxt As GARLEVEL.TextBoxEx
	Public WithEvents Proc_y_maxTxt As GARLEVEL.TextBoxEx
	Public WithEvents Proc_x_maxTxt As GARLEVEL.TextBoxEx
	Public WithEvents Proc_y_minLbl As System.Windows.Forms.Label
	Public WithEvents Proc_x_minLbl As System.Windows.Forms.Label
	Public WithEvents MinLbl As System.Windows.Forms.Label
	Public WithEvents MaxLbl As System.Windows.Forms.Label
	Public WithEvents ProcFrm As System.Windows.Forms.GroupBox
	Public WithEvents Inst_position_xTxt As GARLEVEL.TextBoxEx
	Public WithEvents Inst_position_yTxt As GARLEVEL.TextBoxEx
	Public WithEvents Inst_position_xLbl As System.Windows.Forms.Label
	Public WithEvents Inst_position_yLbl As System.Windows.Forms.Label
	Public WithEvents InstFrm As System.Windows.Forms.GroupBox
	Public WithEvents ShapeCmb As GARLEVEL.ComboBoxEx
	Public WithEvents RangeCmb As GARLEVEL.ComboBoxEx
	Public WithEvents Size_yTxt As GARLEVEL.TextBoxEx
	Public WithEvents Size_xTxt As GARLEVEL.TextBoxEx
	Public WithEvents Size_yLbl As System.Windows.Forms.Label
	Public WithEvents Size_xLbl As System.Windows.Forms.Label
	Public WithEvents SizeFrm As System.Windows.Forms.GroupBox
	Public WithEvents Proc_angleTxt As GARLEVEL.TextBoxEx
	Public WithEvents Sub_UseCmb As GARLEVEL.ComboBoxEx
	Public WithEvents Station_typeCmb As GARLEVEL.ComboBoxEx
	Public WithEvents Press_abilityTxt As GARLEVEL.TextBoxEx
	Public WithEvents TnoLbl As System.Windows.Forms.Label
	Public WithEvents ShapeLbl As System.Windows.Forms.Label
	Public WithEvents RangeLbl As System.Windows.Forms.Label
	Public WithEvents Proc_angleLbl As System.Windows.Forms.Label
	Public WithEvents Sub_UseLbl As System.Windows.Forms.Label
	Public WithEvents Station_typeLbl As System.Windows.Forms.Label
	Public WithEvents Press_abilityLbl As System.Windows.Forms.Label
	Public WithEvents SubPunchPic As System.Windows.Forms.Panel
	Public WithEvents CancelBtn As System.Windows.Forms.Button
	Public WithEvents OkBtn As System.Windows.Forms.Button
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SubPunchInfForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SubPunchPic = New System.Windows.Forms.Panel()
        Me.TnoTxt = New GARLEVEL.TextBoxEx()
        Me.ProcFrm = New System.Windows.Forms.GroupBox()
        Me.Proc_y_minTxt = New GARLEVEL.TextBoxEx()
        Me.Proc_x_minTxt = New GARLEVEL.TextBoxEx()
        Me.Proc_y_maxTxt = New GARLEVEL.TextBoxEx()
        Me.Proc_x_maxTxt = New GARLEVEL.TextBoxEx()
        Me.Proc_y_minLbl = New System.Windows.Forms.Label()
        Me.Proc_x_minLbl = New System.Windows.Forms.Label()
        Me.MinLbl = New System.Windows.Forms.Label()
        Me.MaxLbl = New System.Windows.Forms.Label()
        Me.InstFrm = New System.Windows.Forms.GroupBox()
        Me.Inst_position_xTxt = New GARLEVEL.TextBoxEx()
        Me.Inst_position_yTxt = New GARLEVEL.TextBoxEx()
        Me.Inst_position_xLbl = New System.Windows.Forms.Label()
        Me.Inst_position_yLbl = New System.Windows.Forms.Label()
        Me.ShapeCmb = New GARLEVEL.ComboBoxEx()
        Me.RangeCmb = New GARLEVEL.ComboBoxEx()
        Me.SizeFrm = New System.Windows.Forms.GroupBox()
        Me.Size_yTxt = New GARLEVEL.TextBoxEx()
        Me.Size_xTxt = New GARLEVEL.TextBoxEx()
        Me.Size_yLbl = New System.Windows.Forms.Label()
        Me.Size_xLbl = New System.Windows.Forms.Label()
        Me.Proc_angleTxt = New GARLEVEL.TextBoxEx()
        Me.Sub_UseCmb = New GARLEVEL.ComboBoxEx()
        Me.Station_typeCmb = New GARLEVEL.ComboBoxEx()
        Me.Press_abilityTxt = New GARLEVEL.TextBoxEx()
        Me.TnoLbl = New System.Windows.Forms.Label()
        Me.ShapeLbl = New System.Windows.Forms.Label()
        Me.RangeLbl = New System.Windows.Forms.Label()
        Me.Proc_angleLbl = New System.Windows.Forms.Label()
        Me.Sub_UseLbl = New System.Windows.Forms.Label()
        Me.Station_typeLbl = New System.Windows.Forms.Label()
        Me.Press_abilityLbl = New System.Windows.Forms.Label()
        Me.CancelBtn = New System.Windows.Forms.Button()
        Me.OkBtn = New System.Windows.Forms.Button()
        Me.SubPunchPic.SuspendLayout()
        Me.ProcFrm.SuspendLayout()
        Me.InstFrm.SuspendLayout()
        Me.SizeFrm.SuspendLayout()
        Me.SuspendLayout()
        '
        'SubPunchPic
        '
        Me.SubPunchPic.BackColor = System.Drawing.SystemColors.Control
        Me.SubPunchPic.Controls.Add(Me.TnoTxt)
        Me.SubPunchPic.Controls.Add(Me.ProcFrm)
        Me.SubPunchPic.Controls.Add(Me.InstFrm)
        Me.SubPunchPic.Controls.Add(Me.ShapeCmb)
        Me.SubPunchPic.Controls.Add(Me.RangeCmb)
        Me.SubPunchPic.Controls.Add(Me.SizeFrm)
        Me.SubPunchPic.Controls.Add(Me.Proc_angleTxt)
        Me.SubPunchPic.Controls.Add(Me.Sub_UseCmb)
        Me.SubPunchPic.Controls.Add(Me.Station_typeCmb)
        Me.SubPunchPic.Controls.Add(Me.Press_abilityTxt)
        Me.SubPunchPic.Controls.Add(Me.TnoLbl)
        Me.SubPunchPic.Controls.Add(Me.ShapeLbl)
        Me.SubPunchPic.Controls.Add(Me.RangeLbl)
        Me.SubPunchPic.Controls.Add(Me.Proc_angleLbl)
        Me.SubPunchPic.Controls.Add(Me.Sub_UseLbl)
        Me.SubPunchPic.Controls.Add(Me.Station_typeLbl)
        Me.SubPunchPic.Controls.Add(Me.Press_abilityLbl)
        Me.SubPunchPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.SubPunchPic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubPunchPic.Location = New System.Drawing.Point(0, 0)
        Me.SubPunchPic.Name = "SubPunchPic"
        Me.SubPunchPic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SubPunchPic.Size = New System.Drawing.Size(718, 289)
        Me.SubPunchPic.TabIndex = 20
        Me.SubPunchPic.TabStop = True
        '
        'TnoTxt
        '
        Me.TnoTxt.AcceptsReturn = True
        Me.TnoTxt.BackColor = System.Drawing.SystemColors.Window
        Me.TnoTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TnoTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TnoTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TnoTxt.Location = New System.Drawing.Point(72, 9)
        Me.TnoTxt.MaxLength = 0
        Me.TnoTxt.Name = "TnoTxt"
        Me.TnoTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TnoTxt.Size = New System.Drawing.Size(73, 19)
        Me.TnoTxt.TabIndex = 0
        '
        'ProcFrm
        '
        Me.ProcFrm.BackColor = System.Drawing.SystemColors.Control
        Me.ProcFrm.Controls.Add(Me.Proc_y_minTxt)
        Me.ProcFrm.Controls.Add(Me.Proc_x_minTxt)
        Me.ProcFrm.Controls.Add(Me.Proc_y_maxTxt)
        Me.ProcFrm.Controls.Add(Me.Proc_x_maxTxt)
        Me.ProcFrm.Controls.Add(Me.Proc_y_minLbl)
        Me.ProcFrm.Controls.Add(Me.Proc_x_minLbl)
        Me.ProcFrm.Controls.Add(Me.MinLbl)
        Me.ProcFrm.Controls.Add(Me.MaxLbl)
        Me.ProcFrm.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProcFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ProcFrm.Location = New System.Drawing.Point(8, 40)
        Me.ProcFrm.Name = "ProcFrm"
        Me.ProcFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcFrm.Size = New System.Drawing.Size(289, 105)
        Me.ProcFrm.TabIndex = 1
        Me.ProcFrm.TabStop = False
        Me.ProcFrm.Text = " "
        '
        'Proc_y_minTxt
        '
        Me.Proc_y_minTxt.AcceptsReturn = True
        Me.Proc_y_minTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Proc_y_minTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Proc_y_minTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Proc_y_minTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Proc_y_minTxt.Location = New System.Drawing.Point(32, 64)
        Me.Proc_y_minTxt.MaxLength = 0
        Me.Proc_y_minTxt.Name = "Proc_y_minTxt"
        Me.Proc_y_minTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Proc_y_minTxt.Size = New System.Drawing.Size(97, 19)
        Me.Proc_y_minTxt.TabIndex = 4
        Me.Proc_y_minTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Proc_x_minTxt
        '
        Me.Proc_x_minTxt.AcceptsReturn = True
        Me.Proc_x_minTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Proc_x_minTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Proc_x_minTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Proc_x_minTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Proc_x_minTxt.Location = New System.Drawing.Point(32, 40)
        Me.Proc_x_minTxt.MaxLength = 0
        Me.Proc_x_minTxt.Name = "Proc_x_minTxt"
        Me.Proc_x_minTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Proc_x_minTxt.Size = New System.Drawing.Size(97, 19)
        Me.Proc_x_minTxt.TabIndex = 2
        Me.Proc_x_minTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Proc_y_maxTxt
        '
        Me.Proc_y_maxTxt.AcceptsReturn = True
        Me.Proc_y_maxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Proc_y_maxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Proc_y_maxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Proc_y_maxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Proc_y_maxTxt.Location = New System.Drawing.Point(168, 64)
        Me.Proc_y_maxTxt.MaxLength = 0
        Me.Proc_y_maxTxt.Name = "Proc_y_maxTxt"
        Me.Proc_y_maxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Proc_y_maxTxt.Size = New System.Drawing.Size(97, 19)
        Me.Proc_y_maxTxt.TabIndex = 5
        Me.Proc_y_maxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Proc_x_maxTxt
        '
        Me.Proc_x_maxTxt.AcceptsReturn = True
        Me.Proc_x_maxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Proc_x_maxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Proc_x_maxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Proc_x_maxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Proc_x_maxTxt.Location = New System.Drawing.Point(168, 40)
        Me.Proc_x_maxTxt.MaxLength = 0
        Me.Proc_x_maxTxt.Name = "Proc_x_maxTxt"
        Me.Proc_x_maxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Proc_x_maxTxt.Size = New System.Drawing.Size(97, 19)
        Me.Proc_x_maxTxt.TabIndex = 3
        Me.Proc_x_maxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Proc_y_minLbl
        '
        Me.Proc_y_minLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Proc_y_minLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Proc_y_minLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Proc_y_minLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Proc_y_minLbl.Location = New System.Drawing.Point(16, 68)
        Me.Proc_y_minLbl.Name = "Proc_y_minLbl"
        Me.Proc_y_minLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Proc_y_minLbl.Size = New System.Drawing.Size(17, 17)
        Me.Proc_y_minLbl.TabIndex = 28
        Me.Proc_y_minLbl.Text = "Y"
        '
        'Proc_x_minLbl
        '
        Me.Proc_x_minLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Proc_x_minLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Proc_x_minLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Proc_x_minLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Proc_x_minLbl.Location = New System.Drawing.Point(16, 44)
        Me.Proc_x_minLbl.Name = "Proc_x_minLbl"
        Me.Proc_x_minLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Proc_x_minLbl.Size = New System.Drawing.Size(17, 17)
        Me.Proc_x_minLbl.TabIndex = 27
        Me.Proc_x_minLbl.Text = "X"
        '
        'MinLbl
        '
        Me.MinLbl.BackColor = System.Drawing.SystemColors.Control
        Me.MinLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.MinLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MinLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MinLbl.Location = New System.Drawing.Point(32, 24)
        Me.MinLbl.Name = "MinLbl"
        Me.MinLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MinLbl.Size = New System.Drawing.Size(97, 17)
        Me.MinLbl.TabIndex = 26
        Me.MinLbl.Text = "最小"
        Me.MinLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MaxLbl
        '
        Me.MaxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.MaxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaxLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaxLbl.Location = New System.Drawing.Point(168, 24)
        Me.MaxLbl.Name = "MaxLbl"
        Me.MaxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaxLbl.Size = New System.Drawing.Size(97, 17)
        Me.MaxLbl.TabIndex = 25
        Me.MaxLbl.Text = "最大"
        Me.MaxLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'InstFrm
        '
        Me.InstFrm.BackColor = System.Drawing.SystemColors.Control
        Me.InstFrm.Controls.Add(Me.Inst_position_xTxt)
        Me.InstFrm.Controls.Add(Me.Inst_position_yTxt)
        Me.InstFrm.Controls.Add(Me.Inst_position_xLbl)
        Me.InstFrm.Controls.Add(Me.Inst_position_yLbl)
        Me.InstFrm.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InstFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InstFrm.Location = New System.Drawing.Point(8, 152)
        Me.InstFrm.Name = "InstFrm"
        Me.InstFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InstFrm.Size = New System.Drawing.Size(289, 65)
        Me.InstFrm.TabIndex = 6
        Me.InstFrm.TabStop = False
        Me.InstFrm.Text = "取り付け位置"
        '
        'Inst_position_xTxt
        '
        Me.Inst_position_xTxt.AcceptsReturn = True
        Me.Inst_position_xTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Inst_position_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Inst_position_xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Inst_position_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Inst_position_xTxt.Location = New System.Drawing.Point(32, 24)
        Me.Inst_position_xTxt.MaxLength = 0
        Me.Inst_position_xTxt.Name = "Inst_position_xTxt"
        Me.Inst_position_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Inst_position_xTxt.Size = New System.Drawing.Size(97, 19)
        Me.Inst_position_xTxt.TabIndex = 7
        Me.Inst_position_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Inst_position_yTxt
        '
        Me.Inst_position_yTxt.AcceptsReturn = True
        Me.Inst_position_yTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Inst_position_yTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Inst_position_yTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Inst_position_yTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Inst_position_yTxt.Location = New System.Drawing.Point(168, 24)
        Me.Inst_position_yTxt.MaxLength = 0
        Me.Inst_position_yTxt.Name = "Inst_position_yTxt"
        Me.Inst_position_yTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Inst_position_yTxt.Size = New System.Drawing.Size(97, 19)
        Me.Inst_position_yTxt.TabIndex = 8
        Me.Inst_position_yTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Inst_position_xLbl
        '
        Me.Inst_position_xLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Inst_position_xLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Inst_position_xLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Inst_position_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Inst_position_xLbl.Location = New System.Drawing.Point(16, 28)
        Me.Inst_position_xLbl.Name = "Inst_position_xLbl"
        Me.Inst_position_xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Inst_position_xLbl.Size = New System.Drawing.Size(17, 17)
        Me.Inst_position_xLbl.TabIndex = 24
        Me.Inst_position_xLbl.Text = "X"
        '
        'Inst_position_yLbl
        '
        Me.Inst_position_yLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Inst_position_yLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Inst_position_yLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Inst_position_yLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Inst_position_yLbl.Location = New System.Drawing.Point(152, 28)
        Me.Inst_position_yLbl.Name = "Inst_position_yLbl"
        Me.Inst_position_yLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Inst_position_yLbl.Size = New System.Drawing.Size(17, 17)
        Me.Inst_position_yLbl.TabIndex = 23
        Me.Inst_position_yLbl.Text = "Y"
        '
        'ShapeCmb
        '
        Me.ShapeCmb.BackColor = System.Drawing.SystemColors.Window
        Me.ShapeCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShapeCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShapeCmb.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ShapeCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ShapeCmb.Location = New System.Drawing.Point(88, 232)
        Me.ShapeCmb.Name = "ShapeCmb"
        Me.ShapeCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShapeCmb.Size = New System.Drawing.Size(169, 20)
        Me.ShapeCmb.TabIndex = 9
        '
        'RangeCmb
        '
        Me.RangeCmb.BackColor = System.Drawing.SystemColors.Window
        Me.RangeCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.RangeCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RangeCmb.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RangeCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RangeCmb.Location = New System.Drawing.Point(88, 256)
        Me.RangeCmb.Name = "RangeCmb"
        Me.RangeCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RangeCmb.Size = New System.Drawing.Size(169, 20)
        Me.RangeCmb.TabIndex = 10
        '
        'SizeFrm
        '
        Me.SizeFrm.BackColor = System.Drawing.SystemColors.Control
        Me.SizeFrm.Controls.Add(Me.Size_yTxt)
        Me.SizeFrm.Controls.Add(Me.Size_xTxt)
        Me.SizeFrm.Controls.Add(Me.Size_yLbl)
        Me.SizeFrm.Controls.Add(Me.Size_xLbl)
        Me.SizeFrm.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SizeFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SizeFrm.Location = New System.Drawing.Point(312, 40)
        Me.SizeFrm.Name = "SizeFrm"
        Me.SizeFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeFrm.Size = New System.Drawing.Size(289, 57)
        Me.SizeFrm.TabIndex = 11
        Me.SizeFrm.TabStop = False
        Me.SizeFrm.Text = "寸法"
        '
        'Size_yTxt
        '
        Me.Size_yTxt.AcceptsReturn = True
        Me.Size_yTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Size_yTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Size_yTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Size_yTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Size_yTxt.Location = New System.Drawing.Point(168, 24)
        Me.Size_yTxt.MaxLength = 0
        Me.Size_yTxt.Name = "Size_yTxt"
        Me.Size_yTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Size_yTxt.Size = New System.Drawing.Size(97, 19)
        Me.Size_yTxt.TabIndex = 13
        Me.Size_yTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Size_xTxt
        '
        Me.Size_xTxt.AcceptsReturn = True
        Me.Size_xTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Size_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Size_xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Size_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Size_xTxt.Location = New System.Drawing.Point(32, 24)
        Me.Size_xTxt.MaxLength = 0
        Me.Size_xTxt.Name = "Size_xTxt"
        Me.Size_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Size_xTxt.Size = New System.Drawing.Size(97, 19)
        Me.Size_xTxt.TabIndex = 12
        Me.Size_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Size_yLbl
        '
        Me.Size_yLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Size_yLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Size_yLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Size_yLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Size_yLbl.Location = New System.Drawing.Point(152, 28)
        Me.Size_yLbl.Name = "Size_yLbl"
        Me.Size_yLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Size_yLbl.Size = New System.Drawing.Size(17, 17)
        Me.Size_yLbl.TabIndex = 22
        Me.Size_yLbl.Text = "Y"
        '
        'Size_xLbl
        '
        Me.Size_xLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Size_xLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Size_xLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Size_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Size_xLbl.Location = New System.Drawing.Point(16, 28)
        Me.Size_xLbl.Name = "Size_xLbl"
        Me.Size_xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Size_xLbl.Size = New System.Drawing.Size(17, 17)
        Me.Size_xLbl.TabIndex = 21
        Me.Size_xLbl.Text = "X"
        '
        'Proc_angleTxt
        '
        Me.Proc_angleTxt.AcceptsReturn = True
        Me.Proc_angleTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Proc_angleTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Proc_angleTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Proc_angleTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Proc_angleTxt.Location = New System.Drawing.Point(397, 120)
        Me.Proc_angleTxt.MaxLength = 0
        Me.Proc_angleTxt.Name = "Proc_angleTxt"
        Me.Proc_angleTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Proc_angleTxt.Size = New System.Drawing.Size(90, 19)
        Me.Proc_angleTxt.TabIndex = 14
        '
        'Sub_UseCmb
        '
        Me.Sub_UseCmb.BackColor = System.Drawing.SystemColors.Window
        Me.Sub_UseCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.Sub_UseCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Sub_UseCmb.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sub_UseCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Sub_UseCmb.Location = New System.Drawing.Point(397, 144)
        Me.Sub_UseCmb.Name = "Sub_UseCmb"
        Me.Sub_UseCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Sub_UseCmb.Size = New System.Drawing.Size(318, 20)
        Me.Sub_UseCmb.TabIndex = 15
        '
        'Station_typeCmb
        '
        Me.Station_typeCmb.BackColor = System.Drawing.SystemColors.Window
        Me.Station_typeCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.Station_typeCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Station_typeCmb.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Station_typeCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Station_typeCmb.Location = New System.Drawing.Point(397, 168)
        Me.Station_typeCmb.Name = "Station_typeCmb"
        Me.Station_typeCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Station_typeCmb.Size = New System.Drawing.Size(169, 20)
        Me.Station_typeCmb.TabIndex = 16
        '
        'Press_abilityTxt
        '
        Me.Press_abilityTxt.AcceptsReturn = True
        Me.Press_abilityTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Press_abilityTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Press_abilityTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Press_abilityTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Press_abilityTxt.Location = New System.Drawing.Point(397, 194)
        Me.Press_abilityTxt.MaxLength = 0
        Me.Press_abilityTxt.Name = "Press_abilityTxt"
        Me.Press_abilityTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Press_abilityTxt.Size = New System.Drawing.Size(90, 19)
        Me.Press_abilityTxt.TabIndex = 17
        Me.Press_abilityTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TnoLbl
        '
        Me.TnoLbl.BackColor = System.Drawing.SystemColors.Control
        Me.TnoLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TnoLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TnoLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TnoLbl.Location = New System.Drawing.Point(8, 12)
        Me.TnoLbl.Name = "TnoLbl"
        Me.TnoLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TnoLbl.Size = New System.Drawing.Size(49, 17)
        Me.TnoLbl.TabIndex = 35
        Me.TnoLbl.Text = " "
        '
        'ShapeLbl
        '
        Me.ShapeLbl.BackColor = System.Drawing.SystemColors.Control
        Me.ShapeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShapeLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ShapeLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShapeLbl.Location = New System.Drawing.Point(8, 236)
        Me.ShapeLbl.Name = "ShapeLbl"
        Me.ShapeLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShapeLbl.Size = New System.Drawing.Size(81, 17)
        Me.ShapeLbl.TabIndex = 34
        Me.ShapeLbl.Text = "形状"
        '
        'RangeLbl
        '
        Me.RangeLbl.BackColor = System.Drawing.SystemColors.Control
        Me.RangeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.RangeLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RangeLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RangeLbl.Location = New System.Drawing.Point(8, 260)
        Me.RangeLbl.Name = "RangeLbl"
        Me.RangeLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RangeLbl.Size = New System.Drawing.Size(81, 17)
        Me.RangeLbl.TabIndex = 33
        Me.RangeLbl.Text = " "
        '
        'Proc_angleLbl
        '
        Me.Proc_angleLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Proc_angleLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Proc_angleLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Proc_angleLbl.Location = New System.Drawing.Point(301, 124)
        Me.Proc_angleLbl.Name = "Proc_angleLbl"
        Me.Proc_angleLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Proc_angleLbl.Size = New System.Drawing.Size(97, 17)
        Me.Proc_angleLbl.TabIndex = 32
        Me.Proc_angleLbl.Text = " "
        '
        'Sub_UseLbl
        '
        Me.Sub_UseLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sub_UseLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Sub_UseLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sub_UseLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Sub_UseLbl.Location = New System.Drawing.Point(301, 152)
        Me.Sub_UseLbl.Name = "Sub_UseLbl"
        Me.Sub_UseLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Sub_UseLbl.Size = New System.Drawing.Size(97, 17)
        Me.Sub_UseLbl.TabIndex = 31
        Me.Sub_UseLbl.Text = " "
        '
        'Station_typeLbl
        '
        Me.Station_typeLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Station_typeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Station_typeLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Station_typeLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Station_typeLbl.Location = New System.Drawing.Point(301, 172)
        Me.Station_typeLbl.Name = "Station_typeLbl"
        Me.Station_typeLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Station_typeLbl.Size = New System.Drawing.Size(97, 17)
        Me.Station_typeLbl.TabIndex = 30
        Me.Station_typeLbl.Text = "ｽﾃｰｼｮﾝﾀｲﾌﾟ"
        '
        'Press_abilityLbl
        '
        Me.Press_abilityLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Press_abilityLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Press_abilityLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Press_abilityLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Press_abilityLbl.Location = New System.Drawing.Point(301, 196)
        Me.Press_abilityLbl.Name = "Press_abilityLbl"
        Me.Press_abilityLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Press_abilityLbl.Size = New System.Drawing.Size(97, 32)
        Me.Press_abilityLbl.TabIndex = 29
        Me.Press_abilityLbl.Text = " "
        '
        'CancelBtn
        '
        Me.CancelBtn.BackColor = System.Drawing.SystemColors.Control
        Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelBtn.Location = New System.Drawing.Point(484, 304)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelBtn.Size = New System.Drawing.Size(109, 25)
        Me.CancelBtn.TabIndex = 19
        Me.CancelBtn.Text = "ｷｬﾝｾﾙ"
        Me.CancelBtn.UseVisualStyleBackColor = False
        '
        'OkBtn
        '
        Me.OkBtn.BackColor = System.Drawing.SystemColors.Control
        Me.OkBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.OkBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OkBtn.Location = New System.Drawing.Point(368, 304)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OkBtn.Size = New System.Drawing.Size(101, 25)
        Me.OkBtn.TabIndex = 18
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = False
        '
        'SubPunchInfForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(720, 338)
        Me.Controls.Add(Me.SubPunchPic)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(146, 121)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SubPunchInfForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " "
        Me.SubPunchPic.ResumeLayout(False)
        Me.SubPunchPic.PerformLayout()
        Me.ProcFrm.ResumeLayout(False)
        Me.ProcFrm.PerformLayout()
        Me.InstFrm.ResumeLayout(False)
        Me.InstFrm.PerformLayout()
        Me.SizeFrm.ResumeLayout(False)
        Me.SizeFrm.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
