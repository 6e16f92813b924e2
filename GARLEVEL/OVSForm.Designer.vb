<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class OVSForm
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
		Me.MdiParent = MDIForm1
		'これは親フォームである MDI1 を初期化するためのものです。
		MDIForm1.Show()
	End Sub
	'フォームは Dispose をオーバーライドしてコンポーネントリストをクリーンアップします。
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
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.RailMngFrm = New System.Windows.Forms.GroupBox
		Me.Final_cut_devCmb = New GARLEVEL.Module1.ComboBoxEx
		Me.Ad_std_yTxt = New GARLEVEL.Module1.TextBoxEx
		Me.Ad_std_xTxt = New GARLEVEL.Module1.TextBoxEx
		Me.Final_cutdevLbl = New System.Windows.Forms.Label
		Me.Ad_std_yLbl = New System.Windows.Forms.Label
		Me.Ad_std_xLbl = New System.Windows.Forms.Label
		Me.Rail_numberDspLbl = New System.Windows.Forms.Label
		Me.Rail_numberLbl = New System.Windows.Forms.Label
		Me.Tk_kindDspLbl = New System.Windows.Forms.Label
		Me.Tk_kindLbl = New System.Windows.Forms.Label
		Me.AdPadConMngFrm = New System.Windows.Forms.GroupBox
		Me.Sensor_numberDspLbl = New System.Windows.Forms.Label
		Me.Sensor_numberLbl = New System.Windows.Forms.Label
		Me.Group_numberDspLbl = New System.Windows.Forms.Label
		Me.Group_numberLbl = New System.Windows.Forms.Label
		Me.FormatChkFrm = New System.Windows.Forms.GroupBox
		Me.Add_a_maxTxt = New GARLEVEL.Module1.TextBoxEx
		Me.Add_a_minTxt = New GARLEVEL.Module1.TextBoxEx
		Me.Add_v_maxTxt = New GARLEVEL.Module1.TextBoxEx
		Me.Add_v_minTxt = New GARLEVEL.Module1.TextBoxEx
		Me.Add_v_stdTxt = New GARLEVEL.Module1.TextBoxEx
		Me.Add_h_maxTxt = New GARLEVEL.Module1.TextBoxEx
		Me.Add_h_minTxt = New GARLEVEL.Module1.TextBoxEx
		Me.Add_h_stdTxt = New GARLEVEL.Module1.TextBoxEx
		Me.Add_j_maxTxt = New GARLEVEL.Module1.TextBoxEx
		Me.Add_j_minTxt = New GARLEVEL.Module1.TextBoxEx
		Me.Add_iTxt = New GARLEVEL.Module1.TextBoxEx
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
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.LB_DetHoleSize2_Max = New System.Windows.Forms.Label
		Me.LB_DetHoleSize1_Min = New System.Windows.Forms.Label
		Me.LB_InstallPos2_Y = New System.Windows.Forms.Label
		Me.LB_InstallPos1_X = New System.Windows.Forms.Label
		Me.Txt_InstallPos_Y = New GARLEVEL.Module1.TextBoxEx
		Me.Txt_InstallPos_X = New GARLEVEL.Module1.TextBoxEx
		Me.LB_InstallPos1 = New System.Windows.Forms.Label
		Me.Txt_DetHoleSize_Max = New GARLEVEL.Module1.TextBoxEx
		Me.LB_DetHoleSize1 = New System.Windows.Forms.Label
		Me.Txt_DetHoleSize_Min = New GARLEVEL.Module1.TextBoxEx
		Me.LB_DetHoleSize2 = New System.Windows.Forms.Label
		Me.LB_InstallPos2 = New System.Windows.Forms.Label
		Me.MoveRangeInfFrm = New System.Windows.Forms.GroupBox
		Me.RTR_Y_MaxTxt = New GARLEVEL.Module1.TextBoxEx
		Me.RTR_Y_MinTxt = New GARLEVEL.Module1.TextBoxEx
		Me.RRR_MquantTxt = New GARLEVEL.Module1.TextBoxEx
		Me.RRR_Mcon_xTxt = New GARLEVEL.Module1.TextBoxEx
		Me.FTR_Parts_dTxt = New GARLEVEL.Module1.TextBoxEx
		Me.FTR_MquantTxt = New GARLEVEL.Module1.TextBoxEx
		Me.FTR_Mcon_xTxt = New GARLEVEL.Module1.TextBoxEx
		Me.PUP_MquantTxt = New GARLEVEL.Module1.TextBoxEx
		Me.PUP_Mcon_yTxt = New GARLEVEL.Module1.TextBoxEx
		Me.PUP_Mcon_xTxt = New GARLEVEL.Module1.TextBoxEx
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
		Me.BasePicTkout = New System.Windows.Forms.Panel
		Me.RailMngFrm.SuspendLayout()
		Me.AdPadConMngFrm.SuspendLayout()
		Me.FormatChkFrm.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.MoveRangeInfFrm.SuspendLayout()
		Me.BasePicTkout.SuspendLayout()
		Me.SuspendLayout()
		'
		'RailMngFrm
		'
		Me.RailMngFrm.BackColor = System.Drawing.SystemColors.Control
		Me.RailMngFrm.Controls.Add(Me.Final_cut_devCmb)
		Me.RailMngFrm.Controls.Add(Me.Ad_std_yTxt)
		Me.RailMngFrm.Controls.Add(Me.Ad_std_xTxt)
		Me.RailMngFrm.Controls.Add(Me.Final_cutdevLbl)
		Me.RailMngFrm.Controls.Add(Me.Ad_std_yLbl)
		Me.RailMngFrm.Controls.Add(Me.Ad_std_xLbl)
		Me.RailMngFrm.Controls.Add(Me.Rail_numberDspLbl)
		Me.RailMngFrm.Controls.Add(Me.Rail_numberLbl)
		Me.RailMngFrm.Controls.Add(Me.Tk_kindDspLbl)
		Me.RailMngFrm.Controls.Add(Me.Tk_kindLbl)
		Me.RailMngFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RailMngFrm.Location = New System.Drawing.Point(8, 0)
		Me.RailMngFrm.Name = "RailMngFrm"
		Me.RailMngFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RailMngFrm.Size = New System.Drawing.Size(641, 81)
		Me.RailMngFrm.TabIndex = 32
		Me.RailMngFrm.TabStop = False
		Me.RailMngFrm.Text = "レール管理"
		'
		'Final_cut_devCmb
		'
		Me.Final_cut_devCmb.BackColor = System.Drawing.SystemColors.Window
		Me.Final_cut_devCmb.Cursor = System.Windows.Forms.Cursors.Default
		Me.Final_cut_devCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Final_cut_devCmb.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Final_cut_devCmb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Final_cut_devCmb.Location = New System.Drawing.Point(520, 24)
		Me.Final_cut_devCmb.Name = "Final_cut_devCmb"
		Me.Final_cut_devCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Final_cut_devCmb.Size = New System.Drawing.Size(105, 20)
		Me.Final_cut_devCmb.TabIndex = 1
		'
		'Ad_std_yTxt
		'
		Me.Ad_std_yTxt.AcceptsReturn = True
		Me.Ad_std_yTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Ad_std_yTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Ad_std_yTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Ad_std_yTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Ad_std_yTxt.Location = New System.Drawing.Point(281, 48)
		Me.Ad_std_yTxt.MaxLength = 0
		Me.Ad_std_yTxt.Name = "Ad_std_yTxt"
		Me.Ad_std_yTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Ad_std_yTxt.Size = New System.Drawing.Size(121, 19)
		Me.Ad_std_yTxt.TabIndex = 2
		Me.Ad_std_yTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Ad_std_xTxt
		'
		Me.Ad_std_xTxt.AcceptsReturn = True
		Me.Ad_std_xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Ad_std_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Ad_std_xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Ad_std_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Ad_std_xTxt.Location = New System.Drawing.Point(281, 24)
		Me.Ad_std_xTxt.MaxLength = 0
		Me.Ad_std_xTxt.Name = "Ad_std_xTxt"
		Me.Ad_std_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Ad_std_xTxt.Size = New System.Drawing.Size(121, 19)
		Me.Ad_std_xTxt.TabIndex = 0
		Me.Ad_std_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Final_cutdevLbl
		'
		Me.Final_cutdevLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Final_cutdevLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Final_cutdevLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Final_cutdevLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Final_cutdevLbl.Location = New System.Drawing.Point(400, 28)
		Me.Final_cutdevLbl.Name = "Final_cutdevLbl"
		Me.Final_cutdevLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Final_cutdevLbl.Size = New System.Drawing.Size(105, 17)
		Me.Final_cutdevLbl.TabIndex = 39
		Me.Final_cutdevLbl.Text = "最終切断装置"
		Me.Final_cutdevLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Ad_std_yLbl
		'
		Me.Ad_std_yLbl.AutoSize = True
		Me.Ad_std_yLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Ad_std_yLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Ad_std_yLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Ad_std_yLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Ad_std_yLbl.Location = New System.Drawing.Point(152, 50)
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
		Me.Ad_std_xLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Ad_std_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Ad_std_xLbl.Location = New System.Drawing.Point(152, 26)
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
		Me.Rail_numberDspLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Rail_numberDspLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Rail_numberDspLbl.Location = New System.Drawing.Point(64, 48)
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
		Me.Rail_numberLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Rail_numberLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Rail_numberLbl.Location = New System.Drawing.Point(8, 50)
		Me.Rail_numberLbl.Name = "Rail_numberLbl"
		Me.Rail_numberLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rail_numberLbl.Size = New System.Drawing.Size(49, 17)
		Me.Rail_numberLbl.TabIndex = 35
		Me.Rail_numberLbl.Text = "個数"
		Me.Rail_numberLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Tk_kindDspLbl
		'
		Me.Tk_kindDspLbl.BackColor = System.Drawing.Color.White
		Me.Tk_kindDspLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Tk_kindDspLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Tk_kindDspLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Tk_kindDspLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Tk_kindDspLbl.Location = New System.Drawing.Point(64, 24)
		Me.Tk_kindDspLbl.Name = "Tk_kindDspLbl"
		Me.Tk_kindDspLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Tk_kindDspLbl.Size = New System.Drawing.Size(81, 17)
		Me.Tk_kindDspLbl.TabIndex = 34
		'
		'Tk_kindLbl
		'
		Me.Tk_kindLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Tk_kindLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Tk_kindLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Tk_kindLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Tk_kindLbl.Location = New System.Drawing.Point(8, 26)
		Me.Tk_kindLbl.Name = "Tk_kindLbl"
		Me.Tk_kindLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Tk_kindLbl.Size = New System.Drawing.Size(49, 17)
		Me.Tk_kindLbl.TabIndex = 33
		Me.Tk_kindLbl.Text = "種別"
		Me.Tk_kindLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'AdPadConMngFrm
		'
		Me.AdPadConMngFrm.BackColor = System.Drawing.SystemColors.Control
		Me.AdPadConMngFrm.Controls.Add(Me.Sensor_numberDspLbl)
		Me.AdPadConMngFrm.Controls.Add(Me.Sensor_numberLbl)
		Me.AdPadConMngFrm.Controls.Add(Me.Group_numberDspLbl)
		Me.AdPadConMngFrm.Controls.Add(Me.Group_numberLbl)
		Me.AdPadConMngFrm.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.AdPadConMngFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.AdPadConMngFrm.Location = New System.Drawing.Point(8, 88)
		Me.AdPadConMngFrm.Name = "AdPadConMngFrm"
		Me.AdPadConMngFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AdPadConMngFrm.Size = New System.Drawing.Size(313, 81)
		Me.AdPadConMngFrm.TabIndex = 40
		Me.AdPadConMngFrm.TabStop = False
		Me.AdPadConMngFrm.Text = "吸着パット管理"
		'
		'Sensor_numberDspLbl
		'
		Me.Sensor_numberDspLbl.BackColor = System.Drawing.Color.White
		Me.Sensor_numberDspLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Sensor_numberDspLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Sensor_numberDspLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Sensor_numberDspLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Sensor_numberDspLbl.Location = New System.Drawing.Point(88, 48)
		Me.Sensor_numberDspLbl.Name = "Sensor_numberDspLbl"
		Me.Sensor_numberDspLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Sensor_numberDspLbl.Size = New System.Drawing.Size(81, 17)
		Me.Sensor_numberDspLbl.TabIndex = 5
		Me.Sensor_numberDspLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Sensor_numberLbl
		'
		Me.Sensor_numberLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Sensor_numberLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Sensor_numberLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Sensor_numberLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Sensor_numberLbl.Location = New System.Drawing.Point(8, 50)
		Me.Sensor_numberLbl.Name = "Sensor_numberLbl"
		Me.Sensor_numberLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Sensor_numberLbl.Size = New System.Drawing.Size(81, 17)
		Me.Sensor_numberLbl.TabIndex = 42
		Me.Sensor_numberLbl.Text = "センサ個数"
		'
		'Group_numberDspLbl
		'
		Me.Group_numberDspLbl.BackColor = System.Drawing.Color.White
		Me.Group_numberDspLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Group_numberDspLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Group_numberDspLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Group_numberDspLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Group_numberDspLbl.Location = New System.Drawing.Point(88, 24)
		Me.Group_numberDspLbl.Name = "Group_numberDspLbl"
		Me.Group_numberDspLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Group_numberDspLbl.Size = New System.Drawing.Size(81, 17)
		Me.Group_numberDspLbl.TabIndex = 4
		Me.Group_numberDspLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Group_numberLbl
		'
		Me.Group_numberLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Group_numberLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Group_numberLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Group_numberLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Group_numberLbl.Location = New System.Drawing.Point(8, 26)
		Me.Group_numberLbl.Name = "Group_numberLbl"
		Me.Group_numberLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Group_numberLbl.Size = New System.Drawing.Size(81, 17)
		Me.Group_numberLbl.TabIndex = 41
		Me.Group_numberLbl.Text = "群個数"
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
		Me.FormatChkFrm.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FormatChkFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FormatChkFrm.Location = New System.Drawing.Point(336, 88)
		Me.FormatChkFrm.Name = "FormatChkFrm"
		Me.FormatChkFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FormatChkFrm.Size = New System.Drawing.Size(313, 297)
		Me.FormatChkFrm.TabIndex = 43
		Me.FormatChkFrm.TabStop = False
		Me.FormatChkFrm.Text = "プログラムフォーマットチェック情報"
		'
		'Add_a_maxTxt
		'
		Me.Add_a_maxTxt.AcceptsReturn = True
		Me.Add_a_maxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_a_maxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_a_maxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_a_maxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_a_maxTxt.Location = New System.Drawing.Point(219, 264)
		Me.Add_a_maxTxt.MaxLength = 0
		Me.Add_a_maxTxt.Name = "Add_a_maxTxt"
		Me.Add_a_maxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_a_maxTxt.Size = New System.Drawing.Size(81, 19)
		Me.Add_a_maxTxt.TabIndex = 28
		Me.Add_a_maxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_a_minTxt
		'
		Me.Add_a_minTxt.AcceptsReturn = True
		Me.Add_a_minTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_a_minTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_a_minTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_a_minTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_a_minTxt.Location = New System.Drawing.Point(219, 240)
		Me.Add_a_minTxt.MaxLength = 0
		Me.Add_a_minTxt.Name = "Add_a_minTxt"
		Me.Add_a_minTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_a_minTxt.Size = New System.Drawing.Size(81, 19)
		Me.Add_a_minTxt.TabIndex = 27
		Me.Add_a_minTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_v_maxTxt
		'
		Me.Add_v_maxTxt.AcceptsReturn = True
		Me.Add_v_maxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_v_maxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_v_maxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_v_maxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_v_maxTxt.Location = New System.Drawing.Point(219, 216)
		Me.Add_v_maxTxt.MaxLength = 0
		Me.Add_v_maxTxt.Name = "Add_v_maxTxt"
		Me.Add_v_maxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_v_maxTxt.Size = New System.Drawing.Size(81, 19)
		Me.Add_v_maxTxt.TabIndex = 26
		Me.Add_v_maxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_v_minTxt
		'
		Me.Add_v_minTxt.AcceptsReturn = True
		Me.Add_v_minTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_v_minTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_v_minTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_v_minTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_v_minTxt.Location = New System.Drawing.Point(219, 192)
		Me.Add_v_minTxt.MaxLength = 0
		Me.Add_v_minTxt.Name = "Add_v_minTxt"
		Me.Add_v_minTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_v_minTxt.Size = New System.Drawing.Size(81, 19)
		Me.Add_v_minTxt.TabIndex = 25
		Me.Add_v_minTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_v_stdTxt
		'
		Me.Add_v_stdTxt.AcceptsReturn = True
		Me.Add_v_stdTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_v_stdTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_v_stdTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_v_stdTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_v_stdTxt.Location = New System.Drawing.Point(219, 168)
		Me.Add_v_stdTxt.MaxLength = 0
		Me.Add_v_stdTxt.Name = "Add_v_stdTxt"
		Me.Add_v_stdTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_v_stdTxt.Size = New System.Drawing.Size(81, 19)
		Me.Add_v_stdTxt.TabIndex = 24
		Me.Add_v_stdTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_h_maxTxt
		'
		Me.Add_h_maxTxt.AcceptsReturn = True
		Me.Add_h_maxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_h_maxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_h_maxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_h_maxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_h_maxTxt.Location = New System.Drawing.Point(219, 144)
		Me.Add_h_maxTxt.MaxLength = 0
		Me.Add_h_maxTxt.Name = "Add_h_maxTxt"
		Me.Add_h_maxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_h_maxTxt.Size = New System.Drawing.Size(81, 19)
		Me.Add_h_maxTxt.TabIndex = 23
		Me.Add_h_maxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_h_minTxt
		'
		Me.Add_h_minTxt.AcceptsReturn = True
		Me.Add_h_minTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_h_minTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_h_minTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_h_minTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_h_minTxt.Location = New System.Drawing.Point(219, 120)
		Me.Add_h_minTxt.MaxLength = 0
		Me.Add_h_minTxt.Name = "Add_h_minTxt"
		Me.Add_h_minTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_h_minTxt.Size = New System.Drawing.Size(81, 19)
		Me.Add_h_minTxt.TabIndex = 22
		Me.Add_h_minTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_h_stdTxt
		'
		Me.Add_h_stdTxt.AcceptsReturn = True
		Me.Add_h_stdTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_h_stdTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_h_stdTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_h_stdTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_h_stdTxt.Location = New System.Drawing.Point(219, 96)
		Me.Add_h_stdTxt.MaxLength = 0
		Me.Add_h_stdTxt.Name = "Add_h_stdTxt"
		Me.Add_h_stdTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_h_stdTxt.Size = New System.Drawing.Size(81, 19)
		Me.Add_h_stdTxt.TabIndex = 21
		Me.Add_h_stdTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_j_maxTxt
		'
		Me.Add_j_maxTxt.AcceptsReturn = True
		Me.Add_j_maxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_j_maxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_j_maxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_j_maxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_j_maxTxt.Location = New System.Drawing.Point(219, 72)
		Me.Add_j_maxTxt.MaxLength = 0
		Me.Add_j_maxTxt.Name = "Add_j_maxTxt"
		Me.Add_j_maxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_j_maxTxt.Size = New System.Drawing.Size(81, 19)
		Me.Add_j_maxTxt.TabIndex = 20
		Me.Add_j_maxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_j_minTxt
		'
		Me.Add_j_minTxt.AcceptsReturn = True
		Me.Add_j_minTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_j_minTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_j_minTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_j_minTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_j_minTxt.Location = New System.Drawing.Point(219, 48)
		Me.Add_j_minTxt.MaxLength = 0
		Me.Add_j_minTxt.Name = "Add_j_minTxt"
		Me.Add_j_minTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_j_minTxt.Size = New System.Drawing.Size(81, 19)
		Me.Add_j_minTxt.TabIndex = 19
		Me.Add_j_minTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_iTxt
		'
		Me.Add_iTxt.AcceptsReturn = True
		Me.Add_iTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Add_iTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add_iTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_iTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add_iTxt.Location = New System.Drawing.Point(219, 24)
		Me.Add_iTxt.MaxLength = 0
		Me.Add_iTxt.Name = "Add_iTxt"
		Me.Add_iTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_iTxt.Size = New System.Drawing.Size(81, 19)
		Me.Add_iTxt.TabIndex = 18
		Me.Add_iTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Add_a_maxLbl
		'
		Me.Add_a_maxLbl.AutoSize = True
		Me.Add_a_maxLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_a_maxLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_a_maxLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_a_maxLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_a_maxLbl.Location = New System.Drawing.Point(16, 264)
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
		Me.Add_a_minLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_a_minLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_a_minLbl.Location = New System.Drawing.Point(16, 240)
		Me.Add_a_minLbl.Name = "Add_a_minLbl"
		Me.Add_a_minLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_a_minLbl.Size = New System.Drawing.Size(89, 12)
		Me.Add_a_minLbl.TabIndex = 53
		Me.Add_a_minLbl.Text = "製品Ｘ寸法最小"
		'
		'Add_v_maxLbl
		'
		Me.Add_v_maxLbl.AutoSize = True
		Me.Add_v_maxLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_v_maxLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_v_maxLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_v_maxLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_v_maxLbl.Location = New System.Drawing.Point(16, 216)
		Me.Add_v_maxLbl.Name = "Add_v_maxLbl"
		Me.Add_v_maxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_v_maxLbl.Size = New System.Drawing.Size(137, 12)
		Me.Add_v_maxLbl.TabIndex = 52
		Me.Add_v_maxLbl.Text = "ＴＫ－Ｒ吸着Ｙ方向最大"
		'
		'Add_v_minLbl
		'
		Me.Add_v_minLbl.AutoSize = True
		Me.Add_v_minLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_v_minLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_v_minLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_v_minLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_v_minLbl.Location = New System.Drawing.Point(16, 192)
		Me.Add_v_minLbl.Name = "Add_v_minLbl"
		Me.Add_v_minLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_v_minLbl.Size = New System.Drawing.Size(137, 12)
		Me.Add_v_minLbl.TabIndex = 51
		Me.Add_v_minLbl.Text = "ＴＫ－Ｒ吸着Ｙ方向最小"
		'
		'Add_v_stdLbl
		'
		Me.Add_v_stdLbl.AutoSize = True
		Me.Add_v_stdLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_v_stdLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_v_stdLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_v_stdLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_v_stdLbl.Location = New System.Drawing.Point(16, 168)
		Me.Add_v_stdLbl.Name = "Add_v_stdLbl"
		Me.Add_v_stdLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_v_stdLbl.Size = New System.Drawing.Size(137, 12)
		Me.Add_v_stdLbl.TabIndex = 50
		Me.Add_v_stdLbl.Text = "ＴＫ－Ｒ吸着Ｙ方向基準"
		'
		'Add_h_maxLbl
		'
		Me.Add_h_maxLbl.AutoSize = True
		Me.Add_h_maxLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_h_maxLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_h_maxLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_h_maxLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_h_maxLbl.Location = New System.Drawing.Point(16, 144)
		Me.Add_h_maxLbl.Name = "Add_h_maxLbl"
		Me.Add_h_maxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_h_maxLbl.Size = New System.Drawing.Size(137, 12)
		Me.Add_h_maxLbl.TabIndex = 49
		Me.Add_h_maxLbl.Text = "ＴＫ－Ｌ吸着Ｙ方向最大"
		'
		'Add_h_minLbl
		'
		Me.Add_h_minLbl.AutoSize = True
		Me.Add_h_minLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_h_minLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_h_minLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_h_minLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_h_minLbl.Location = New System.Drawing.Point(16, 120)
		Me.Add_h_minLbl.Name = "Add_h_minLbl"
		Me.Add_h_minLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_h_minLbl.Size = New System.Drawing.Size(137, 12)
		Me.Add_h_minLbl.TabIndex = 48
		Me.Add_h_minLbl.Text = "ＴＫ－Ｌ吸着Ｙ方向最小"
		'
		'Add_h_stdLbl
		'
		Me.Add_h_stdLbl.AutoSize = True
		Me.Add_h_stdLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_h_stdLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_h_stdLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_h_stdLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_h_stdLbl.Location = New System.Drawing.Point(16, 96)
		Me.Add_h_stdLbl.Name = "Add_h_stdLbl"
		Me.Add_h_stdLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_h_stdLbl.Size = New System.Drawing.Size(137, 12)
		Me.Add_h_stdLbl.TabIndex = 47
		Me.Add_h_stdLbl.Text = "ＴＫ－Ｌ吸着Ｙ方向基準"
		'
		'Add_j_maxLbl
		'
		Me.Add_j_maxLbl.AutoSize = True
		Me.Add_j_maxLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_j_maxLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_j_maxLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_j_maxLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_j_maxLbl.Location = New System.Drawing.Point(16, 72)
		Me.Add_j_maxLbl.Name = "Add_j_maxLbl"
		Me.Add_j_maxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_j_maxLbl.Size = New System.Drawing.Size(137, 12)
		Me.Add_j_maxLbl.TabIndex = 46
		Me.Add_j_maxLbl.Text = "製品上端までの距離最大"
		'
		'Add_j_minLbl
		'
		Me.Add_j_minLbl.AutoSize = True
		Me.Add_j_minLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_j_minLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_j_minLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_j_minLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_j_minLbl.Location = New System.Drawing.Point(16, 48)
		Me.Add_j_minLbl.Name = "Add_j_minLbl"
		Me.Add_j_minLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_j_minLbl.Size = New System.Drawing.Size(137, 12)
		Me.Add_j_minLbl.TabIndex = 45
		Me.Add_j_minLbl.Text = "製品上端までの距離最小"
		'
		'Add_iLbl
		'
		Me.Add_iLbl.AutoSize = True
		Me.Add_iLbl.BackColor = System.Drawing.SystemColors.Control
		Me.Add_iLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Add_iLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Add_iLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Add_iLbl.Location = New System.Drawing.Point(16, 26)
		Me.Add_iLbl.Name = "Add_iLbl"
		Me.Add_iLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add_iLbl.Size = New System.Drawing.Size(89, 12)
		Me.Add_iLbl.TabIndex = 44
		Me.Add_iLbl.Text = "ＴＫ吸着Ｘ方向"
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.SystemColors.Control
		Me.Panel1.Controls.Add(Me.LB_DetHoleSize2_Max)
		Me.Panel1.Controls.Add(Me.LB_DetHoleSize1_Min)
		Me.Panel1.Controls.Add(Me.LB_InstallPos2_Y)
		Me.Panel1.Controls.Add(Me.LB_InstallPos1_X)
		Me.Panel1.Controls.Add(Me.Txt_InstallPos_Y)
		Me.Panel1.Controls.Add(Me.Txt_InstallPos_X)
		Me.Panel1.Controls.Add(Me.LB_InstallPos1)
		Me.Panel1.Controls.Add(Me.Txt_DetHoleSize_Max)
		Me.Panel1.Controls.Add(Me.LB_DetHoleSize1)
		Me.Panel1.Controls.Add(Me.Txt_DetHoleSize_Min)
		Me.Panel1.Controls.Add(Me.LB_DetHoleSize2)
		Me.Panel1.Controls.Add(Me.LB_InstallPos2)
		Me.Panel1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Panel1.Location = New System.Drawing.Point(5, 9)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Panel1.Size = New System.Drawing.Size(657, 493)
		Me.Panel1.TabIndex = 32
		Me.Panel1.TabStop = True
		'
		'LB_DetHoleSize2_Max
		'
		Me.LB_DetHoleSize2_Max.BackColor = System.Drawing.SystemColors.Control
		Me.LB_DetHoleSize2_Max.Cursor = System.Windows.Forms.Cursors.Default
		Me.LB_DetHoleSize2_Max.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LB_DetHoleSize2_Max.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LB_DetHoleSize2_Max.Location = New System.Drawing.Point(347, 237)
		Me.LB_DetHoleSize2_Max.Name = "LB_DetHoleSize2_Max"
		Me.LB_DetHoleSize2_Max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LB_DetHoleSize2_Max.Size = New System.Drawing.Size(67, 20)
		Me.LB_DetHoleSize2_Max.TabIndex = 58
		Me.LB_DetHoleSize2_Max.Text = "Max"
		Me.LB_DetHoleSize2_Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LB_DetHoleSize1_Min
		'
		Me.LB_DetHoleSize1_Min.BackColor = System.Drawing.SystemColors.Control
		Me.LB_DetHoleSize1_Min.Cursor = System.Windows.Forms.Cursors.Default
		Me.LB_DetHoleSize1_Min.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LB_DetHoleSize1_Min.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LB_DetHoleSize1_Min.Location = New System.Drawing.Point(361, 208)
		Me.LB_DetHoleSize1_Min.Name = "LB_DetHoleSize1_Min"
		Me.LB_DetHoleSize1_Min.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LB_DetHoleSize1_Min.Size = New System.Drawing.Size(54, 16)
		Me.LB_DetHoleSize1_Min.TabIndex = 57
		Me.LB_DetHoleSize1_Min.Text = "Min"
		Me.LB_DetHoleSize1_Min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LB_InstallPos2_Y
		'
		Me.LB_InstallPos2_Y.BackColor = System.Drawing.SystemColors.Control
		Me.LB_InstallPos2_Y.Cursor = System.Windows.Forms.Cursors.Default
		Me.LB_InstallPos2_Y.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LB_InstallPos2_Y.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LB_InstallPos2_Y.Location = New System.Drawing.Point(382, 177)
		Me.LB_InstallPos2_Y.Name = "LB_InstallPos2_Y"
		Me.LB_InstallPos2_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LB_InstallPos2_Y.Size = New System.Drawing.Size(32, 12)
		Me.LB_InstallPos2_Y.TabIndex = 56
		Me.LB_InstallPos2_Y.Text = "Y"
		Me.LB_InstallPos2_Y.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LB_InstallPos1_X
		'
		Me.LB_InstallPos1_X.BackColor = System.Drawing.SystemColors.Control
		Me.LB_InstallPos1_X.Cursor = System.Windows.Forms.Cursors.Default
		Me.LB_InstallPos1_X.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LB_InstallPos1_X.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LB_InstallPos1_X.Location = New System.Drawing.Point(382, 150)
		Me.LB_InstallPos1_X.Name = "LB_InstallPos1_X"
		Me.LB_InstallPos1_X.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LB_InstallPos1_X.Size = New System.Drawing.Size(33, 12)
		Me.LB_InstallPos1_X.TabIndex = 55
		Me.LB_InstallPos1_X.Text = "X"
		Me.LB_InstallPos1_X.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Txt_InstallPos_Y
		'
		Me.Txt_InstallPos_Y.AcceptsReturn = True
		Me.Txt_InstallPos_Y.BackColor = System.Drawing.SystemColors.Window
		Me.Txt_InstallPos_Y.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Txt_InstallPos_Y.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Txt_InstallPos_Y.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Txt_InstallPos_Y.Location = New System.Drawing.Point(430, 172)
		Me.Txt_InstallPos_Y.MaxLength = 0
		Me.Txt_InstallPos_Y.Name = "Txt_InstallPos_Y"
		Me.Txt_InstallPos_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Txt_InstallPos_Y.Size = New System.Drawing.Size(81, 19)
		Me.Txt_InstallPos_Y.TabIndex = 28
		Me.Txt_InstallPos_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Txt_InstallPos_X
		'
		Me.Txt_InstallPos_X.AcceptsReturn = True
		Me.Txt_InstallPos_X.BackColor = System.Drawing.SystemColors.Window
		Me.Txt_InstallPos_X.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Txt_InstallPos_X.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Txt_InstallPos_X.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Txt_InstallPos_X.Location = New System.Drawing.Point(430, 148)
		Me.Txt_InstallPos_X.MaxLength = 0
		Me.Txt_InstallPos_X.Name = "Txt_InstallPos_X"
		Me.Txt_InstallPos_X.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Txt_InstallPos_X.Size = New System.Drawing.Size(81, 19)
		Me.Txt_InstallPos_X.TabIndex = 27
		Me.Txt_InstallPos_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LB_InstallPos1
		'
		Me.LB_InstallPos1.AutoSize = True
		Me.LB_InstallPos1.BackColor = System.Drawing.SystemColors.Control
		Me.LB_InstallPos1.Cursor = System.Windows.Forms.Cursors.Default
		Me.LB_InstallPos1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LB_InstallPos1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LB_InstallPos1.Location = New System.Drawing.Point(207, 148)
		Me.LB_InstallPos1.Name = "LB_InstallPos1"
		Me.LB_InstallPos1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LB_InstallPos1.Size = New System.Drawing.Size(113, 12)
		Me.LB_InstallPos1.TabIndex = 53
		Me.LB_InstallPos1.Text = "Installed Position"
		Me.LB_InstallPos1.UseMnemonic = False
		'
		'Txt_DetHoleSize_Max
		'
		Me.Txt_DetHoleSize_Max.AcceptsReturn = True
		Me.Txt_DetHoleSize_Max.BackColor = System.Drawing.SystemColors.Window
		Me.Txt_DetHoleSize_Max.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Txt_DetHoleSize_Max.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Txt_DetHoleSize_Max.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Txt_DetHoleSize_Max.Location = New System.Drawing.Point(430, 237)
		Me.Txt_DetHoleSize_Max.MaxLength = 0
		Me.Txt_DetHoleSize_Max.Name = "Txt_DetHoleSize_Max"
		Me.Txt_DetHoleSize_Max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Txt_DetHoleSize_Max.Size = New System.Drawing.Size(81, 19)
		Me.Txt_DetHoleSize_Max.TabIndex = 20
		Me.Txt_DetHoleSize_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LB_DetHoleSize1
		'
		Me.LB_DetHoleSize1.BackColor = System.Drawing.SystemColors.Control
		Me.LB_DetHoleSize1.Cursor = System.Windows.Forms.Cursors.Default
		Me.LB_DetHoleSize1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LB_DetHoleSize1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LB_DetHoleSize1.Location = New System.Drawing.Point(207, 207)
		Me.LB_DetHoleSize1.Name = "LB_DetHoleSize1"
		Me.LB_DetHoleSize1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LB_DetHoleSize1.Size = New System.Drawing.Size(142, 30)
		Me.LB_DetHoleSize1.TabIndex = 45
		Me.LB_DetHoleSize1.Text = "Detection Hole Size"
		Me.LB_DetHoleSize1.UseMnemonic = False
		'
		'Txt_DetHoleSize_Min
		'
		Me.Txt_DetHoleSize_Min.AcceptsReturn = True
		Me.Txt_DetHoleSize_Min.BackColor = System.Drawing.SystemColors.Window
		Me.Txt_DetHoleSize_Min.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Txt_DetHoleSize_Min.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Txt_DetHoleSize_Min.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Txt_DetHoleSize_Min.Location = New System.Drawing.Point(430, 207)
		Me.Txt_DetHoleSize_Min.MaxLength = 0
		Me.Txt_DetHoleSize_Min.Name = "Txt_DetHoleSize_Min"
		Me.Txt_DetHoleSize_Min.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Txt_DetHoleSize_Min.Size = New System.Drawing.Size(81, 19)
		Me.Txt_DetHoleSize_Min.TabIndex = 19
		Me.Txt_DetHoleSize_Min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LB_DetHoleSize2
		'
		Me.LB_DetHoleSize2.BackColor = System.Drawing.SystemColors.Control
		Me.LB_DetHoleSize2.Cursor = System.Windows.Forms.Cursors.Default
		Me.LB_DetHoleSize2.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LB_DetHoleSize2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LB_DetHoleSize2.Location = New System.Drawing.Point(207, 241)
		Me.LB_DetHoleSize2.Name = "LB_DetHoleSize2"
		Me.LB_DetHoleSize2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LB_DetHoleSize2.Size = New System.Drawing.Size(142, 30)
		Me.LB_DetHoleSize2.TabIndex = 46
		Me.LB_DetHoleSize2.Text = "Detection Hole Size"
		'
		'LB_InstallPos2
		'
		Me.LB_InstallPos2.AutoSize = True
		Me.LB_InstallPos2.BackColor = System.Drawing.SystemColors.Control
		Me.LB_InstallPos2.Cursor = System.Windows.Forms.Cursors.Default
		Me.LB_InstallPos2.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LB_InstallPos2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LB_InstallPos2.Location = New System.Drawing.Point(207, 172)
		Me.LB_InstallPos2.Name = "LB_InstallPos2"
		Me.LB_InstallPos2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LB_InstallPos2.Size = New System.Drawing.Size(113, 12)
		Me.LB_InstallPos2.TabIndex = 54
		Me.LB_InstallPos2.Text = "Installed Position"
		Me.LB_InstallPos2.UseMnemonic = False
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
		Me.MoveRangeInfFrm.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.MoveRangeInfFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MoveRangeInfFrm.Location = New System.Drawing.Point(8, 176)
		Me.MoveRangeInfFrm.Name = "MoveRangeInfFrm"
		Me.MoveRangeInfFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MoveRangeInfFrm.Size = New System.Drawing.Size(313, 297)
		Me.MoveRangeInfFrm.TabIndex = 55
		Me.MoveRangeInfFrm.TabStop = False
		Me.MoveRangeInfFrm.Text = "動作範囲情報"
		'
		'RTR_Y_MaxTxt
		'
		Me.RTR_Y_MaxTxt.AcceptsReturn = True
		Me.RTR_Y_MaxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.RTR_Y_MaxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RTR_Y_MaxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RTR_Y_MaxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RTR_Y_MaxTxt.Location = New System.Drawing.Point(224, 232)
		Me.RTR_Y_MaxTxt.MaxLength = 0
		Me.RTR_Y_MaxTxt.Name = "RTR_Y_MaxTxt"
		Me.RTR_Y_MaxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RTR_Y_MaxTxt.Size = New System.Drawing.Size(81, 19)
		Me.RTR_Y_MaxTxt.TabIndex = 17
		Me.RTR_Y_MaxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RTR_Y_MinTxt
		'
		Me.RTR_Y_MinTxt.AcceptsReturn = True
		Me.RTR_Y_MinTxt.BackColor = System.Drawing.SystemColors.Window
		Me.RTR_Y_MinTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RTR_Y_MinTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RTR_Y_MinTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RTR_Y_MinTxt.Location = New System.Drawing.Point(224, 208)
		Me.RTR_Y_MinTxt.MaxLength = 0
		Me.RTR_Y_MinTxt.Name = "RTR_Y_MinTxt"
		Me.RTR_Y_MinTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RTR_Y_MinTxt.Size = New System.Drawing.Size(81, 19)
		Me.RTR_Y_MinTxt.TabIndex = 16
		Me.RTR_Y_MinTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RRR_MquantTxt
		'
		Me.RRR_MquantTxt.AcceptsReturn = True
		Me.RRR_MquantTxt.BackColor = System.Drawing.SystemColors.Window
		Me.RRR_MquantTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RRR_MquantTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RRR_MquantTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RRR_MquantTxt.Location = New System.Drawing.Point(224, 184)
		Me.RRR_MquantTxt.MaxLength = 0
		Me.RRR_MquantTxt.Name = "RRR_MquantTxt"
		Me.RRR_MquantTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RRR_MquantTxt.Size = New System.Drawing.Size(81, 19)
		Me.RRR_MquantTxt.TabIndex = 15
		Me.RRR_MquantTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RRR_Mcon_xTxt
		'
		Me.RRR_Mcon_xTxt.AcceptsReturn = True
		Me.RRR_Mcon_xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.RRR_Mcon_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RRR_Mcon_xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RRR_Mcon_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RRR_Mcon_xTxt.Location = New System.Drawing.Point(224, 160)
		Me.RRR_Mcon_xTxt.MaxLength = 0
		Me.RRR_Mcon_xTxt.Name = "RRR_Mcon_xTxt"
		Me.RRR_Mcon_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RRR_Mcon_xTxt.Size = New System.Drawing.Size(81, 19)
		Me.RRR_Mcon_xTxt.TabIndex = 14
		Me.RRR_Mcon_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FTR_Parts_dTxt
		'
		Me.FTR_Parts_dTxt.AcceptsReturn = True
		Me.FTR_Parts_dTxt.BackColor = System.Drawing.SystemColors.Window
		Me.FTR_Parts_dTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FTR_Parts_dTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FTR_Parts_dTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FTR_Parts_dTxt.Location = New System.Drawing.Point(224, 136)
		Me.FTR_Parts_dTxt.MaxLength = 0
		Me.FTR_Parts_dTxt.Name = "FTR_Parts_dTxt"
		Me.FTR_Parts_dTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FTR_Parts_dTxt.Size = New System.Drawing.Size(81, 19)
		Me.FTR_Parts_dTxt.TabIndex = 13
		Me.FTR_Parts_dTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FTR_MquantTxt
		'
		Me.FTR_MquantTxt.AcceptsReturn = True
		Me.FTR_MquantTxt.BackColor = System.Drawing.SystemColors.Window
		Me.FTR_MquantTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FTR_MquantTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FTR_MquantTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FTR_MquantTxt.Location = New System.Drawing.Point(224, 112)
		Me.FTR_MquantTxt.MaxLength = 0
		Me.FTR_MquantTxt.Name = "FTR_MquantTxt"
		Me.FTR_MquantTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FTR_MquantTxt.Size = New System.Drawing.Size(81, 19)
		Me.FTR_MquantTxt.TabIndex = 12
		Me.FTR_MquantTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FTR_Mcon_xTxt
		'
		Me.FTR_Mcon_xTxt.AcceptsReturn = True
		Me.FTR_Mcon_xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.FTR_Mcon_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FTR_Mcon_xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FTR_Mcon_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FTR_Mcon_xTxt.Location = New System.Drawing.Point(224, 88)
		Me.FTR_Mcon_xTxt.MaxLength = 0
		Me.FTR_Mcon_xTxt.Name = "FTR_Mcon_xTxt"
		Me.FTR_Mcon_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FTR_Mcon_xTxt.Size = New System.Drawing.Size(81, 19)
		Me.FTR_Mcon_xTxt.TabIndex = 11
		Me.FTR_Mcon_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'PUP_MquantTxt
		'
		Me.PUP_MquantTxt.AcceptsReturn = True
		Me.PUP_MquantTxt.BackColor = System.Drawing.SystemColors.Window
		Me.PUP_MquantTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PUP_MquantTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PUP_MquantTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PUP_MquantTxt.Location = New System.Drawing.Point(224, 64)
		Me.PUP_MquantTxt.MaxLength = 0
		Me.PUP_MquantTxt.Name = "PUP_MquantTxt"
		Me.PUP_MquantTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUP_MquantTxt.Size = New System.Drawing.Size(81, 19)
		Me.PUP_MquantTxt.TabIndex = 10
		Me.PUP_MquantTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'PUP_Mcon_yTxt
		'
		Me.PUP_Mcon_yTxt.AcceptsReturn = True
		Me.PUP_Mcon_yTxt.BackColor = System.Drawing.SystemColors.Window
		Me.PUP_Mcon_yTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PUP_Mcon_yTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PUP_Mcon_yTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PUP_Mcon_yTxt.Location = New System.Drawing.Point(224, 40)
		Me.PUP_Mcon_yTxt.MaxLength = 0
		Me.PUP_Mcon_yTxt.Name = "PUP_Mcon_yTxt"
		Me.PUP_Mcon_yTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUP_Mcon_yTxt.Size = New System.Drawing.Size(81, 19)
		Me.PUP_Mcon_yTxt.TabIndex = 9
		Me.PUP_Mcon_yTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'PUP_Mcon_xTxt
		'
		Me.PUP_Mcon_xTxt.AcceptsReturn = True
		Me.PUP_Mcon_xTxt.BackColor = System.Drawing.SystemColors.Window
		Me.PUP_Mcon_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PUP_Mcon_xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PUP_Mcon_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PUP_Mcon_xTxt.Location = New System.Drawing.Point(224, 16)
		Me.PUP_Mcon_xTxt.MaxLength = 0
		Me.PUP_Mcon_xTxt.Name = "PUP_Mcon_xTxt"
		Me.PUP_Mcon_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUP_Mcon_xTxt.Size = New System.Drawing.Size(81, 19)
		Me.PUP_Mcon_xTxt.TabIndex = 8
		Me.PUP_Mcon_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RTR_Y_MaxLbl
		'
		Me.RTR_Y_MaxLbl.AutoSize = True
		Me.RTR_Y_MaxLbl.BackColor = System.Drawing.SystemColors.Control
		Me.RTR_Y_MaxLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.RTR_Y_MaxLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RTR_Y_MaxLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RTR_Y_MaxLbl.Location = New System.Drawing.Point(8, 234)
		Me.RTR_Y_MaxLbl.Name = "RTR_Y_MaxLbl"
		Me.RTR_Y_MaxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RTR_Y_MaxLbl.Size = New System.Drawing.Size(179, 12)
		Me.RTR_Y_MaxLbl.TabIndex = 65
		Me.RTR_Y_MaxLbl.Text = "RightレールＹ方向稼動範囲最大"
		'
		'RTR_Y_MinLbl
		'
		Me.RTR_Y_MinLbl.AutoSize = True
		Me.RTR_Y_MinLbl.BackColor = System.Drawing.SystemColors.Control
		Me.RTR_Y_MinLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.RTR_Y_MinLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RTR_Y_MinLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RTR_Y_MinLbl.Location = New System.Drawing.Point(8, 210)
		Me.RTR_Y_MinLbl.Name = "RTR_Y_MinLbl"
		Me.RTR_Y_MinLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RTR_Y_MinLbl.Size = New System.Drawing.Size(179, 12)
		Me.RTR_Y_MinLbl.TabIndex = 64
		Me.RTR_Y_MinLbl.Text = "RightレールＹ方向稼動範囲最小"
		'
		'RRR_MquantLbl
		'
		Me.RRR_MquantLbl.AutoSize = True
		Me.RRR_MquantLbl.BackColor = System.Drawing.SystemColors.Control
		Me.RRR_MquantLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.RRR_MquantLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RRR_MquantLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RRR_MquantLbl.Location = New System.Drawing.Point(8, 186)
		Me.RRR_MquantLbl.Name = "RRR_MquantLbl"
		Me.RRR_MquantLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RRR_MquantLbl.Size = New System.Drawing.Size(101, 12)
		Me.RRR_MquantLbl.TabIndex = 63
		Me.RRR_MquantLbl.Text = "リアレール動作量"
		'
		'RRR_Mcon_xLbl
		'
		Me.RRR_Mcon_xLbl.AutoSize = True
		Me.RRR_Mcon_xLbl.BackColor = System.Drawing.SystemColors.Control
		Me.RRR_Mcon_xLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.RRR_Mcon_xLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.RRR_Mcon_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RRR_Mcon_xLbl.Location = New System.Drawing.Point(8, 162)
		Me.RRR_Mcon_xLbl.Name = "RRR_Mcon_xLbl"
		Me.RRR_Mcon_xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RRR_Mcon_xLbl.Size = New System.Drawing.Size(125, 12)
		Me.RRR_Mcon_xLbl.TabIndex = 62
		Me.RRR_Mcon_xLbl.Text = "リアレール動作条件Ｘ"
		'
		'FTR_Parts_dLbl
		'
		Me.FTR_Parts_dLbl.AutoSize = True
		Me.FTR_Parts_dLbl.BackColor = System.Drawing.SystemColors.Control
		Me.FTR_Parts_dLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.FTR_Parts_dLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FTR_Parts_dLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FTR_Parts_dLbl.Location = New System.Drawing.Point(8, 138)
		Me.FTR_Parts_dLbl.Name = "FTR_Parts_dLbl"
		Me.FTR_Parts_dLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FTR_Parts_dLbl.Size = New System.Drawing.Size(173, 12)
		Me.FTR_Parts_dLbl.TabIndex = 61
		Me.FTR_Parts_dLbl.Text = "フロントレールパーツ引出し量"
		'
		'FTR_MquantLbl
		'
		Me.FTR_MquantLbl.AutoSize = True
		Me.FTR_MquantLbl.BackColor = System.Drawing.SystemColors.Control
		Me.FTR_MquantLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.FTR_MquantLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FTR_MquantLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FTR_MquantLbl.Location = New System.Drawing.Point(8, 114)
		Me.FTR_MquantLbl.Name = "FTR_MquantLbl"
		Me.FTR_MquantLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FTR_MquantLbl.Size = New System.Drawing.Size(125, 12)
		Me.FTR_MquantLbl.TabIndex = 60
		Me.FTR_MquantLbl.Text = "フロントレール動作量"
		'
		'FTR_Mcon_xLbl
		'
		Me.FTR_Mcon_xLbl.AutoSize = True
		Me.FTR_Mcon_xLbl.BackColor = System.Drawing.SystemColors.Control
		Me.FTR_Mcon_xLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.FTR_Mcon_xLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FTR_Mcon_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FTR_Mcon_xLbl.Location = New System.Drawing.Point(8, 90)
		Me.FTR_Mcon_xLbl.Name = "FTR_Mcon_xLbl"
		Me.FTR_Mcon_xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FTR_Mcon_xLbl.Size = New System.Drawing.Size(149, 12)
		Me.FTR_Mcon_xLbl.TabIndex = 59
		Me.FTR_Mcon_xLbl.Text = "フロントレール動作条件Ｘ"
		'
		'PUP_MquantLbl
		'
		Me.PUP_MquantLbl.AutoSize = True
		Me.PUP_MquantLbl.BackColor = System.Drawing.SystemColors.Control
		Me.PUP_MquantLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.PUP_MquantLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PUP_MquantLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PUP_MquantLbl.Location = New System.Drawing.Point(8, 66)
		Me.PUP_MquantLbl.Name = "PUP_MquantLbl"
		Me.PUP_MquantLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUP_MquantLbl.Size = New System.Drawing.Size(113, 12)
		Me.PUP_MquantLbl.TabIndex = 58
		Me.PUP_MquantLbl.Text = "ポップアップ動作量"
		'
		'PUP_Mcon_yLbl
		'
		Me.PUP_Mcon_yLbl.AutoSize = True
		Me.PUP_Mcon_yLbl.BackColor = System.Drawing.SystemColors.Control
		Me.PUP_Mcon_yLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.PUP_Mcon_yLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PUP_Mcon_yLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PUP_Mcon_yLbl.Location = New System.Drawing.Point(8, 42)
		Me.PUP_Mcon_yLbl.Name = "PUP_Mcon_yLbl"
		Me.PUP_Mcon_yLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUP_Mcon_yLbl.Size = New System.Drawing.Size(137, 12)
		Me.PUP_Mcon_yLbl.TabIndex = 57
		Me.PUP_Mcon_yLbl.Text = "ポップアップ動作条件Ｙ"
		'
		'PUP_Mcon_xLbl
		'
		Me.PUP_Mcon_xLbl.AutoSize = True
		Me.PUP_Mcon_xLbl.BackColor = System.Drawing.SystemColors.Control
		Me.PUP_Mcon_xLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.PUP_Mcon_xLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PUP_Mcon_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PUP_Mcon_xLbl.Location = New System.Drawing.Point(8, 18)
		Me.PUP_Mcon_xLbl.Name = "PUP_Mcon_xLbl"
		Me.PUP_Mcon_xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUP_Mcon_xLbl.Size = New System.Drawing.Size(137, 12)
		Me.PUP_Mcon_xLbl.TabIndex = 56
		Me.PUP_Mcon_xLbl.Text = "ポップアップ動作条件Ｘ"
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
		Me.BasePicTkout.Location = New System.Drawing.Point(8, 12)
		Me.BasePicTkout.Name = "BasePicTkout"
		Me.BasePicTkout.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BasePicTkout.Size = New System.Drawing.Size(657, 493)
		Me.BasePicTkout.TabIndex = 30
		Me.BasePicTkout.TabStop = True
		Me.BasePicTkout.Visible = False
		'
		'OVSForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(677, 525)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.BasePicTkout)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(188, 45)
		Me.Name = "OVSForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "111"
		Me.RailMngFrm.ResumeLayout(False)
		Me.RailMngFrm.PerformLayout()
		Me.AdPadConMngFrm.ResumeLayout(False)
		Me.FormatChkFrm.ResumeLayout(False)
		Me.FormatChkFrm.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		Me.MoveRangeInfFrm.ResumeLayout(False)
		Me.MoveRangeInfFrm.PerformLayout()
		Me.BasePicTkout.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Public WithEvents RailMngFrm As System.Windows.Forms.GroupBox
	Public Final_cut_devCmb As GARLEVEL.Module1.ComboBoxEx
	Public Ad_std_yTxt As GARLEVEL.Module1.TextBoxEx
	Public Ad_std_xTxt As GARLEVEL.Module1.TextBoxEx
	Public WithEvents Final_cutdevLbl As System.Windows.Forms.Label
	Public WithEvents Ad_std_yLbl As System.Windows.Forms.Label
	Public WithEvents Ad_std_xLbl As System.Windows.Forms.Label
	Public WithEvents Rail_numberDspLbl As System.Windows.Forms.Label
	Public WithEvents Rail_numberLbl As System.Windows.Forms.Label
	Public WithEvents Tk_kindDspLbl As System.Windows.Forms.Label
	Public WithEvents Tk_kindLbl As System.Windows.Forms.Label
	Public WithEvents AdPadConMngFrm As System.Windows.Forms.GroupBox
	Public WithEvents Sensor_numberDspLbl As System.Windows.Forms.Label
	Public WithEvents Sensor_numberLbl As System.Windows.Forms.Label
	Public WithEvents Group_numberDspLbl As System.Windows.Forms.Label
	Public WithEvents Group_numberLbl As System.Windows.Forms.Label
	Public WithEvents FormatChkFrm As System.Windows.Forms.GroupBox
	Public Add_a_maxTxt As GARLEVEL.Module1.TextBoxEx
	Public Add_a_minTxt As GARLEVEL.Module1.TextBoxEx
	Public Add_v_maxTxt As GARLEVEL.Module1.TextBoxEx
	Public Add_v_minTxt As GARLEVEL.Module1.TextBoxEx
	Public Add_v_stdTxt As GARLEVEL.Module1.TextBoxEx
	Public Add_h_maxTxt As GARLEVEL.Module1.TextBoxEx
	Public Add_h_minTxt As GARLEVEL.Module1.TextBoxEx
	Public Add_h_stdTxt As GARLEVEL.Module1.TextBoxEx
	Public Add_j_maxTxt As GARLEVEL.Module1.TextBoxEx
	Public Add_j_minTxt As GARLEVEL.Module1.TextBoxEx
	Public Add_iTxt As GARLEVEL.Module1.TextBoxEx
	Public WithEvents Add_a_maxLbl As System.Windows.Forms.Label
	Public WithEvents Add_a_minLbl As System.Windows.Forms.Label
	Public WithEvents Add_v_maxLbl As System.Windows.Forms.Label
	Public WithEvents Add_v_minLbl As System.Windows.Forms.Label
	Public WithEvents Add_v_stdLbl As System.Windows.Forms.Label
	Public WithEvents Add_h_maxLbl As System.Windows.Forms.Label
	Public WithEvents Add_h_minLbl As System.Windows.Forms.Label
	Public WithEvents Add_h_stdLbl As System.Windows.Forms.Label
	Public WithEvents Add_j_maxLbl As System.Windows.Forms.Label
	Public WithEvents Add_j_minLbl As System.Windows.Forms.Label
	Public WithEvents Add_iLbl As System.Windows.Forms.Label
	Public WithEvents Panel1 As System.Windows.Forms.Panel
	Public WithEvents LB_DetHoleSize2_Max As System.Windows.Forms.Label
	Public WithEvents LB_DetHoleSize1_Min As System.Windows.Forms.Label
	Public WithEvents LB_InstallPos2_Y As System.Windows.Forms.Label
	Public WithEvents LB_InstallPos1_X As System.Windows.Forms.Label
	Public WithEvents Txt_InstallPos_Y As GARLEVEL.Module1.TextBoxEx
	Public WithEvents Txt_InstallPos_X As GARLEVEL.Module1.TextBoxEx
	Public WithEvents LB_InstallPos1 As System.Windows.Forms.Label
	Public WithEvents Txt_DetHoleSize_Max As GARLEVEL.Module1.TextBoxEx
	Public WithEvents LB_DetHoleSize1 As System.Windows.Forms.Label
	Public WithEvents Txt_DetHoleSize_Min As GARLEVEL.Module1.TextBoxEx
	Public WithEvents LB_DetHoleSize2 As System.Windows.Forms.Label
	Public WithEvents LB_InstallPos2 As System.Windows.Forms.Label
	Public WithEvents MoveRangeInfFrm As System.Windows.Forms.GroupBox
	Public RTR_Y_MaxTxt As GARLEVEL.Module1.TextBoxEx
	Public RTR_Y_MinTxt As GARLEVEL.Module1.TextBoxEx
	Public RRR_MquantTxt As GARLEVEL.Module1.TextBoxEx
	Public RRR_Mcon_xTxt As GARLEVEL.Module1.TextBoxEx
	Public FTR_Parts_dTxt As GARLEVEL.Module1.TextBoxEx
	Public FTR_MquantTxt As GARLEVEL.Module1.TextBoxEx
	Public FTR_Mcon_xTxt As GARLEVEL.Module1.TextBoxEx
	Public PUP_MquantTxt As GARLEVEL.Module1.TextBoxEx
	Public PUP_Mcon_yTxt As GARLEVEL.Module1.TextBoxEx
	Public PUP_Mcon_xTxt As GARLEVEL.Module1.TextBoxEx
	Public WithEvents RTR_Y_MaxLbl As System.Windows.Forms.Label
	Public WithEvents RTR_Y_MinLbl As System.Windows.Forms.Label
	Public WithEvents RRR_MquantLbl As System.Windows.Forms.Label
	Public WithEvents RRR_Mcon_xLbl As System.Windows.Forms.Label
	Public WithEvents FTR_Parts_dLbl As System.Windows.Forms.Label
	Public WithEvents FTR_MquantLbl As System.Windows.Forms.Label
	Public WithEvents FTR_Mcon_xLbl As System.Windows.Forms.Label
	Public WithEvents PUP_MquantLbl As System.Windows.Forms.Label
	Public WithEvents PUP_Mcon_yLbl As System.Windows.Forms.Label
	Public WithEvents PUP_Mcon_xLbl As System.Windows.Forms.Label
	Public WithEvents BasePicTkout As System.Windows.Forms.Panel
#End Region 
End Class
