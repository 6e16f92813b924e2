' A designer-built child form that, once its controls are created, attaches itself to MDIForm1 and
' shows that parent window. Its three groups of five TextBoxEx fields are paired with labels, a
' group box and a CheckBoxEx, and disposal releases the designer's component container before the
' base form cleans up.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class ZengoForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナ生成コード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
		' Every new instance therefore opens inside MDIForm1, and the parent is shown even if
		' nothing else has shown it yet.
		Me.MDIParent = MDIForm1
		MDIForm1.Show
	End Sub
	'フォームは Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Owned components are released only on an explicit Dispose; with Disposing False, only
		' the base cleanup runs.
		If Disposing Then
			' components may be Nothing, so it is checked first.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents LULRn1xTxt As Module1.TextBoxEx
	Public WithEvents LULRn2xTxt As Module1.TextBoxEx
	Public WithEvents LULRn3xTxt As Module1.TextBoxEx
	Public WithEvents LULRn4xTxt As Module1.TextBoxEx
	Public WithEvents LULRn5xTxt As Module1.TextBoxEx
	Public WithEvents LULRx1xTxt As Module1.TextBoxEx
	Public WithEvents LULRx2xTxt As Module1.TextBoxEx
	Public WithEvents LULRx3xTxt As Module1.TextBoxEx
	Public WithEvents LULRx4xTxt As Module1.TextBoxEx
	Public WithEvents LULRx5xTxt As Module1.TextBoxEx
	Public WithEvents LULRm1xTxt As Module1.TextBoxEx
	Public WithEvents LULRm2xTxt As Module1.TextBoxEx
	Public WithEvents LULRm3xTxt As Module1.TextBoxEx
	Public WithEvents LULRm4xTxt As Module1.TextBoxEx
	Public WithEvents LULRm5xTxt As Module1.TextBoxEx
	Public WithEvents _Label1_13 As System.Windows.Forms.Label
	Public WithEvents _Label1_12 As System.Windows.Forms.Label
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _Label67_11 As System.Windows.Forms.Label
	Public WithEvents GroupBox_Shelf_Type As System.Windows.Forms.GroupBox
	Public WithEvents CheckBox_AS_C1 As Module1.CheckBoxEx
#End Region 
	
	''' <summary>
	''' Starts as False for each new form instance.
	''' </summary>
	Dim FormLoadFlg As Boolean 
	
End Class
