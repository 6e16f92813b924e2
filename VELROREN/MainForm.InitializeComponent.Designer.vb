Partial Class MainForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ApplyBtn = New System.Windows.Forms.Button
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.SSTab1 = New System.Windows.Forms.TabControl
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
        Me._Label14_0 = New System.Windows.Forms.Label
        Me._Label14_1 = New System.Windows.Forms.Label
        Me._Label14_5 = New System.Windows.Forms.Label
        Me.PNHSeaShapeCmb = New System.Windows.Forms.ComboBox
        Me.PNHSeaRangeCmb = New System.Windows.Forms.ComboBox
        Me.PNHAllDspBtn = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ShapeImg = New System.Windows.Forms.PictureBox
        Me.KanrenBtn = New System.Windows.Forms.Button
        Me.SituationBtn = New System.Windows.Forms.Button
        Me.Picture1 = New System.Windows.Forms.Panel
        Me._Frame3_0 = New System.Windows.Forms.GroupBox
        Me._OptPNHairbswx_0 = New Module1.RadioButtonEx
        Me._OptPNHairbswx_1 = New Module1.RadioButtonEx
        Me.TxtPNHudclmcdx = New Module1.TextBoxEx
        Me._Frame3_1 = New System.Windows.Forms.GroupBox
        Me._OptPNHectlswx_0 = New Module1.RadioButtonEx
        Me._OptPNHectlswx_1 = New Module1.RadioButtonEx
        Me.TxtPNHtnmk = New Module1.TextBoxEx
        Me.CmbPNHuses1x = New Module1.ComboBoxEx
        Me.CmbPNHuses2x = New Module1.ComboBoxEx
        Me.CmbPNHuses3x = New Module1.ComboBoxEx
        Me.CmbPNHuses4x = New Module1.ComboBoxEx
        Me.CmbPNHshasbcdx = New Module1.ComboBoxEx
        Me.CmbPNHkidx = New Module1.ComboBoxEx
        Me.TxtPNHtlcmtx = New Module1.TextBoxEx
        Me.CmbPNHrszx = New Module1.ComboBoxEx
        Me.CmbPNHshapex = New Module1.ComboBoxEx
        Me.TxtPNHsltnmx = New Module1.TextBoxEx
        Me.TxtPNHtlangx = New Module1.TextBoxEx
        Me.TxtPNHaxspedx = New Module1.TextBoxEx
        Me.TxtPNHrsgx = New Module1.TextBoxEx
        Me.TxtPNHysgx = New Module1.TextBoxEx
        Me.TxtPNHvipmcdx = New Module1.TextBoxEx
        Me.TxtPNHxsgx = New Module1.TextBoxEx
        Me.PNHysgxCmb = New Module1.ComboBoxEx
        Me._Label7_0 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label11_0 = New System.Windows.Forms.Label
        Me._Label2_19 = New System.Windows.Forms.Label
        Me._Label3_18 = New System.Windows.Forms.Label
        Me._Label4_17 = New System.Windows.Forms.Label
        Me.PNHtlangxLbl = New System.Windows.Forms.Label
        Me._Label6_15 = New System.Windows.Forms.Label
        Me._Label7_14 = New System.Windows.Forms.Label
        Me._Label8_13 = New System.Windows.Forms.Label
        Me._Label9_12 = New System.Windows.Forms.Label
        Me._Label10_11 = New System.Windows.Forms.Label
        Me.PNHxsgxLbl = New System.Windows.Forms.Label
        Me.PNHysgxLbl = New System.Windows.Forms.Label
        Me.PNHrsgxLbl = New System.Windows.Forms.Label
        Me._Label15_6 = New System.Windows.Forms.Label
        Me._Label16_5 = New System.Windows.Forms.Label
        Me._Label18_3 = New System.Windows.Forms.Label
        Me._Label20_1 = New System.Windows.Forms.Label
        Me.LblPNHtnmk = New System.Windows.Forms.Label
        Me._Label19_2 = New System.Windows.Forms.Label
        Me.TxtSPTprojhtx = New Module1.TextBoxEx
        Me.PNHGrid = New AxMSFlexGridLib.AxMSFlexGrid
        Me.PNHSeaTnmkTxt = New System.Windows.Forms.TextBox
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
        Me.DIFSeaDnmkTxt = New System.Windows.Forms.TextBox
        Me.DIFGrid = New AxMSFlexGridLib.AxMSFlexGrid
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Picture2 = New System.Windows.Forms.Panel
        Me.TxtDIFdnmk = New Module1.TextBoxEx
        Me.TxtDIFcmtx = New Module1.TextBoxEx
        Me.CmbDIFrszx = New Module1.ComboBoxEx
        Me.CmbDIFshapex = New Module1.ComboBoxEx
        Me.TxtDIFangx = New Module1.TextBoxEx
        Me.TxtDIFrsgx = New Module1.TextBoxEx
        Me.TxtDIFysgx = New Module1.TextBoxEx
        Me.TxtDIFxsgx = New Module1.TextBoxEx
        Me.LblDIFdnmk = New System.Windows.Forms.Label
        Me._Label11_2 = New System.Windows.Forms.Label
        Me._Label5_0 = New System.Windows.Forms.Label
        Me._Label11_1 = New System.Windows.Forms.Label
        Me._Label12_0 = New System.Windows.Forms.Label
        Me._Label13_0 = New System.Windows.Forms.Label
        Me._Label19_0 = New System.Windows.Forms.Label
        Me._Label20_0 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me.DIFAllDspBtn = New System.Windows.Forms.Button
        Me.DIFSeaShapeCmb = New System.Windows.Forms.ComboBox
        Me.DIFSeaRangeCmb = New System.Windows.Forms.ComboBox
        Me._Label14_6 = New System.Windows.Forms.Label
        Me._Label14_4 = New System.Windows.Forms.Label
        Me._Label14_3 = New System.Windows.Forms.Label
        Me.ModeLbl = New System.Windows.Forms.Label
        Me._Label14_2 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.E_Add = New System.Windows.Forms.ToolStripMenuItem
        Me.E_Chg = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine1 = New System.Windows.Forms.ToolStripSeparator
        Me.E_Del = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine2 = New System.Windows.Forms.ToolStripSeparator
        Me.E_End = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Disp = New System.Windows.Forms.ToolStripMenuItem
        Me.V_Refresh = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Print = New System.Windows.Forms.ToolStripMenuItem
        Me.F_PrintPrev = New System.Windows.Forms.ToolStripMenuItem
        Me.F_PrintOut = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpItem_topic = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuHelpItem_ver = New System.Windows.Forms.ToolStripMenuItem
        Me.CommonDialog1Print = New System.Windows.Forms.PrintDialog
        Me.Frame3 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label16 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label18 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label19 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label20 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.OptPNHairbswx = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.OptPNHectlswx = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.ImageShapeList = New System.Windows.Forms.ImageList(Me.components)
        Me.Toolbar1 = New AxComctlLib.AxToolbar
        Me.Report1 = New AxCrystal.AxCrystalReport
        Me.StatusBar1 = New AxComctlLib.AxStatusBar
        Me.ShapexImageList = New AxComctlLib.AxImageList
        Me.ImageList1 = New AxComctlLib.AxImageList
        Me.SSTab1.SuspendLayout()
        Me._SSTab1_TabPage0.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ShapeImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Picture1.SuspendLayout()
        Me._Frame3_0.SuspendLayout()
        Me._Frame3_1.SuspendLayout()
        CType(Me.PNHGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTab1_TabPage1.SuspendLayout()
        CType(Me.DIFGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame2.SuspendLayout()
        Me.Picture2.SuspendLayout()
        Me.MainMenu1.SuspendLayout()
        CType(Me.Frame3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptPNHairbswx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptPNHectlswx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShapexImageList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageList1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ApplyBtn
        '
        Me.ApplyBtn.BackColor = System.Drawing.SystemColors.Control
        Me.ApplyBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ApplyBtn.Enabled = False
        Me.ApplyBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ApplyBtn.Location = New System.Drawing.Point(737, 510)
        Me.ApplyBtn.Name = "ApplyBtn"
        Me.ApplyBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ApplyBtn.Size = New System.Drawing.Size(101, 25)
        Me.ApplyBtn.TabIndex = 35
        Me.ApplyBtn.UseVisualStyleBackColor = False
        '
        'CancelBtn
        '
        Me.CancelBtn.BackColor = System.Drawing.SystemColors.Control
        Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelBtn.Enabled = False
        Me.CancelBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelBtn.Location = New System.Drawing.Point(628, 510)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelBtn.Size = New System.Drawing.Size(101, 25)
        Me.CancelBtn.TabIndex = 33
        Me.CancelBtn.Text = "ｷｬﾝｾﾙ"
        Me.CancelBtn.UseVisualStyleBackColor = False
        '
        'OkBtn
        '
        Me.OkBtn.BackColor = System.Drawing.SystemColors.Control
        Me.OkBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.OkBtn.Enabled = False
        Me.OkBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OkBtn.Location = New System.Drawing.Point(512, 510)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OkBtn.Size = New System.Drawing.Size(101, 25)
        Me.OkBtn.TabIndex = 32
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = False
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTab1.Location = New System.Drawing.Point(4, 59)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(841, 446)
        Me.SSTab1.TabIndex = 41
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.Controls.Add(Me._Label14_0)
        Me._SSTab1_TabPage0.Controls.Add(Me._Label14_1)
        Me._SSTab1_TabPage0.Controls.Add(Me._Label14_5)
        Me._SSTab1_TabPage0.Controls.Add(Me.PNHSeaShapeCmb)
        Me._SSTab1_TabPage0.Controls.Add(Me.PNHSeaRangeCmb)
        Me._SSTab1_TabPage0.Controls.Add(Me.PNHAllDspBtn)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame1)
        Me._SSTab1_TabPage0.Controls.Add(Me.PNHGrid)
        Me._SSTab1_TabPage0.Controls.Add(Me.PNHSeaTnmkTxt)
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(833, 420)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "xxxx"
        '
        '_Label14_0
        '
        Me._Label14_0.AutoSize = True
        Me._Label14_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_0, CType(0, Short))
        Me._Label14_0.Location = New System.Drawing.Point(154, 11)
        Me._Label14_0.Name = "_Label14_0"
        Me._Label14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_0.Size = New System.Drawing.Size(37, 15)
        Me._Label14_0.TabIndex = 44
        Me._Label14_0.Text = "形状："
        Me._Label14_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label14_1
        '
        Me._Label14_1.AutoSize = True
        Me._Label14_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_1, CType(1, Short))
        Me._Label14_1.Location = New System.Drawing.Point(307, 11)
        Me._Label14_1.Name = "_Label14_1"
        Me._Label14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_1.Size = New System.Drawing.Size(22, 15)
        Me._Label14_1.TabIndex = 45
        Me._Label14_1.Text = "レ・"
        Me._Label14_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label14_5
        '
        Me._Label14_5.AutoSize = True
        Me._Label14_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_5, CType(5, Short))
        Me._Label14_5.Location = New System.Drawing.Point(456, 11)
        Me._Label14_5.Name = "_Label14_5"
        Me._Label14_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_5.Size = New System.Drawing.Size(61, 15)
        Me._Label14_5.TabIndex = 86
        Me._Label14_5.Text = "管理名称："
        Me._Label14_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PNHSeaShapeCmb
        '
        Me.PNHSeaShapeCmb.BackColor = System.Drawing.SystemColors.Window
        Me.PNHSeaShapeCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.PNHSeaShapeCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PNHSeaShapeCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PNHSeaShapeCmb.Location = New System.Drawing.Point(208, 6)
        Me.PNHSeaShapeCmb.Name = "PNHSeaShapeCmb"
        Me.PNHSeaShapeCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PNHSeaShapeCmb.Size = New System.Drawing.Size(96, 23)
        Me.PNHSeaShapeCmb.TabIndex = 1
        '
        'PNHSeaRangeCmb
        '
        Me.PNHSeaRangeCmb.BackColor = System.Drawing.SystemColors.Window
        Me.PNHSeaRangeCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.PNHSeaRangeCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PNHSeaRangeCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PNHSeaRangeCmb.Location = New System.Drawing.Point(360, 6)
        Me.PNHSeaRangeCmb.Name = "PNHSeaRangeCmb"
        Me.PNHSeaRangeCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PNHSeaRangeCmb.Size = New System.Drawing.Size(96, 23)
        Me.PNHSeaRangeCmb.TabIndex = 2
        '
        'PNHAllDspBtn
        '
        Me.PNHAllDspBtn.AutoSize = True
        Me.PNHAllDspBtn.BackColor = System.Drawing.SystemColors.Control
        Me.PNHAllDspBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.PNHAllDspBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PNHAllDspBtn.Location = New System.Drawing.Point(36, 5)
        Me.PNHAllDspBtn.Name = "PNHAllDspBtn"
        Me.PNHAllDspBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PNHAllDspBtn.Size = New System.Drawing.Size(93, 25)
        Me.PNHAllDspBtn.TabIndex = 0
        Me.PNHAllDspBtn.Text = "全表示"
        Me.PNHAllDspBtn.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Panel1)
        Me.Frame1.Controls.Add(Me.KanrenBtn)
        Me.Frame1.Controls.Add(Me.SituationBtn)
        Me.Frame1.Controls.Add(Me.Picture1)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 220)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(825, 200)
        Me.Frame1.TabIndex = 50
        Me.Frame1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ShapeImg)
        Me.Panel1.Location = New System.Drawing.Point(657, 95)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(162, 99)
        Me.Panel1.TabIndex = 94
        '
        'ShapeImg
        '
        Me.ShapeImg.BackColor = System.Drawing.Color.Black
        Me.ShapeImg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShapeImg.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShapeImg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShapeImg.Location = New System.Drawing.Point(0, 0)
        Me.ShapeImg.Name = "ShapeImg"
        Me.ShapeImg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShapeImg.Size = New System.Drawing.Size(162, 99)
        Me.ShapeImg.TabIndex = 74
        Me.ShapeImg.TabStop = False
        '
        'KanrenBtn
        '
        Me.KanrenBtn.AutoSize = True
        Me.KanrenBtn.BackColor = System.Drawing.SystemColors.Control
        Me.KanrenBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.KanrenBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KanrenBtn.Location = New System.Drawing.Point(659, 18)
        Me.KanrenBtn.Name = "KanrenBtn"
        Me.KanrenBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KanrenBtn.Size = New System.Drawing.Size(158, 29)
        Me.KanrenBtn.TabIndex = 30
        Me.KanrenBtn.Text = "ダイとの関連付け"
        Me.KanrenBtn.UseVisualStyleBackColor = False
        '
        'SituationBtn
        '
        Me.SituationBtn.AutoSize = True
        Me.SituationBtn.BackColor = System.Drawing.SystemColors.Control
        Me.SituationBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.SituationBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SituationBtn.Location = New System.Drawing.Point(659, 54)
        Me.SituationBtn.Name = "SituationBtn"
        Me.SituationBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SituationBtn.Size = New System.Drawing.Size(158, 28)
        Me.SituationBtn.TabIndex = 31
        Me.SituationBtn.Text = "設定状況参照"
        Me.SituationBtn.UseVisualStyleBackColor = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.Controls.Add(Me._Frame3_0)
        Me.Picture1.Controls.Add(Me.TxtPNHudclmcdx)
        Me.Picture1.Controls.Add(Me._Frame3_1)
        Me.Picture1.Controls.Add(Me.TxtPNHtnmk)
        Me.Picture1.Controls.Add(Me.CmbPNHuses1x)
        Me.Picture1.Controls.Add(Me.CmbPNHuses2x)
        Me.Picture1.Controls.Add(Me.CmbPNHuses3x)
        Me.Picture1.Controls.Add(Me.CmbPNHuses4x)
        Me.Picture1.Controls.Add(Me.CmbPNHshasbcdx)
        Me.Picture1.Controls.Add(Me.CmbPNHkidx)
        Me.Picture1.Controls.Add(Me.TxtPNHtlcmtx)
        Me.Picture1.Controls.Add(Me.CmbPNHrszx)
        Me.Picture1.Controls.Add(Me.CmbPNHshapex)
        Me.Picture1.Controls.Add(Me.TxtPNHsltnmx)
        Me.Picture1.Controls.Add(Me.TxtPNHtlangx)
        Me.Picture1.Controls.Add(Me.TxtPNHaxspedx)
        Me.Picture1.Controls.Add(Me.TxtPNHrsgx)
        Me.Picture1.Controls.Add(Me.TxtPNHysgx)
        Me.Picture1.Controls.Add(Me.TxtPNHvipmcdx)
        Me.Picture1.Controls.Add(Me.TxtPNHxsgx)
        Me.Picture1.Controls.Add(Me.PNHysgxCmb)
        Me.Picture1.Controls.Add(Me._Label7_0)
        Me.Picture1.Controls.Add(Me._Label3_0)
        Me.Picture1.Controls.Add(Me._Label11_0)
        Me.Picture1.Controls.Add(Me._Label2_19)
        Me.Picture1.Controls.Add(Me._Label3_18)
        Me.Picture1.Controls.Add(Me._Label4_17)
        Me.Picture1.Controls.Add(Me.PNHtlangxLbl)
        Me.Picture1.Controls.Add(Me._Label6_15)
        Me.Picture1.Controls.Add(Me._Label7_14)
        Me.Picture1.Controls.Add(Me._Label8_13)
        Me.Picture1.Controls.Add(Me._Label9_12)
        Me.Picture1.Controls.Add(Me._Label10_11)
        Me.Picture1.Controls.Add(Me.PNHxsgxLbl)
        Me.Picture1.Controls.Add(Me.PNHysgxLbl)
        Me.Picture1.Controls.Add(Me.PNHrsgxLbl)
        Me.Picture1.Controls.Add(Me._Label15_6)
        Me.Picture1.Controls.Add(Me._Label16_5)
        Me.Picture1.Controls.Add(Me._Label18_3)
        Me.Picture1.Controls.Add(Me._Label20_1)
        Me.Picture1.Controls.Add(Me.LblPNHtnmk)
        Me.Picture1.Controls.Add(Me._Label19_2)
        Me.Picture1.Controls.Add(Me.TxtSPTprojhtx)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Location = New System.Drawing.Point(4, 12)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(649, 185)
        Me.Picture1.TabIndex = 51
        Me.Picture1.TabStop = True
        '
        '_Frame3_0
        '
        Me._Frame3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Frame3_0.Controls.Add(Me._OptPNHairbswx_0)
        Me._Frame3_0.Controls.Add(Me._OptPNHairbswx_1)
        Me._Frame3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.SetIndex(Me._Frame3_0, CType(0, Short))
        Me._Frame3_0.Location = New System.Drawing.Point(343, 96)
        Me._Frame3_0.Name = "_Frame3_0"
        Me._Frame3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame3_0.Size = New System.Drawing.Size(101, 31)
        Me._Frame3_0.TabIndex = 52
        Me._Frame3_0.TabStop = False
        '
        '_OptPNHairbswx_0
        '
        Me._OptPNHairbswx_0.AutoSize = True
        Me._OptPNHairbswx_0.BackColor = System.Drawing.SystemColors.Control
        Me._OptPNHairbswx_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._OptPNHairbswx_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptPNHairbswx.SetIndex(Me._OptPNHairbswx_0, CType(0, Short))
        Me._OptPNHairbswx_0.Location = New System.Drawing.Point(45, 11)
        Me._OptPNHairbswx_0.Name = "_OptPNHairbswx_0"
        Me._OptPNHairbswx_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OptPNHairbswx_0.Size = New System.Drawing.Size(48, 19)
        Me._OptPNHairbswx_0.TabIndex = 20
        Me._OptPNHairbswx_0.TabStop = True
        Me._OptPNHairbswx_0.Text = "OFF"
        Me._OptPNHairbswx_0.UseVisualStyleBackColor = False
        '
        '_OptPNHairbswx_1
        '
        Me._OptPNHairbswx_1.AutoSize = True
        Me._OptPNHairbswx_1.BackColor = System.Drawing.SystemColors.Control
        Me._OptPNHairbswx_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._OptPNHairbswx_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptPNHairbswx.SetIndex(Me._OptPNHairbswx_1, CType(1, Short))
        Me._OptPNHairbswx_1.Location = New System.Drawing.Point(5, 11)
        Me._OptPNHairbswx_1.Name = "_OptPNHairbswx_1"
        Me._OptPNHairbswx_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OptPNHairbswx_1.Size = New System.Drawing.Size(43, 19)
        Me._OptPNHairbswx_1.TabIndex = 19
        Me._OptPNHairbswx_1.TabStop = True
        Me._OptPNHairbswx_1.Text = "ON"
        Me._OptPNHairbswx_1.UseVisualStyleBackColor = False
        '
        'TxtPNHudclmcdx
        '
        Me.TxtPNHudclmcdx.AcceptsReturn = True
        Me.TxtPNHudclmcdx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPNHudclmcdx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPNHudclmcdx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPNHudclmcdx.Location = New System.Drawing.Point(343, 75)
        Me.TxtPNHudclmcdx.MaxLength = 4
        Me.TxtPNHudclmcdx.Name = "TxtPNHudclmcdx"
        Me.TxtPNHudclmcdx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPNHudclmcdx.Size = New System.Drawing.Size(85, 21)
        Me.TxtPNHudclmcdx.TabIndex = 18
        '
        '_Frame3_1
        '
        Me._Frame3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Frame3_1.Controls.Add(Me._OptPNHectlswx_0)
        Me._Frame3_1.Controls.Add(Me._OptPNHectlswx_1)
        Me._Frame3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.SetIndex(Me._Frame3_1, CType(1, Short))
        Me._Frame3_1.Location = New System.Drawing.Point(343, 126)
        Me._Frame3_1.Name = "_Frame3_1"
        Me._Frame3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame3_1.Size = New System.Drawing.Size(101, 31)
        Me._Frame3_1.TabIndex = 53
        Me._Frame3_1.TabStop = False
        '
        '_OptPNHectlswx_0
        '
        Me._OptPNHectlswx_0.AutoSize = True
        Me._OptPNHectlswx_0.BackColor = System.Drawing.SystemColors.Control
        Me._OptPNHectlswx_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._OptPNHectlswx_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptPNHectlswx.SetIndex(Me._OptPNHectlswx_0, CType(0, Short))
        Me._OptPNHectlswx_0.Location = New System.Drawing.Point(45, 10)
        Me._OptPNHectlswx_0.Name = "_OptPNHectlswx_0"
        Me._OptPNHectlswx_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OptPNHectlswx_0.Size = New System.Drawing.Size(48, 19)
        Me._OptPNHectlswx_0.TabIndex = 22
        Me._OptPNHectlswx_0.TabStop = True
        Me._OptPNHectlswx_0.Text = "OFF"
        Me._OptPNHectlswx_0.UseVisualStyleBackColor = False
        '
        '_OptPNHectlswx_1
        '
        Me._OptPNHectlswx_1.AutoSize = True
        Me._OptPNHectlswx_1.BackColor = System.Drawing.SystemColors.Control
        Me._OptPNHectlswx_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._OptPNHectlswx_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptPNHectlswx.SetIndex(Me._OptPNHectlswx_1, CType(1, Short))
        Me._OptPNHectlswx_1.Location = New System.Drawing.Point(5, 10)
        Me._OptPNHectlswx_1.Name = "_OptPNHectlswx_1"
        Me._OptPNHectlswx_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OptPNHectlswx_1.Size = New System.Drawing.Size(43, 19)
        Me._OptPNHectlswx_1.TabIndex = 21
        Me._OptPNHectlswx_1.TabStop = True
        Me._OptPNHectlswx_1.Text = "ON"
        Me._OptPNHectlswx_1.UseVisualStyleBackColor = False
        '
        'TxtPNHtnmk
        '
        Me.TxtPNHtnmk.AcceptsReturn = True
        Me.TxtPNHtnmk.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TxtPNHtnmk.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPNHtnmk.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPNHtnmk.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPNHtnmk.Location = New System.Drawing.Point(118, 0)
        Me.TxtPNHtnmk.MaxLength = 6
        Me.TxtPNHtnmk.Name = "TxtPNHtnmk"
        Me.TxtPNHtnmk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPNHtnmk.Size = New System.Drawing.Size(100, 21)
        Me.TxtPNHtnmk.TabIndex = 5
        '
        'CmbPNHuses1x
        '
        Me.CmbPNHuses1x.BackColor = System.Drawing.SystemColors.Window
        Me.CmbPNHuses1x.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbPNHuses1x.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPNHuses1x.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbPNHuses1x.Location = New System.Drawing.Point(520, 1)
        Me.CmbPNHuses1x.Name = "CmbPNHuses1x"
        Me.CmbPNHuses1x.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbPNHuses1x.Size = New System.Drawing.Size(127, 23)
        Me.CmbPNHuses1x.TabIndex = 24
        '
        'CmbPNHuses2x
        '
        Me.CmbPNHuses2x.BackColor = System.Drawing.SystemColors.Window
        Me.CmbPNHuses2x.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbPNHuses2x.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPNHuses2x.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbPNHuses2x.Location = New System.Drawing.Point(520, 26)
        Me.CmbPNHuses2x.Name = "CmbPNHuses2x"
        Me.CmbPNHuses2x.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbPNHuses2x.Size = New System.Drawing.Size(127, 23)
        Me.CmbPNHuses2x.TabIndex = 25
        '
        'CmbPNHuses3x
        '
        Me.CmbPNHuses3x.BackColor = System.Drawing.SystemColors.Window
        Me.CmbPNHuses3x.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbPNHuses3x.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPNHuses3x.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbPNHuses3x.Location = New System.Drawing.Point(520, 51)
        Me.CmbPNHuses3x.Name = "CmbPNHuses3x"
        Me.CmbPNHuses3x.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbPNHuses3x.Size = New System.Drawing.Size(127, 23)
        Me.CmbPNHuses3x.TabIndex = 26
        '
        'CmbPNHuses4x
        '
        Me.CmbPNHuses4x.BackColor = System.Drawing.SystemColors.Window
        Me.CmbPNHuses4x.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbPNHuses4x.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPNHuses4x.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbPNHuses4x.Location = New System.Drawing.Point(520, 76)
        Me.CmbPNHuses4x.Name = "CmbPNHuses4x"
        Me.CmbPNHuses4x.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbPNHuses4x.Size = New System.Drawing.Size(127, 23)
        Me.CmbPNHuses4x.TabIndex = 27
        '
        'CmbPNHshasbcdx
        '
        Me.CmbPNHshasbcdx.BackColor = System.Drawing.SystemColors.Window
        Me.CmbPNHshasbcdx.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbPNHshasbcdx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPNHshasbcdx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbPNHshasbcdx.Location = New System.Drawing.Point(520, 101)
        Me.CmbPNHshasbcdx.Name = "CmbPNHshasbcdx"
        Me.CmbPNHshasbcdx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbPNHshasbcdx.Size = New System.Drawing.Size(127, 23)
        Me.CmbPNHshasbcdx.TabIndex = 28
        '
        'CmbPNHkidx
        '
        Me.CmbPNHkidx.BackColor = System.Drawing.SystemColors.Window
        Me.CmbPNHkidx.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbPNHkidx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPNHkidx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbPNHkidx.Location = New System.Drawing.Point(520, 128)
        Me.CmbPNHkidx.Name = "CmbPNHkidx"
        Me.CmbPNHkidx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbPNHkidx.Size = New System.Drawing.Size(127, 23)
        Me.CmbPNHkidx.TabIndex = 29
        '
        'TxtPNHtlcmtx
        '
        Me.TxtPNHtlcmtx.AcceptsReturn = True
        Me.TxtPNHtlcmtx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPNHtlcmtx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPNHtlcmtx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPNHtlcmtx.Location = New System.Drawing.Point(344, 160)
        Me.TxtPNHtlcmtx.MaxLength = 50
        Me.TxtPNHtlcmtx.Name = "TxtPNHtlcmtx"
        Me.TxtPNHtlcmtx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPNHtlcmtx.Size = New System.Drawing.Size(305, 21)
        Me.TxtPNHtlcmtx.TabIndex = 23
        '
        'CmbPNHrszx
        '
        Me.CmbPNHrszx.BackColor = System.Drawing.SystemColors.Window
        Me.CmbPNHrszx.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbPNHrszx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPNHrszx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbPNHrszx.Location = New System.Drawing.Point(118, 52)
        Me.CmbPNHrszx.Name = "CmbPNHrszx"
        Me.CmbPNHrszx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbPNHrszx.Size = New System.Drawing.Size(100, 23)
        Me.CmbPNHrszx.TabIndex = 8
        '
        'CmbPNHshapex
        '
        Me.CmbPNHshapex.BackColor = System.Drawing.SystemColors.Window
        Me.CmbPNHshapex.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbPNHshapex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPNHshapex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbPNHshapex.Location = New System.Drawing.Point(118, 26)
        Me.CmbPNHshapex.Name = "CmbPNHshapex"
        Me.CmbPNHshapex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbPNHshapex.Size = New System.Drawing.Size(100, 23)
        Me.CmbPNHshapex.TabIndex = 7
        '
        'TxtPNHsltnmx
        '
        Me.TxtPNHsltnmx.AcceptsReturn = True
        Me.TxtPNHsltnmx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPNHsltnmx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPNHsltnmx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPNHsltnmx.Location = New System.Drawing.Point(343, 51)
        Me.TxtPNHsltnmx.MaxLength = 4
        Me.TxtPNHsltnmx.Name = "TxtPNHsltnmx"
        Me.TxtPNHsltnmx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPNHsltnmx.Size = New System.Drawing.Size(85, 21)
        Me.TxtPNHsltnmx.TabIndex = 17
        '
        'TxtPNHtlangx
        '
        Me.TxtPNHtlangx.AcceptsReturn = True
        Me.TxtPNHtlangx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPNHtlangx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPNHtlangx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPNHtlangx.Location = New System.Drawing.Point(118, 151)
        Me.TxtPNHtlangx.MaxLength = 7
        Me.TxtPNHtlangx.Name = "TxtPNHtlangx"
        Me.TxtPNHtlangx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPNHtlangx.Size = New System.Drawing.Size(100, 21)
        Me.TxtPNHtlangx.TabIndex = 14
        '
        'TxtPNHaxspedx
        '
        Me.TxtPNHaxspedx.AcceptsReturn = True
        Me.TxtPNHaxspedx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPNHaxspedx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPNHaxspedx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPNHaxspedx.Location = New System.Drawing.Point(343, 1)
        Me.TxtPNHaxspedx.MaxLength = 7
        Me.TxtPNHaxspedx.Name = "TxtPNHaxspedx"
        Me.TxtPNHaxspedx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPNHaxspedx.Size = New System.Drawing.Size(85, 21)
        Me.TxtPNHaxspedx.TabIndex = 15
        '
        'TxtPNHrsgx
        '
        Me.TxtPNHrsgx.AcceptsReturn = True
        Me.TxtPNHrsgx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPNHrsgx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPNHrsgx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPNHrsgx.Location = New System.Drawing.Point(118, 126)
        Me.TxtPNHrsgx.MaxLength = 7
        Me.TxtPNHrsgx.Name = "TxtPNHrsgx"
        Me.TxtPNHrsgx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPNHrsgx.Size = New System.Drawing.Size(100, 21)
        Me.TxtPNHrsgx.TabIndex = 12
        '
        'TxtPNHysgx
        '
        Me.TxtPNHysgx.AcceptsReturn = True
        Me.TxtPNHysgx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPNHysgx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPNHysgx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPNHysgx.Location = New System.Drawing.Point(117, 100)
        Me.TxtPNHysgx.MaxLength = 7
        Me.TxtPNHysgx.Name = "TxtPNHysgx"
        Me.TxtPNHysgx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPNHysgx.Size = New System.Drawing.Size(100, 21)
        Me.TxtPNHysgx.TabIndex = 10
        '
        'TxtPNHvipmcdx
        '
        Me.TxtPNHvipmcdx.AcceptsReturn = True
        Me.TxtPNHvipmcdx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPNHvipmcdx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPNHvipmcdx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPNHvipmcdx.Location = New System.Drawing.Point(343, 26)
        Me.TxtPNHvipmcdx.MaxLength = 3
        Me.TxtPNHvipmcdx.Name = "TxtPNHvipmcdx"
        Me.TxtPNHvipmcdx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPNHvipmcdx.Size = New System.Drawing.Size(85, 21)
        Me.TxtPNHvipmcdx.TabIndex = 16
        '
        'TxtPNHxsgx
        '
        Me.TxtPNHxsgx.AcceptsReturn = True
        Me.TxtPNHxsgx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPNHxsgx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPNHxsgx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPNHxsgx.Location = New System.Drawing.Point(118, 76)
        Me.TxtPNHxsgx.MaxLength = 7
        Me.TxtPNHxsgx.Name = "TxtPNHxsgx"
        Me.TxtPNHxsgx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPNHxsgx.Size = New System.Drawing.Size(100, 21)
        Me.TxtPNHxsgx.TabIndex = 9
        '
        'PNHysgxCmb
        '
        Me.PNHysgxCmb.BackColor = System.Drawing.SystemColors.Window
        Me.PNHysgxCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.PNHysgxCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PNHysgxCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PNHysgxCmb.Location = New System.Drawing.Point(117, 100)
        Me.PNHysgxCmb.Name = "PNHysgxCmb"
        Me.PNHysgxCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PNHysgxCmb.Size = New System.Drawing.Size(101, 23)
        Me.PNHysgxCmb.TabIndex = 11
        '
        '_Label7_0
        '
        Me._Label7_0.AutoSize = True
        Me._Label7_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
        Me._Label7_0.Location = New System.Drawing.Point(446, 131)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_0.Size = New System.Drawing.Size(43, 15)
        Me._Label7_0.TabIndex = 73
        Me._Label7_0.Text = "種別  ："
        '
        '_Label3_0
        '
        Me._Label3_0.AutoSize = True
        Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(226, 81)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(107, 15)
        Me._Label3_0.TabIndex = 72
        Me._Label3_0.Text = "上下制御用Mｺｰﾄﾞ："
        '
        '_Label11_0
        '
        Me._Label11_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.SetIndex(Me._Label11_0, CType(0, Short))
        Me._Label11_0.Location = New System.Drawing.Point(0, 56)
        Me._Label11_0.Name = "_Label11_0"
        Me._Label11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_0.Size = New System.Drawing.Size(91, 21)
        Me._Label11_0.TabIndex = 71
        Me._Label11_0.Text = "レ・"
        '
        '_Label2_19
        '
        Me._Label2_19.AutoSize = True
        Me._Label2_19.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_19, CType(19, Short))
        Me._Label2_19.Location = New System.Drawing.Point(226, 164)
        Me._Label2_19.Name = "_Label2_19"
        Me._Label2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_19.Size = New System.Drawing.Size(29, 15)
        Me._Label2_19.TabIndex = 70
        Me._Label2_19.Text = "コメ・"
        '
        '_Label3_18
        '
        Me._Label3_18.AutoSize = True
        Me._Label3_18.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_18, CType(18, Short))
        Me._Label3_18.Location = New System.Drawing.Point(226, 56)
        Me._Label3_18.Name = "_Label3_18"
        Me._Label3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_18.Size = New System.Drawing.Size(95, 15)
        Me._Label3_18.TabIndex = 69
        Me._Label3_18.Text = "ｽﾛｯﾃｨﾝｸﾞ名称   ："
        '
        '_Label4_17
        '
        Me._Label4_17.AutoSize = True
        Me._Label4_17.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_17, CType(17, Short))
        Me._Label4_17.Location = New System.Drawing.Point(446, 31)
        Me._Label4_17.Name = "_Label4_17"
        Me._Label4_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_17.Size = New System.Drawing.Size(19, 15)
        Me._Label4_17.TabIndex = 68
        Me._Label4_17.Text = "用"
        '
        'PNHtlangxLbl
        '
        Me.PNHtlangxLbl.AutoSize = True
        Me.PNHtlangxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.PNHtlangxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.PNHtlangxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PNHtlangxLbl.Location = New System.Drawing.Point(0, 156)
        Me.PNHtlangxLbl.Name = "PNHtlangxLbl"
        Me.PNHtlangxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PNHtlangxLbl.Size = New System.Drawing.Size(43, 15)
        Me.PNHtlangxLbl.TabIndex = 67
        Me.PNHtlangxLbl.Text = "金型角"
        '
        '_Label6_15
        '
        Me._Label6_15.AutoSize = True
        Me._Label6_15.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_15, CType(15, Short))
        Me._Label6_15.Location = New System.Drawing.Point(226, 31)
        Me._Label6_15.Name = "_Label6_15"
        Me._Label6_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_15.Size = New System.Drawing.Size(103, 15)
        Me._Label6_15.TabIndex = 66
        Me._Label6_15.Text = "VIPROS Mｺｰﾄﾞ   ："
        '
        '_Label7_14
        '
        Me._Label7_14.AutoSize = True
        Me._Label7_14.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_14, CType(14, Short))
        Me._Label7_14.Location = New System.Drawing.Point(446, 106)
        Me._Label7_14.Name = "_Label7_14"
        Me._Label7_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_14.Size = New System.Drawing.Size(39, 15)
        Me._Label7_14.TabIndex = 65
        Me._Label7_14.Text = "タイプ："
        '
        '_Label8_13
        '
        Me._Label8_13.AutoSize = True
        Me._Label8_13.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.SetIndex(Me._Label8_13, CType(13, Short))
        Me._Label8_13.Location = New System.Drawing.Point(446, 81)
        Me._Label8_13.Name = "_Label8_13"
        Me._Label8_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_13.Size = New System.Drawing.Size(19, 15)
        Me._Label8_13.TabIndex = 64
        Me._Label8_13.Text = "用"
        '
        '_Label9_12
        '
        Me._Label9_12.AutoSize = True
        Me._Label9_12.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_12, CType(12, Short))
        Me._Label9_12.Location = New System.Drawing.Point(446, 56)
        Me._Label9_12.Name = "_Label9_12"
        Me._Label9_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_12.Size = New System.Drawing.Size(19, 15)
        Me._Label9_12.TabIndex = 63
        Me._Label9_12.Text = "用"
        '
        '_Label10_11
        '
        Me._Label10_11.AutoSize = True
        Me._Label10_11.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.SetIndex(Me._Label10_11, CType(11, Short))
        Me._Label10_11.Location = New System.Drawing.Point(446, 6)
        Me._Label10_11.Name = "_Label10_11"
        Me._Label10_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_11.Size = New System.Drawing.Size(19, 15)
        Me._Label10_11.TabIndex = 62
        Me._Label10_11.Text = "用"
        '
        'PNHxsgxLbl
        '
        Me.PNHxsgxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.PNHxsgxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.PNHxsgxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PNHxsgxLbl.Location = New System.Drawing.Point(0, 81)
        Me.PNHxsgxLbl.Name = "PNHxsgxLbl"
        Me.PNHxsgxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PNHxsgxLbl.Size = New System.Drawing.Size(91, 17)
        Me.PNHxsgxLbl.TabIndex = 61
        Me.PNHxsgxLbl.Text = "Ｘ寸法  ："
        '
        'PNHysgxLbl
        '
        Me.PNHysgxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.PNHysgxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.PNHysgxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PNHysgxLbl.Location = New System.Drawing.Point(0, 106)
        Me.PNHysgxLbl.Name = "PNHysgxLbl"
        Me.PNHysgxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PNHysgxLbl.Size = New System.Drawing.Size(91, 15)
        Me.PNHysgxLbl.TabIndex = 60
        Me.PNHysgxLbl.Text = "Ｙ寸法  ："
        '
        'PNHrsgxLbl
        '
        Me.PNHrsgxLbl.AutoSize = True
        Me.PNHrsgxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.PNHrsgxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.PNHrsgxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PNHrsgxLbl.Location = New System.Drawing.Point(0, 131)
        Me.PNHrsgxLbl.Name = "PNHrsgxLbl"
        Me.PNHrsgxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PNHrsgxLbl.Size = New System.Drawing.Size(52, 15)
        Me.PNHrsgxLbl.TabIndex = 59
        Me.PNHrsgxLbl.Text = "Ｒ寸法  ："
        '
        '_Label15_6
        '
        Me._Label15_6.AutoSize = True
        Me._Label15_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_6, CType(6, Short))
        Me._Label15_6.Location = New System.Drawing.Point(226, 6)
        Me._Label15_6.Name = "_Label15_6"
        Me._Label15_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_6.Size = New System.Drawing.Size(31, 15)
        Me._Label15_6.TabIndex = 58
        Me._Label15_6.Text = "軸速"
        '
        '_Label16_5
        '
        Me._Label16_5.AutoSize = True
        Me._Label16_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label16_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.SetIndex(Me._Label16_5, CType(5, Short))
        Me._Label16_5.Location = New System.Drawing.Point(226, 136)
        Me._Label16_5.Name = "_Label16_5"
        Me._Label16_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label16_5.Size = New System.Drawing.Size(71, 15)
        Me._Label16_5.TabIndex = 57
        Me._Label16_5.Text = "省エネ         ："
        '
        '_Label18_3
        '
        Me._Label18_3.AutoSize = True
        Me._Label18_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.SetIndex(Me._Label18_3, CType(3, Short))
        Me._Label18_3.Location = New System.Drawing.Point(226, 106)
        Me._Label18_3.Name = "_Label18_3"
        Me._Label18_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label18_3.Size = New System.Drawing.Size(68, 15)
        Me._Label18_3.TabIndex = 56
        Me._Label18_3.Text = "エアー         ："
        '
        '_Label20_1
        '
        Me._Label20_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label20_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label20_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.SetIndex(Me._Label20_1, CType(1, Short))
        Me._Label20_1.Location = New System.Drawing.Point(0, 31)
        Me._Label20_1.Name = "_Label20_1"
        Me._Label20_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label20_1.Size = New System.Drawing.Size(85, 21)
        Me._Label20_1.TabIndex = 54
        Me._Label20_1.Text = "形状    ："
        '
        'LblPNHtnmk
        '
        Me.LblPNHtnmk.BackColor = System.Drawing.Color.White
        Me.LblPNHtnmk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPNHtnmk.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblPNHtnmk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblPNHtnmk.Location = New System.Drawing.Point(117, 0)
        Me.LblPNHtnmk.Name = "LblPNHtnmk"
        Me.LblPNHtnmk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblPNHtnmk.Size = New System.Drawing.Size(101, 21)
        Me.LblPNHtnmk.TabIndex = 6
        Me.LblPNHtnmk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label19_2
        '
        Me._Label19_2.AutoSize = True
        Me._Label19_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label19_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label19_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.SetIndex(Me._Label19_2, CType(2, Short))
        Me._Label19_2.Location = New System.Drawing.Point(0, 6)
        Me._Label19_2.Name = "_Label19_2"
        Me._Label19_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label19_2.Size = New System.Drawing.Size(61, 15)
        Me._Label19_2.TabIndex = 55
        Me._Label19_2.Text = "管理名称："
        '
        'TxtSPTprojhtx
        '
        Me.TxtSPTprojhtx.AcceptsReturn = True
        Me.TxtSPTprojhtx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtSPTprojhtx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtSPTprojhtx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtSPTprojhtx.Location = New System.Drawing.Point(118, 127)
        Me.TxtSPTprojhtx.MaxLength = 7
        Me.TxtSPTprojhtx.Name = "TxtSPTprojhtx"
        Me.TxtSPTprojhtx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtSPTprojhtx.Size = New System.Drawing.Size(100, 21)
        Me.TxtSPTprojhtx.TabIndex = 13
        '
        'PNHGrid
        '
        Me.PNHGrid.Location = New System.Drawing.Point(8, 29)
        Me.PNHGrid.Name = "PNHGrid"
        Me.PNHGrid.OcxState = CType(resources.GetObject("PNHGrid.OcxState"), System.Windows.Forms.AxHost.State)
        Me.PNHGrid.Size = New System.Drawing.Size(825, 194)
        Me.PNHGrid.TabIndex = 4
        '
        'PNHSeaTnmkTxt
        '
        Me.PNHSeaTnmkTxt.AcceptsReturn = True
        Me.PNHSeaTnmkTxt.BackColor = System.Drawing.SystemColors.Window
        Me.PNHSeaTnmkTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PNHSeaTnmkTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PNHSeaTnmkTxt.Location = New System.Drawing.Point(582, 6)
        Me.PNHSeaTnmkTxt.MaxLength = 0
        Me.PNHSeaTnmkTxt.Name = "PNHSeaTnmkTxt"
        Me.PNHSeaTnmkTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PNHSeaTnmkTxt.Size = New System.Drawing.Size(89, 21)
        Me.PNHSeaTnmkTxt.TabIndex = 3
        '
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.Controls.Add(Me.DIFSeaDnmkTxt)
        Me._SSTab1_TabPage1.Controls.Add(Me.DIFGrid)
        Me._SSTab1_TabPage1.Controls.Add(Me.Frame2)
        Me._SSTab1_TabPage1.Controls.Add(Me.DIFAllDspBtn)
        Me._SSTab1_TabPage1.Controls.Add(Me.DIFSeaShapeCmb)
        Me._SSTab1_TabPage1.Controls.Add(Me.DIFSeaRangeCmb)
        Me._SSTab1_TabPage1.Controls.Add(Me._Label14_6)
        Me._SSTab1_TabPage1.Controls.Add(Me._Label14_4)
        Me._SSTab1_TabPage1.Controls.Add(Me._Label14_3)
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(833, 420)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "xxxx"
        '
        'DIFSeaDnmkTxt
        '
        Me.DIFSeaDnmkTxt.AcceptsReturn = True
        Me.DIFSeaDnmkTxt.BackColor = System.Drawing.SystemColors.Window
        Me.DIFSeaDnmkTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DIFSeaDnmkTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DIFSeaDnmkTxt.Location = New System.Drawing.Point(579, 6)
        Me.DIFSeaDnmkTxt.MaxLength = 0
        Me.DIFSeaDnmkTxt.Name = "DIFSeaDnmkTxt"
        Me.DIFSeaDnmkTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DIFSeaDnmkTxt.Size = New System.Drawing.Size(89, 21)
        Me.DIFSeaDnmkTxt.TabIndex = 30
        '
        'DIFGrid
        '
        Me.DIFGrid.Location = New System.Drawing.Point(8, 29)
        Me.DIFGrid.Name = "DIFGrid"
        Me.DIFGrid.OcxState = CType(resources.GetObject("DIFGrid.OcxState"), System.Windows.Forms.AxHost.State)
        Me.DIFGrid.Size = New System.Drawing.Size(745, 246)
        Me.DIFGrid.TabIndex = 31
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Picture2)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 281)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(745, 131)
        Me.Frame2.TabIndex = 76
        Me.Frame2.TabStop = False
        '
        'Picture2
        '
        Me.Picture2.BackColor = System.Drawing.SystemColors.Control
        Me.Picture2.Controls.Add(Me.TxtDIFdnmk)
        Me.Picture2.Controls.Add(Me.TxtDIFcmtx)
        Me.Picture2.Controls.Add(Me.CmbDIFrszx)
        Me.Picture2.Controls.Add(Me.CmbDIFshapex)
        Me.Picture2.Controls.Add(Me.TxtDIFangx)
        Me.Picture2.Controls.Add(Me.TxtDIFrsgx)
        Me.Picture2.Controls.Add(Me.TxtDIFysgx)
        Me.Picture2.Controls.Add(Me.TxtDIFxsgx)
        Me.Picture2.Controls.Add(Me.LblDIFdnmk)
        Me.Picture2.Controls.Add(Me._Label11_2)
        Me.Picture2.Controls.Add(Me._Label5_0)
        Me.Picture2.Controls.Add(Me._Label11_1)
        Me.Picture2.Controls.Add(Me._Label12_0)
        Me.Picture2.Controls.Add(Me._Label13_0)
        Me.Picture2.Controls.Add(Me._Label19_0)
        Me.Picture2.Controls.Add(Me._Label20_0)
        Me.Picture2.Controls.Add(Me._Label2_0)
        Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture2.Location = New System.Drawing.Point(8, 12)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture2.Size = New System.Drawing.Size(697, 109)
        Me.Picture2.TabIndex = 77
        Me.Picture2.TabStop = True
        '
        'TxtDIFdnmk
        '
        Me.TxtDIFdnmk.AcceptsReturn = True
        Me.TxtDIFdnmk.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDIFdnmk.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDIFdnmk.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDIFdnmk.Location = New System.Drawing.Point(176, 0)
        Me.TxtDIFdnmk.MaxLength = 6
        Me.TxtDIFdnmk.Name = "TxtDIFdnmk"
        Me.TxtDIFdnmk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDIFdnmk.Size = New System.Drawing.Size(101, 21)
        Me.TxtDIFdnmk.TabIndex = 32
        '
        'TxtDIFcmtx
        '
        Me.TxtDIFcmtx.AcceptsReturn = True
        Me.TxtDIFcmtx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDIFcmtx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDIFcmtx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDIFcmtx.Location = New System.Drawing.Point(373, 76)
        Me.TxtDIFcmtx.MaxLength = 50
        Me.TxtDIFcmtx.Name = "TxtDIFcmtx"
        Me.TxtDIFcmtx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDIFcmtx.Size = New System.Drawing.Size(308, 21)
        Me.TxtDIFcmtx.TabIndex = 40
        '
        'CmbDIFrszx
        '
        Me.CmbDIFrszx.BackColor = System.Drawing.SystemColors.Window
        Me.CmbDIFrszx.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbDIFrszx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDIFrszx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbDIFrszx.Location = New System.Drawing.Point(176, 52)
        Me.CmbDIFrszx.Name = "CmbDIFrszx"
        Me.CmbDIFrszx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbDIFrszx.Size = New System.Drawing.Size(101, 23)
        Me.CmbDIFrszx.TabIndex = 35
        '
        'CmbDIFshapex
        '
        Me.CmbDIFshapex.BackColor = System.Drawing.SystemColors.Window
        Me.CmbDIFshapex.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbDIFshapex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDIFshapex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbDIFshapex.Location = New System.Drawing.Point(176, 26)
        Me.CmbDIFshapex.Name = "CmbDIFshapex"
        Me.CmbDIFshapex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbDIFshapex.Size = New System.Drawing.Size(125, 23)
        Me.CmbDIFshapex.TabIndex = 34
        '
        'TxtDIFangx
        '
        Me.TxtDIFangx.AcceptsReturn = True
        Me.TxtDIFangx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDIFangx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDIFangx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDIFangx.Location = New System.Drawing.Point(176, 75)
        Me.TxtDIFangx.MaxLength = 7
        Me.TxtDIFangx.Name = "TxtDIFangx"
        Me.TxtDIFangx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDIFangx.Size = New System.Drawing.Size(101, 21)
        Me.TxtDIFangx.TabIndex = 36
        '
        'TxtDIFrsgx
        '
        Me.TxtDIFrsgx.AcceptsReturn = True
        Me.TxtDIFrsgx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDIFrsgx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDIFrsgx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDIFrsgx.Location = New System.Drawing.Point(373, 50)
        Me.TxtDIFrsgx.MaxLength = 7
        Me.TxtDIFrsgx.Name = "TxtDIFrsgx"
        Me.TxtDIFrsgx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDIFrsgx.Size = New System.Drawing.Size(91, 21)
        Me.TxtDIFrsgx.TabIndex = 39
        '
        'TxtDIFysgx
        '
        Me.TxtDIFysgx.AcceptsReturn = True
        Me.TxtDIFysgx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDIFysgx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDIFysgx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDIFysgx.Location = New System.Drawing.Point(373, 25)
        Me.TxtDIFysgx.MaxLength = 7
        Me.TxtDIFysgx.Name = "TxtDIFysgx"
        Me.TxtDIFysgx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDIFysgx.Size = New System.Drawing.Size(91, 21)
        Me.TxtDIFysgx.TabIndex = 38
        '
        'TxtDIFxsgx
        '
        Me.TxtDIFxsgx.AcceptsReturn = True
        Me.TxtDIFxsgx.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDIFxsgx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDIFxsgx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDIFxsgx.Location = New System.Drawing.Point(373, 0)
        Me.TxtDIFxsgx.MaxLength = 7
        Me.TxtDIFxsgx.Name = "TxtDIFxsgx"
        Me.TxtDIFxsgx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDIFxsgx.Size = New System.Drawing.Size(91, 21)
        Me.TxtDIFxsgx.TabIndex = 37
        '
        'LblDIFdnmk
        '
        Me.LblDIFdnmk.BackColor = System.Drawing.Color.White
        Me.LblDIFdnmk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDIFdnmk.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblDIFdnmk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblDIFdnmk.Location = New System.Drawing.Point(176, 0)
        Me.LblDIFdnmk.Name = "LblDIFdnmk"
        Me.LblDIFdnmk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblDIFdnmk.Size = New System.Drawing.Size(89, 21)
        Me.LblDIFdnmk.TabIndex = 33
        '
        '_Label11_2
        '
        Me._Label11_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.SetIndex(Me._Label11_2, CType(2, Short))
        Me._Label11_2.Location = New System.Drawing.Point(8, 56)
        Me._Label11_2.Name = "_Label11_2"
        Me._Label11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_2.Size = New System.Drawing.Size(163, 21)
        Me._Label11_2.TabIndex = 85
        Me._Label11_2.Text = "レ・"
        Me._Label11_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label5_0
        '
        Me._Label5_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_0, CType(0, Short))
        Me._Label5_0.Location = New System.Drawing.Point(16, 80)
        Me._Label5_0.Name = "_Label5_0"
        Me._Label5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_0.Size = New System.Drawing.Size(155, 21)
        Me._Label5_0.TabIndex = 84
        Me._Label5_0.Text = "ダイ角"
        Me._Label5_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label11_1
        '
        Me._Label11_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.SetIndex(Me._Label11_1, CType(1, Short))
        Me._Label11_1.Location = New System.Drawing.Point(296, 5)
        Me._Label11_1.Name = "_Label11_1"
        Me._Label11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_1.Size = New System.Drawing.Size(67, 21)
        Me._Label11_1.TabIndex = 83
        Me._Label11_1.Text = "Ｘ寸法   ："
        Me._Label11_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label12_0
        '
        Me._Label12_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label12_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_0, CType(0, Short))
        Me._Label12_0.Location = New System.Drawing.Point(296, 30)
        Me._Label12_0.Name = "_Label12_0"
        Me._Label12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_0.Size = New System.Drawing.Size(67, 21)
        Me._Label12_0.TabIndex = 82
        Me._Label12_0.Text = "Ｙ寸法   ："
        Me._Label12_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label13_0
        '
        Me._Label13_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_0, CType(0, Short))
        Me._Label13_0.Location = New System.Drawing.Point(296, 55)
        Me._Label13_0.Name = "_Label13_0"
        Me._Label13_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_0.Size = New System.Drawing.Size(67, 21)
        Me._Label13_0.TabIndex = 81
        Me._Label13_0.Text = "Ｒ寸法   ："
        Me._Label13_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label19_0
        '
        Me._Label19_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label19_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label19_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.SetIndex(Me._Label19_0, CType(0, Short))
        Me._Label19_0.Location = New System.Drawing.Point(8, 4)
        Me._Label19_0.Name = "_Label19_0"
        Me._Label19_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label19_0.Size = New System.Drawing.Size(165, 21)
        Me._Label19_0.TabIndex = 80
        Me._Label19_0.Text = "管理名称 ："
        Me._Label19_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label20_0
        '
        Me._Label20_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label20_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label20_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.SetIndex(Me._Label20_0, CType(0, Short))
        Me._Label20_0.Location = New System.Drawing.Point(8, 31)
        Me._Label20_0.Name = "_Label20_0"
        Me._Label20_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label20_0.Size = New System.Drawing.Size(163, 21)
        Me._Label20_0.TabIndex = 79
        Me._Label20_0.Text = "形状     ："
        Me._Label20_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(296, 80)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(69, 21)
        Me._Label2_0.TabIndex = 78
        Me._Label2_0.Text = "コメ・"
        Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DIFAllDspBtn
        '
        Me.DIFAllDspBtn.AutoSize = True
        Me.DIFAllDspBtn.BackColor = System.Drawing.SystemColors.Control
        Me.DIFAllDspBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.DIFAllDspBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DIFAllDspBtn.Location = New System.Drawing.Point(36, 5)
        Me.DIFAllDspBtn.Name = "DIFAllDspBtn"
        Me.DIFAllDspBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DIFAllDspBtn.Size = New System.Drawing.Size(93, 25)
        Me.DIFAllDspBtn.TabIndex = 27
        Me.DIFAllDspBtn.Text = "全表示"
        Me.DIFAllDspBtn.UseVisualStyleBackColor = False
        '
        'DIFSeaShapeCmb
        '
        Me.DIFSeaShapeCmb.BackColor = System.Drawing.SystemColors.Window
        Me.DIFSeaShapeCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.DIFSeaShapeCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DIFSeaShapeCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DIFSeaShapeCmb.Location = New System.Drawing.Point(208, 6)
        Me.DIFSeaShapeCmb.Name = "DIFSeaShapeCmb"
        Me.DIFSeaShapeCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DIFSeaShapeCmb.Size = New System.Drawing.Size(96, 23)
        Me.DIFSeaShapeCmb.TabIndex = 28
        '
        'DIFSeaRangeCmb
        '
        Me.DIFSeaRangeCmb.BackColor = System.Drawing.SystemColors.Window
        Me.DIFSeaRangeCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.DIFSeaRangeCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DIFSeaRangeCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DIFSeaRangeCmb.Location = New System.Drawing.Point(360, 6)
        Me.DIFSeaRangeCmb.Name = "DIFSeaRangeCmb"
        Me.DIFSeaRangeCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DIFSeaRangeCmb.Size = New System.Drawing.Size(96, 23)
        Me.DIFSeaRangeCmb.TabIndex = 29
        '
        '_Label14_6
        '
        Me._Label14_6.AutoSize = True
        Me._Label14_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_6, CType(6, Short))
        Me._Label14_6.Location = New System.Drawing.Point(456, 11)
        Me._Label14_6.Name = "_Label14_6"
        Me._Label14_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_6.Size = New System.Drawing.Size(61, 15)
        Me._Label14_6.TabIndex = 87
        Me._Label14_6.Text = "管理名称："
        Me._Label14_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label14_4
        '
        Me._Label14_4.AutoSize = True
        Me._Label14_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_4, CType(4, Short))
        Me._Label14_4.Location = New System.Drawing.Point(154, 11)
        Me._Label14_4.Name = "_Label14_4"
        Me._Label14_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_4.Size = New System.Drawing.Size(37, 15)
        Me._Label14_4.TabIndex = 47
        Me._Label14_4.Text = "形状："
        Me._Label14_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label14_3
        '
        Me._Label14_3.AutoSize = True
        Me._Label14_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_3, CType(3, Short))
        Me._Label14_3.Location = New System.Drawing.Point(307, 11)
        Me._Label14_3.Name = "_Label14_3"
        Me._Label14_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_3.Size = New System.Drawing.Size(22, 15)
        Me._Label14_3.TabIndex = 46
        Me._Label14_3.Text = "レ・"
        Me._Label14_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ModeLbl
        '
        Me.ModeLbl.BackColor = System.Drawing.Color.White
        Me.ModeLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ModeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ModeLbl.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!)
        Me.ModeLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ModeLbl.Location = New System.Drawing.Point(796, 33)
        Me.ModeLbl.Name = "ModeLbl"
        Me.ModeLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ModeLbl.Size = New System.Drawing.Size(37, 21)
        Me.ModeLbl.TabIndex = 49
        Me.ModeLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label14_2
        '
        Me._Label14_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_2, CType(2, Short))
        Me._Label14_2.Location = New System.Drawing.Point(736, 37)
        Me._Label14_2.Name = "_Label14_2"
        Me._Label14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_2.Size = New System.Drawing.Size(51, 16)
        Me._Label14_2.TabIndex = 48
        Me._Label14_2.Text = "モード："
        Me._Label14_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.M_Disp, Me.M_Print, Me.mnuHelpItem})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(845, 24)
        Me.MainMenu1.TabIndex = 79
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.E_Add, Me.E_Chg, Me.mnuLine1, Me.E_Del, Me.mnuLine2, Me.E_End})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(57, 20)
        Me.mnuFile.Text = "操作(&O)"
        '
        'E_Add
        '
        Me.E_Add.Name = "E_Add"
        Me.E_Add.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.E_Add.Size = New System.Drawing.Size(154, 22)
        Me.E_Add.Text = "追加(&N)..."
        '
        'E_Chg
        '
        Me.E_Chg.Name = "E_Chg"
        Me.E_Chg.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.E_Chg.Size = New System.Drawing.Size(154, 22)
        Me.E_Chg.Text = "変更(&A)..."
        '
        'mnuLine1
        '
        Me.mnuLine1.Name = "mnuLine1"
        Me.mnuLine1.Size = New System.Drawing.Size(151, 6)
        '
        'E_Del
        '
        Me.E_Del.Name = "E_Del"
        Me.E_Del.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.E_Del.Size = New System.Drawing.Size(154, 22)
        Me.E_Del.Text = "削除(&D)..."
        '
        'mnuLine2
        '
        Me.mnuLine2.Name = "mnuLine2"
        Me.mnuLine2.Size = New System.Drawing.Size(151, 6)
        '
        'E_End
        '
        Me.E_End.Name = "E_End"
        Me.E_End.Size = New System.Drawing.Size(154, 22)
        Me.E_End.Text = "終了(&X)"
        '
        'M_Disp
        '
        Me.M_Disp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.V_Refresh})
        Me.M_Disp.Name = "M_Disp"
        Me.M_Disp.Size = New System.Drawing.Size(57, 20)
        Me.M_Disp.Text = "表示(&V)"
        '
        'V_Refresh
        '
        Me.V_Refresh.Name = "V_Refresh"
        Me.V_Refresh.Size = New System.Drawing.Size(177, 22)
        Me.V_Refresh.Text = "最新の情報に更新(&R)"
        '
        'M_Print
        '
        Me.M_Print.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.F_PrintPrev, Me.F_PrintOut})
        Me.M_Print.Name = "M_Print"
        Me.M_Print.Size = New System.Drawing.Size(56, 20)
        Me.M_Print.Text = "印刷(&P)"
        '
        'F_PrintPrev
        '
        Me.F_PrintPrev.Name = "F_PrintPrev"
        Me.F_PrintPrev.Size = New System.Drawing.Size(154, 22)
        Me.F_PrintPrev.Text = "印刷プレビュー(&V)"
        Me.F_PrintPrev.Visible = False
        '
        'F_PrintOut
        '
        Me.F_PrintOut.Name = "F_PrintOut"
        Me.F_PrintOut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.F_PrintOut.Size = New System.Drawing.Size(154, 22)
        Me.F_PrintOut.Text = "印刷(&P)..."
        '
        'mnuHelpItem
        '
        Me.mnuHelpItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpItem_topic, Me.mnuLine5, Me.mnuHelpItem_ver})
        Me.mnuHelpItem.Name = "mnuHelpItem"
        Me.mnuHelpItem.Size = New System.Drawing.Size(62, 20)
        Me.mnuHelpItem.Text = "ヘルプ(&H)"
        '
        'mnuHelpItem_topic
        '
        Me.mnuHelpItem_topic.Name = "mnuHelpItem_topic"
        Me.mnuHelpItem_topic.Size = New System.Drawing.Size(157, 22)
        Me.mnuHelpItem_topic.Text = "ﾄﾋﾟｯｸの検索(&H)"
        '
        'mnuLine5
        '
        Me.mnuLine5.Name = "mnuLine5"
        Me.mnuLine5.Size = New System.Drawing.Size(154, 6)
        '
        'mnuHelpItem_ver
        '
        Me.mnuHelpItem_ver.Name = "mnuHelpItem_ver"
        Me.mnuHelpItem_ver.Size = New System.Drawing.Size(157, 22)
        Me.mnuHelpItem_ver.Text = "ﾊﾞｰｼﾞｮﾝ情報(&A)..."
        '
        'ImageShapeList
        '
        Me.ImageShapeList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageShapeList.ImageSize = New System.Drawing.Size(160, 95)
        Me.ImageShapeList.TransparentColor = System.Drawing.Color.Transparent
        '
        'Toolbar1
        '
        Me.Toolbar1.Location = New System.Drawing.Point(0, 25)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.OcxState = CType(resources.GetObject("Toolbar1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Toolbar1.Size = New System.Drawing.Size(410, 34)
        Me.Toolbar1.TabIndex = 42
        '
        'Report1
        '
        Me.Report1.Enabled = True
        Me.Report1.Location = New System.Drawing.Point(456, 8)
        Me.Report1.Name = "Report1"
        Me.Report1.OcxState = CType(resources.GetObject("Report1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Report1.Size = New System.Drawing.Size(28, 28)
        Me.Report1.TabIndex = 76
        '
        'StatusBar1
        '
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar1.Location = New System.Drawing.Point(0, 541)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.OcxState = CType(resources.GetObject("StatusBar1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.StatusBar1.Size = New System.Drawing.Size(845, 26)
        Me.StatusBar1.TabIndex = 43
        '
        'ShapexImageList
        '
        Me.ShapexImageList.Enabled = True
        Me.ShapexImageList.Location = New System.Drawing.Point(552, 0)
        Me.ShapexImageList.Name = "ShapexImageList"
        Me.ShapexImageList.OcxState = CType(resources.GetObject("ShapexImageList.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ShapexImageList.Size = New System.Drawing.Size(38, 38)
        Me.ShapexImageList.TabIndex = 77
        '
        'ImageList1
        '
        Me.ImageList1.Enabled = True
        Me.ImageList1.Location = New System.Drawing.Point(488, 0)
        Me.ImageList1.Name = "ImageList1"
        Me.ImageList1.OcxState = CType(resources.GetObject("ImageList1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ImageList1.Size = New System.Drawing.Size(38, 38)
        Me.ImageList1.TabIndex = 78
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(845, 567)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.ApplyBtn)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.SSTab1)
        Me.Controls.Add(Me.Report1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ShapexImageList)
        Me.Controls.Add(Me.ModeLbl)
        Me.Controls.Add(Me._Label14_2)
        Me.Controls.Add(Me.ImageList1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(32, 122)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "MainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "パ・"
        Me.SSTab1.ResumeLayout(False)
        Me._SSTab1_TabPage0.ResumeLayout(False)
        Me._SSTab1_TabPage0.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.ShapeImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Picture1.ResumeLayout(False)
        Me.Picture1.PerformLayout()
        Me._Frame3_0.ResumeLayout(False)
        Me._Frame3_0.PerformLayout()
        Me._Frame3_1.ResumeLayout(False)
        Me._Frame3_1.PerformLayout()
        CType(Me.PNHGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me._SSTab1_TabPage1.PerformLayout()
        CType(Me.DIFGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame2.ResumeLayout(False)
        Me.Picture2.ResumeLayout(False)
        Me.Picture2.PerformLayout()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        CType(Me.Frame3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptPNHairbswx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptPNHectlswx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShapexImageList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageList1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
#End Region 
End Class
