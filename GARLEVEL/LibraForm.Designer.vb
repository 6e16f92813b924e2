Partial Class LibraForm
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    Public WithEvents SHAFTYOriginTxt As System.Windows.Forms.TextBox
    Public WithEvents SHAFTAPlus_OTTxt As System.Windows.Forms.TextBox
    Public WithEvents SHAFTAStrokeTxt As System.Windows.Forms.TextBox
    Public WithEvents SHAFTAMinus_OTTxt As System.Windows.Forms.TextBox
    Public WithEvents SHAFTAOriginTxt As System.Windows.Forms.TextBox
    Public WithEvents SHAFTXPlus_OTTxt As System.Windows.Forms.TextBox
    Public WithEvents SHAFTXStrokeTxt As System.Windows.Forms.TextBox
    Public WithEvents SHAFTXMinus_OTTxt As System.Windows.Forms.TextBox
    Public WithEvents SHAFTXOriginTxt As System.Windows.Forms.TextBox
    Public WithEvents SHAFTPlus_OTLbl As System.Windows.Forms.Label
    Public WithEvents SHAFTStrokeLbl As System.Windows.Forms.Label
    Public WithEvents SHAFTMinus_OTLbl As System.Windows.Forms.Label
    Public WithEvents SHAFTOriginLbl As System.Windows.Forms.Label
    Public WithEvents SHAFTShaft_nameLbl As System.Windows.Forms.Label
    Public WithEvents SHAFTCRLbl As System.Windows.Forms.Label
    Public WithEvents SHAFTCFLbl As System.Windows.Forms.Label
    Public WithEvents SHAFTYLbl As System.Windows.Forms.Label
    Public WithEvents SHAFTALbl As System.Windows.Forms.Label
    Public WithEvents SHAFTXLbl As System.Windows.Forms.Label
    Public WithEvents BaseSHAFTPic As System.Windows.Forms.Panel
    Public WithEvents NonDataSHAFTLbl As System.Windows.Forms.Label
    Public WithEvents SHAFTFrm As System.Windows.Forms.GroupBox
    Public WithEvents UL_INFCarr_Parts_wTxt As System.Windows.Forms.TextBox
    Public WithEvents UL_INFCarr_Parts_lTxt As System.Windows.Forms.TextBox
    Public WithEvents UL_INFUL_SafetyTxt As System.Windows.Forms.TextBox
    Public WithEvents UL_INFTipStd_PsTxt As System.Windows.Forms.TextBox
    Public WithEvents UL_INFCenter_Std_PsTxt As System.Windows.Forms.TextBox
    Public WithEvents UL_INFEnd_Std_PsTxt As System.Windows.Forms.TextBox
    Public WithEvents UL_INFKindCmb As System.Windows.Forms.ComboBox
    Public WithEvents UL_INFCarr_PartswLbl As System.Windows.Forms.Label
    Public WithEvents UL_INFCarr_PartslLbl As System.Windows.Forms.Label
    Public WithEvents UL_INFUL_SafetyLbl As System.Windows.Forms.Label
    Public WithEvents UL_INFTipStd_PsLbl As System.Windows.Forms.Label
    Public WithEvents UL_INFCenter_Std_PsLbl As System.Windows.Forms.Label
    Public WithEvents UL_INFEnd_Std_PsLbl As System.Windows.Forms.Label
    Public WithEvents UL_INFKindLbl As System.Windows.Forms.Label
    Public WithEvents BaseULPic As System.Windows.Forms.Panel
    Public WithEvents NonDataULLbl As System.Windows.Forms.Label
    Public WithEvents UL_INFFrm As System.Windows.Forms.GroupBox
    Public WithEvents MCN_Spare_CL_DistTxt As System.Windows.Forms.TextBox
#End Region
End Class
