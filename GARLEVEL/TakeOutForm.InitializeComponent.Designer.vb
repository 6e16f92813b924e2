Partial Class TakeOutForm
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.SubPunchInfBtn = New System.Windows.Forms.Button
		Me.SensorBtn = New System.Windows.Forms.Button
		Me.PadInfBtn = New System.Windows.Forms.Button
		Me.RailInfBtn = New System.Windows.Forms.Button
		Me.BasePicTkout = New System.Windows.Forms.Panel
		Me.MoveRangeInfFrm = New System.Windows.Forms.GroupBox
		Me.RTR_Y_MaxTxt = New Module1.TextBoxEx
		Me.RTR_Y_MinTxt = New Module1.TextBoxEx
		Me.RRR_MquantTxt = New Module1.TextBoxEx
		Me.RRR_Mcon_xTxt = New Module1.TextBoxEx
		Me.FTR_Parts_dTxt = New Module1.TextBoxEx
		Me.FTR_MquantTxt = New Module1.TextBoxEx
		Me.FTR_Mcon_xTxt = New Module1.TextBoxEx
		Me.PUP_MquantTxt = New Module1.TextBoxEx
		Me.PUP_Mcon_yTxt = New Module1.TextBoxEx
		Me.PUP_Mcon_xTxt = New Module1.TextBoxEx
		Me.RTR_Y_MaxLbl = New System.Windows.Forms.Label
		Me.RTR_Y_MinLbl = New System.Windows.Forms.Label
		Me.RRR_MquantLbl = New System.Windows.Forms.Label
		Me.RRR_Mcon_xLbl = New System.Windows.Forms.Label
		Me.FTR_Parts_dLbl = New System.Windows.Forms.Label
		Me.FTR_MquantLbl = New System.Windows.Forms.Label
		Me.FTR_Mcon_xLbl = New System.Windows.Forms.Label
		Me.PUP_MquantLbl = New System.Windows.Forms.Label
		Me.PUP_Mcon_yLbl = New System.Windows.Forms.Label
		Me.PUP_Mcon_xLbl = New System.Windows.Forms.Label
		Me.FormatChkFrm = New System.Windows.Forms.GroupBox
		Me.Add_a_maxTxt = New Module1.TextBoxEx
		Me.Add_a_minTxt = New Module1.TextBoxEx
		Me.Add_v_maxTxt = New Module1.TextBoxEx
		Me.Add_v_minTxt = New Module1.TextBoxEx
		Me.Add_v_stdTxt = New Module1.TextBoxEx
		Me.Add_h_maxTxt = New Module1.TextBoxEx
		Me.Add_h_minTxt = New Module1.TextBoxEx
		Me.Add_h_stdTxt = New Module1.TextBoxEx
		Me.Add_j_maxTxt = New Module1.TextBoxEx
		Me.Add_j_minTxt = New Module1.TextBoxEx
		Me.Add_iTxt = New Module1.TextBoxEx
		Me.Add_a_maxLbl = New System.Windows.Forms.Label
		Me.Add_a_minLbl = New System.Windows.Forms.Label
		Me.Add_v_maxLbl = New System.Windows.Forms.Label
		Me.Add_v_minLbl = New System.Windows.Forms.Label
		Me.Add_v_stdLbl = New System.Windows.Forms.Label
		Me.Add_h_maxLbl = New System.Windows.Forms.Label
		Me.Add_h_minLbl = New System.Windows.Forms.Label
		Me.Add_h_stdLbl = New System.Windows.Forms.Label
		Me.Add_j_maxLbl = New System.Windows.Forms.Label
		Me.Add_j_minLbl = New System.Windows.Forms.Label
		Me.Add_iLbl = New System.Windows.Forms.Label
		Me.AdPadConMngFrm = New System.Windows.Forms.GroupBox
		Me.Sensor_numberDspLbl = New System.Windows.Forms.Label
		Me.Sensor_numberLbl = New System.Windows.Forms.Label
		Me.Group_numberDspLbl = New System.Windows.Forms.Label
		Me.Group_numberLbl = New System.Windows.Forms.Label
		Me.RailMngFrm = New System.Windows.Forms.GroupBox
		Me.Tk_kindDspCmb = New Module1.ComboBoxEx
		Me.Final_cut_devCmb = New Module1.ComboBoxEx
		Me.Ad_std_yTxt = New Module1.TextBoxEx
		Me.Ad_std_xTxt = New Module1.TextBoxEx
		Me.Final_cutdevLbl = New System.Windows.Forms.Label
		Me.Ad_std_yLbl = New System.Windows.Forms.Label
		Me.Ad_std_xLbl = New System.Windows.Forms.Label
		Me.Rail_numberDspLbl = New System.Windows.Forms.Label
		Me.Rail_numberLbl = New System.Windows.Forms.Label
		Me.Tk_kindDspLbl = New System.Windows.Forms.Label
		Me.Tk_kindLbl = New System.Windows.Forms.Label
		Me.Add_a_maxTxt_LC = New Module1.TextBoxEx
		Me.Add_a_minTxt_LC = New Module1.TextBoxEx
		Me.Add_j_maxTxt_LC = New Module1.TextBoxEx
		Me.Add_j_minTxt_LC = New Module1.TextBoxEx
		Me.NonDataLbl = New System.Windows.Forms.Label
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.Tk_kindDspCmb_LC = New Module1.ComboBoxEx
		Me.Tk_kindDspLbl_LC = New System.Windows.Forms.Label
		Me.FormatChkFrm_LC = New System.Windows.Forms.GroupBox
		Me.Add_a_maxLbl_LC = New System.Windows.Forms.Label
		Me.Add_a_minLbl_LC = New System.Windows.Forms.Label
		Me.Add_j_maxLbl_LC = New System.Windows.Forms.Label
		Me.Add_j_minLbl_LC = New System.Windows.Forms.Label
		Me.Tk_kindLbl_LC = New System.Windows.Forms.Label
		Me.BasePicTkout.SuspendLayout()
		Me.MoveRangeInfFrm.SuspendLayout()
		Me.FormatChkFrm.SuspendLayout()
		Me.AdPadConMngFrm.SuspendLayout()
		Me.RailMngFrm.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.FormatChkFrm_LC.SuspendLayout()
		Me.SuspendLayout()
		'
		'SubPunchInfBtn
		'
		Me.SubPunchInfBtn.AutoSize = True
		Me.SubPunchInfBtn.BackColor = System.Drawing.SystemColors.Control
		Me.SubPunchInfBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.SubPunchInfBtn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.SubPunchInfBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SubPunchInfBtn.Location = New System.Drawing.Point(368, 455)
		Me.SubPunchInfBtn.Name = "SubPunchInfBtn"
		Me.SubPunchInfBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SubPunchInfBtn.Size = New System.Drawing.Size(195, 35)
		Me.SubPunchInfBtn.TabIndex = 29
		Me.SubPunchInfBtn.Text = " "
		Me.SubPunchInfBtn.UseVisualStyleBackColor = False
		'
		'SensorBtn
		'
		Me.SensorBtn.BackColor = System.Drawing.SystemColors.Control
		Me.SensorBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.SensorBtn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.SensorBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SensorBtn.Location = New System.Drawing.Point(218, 151)
		Me.SensorBtn.Name = "SensorBtn"
		Me.SensorBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SensorBtn.Size = New System.Drawing.Size(145, 36)
		Me.SensorBtn.TabIndex = 7
		Me.SensorBtn.Text = " "
		Me.SensorBtn.UseVisualStyleBackColor = False
		'
		'PadInfBtn
		'
		Me.PadInfBtn.BackColor = System.Drawing.SystemColors.Control
		Me.PadInfBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.PadInfBtn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PadInfBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PadInfBtn.Location = New System.Drawing.Point(218, 112)
		Me.PadInfBtn.Name = "PadInfBtn"
		Me.PadInfBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PadInfBtn.Size = New System.Drawing.Size(145, 40)
		Me.PadInfBtn.TabIndex = 6
		Me.PadInfBtn.Text = "パット情報"
		Me.PadInfBtn.UseVisualStyleBackColor = False
		'
		'RailInfBtn
		'
		Me.RailInfBtn.BackColor = System.Drawing.SystemColors.Control
		Me.RailInfBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.RailInfBtn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RailInfBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RailInfBtn.Location = New System.Drawing.Point(527, 38)
		Me.RailInfBtn.Name = "RailInfBtn"
		Me.RailInfBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RailInfBtn.Size = New System.Drawing.Size(151, 38)
		Me.RailInfBtn.TabIndex = 3
		Me.RailInfBtn.Text = "レール情報"
		Me.RailInfBtn.UseVisualStyleBackColor = False
		'
		'BasePicTkout
		'
		Me.BasePicTkout.BackColor = System.Drawing.SystemColors.Control
		Me.BasePicTkout.Controls.Add(Me.MoveRangeInfFrm)
		Me.BasePicTkout.Controls.Add(Me.FormatChkFrm)
		Me.BasePicTkout.Controls.Add(Me.AdPadConMngFrm)
		Me.BasePicTkout.Controls.Add(Me.RailMngFrm)
		Me.BasePicTkout.Cursor = System.Windows.Forms.Cursors.Default
		Me.BasePicTkout.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BasePicTkout.Location = New System.Drawing.Point(5, 16)
		Me.BasePicTkout.Name = "BasePicTkout"
		Me.BasePicTkout.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BasePicTkout.Size = New System.Drawing.Size(689, 493)
		Me.BasePicTkout.TabIndex = 30
		Me.BasePicTkout.TabStop = True
		'
		'MoveRangeInfFrm
		'
		Me.MoveRangeInfFrm.BackColor = System.Drawing.SystemColors.Control
		Me.MoveRangeInfFrm.Controls.Add(Me.RTR_Y_MaxTxt)
		Me.MoveRangeInfFrm.Controls.Add(Me.RTR_Y_MinTxt)
		Me.MoveRangeInfFrm.Controls.Add(Me.RRR_MquantTxt)
		Me.MoveRangeInfFrm.Controls.Add(Me.RRR_Mcon_xTxt)
		Me.MoveRangeInfFrm.Controls.Add(Me.FTR_Parts_dTxt)
		Me.MoveRangeInfFrm.Controls.Add(Me.FTR_MquantTxt)
		Me.MoveRangeInfFrm.Controls.Add(Me.FTR_Mcon_xTxt)
		Me.MoveRangeInfFrm.Controls.Add(Me.PUP_MquantTxt)
		Me.MoveRangeInfFrm.Controls.Add(Me.PUP_Mcon_yTxt)
		Me.MoveRangeInfFrm.Controls.Add(Me.PUP_Mcon_xTxt)
		Me.MoveRangeInfFrm.Controls.Add(Me.RTR_Y_MaxLbl)
		Me.MoveRangeInfFrm.Controls.Add(Me.RTR_Y_MinLbl)
		Me.MoveRangeInfFrm.Controls.Add(Me.RRR_MquantLbl)
		Me.MoveRangeInfFrm.Controls.Add(Me.RRR_Mcon_xLbl)
		Me.MoveRangeInfFrm.Controls.Add(Me.FTR_Parts_dLbl)
		Me.MoveRangeInfFrm.Controls.Add(Me.FTR_MquantLbl)
		Me.MoveRangeInfFrm.Controls.Add(Me.FTR_Mcon_xLbl)
		Me.MoveRangeInfFrm.Controls.Add(Me.PUP_MquantLbl)
		Me.MoveRangeInfFrm.Controls.Add(Me.PUP_Mcon_yLbl)
		Me.MoveRangeInfFrm.Controls.Add(Me.PUP_Mcon_xLbl)
		Me.MoveRangeInfFrm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.MoveRangeInfFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MoveRangeInfFrm.Location = New System.Drawing.Point(0, 176)
		Me.MoveRangeInfFrm.Name = "MoveRangeInfFrm"
		Me.MoveRangeInfFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MoveRangeInfFrm.Size = New System.Drawing.Size(360, 297)
		Me.MoveRangeInfFrm.TabIndex = 55
		Me.MoveRangeInfFrm.TabStop = False
		Me.MoveRangeInfFrm.Text = " "
		'
		'RTR_Y_MaxTxt
		'
		Me.RTR_Y_MaxTxt.AcceptsReturn = True
		Me.RTR_Y_MaxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.RTR_Y_MaxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RTR_Y_MaxTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RTR_Y_MaxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RTR_Y_MaxTxt.Location = New System.Drawing.Point(303, 232)
		Me.RTR_Y_MaxTxt.MaxLength = 0
		Me.RTR_Y_MaxTxt.Name = "RTR_Y_MaxTxt"
		Me.RTR_Y_MaxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RTR_Y_MaxTxt.Size = New System.Drawing.Size(52, 19)
		Me.RTR_Y_MaxTxt.TabIndex = 17
		Me.RTR_Y_MaxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RTR_Y_MinTxt
		'
		Me.RTR_Y_MinTxt.AcceptsReturn = True
		Me.RTR_Y_MinTxt.BackColor = System.Drawing.SystemColors.Window
		Me.RTR_Y_MinTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RTR_Y_MinTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RTR_Y_MinTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RTR_Y_MinTxt.Location = New System.Drawing.Point(303, 208)
		Me.RTR_Y_MinTxt.MaxLength = 0
		Me.RTR_Y_MinTxt.Name = "RTR_Y_MinTxt"
		Me.RTR_Y_MinTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RTR_Y_MinTxt.Size = New System.Drawing.Size(52, 19)
		Me.RTR_Y_MinTxt.TabIndex = 16
		Me.RTR_Y_MinTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RRR_MquantTxt
		'
		Me.RRR_MquantTxt.AcceptsReturn = True
		Me.RRR_MquantTxt.BackColor = System.Drawing.SystemColors.Window
		Me.RRR_MquantTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RRR_MquantTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RRR_MquantTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RRR_MquantTxt.Location = New System.Drawing.Point(303, 184)
		Me.RRR_MquantTxt.MaxLength = 0
		Me.RRR_MquantTxt.Name = "RRR_MquantTxt"
		Me.RRR_MquantTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RRR_MquantTxt.Size = New System.Drawing.Size(52, 19)
		Me.RRR_MquantTxt.TabIndex = 15
		Me.RRR_MquantTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RRR_Mcon_xTxt
		'
		Me.RRR_Mcon_xTxt.AcceptsReturn = True
		Me.RRR_Mcon_xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.RRR_Mcon_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RRR_Mcon_xTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RRR_Mcon_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RRR_Mcon_xTxt.Location = New System.Drawing.Point(303, 160)
		Me.RRR_Mcon_xTxt.MaxLength = 0
		Me.RRR_Mcon_xTxt.Name = "RRR_Mcon_xTxt"
		Me.RRR_Mcon_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RRR_Mcon_xTxt.Size = New System.Drawing.Size(52, 19)
		Me.RRR_Mcon_xTxt.TabIndex = 14
		Me.RRR_Mcon_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FTR_Parts_dTxt
		'
		Me.FTR_Parts_dTxt.AcceptsReturn = True
		Me.FTR_Parts_dTxt.BackColor = System.Drawing.SystemColors.Window
		Me.FTR_Parts_dTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FTR_Parts_dTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FTR_Parts_dTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FTR_Parts_dTxt.Location = New System.Drawing.Point(303, 136)
		Me.FTR_Parts_dTxt.MaxLength = 0
		Me.FTR_Parts_dTxt.Name = "FTR_Parts_dTxt"
		Me.FTR_Parts_dTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FTR_Parts_dTxt.Size = New System.Drawing.Size(52, 19)
		Me.FTR_Parts_dTxt.TabIndex = 13
		Me.FTR_Parts_dTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FTR_MquantTxt
		'
		Me.FTR_MquantTxt.AcceptsReturn = True
		Me.FTR_MquantTxt.BackColor = System.Drawing.SystemColors.Window
		Me.FTR_MquantTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FTR_MquantTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FTR_MquantTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FTR_MquantTxt.Location = New System.Drawing.Point(303, 112)
		Me.FTR_MquantTxt.MaxLength = 0
		Me.FTR_MquantTxt.Name = "FTR_MquantTxt"
		Me.FTR_MquantTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FTR_MquantTxt.Size = New System.Drawing.Size(52, 19)
		Me.FTR_MquantTxt.TabIndex = 12
		Me.FTR_MquantTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FTR_Mcon_xTxt
		'
		Me.FTR_Mcon_xTxt.AcceptsReturn = True
		Me.FTR_Mcon_xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.FTR_Mcon_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FTR_Mcon_xTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FTR_Mcon_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FTR_Mcon_xTxt.Location = New System.Drawing.Point(303, 88)
		Me.FTR_Mcon_xTxt.MaxLength = 0
		Me.FTR_Mcon_xTxt.Name = "FTR_Mcon_xTxt"
		Me.FTR_Mcon_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FTR_Mcon_xTxt.Size = New System.Drawing.Size(52, 19)
		Me.FTR_Mcon_xTxt.TabIndex = 11
		Me.FTR_Mcon_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'PUP_MquantTxt
		'
		Me.PUP_MquantTxt.AcceptsReturn = True
		Me.PUP_MquantTxt.BackColor = System.Drawing.SystemColors.Window
		Me.PUP_MquantTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PUP_MquantTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PUP_MquantTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PUP_MquantTxt.Location = New System.Drawing.Point(303, 64)
		Me.PUP_MquantTxt.MaxLength = 0
		Me.PUP_MquantTxt.Name = "PUP_MquantTxt"
		Me.PUP_MquantTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUP_MquantTxt.Size = New System.Drawing.Size(52, 19)
		Me.PUP_MquantTxt.TabIndex = 10
		Me.PUP_MquantTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'PUP_Mcon_yTxt
		'
		Me.PUP_Mcon_yTxt.AcceptsReturn = True
		Me.PUP_Mcon_yTxt.BackColor = System.Drawing.SystemColors.Window
		Me.PUP_Mcon_yTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PUP_Mcon_yTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PUP_Mcon_yTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PUP_Mcon_yTxt.Location = New System.Drawing.Point(303, 40)
		Me.PUP_Mcon_yTxt.MaxLength = 0
		Me.PUP_Mcon_yTxt.Name = "PUP_Mcon_yTxt"
		Me.PUP_Mcon_yTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUP_Mcon_yTxt.Size = New System.Drawing.Size(52, 19)
		Me.PUP_Mcon_yTxt.TabIndex = 9
		Me.PUP_Mcon_yTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'PUP_Mcon_xTxt
		'
		Me.PUP_Mcon_xTxt.AcceptsReturn = True
		Me.PUP_Mcon_xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.PUP_Mcon_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PUP_Mcon_xTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PUP_Mcon_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PUP_Mcon_xTxt.Location = New System.Drawing.Point(303, 16)
		Me.PUP_Mcon_xTxt.MaxLength = 0
		Me.PUP_Mcon_xTxt.Name = "PUP_Mcon_xTxt"
		Me.PUP_Mcon_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUP_Mcon_xTxt.Size = New System.Drawing.Size(52, 19)
		Me.PUP_Mcon_xTxt.TabIndex = 8
		Me.PUP_Mcon_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RTR_Y_MaxLbl
		'
		Me.RTR_Y_MaxLbl.AutoSize = True
		Me.RTR_Y_MaxLbl.BackColor = System.Drawing.SystemColors.Control
		Me.RTR_Y_MaxLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.RTR_Y_MaxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RTR_Y_MaxLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RTR_Y_MaxLbl.Location = New System.Drawing.Point(1, 234)
		Me.RTR_Y_MaxLbl.Name = "RTR_Y_MaxLbl"
		Me.RTR_Y_MaxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RTR_Y_MaxLbl.Size = New System.Drawing.Size(11, 12)
		Me.RTR_Y_MaxLbl.TabIndex = 65
		Me.RTR_Y_MaxLbl.Text = " "
		'
		'RTR_Y_MinLbl
		'
		Me.RTR_Y_MinLbl.AutoSize = True
		Me.RTR_Y_MinLbl.BackColor = System.Drawing.SystemColors.Control
		Me.RTR_Y_MinLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.RTR_Y_MinLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RTR_Y_MinLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RTR_Y_MinLbl.Location = New System.Drawing.Point(1, 210)
		Me.RTR_Y_MinLbl.Name = "RTR_Y_MinLbl"
		Me.RTR_Y_MinLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RTR_Y_MinLbl.Size = New System.Drawing.Size(11, 12)
		Me.RTR_Y_MinLbl.TabIndex = 64
		Me.RTR_Y_MinLbl.Text = " "
		'
		'RRR_MquantLbl
		'
		Me.RRR_MquantLbl.AutoSize = True
		Me.RRR_MquantLbl.BackColor = System.Drawing.SystemColors.Control
		Me.RRR_MquantLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.RRR_MquantLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RRR_MquantLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RRR_MquantLbl.Location = New System.Drawing.Point(1, 186)
		Me.RRR_MquantLbl.Name = "RRR_MquantLbl"
		Me.RRR_MquantLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RRR_MquantLbl.Size = New System.Drawing.Size(11, 12)
		Me.RRR_MquantLbl.TabIndex = 63
		Me.RRR_MquantLbl.Text = " "
		'
		'RRR_Mcon_xLbl
		'
		Me.RRR_Mcon_xLbl.AutoSize = True
		Me.RRR_Mcon_xLbl.BackColor = System.Drawing.SystemColors.Control
		Me.RRR_Mcon_xLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.RRR_Mcon_xLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RRR_Mcon_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RRR_Mcon_xLbl.Location = New System.Drawing.Point(1, 162)
		Me.RRR_Mcon_xLbl.Name = "RRR_Mcon_xLbl"
		Me.RRR_Mcon_xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RRR_Mcon_xLbl.Size = New System.Drawing.Size(11, 12)
		Me.RRR_Mcon_xLbl.TabIndex = 62
		Me.RRR_Mcon_xLbl.Text = " "
		'
		'FTR_Parts_dLbl
		'
		Me.FTR_Parts_dLbl.AutoSize = True
		Me.FTR_Parts_dLbl.BackColor = System.Drawing.SystemColors.Control
		Me.FTR_Parts_dLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.FTR_Parts_dLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FTR_Parts_dLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FTR_Parts_dLbl.Location = New System.Drawing.Point(1, 138)
		Me.FTR_Parts_dLbl.Name = "FTR_Parts_dLbl"
		Me.FTR_Parts_dLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FTR_Parts_dLbl.Size = New System.Drawing.Size(11, 12)
		Me.FTR_Parts_dLbl.TabIndex = 61
		Me.FTR_Parts_dLbl.Text = " "
		'
		'FTR_MquantLbl
		'
		Me.FTR_MquantLbl.AutoSize = True
		Me.FTR_MquantLbl.BackColor = System.Drawing.SystemColors.Control
		Me.FTR_MquantLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.FTR_MquantLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FTR_MquantLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FTR_MquantLbl.Location = New System.Drawing.Point(1, 114)
		Me.FTR_MquantLbl.Name = "FTR_MquantLbl"
		Me.FTR_MquantLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FTR_MquantLbl.Size = New System.Drawing.Size(11, 12)
		Me.FTR_MquantLbl.TabIndex = 60
		Me.FTR_MquantLbl.Text = " "
		'
		'FTR_Mcon_xLbl
		'
		Me.FTR_Mcon_xLbl.AutoSize = True
		Me.FTR_Mcon_xLbl.BackColor = System.Drawing.SystemColors.Control
		Me.FTR_Mcon_xLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.FTR_Mcon_xLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FTR_Mcon_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FTR_Mcon_xLbl.Location = New System.Drawing.Point(1, 90)
		Me.FTR_Mcon_xLbl.Name = "FTR_Mcon_xLbl"
		Me.FTR_Mcon_xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FTR_Mcon_xLbl.Size = New System.Drawing.Size(11, 12)
		Me.FTR_Mcon_xLbl.TabIndex = 59
		Me.FTR_Mcon_xLbl.Text = " "
		'
		'PUP_MquantLbl
		'
		Me.PUP_MquantLbl.AutoSize = True
		Me.PUP_MquantLbl.BackColor = System.Drawing.SystemColors.Control
		Me.PUP_MquantLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.PUP_MquantLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PUP_MquantLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PUP_MquantLbl.Location = New System.Drawing.Point(1, 66)
		Me.PUP_MquantLbl.Name = "PUP_MquantLbl"
		Me.PUP_MquantLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUP_MquantLbl.Size = New System.Drawing.Size(11, 12)
		Me.PUP_MquantLbl.TabIndex = 58
		Me.PUP_MquantLbl.Text = " "
		'
		'PUP_Mcon_yLbl
		'
		Me.PUP_Mcon_yLbl.AutoSize = True
		Me.PUP_Mcon_yLbl.BackColor = System.Drawing.SystemColors.Control
		Me.PUP_Mcon_yLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.PUP_Mcon_yLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PUP_Mcon_yLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PUP_Mcon_yLbl.Location = New System.Drawing.Point(1, 42)
		Me.PUP_Mcon_yLbl.Name = "PUP_Mcon_yLbl"
		Me.PUP_Mcon_yLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUP_Mcon_yLbl.Size = New System.Drawing.Size(11, 12)
		Me.PUP_Mcon_yLbl.TabIndex = 57
		Me.PUP_Mcon_yLbl.Text = " "
		'
		'PUP_Mcon_xLbl
		'
		Me.PUP_Mcon_xLbl.AutoSize = True
		Me.PUP_Mcon_xLbl.BackColor = System.Drawing.SystemColors.Control
		Me.PUP_Mcon_xLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.PUP_Mcon_xLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PUP_Mcon_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PUP_Mcon_xLbl.Location = New System.Drawing.Point(1, 18)
		Me.PUP_Mcon_xLbl.Name = "PUP_Mcon_xLbl"
		Me.PUP_Mcon_xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUP_Mcon_xLbl.Size = New System.Drawing.Size(11, 12)
		Me.PUP_Mcon_xLbl.TabIndex = 56
		Me.PUP_Mcon_xLbl.Text = " "
		'
		'FormatChkFrm
		'
		Me.FormatChkFrm.BackColor = System.Drawing.SystemColors.Control
		Me.FormatChkFrm.Controls.Add(Me.Add_a_maxTxt)
		Me.FormatChkFrm.Controls.Add(Me.Add_a_minTxt)
		Me.FormatChkFrm.Controls.Add(Me.Add_v_maxTxt)
		Me.FormatChkFrm.Controls.Add(Me.Add_v_minTxt)
		Me.FormatChkFrm.Controls.Add(Me.Add_v_stdTxt)
		Me.FormatChkFrm.Controls.Add(Me.Add_h_maxTxt)
		Me.FormatChkFrm.Controls.Add(Me.Add_h_minTxt)
		Me.FormatChkFrm.Controls.Add(Me.Add_h_stdTxt)
		Me.FormatChkFrm.Controls.Add(Me.Add_j_maxTxt)
		Me.FormatChkFrm.Controls.Add(Me.Add_j_minTxt)
		Me.FormatChkFrm.Controls.Add(Me.Add_iTxt)
		Me.FormatChkFrm.Controls.Add(Me.Add_a_maxLbl)
		Me.FormatChkFrm.Controls.Add(Me.Add_a_minLbl)
		Me.FormatChkFrm.Controls.Add(Me.Add_v_maxLbl)
		Me.FormatChkFrm.Controls.Add(Me.Add_v_minLbl)
		Me.FormatChkFrm.Controls.Add(Me.Add_v_stdLbl)
		Me.FormatChkFrm.Controls.Add(Me.Add_h_maxLbl)
		Me.FormatChkFrm.Controls.Add(Me.Add_h_minLbl)
		Me.FormatChkFrm.Controls.Add(Me.Add_h_stdLbl)
		Me.FormatChkFrm.Controls.Add(Me.Add_j_maxLbl)
		Me.FormatChkFrm.Controls.Add(Me.Add_j_minLbl)
		Me.FormatChkFrm.Controls.Add(Me.Add_iLbl)
		Me.FormatChkFrm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FormatChkFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FormatChkFrm.Location = New System.Drawing.Point(362, 88)
		Me.FormatChkFrm.Name = "FormatChkFrm"
		Me.FormatChkFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FormatChkFrm.Size = New System.Drawing.Size(320, 345)
		Me.FormatChkFrm.TabIndex = 43
		Me.FormatChkFrm.TabStop = False
		Me.FormatChkFrm.Text = "プログラムフォーマットチェック情報"
		'
		'Add_a_maxTxt
		'
		Me.Add_a_maxTxt.AcceptsReturn = True
		Me.Add_a_maxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_a_maxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_a_maxTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_a_maxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_a_maxTxt.Location = New System.Drawing.Point(266, 320)
		Me.Add_a_maxTxt.MaxLength = 0
		Me.Add_a_maxTxt.Name = "Add_a_maxTxt"
		Me.Add_a_maxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_a_maxTxt.Size = New System.Drawing.Size(50, 19)
		Me.Add_a_maxTxt.TabIndex = 28
		Me.Add_a_maxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_a_minTxt
		'
		Me.Add_a_minTxt.AcceptsReturn = True
		Me.Add_a_minTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_a_minTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_a_minTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_a_minTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_a_minTxt.Location = New System.Drawing.Point(266, 296)
		Me.Add_a_minTxt.MaxLength = 0
		Me.Add_a_minTxt.Name = "Add_a_minTxt"
		Me.Add_a_minTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_a_minTxt.Size = New System.Drawing.Size(50, 19)
		Me.Add_a_minTxt.TabIndex = 27
		Me.Add_a_minTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_v_maxTxt
		'
		Me.Add_v_maxTxt.AcceptsReturn = True
		Me.Add_v_maxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_v_maxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_v_maxTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_v_maxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_v_maxTxt.Location = New System.Drawing.Point(266, 258)
		Me.Add_v_maxTxt.MaxLength = 0
		Me.Add_v_maxTxt.Name = "Add_v_maxTxt"
		Me.Add_v_maxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_v_maxTxt.Size = New System.Drawing.Size(50, 19)
		Me.Add_v_maxTxt.TabIndex = 26
		Me.Add_v_maxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_v_minTxt
		'
		Me.Add_v_minTxt.AcceptsReturn = True
		Me.Add_v_minTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_v_minTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_v_minTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_v_minTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_v_minTxt.Location = New System.Drawing.Point(266, 228)
		Me.Add_v_minTxt.MaxLength = 0
		Me.Add_v_minTxt.Name = "Add_v_minTxt"
		Me.Add_v_minTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_v_minTxt.Size = New System.Drawing.Size(50, 19)
		Me.Add_v_minTxt.TabIndex = 25
		Me.Add_v_minTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_v_stdTxt
		'
		Me.Add_v_stdTxt.AcceptsReturn = True
		Me.Add_v_stdTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_v_stdTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_v_stdTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_v_stdTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_v_stdTxt.Location = New System.Drawing.Point(266, 203)
		Me.Add_v_stdTxt.MaxLength = 0
		Me.Add_v_stdTxt.Name = "Add_v_stdTxt"
		Me.Add_v_stdTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_v_stdTxt.Size = New System.Drawing.Size(50, 19)
		Me.Add_v_stdTxt.TabIndex = 24
		Me.Add_v_stdTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_h_maxTxt
		'
		Me.Add_h_maxTxt.AcceptsReturn = True
		Me.Add_h_maxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_h_maxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_h_maxTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_h_maxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_h_maxTxt.Location = New System.Drawing.Point(266, 165)
		Me.Add_h_maxTxt.MaxLength = 0
		Me.Add_h_maxTxt.Name = "Add_h_maxTxt"
		Me.Add_h_maxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_h_maxTxt.Size = New System.Drawing.Size(50, 19)
		Me.Add_h_maxTxt.TabIndex = 23
		Me.Add_h_maxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_h_minTxt
		'
		Me.Add_h_minTxt.AcceptsReturn = True
		Me.Add_h_minTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_h_minTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_h_minTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_h_minTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_h_minTxt.Location = New System.Drawing.Point(266, 135)
		Me.Add_h_minTxt.MaxLength = 0
		Me.Add_h_minTxt.Name = "Add_h_minTxt"
		Me.Add_h_minTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_h_minTxt.Size = New System.Drawing.Size(50, 19)
		Me.Add_h_minTxt.TabIndex = 22
		Me.Add_h_minTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_h_stdTxt
		'
		Me.Add_h_stdTxt.AcceptsReturn = True
		Me.Add_h_stdTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_h_stdTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_h_stdTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_h_stdTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_h_stdTxt.Location = New System.Drawing.Point(266, 112)
		Me.Add_h_stdTxt.MaxLength = 0
		Me.Add_h_stdTxt.Name = "Add_h_stdTxt"
		Me.Add_h_stdTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_h_stdTxt.Size = New System.Drawing.Size(50, 19)
		Me.Add_h_stdTxt.TabIndex = 21
		Me.Add_h_stdTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_j_maxTxt
		'
		Me.Add_j_maxTxt.AcceptsReturn = True
		Me.Add_j_maxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_j_maxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_j_maxTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_j_maxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_j_maxTxt.Location = New System.Drawing.Point(266, 80)
		Me.Add_j_maxTxt.MaxLength = 0
		Me.Add_j_maxTxt.Name = "Add_j_maxTxt"
		Me.Add_j_maxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_j_maxTxt.Size = New System.Drawing.Size(50, 19)
		Me.Add_j_maxTxt.TabIndex = 20
		Me.Add_j_maxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_j_minTxt
		'
		Me.Add_j_minTxt.AcceptsReturn = True
		Me.Add_j_minTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_j_minTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_j_minTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_j_minTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_j_minTxt.Location = New System.Drawing.Point(266, 47)
		Me.Add_j_minTxt.MaxLength = 0
		Me.Add_j_minTxt.Name = "Add_j_minTxt"
		Me.Add_j_minTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_j_minTxt.Size = New System.Drawing.Size(50, 19)
		Me.Add_j_minTxt.TabIndex = 19
		Me.Add_j_minTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_iTxt
		'
		Me.Add_iTxt.AcceptsReturn = True
		Me.Add_iTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_iTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_iTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_iTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_iTxt.Location = New System.Drawing.Point(266, 22)
		Me.Add_iTxt.MaxLength = 0
		Me.Add_iTxt.Name = "Add_iTxt"
		Me.Add_iTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_iTxt.Size = New System.Drawing.Size(50, 19)
		Me.Add_iTxt.TabIndex = 18
		Me.Add_iTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_a_maxLbl
		'
		Me.Add_a_maxLbl.AutoSize = True
		Me.Add_a_maxLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_a_maxLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_a_maxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_a_maxLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_a_maxLbl.Location = New System.Drawing.Point(4, 321)
		Me.Add_a_maxLbl.Name = "Add_a_maxLbl"
		Me.Add_a_maxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_a_maxLbl.Size = New System.Drawing.Size(89, 12)
		Me.Add_a_maxLbl.TabIndex = 54
		Me.Add_a_maxLbl.Text = "製品Ｘ寸法最大"
		'
		'Add_a_minLbl
		'
		Me.Add_a_minLbl.AutoSize = True
		Me.Add_a_minLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_a_minLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_a_minLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_a_minLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_a_minLbl.Location = New System.Drawing.Point(4, 297)
		Me.Add_a_minLbl.Name = "Add_a_minLbl"
		Me.Add_a_minLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_a_minLbl.Size = New System.Drawing.Size(89, 12)
		Me.Add_a_minLbl.TabIndex = 53
		Me.Add_a_minLbl.Text = "製品Ｘ寸法最小"
		'
		'Add_v_maxLbl
		'
		Me.Add_v_maxLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_v_maxLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_v_maxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_v_maxLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_v_maxLbl.Location = New System.Drawing.Point(4, 258)
		Me.Add_v_maxLbl.Name = "Add_v_maxLbl"
		Me.Add_v_maxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_v_maxLbl.Size = New System.Drawing.Size(251, 35)
		Me.Add_v_maxLbl.TabIndex = 52
		Me.Add_v_maxLbl.Text = "ＴＫ－Ｒ吸着Ｙ方向最大"
		'
		'Add_v_minLbl
		'
		Me.Add_v_minLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_v_minLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_v_minLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_v_minLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_v_minLbl.Location = New System.Drawing.Point(4, 226)
		Me.Add_v_minLbl.Name = "Add_v_minLbl"
		Me.Add_v_minLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_v_minLbl.Size = New System.Drawing.Size(251, 32)
		Me.Add_v_minLbl.TabIndex = 51
		Me.Add_v_minLbl.Text = "ＴＫ－Ｒ吸着Ｙ方向最小"
		'
		'Add_v_stdLbl
		'
		Me.Add_v_stdLbl.AutoSize = True
		Me.Add_v_stdLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_v_stdLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_v_stdLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_v_stdLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_v_stdLbl.Location = New System.Drawing.Point(4, 203)
		Me.Add_v_stdLbl.Name = "Add_v_stdLbl"
		Me.Add_v_stdLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_v_stdLbl.Size = New System.Drawing.Size(137, 12)
		Me.Add_v_stdLbl.TabIndex = 50
		Me.Add_v_stdLbl.Text = "ＴＫ－Ｒ吸着Ｙ方向基準"
		'
		'Add_h_maxLbl
		'
		Me.Add_h_maxLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_h_maxLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_h_maxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_h_maxLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_h_maxLbl.Location = New System.Drawing.Point(4, 165)
		Me.Add_h_maxLbl.Name = "Add_h_maxLbl"
		Me.Add_h_maxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_h_maxLbl.Size = New System.Drawing.Size(256, 35)
		Me.Add_h_maxLbl.TabIndex = 49
		Me.Add_h_maxLbl.Text = "ＴＫ－Ｌ吸着Ｙ方向最大"
		'
		'Add_h_minLbl
		'
		Me.Add_h_minLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_h_minLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_h_minLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_h_minLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_h_minLbl.Location = New System.Drawing.Point(4, 135)
		Me.Add_h_minLbl.Name = "Add_h_minLbl"
		Me.Add_h_minLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_h_minLbl.Size = New System.Drawing.Size(251, 30)
		Me.Add_h_minLbl.TabIndex = 48
		Me.Add_h_minLbl.Text = "ＴＫ－Ｌ吸着Ｙ方向最小"
		'
		'Add_h_stdLbl
		'
		Me.Add_h_stdLbl.AutoSize = True
		Me.Add_h_stdLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_h_stdLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_h_stdLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_h_stdLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_h_stdLbl.Location = New System.Drawing.Point(4, 112)
		Me.Add_h_stdLbl.Name = "Add_h_stdLbl"
		Me.Add_h_stdLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_h_stdLbl.Size = New System.Drawing.Size(137, 12)
		Me.Add_h_stdLbl.TabIndex = 47
		Me.Add_h_stdLbl.Text = "ＴＫ－Ｌ吸着Ｙ方向基準"
		'
		'Add_j_maxLbl
		'
		Me.Add_j_maxLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_j_maxLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_j_maxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_j_maxLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_j_maxLbl.Location = New System.Drawing.Point(4, 80)
		Me.Add_j_maxLbl.Name = "Add_j_maxLbl"
		Me.Add_j_maxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_j_maxLbl.Size = New System.Drawing.Size(251, 32)
		Me.Add_j_maxLbl.TabIndex = 46
		Me.Add_j_maxLbl.Text = "製品上端までの距離最大"
		'
		'Add_j_minLbl
		'
		Me.Add_j_minLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_j_minLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_j_minLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_j_minLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_j_minLbl.Location = New System.Drawing.Point(4, 47)
		Me.Add_j_minLbl.Name = "Add_j_minLbl"
		Me.Add_j_minLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_j_minLbl.Size = New System.Drawing.Size(251, 31)
		Me.Add_j_minLbl.TabIndex = 45
		Me.Add_j_minLbl.Text = "製品上端までの距離最小"
		'
		'Add_iLbl
		'
		Me.Add_iLbl.AutoSize = True
		Me.Add_iLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_iLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_iLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_iLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_iLbl.Location = New System.Drawing.Point(4, 22)
		Me.Add_iLbl.Name = "Add_iLbl"
		Me.Add_iLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_iLbl.Size = New System.Drawing.Size(89, 12)
		Me.Add_iLbl.TabIndex = 44
		Me.Add_iLbl.Text = "ＴＫ吸着Ｘ方向"
		'
		'AdPadConMngFrm
		'
		Me.AdPadConMngFrm.BackColor = System.Drawing.SystemColors.Control
		Me.AdPadConMngFrm.Controls.Add(Me.Sensor_numberDspLbl)
		Me.AdPadConMngFrm.Controls.Add(Me.Sensor_numberLbl)
		Me.AdPadConMngFrm.Controls.Add(Me.Group_numberDspLbl)
		Me.AdPadConMngFrm.Controls.Add(Me.Group_numberLbl)
		Me.AdPadConMngFrm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.AdPadConMngFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.AdPadConMngFrm.Location = New System.Drawing.Point(0, 88)
		Me.AdPadConMngFrm.Name = "AdPadConMngFrm"
		Me.AdPadConMngFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AdPadConMngFrm.Size = New System.Drawing.Size(360, 84)
		Me.AdPadConMngFrm.TabIndex = 40
		Me.AdPadConMngFrm.TabStop = False
		Me.AdPadConMngFrm.Text = "吸着パット管理"
		'
		'Sensor_numberDspLbl
		'
		Me.Sensor_numberDspLbl.BackColor = System.Drawing.Color.White
		Me.Sensor_numberDspLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Sensor_numberDspLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Sensor_numberDspLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Sensor_numberDspLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Sensor_numberDspLbl.Location = New System.Drawing.Point(133, 48)
		Me.Sensor_numberDspLbl.Name = "Sensor_numberDspLbl"
		Me.Sensor_numberDspLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Sensor_numberDspLbl.Size = New System.Drawing.Size(74, 17)
		Me.Sensor_numberDspLbl.TabIndex = 5
		Me.Sensor_numberDspLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Sensor_numberLbl
		'
		Me.Sensor_numberLbl.AutoSize = True
		Me.Sensor_numberLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Sensor_numberLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Sensor_numberLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Sensor_numberLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Sensor_numberLbl.Location = New System.Drawing.Point(5, 51)
		Me.Sensor_numberLbl.Name = "Sensor_numberLbl"
		Me.Sensor_numberLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Sensor_numberLbl.Size = New System.Drawing.Size(11, 12)
		Me.Sensor_numberLbl.TabIndex = 42
		Me.Sensor_numberLbl.Text = " "
		'
		'Group_numberDspLbl
		'
		Me.Group_numberDspLbl.BackColor = System.Drawing.Color.White
		Me.Group_numberDspLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Group_numberDspLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Group_numberDspLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Group_numberDspLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Group_numberDspLbl.Location = New System.Drawing.Point(133, 24)
		Me.Group_numberDspLbl.Name = "Group_numberDspLbl"
		Me.Group_numberDspLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Group_numberDspLbl.Size = New System.Drawing.Size(74, 17)
		Me.Group_numberDspLbl.TabIndex = 4
		Me.Group_numberDspLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Group_numberLbl
		'
		Me.Group_numberLbl.AutoSize = True
		Me.Group_numberLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Group_numberLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Group_numberLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Group_numberLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Group_numberLbl.Location = New System.Drawing.Point(5, 27)
		Me.Group_numberLbl.Name = "Group_numberLbl"
		Me.Group_numberLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Group_numberLbl.Size = New System.Drawing.Size(47, 12)
		Me.Group_numberLbl.TabIndex = 41
		Me.Group_numberLbl.Text = "群個・"""
		'
		'RailMngFrm
		'
		Me.RailMngFrm.BackColor = System.Drawing.SystemColors.Control
		Me.RailMngFrm.Controls.Add(Me.Tk_kindDspCmb)
		Me.RailMngFrm.Controls.Add(Me.Final_cut_devCmb)
		Me.RailMngFrm.Controls.Add(Me.Ad_std_yTxt)
		Me.RailMngFrm.Controls.Add(Me.Ad_std_xTxt)
		Me.RailMngFrm.Controls.Add(Me.RailInfBtn)
		Me.RailMngFrm.Controls.Add(Me.Final_cutdevLbl)
		Me.RailMngFrm.Controls.Add(Me.Ad_std_yLbl)
		Me.RailMngFrm.Controls.Add(Me.Ad_std_xLbl)
		Me.RailMngFrm.Controls.Add(Me.Rail_numberDspLbl)
		Me.RailMngFrm.Controls.Add(Me.Rail_numberLbl)
		Me.RailMngFrm.Controls.Add(Me.Tk_kindDspLbl)
		Me.RailMngFrm.Controls.Add(Me.Tk_kindLbl)
		Me.RailMngFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RailMngFrm.Location = New System.Drawing.Point(0, 0)
		Me.RailMngFrm.Name = "RailMngFrm"
		Me.RailMngFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RailMngFrm.Size = New System.Drawing.Size(682, 81)
		Me.RailMngFrm.TabIndex = 32
		Me.RailMngFrm.TabStop = False
		Me.RailMngFrm.Text = "レール管理"
		'
		'Tk_kindDspCmb
		'
		Me.Tk_kindDspCmb.BackColor = System.Drawing.SystemColors.Window
		Me.Tk_kindDspCmb.Cursor = System.Windows.Forms.Cursors.Default
		Me.Tk_kindDspCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Tk_kindDspCmb.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Tk_kindDspCmb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Tk_kindDspCmb.Location = New System.Drawing.Point(51, 24)
		Me.Tk_kindDspCmb.Name = "Tk_kindDspCmb"
		Me.Tk_kindDspCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Tk_kindDspCmb.Size = New System.Drawing.Size(100, 20)
		Me.Tk_kindDspCmb.TabIndex = 35
		'
		'Final_cut_devCmb
		'
		Me.Final_cut_devCmb.BackColor = System.Drawing.SystemColors.Window
		Me.Final_cut_devCmb.Cursor = System.Windows.Forms.Cursors.Default
		Me.Final_cut_devCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Final_cut_devCmb.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Final_cut_devCmb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Final_cut_devCmb.Location = New System.Drawing.Point(526, 14)
		Me.Final_cut_devCmb.Name = "Final_cut_devCmb"
		Me.Final_cut_devCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Final_cut_devCmb.Size = New System.Drawing.Size(151, 20)
		Me.Final_cut_devCmb.TabIndex = 1
		'
		'Ad_std_yTxt
		'
		Me.Ad_std_yTxt.AcceptsReturn = True
		Me.Ad_std_yTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Ad_std_yTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Ad_std_yTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Ad_std_yTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Ad_std_yTxt.Location = New System.Drawing.Point(369, 48)
		Me.Ad_std_yTxt.MaxLength = 0
		Me.Ad_std_yTxt.Name = "Ad_std_yTxt"
		Me.Ad_std_yTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Ad_std_yTxt.Size = New System.Drawing.Size(50, 19)
		Me.Ad_std_yTxt.TabIndex = 2
		Me.Ad_std_yTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Ad_std_xTxt
		'
		Me.Ad_std_xTxt.AcceptsReturn = True
		Me.Ad_std_xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Ad_std_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Ad_std_xTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Ad_std_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Ad_std_xTxt.Location = New System.Drawing.Point(368, 25)
		Me.Ad_std_xTxt.MaxLength = 0
		Me.Ad_std_xTxt.Name = "Ad_std_xTxt"
		Me.Ad_std_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Ad_std_xTxt.Size = New System.Drawing.Size(50, 19)
		Me.Ad_std_xTxt.TabIndex = 0
		Me.Ad_std_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Final_cutdevLbl
		'
		Me.Final_cutdevLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Final_cutdevLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Final_cutdevLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Final_cutdevLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Final_cutdevLbl.Location = New System.Drawing.Point(423, 15)
		Me.Final_cutdevLbl.Name = "Final_cutdevLbl"
		Me.Final_cutdevLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Final_cutdevLbl.Size = New System.Drawing.Size(98, 37)
		Me.Final_cutdevLbl.TabIndex = 39
		Me.Final_cutdevLbl.Text = "最終切断装置"
		'
		'Ad_std_yLbl
		'
		Me.Ad_std_yLbl.AutoSize = True
		Me.Ad_std_yLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Ad_std_yLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Ad_std_yLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Ad_std_yLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Ad_std_yLbl.Location = New System.Drawing.Point(155, 50)
		Me.Ad_std_yLbl.Name = "Ad_std_yLbl"
		Me.Ad_std_yLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Ad_std_yLbl.Size = New System.Drawing.Size(89, 12)
		Me.Ad_std_yLbl.TabIndex = 38
		Me.Ad_std_yLbl.Text = "吸着基準位置Ｙ"
		Me.Ad_std_yLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Ad_std_xLbl
		'
		Me.Ad_std_xLbl.AutoSize = True
		Me.Ad_std_xLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Ad_std_xLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Ad_std_xLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Ad_std_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Ad_std_xLbl.Location = New System.Drawing.Point(155, 27)
		Me.Ad_std_xLbl.Name = "Ad_std_xLbl"
		Me.Ad_std_xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Ad_std_xLbl.Size = New System.Drawing.Size(89, 12)
		Me.Ad_std_xLbl.TabIndex = 37
		Me.Ad_std_xLbl.Text = "吸着基準位置Ｘ"
		Me.Ad_std_xLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Rail_numberDspLbl
		'
		Me.Rail_numberDspLbl.BackColor = System.Drawing.Color.White
		Me.Rail_numberDspLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Rail_numberDspLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Rail_numberDspLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Rail_numberDspLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Rail_numberDspLbl.Location = New System.Drawing.Point(51, 48)
		Me.Rail_numberDspLbl.Name = "Rail_numberDspLbl"
		Me.Rail_numberDspLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rail_numberDspLbl.Size = New System.Drawing.Size(81, 17)
		Me.Rail_numberDspLbl.TabIndex = 36
		Me.Rail_numberDspLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Rail_numberLbl
		'
		Me.Rail_numberLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Rail_numberLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Rail_numberLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Rail_numberLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Rail_numberLbl.Location = New System.Drawing.Point(1, 50)
		Me.Rail_numberLbl.Name = "Rail_numberLbl"
		Me.Rail_numberLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rail_numberLbl.Size = New System.Drawing.Size(46, 15)
		Me.Rail_numberLbl.TabIndex = 35
		Me.Rail_numberLbl.Text = "個・"""
		Me.Rail_numberLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Tk_kindDspLbl
		'
		Me.Tk_kindDspLbl.BackColor = System.Drawing.Color.White
		Me.Tk_kindDspLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Tk_kindDspLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Tk_kindDspLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Tk_kindDspLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Tk_kindDspLbl.Location = New System.Drawing.Point(51, 24)
		Me.Tk_kindDspLbl.Name = "Tk_kindDspLbl"
		Me.Tk_kindDspLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Tk_kindDspLbl.Size = New System.Drawing.Size(81, 17)
		Me.Tk_kindDspLbl.TabIndex = 34
		Me.Tk_kindDspLbl.Visible = False
		'
		'Tk_kindLbl
		'
		Me.Tk_kindLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Tk_kindLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Tk_kindLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Tk_kindLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Tk_kindLbl.Location = New System.Drawing.Point(1, 26)
		Me.Tk_kindLbl.Name = "Tk_kindLbl"
		Me.Tk_kindLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Tk_kindLbl.Size = New System.Drawing.Size(46, 17)
		Me.Tk_kindLbl.TabIndex = 33
		Me.Tk_kindLbl.Text = "種別"
		Me.Tk_kindLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Add_a_maxTxt_LC
		'
		Me.Add_a_maxTxt_LC.AcceptsReturn = True
		Me.Add_a_maxTxt_LC.BackColor = System.Drawing.SystemColors.Window
		Me.Add_a_maxTxt_LC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_a_maxTxt_LC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_a_maxTxt_LC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_a_maxTxt_LC.Location = New System.Drawing.Point(252, 51)
		Me.Add_a_maxTxt_LC.MaxLength = 0
		Me.Add_a_maxTxt_LC.Name = "Add_a_maxTxt_LC"
		Me.Add_a_maxTxt_LC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_a_maxTxt_LC.Size = New System.Drawing.Size(81, 19)
		Me.Add_a_maxTxt_LC.TabIndex = 28
		Me.Add_a_maxTxt_LC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_a_minTxt_LC
		'
		Me.Add_a_minTxt_LC.AcceptsReturn = True
		Me.Add_a_minTxt_LC.BackColor = System.Drawing.SystemColors.Window
		Me.Add_a_minTxt_LC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_a_minTxt_LC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_a_minTxt_LC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_a_minTxt_LC.Location = New System.Drawing.Point(252, 27)
		Me.Add_a_minTxt_LC.MaxLength = 0
		Me.Add_a_minTxt_LC.Name = "Add_a_minTxt_LC"
		Me.Add_a_minTxt_LC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_a_minTxt_LC.Size = New System.Drawing.Size(81, 19)
		Me.Add_a_minTxt_LC.TabIndex = 27
		Me.Add_a_minTxt_LC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_j_maxTxt_LC
		'
		Me.Add_j_maxTxt_LC.AcceptsReturn = True
		Me.Add_j_maxTxt_LC.BackColor = System.Drawing.SystemColors.Window
		Me.Add_j_maxTxt_LC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_j_maxTxt_LC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_j_maxTxt_LC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_j_maxTxt_LC.Location = New System.Drawing.Point(252, 110)
		Me.Add_j_maxTxt_LC.MaxLength = 0
		Me.Add_j_maxTxt_LC.Name = "Add_j_maxTxt_LC"
		Me.Add_j_maxTxt_LC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_j_maxTxt_LC.Size = New System.Drawing.Size(81, 19)
		Me.Add_j_maxTxt_LC.TabIndex = 20
		Me.Add_j_maxTxt_LC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_j_minTxt_LC
		'
		Me.Add_j_minTxt_LC.AcceptsReturn = True
		Me.Add_j_minTxt_LC.BackColor = System.Drawing.SystemColors.Window
		Me.Add_j_minTxt_LC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_j_minTxt_LC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_j_minTxt_LC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_j_minTxt_LC.Location = New System.Drawing.Point(252, 86)
		Me.Add_j_minTxt_LC.MaxLength = 0
		Me.Add_j_minTxt_LC.Name = "Add_j_minTxt_LC"
		Me.Add_j_minTxt_LC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_j_minTxt_LC.Size = New System.Drawing.Size(81, 19)
		Me.Add_j_minTxt_LC.TabIndex = 19
		Me.Add_j_minTxt_LC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'NonDataLbl
		'
		Me.NonDataLbl.BackColor = System.Drawing.SystemColors.Control
		Me.NonDataLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.NonDataLbl.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.NonDataLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NonDataLbl.Location = New System.Drawing.Point(205, 216)
		Me.NonDataLbl.Name = "NonDataLbl"
		Me.NonDataLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NonDataLbl.Size = New System.Drawing.Size(334, 33)
		Me.NonDataLbl.TabIndex = 31
		Me.NonDataLbl.Text = "データがありません"
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.SystemColors.Control
		Me.Panel1.Controls.Add(Me.Tk_kindDspCmb_LC)
		Me.Panel1.Controls.Add(Me.Tk_kindDspLbl_LC)
		Me.Panel1.Controls.Add(Me.FormatChkFrm_LC)
		Me.Panel1.Controls.Add(Me.Tk_kindLbl_LC)
		Me.Panel1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Panel1.Location = New System.Drawing.Point(5, 16)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Panel1.Size = New System.Drawing.Size(657, 493)
		Me.Panel1.TabIndex = 32
		Me.Panel1.TabStop = True
		Me.Panel1.Visible = False
		'
		'Tk_kindDspCmb_LC
		'
		Me.Tk_kindDspCmb_LC.BackColor = System.Drawing.SystemColors.Window
		Me.Tk_kindDspCmb_LC.Cursor = System.Windows.Forms.Cursors.Default
		Me.Tk_kindDspCmb_LC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Tk_kindDspCmb_LC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Tk_kindDspCmb_LC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Tk_kindDspCmb_LC.Location = New System.Drawing.Point(327, 82)
		Me.Tk_kindDspCmb_LC.Name = "Tk_kindDspCmb_LC"
		Me.Tk_kindDspCmb_LC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Tk_kindDspCmb_LC.Size = New System.Drawing.Size(99, 20)
		Me.Tk_kindDspCmb_LC.TabIndex = 35
		'
		'Tk_kindDspLbl_LC
		'
		Me.Tk_kindDspLbl_LC.BackColor = System.Drawing.Color.White
		Me.Tk_kindDspLbl_LC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Tk_kindDspLbl_LC.Cursor = System.Windows.Forms.Cursors.Default
		Me.Tk_kindDspLbl_LC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Tk_kindDspLbl_LC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Tk_kindDspLbl_LC.Location = New System.Drawing.Point(328, 84)
		Me.Tk_kindDspLbl_LC.Name = "Tk_kindDspLbl_LC"
		Me.Tk_kindDspLbl_LC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Tk_kindDspLbl_LC.Size = New System.Drawing.Size(81, 17)
		Me.Tk_kindDspLbl_LC.TabIndex = 34
		Me.Tk_kindDspLbl_LC.Visible = False
		'
		'FormatChkFrm_LC
		'
		Me.FormatChkFrm_LC.BackColor = System.Drawing.SystemColors.Control
		Me.FormatChkFrm_LC.Controls.Add(Me.Add_a_maxTxt_LC)
		Me.FormatChkFrm_LC.Controls.Add(Me.Add_a_minTxt_LC)
		Me.FormatChkFrm_LC.Controls.Add(Me.Add_j_maxTxt_LC)
		Me.FormatChkFrm_LC.Controls.Add(Me.Add_j_minTxt_LC)
		Me.FormatChkFrm_LC.Controls.Add(Me.Add_a_maxLbl_LC)
		Me.FormatChkFrm_LC.Controls.Add(Me.Add_a_minLbl_LC)
		Me.FormatChkFrm_LC.Controls.Add(Me.Add_j_maxLbl_LC)
		Me.FormatChkFrm_LC.Controls.Add(Me.Add_j_minLbl_LC)
		Me.FormatChkFrm_LC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FormatChkFrm_LC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FormatChkFrm_LC.Location = New System.Drawing.Point(193, 117)
		Me.FormatChkFrm_LC.Name = "FormatChkFrm_LC"
		Me.FormatChkFrm_LC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FormatChkFrm_LC.Size = New System.Drawing.Size(341, 171)
		Me.FormatChkFrm_LC.TabIndex = 43
		Me.FormatChkFrm_LC.TabStop = False
		Me.FormatChkFrm_LC.Text = "プログラムフォーマットチェック情報"
		'
		'Add_a_maxLbl_LC
		'
		Me.Add_a_maxLbl_LC.AutoSize = True
		Me.Add_a_maxLbl_LC.BackColor = System.Drawing.SystemColors.Control
		Me.Add_a_maxLbl_LC.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_a_maxLbl_LC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_a_maxLbl_LC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_a_maxLbl_LC.Location = New System.Drawing.Point(13, 54)
		Me.Add_a_maxLbl_LC.Name = "Add_a_maxLbl_LC"
		Me.Add_a_maxLbl_LC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_a_maxLbl_LC.Size = New System.Drawing.Size(89, 12)
		Me.Add_a_maxLbl_LC.TabIndex = 54
		Me.Add_a_maxLbl_LC.Text = "製品Ｘ寸法最大"
		'
		'Add_a_minLbl_LC
		'
		Me.Add_a_minLbl_LC.AutoSize = True
		Me.Add_a_minLbl_LC.BackColor = System.Drawing.SystemColors.Control
		Me.Add_a_minLbl_LC.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_a_minLbl_LC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_a_minLbl_LC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_a_minLbl_LC.Location = New System.Drawing.Point(13, 30)
		Me.Add_a_minLbl_LC.Name = "Add_a_minLbl_LC"
		Me.Add_a_minLbl_LC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_a_minLbl_LC.Size = New System.Drawing.Size(89, 12)
		Me.Add_a_minLbl_LC.TabIndex = 53
		Me.Add_a_minLbl_LC.Text = "製品Ｘ寸法最小"
		'
		'Add_j_maxLbl_LC
		'
		Me.Add_j_maxLbl_LC.AutoSize = True
		Me.Add_j_maxLbl_LC.BackColor = System.Drawing.SystemColors.Control
		Me.Add_j_maxLbl_LC.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_j_maxLbl_LC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_j_maxLbl_LC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_j_maxLbl_LC.Location = New System.Drawing.Point(13, 113)
		Me.Add_j_maxLbl_LC.Name = "Add_j_maxLbl_LC"
		Me.Add_j_maxLbl_LC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_j_maxLbl_LC.Size = New System.Drawing.Size(137, 12)
		Me.Add_j_maxLbl_LC.TabIndex = 46
		Me.Add_j_maxLbl_LC.Text = "製品上端までの距離最大"
		'
		'Add_j_minLbl_LC
		'
		Me.Add_j_minLbl_LC.AutoSize = True
		Me.Add_j_minLbl_LC.BackColor = System.Drawing.SystemColors.Control
		Me.Add_j_minLbl_LC.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_j_minLbl_LC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_j_minLbl_LC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_j_minLbl_LC.Location = New System.Drawing.Point(13, 89)
		Me.Add_j_minLbl_LC.Name = "Add_j_minLbl_LC"
		Me.Add_j_minLbl_LC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_j_minLbl_LC.Size = New System.Drawing.Size(137, 12)
		Me.Add_j_minLbl_LC.TabIndex = 45
		Me.Add_j_minLbl_LC.Text = "製品上端までの距離最小"
		'
		'Tk_kindLbl_LC
		'
		Me.Tk_kindLbl_LC.BackColor = System.Drawing.SystemColors.Control
		Me.Tk_kindLbl_LC.Cursor = System.Windows.Forms.Cursors.Default
		Me.Tk_kindLbl_LC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Tk_kindLbl_LC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Tk_kindLbl_LC.Location = New System.Drawing.Point(272, 86)
		Me.Tk_kindLbl_LC.Name = "Tk_kindLbl_LC"
		Me.Tk_kindLbl_LC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Tk_kindLbl_LC.Size = New System.Drawing.Size(49, 17)
		Me.Tk_kindLbl_LC.TabIndex = 33
		Me.Tk_kindLbl_LC.Text = "種別"
		Me.Tk_kindLbl_LC.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TakeOutForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(701, 525)
		Me.ControlBox = False
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.SubPunchInfBtn)
		Me.Controls.Add(Me.SensorBtn)
		Me.Controls.Add(Me.PadInfBtn)
		Me.Controls.Add(Me.BasePicTkout)
		Me.Controls.Add(Me.NonDataLbl)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(188, 45)
		Me.Name = "TakeOutForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.BasePicTkout.ResumeLayout(False)
		Me.MoveRangeInfFrm.ResumeLayout(False)
		Me.MoveRangeInfFrm.PerformLayout()
		Me.FormatChkFrm.ResumeLayout(False)
		Me.FormatChkFrm.PerformLayout()
		Me.AdPadConMngFrm.ResumeLayout(False)
		Me.AdPadConMngFrm.PerformLayout()
		Me.RailMngFrm.ResumeLayout(False)
		Me.RailMngFrm.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.FormatChkFrm_LC.ResumeLayout(False)
		Me.FormatChkFrm_LC.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
