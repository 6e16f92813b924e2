' Declares the designer half of a form that opens as a child window of MDIForm1. The constructor
' builds the controls, attaches the form to MDIForm1 and shows that parent, and Dispose releases
' the designer's component container. The text boxes are named by a SHAFT prefix with Origin,
' Stroke, Plus_OT or Minus_OT.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class LibraForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
  <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
    MyBase.New()
    'This call is required by the Windows Form Designer.
    InitializeComponent()
    ' This runs after InitializeComponent so the controls exist before the form is placed inside
    ' MDIForm1, and MDIForm1 is shown so the child has a visible container.
    Me.MdiParent = MDIForm1 ''將畫面放入MDI子視窗
    MDIForm1.Show() ''顯示MDI視窗
  End Sub
  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
    ' The component container is released only on an explicit dispose; a call with Disposing False
    ' goes straight to the base class.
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

  Public WithEvents SHAFTCRPlus_OTTxt As System.Windows.Forms.TextBox
  Public WithEvents SHAFTCRStrokeTxt As System.Windows.Forms.TextBox
  Public WithEvents SHAFTCRMinus_OTTxt As System.Windows.Forms.TextBox
  Public WithEvents SHAFTCROriginTxt As System.Windows.Forms.TextBox
  Public WithEvents SHAFTCFPlus_OTTxt As System.Windows.Forms.TextBox
  Public WithEvents SHAFTCFStrokeTxt As System.Windows.Forms.TextBox
  Public WithEvents SHAFTCFMinus_OTTxt As System.Windows.Forms.TextBox
  Public WithEvents SHAFTCFOriginTxt As System.Windows.Forms.TextBox
  Public WithEvents SHAFTYPlus_OTTxt As System.Windows.Forms.TextBox
  Public WithEvents SHAFTYStrokeTxt As System.Windows.Forms.TextBox
  Public WithEvents SHAFTYMinus_OTTxt As System.Windows.Forms.TextBox
#End Region
    ''' <summary>
    ''' This defaults to False until other code sets it.
    ''' </summary>
    Dim FormLoadFlg As Boolean '///FormLoad區段中宣告為True,EndFormLoad區段中宣告為False///
End Class
