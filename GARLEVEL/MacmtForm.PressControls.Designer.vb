Partial Friend Class MacmtForm
    Inherits System.Windows.Forms.Form

    Public WithEvents PrsxTxt As Module1.TextBoxEx
    Public WithEvents HitxTxt As Module1.TextBoxEx
    Public WithEvents MwtxTxt As Module1.TextBoxEx
    Public WithEvents _PfmxOpt_1 As Module1.RadioButtonEx
    Public WithEvents _PfmxOpt_0 As Module1.RadioButtonEx
    Public WithEvents _Frame4_0 As System.Windows.Forms.GroupBox
    Public WithEvents TonxTxt As Module1.TextBoxEx
    Public WithEvents SIUnitsLbl As System.Windows.Forms.Label
    Public WithEvents DaixLbl As System.Windows.Forms.Label
    Public WithEvents StgxLbl As System.Windows.Forms.Label
    Public WithEvents TfmxLbl As System.Windows.Forms.Label
    Public WithEvents McnTypeLbl As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents MtpxLbl As System.Windows.Forms.Label
    Public WithEvents NbaxLbl As System.Windows.Forms.Label
    Public WithEvents NbpxLbl As System.Windows.Forms.Label
    Public WithEvents PrsxLbl As System.Windows.Forms.Label
    Public WithEvents HitxLbl As System.Windows.Forms.Label
    Public WithEvents MwtxLbl As System.Windows.Forms.Label
    Public WithEvents PfmxLbl As System.Windows.Forms.Label
    Public WithEvents TonxLbl As System.Windows.Forms.Label
    Public WithEvents StgxCmbLbl As System.Windows.Forms.Label
    Public WithEvents TfmxCmbLbl As System.Windows.Forms.Label
    Public WithEvents BasePicInf As System.Windows.Forms.Panel
    Public WithEvents NonDataLbl As System.Windows.Forms.Label
    Public WithEvents AirxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents CatxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents CpfxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents CrfxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents EnexOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Frame4 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents MtpxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents PfmxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents TableUpOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents MPTTAPOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
End Class
