Partial Class LibraForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents MCN_CL_T_WidthTxt As System.Windows.Forms.TextBox
    Public WithEvents MCN_CL_B_WidthTxt As System.Windows.Forms.TextBox
    Public WithEvents MCN_CL_GenSldTxt As System.Windows.Forms.TextBox
    Public WithEvents MCN_CL_GenFixTxt As System.Windows.Forms.TextBox
    Public WithEvents MCN_Spare_CL_DistLbl As System.Windows.Forms.Label
    Public WithEvents MCN_CL_T_WidthLbl As System.Windows.Forms.Label
    Public WithEvents MCN_CL_B_WidthLbl As System.Windows.Forms.Label
    Public WithEvents MCN_CL_GenSldLbl As System.Windows.Forms.Label
    Public WithEvents MCN_CL_GenFixLbl As System.Windows.Forms.Label
    Public WithEvents MCN_CL_WidthLbl As System.Windows.Forms.Label
    Public WithEvents MCN_GenLbl As System.Windows.Forms.Label
    Public WithEvents BaseMCNPic As System.Windows.Forms.Panel
    Public WithEvents SLID_CLUMPStrock_headTxt As System.Windows.Forms.TextBox
    Public WithEvents _SLIDE_CLUMPSpaceTxt_1 As System.Windows.Forms.TextBox
    Public WithEvents _SLIDE_CLUMPSpaceTxt_2 As System.Windows.Forms.TextBox
    Public WithEvents _SLIDE_CLUMPSpaceTxt_3 As System.Windows.Forms.TextBox
    Public WithEvents SLID_CLUMPStrock_headLbl As System.Windows.Forms.Label
    Public WithEvents _SLIDE_CLUMPSpaceLbl_1 As System.Windows.Forms.Label
    Public WithEvents _SLIDE_CLUMPSpaceLbl_2 As System.Windows.Forms.Label
    Public WithEvents _SLIDE_CLUMPSpaceLbl_3 As System.Windows.Forms.Label
    Public WithEvents BaseSLIDEPic As System.Windows.Forms.Panel
    Public WithEvents NonDataSLIDELbl As System.Windows.Forms.Label
    Public WithEvents SLIDE_CLUMPFrm As System.Windows.Forms.GroupBox
    Public WithEvents NonDataMCNLbl As System.Windows.Forms.Label
    Public WithEvents MCN_CLFrm As System.Windows.Forms.GroupBox
    Public WithEvents MCN_Position_YTxt As System.Windows.Forms.TextBox
    Public WithEvents _MCN_Atc_Flag_1 As System.Windows.Forms.RadioButton
    Public WithEvents _MCN_Atc_Flag_0 As System.Windows.Forms.RadioButton
    Public WithEvents MCN_Atc_FlagFrm As System.Windows.Forms.GroupBox
    Public WithEvents MCN_Position_YLbl As System.Windows.Forms.Label
    Public WithEvents MCN_Atc_FlagLbl As System.Windows.Forms.Label
    Public WithEvents LibraBasePic As System.Windows.Forms.Panel
    Public WithEvents MCN_Atc_Flag As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents SLIDE_CLUMPSpaceLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents SLIDE_CLUMPSpaceTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region 
End Class
