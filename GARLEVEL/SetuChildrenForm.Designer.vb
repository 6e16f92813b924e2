Partial Class SetuChildrenForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MdiParent = MDIForm1
        MDIForm1.Show()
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
    Public WithEvents _CUTapproachxOpt_1 As System.Windows.Forms.RadioButton
    Public WithEvents _CUTapproachxOpt_0 As System.Windows.Forms.RadioButton
    Public WithEvents _Frame1_1 As System.Windows.Forms.GroupBox
    Public WithEvents CUTpiasnoxTxt As System.Windows.Forms.TextBox
    Public WithEvents _CUTwnozinfxOpt_1 As System.Windows.Forms.RadioButton
    Public WithEvents _CUTwnozinfxOpt_0 As System.Windows.Forms.RadioButton
    Public WithEvents _Frame1_0 As System.Windows.Forms.GroupBox
    Public WithEvents CUTmtinfxCmb As System.Windows.Forms.ComboBox
    Public WithEvents _DECtype1xCmb_1 As System.Windows.Forms.ComboBox
    Public WithEvents _DECmax1xTxt_1 As System.Windows.Forms.TextBox
    Public WithEvents _DECtype2xCmb_1 As System.Windows.Forms.ComboBox
    Public WithEvents _DECmax2xTxt_1 As System.Windows.Forms.TextBox
    Public WithEvents _DECtype3xCmb_1 As System.Windows.Forms.ComboBox
    Public WithEvents _DECmax3xTxt_1 As System.Windows.Forms.TextBox
    Public WithEvents _DECtype4xCmb_1 As System.Windows.Forms.ComboBox
    Public WithEvents _DECmax4xTxt_1 As System.Windows.Forms.TextBox
    Public WithEvents _DECtype5xCmb_1 As System.Windows.Forms.ComboBox
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _DECFromValue1Lbl_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _DECFromValue2Lbl_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _DECFromValue3Lbl_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_9 As System.Windows.Forms.Label
    Public WithEvents _DECFromValue4Lbl_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_11 As System.Windows.Forms.Label
    Public WithEvents _Label1_12 As System.Windows.Forms.Label
    Public WithEvents _Frame1_3 As System.Windows.Forms.GroupBox
    Public WithEvents _DECtype5xCmb_2 As System.Windows.Forms.ComboBox
    Public WithEvents _DECmax4xTxt_2 As System.Windows.Forms.TextBox
    Public WithEvents _DECtype4xCmb_2 As System.Windows.Forms.ComboBox
    Public WithEvents _DECmax3xTxt_2 As System.Windows.Forms.TextBox
    Public WithEvents _DECtype3xCmb_2 As System.Windows.Forms.ComboBox
    Public WithEvents _DECmax2xTxt_2 As System.Windows.Forms.TextBox
    Public WithEvents _DECtype2xCmb_2 As System.Windows.Forms.ComboBox
    Public WithEvents _DECmax1xTxt_2 As System.Windows.Forms.TextBox
    Public WithEvents _DECtype1xCmb_2 As System.Windows.Forms.ComboBox
    Public WithEvents _Label1_26 As System.Windows.Forms.Label
    Public WithEvents _Label1_27 As System.Windows.Forms.Label
    Public WithEvents _DECFromValue4Lbl_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_29 As System.Windows.Forms.Label
    Public WithEvents _DECFromValue3Lbl_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_31 As System.Windows.Forms.Label
    Public WithEvents _DECFromValue2Lbl_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_33 As System.Windows.Forms.Label
    Public WithEvents _DECFromValue1Lbl_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_35 As System.Windows.Forms.Label
    Public WithEvents _Label1_36 As System.Windows.Forms.Label
    Public WithEvents _Label1_37 As System.Windows.Forms.Label
    Public WithEvents _Label1_38 As System.Windows.Forms.Label
    Public WithEvents _Frame1_4 As System.Windows.Forms.GroupBox
    Public WithEvents _DECchekx1Opt_3 As System.Windows.Forms.RadioButton
    Public WithEvents _DECchekx0Opt_3 As System.Windows.Forms.RadioButton
    Public WithEvents _Frame1_2 As System.Windows.Forms.GroupBox
    Public WithEvents _DECtype5xCmb_3 As System.Windows.Forms.ComboBox
    Public WithEvents _DECmax4xTxt_3 As System.Windows.Forms.TextBox
    Public WithEvents _DECtype4xCmb_3 As System.Windows.Forms.ComboBox
    Public WithEvents _DECmax3xTxt_3 As System.Windows.Forms.TextBox
    Public WithEvents _DECtype3xCmb_3 As System.Windows.Forms.ComboBox
    Public WithEvents _DECmax2xTxt_3 As System.Windows.Forms.TextBox
    Public WithEvents _DECtype2xCmb_3 As System.Windows.Forms.ComboBox
    Public WithEvents _DECmax1xTxt_3 As System.Windows.Forms.TextBox
    Public WithEvents _DECtype1xCmb_3 As System.Windows.Forms.ComboBox
    Public WithEvents _Label1_39 As System.Windows.Forms.Label
    Public WithEvents _Label1_40 As System.Windows.Forms.Label
    Public WithEvents _DECFromValue4Lbl_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_42 As System.Windows.Forms.Label
    Public WithEvents _DECFromValue3Lbl_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_44 As System.Windows.Forms.Label
    Public WithEvents _DECFromValue2Lbl_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_46 As System.Windows.Forms.Label
    Public WithEvents _DECFromValue1Lbl_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_48 As System.Windows.Forms.Label
    Public WithEvents _Label1_49 As System.Windows.Forms.Label
    Public WithEvents _Label1_50 As System.Windows.Forms.Label
    Public WithEvents _Label1_51 As System.Windows.Forms.Label
    Public WithEvents _Frame1_5 As System.Windows.Forms.GroupBox
    Public WithEvents _DECchekx1Opt_4 As System.Windows.Forms.RadioButton
#End Region 
End Class
