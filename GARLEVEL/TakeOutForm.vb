' Designer-side partial of a Windows form that declares its buttons, Module1.TextBoxEx input boxes
' and labels as public WithEvents fields. The constructor builds the controls through
' InitializeComponent, then attaches the form as an MDI child of MDIForm1 and shows that parent.
' Dispose releases the components container before the base form cleanup.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class TakeOutForm
	Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Public WithEvents fields let other code read these controls and let handlers bind to them
    ''' with Handles.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents SubPunchInfBtn As System.Windows.Forms.Button
    Public WithEvents SensorBtn As System.Windows.Forms.Button
    Public WithEvents PadInfBtn As System.Windows.Forms.Button
    Public WithEvents RailInfBtn As System.Windows.Forms.Button
    Public WithEvents RTR_Y_MaxTxt As Module1.TextBoxEx
    Public WithEvents RTR_Y_MinTxt As Module1.TextBoxEx
    Public WithEvents RRR_MquantTxt As Module1.TextBoxEx
    Public WithEvents RRR_Mcon_xTxt As Module1.TextBoxEx
    Public WithEvents FTR_Parts_dTxt As Module1.TextBoxEx
    Public WithEvents FTR_MquantTxt As Module1.TextBoxEx
    Public WithEvents FTR_Mcon_xTxt As Module1.TextBoxEx
    Public WithEvents PUP_MquantTxt As Module1.TextBoxEx
    Public WithEvents PUP_Mcon_yTxt As Module1.TextBoxEx
    Public WithEvents PUP_Mcon_xTxt As Module1.TextBoxEx
    Public WithEvents RTR_Y_MaxLbl As System.Windows.Forms.Label
    Public WithEvents RTR_Y_MinLbl As System.Windows.Forms.Label
    Public WithEvents RRR_MquantLbl As System.Windows.Forms.Label
    Public WithEvents RRR_Mcon_xLbl As System.Windows.Forms.Label
    Public WithEvents FTR_Parts_dLbl As System.Windows.Forms.Label
    Public WithEvents FTR_MquantLbl As System.Windows.Forms.Label
    Public WithEvents FTR_Mcon_xLbl As System.Windows.Forms.Label
    Public WithEvents PUP_MquantLbl As System.Windows.Forms.Label

    '--- Form活性時表示フラグ(SHomeDiv)
    Dim FormLoadFlg As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必須です。
        InitializeComponent()

        ' WinForms throws ArgumentException here unless MDIForm1 is an MDI container.
        Me.MdiParent = MDIForm1
        ' Only the parent frame is shown here, so this child still needs its own Show call.
        MDIForm1.Show()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The components container is released only on an explicit Dispose, not during
        ' finalization.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base cleanup runs in both cases.
        MyBase.Dispose(Disposing)
    End Sub

End Class
