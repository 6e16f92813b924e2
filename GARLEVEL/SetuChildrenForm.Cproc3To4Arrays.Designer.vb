Partial Class SetuChildrenForm
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
    Public WithEvents K3OutxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K3PnoxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K3PtmxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K3PtpxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K3SpdxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4ApsxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4BmaxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4DutxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4EgsxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4FcsxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4FrqxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4GkdxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4GpsxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4GstxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4OstxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4OutxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4PtpxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4SpdxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4PpicTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents K4PhedTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents PASDutixTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents PASDutpxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents PASFcusxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region
End Class
