' Declares an MDI child window built from Module1 text boxes, radio buttons and buttons, grouped
' with labels and group boxes, plus two native entry points. The constructor builds the controls,
' then attaches the form to MDIForm1 and shows that parent.
Option Strict Off
Option Explicit On

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class MacmtForm
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
		'InitializeComponent() 呼び出しの後で初期設定を追加します。
		Me.MdiParent = MDIForm1
		MDIForm1.Show()
	End Sub
	'Form は dispose をオーバーライドしてコンポーネントリストをクリーンアップします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' The designer's component container is released only on explicit disposal, not during
		' finalization.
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
	Public WithEvents TemxTxt As Module1.TextBoxEx
	Public WithEvents TsmxTxt As Module1.TextBoxEx
	Public WithEvents TMPTsTxt As Module1.TextBoxEx
	Public WithEvents TMPTeTxt As Module1.TextBoxEx
	Public WithEvents _TableUpOpt_1 As Module1.RadioButtonEx
	Public WithEvents _TableUpOpt_0 As Module1.RadioButtonEx
	Public WithEvents _Frame4_7 As System.Windows.Forms.GroupBox
	Public WithEvents TemxLbl As System.Windows.Forms.Label
	Public WithEvents TsmxLbl As System.Windows.Forms.Label
	Public WithEvents TableMCodeLbl As System.Windows.Forms.Label
	Public WithEvents TableUpFrm As System.Windows.Forms.GroupBox
	Public WithEvents AddTimeBtn As Module1.ButtonEx
	Public WithEvents DaixTxt As Module1.TextBoxEx
	Public WithEvents AyaxTxt As Module1.TextBoxEx
	Public WithEvents AyixTxt As Module1.TextBoxEx
	Public WithEvents AxaxTxt As Module1.TextBoxEx
	Public WithEvents Table_MPT_TAP As System.Windows.Forms.GroupBox
	Public WithEvents _Frame4_8 As System.Windows.Forms.GroupBox
	''' <summary>
	''' These two radio buttons lack WithEvents, so no Handles clause can bind their events.
	''' </summary>
	Public _MPTTAPOpt_1 As Module1.RadioButtonEx
	Public _MPTTAPOpt_0 As Module1.RadioButtonEx
	Public WithEvents TMPTeLbl As System.Windows.Forms.Label
	Public WithEvents TMPTsLbl As System.Windows.Forms.Label
	Public WithEvents MPTMCodeLbl As System.Windows.Forms.Label
#End Region

	Private FormLoadFlg As Boolean

	''' <summary>
	''' Two Declare overloads of one DLL export, picked by argument count: two arguments, or four
	''' with ClpPos and NcTypeFlag added.
	''' </summary>
	Private Declare Function Cam_AddTime_PrmDlg Lib "CamAddTimePrm.dll" (ByVal MNane As String, ByVal MType_No As Integer) As Integer
	Private Declare Function Cam_AddTime_PrmDlg Lib "CamAddTimePrm.dll" (ByVal MNane As String, ByVal MType_No As Integer, ByVal ClpPos As Integer, ByVal NcTypeFlag As Integer) As Integer
End Class
