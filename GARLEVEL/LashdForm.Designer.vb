<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LashdForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = MDIForm1
		MDIForm1.Show
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents LASRf1xTxt As Module1.TextBoxEx
	Public WithEvents LASRf2xTxt As Module1.TextBoxEx
	Public WithEvents LASRf3xTxt As Module1.TextBoxEx
	Public WithEvents LASRf4xTxt As Module1.TextBoxEx
	Public WithEvents _Label11_7 As System.Windows.Forms.Label
	Public WithEvents _Label11_8 As System.Windows.Forms.Label
	Public WithEvents _Label11_9 As System.Windows.Forms.Label
	Public WithEvents _Label11_10 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents LASAxixTxt As Module1.TextBoxEx
	Public WithEvents LASAxaxTxt As Module1.TextBoxEx
	Public WithEvents LASAyixTxt As Module1.TextBoxEx
	Public WithEvents LASAyaxTxt As Module1.TextBoxEx
	Public WithEvents LASAzixTxt As Module1.TextBoxEx
	Public WithEvents LASAzaxTxt As Module1.TextBoxEx
	Public WithEvents _Label11_32 As System.Windows.Forms.Label
	Public WithEvents _Label11_29 As System.Windows.Forms.Label
	Public WithEvents _Label11_1 As System.Windows.Forms.Label
	Public WithEvents _Label11_2 As System.Windows.Forms.Label
	Public WithEvents _Label11_3 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents LAStbtypxCmb As Module1.ComboBoxEx
	Public WithEvents _LASSbpxOpt_0 As Module1.RadioButtonEx
	Public WithEvents _LASSbpxOpt_1 As Module1.RadioButtonEx
	Public WithEvents _Frame17_8 As System.Windows.Forms.GroupBox
#End Region

	Dim FormLoadFlg As Boolean

End Class
