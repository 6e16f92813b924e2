Partial Friend Class LibraForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナ生成コード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.LibraBasePic = New System.Windows.Forms.Panel
		Me.SHAFTFrm = New System.Windows.Forms.GroupBox
		Me.BaseSHAFTPic = New System.Windows.Forms.Panel
		Me.SHAFTCRPlus_OTTxt = New System.Windows.Forms.TextBox
		Me.SHAFTCRStrokeTxt = New System.Windows.Forms.TextBox
		Me.SHAFTCRMinus_OTTxt = New System.Windows.Forms.TextBox
		Me.SHAFTCROriginTxt = New System.Windows.Forms.TextBox
		Me.SHAFTCFPlus_OTTxt = New System.Windows.Forms.TextBox
		Me.SHAFTCFStrokeTxt = New System.Windows.Forms.TextBox
		Me.SHAFTCFMinus_OTTxt = New System.Windows.Forms.TextBox
		Me.SHAFTCFOriginTxt = New System.Windows.Forms.TextBox
		Me.SHAFTYPlus_OTTxt = New System.Windows.Forms.TextBox
		Me.SHAFTYStrokeTxt = New System.Windows.Forms.TextBox
		Me.SHAFTYMinus_OTTxt = New System.Windows.Forms.TextBox
		Me.SHAFTYOriginTxt = New System.Windows.Forms.TextBox
		Me.SHAFTAPlus_OTTxt = New System.Windows.Forms.TextBox
		Me.SHAFTAStrokeTxt = New System.Windows.Forms.TextBox
		Me.SHAFTAMinus_OTTxt = New System.Windows.Forms.TextBox
		Me.SHAFTAOriginTxt = New System.Windows.Forms.TextBox
		Me.SHAFTXPlus_OTTxt = New System.Windows.Forms.TextBox
		Me.SHAFTXStrokeTxt = New System.Windows.Forms.TextBox
		Me.SHAFTXMinus_OTTxt = New System.Windows.Forms.TextBox
		Me.SHAFTXOriginTxt = New System.Windows.Forms.TextBox
		Me.SHAFTPlus_OTLbl = New System.Windows.Forms.Label
		Me.SHAFTStrokeLbl = New System.Windows.Forms.Label
		Me.SHAFTMinus_OTLbl = New System.Windows.Forms.Label
		Me.SHAFTOriginLbl = New System.Windows.Forms.Label
		Me.SHAFTShaft_nameLbl = New System.Windows.Forms.Label
		Me.SHAFTCRLbl = New System.Windows.Forms.Label
		Me.SHAFTCFLbl = New System.Windows.Forms.Label
		Me.SHAFTYLbl = New System.Windows.Forms.Label
		Me.SHAFTALbl = New System.Windows.Forms.Label
		Me.SHAFTXLbl = New System.Windows.Forms.Label
		Me.NonDataSHAFTLbl = New System.Windows.Forms.Label
		Me.UL_INFFrm = New System.Windows.Forms.GroupBox
		Me.BaseULPic = New System.Windows.Forms.Panel
		Me.UL_INFCarr_Parts_wTxt = New System.Windows.Forms.TextBox
		Me.UL_INFCarr_Parts_lTxt = New System.Windows.Forms.TextBox
		Me.UL_INFUL_SafetyTxt = New System.Windows.Forms.TextBox
		Me.UL_INFTipStd_PsTxt = New System.Windows.Forms.TextBox
		Me.UL_INFCenter_Std_PsTxt = New System.Windows.Forms.TextBox
		Me.UL_INFEnd_Std_PsTxt = New System.Windows.Forms.TextBox
		Me.UL_INFKindCmb = New System.Windows.Forms.ComboBox
		Me.UL_INFCarr_PartswLbl = New System.Windows.Forms.Label
		Me.UL_INFCarr_PartslLbl = New System.Windows.Forms.Label
		Me.UL_INFUL_SafetyLbl = New System.Windows.Forms.Label
		Me.UL_INFTipStd_PsLbl = New System.Windows.Forms.Label
		Me.UL_INFCenter_Std_PsLbl = New System.Windows.Forms.Label
		Me.UL_INFEnd_Std_PsLbl = New System.Windows.Forms.Label
		Me.UL_INFKindLbl = New System.Windows.Forms.Label
		Me.NonDataULLbl = New System.Windows.Forms.Label
		Me.MCN_CLFrm = New System.Windows.Forms.GroupBox
		Me.BaseMCNPic = New System.Windows.Forms.Panel
		Me.MCN_Spare_CL_DistTxt = New System.Windows.Forms.TextBox
		Me.MCN_CL_T_WidthTxt = New System.Windows.Forms.TextBox
		Me.MCN_CL_B_WidthTxt = New System.Windows.Forms.TextBox
		Me.MCN_CL_GenSldTxt = New System.Windows.Forms.TextBox
		Me.MCN_CL_GenFixTxt = New System.Windows.Forms.TextBox
		Me.MCN_Spare_CL_DistLbl = New System.Windows.Forms.Label
		Me.MCN_CL_T_WidthLbl = New System.Windows.Forms.Label
		Me.MCN_CL_B_WidthLbl = New System.Windows.Forms.Label
		Me.MCN_CL_GenSldLbl = New System.Windows.Forms.Label
		Me.MCN_CL_GenFixLbl = New System.Windows.Forms.Label
		Me.MCN_CL_WidthLbl = New System.Windows.Forms.Label
		Me.MCN_GenLbl = New System.Windows.Forms.Label
		Me.SLIDE_CLUMPFrm = New System.Windows.Forms.GroupBox
		Me.BaseSLIDEPic = New System.Windows.Forms.Panel
		Me.SLID_CLUMPStrock_headTxt = New System.Windows.Forms.TextBox
		Me._SLIDE_CLUMPSpaceTxt_1 = New System.Windows.Forms.TextBox
		Me._SLIDE_CLUMPSpaceTxt_2 = New System.Windows.Forms.TextBox
		Me._SLIDE_CLUMPSpaceTxt_3 = New System.Windows.Forms.TextBox
		Me.SLID_CLUMPStrock_headLbl = New System.Windows.Forms.Label
		Me._SLIDE_CLUMPSpaceLbl_1 = New System.Windows.Forms.Label
		Me._SLIDE_CLUMPSpaceLbl_2 = New System.Windows.Forms.Label
		Me._SLIDE_CLUMPSpaceLbl_3 = New System.Windows.Forms.Label
		Me.NonDataSLIDELbl = New System.Windows.Forms.Label
		Me.NonDataMCNLbl = New System.Windows.Forms.Label
		Me.MCN_Position_YTxt = New System.Windows.Forms.TextBox
		Me.MCN_Atc_FlagFrm = New System.Windows.Forms.GroupBox
		Me._MCN_Atc_Flag_1 = New System.Windows.Forms.RadioButton
		Me._MCN_Atc_Flag_0 = New System.Windows.Forms.RadioButton
		Me.MCN_Position_YLbl = New System.Windows.Forms.Label
		Me.MCN_Atc_FlagLbl = New System.Windows.Forms.Label
		Me.MCN_Atc_Flag = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.SLIDE_CLUMPSpaceLbl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.SLIDE_CLUMPSpaceTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.LibraBasePic.SuspendLayout()
		Me.SHAFTFrm.SuspendLayout()
		Me.BaseSHAFTPic.SuspendLayout()
		Me.UL_INFFrm.SuspendLayout()
		Me.BaseULPic.SuspendLayout()
		Me.MCN_CLFrm.SuspendLayout()
		Me.BaseMCNPic.SuspendLayout()
		Me.SLIDE_CLUMPFrm.SuspendLayout()
		Me.BaseSLIDEPic.SuspendLayout()
		Me.MCN_Atc_FlagFrm.SuspendLayout()
		CType(Me.MCN_Atc_Flag, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SLIDE_CLUMPSpaceLbl, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SLIDE_CLUMPSpaceTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.LibraBasePic.BackColor = System.Drawing.SystemColors.Control
		Me.LibraBasePic.Controls.Add(Me.SHAFTFrm)
		Me.LibraBasePic.Controls.Add(Me.UL_INFFrm)
		Me.LibraBasePic.Controls.Add(Me.MCN_CLFrm)
		Me.LibraBasePic.Controls.Add(Me.MCN_Position_YTxt)
		Me.LibraBasePic.Controls.Add(Me.MCN_Atc_FlagFrm)
		Me.LibraBasePic.Controls.Add(Me.MCN_Position_YLbl)
		Me.LibraBasePic.Controls.Add(Me.MCN_Atc_FlagLbl)
		Me.LibraBasePic.Cursor = System.Windows.Forms.Cursors.Default
		Me.LibraBasePic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LibraBasePic.Location = New System.Drawing.Point(8, 0)
		Me.LibraBasePic.Name = "LibraBasePic"
		Me.LibraBasePic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LibraBasePic.Size = New System.Drawing.Size(657, 473)
		Me.LibraBasePic.TabIndex = 39
		Me.LibraBasePic.TabStop = True
		Me.SHAFTFrm.BackColor = System.Drawing.SystemColors.Control
		Me.SHAFTFrm.Controls.Add(Me.BaseSHAFTPic)
		Me.SHAFTFrm.Controls.Add(Me.NonDataSHAFTLbl)
		Me.SHAFTFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SHAFTFrm.Location = New System.Drawing.Point(0, 48)
		Me.SHAFTFrm.Name = "SHAFTFrm"
		Me.SHAFTFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTFrm.Size = New System.Drawing.Size(385, 169)
		Me.SHAFTFrm.TabIndex = 44
		Me.SHAFTFrm.TabStop = False
		Me.SHAFTFrm.Text = "@軸"
		Me.BaseSHAFTPic.BackColor = System.Drawing.SystemColors.Control
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTCRPlus_OTTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTCRStrokeTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTCRMinus_OTTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTCROriginTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTCFPlus_OTTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTCFStrokeTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTCFMinus_OTTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTCFOriginTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTYPlus_OTTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTYStrokeTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTYMinus_OTTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTYOriginTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTAPlus_OTTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTAStrokeTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTAMinus_OTTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTAOriginTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTXPlus_OTTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTXStrokeTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTXMinus_OTTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTXOriginTxt)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTPlus_OTLbl)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTStrokeLbl)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTMinus_OTLbl)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTOriginLbl)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTShaft_nameLbl)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTCRLbl)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTCFLbl)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTYLbl)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTALbl)
		Me.BaseSHAFTPic.Controls.Add(Me.SHAFTXLbl)
		Me.BaseSHAFTPic.Cursor = System.Windows.Forms.Cursors.Default
		Me.BaseSHAFTPic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BaseSHAFTPic.Location = New System.Drawing.Point(8, 16)
		Me.BaseSHAFTPic.Name = "BaseSHAFTPic"
		Me.BaseSHAFTPic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BaseSHAFTPic.Size = New System.Drawing.Size(369, 145)
		Me.BaseSHAFTPic.TabIndex = 50
		Me.BaseSHAFTPic.TabStop = True
		Me.SHAFTCRPlus_OTTxt.AcceptsReturn = True
		Me.SHAFTCRPlus_OTTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTCRPlus_OTTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTCRPlus_OTTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTCRPlus_OTTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTCRPlus_OTTxt.Location = New System.Drawing.Point(288, 112)
		Me.SHAFTCRPlus_OTTxt.MaxLength = 0
		Me.SHAFTCRPlus_OTTxt.Name = "SHAFTCRPlus_OTTxt"
		Me.SHAFTCRPlus_OTTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTCRPlus_OTTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTCRPlus_OTTxt.TabIndex = 19
		Me.SHAFTCRPlus_OTTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTCRStrokeTxt.AcceptsReturn = True
		Me.SHAFTCRStrokeTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTCRStrokeTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTCRStrokeTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTCRStrokeTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTCRStrokeTxt.Location = New System.Drawing.Point(208, 112)
		Me.SHAFTCRStrokeTxt.MaxLength = 0
		Me.SHAFTCRStrokeTxt.Name = "SHAFTCRStrokeTxt"
		Me.SHAFTCRStrokeTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTCRStrokeTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTCRStrokeTxt.TabIndex = 18
		Me.SHAFTCRStrokeTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTCRMinus_OTTxt.AcceptsReturn = True
		Me.SHAFTCRMinus_OTTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTCRMinus_OTTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTCRMinus_OTTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTCRMinus_OTTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTCRMinus_OTTxt.Location = New System.Drawing.Point(128, 112)
		Me.SHAFTCRMinus_OTTxt.MaxLength = 0
		Me.SHAFTCRMinus_OTTxt.Name = "SHAFTCRMinus_OTTxt"
		Me.SHAFTCRMinus_OTTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTCRMinus_OTTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTCRMinus_OTTxt.TabIndex = 17
		Me.SHAFTCRMinus_OTTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTCROriginTxt.AcceptsReturn = True
		Me.SHAFTCROriginTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTCROriginTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTCROriginTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTCROriginTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTCROriginTxt.Location = New System.Drawing.Point(48, 112)
		Me.SHAFTCROriginTxt.MaxLength = 0
		Me.SHAFTCROriginTxt.Name = "SHAFTCROriginTxt"
		Me.SHAFTCROriginTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTCROriginTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTCROriginTxt.TabIndex = 16
		Me.SHAFTCROriginTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTCFPlus_OTTxt.AcceptsReturn = True
		Me.SHAFTCFPlus_OTTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTCFPlus_OTTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTCFPlus_OTTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTCFPlus_OTTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTCFPlus_OTTxt.Location = New System.Drawing.Point(288, 88)
		Me.SHAFTCFPlus_OTTxt.MaxLength = 0
		Me.SHAFTCFPlus_OTTxt.Name = "SHAFTCFPlus_OTTxt"
		Me.SHAFTCFPlus_OTTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTCFPlus_OTTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTCFPlus_OTTxt.TabIndex = 15
		Me.SHAFTCFPlus_OTTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTCFStrokeTxt.AcceptsReturn = True
		Me.SHAFTCFStrokeTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTCFStrokeTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTCFStrokeTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTCFStrokeTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTCFStrokeTxt.Location = New System.Drawing.Point(208, 88)
		Me.SHAFTCFStrokeTxt.MaxLength = 0
		Me.SHAFTCFStrokeTxt.Name = "SHAFTCFStrokeTxt"
		Me.SHAFTCFStrokeTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTCFStrokeTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTCFStrokeTxt.TabIndex = 14
		Me.SHAFTCFStrokeTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTCFMinus_OTTxt.AcceptsReturn = True
		Me.SHAFTCFMinus_OTTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTCFMinus_OTTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTCFMinus_OTTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTCFMinus_OTTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTCFMinus_OTTxt.Location = New System.Drawing.Point(128, 88)
		Me.SHAFTCFMinus_OTTxt.MaxLength = 0
		Me.SHAFTCFMinus_OTTxt.Name = "SHAFTCFMinus_OTTxt"
		Me.SHAFTCFMinus_OTTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTCFMinus_OTTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTCFMinus_OTTxt.TabIndex = 13
		Me.SHAFTCFMinus_OTTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTCFOriginTxt.AcceptsReturn = True
		Me.SHAFTCFOriginTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTCFOriginTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTCFOriginTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTCFOriginTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTCFOriginTxt.Location = New System.Drawing.Point(48, 88)
		Me.SHAFTCFOriginTxt.MaxLength = 0
		Me.SHAFTCFOriginTxt.Name = "SHAFTCFOriginTxt"
		Me.SHAFTCFOriginTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTCFOriginTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTCFOriginTxt.TabIndex = 12
		Me.SHAFTCFOriginTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTYPlus_OTTxt.AcceptsReturn = True
		Me.SHAFTYPlus_OTTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTYPlus_OTTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTYPlus_OTTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTYPlus_OTTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTYPlus_OTTxt.Location = New System.Drawing.Point(288, 64)
		Me.SHAFTYPlus_OTTxt.MaxLength = 0
		Me.SHAFTYPlus_OTTxt.Name = "SHAFTYPlus_OTTxt"
		Me.SHAFTYPlus_OTTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTYPlus_OTTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTYPlus_OTTxt.TabIndex = 11
		Me.SHAFTYPlus_OTTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTYStrokeTxt.AcceptsReturn = True
		Me.SHAFTYStrokeTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTYStrokeTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTYStrokeTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTYStrokeTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTYStrokeTxt.Location = New System.Drawing.Point(208, 64)
		Me.SHAFTYStrokeTxt.MaxLength = 0
		Me.SHAFTYStrokeTxt.Name = "SHAFTYStrokeTxt"
		Me.SHAFTYStrokeTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTYStrokeTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTYStrokeTxt.TabIndex = 10
		Me.SHAFTYStrokeTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTYMinus_OTTxt.AcceptsReturn = True
		Me.SHAFTYMinus_OTTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTYMinus_OTTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTYMinus_OTTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTYMinus_OTTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTYMinus_OTTxt.Location = New System.Drawing.Point(128, 64)
		Me.SHAFTYMinus_OTTxt.MaxLength = 0
		Me.SHAFTYMinus_OTTxt.Name = "SHAFTYMinus_OTTxt"
		Me.SHAFTYMinus_OTTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTYMinus_OTTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTYMinus_OTTxt.TabIndex = 9
		Me.SHAFTYMinus_OTTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTYOriginTxt.AcceptsReturn = True
		Me.SHAFTYOriginTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTYOriginTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTYOriginTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTYOriginTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTYOriginTxt.Location = New System.Drawing.Point(48, 64)
		Me.SHAFTYOriginTxt.MaxLength = 0
		Me.SHAFTYOriginTxt.Name = "SHAFTYOriginTxt"
		Me.SHAFTYOriginTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTYOriginTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTYOriginTxt.TabIndex = 8
		Me.SHAFTYOriginTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTAPlus_OTTxt.AcceptsReturn = True
		Me.SHAFTAPlus_OTTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTAPlus_OTTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTAPlus_OTTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTAPlus_OTTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTAPlus_OTTxt.Location = New System.Drawing.Point(288, 40)
		Me.SHAFTAPlus_OTTxt.MaxLength = 0
		Me.SHAFTAPlus_OTTxt.Name = "SHAFTAPlus_OTTxt"
		Me.SHAFTAPlus_OTTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTAPlus_OTTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTAPlus_OTTxt.TabIndex = 7
		Me.SHAFTAPlus_OTTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTAStrokeTxt.AcceptsReturn = True
		Me.SHAFTAStrokeTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTAStrokeTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTAStrokeTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTAStrokeTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTAStrokeTxt.Location = New System.Drawing.Point(208, 40)
		Me.SHAFTAStrokeTxt.MaxLength = 0
		Me.SHAFTAStrokeTxt.Name = "SHAFTAStrokeTxt"
		Me.SHAFTAStrokeTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTAStrokeTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTAStrokeTxt.TabIndex = 6
		Me.SHAFTAStrokeTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTAMinus_OTTxt.AcceptsReturn = True
		Me.SHAFTAMinus_OTTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTAMinus_OTTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTAMinus_OTTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTAMinus_OTTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTAMinus_OTTxt.Location = New System.Drawing.Point(128, 40)
		Me.SHAFTAMinus_OTTxt.MaxLength = 0
		Me.SHAFTAMinus_OTTxt.Name = "SHAFTAMinus_OTTxt"
		Me.SHAFTAMinus_OTTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTAMinus_OTTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTAMinus_OTTxt.TabIndex = 5
		Me.SHAFTAMinus_OTTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTAOriginTxt.AcceptsReturn = True
		Me.SHAFTAOriginTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTAOriginTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTAOriginTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTAOriginTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTAOriginTxt.Location = New System.Drawing.Point(48, 40)
		Me.SHAFTAOriginTxt.MaxLength = 0
		Me.SHAFTAOriginTxt.Name = "SHAFTAOriginTxt"
		Me.SHAFTAOriginTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTAOriginTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTAOriginTxt.TabIndex = 4
		Me.SHAFTAOriginTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTXPlus_OTTxt.AcceptsReturn = True
		Me.SHAFTXPlus_OTTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTXPlus_OTTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTXPlus_OTTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTXPlus_OTTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTXPlus_OTTxt.Location = New System.Drawing.Point(288, 16)
		Me.SHAFTXPlus_OTTxt.MaxLength = 0
		Me.SHAFTXPlus_OTTxt.Name = "SHAFTXPlus_OTTxt"
		Me.SHAFTXPlus_OTTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTXPlus_OTTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTXPlus_OTTxt.TabIndex = 3
		Me.SHAFTXPlus_OTTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTXStrokeTxt.AcceptsReturn = True
		Me.SHAFTXStrokeTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTXStrokeTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTXStrokeTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTXStrokeTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTXStrokeTxt.Location = New System.Drawing.Point(208, 16)
		Me.SHAFTXStrokeTxt.MaxLength = 0
		Me.SHAFTXStrokeTxt.Name = "SHAFTXStrokeTxt"
		Me.SHAFTXStrokeTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTXStrokeTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTXStrokeTxt.TabIndex = 2
		Me.SHAFTXStrokeTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTXMinus_OTTxt.AcceptsReturn = True
		Me.SHAFTXMinus_OTTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTXMinus_OTTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTXMinus_OTTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTXMinus_OTTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTXMinus_OTTxt.Location = New System.Drawing.Point(128, 16)
		Me.SHAFTXMinus_OTTxt.MaxLength = 0
		Me.SHAFTXMinus_OTTxt.Name = "SHAFTXMinus_OTTxt"
		Me.SHAFTXMinus_OTTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTXMinus_OTTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTXMinus_OTTxt.TabIndex = 1
		Me.SHAFTXMinus_OTTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTXOriginTxt.AcceptsReturn = True
		Me.SHAFTXOriginTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SHAFTXOriginTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SHAFTXOriginTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SHAFTXOriginTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SHAFTXOriginTxt.Location = New System.Drawing.Point(48, 16)
		Me.SHAFTXOriginTxt.MaxLength = 0
		Me.SHAFTXOriginTxt.Name = "SHAFTXOriginTxt"
		Me.SHAFTXOriginTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTXOriginTxt.Size = New System.Drawing.Size(73, 20)
		Me.SHAFTXOriginTxt.TabIndex = 0
		Me.SHAFTXOriginTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SHAFTPlus_OTLbl.BackColor = System.Drawing.SystemColors.Control
		Me.SHAFTPlus_OTLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.SHAFTPlus_OTLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SHAFTPlus_OTLbl.Location = New System.Drawing.Point(288, 0)
		Me.SHAFTPlus_OTLbl.Name = "SHAFTPlus_OTLbl"
		Me.SHAFTPlus_OTLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTPlus_OTLbl.Size = New System.Drawing.Size(73, 17)
		Me.SHAFTPlus_OTLbl.TabIndex = 60
		Me.SHAFTPlus_OTLbl.Text = "@プラスOT"
		Me.SHAFTPlus_OTLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.SHAFTStrokeLbl.BackColor = System.Drawing.SystemColors.Control
		Me.SHAFTStrokeLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.SHAFTStrokeLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SHAFTStrokeLbl.Location = New System.Drawing.Point(208, 0)
		Me.SHAFTStrokeLbl.Name = "SHAFTStrokeLbl"
		Me.SHAFTStrokeLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTStrokeLbl.Size = New System.Drawing.Size(73, 17)
		Me.SHAFTStrokeLbl.TabIndex = 59
		Me.SHAFTStrokeLbl.Text = "@ストローク"
		Me.SHAFTStrokeLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.SHAFTMinus_OTLbl.BackColor = System.Drawing.SystemColors.Control
		Me.SHAFTMinus_OTLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.SHAFTMinus_OTLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SHAFTMinus_OTLbl.Location = New System.Drawing.Point(128, 0)
		Me.SHAFTMinus_OTLbl.Name = "SHAFTMinus_OTLbl"
		Me.SHAFTMinus_OTLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTMinus_OTLbl.Size = New System.Drawing.Size(73, 17)
		Me.SHAFTMinus_OTLbl.TabIndex = 58
		Me.SHAFTMinus_OTLbl.Text = "@マイナスOT"
		Me.SHAFTMinus_OTLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.SHAFTOriginLbl.BackColor = System.Drawing.SystemColors.Control
		Me.SHAFTOriginLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.SHAFTOriginLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SHAFTOriginLbl.Location = New System.Drawing.Point(48, 0)
		Me.SHAFTOriginLbl.Name = "SHAFTOriginLbl"
		Me.SHAFTOriginLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTOriginLbl.Size = New System.Drawing.Size(73, 17)
		Me.SHAFTOriginLbl.TabIndex = 57
		Me.SHAFTOriginLbl.Text = "@原点"
		Me.SHAFTOriginLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.SHAFTShaft_nameLbl.BackColor = System.Drawing.SystemColors.Control
		Me.SHAFTShaft_nameLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.SHAFTShaft_nameLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SHAFTShaft_nameLbl.Location = New System.Drawing.Point(0, 0)
		Me.SHAFTShaft_nameLbl.Name = "SHAFTShaft_nameLbl"
		Me.SHAFTShaft_nameLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTShaft_nameLbl.Size = New System.Drawing.Size(41, 17)
		Me.SHAFTShaft_nameLbl.TabIndex = 56
		Me.SHAFTShaft_nameLbl.Text = "@名称"
		Me.SHAFTShaft_nameLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.SHAFTCRLbl.BackColor = System.Drawing.SystemColors.Control
		Me.SHAFTCRLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.SHAFTCRLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SHAFTCRLbl.Location = New System.Drawing.Point(0, 116)
		Me.SHAFTCRLbl.Name = "SHAFTCRLbl"
		Me.SHAFTCRLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTCRLbl.Size = New System.Drawing.Size(33, 17)
		Me.SHAFTCRLbl.TabIndex = 55
		Me.SHAFTCRLbl.Text = "CR"
		Me.SHAFTCRLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.SHAFTCFLbl.BackColor = System.Drawing.SystemColors.Control
		Me.SHAFTCFLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.SHAFTCFLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SHAFTCFLbl.Location = New System.Drawing.Point(0, 92)
		Me.SHAFTCFLbl.Name = "SHAFTCFLbl"
		Me.SHAFTCFLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTCFLbl.Size = New System.Drawing.Size(33, 17)
		Me.SHAFTCFLbl.TabIndex = 54
		Me.SHAFTCFLbl.Text = "CF"
		Me.SHAFTCFLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.SHAFTYLbl.BackColor = System.Drawing.SystemColors.Control
		Me.SHAFTYLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.SHAFTYLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SHAFTYLbl.Location = New System.Drawing.Point(0, 68)
		Me.SHAFTYLbl.Name = "SHAFTYLbl"
		Me.SHAFTYLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTYLbl.Size = New System.Drawing.Size(33, 17)
		Me.SHAFTYLbl.TabIndex = 53
		Me.SHAFTYLbl.Text = "Y"
		Me.SHAFTYLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.SHAFTALbl.BackColor = System.Drawing.SystemColors.Control
		Me.SHAFTALbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.SHAFTALbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SHAFTALbl.Location = New System.Drawing.Point(0, 44)
		Me.SHAFTALbl.Name = "SHAFTALbl"
		Me.SHAFTALbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTALbl.Size = New System.Drawing.Size(33, 17)
		Me.SHAFTALbl.TabIndex = 52
		Me.SHAFTALbl.Text = "A"
		Me.SHAFTALbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.SHAFTXLbl.BackColor = System.Drawing.SystemColors.Control
		Me.SHAFTXLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.SHAFTXLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SHAFTXLbl.Location = New System.Drawing.Point(0, 20)
		Me.SHAFTXLbl.Name = "SHAFTXLbl"
		Me.SHAFTXLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SHAFTXLbl.Size = New System.Drawing.Size(33, 17)
		Me.SHAFTXLbl.TabIndex = 51
		Me.SHAFTXLbl.Text = "X"
		Me.SHAFTXLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.NonDataSHAFTLbl.BackColor = System.Drawing.SystemColors.Control
		Me.NonDataSHAFTLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.NonDataSHAFTLbl.Font = New System.Drawing.Font("MS PGothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.NonDataSHAFTLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NonDataSHAFTLbl.Location = New System.Drawing.Point(32, 72)
		Me.NonDataSHAFTLbl.Name = "NonDataSHAFTLbl"
		Me.NonDataSHAFTLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NonDataSHAFTLbl.Size = New System.Drawing.Size(333, 33)
		Me.NonDataSHAFTLbl.TabIndex = 48
		Me.NonDataSHAFTLbl.Text = "データがありません"
		Me.NonDataSHAFTLbl.Visible = False
		Me.UL_INFFrm.BackColor = System.Drawing.SystemColors.Control
		Me.UL_INFFrm.Controls.Add(Me.BaseULPic)
		Me.UL_INFFrm.Controls.Add(Me.NonDataULLbl)
		Me.UL_INFFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UL_INFFrm.Location = New System.Drawing.Point(0, 224)
		Me.UL_INFFrm.Name = "UL_INFFrm"
		Me.UL_INFFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFFrm.Size = New System.Drawing.Size(385, 201)
		Me.UL_INFFrm.TabIndex = 43
		Me.UL_INFFrm.TabStop = False
		Me.UL_INFFrm.Text = "@アンローディング情報"
		Me.BaseULPic.BackColor = System.Drawing.SystemColors.Control
		Me.BaseULPic.Controls.Add(Me.UL_INFCarr_Parts_wTxt)
		Me.BaseULPic.Controls.Add(Me.UL_INFCarr_Parts_lTxt)
		Me.BaseULPic.Controls.Add(Me.UL_INFUL_SafetyTxt)
		Me.BaseULPic.Controls.Add(Me.UL_INFTipStd_PsTxt)
		Me.BaseULPic.Controls.Add(Me.UL_INFCenter_Std_PsTxt)
		Me.BaseULPic.Controls.Add(Me.UL_INFEnd_Std_PsTxt)
		Me.BaseULPic.Controls.Add(Me.UL_INFKindCmb)
		Me.BaseULPic.Controls.Add(Me.UL_INFCarr_PartswLbl)
		Me.BaseULPic.Controls.Add(Me.UL_INFCarr_PartslLbl)
		Me.BaseULPic.Controls.Add(Me.UL_INFUL_SafetyLbl)
		Me.BaseULPic.Controls.Add(Me.UL_INFTipStd_PsLbl)
		Me.BaseULPic.Controls.Add(Me.UL_INFCenter_Std_PsLbl)
		Me.BaseULPic.Controls.Add(Me.UL_INFEnd_Std_PsLbl)
		Me.BaseULPic.Controls.Add(Me.UL_INFKindLbl)
		Me.BaseULPic.Cursor = System.Windows.Forms.Cursors.Default
		Me.BaseULPic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BaseULPic.Location = New System.Drawing.Point(8, 16)
		Me.BaseULPic.Name = "BaseULPic"
		Me.BaseULPic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BaseULPic.Size = New System.Drawing.Size(361, 177)
		Me.BaseULPic.TabIndex = 75
		Me.BaseULPic.TabStop = True
		Me.UL_INFCarr_Parts_wTxt.AcceptsReturn = True
		Me.UL_INFCarr_Parts_wTxt.BackColor = System.Drawing.SystemColors.Window
		Me.UL_INFCarr_Parts_wTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.UL_INFCarr_Parts_wTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.UL_INFCarr_Parts_wTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.UL_INFCarr_Parts_wTxt.Location = New System.Drawing.Point(160, 152)
		Me.UL_INFCarr_Parts_wTxt.MaxLength = 0
		Me.UL_INFCarr_Parts_wTxt.Name = "UL_INFCarr_Parts_wTxt"
		Me.UL_INFCarr_Parts_wTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFCarr_Parts_wTxt.Size = New System.Drawing.Size(73, 20)
		Me.UL_INFCarr_Parts_wTxt.TabIndex = 26
		Me.UL_INFCarr_Parts_wTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.UL_INFCarr_Parts_lTxt.AcceptsReturn = True
		Me.UL_INFCarr_Parts_lTxt.BackColor = System.Drawing.SystemColors.Window
		Me.UL_INFCarr_Parts_lTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.UL_INFCarr_Parts_lTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.UL_INFCarr_Parts_lTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.UL_INFCarr_Parts_lTxt.Location = New System.Drawing.Point(160, 128)
		Me.UL_INFCarr_Parts_lTxt.MaxLength = 0
		Me.UL_INFCarr_Parts_lTxt.Name = "UL_INFCarr_Parts_lTxt"
		Me.UL_INFCarr_Parts_lTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFCarr_Parts_lTxt.Size = New System.Drawing.Size(73, 20)
		Me.UL_INFCarr_Parts_lTxt.TabIndex = 25
		Me.UL_INFCarr_Parts_lTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.UL_INFUL_SafetyTxt.AcceptsReturn = True
		Me.UL_INFUL_SafetyTxt.BackColor = System.Drawing.SystemColors.Window
		Me.UL_INFUL_SafetyTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.UL_INFUL_SafetyTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.UL_INFUL_SafetyTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.UL_INFUL_SafetyTxt.Location = New System.Drawing.Point(160, 104)
		Me.UL_INFUL_SafetyTxt.MaxLength = 0
		Me.UL_INFUL_SafetyTxt.Name = "UL_INFUL_SafetyTxt"
		Me.UL_INFUL_SafetyTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFUL_SafetyTxt.Size = New System.Drawing.Size(73, 20)
		Me.UL_INFUL_SafetyTxt.TabIndex = 24
		Me.UL_INFUL_SafetyTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.UL_INFTipStd_PsTxt.AcceptsReturn = True
		Me.UL_INFTipStd_PsTxt.BackColor = System.Drawing.SystemColors.Window
		Me.UL_INFTipStd_PsTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.UL_INFTipStd_PsTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.UL_INFTipStd_PsTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.UL_INFTipStd_PsTxt.Location = New System.Drawing.Point(160, 80)
		Me.UL_INFTipStd_PsTxt.MaxLength = 0
		Me.UL_INFTipStd_PsTxt.Name = "UL_INFTipStd_PsTxt"
		Me.UL_INFTipStd_PsTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFTipStd_PsTxt.Size = New System.Drawing.Size(73, 20)
		Me.UL_INFTipStd_PsTxt.TabIndex = 23
		Me.UL_INFTipStd_PsTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.UL_INFCenter_Std_PsTxt.AcceptsReturn = True
		Me.UL_INFCenter_Std_PsTxt.BackColor = System.Drawing.SystemColors.Window
		Me.UL_INFCenter_Std_PsTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.UL_INFCenter_Std_PsTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.UL_INFCenter_Std_PsTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.UL_INFCenter_Std_PsTxt.Location = New System.Drawing.Point(160, 56)
		Me.UL_INFCenter_Std_PsTxt.MaxLength = 0
		Me.UL_INFCenter_Std_PsTxt.Name = "UL_INFCenter_Std_PsTxt"
		Me.UL_INFCenter_Std_PsTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFCenter_Std_PsTxt.Size = New System.Drawing.Size(73, 20)
		Me.UL_INFCenter_Std_PsTxt.TabIndex = 22
		Me.UL_INFCenter_Std_PsTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.UL_INFEnd_Std_PsTxt.AcceptsReturn = True
		Me.UL_INFEnd_Std_PsTxt.BackColor = System.Drawing.SystemColors.Window
		Me.UL_INFEnd_Std_PsTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.UL_INFEnd_Std_PsTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.UL_INFEnd_Std_PsTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.UL_INFEnd_Std_PsTxt.Location = New System.Drawing.Point(160, 32)
		Me.UL_INFEnd_Std_PsTxt.MaxLength = 0
		Me.UL_INFEnd_Std_PsTxt.Name = "UL_INFEnd_Std_PsTxt"
		Me.UL_INFEnd_Std_PsTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFEnd_Std_PsTxt.Size = New System.Drawing.Size(73, 20)
		Me.UL_INFEnd_Std_PsTxt.TabIndex = 21
		Me.UL_INFEnd_Std_PsTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.UL_INFKindCmb.BackColor = System.Drawing.SystemColors.Window
		Me.UL_INFKindCmb.Cursor = System.Windows.Forms.Cursors.Default
		Me.UL_INFKindCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.UL_INFKindCmb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.UL_INFKindCmb.Location = New System.Drawing.Point(160, 8)
		Me.UL_INFKindCmb.Name = "UL_INFKindCmb"
		Me.UL_INFKindCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFKindCmb.Size = New System.Drawing.Size(137, 21)
		Me.UL_INFKindCmb.TabIndex = 20
		Me.UL_INFCarr_PartswLbl.BackColor = System.Drawing.SystemColors.Control
		Me.UL_INFCarr_PartswLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.UL_INFCarr_PartswLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UL_INFCarr_PartswLbl.Location = New System.Drawing.Point(8, 154)
		Me.UL_INFCarr_PartswLbl.Name = "UL_INFCarr_PartswLbl"
		Me.UL_INFCarr_PartswLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFCarr_PartswLbl.Size = New System.Drawing.Size(121, 17)
		Me.UL_INFCarr_PartswLbl.TabIndex = 82
		Me.UL_INFCarr_PartswLbl.Text = "@搬出最小ﾊﾟｰﾂｻｲｽﾞ横"
		Me.UL_INFCarr_PartslLbl.BackColor = System.Drawing.SystemColors.Control
		Me.UL_INFCarr_PartslLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.UL_INFCarr_PartslLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UL_INFCarr_PartslLbl.Location = New System.Drawing.Point(8, 130)
		Me.UL_INFCarr_PartslLbl.Name = "UL_INFCarr_PartslLbl"
		Me.UL_INFCarr_PartslLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFCarr_PartslLbl.Size = New System.Drawing.Size(121, 17)
		Me.UL_INFCarr_PartslLbl.TabIndex = 81
		Me.UL_INFCarr_PartslLbl.Text = "@搬出最小ﾊﾟｰﾂｻｲｽﾞ縦"
		Me.UL_INFUL_SafetyLbl.BackColor = System.Drawing.SystemColors.Control
		Me.UL_INFUL_SafetyLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.UL_INFUL_SafetyLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UL_INFUL_SafetyLbl.Location = New System.Drawing.Point(8, 106)
		Me.UL_INFUL_SafetyLbl.Name = "UL_INFUL_SafetyLbl"
		Me.UL_INFUL_SafetyLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFUL_SafetyLbl.Size = New System.Drawing.Size(121, 17)
		Me.UL_INFUL_SafetyLbl.TabIndex = 80
		Me.UL_INFUL_SafetyLbl.Text = "@ローディング安全領域"
		Me.UL_INFTipStd_PsLbl.BackColor = System.Drawing.SystemColors.Control
		Me.UL_INFTipStd_PsLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.UL_INFTipStd_PsLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UL_INFTipStd_PsLbl.Location = New System.Drawing.Point(8, 82)
		Me.UL_INFTipStd_PsLbl.Name = "UL_INFTipStd_PsLbl"
		Me.UL_INFTipStd_PsLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFTipStd_PsLbl.Size = New System.Drawing.Size(121, 17)
		Me.UL_INFTipStd_PsLbl.TabIndex = 79
		Me.UL_INFTipStd_PsLbl.Text = "@先端基準位置"
		Me.UL_INFCenter_Std_PsLbl.BackColor = System.Drawing.SystemColors.Control
		Me.UL_INFCenter_Std_PsLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.UL_INFCenter_Std_PsLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UL_INFCenter_Std_PsLbl.Location = New System.Drawing.Point(8, 58)
		Me.UL_INFCenter_Std_PsLbl.Name = "UL_INFCenter_Std_PsLbl"
		Me.UL_INFCenter_Std_PsLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFCenter_Std_PsLbl.Size = New System.Drawing.Size(121, 17)
		Me.UL_INFCenter_Std_PsLbl.TabIndex = 78
		Me.UL_INFCenter_Std_PsLbl.Text = "@センター基準位置"
		Me.UL_INFEnd_Std_PsLbl.BackColor = System.Drawing.SystemColors.Control
		Me.UL_INFEnd_Std_PsLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.UL_INFEnd_Std_PsLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UL_INFEnd_Std_PsLbl.Location = New System.Drawing.Point(8, 34)
		Me.UL_INFEnd_Std_PsLbl.Name = "UL_INFEnd_Std_PsLbl"
		Me.UL_INFEnd_Std_PsLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFEnd_Std_PsLbl.Size = New System.Drawing.Size(121, 17)
		Me.UL_INFEnd_Std_PsLbl.TabIndex = 77
		Me.UL_INFEnd_Std_PsLbl.Text = "@後端基準位置"
		Me.UL_INFKindLbl.BackColor = System.Drawing.SystemColors.Control
		Me.UL_INFKindLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.UL_INFKindLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UL_INFKindLbl.Location = New System.Drawing.Point(8, 10)
		Me.UL_INFKindLbl.Name = "UL_INFKindLbl"
		Me.UL_INFKindLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UL_INFKindLbl.Size = New System.Drawing.Size(113, 17)
		Me.UL_INFKindLbl.TabIndex = 76
		Me.UL_INFKindLbl.Text = "@方法"
		Me.NonDataULLbl.BackColor = System.Drawing.SystemColors.Control
		Me.NonDataULLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.NonDataULLbl.Font = New System.Drawing.Font("MS PGothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.NonDataULLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NonDataULLbl.Location = New System.Drawing.Point(32, 80)
		Me.NonDataULLbl.Name = "NonDataULLbl"
		Me.NonDataULLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NonDataULLbl.Size = New System.Drawing.Size(333, 33)
		Me.NonDataULLbl.TabIndex = 47
		Me.NonDataULLbl.Text = "データがありません"
		Me.NonDataULLbl.Visible = False
		Me.MCN_CLFrm.BackColor = System.Drawing.SystemColors.Control
		Me.MCN_CLFrm.Controls.Add(Me.BaseMCNPic)
		Me.MCN_CLFrm.Controls.Add(Me.SLIDE_CLUMPFrm)
		Me.MCN_CLFrm.Controls.Add(Me.NonDataMCNLbl)
		Me.MCN_CLFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MCN_CLFrm.Location = New System.Drawing.Point(392, 48)
		Me.MCN_CLFrm.Name = "MCN_CLFrm"
		Me.MCN_CLFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_CLFrm.Size = New System.Drawing.Size(265, 297)
		Me.MCN_CLFrm.TabIndex = 41
		Me.MCN_CLFrm.TabStop = False
		Me.MCN_CLFrm.Text = "@クランプ情報"
		Me.BaseMCNPic.BackColor = System.Drawing.SystemColors.Control
		Me.BaseMCNPic.Controls.Add(Me.MCN_Spare_CL_DistTxt)
		Me.BaseMCNPic.Controls.Add(Me.MCN_CL_T_WidthTxt)
		Me.BaseMCNPic.Controls.Add(Me.MCN_CL_B_WidthTxt)
		Me.BaseMCNPic.Controls.Add(Me.MCN_CL_GenSldTxt)
		Me.BaseMCNPic.Controls.Add(Me.MCN_CL_GenFixTxt)
		Me.BaseMCNPic.Controls.Add(Me.MCN_Spare_CL_DistLbl)
		Me.BaseMCNPic.Controls.Add(Me.MCN_CL_T_WidthLbl)
		Me.BaseMCNPic.Controls.Add(Me.MCN_CL_B_WidthLbl)
		Me.BaseMCNPic.Controls.Add(Me.MCN_CL_GenSldLbl)
		Me.BaseMCNPic.Controls.Add(Me.MCN_CL_GenFixLbl)
		Me.BaseMCNPic.Controls.Add(Me.MCN_CL_WidthLbl)
		Me.BaseMCNPic.Controls.Add(Me.MCN_GenLbl)
		Me.BaseMCNPic.Cursor = System.Windows.Forms.Cursors.Default
		Me.BaseMCNPic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BaseMCNPic.Location = New System.Drawing.Point(8, 16)
		Me.BaseMCNPic.Name = "BaseMCNPic"
		Me.BaseMCNPic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BaseMCNPic.Size = New System.Drawing.Size(249, 113)
		Me.BaseMCNPic.TabIndex = 61
		Me.BaseMCNPic.TabStop = True
		Me.MCN_Spare_CL_DistTxt.AcceptsReturn = True
		Me.MCN_Spare_CL_DistTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MCN_Spare_CL_DistTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MCN_Spare_CL_DistTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MCN_Spare_CL_DistTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.MCN_Spare_CL_DistTxt.Location = New System.Drawing.Point(136, 88)
		Me.MCN_Spare_CL_DistTxt.MaxLength = 0
		Me.MCN_Spare_CL_DistTxt.Name = "MCN_Spare_CL_DistTxt"
		Me.MCN_Spare_CL_DistTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_Spare_CL_DistTxt.Size = New System.Drawing.Size(73, 20)
		Me.MCN_Spare_CL_DistTxt.TabIndex = 31
		Me.MCN_Spare_CL_DistTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.MCN_CL_T_WidthTxt.AcceptsReturn = True
		Me.MCN_CL_T_WidthTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MCN_CL_T_WidthTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MCN_CL_T_WidthTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MCN_CL_T_WidthTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.MCN_CL_T_WidthTxt.Location = New System.Drawing.Point(80, 16)
		Me.MCN_CL_T_WidthTxt.MaxLength = 0
		Me.MCN_CL_T_WidthTxt.Name = "MCN_CL_T_WidthTxt"
		Me.MCN_CL_T_WidthTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_CL_T_WidthTxt.Size = New System.Drawing.Size(73, 20)
		Me.MCN_CL_T_WidthTxt.TabIndex = 27
		Me.MCN_CL_T_WidthTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.MCN_CL_B_WidthTxt.AcceptsReturn = True
		Me.MCN_CL_B_WidthTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MCN_CL_B_WidthTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MCN_CL_B_WidthTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MCN_CL_B_WidthTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.MCN_CL_B_WidthTxt.Location = New System.Drawing.Point(168, 16)
		Me.MCN_CL_B_WidthTxt.MaxLength = 0
		Me.MCN_CL_B_WidthTxt.Name = "MCN_CL_B_WidthTxt"
		Me.MCN_CL_B_WidthTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_CL_B_WidthTxt.Size = New System.Drawing.Size(73, 20)
		Me.MCN_CL_B_WidthTxt.TabIndex = 28
		Me.MCN_CL_B_WidthTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.MCN_CL_GenSldTxt.AcceptsReturn = True
		Me.MCN_CL_GenSldTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MCN_CL_GenSldTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MCN_CL_GenSldTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MCN_CL_GenSldTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.MCN_CL_GenSldTxt.Location = New System.Drawing.Point(168, 56)
		Me.MCN_CL_GenSldTxt.MaxLength = 0
		Me.MCN_CL_GenSldTxt.Name = "MCN_CL_GenSldTxt"
		Me.MCN_CL_GenSldTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_CL_GenSldTxt.Size = New System.Drawing.Size(73, 20)
		Me.MCN_CL_GenSldTxt.TabIndex = 30
		Me.MCN_CL_GenSldTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.MCN_CL_GenFixTxt.AcceptsReturn = True
		Me.MCN_CL_GenFixTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MCN_CL_GenFixTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MCN_CL_GenFixTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MCN_CL_GenFixTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.MCN_CL_GenFixTxt.Location = New System.Drawing.Point(80, 56)
		Me.MCN_CL_GenFixTxt.MaxLength = 0
		Me.MCN_CL_GenFixTxt.Name = "MCN_CL_GenFixTxt"
		Me.MCN_CL_GenFixTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_CL_GenFixTxt.Size = New System.Drawing.Size(73, 20)
		Me.MCN_CL_GenFixTxt.TabIndex = 29
		Me.MCN_CL_GenFixTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.MCN_Spare_CL_DistLbl.BackColor = System.Drawing.SystemColors.Control
		Me.MCN_Spare_CL_DistLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.MCN_Spare_CL_DistLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MCN_Spare_CL_DistLbl.Location = New System.Drawing.Point(0, 92)
		Me.MCN_Spare_CL_DistLbl.Name = "MCN_Spare_CL_DistLbl"
		Me.MCN_Spare_CL_DistLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_Spare_CL_DistLbl.Size = New System.Drawing.Size(137, 17)
		Me.MCN_Spare_CL_DistLbl.TabIndex = 68
		Me.MCN_Spare_CL_DistLbl.Text = "@補助クランプ距離"
		Me.MCN_CL_T_WidthLbl.BackColor = System.Drawing.SystemColors.Control
		Me.MCN_CL_T_WidthLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.MCN_CL_T_WidthLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MCN_CL_T_WidthLbl.Location = New System.Drawing.Point(80, 0)
		Me.MCN_CL_T_WidthLbl.Name = "MCN_CL_T_WidthLbl"
		Me.MCN_CL_T_WidthLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_CL_T_WidthLbl.Size = New System.Drawing.Size(73, 17)
		Me.MCN_CL_T_WidthLbl.TabIndex = 67
		Me.MCN_CL_T_WidthLbl.Text = "@上爪"
		Me.MCN_CL_T_WidthLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.MCN_CL_B_WidthLbl.BackColor = System.Drawing.SystemColors.Control
		Me.MCN_CL_B_WidthLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.MCN_CL_B_WidthLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MCN_CL_B_WidthLbl.Location = New System.Drawing.Point(168, 0)
		Me.MCN_CL_B_WidthLbl.Name = "MCN_CL_B_WidthLbl"
		Me.MCN_CL_B_WidthLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_CL_B_WidthLbl.Size = New System.Drawing.Size(73, 17)
		Me.MCN_CL_B_WidthLbl.TabIndex = 66
		Me.MCN_CL_B_WidthLbl.Text = "@下爪"
		Me.MCN_CL_B_WidthLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.MCN_CL_GenSldLbl.BackColor = System.Drawing.SystemColors.Control
		Me.MCN_CL_GenSldLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.MCN_CL_GenSldLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MCN_CL_GenSldLbl.Location = New System.Drawing.Point(168, 40)
		Me.MCN_CL_GenSldLbl.Name = "MCN_CL_GenSldLbl"
		Me.MCN_CL_GenSldLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_CL_GenSldLbl.Size = New System.Drawing.Size(73, 17)
		Me.MCN_CL_GenSldLbl.TabIndex = 65
		Me.MCN_CL_GenSldLbl.Text = "@スライド"
		Me.MCN_CL_GenSldLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.MCN_CL_GenFixLbl.BackColor = System.Drawing.SystemColors.Control
		Me.MCN_CL_GenFixLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.MCN_CL_GenFixLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MCN_CL_GenFixLbl.Location = New System.Drawing.Point(80, 40)
		Me.MCN_CL_GenFixLbl.Name = "MCN_CL_GenFixLbl"
		Me.MCN_CL_GenFixLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_CL_GenFixLbl.Size = New System.Drawing.Size(73, 17)
		Me.MCN_CL_GenFixLbl.TabIndex = 64
		Me.MCN_CL_GenFixLbl.Text = "@固定"
		Me.MCN_CL_GenFixLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.MCN_CL_WidthLbl.BackColor = System.Drawing.SystemColors.Control
		Me.MCN_CL_WidthLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.MCN_CL_WidthLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MCN_CL_WidthLbl.Location = New System.Drawing.Point(0, 20)
		Me.MCN_CL_WidthLbl.Name = "MCN_CL_WidthLbl"
		Me.MCN_CL_WidthLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_CL_WidthLbl.Size = New System.Drawing.Size(81, 17)
		Me.MCN_CL_WidthLbl.TabIndex = 63
		Me.MCN_CL_WidthLbl.Text = "@つかみ幅"
		Me.MCN_GenLbl.BackColor = System.Drawing.SystemColors.Control
		Me.MCN_GenLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.MCN_GenLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MCN_GenLbl.Location = New System.Drawing.Point(0, 60)
		Me.MCN_GenLbl.Name = "MCN_GenLbl"
		Me.MCN_GenLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_GenLbl.Size = New System.Drawing.Size(81, 17)
		Me.MCN_GenLbl.TabIndex = 62
		Me.MCN_GenLbl.Text = "@つかみ代"
		Me.SLIDE_CLUMPFrm.BackColor = System.Drawing.SystemColors.Control
		Me.SLIDE_CLUMPFrm.Controls.Add(Me.BaseSLIDEPic)
		Me.SLIDE_CLUMPFrm.Controls.Add(Me.NonDataSLIDELbl)
		Me.SLIDE_CLUMPFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SLIDE_CLUMPFrm.Location = New System.Drawing.Point(8, 136)
		Me.SLIDE_CLUMPFrm.Name = "SLIDE_CLUMPFrm"
		Me.SLIDE_CLUMPFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SLIDE_CLUMPFrm.Size = New System.Drawing.Size(249, 145)
		Me.SLIDE_CLUMPFrm.TabIndex = 42
		Me.SLIDE_CLUMPFrm.TabStop = False
		Me.SLIDE_CLUMPFrm.Text = "@スライドクランプ情報"
		Me.BaseSLIDEPic.BackColor = System.Drawing.SystemColors.Control
		Me.BaseSLIDEPic.Controls.Add(Me.SLID_CLUMPStrock_headTxt)
		Me.BaseSLIDEPic.Controls.Add(Me._SLIDE_CLUMPSpaceTxt_1)
		Me.BaseSLIDEPic.Controls.Add(Me._SLIDE_CLUMPSpaceTxt_2)
		Me.BaseSLIDEPic.Controls.Add(Me._SLIDE_CLUMPSpaceTxt_3)
		Me.BaseSLIDEPic.Controls.Add(Me.SLID_CLUMPStrock_headLbl)
		Me.BaseSLIDEPic.Controls.Add(Me._SLIDE_CLUMPSpaceLbl_1)
		Me.BaseSLIDEPic.Controls.Add(Me._SLIDE_CLUMPSpaceLbl_2)
		Me.BaseSLIDEPic.Controls.Add(Me._SLIDE_CLUMPSpaceLbl_3)
		Me.BaseSLIDEPic.Cursor = System.Windows.Forms.Cursors.Default
		Me.BaseSLIDEPic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BaseSLIDEPic.Location = New System.Drawing.Point(8, 16)
		Me.BaseSLIDEPic.Name = "BaseSLIDEPic"
		Me.BaseSLIDEPic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BaseSLIDEPic.Size = New System.Drawing.Size(233, 121)
		Me.BaseSLIDEPic.TabIndex = 70
		Me.BaseSLIDEPic.TabStop = True
		Me.SLID_CLUMPStrock_headTxt.AcceptsReturn = True
		Me.SLID_CLUMPStrock_headTxt.BackColor = System.Drawing.SystemColors.Window
		Me.SLID_CLUMPStrock_headTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SLID_CLUMPStrock_headTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SLID_CLUMPStrock_headTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SLID_CLUMPStrock_headTxt.Location = New System.Drawing.Point(96, 8)
		Me.SLID_CLUMPStrock_headTxt.MaxLength = 0
		Me.SLID_CLUMPStrock_headTxt.Name = "SLID_CLUMPStrock_headTxt"
		Me.SLID_CLUMPStrock_headTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SLID_CLUMPStrock_headTxt.Size = New System.Drawing.Size(73, 20)
		Me.SLID_CLUMPStrock_headTxt.TabIndex = 32
		Me.SLID_CLUMPStrock_headTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._SLIDE_CLUMPSpaceTxt_1.AcceptsReturn = True
		Me._SLIDE_CLUMPSpaceTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._SLIDE_CLUMPSpaceTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._SLIDE_CLUMPSpaceTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._SLIDE_CLUMPSpaceTxt_1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SLIDE_CLUMPSpaceTxt.SetIndex(Me._SLIDE_CLUMPSpaceTxt_1, CType(1, Short))
		Me._SLIDE_CLUMPSpaceTxt_1.Location = New System.Drawing.Point(96, 36)
		Me._SLIDE_CLUMPSpaceTxt_1.MaxLength = 0
		Me._SLIDE_CLUMPSpaceTxt_1.Name = "_SLIDE_CLUMPSpaceTxt_1"
		Me._SLIDE_CLUMPSpaceTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._SLIDE_CLUMPSpaceTxt_1.Size = New System.Drawing.Size(73, 20)
		Me._SLIDE_CLUMPSpaceTxt_1.TabIndex = 33
		Me._SLIDE_CLUMPSpaceTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._SLIDE_CLUMPSpaceTxt_2.AcceptsReturn = True
		Me._SLIDE_CLUMPSpaceTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._SLIDE_CLUMPSpaceTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._SLIDE_CLUMPSpaceTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._SLIDE_CLUMPSpaceTxt_2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SLIDE_CLUMPSpaceTxt.SetIndex(Me._SLIDE_CLUMPSpaceTxt_2, CType(2, Short))
		Me._SLIDE_CLUMPSpaceTxt_2.Location = New System.Drawing.Point(96, 60)
		Me._SLIDE_CLUMPSpaceTxt_2.MaxLength = 0
		Me._SLIDE_CLUMPSpaceTxt_2.Name = "_SLIDE_CLUMPSpaceTxt_2"
		Me._SLIDE_CLUMPSpaceTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._SLIDE_CLUMPSpaceTxt_2.Size = New System.Drawing.Size(73, 20)
		Me._SLIDE_CLUMPSpaceTxt_2.TabIndex = 34
		Me._SLIDE_CLUMPSpaceTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._SLIDE_CLUMPSpaceTxt_3.AcceptsReturn = True
		Me._SLIDE_CLUMPSpaceTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._SLIDE_CLUMPSpaceTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._SLIDE_CLUMPSpaceTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._SLIDE_CLUMPSpaceTxt_3.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.SLIDE_CLUMPSpaceTxt.SetIndex(Me._SLIDE_CLUMPSpaceTxt_3, CType(3, Short))
		Me._SLIDE_CLUMPSpaceTxt_3.Location = New System.Drawing.Point(96, 84)
		Me._SLIDE_CLUMPSpaceTxt_3.MaxLength = 0
		Me._SLIDE_CLUMPSpaceTxt_3.Name = "_SLIDE_CLUMPSpaceTxt_3"
		Me._SLIDE_CLUMPSpaceTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._SLIDE_CLUMPSpaceTxt_3.Size = New System.Drawing.Size(73, 20)
		Me._SLIDE_CLUMPSpaceTxt_3.TabIndex = 35
		Me._SLIDE_CLUMPSpaceTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.SLID_CLUMPStrock_headLbl.BackColor = System.Drawing.SystemColors.Control
		Me.SLID_CLUMPStrock_headLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.SLID_CLUMPStrock_headLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SLID_CLUMPStrock_headLbl.Location = New System.Drawing.Point(8, 12)
		Me.SLID_CLUMPStrock_headLbl.Name = "SLID_CLUMPStrock_headLbl"
		Me.SLID_CLUMPStrock_headLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SLID_CLUMPStrock_headLbl.Size = New System.Drawing.Size(97, 17)
		Me.SLID_CLUMPStrock_headLbl.TabIndex = 74
		Me.SLID_CLUMPStrock_headLbl.Text = "@ストローク長"
		Me._SLIDE_CLUMPSpaceLbl_1.BackColor = System.Drawing.SystemColors.Control
		Me._SLIDE_CLUMPSpaceLbl_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._SLIDE_CLUMPSpaceLbl_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SLIDE_CLUMPSpaceLbl.SetIndex(Me._SLIDE_CLUMPSpaceLbl_1, CType(1, Short))
		Me._SLIDE_CLUMPSpaceLbl_1.Location = New System.Drawing.Point(8, 38)
		Me._SLIDE_CLUMPSpaceLbl_1.Name = "_SLIDE_CLUMPSpaceLbl_1"
		Me._SLIDE_CLUMPSpaceLbl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._SLIDE_CLUMPSpaceLbl_1.Size = New System.Drawing.Size(97, 17)
		Me._SLIDE_CLUMPSpaceLbl_1.TabIndex = 73
		Me._SLIDE_CLUMPSpaceLbl_1.Text = "@間隔（１）"
		Me._SLIDE_CLUMPSpaceLbl_2.BackColor = System.Drawing.SystemColors.Control
		Me._SLIDE_CLUMPSpaceLbl_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._SLIDE_CLUMPSpaceLbl_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SLIDE_CLUMPSpaceLbl.SetIndex(Me._SLIDE_CLUMPSpaceLbl_2, CType(2, Short))
		Me._SLIDE_CLUMPSpaceLbl_2.Location = New System.Drawing.Point(8, 62)
		Me._SLIDE_CLUMPSpaceLbl_2.Name = "_SLIDE_CLUMPSpaceLbl_2"
		Me._SLIDE_CLUMPSpaceLbl_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._SLIDE_CLUMPSpaceLbl_2.Size = New System.Drawing.Size(97, 17)
		Me._SLIDE_CLUMPSpaceLbl_2.TabIndex = 72
		Me._SLIDE_CLUMPSpaceLbl_2.Text = "@間隔（２）"
		Me._SLIDE_CLUMPSpaceLbl_3.BackColor = System.Drawing.SystemColors.Control
		Me._SLIDE_CLUMPSpaceLbl_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._SLIDE_CLUMPSpaceLbl_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SLIDE_CLUMPSpaceLbl.SetIndex(Me._SLIDE_CLUMPSpaceLbl_3, CType(3, Short))
		Me._SLIDE_CLUMPSpaceLbl_3.Location = New System.Drawing.Point(8, 86)
		Me._SLIDE_CLUMPSpaceLbl_3.Name = "_SLIDE_CLUMPSpaceLbl_3"
		Me._SLIDE_CLUMPSpaceLbl_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._SLIDE_CLUMPSpaceLbl_3.Size = New System.Drawing.Size(97, 17)
		Me._SLIDE_CLUMPSpaceLbl_3.TabIndex = 71
		Me._SLIDE_CLUMPSpaceLbl_3.Text = "@間隔（３）"
		Me.NonDataSLIDELbl.BackColor = System.Drawing.SystemColors.Control
		Me.NonDataSLIDELbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.NonDataSLIDELbl.Font = New System.Drawing.Font("MS PGothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.NonDataSLIDELbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NonDataSLIDELbl.Location = New System.Drawing.Point(8, 48)
		Me.NonDataSLIDELbl.Name = "NonDataSLIDELbl"
		Me.NonDataSLIDELbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NonDataSLIDELbl.Size = New System.Drawing.Size(237, 33)
		Me.NonDataSLIDELbl.TabIndex = 49
		Me.NonDataSLIDELbl.Text = "データがありません"
		Me.NonDataSLIDELbl.Visible = False
		Me.NonDataMCNLbl.BackColor = System.Drawing.SystemColors.Control
		Me.NonDataMCNLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.NonDataMCNLbl.Font = New System.Drawing.Font("MS PGothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.NonDataMCNLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NonDataMCNLbl.Location = New System.Drawing.Point(8, 64)
		Me.NonDataMCNLbl.Name = "NonDataMCNLbl"
		Me.NonDataMCNLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NonDataMCNLbl.Size = New System.Drawing.Size(253, 33)
		Me.NonDataMCNLbl.TabIndex = 69
		Me.NonDataMCNLbl.Text = "データがありません"
		Me.NonDataMCNLbl.Visible = False
		Me.MCN_Position_YTxt.AcceptsReturn = True
		Me.MCN_Position_YTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MCN_Position_YTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MCN_Position_YTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MCN_Position_YTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.MCN_Position_YTxt.Location = New System.Drawing.Point(512, 392)
		Me.MCN_Position_YTxt.MaxLength = 0
		Me.MCN_Position_YTxt.Name = "MCN_Position_YTxt"
		Me.MCN_Position_YTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_Position_YTxt.Size = New System.Drawing.Size(73, 20)
		Me.MCN_Position_YTxt.TabIndex = 38
		Me.MCN_Position_YTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.MCN_Atc_FlagFrm.BackColor = System.Drawing.SystemColors.Control
		Me.MCN_Atc_FlagFrm.Controls.Add(Me._MCN_Atc_Flag_1)
		Me.MCN_Atc_FlagFrm.Controls.Add(Me._MCN_Atc_Flag_0)
		Me.MCN_Atc_FlagFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MCN_Atc_FlagFrm.Location = New System.Drawing.Point(512, 352)
		Me.MCN_Atc_FlagFrm.Name = "MCN_Atc_FlagFrm"
		Me.MCN_Atc_FlagFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_Atc_FlagFrm.Size = New System.Drawing.Size(145, 36)
		Me.MCN_Atc_FlagFrm.TabIndex = 40
		Me.MCN_Atc_FlagFrm.TabStop = False
		Me._MCN_Atc_Flag_1.BackColor = System.Drawing.SystemColors.Control
		Me._MCN_Atc_Flag_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._MCN_Atc_Flag_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MCN_Atc_Flag.SetIndex(Me._MCN_Atc_Flag_1, CType(1, Short))
		Me._MCN_Atc_Flag_1.Location = New System.Drawing.Point(8, 12)
		Me._MCN_Atc_Flag_1.Name = "_MCN_Atc_Flag_1"
		Me._MCN_Atc_Flag_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MCN_Atc_Flag_1.Size = New System.Drawing.Size(49, 17)
		Me._MCN_Atc_Flag_1.TabIndex = 36
		Me._MCN_Atc_Flag_1.TabStop = True
		Me._MCN_Atc_Flag_1.Text = "@有"
		Me._MCN_Atc_Flag_1.UseVisualStyleBackColor = False
		Me._MCN_Atc_Flag_0.BackColor = System.Drawing.SystemColors.Control
		Me._MCN_Atc_Flag_0.Checked = True
		Me._MCN_Atc_Flag_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._MCN_Atc_Flag_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MCN_Atc_Flag.SetIndex(Me._MCN_Atc_Flag_0, CType(0, Short))
		Me._MCN_Atc_Flag_0.Location = New System.Drawing.Point(80, 12)
		Me._MCN_Atc_Flag_0.Name = "_MCN_Atc_Flag_0"
		Me._MCN_Atc_Flag_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MCN_Atc_Flag_0.Size = New System.Drawing.Size(59, 17)
		Me._MCN_Atc_Flag_0.TabIndex = 37
		Me._MCN_Atc_Flag_0.TabStop = True
		Me._MCN_Atc_Flag_0.Text = "@無"
		Me._MCN_Atc_Flag_0.UseVisualStyleBackColor = False
		Me.MCN_Position_YLbl.BackColor = System.Drawing.SystemColors.Control
		Me.MCN_Position_YLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.MCN_Position_YLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MCN_Position_YLbl.Location = New System.Drawing.Point(392, 396)
		Me.MCN_Position_YLbl.Name = "MCN_Position_YLbl"
		Me.MCN_Position_YLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_Position_YLbl.Size = New System.Drawing.Size(129, 17)
		Me.MCN_Position_YLbl.TabIndex = 46
		Me.MCN_Position_YLbl.Text = "@ﾜｰｸﾎｰﾙﾄﾞ可位置Y"
		Me.MCN_Atc_FlagLbl.BackColor = System.Drawing.SystemColors.Control
		Me.MCN_Atc_FlagLbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.MCN_Atc_FlagLbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MCN_Atc_FlagLbl.Location = New System.Drawing.Point(392, 368)
		Me.MCN_Atc_FlagLbl.Name = "MCN_Atc_FlagLbl"
		Me.MCN_Atc_FlagLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCN_Atc_FlagLbl.Size = New System.Drawing.Size(105, 17)
		Me.MCN_Atc_FlagLbl.TabIndex = 45
		Me.MCN_Atc_FlagLbl.Text = "@ATC有無フラグ"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(675, 485)
		Me.ControlBox = False
		Me.Controls.Add(Me.LibraBasePic)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(228, 91)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "LibraForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		Me.LibraBasePic.ResumeLayout(False)
		Me.LibraBasePic.PerformLayout()
		Me.SHAFTFrm.ResumeLayout(False)
		Me.BaseSHAFTPic.ResumeLayout(False)
		Me.BaseSHAFTPic.PerformLayout()
		Me.UL_INFFrm.ResumeLayout(False)
		Me.BaseULPic.ResumeLayout(False)
		Me.BaseULPic.PerformLayout()
		Me.MCN_CLFrm.ResumeLayout(False)
		Me.BaseMCNPic.ResumeLayout(False)
		Me.BaseMCNPic.PerformLayout()
		Me.SLIDE_CLUMPFrm.ResumeLayout(False)
		Me.BaseSLIDEPic.ResumeLayout(False)
		Me.BaseSLIDEPic.PerformLayout()
		Me.MCN_Atc_FlagFrm.ResumeLayout(False)
		CType(Me.MCN_Atc_Flag, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SLIDE_CLUMPSpaceLbl, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SLIDE_CLUMPSpaceTxt, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
