Partial Class SetuChildrenForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me._EGEGpsxTxt_0 = New System.Windows.Forms.TextBox
        Me._EGETimxTxt_0 = New System.Windows.Forms.TextBox
        Me._EGEDutxTxt_0 = New System.Windows.Forms.TextBox
        Me._EGEFrqxTxt_0 = New System.Windows.Forms.TextBox
        Me._EGEOutxTxt_0 = New System.Windows.Forms.TextBox
        Me._EGEAnlxTxt_0 = New System.Windows.Forms.TextBox
        Me._EnokLbl_4 = New System.Windows.Forms.Label
        Me._EnokLbl_3 = New System.Windows.Forms.Label
        Me._EnokLbl_2 = New System.Windows.Forms.Label
        Me._EnokLbl_1 = New System.Windows.Forms.Label
        Me._Label1_148 = New System.Windows.Forms.Label
        Me._Label1_147 = New System.Windows.Forms.Label
        Me._Label1_146 = New System.Windows.Forms.Label
        Me._Label1_145 = New System.Windows.Forms.Label
        Me._Label1_144 = New System.Windows.Forms.Label
        Me._Line10_1 = New System.Windows.Forms.Label
        Me._Label1_143 = New System.Windows.Forms.Label
        Me._Line9_0 = New System.Windows.Forms.Label
        Me._Label1_142 = New System.Windows.Forms.Label
        Me._Label1_141 = New System.Windows.Forms.Label
        Me._Label1_140 = New System.Windows.Forms.Label
        Me._Label1_139 = New System.Windows.Forms.Label
        Me._Label1_138 = New System.Windows.Forms.Label
        Me._Label1_137 = New System.Windows.Forms.Label
        Me._Label1_136 = New System.Windows.Forms.Label
        Me._EnokLbl_0 = New System.Windows.Forms.Label
        Me._Label1_135 = New System.Windows.Forms.Label
        Me.SelectThnxLbl = New System.Windows.Forms.Label
        Me._Label2_2 = New System.Windows.Forms.Label
        Me.SelectMtlxLbl = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me.SelectLascrmkLbl = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me.NonDataLbl = New System.Windows.Forms.Label
        Me.CUTapproachxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.CUTwnozinfxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.CpiasDetailBtn = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Cproc4DetailBtn = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.DECFromValue1Lbl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.DECFromValue2Lbl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.DECFromValue3Lbl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.DECFromValue4Lbl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.DECchekx0Opt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.DECchekx1Opt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.DECmax1xTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.DECmax2xTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.DECmax3xTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.DECmax4xTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.DECtype1xCmb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.DECtype2xCmb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.DECtype3xCmb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.DECtype4xCmb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.DECtype5xCmb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.EGEAnlxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.EGEDutxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.EGEFrqxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.EGEGkdxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.EGEGpsxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.EGEOutxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.EGERdsxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.EGERdtxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.EGERfqxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.EGERspxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.EGETimxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.EnokLbl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Frame1 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.K1BmaxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K1DutxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K1FrqxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K1GkdxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K1GstxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K1OutxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K1PtmxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K1PtpxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K1SpdxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K2BmaxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K2DutxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K2FrqxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K2GflxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K2GkdxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K2OutxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K2PtmxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K2SpdxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K3BmaxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K3DutxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K3FcsxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K3FrqxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K3GkdxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K3GpsxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K3GstxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K3OutxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K3PnoxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K3PtmxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K3PtpxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K3SpdxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4ApsxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4BmaxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4DutxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4EgsxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4FcsxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4FrqxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4GkdxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4GpsxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4GstxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4OstxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4OutxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4PtpxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4SpdxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4PpicTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.K4PhedTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.PASDutixTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASDutpxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASFcusxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASFrqixTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASFrqpxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASGsgsxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASGskdxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASGspsxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASOfstxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASOutxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASPatmxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASPltpxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASPPicxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASStnmxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PASSttmxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PnokLbl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.TypkLbl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.BasePicCEDGE_2 = New System.Windows.Forms.Panel
        Me._EGERdtxTxt_9 = New System.Windows.Forms.TextBox
        Me._EGERfqxTxt_9 = New System.Windows.Forms.TextBox
        Me._EGERspxTxt_9 = New System.Windows.Forms.TextBox
        Me._EGERdsxTxt_9 = New System.Windows.Forms.TextBox
        Me._EGEGkdxTxt_9 = New System.Windows.Forms.TextBox
        Me._EGEGpsxTxt_9 = New System.Windows.Forms.TextBox
        Me._EGETimxTxt_9 = New System.Windows.Forms.TextBox
        Me._EGEDutxTxt_9 = New System.Windows.Forms.TextBox
        Me._EGEFrqxTxt_9 = New System.Windows.Forms.TextBox
        Me._EGEOutxTxt_9 = New System.Windows.Forms.TextBox
        Me._EGEAnlxTxt_9 = New System.Windows.Forms.TextBox
        Me._EGERdtxTxt_8 = New System.Windows.Forms.TextBox
        Me._EGERfqxTxt_8 = New System.Windows.Forms.TextBox
        Me._EGERspxTxt_8 = New System.Windows.Forms.TextBox
        Me._EGERdsxTxt_8 = New System.Windows.Forms.TextBox
        Me._EGEGkdxTxt_8 = New System.Windows.Forms.TextBox
        Me._EGEGpsxTxt_8 = New System.Windows.Forms.TextBox
        Me._EGETimxTxt_8 = New System.Windows.Forms.TextBox
        Me._EGEDutxTxt_8 = New System.Windows.Forms.TextBox
        Me._EGEFrqxTxt_8 = New System.Windows.Forms.TextBox
        Me._EGEOutxTxt_8 = New System.Windows.Forms.TextBox
        Me._EGEAnlxTxt_8 = New System.Windows.Forms.TextBox
        Me._EGERdtxTxt_7 = New System.Windows.Forms.TextBox
        Me._EGERfqxTxt_7 = New System.Windows.Forms.TextBox
        Me._EGERspxTxt_7 = New System.Windows.Forms.TextBox
        Me._EGERdsxTxt_7 = New System.Windows.Forms.TextBox
        Me._EGEGkdxTxt_7 = New System.Windows.Forms.TextBox
        Me._EGEGpsxTxt_7 = New System.Windows.Forms.TextBox
        Me._EGETimxTxt_7 = New System.Windows.Forms.TextBox
        Me._EGEDutxTxt_7 = New System.Windows.Forms.TextBox
        Me._EGEFrqxTxt_7 = New System.Windows.Forms.TextBox
        Me._EGEOutxTxt_7 = New System.Windows.Forms.TextBox
        Me._EGEAnlxTxt_7 = New System.Windows.Forms.TextBox
        Me._EGERdtxTxt_6 = New System.Windows.Forms.TextBox
        Me._EGERfqxTxt_6 = New System.Windows.Forms.TextBox
        Me._EGERspxTxt_6 = New System.Windows.Forms.TextBox
        Me._EGERdsxTxt_6 = New System.Windows.Forms.TextBox
        Me._EGEGkdxTxt_6 = New System.Windows.Forms.TextBox
        Me._EGEGpsxTxt_6 = New System.Windows.Forms.TextBox
        Me._EGETimxTxt_6 = New System.Windows.Forms.TextBox
        Me._EGEDutxTxt_6 = New System.Windows.Forms.TextBox
        Me._EGEFrqxTxt_6 = New System.Windows.Forms.TextBox
        Me._EGEOutxTxt_6 = New System.Windows.Forms.TextBox
        Me._EGEAnlxTxt_6 = New System.Windows.Forms.TextBox
        Me._EGERdtxTxt_5 = New System.Windows.Forms.TextBox
        Me._EGERfqxTxt_5 = New System.Windows.Forms.TextBox
        Me._EGERspxTxt_5 = New System.Windows.Forms.TextBox
        Me._EGERdsxTxt_5 = New System.Windows.Forms.TextBox
        Me._EGEGkdxTxt_5 = New System.Windows.Forms.TextBox
        Me._EGEGpsxTxt_5 = New System.Windows.Forms.TextBox
        Me._EGETimxTxt_5 = New System.Windows.Forms.TextBox
        Me._EGEDutxTxt_5 = New System.Windows.Forms.TextBox
        Me._EGEFrqxTxt_5 = New System.Windows.Forms.TextBox
        Me._EGEOutxTxt_5 = New System.Windows.Forms.TextBox
        Me._EGEAnlxTxt_5 = New System.Windows.Forms.TextBox
        Me._EnokLbl_9 = New System.Windows.Forms.Label
        Me._EnokLbl_8 = New System.Windows.Forms.Label
        Me._EnokLbl_7 = New System.Windows.Forms.Label
        Me._EnokLbl_6 = New System.Windows.Forms.Label
        Me._EnokLbl_5 = New System.Windows.Forms.Label
        Me.SSTab1.SuspendLayout()
        Me._SSTab1_TabPage0.SuspendLayout()
        Me.BasePicCDECS.SuspendLayout()
        Me._Frame1_1.SuspendLayout()
        Me._Frame1_0.SuspendLayout()
        Me._Frame1_3.SuspendLayout()
        Me._Frame1_4.SuspendLayout()
        Me._Frame1_5.SuspendLayout()
        Me._Frame1_2.SuspendLayout()
        Me._Frame1_6.SuspendLayout()
        Me._Frame1_9.SuspendLayout()
        Me._Frame1_7.SuspendLayout()
        Me._Frame1_10.SuspendLayout()
        Me._Frame1_8.SuspendLayout()
        Me._Frame1_11.SuspendLayout()
        Me._SSTab1_TabPage1.SuspendLayout()
        Me.BasePicCPROC4.SuspendLayout()
        Me.BasePicCPROC3.SuspendLayout()
        Me.BasePicCPROC2.SuspendLayout()
        Me.BasePicCPROC1.SuspendLayout()
        Me._SSTab1_TabPage2.SuspendLayout()
        Me.BasePicCPIAS_2.SuspendLayout()
        Me.BasePicCPIAS.SuspendLayout()
        Me._SSTab1_TabPage3.SuspendLayout()
        Me.BasePicCEDGE.SuspendLayout()
        CType(Me.CUTapproachxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CUTwnozinfxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CpiasDetailBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cproc4DetailBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECFromValue1Lbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECFromValue2Lbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECFromValue3Lbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECFromValue4Lbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECchekx0Opt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECchekx1Opt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECmax1xTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECmax2xTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECmax3xTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECmax4xTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECtype1xCmb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECtype2xCmb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECtype3xCmb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECtype4xCmb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECtype5xCmb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EGEAnlxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EGEDutxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EGEFrqxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EGEGkdxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EGEGpsxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EGEOutxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EGERdsxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EGERdtxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EGERfqxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EGERspxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EGETimxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnokLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1BmaxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1DutxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1FrqxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1GkdxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1GstxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1OutxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1PtmxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1PtpxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1SpdxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2BmaxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2DutxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2FrqxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2GflxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2GkdxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2OutxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2PtmxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2SpdxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3BmaxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3DutxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3FcsxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3FrqxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3GkdxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3GpsxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3GstxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3OutxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3PnoxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3PtmxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3PtpxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3SpdxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4ApsxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4BmaxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4DutxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4EgsxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4FcsxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4FrqxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4GkdxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4GpsxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4GstxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4OstxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4OutxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4PtpxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4SpdxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4PpicTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4PhedTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASDutixTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASDutpxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASFcusxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASFrqixTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASFrqpxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASGsgsxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASGskdxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASGspsxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASOfstxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASOutxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASPatmxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASPltpxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASPPicxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASStnmxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PASSttmxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnokLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypkLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BasePicCEDGE_2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage3)
        Me.SSTab1.Font = New System.Drawing.Font("MS PGothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTab1.Location = New System.Drawing.Point(0, 28)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 1
        Me.SSTab1.Size = New System.Drawing.Size(716, 511)
        Me.SSTab1.TabIndex = 329
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.Controls.Add(Me.BasePicCDECS)
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(708, 485)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "Tab 0"
        Me._SSTab1_TabPage0.UseVisualStyleBackColor = True
        '
        'BasePicCDECS
        '
        Me.BasePicCDECS.BackColor = System.Drawing.SystemColors.Control
        Me.BasePicCDECS.Controls.Add(Me._Frame1_1)
        Me.BasePicCDECS.Controls.Add(Me.CUTpiasnoxTxt)
        Me.BasePicCDECS.Controls.Add(Me._Frame1_0)
        Me.BasePicCDECS.Controls.Add(Me.CUTmtinfxCmb)
        Me.BasePicCDECS.Controls.Add(Me._Frame1_3)
        Me.BasePicCDECS.Controls.Add(Me._Frame1_4)
        Me.BasePicCDECS.Controls.Add(Me._Frame1_5)
        Me.BasePicCDECS.Controls.Add(Me._Frame1_6)
        Me.BasePicCDECS.Controls.Add(Me._Frame1_7)
        Me.BasePicCDECS.Controls.Add(Me._Frame1_8)
        Me.BasePicCDECS.Controls.Add(Me._Label1_76)
        Me.BasePicCDECS.Controls.Add(Me._Label1_74)
        Me.BasePicCDECS.Cursor = System.Windows.Forms.Cursors.Default
        Me.BasePicCDECS.Font = New System.Drawing.Font("MS PGothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BasePicCDECS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BasePicCDECS.Location = New System.Drawing.Point(0, 1)
        Me.BasePicCDECS.Name = "BasePicCDECS"
        Me.BasePicCDECS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BasePicCDECS.Size = New System.Drawing.Size(718, 481)
        Me.BasePicCDECS.TabIndex = 330
        Me.BasePicCDECS.TabStop = True
        '
        '_Frame1_1
        '
        Me._Frame1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Frame1_1.Controls.Add(Me._CUTapproachxOpt_1)
        Me._Frame1_1.Controls.Add(Me._CUTapproachxOpt_0)
        Me._Frame1_1.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Frame1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.SetIndex(Me._Frame1_1, CType(1, Short))
        Me._Frame1_1.Location = New System.Drawing.Point(362, 420)
        Me._Frame1_1.Name = "_Frame1_1"
        Me._Frame1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_1.Size = New System.Drawing.Size(195, 45)
        Me._Frame1_1.TabIndex = 416
        Me._Frame1_1.TabStop = False
        Me._Frame1_1.Text = "アプロ??減速"
        '
        '_CUTapproachxOpt_1
        '
        Me._CUTapproachxOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._CUTapproachxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CUTapproachxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CUTapproachxOpt.SetIndex(Me._CUTapproachxOpt_1, CType(1, Short))
        Me._CUTapproachxOpt_1.Location = New System.Drawing.Point(26, 20)
        Me._CUTapproachxOpt_1.Name = "_CUTapproachxOpt_1"
        Me._CUTapproachxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CUTapproachxOpt_1.Size = New System.Drawing.Size(49, 20)
        Me._CUTapproachxOpt_1.TabIndex = 64
        Me._CUTapproachxOpt_1.TabStop = True
        Me._CUTapproachxOpt_1.Text = "ＯＮ"
        Me._CUTapproachxOpt_1.UseVisualStyleBackColor = False
        '
        '_CUTapproachxOpt_0
        '
        Me._CUTapproachxOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._CUTapproachxOpt_0.Checked = True
        Me._CUTapproachxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CUTapproachxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CUTapproachxOpt.SetIndex(Me._CUTapproachxOpt_0, CType(0, Short))
        Me._CUTapproachxOpt_0.Location = New System.Drawing.Point(108, 20)
        Me._CUTapproachxOpt_0.Name = "_CUTapproachxOpt_0"
        Me._CUTapproachxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CUTapproachxOpt_0.Size = New System.Drawing.Size(61, 19)
        Me._CUTapproachxOpt_0.TabIndex = 65
        Me._CUTapproachxOpt_0.TabStop = True
        Me._CUTapproachxOpt_0.Text = "ＯＦＦ"
        Me._CUTapproachxOpt_0.UseVisualStyleBackColor = False
        '
        'CUTpiasnoxTxt
        '
        Me.CUTpiasnoxTxt.AcceptsReturn = True
        Me.CUTpiasnoxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.CUTpiasnoxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CUTpiasnoxTxt.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CUTpiasnoxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CUTpiasnoxTxt.Location = New System.Drawing.Point(330, 441)
        Me.CUTpiasnoxTxt.MaxLength = 0
        Me.CUTpiasnoxTxt.Name = "CUTpiasnoxTxt"
        Me.CUTpiasnoxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CUTpiasnoxTxt.Size = New System.Drawing.Size(28, 20)
        Me.CUTpiasnoxTxt.TabIndex = 63
        Me.CUTpiasnoxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Frame1_0
        '
        Me._Frame1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Frame1_0.Controls.Add(Me._CUTwnozinfxOpt_1)
        Me._Frame1_0.Controls.Add(Me._CUTwnozinfxOpt_0)
        Me._Frame1_0.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Frame1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.SetIndex(Me._Frame1_0, CType(0, Short))
        Me._Frame1_0.Location = New System.Drawing.Point(565, 420)
        Me._Frame1_0.Name = "_Frame1_0"
        Me._Frame1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_0.Size = New System.Drawing.Size(133, 45)
        Me._Frame1_0.TabIndex = 415
        Me._Frame1_0.TabStop = False
        Me._Frame1_0.Text = "水ノズル"
        '
        '_CUTwnozinfxOpt_1
        '
        Me._CUTwnozinfxOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._CUTwnozinfxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CUTwnozinfxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CUTwnozinfxOpt.SetIndex(Me._CUTwnozinfxOpt_1, CType(1, Short))
        Me._CUTwnozinfxOpt_1.Location = New System.Drawing.Point(10, 20)
        Me._CUTwnozinfxOpt_1.Name = "_CUTwnozinfxOpt_1"
        Me._CUTwnozinfxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CUTwnozinfxOpt_1.Size = New System.Drawing.Size(49, 20)
        Me._CUTwnozinfxOpt_1.TabIndex = 66
        Me._CUTwnozinfxOpt_1.TabStop = True
        Me._CUTwnozinfxOpt_1.Text = "ＯＮ"
        Me._CUTwnozinfxOpt_1.UseVisualStyleBackColor = False
        '
        '_CUTwnozinfxOpt_0
        '
        Me._CUTwnozinfxOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._CUTwnozinfxOpt_0.Checked = True
        Me._CUTwnozinfxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CUTwnozinfxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CUTwnozinfxOpt.SetIndex(Me._CUTwnozinfxOpt_0, CType(0, Short))
        Me._CUTwnozinfxOpt_0.Location = New System.Drawing.Point(65, 20)
        Me._CUTwnozinfxOpt_0.Name = "_CUTwnozinfxOpt_0"
        Me._CUTwnozinfxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CUTwnozinfxOpt_0.Size = New System.Drawing.Size(61, 19)
        Me._CUTwnozinfxOpt_0.TabIndex = 67
        Me._CUTwnozinfxOpt_0.TabStop = True
        Me._CUTwnozinfxOpt_0.Text = "ＯＦＦ"
        Me._CUTwnozinfxOpt_0.UseVisualStyleBackColor = False
        '
        'CUTmtinfxCmb
        '
        Me.CUTmtinfxCmb.BackColor = System.Drawing.SystemColors.Window
        Me.CUTmtinfxCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.CUTmtinfxCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CUTmtinfxCmb.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CUTmtinfxCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CUTmtinfxCmb.Location = New System.Drawing.Point(142, 440)
        Me.CUTmtinfxCmb.Name = "CUTmtinfxCmb"
        Me.CUTmtinfxCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CUTmtinfxCmb.Size = New System.Drawing.Size(110, 21)
        Me.CUTmtinfxCmb.TabIndex = 62
        '
        '_Frame1_3
        '
        Me._Frame1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Frame1_3.Controls.Add(Me._DECtype1xCmb_1)
        Me._Frame1_3.Controls.Add(Me._DECmax1xTxt_1)
        Me._Frame1_3.Controls.Add(Me._DECtype2xCmb_1)
        Me._Frame1_3.Controls.Add(Me._DECmax2xTxt_1)
        Me._Frame1_3.Controls.Add(Me._DECtype3xCmb_1)
        Me._Frame1_3.Controls.Add(Me._DECmax3xTxt_1)
        Me._Frame1_3.Controls.Add(Me._DECtype4xCmb_1)
        Me._Frame1_3.Controls.Add(Me._DECmax4xTxt_1)
        Me._Frame1_3.Controls.Add(Me._DECtype5xCmb_1)
        Me._Frame1_3.Controls.Add(Me._Label1_4)
        Me._Frame1_3.Controls.Add(Me._Label1_5)
        Me._Frame1_3.Controls.Add(Me._Label1_0)
        Me._Frame1_3.Controls.Add(Me._Label1_1)
        Me._Frame1_3.Controls.Add(Me._DECFromValue1Lbl_1)
        Me._Frame1_3.Controls.Add(Me._Label1_3)
        Me._Frame1_3.Controls.Add(Me._DECFromValue2Lbl_1)
        Me._Frame1_3.Controls.Add(Me._Label1_7)
        Me._Frame1_3.Controls.Add(Me._DECFromValue3Lbl_1)
        Me._Frame1_3.Controls.Add(Me._Label1_9)
        Me._Frame1_3.Controls.Add(Me._DECFromValue4Lbl_1)
        Me._Frame1_3.Controls.Add(Me._Label1_11)
        Me._Frame1_3.Controls.Add(Me._Label1_12)
        Me._Frame1_3.Font = New System.Drawing.Font("MS PGothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Frame1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.SetIndex(Me._Frame1_3, CType(3, Short))
        Me._Frame1_3.Location = New System.Drawing.Point(2, 4)
        Me._Frame1_3.Name = "_Frame1_3"
        Me._Frame1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_3.Size = New System.Drawing.Size(230, 197)
        Me._Frame1_3.TabIndex = 401
        Me._Frame1_3.TabStop = False
        Me._Frame1_3.Text = "?状(直線)"
        '
        '_DECtype1xCmb_1
        '
        Me._DECtype1xCmb_1.BackColor = System.Drawing.SystemColors.Window
        Me._DECtype1xCmb_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECtype1xCmb_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._DECtype1xCmb_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DECtype1xCmb_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DECtype1xCmb.SetIndex(Me._DECtype1xCmb_1, CType(1, Short))
        Me._DECtype1xCmb_1.Location = New System.Drawing.Point(75, 33)
        Me._DECtype1xCmb_1.Name = "_DECtype1xCmb_1"
        Me._DECtype1xCmb_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype1xCmb_1.Size = New System.Drawing.Size(45, 21)
        Me._DECtype1xCmb_1.TabIndex = 0
        '
        '_DECmax1xTxt_1
        '
        Me._DECmax1xTxt_1.AcceptsReturn = True
        Me._DECmax1xTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._DECmax1xTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._DECmax1xTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DECmax1xTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DECmax1xTxt.SetIndex(Me._DECmax1xTxt_1, CType(1, Short))
        Me._DECmax1xTxt_1.Location = New System.Drawing.Point(136, 33)
        Me._DECmax1xTxt_1.MaxLength = 0
        Me._DECmax1xTxt_1.Name = "_DECmax1xTxt_1"
        Me._DECmax1xTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECmax1xTxt_1.Size = New System.Drawing.Size(70, 20)
        Me._DECmax1xTxt_1.TabIndex = 1
        Me._DECmax1xTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_DECtype2xCmb_1
        '
        Me._DECtype2xCmb_1.BackColor = System.Drawing.SystemColors.Window
        Me._DECtype2xCmb_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECtype2xCmb_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._DECtype2xCmb_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DECtype2xCmb_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DECtype2xCmb.SetIndex(Me._DECtype2xCmb_1, CType(1, Short))
        Me._DECtype2xCmb_1.Location = New System.Drawing.Point(75, 57)
        Me._DECtype2xCmb_1.Name = "_DECtype2xCmb_1"
        Me._DECtype2xCmb_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype2xCmb_1.Size = New System.Drawing.Size(45, 21)
        Me._DECtype2xCmb_1.TabIndex = 2
        '
        '_DECmax2xTxt_1
        '
        Me._DECmax2xTxt_1.AcceptsReturn = True
        Me._DECmax2xTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._DECmax2xTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._DECmax2xTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DECmax2xTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DECmax2xTxt.SetIndex(Me._DECmax2xTxt_1, CType(1, Short))
        Me._DECmax2xTxt_1.Location = New System.Drawing.Point(136, 57)
        Me._DECmax2xTxt_1.MaxLength = 0
        Me._DECmax2xTxt_1.Name = "_DECmax2xTxt_1"
        Me._DECmax2xTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECmax2xTxt_1.Size = New System.Drawing.Size(70, 20)
        Me._DECmax2xTxt_1.TabIndex = 3
        Me._DECmax2xTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_DECtype3xCmb_1
        '
        Me._DECtype3xCmb_1.BackColor = System.Drawing.SystemColors.Window
        Me._DECtype3xCmb_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECtype3xCmb_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._DECtype3xCmb_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DECtype3xCmb_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DECtype3xCmb.SetIndex(Me._DECtype3xCmb_1, CType(1, Short))
        Me._DECtype3xCmb_1.Location = New System.Drawing.Point(75, 81)
        Me._DECtype3xCmb_1.Name = "_DECtype3xCmb_1"
        Me._DECtype3xCmb_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype3xCmb_1.Size = New System.Drawing.Size(45, 21)
        Me._DECtype3xCmb_1.TabIndex = 4
        '
        '_DECmax3xTxt_1
        '
        Me._DECmax3xTxt_1.AcceptsReturn = True
        Me._DECmax3xTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._DECmax3xTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._DECmax3xTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DECmax3xTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DECmax3xTxt.SetIndex(Me._DECmax3xTxt_1, CType(1, Short))
        Me._DECmax3xTxt_1.Location = New System.Drawing.Point(136, 81)
        Me._DECmax3xTxt_1.MaxLength = 0
        Me._DECmax3xTxt_1.Name = "_DECmax3xTxt_1"
        Me._DECmax3xTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECmax3xTxt_1.Size = New System.Drawing.Size(70, 20)
        Me._DECmax3xTxt_1.TabIndex = 5
        Me._DECmax3xTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_DECtype4xCmb_1
        '
        Me._DECtype4xCmb_1.BackColor = System.Drawing.SystemColors.Window
        Me._DECtype4xCmb_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECtype4xCmb_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._DECtype4xCmb_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DECtype4xCmb_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DECtype4xCmb.SetIndex(Me._DECtype4xCmb_1, CType(1, Short))
        Me._DECtype4xCmb_1.Location = New System.Drawing.Point(75, 105)
        Me._DECtype4xCmb_1.Name = "_DECtype4xCmb_1"
        Me._DECtype4xCmb_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype4xCmb_1.Size = New System.Drawing.Size(45, 21)
        Me._DECtype4xCmb_1.TabIndex = 6
        '
        '_DECmax4xTxt_1
        '
        Me._DECmax4xTxt_1.AcceptsReturn = True
        Me._DECmax4xTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._DECmax4xTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._DECmax4xTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DECmax4xTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DECmax4xTxt.SetIndex(Me._DECmax4xTxt_1, CType(1, Short))
        Me._DECmax4xTxt_1.Location = New System.Drawing.Point(136, 105)
        Me._DECmax4xTxt_1.MaxLength = 0
        Me._DECmax4xTxt_1.Name = "_DECmax4xTxt_1"
        Me._DECmax4xTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECmax4xTxt_1.Size = New System.Drawing.Size(70, 20)
        Me._DECmax4xTxt_1.TabIndex = 7
        Me._DECmax4xTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_DECtype5xCmb_1
        '
        Me._DECtype5xCmb_1.BackColor = System.Drawing.SystemColors.Window
        Me._DECtype5xCmb_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECtype5xCmb_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._DECtype5xCmb_1.Font = New System.Drawing.Font("MS Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DECtype5xCmb_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DECtype5xCmb.SetIndex(Me._DECtype5xCmb_1, CType(1, Short))
        Me._DECtype5xCmb_1.Location = New System.Drawing.Point(75, 129)
        Me._DECtype5xCmb_1.Name = "_DECtype5xCmb_1"
        Me._DECtype5xCmb_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECtype5xCmb_1.Size = New System.Drawing.Size(45, 21)
        Me._DECtype5xCmb_1.TabIndex = 8
        '
        '_Label1_4
        '
        Me._Label1_4.AutoSize = True
        Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(81, 17)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(33, 13)
        Me._Label1_4.TabIndex = 414
        Me._Label1_4.Text = "?イプ"
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_5
        '
        Me._Label1_5.AutoSize = True
        Me._Label1_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(122, 17)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(37, 13)
        Me._Label1_5.TabIndex = 413
        Me._Label1_5.Text = "上限値"
        Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(6, 33)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(68, 16)
        Me._Label1_0.TabIndex = 412
        Me._Label1_0.Text = "00000.000＜"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_1
        '
        Me._Label1_1.AutoSize = True
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(119, 37)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(17, 13)
        Me._Label1_1.TabIndex = 411
        Me._Label1_1.Text = "≦"
        '
        '_DECFromValue1Lbl_1
        '
        Me._DECFromValue1Lbl_1.BackColor = System.Drawing.SystemColors.Control
        Me._DECFromValue1Lbl_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECFromValue1Lbl_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DECFromValue1Lbl_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DECFromValue1Lbl.SetIndex(Me._DECFromValue1Lbl_1, CType(1, Short))
        Me._DECFromValue1Lbl_1.Location = New System.Drawing.Point(7, 58)
        Me._DECFromValue1Lbl_1.Name = "_DECFromValue1Lbl_1"
        Me._DECFromValue1Lbl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECFromValue1Lbl_1.Size = New System.Drawing.Size(67, 16)
        Me._DECFromValue1Lbl_1.TabIndex = 410
        Me._DECFromValue1Lbl_1.Text = "99999.999＜"
        Me._DECFromValue1Lbl_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_3
        '
        Me._Label1_3.AutoSize = True
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(119, 61)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(17, 13)
        Me._Label1_3.TabIndex = 409
        Me._Label1_3.Text = "≦"
        '
        '_DECFromValue2Lbl_1
        '
        Me._DECFromValue2Lbl_1.BackColor = System.Drawing.SystemColors.Control
        Me._DECFromValue2Lbl_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._DECFromValue2Lbl_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DECFromValue2Lbl_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DECFromValue2Lbl.SetIndex(Me._DECFromValue2Lbl_1, CType(1, Short))
        Me._DECFromValue2Lbl_1.Location = New System.Drawing.Point(7, 83)
        Me._DECFromValue2Lbl_1.Name = "_DECFromValue2Lbl_1"
        Me._DECFromValue2Lbl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DECFromValue2Lbl_1.Size = New System.Drawing.Size(67, 16)
        Me._DECFromValue2Lbl_1.TabIndex = 408
        Me._DECFromValue2Lbl_1.Text = "99999.999＜"
        Me._DECFromValue2Lbl_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_7
        '
        Me._Label1_7.AutoSize = True
        Me._Label1_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(119, 85)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(17, 13)
        Me._Label1_7.TabIndex = 407
        Me._Label1_7.Text = "≦"
        '
        '_DECFromValue3Lbl_1
        '
        Me._DECFromValue3Lbl_1.BackColor = System.Drawing.SystemColors.Control
    End Sub
#End Region
End Class
