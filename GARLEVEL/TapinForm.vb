' Declares the controls of a child window that is attached to MDIForm1 when it is created. Two
' groups of Module1.TextBoxEx fields and one group of Module1.CheckBoxEx fields each have members
' indexed 0 to 7, and further single text boxes follow. The constructor builds every control
' before it sets the MDI parent.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class TapinForm
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' The 0 to 7 suffixes line up across this group, the next text box group and the check boxes,
	''' so adding or removing an index means changing all three groups.
	''' </summary>
	Public WithEvents _TAPDzxxTxt_7 As Module1.TextBoxEx
	Public WithEvents _TAPDzxxTxt_6 As Module1.TextBoxEx
	Public WithEvents _TAPDzxxTxt_5 As Module1.TextBoxEx
	Public WithEvents _TAPDzxxTxt_4 As Module1.TextBoxEx
	Public WithEvents _TAPDzxxTxt_3 As Module1.TextBoxEx
	Public WithEvents _TAPDzxxTxt_2 As Module1.TextBoxEx
	Public WithEvents _TAPDzxxTxt_1 As Module1.TextBoxEx
	Public WithEvents _TAPDzxxTxt_0 As Module1.TextBoxEx
	Public WithEvents _TAPDzrxTxt_7 As Module1.TextBoxEx
	Public WithEvents _TAPDzrxTxt_6 As Module1.TextBoxEx
	Public WithEvents _TAPDzrxTxt_5 As Module1.TextBoxEx
	Public WithEvents _TAPDzrxTxt_4 As Module1.TextBoxEx
	Public WithEvents _TAPDzrxTxt_3 As Module1.TextBoxEx
	Public WithEvents _TAPDzrxTxt_2 As Module1.TextBoxEx
	Public WithEvents _TAPDzrxTxt_1 As Module1.TextBoxEx
	Public WithEvents _TAPDzrxTxt_0 As Module1.TextBoxEx
	Public WithEvents _TapinChk_7 As Module1.CheckBoxEx
	Public WithEvents _TapinChk_6 As Module1.CheckBoxEx
	Public WithEvents _TapinChk_5 As Module1.CheckBoxEx
	Public WithEvents _TapinChk_4 As Module1.CheckBoxEx
	Public WithEvents _TapinChk_3 As Module1.CheckBoxEx
	Public WithEvents _TapinChk_2 As Module1.CheckBoxEx
	Public WithEvents _TapinChk_1 As Module1.CheckBoxEx
	Public WithEvents _TapinChk_0 As Module1.CheckBoxEx
	''' <summary>
	''' Of these single text boxes, only the Dzyx, Dzlx and Sizx names also have a _1 member.
	''' </summary>
	Public WithEvents _TAPPsxxTxt_0 As Module1.TextBoxEx
	Public WithEvents _TAPPsyxTxt_0 As Module1.TextBoxEx
	Public WithEvents _TAPSizxTxt_0 As Module1.TextBoxEx
	Public WithEvents _TAPDzlxTxt_0 As Module1.TextBoxEx
	Public WithEvents _TAPDzyxTxt_0 As Module1.TextBoxEx
	Public WithEvents _TAPSmcxTxt_0 As Module1.TextBoxEx
	Public WithEvents _TAPEmcxTxt_0 As Module1.TextBoxEx
	Public WithEvents _TAPDzyxTxt_1 As Module1.TextBoxEx
	Public WithEvents _TAPDzlxTxt_1 As Module1.TextBoxEx
	Public WithEvents _TAPSizxTxt_1 As Module1.TextBoxEx
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' This runs after InitializeComponent, so the controls already exist when the form is
		' attached; Show then makes the parent visible.
		MdiParent = MDIForm1
		MDIForm1.Show()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' The container is released only on an explicit dispose, and only when components is not
		' Nothing.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base form is disposed on both paths, after the container.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region
	''' <summary>
	''' Starts as False when the form is created.
	''' </summary>
	Private FormLoadFlg As Boolean
End Class
