<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ClumpForm
#Region "Windows フォーム デザイナで生成されたコード"
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
		Me.MdiParent = MDIForm1
		MDIForm1.Show()
	End Sub
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' One column per clamp slot 0-7 (its check box on top), one row per field: 0 clamp check, 1 type,
	''' 2-7 position, size and correction X/Y, 8 sub-origin, 9-12 sub-origin and dead-zone X/Y. Label1
	''' 0-6 head the rows from the type down and 25 the check row, 7-14 head the slots, 15-19 are the
	''' Y labels and 20-24 the X labels.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.BasePicClump = New System.Windows.Forms.Panel
		Me._ClumpChk_0 = New CheckBoxEx
		Me._CLPChkCmb_0 = New ComboBoxEx
		Me._CLPCltxCmb_0 = New ComboBoxEx
		Me._CLPPsxxTxt_0 = New TextBoxEx
		Me._CLPPsyxTxt_0 = New TextBoxEx
		Me._CLPSzxxTxt_0 = New TextBoxEx
		Me._CLPSzyxTxt_0 = New TextBoxEx
		Me._CLPCoxxTxt_0 = New TextBoxEx
		Me._CLPCoyxTxt_0 = New TextBoxEx
		Me._CLPSpoxCmb_0 = New ComboBoxEx
		Me._CLPSsxxTxt_0 = New TextBoxEx
		Me._CLPSsyxTxt_0 = New TextBoxEx
		Me._CLPDzxxTxt_0 = New TextBoxEx
		Me._CLPDzyxTxt_0 = New TextBoxEx
		Me._ClumpChk_1 = New CheckBoxEx
		Me._CLPChkCmb_1 = New ComboBoxEx
		Me._CLPCltxCmb_1 = New ComboBoxEx
		Me._CLPPsxxTxt_1 = New TextBoxEx
		Me._CLPPsyxTxt_1 = New TextBoxEx
		Me._CLPSzxxTxt_1 = New TextBoxEx
		Me._CLPSzyxTxt_1 = New TextBoxEx
		Me._CLPCoxxTxt_1 = New TextBoxEx
		Me._CLPCoyxTxt_1 = New TextBoxEx
		Me._CLPSpoxCmb_1 = New ComboBoxEx
		Me._CLPSsxxTxt_1 = New TextBoxEx
		Me._CLPSsyxTxt_1 = New TextBoxEx
		Me._CLPDzxxTxt_1 = New TextBoxEx
		Me._CLPDzyxTxt_1 = New TextBoxEx
		Me._ClumpChk_2 = New CheckBoxEx
		Me._CLPChkCmb_2 = New ComboBoxEx
		Me._CLPCltxCmb_2 = New ComboBoxEx
		Me._CLPPsxxTxt_2 = New TextBoxEx
		Me._CLPPsyxTxt_2 = New TextBoxEx
		Me._CLPSzxxTxt_2 = New TextBoxEx
		Me._CLPSzyxTxt_2 = New TextBoxEx
		Me._CLPCoxxTxt_2 = New TextBoxEx
		Me._CLPCoyxTxt_2 = New TextBoxEx
		Me._CLPSpoxCmb_2 = New ComboBoxEx
		Me._CLPSsxxTxt_2 = New TextBoxEx
		Me._CLPSsyxTxt_2 = New TextBoxEx
		Me._CLPDzxxTxt_2 = New TextBoxEx
		Me._CLPDzyxTxt_2 = New TextBoxEx
		Me._ClumpChk_3 = New CheckBoxEx
		Me._CLPChkCmb_3 = New ComboBoxEx
		Me._CLPCltxCmb_3 = New ComboBoxEx
		Me._CLPPsxxTxt_3 = New TextBoxEx
		Me._CLPPsyxTxt_3 = New TextBoxEx
		Me._CLPSzxxTxt_3 = New TextBoxEx
		Me._CLPSzyxTxt_3 = New TextBoxEx
		Me._CLPCoxxTxt_3 = New TextBoxEx
		Me._CLPCoyxTxt_3 = New TextBoxEx
		Me._CLPSpoxCmb_3 = New ComboBoxEx
		Me._CLPSsxxTxt_3 = New TextBoxEx
		Me._CLPSsyxTxt_3 = New TextBoxEx
		Me._CLPDzxxTxt_3 = New TextBoxEx
		Me._CLPDzyxTxt_3 = New TextBoxEx
		Me._ClumpChk_4 = New CheckBoxEx
		Me._CLPChkCmb_4 = New ComboBoxEx
		Me._CLPCltxCmb_4 = New ComboBoxEx
		Me._CLPPsxxTxt_4 = New TextBoxEx
		Me._CLPPsyxTxt_4 = New TextBoxEx
		Me._CLPSzxxTxt_4 = New TextBoxEx
		Me._CLPSzyxTxt_4 = New TextBoxEx
		Me._CLPCoxxTxt_4 = New TextBoxEx
		Me._CLPCoyxTxt_4 = New TextBoxEx
		Me._CLPSpoxCmb_4 = New ComboBoxEx
		Me._CLPSsxxTxt_4 = New TextBoxEx
		Me._CLPSsyxTxt_4 = New TextBoxEx
		Me._CLPDzxxTxt_4 = New TextBoxEx
		Me._CLPDzyxTxt_4 = New TextBoxEx
		Me._ClumpChk_5 = New CheckBoxEx
		Me._CLPChkCmb_5 = New ComboBoxEx
		Me._CLPCltxCmb_5 = New ComboBoxEx
		Me._CLPPsxxTxt_5 = New TextBoxEx
		Me._CLPPsyxTxt_5 = New TextBoxEx
		Me._CLPSzxxTxt_5 = New TextBoxEx
		Me._CLPSzyxTxt_5 = New TextBoxEx
		Me._CLPCoxxTxt_5 = New TextBoxEx
		Me._CLPCoyxTxt_5 = New TextBoxEx
		Me._CLPSpoxCmb_5 = New ComboBoxEx
		Me._CLPSsxxTxt_5 = New TextBoxEx
		Me._CLPSsyxTxt_5 = New TextBoxEx
		Me._CLPDzxxTxt_5 = New TextBoxEx
		Me._CLPDzyxTxt_5 = New TextBoxEx
		Me._ClumpChk_6 = New CheckBoxEx
		Me._CLPChkCmb_6 = New ComboBoxEx
		Me._CLPCltxCmb_6 = New ComboBoxEx
		Me._CLPPsxxTxt_6 = New TextBoxEx
		Me._CLPPsyxTxt_6 = New TextBoxEx
		Me._CLPSzxxTxt_6 = New TextBoxEx
		Me._CLPSzyxTxt_6 = New TextBoxEx
		Me._CLPCoxxTxt_6 = New TextBoxEx
		Me._CLPCoyxTxt_6 = New TextBoxEx
		Me._CLPSpoxCmb_6 = New ComboBoxEx
		Me._CLPSsxxTxt_6 = New TextBoxEx
		Me._CLPSsyxTxt_6 = New TextBoxEx
		Me._CLPDzxxTxt_6 = New TextBoxEx
		Me._CLPDzyxTxt_6 = New TextBoxEx
		Me._ClumpChk_7 = New CheckBoxEx
		Me._CLPChkCmb_7 = New ComboBoxEx
		Me._CLPCltxCmb_7 = New ComboBoxEx
		Me._CLPPsxxTxt_7 = New TextBoxEx
		Me._CLPPsyxTxt_7 = New TextBoxEx
		Me._CLPSzxxTxt_7 = New TextBoxEx
		Me._CLPSzyxTxt_7 = New TextBoxEx
		Me._CLPCoxxTxt_7 = New TextBoxEx
		Me._CLPCoyxTxt_7 = New TextBoxEx
		Me._CLPSpoxCmb_7 = New ComboBoxEx
		Me._CLPSsxxTxt_7 = New TextBoxEx
		Me._CLPSsyxTxt_7 = New TextBoxEx
		Me._CLPDzxxTxt_7 = New TextBoxEx
		Me._CLPDzyxTxt_7 = New TextBoxEx
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._Label1_6 = New System.Windows.Forms.Label
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._Label1_8 = New System.Windows.Forms.Label
		Me._Label1_9 = New System.Windows.Forms.Label
		Me._Label1_10 = New System.Windows.Forms.Label
		Me._Label1_11 = New System.Windows.Forms.Label
		Me._Label1_12 = New System.Windows.Forms.Label
		Me._Label1_13 = New System.Windows.Forms.Label
		Me._Label1_14 = New System.Windows.Forms.Label
		Me._Label1_15 = New System.Windows.Forms.Label
		Me._Label1_16 = New System.Windows.Forms.Label
		Me._Label1_17 = New System.Windows.Forms.Label
		Me._Label1_18 = New System.Windows.Forms.Label
		Me._Label1_19 = New System.Windows.Forms.Label
		Me._Label1_20 = New System.Windows.Forms.Label
		Me._Label1_21 = New System.Windows.Forms.Label
		Me._Label1_22 = New System.Windows.Forms.Label
		Me._Label1_23 = New System.Windows.Forms.Label
		Me._Label1_24 = New System.Windows.Forms.Label
		Me._Label1_25 = New System.Windows.Forms.Label
		Me.NonDataLbl = New System.Windows.Forms.Label
		Me.ClumpChk = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.CLPChkCmb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.CLPCltxCmb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.CLPPsxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPPsyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPSzxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPSzyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPCoxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPCoyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPSpoxCmb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.CLPSsxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPSsyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPDzxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPDzyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.BasePicClump.SuspendLayout()
		CType(Me.ClumpChk, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CLPChkCmb, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CLPCltxCmb, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CLPPsxxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CLPPsyxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CLPSzxxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CLPSzyxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CLPCoxxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CLPCoyxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CLPSpoxCmb, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CLPSsxxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CLPSsyxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CLPDzxxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CLPDzyxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'BasePicClump
		'
		Me.BasePicClump.Controls.Add(Me._ClumpChk_0)
		Me.BasePicClump.Controls.Add(Me._CLPChkCmb_0)
		Me.BasePicClump.Controls.Add(Me._CLPCltxCmb_0)
		Me.BasePicClump.Controls.Add(Me._CLPPsxxTxt_0)
		Me.BasePicClump.Controls.Add(Me._CLPPsyxTxt_0)
		Me.BasePicClump.Controls.Add(Me._CLPSzxxTxt_0)
		Me.BasePicClump.Controls.Add(Me._CLPSzyxTxt_0)
		Me.BasePicClump.Controls.Add(Me._CLPCoxxTxt_0)
		Me.BasePicClump.Controls.Add(Me._CLPCoyxTxt_0)
		Me.BasePicClump.Controls.Add(Me._CLPSpoxCmb_0)
		Me.BasePicClump.Controls.Add(Me._CLPSsxxTxt_0)
		Me.BasePicClump.Controls.Add(Me._CLPSsyxTxt_0)
		Me.BasePicClump.Controls.Add(Me._CLPDzxxTxt_0)
		Me.BasePicClump.Controls.Add(Me._CLPDzyxTxt_0)
		Me.BasePicClump.Controls.Add(Me._ClumpChk_1)
		Me.BasePicClump.Controls.Add(Me._CLPChkCmb_1)
		Me.BasePicClump.Controls.Add(Me._CLPCltxCmb_1)
		Me.BasePicClump.Controls.Add(Me._CLPPsxxTxt_1)
		Me.BasePicClump.Controls.Add(Me._CLPPsyxTxt_1)
		Me.BasePicClump.Controls.Add(Me._CLPSzxxTxt_1)
		Me.BasePicClump.Controls.Add(Me._CLPSzyxTxt_1)
		Me.BasePicClump.Controls.Add(Me._CLPCoxxTxt_1)
		Me.BasePicClump.Controls.Add(Me._CLPCoyxTxt_1)
		Me.BasePicClump.Controls.Add(Me._CLPSpoxCmb_1)
		Me.BasePicClump.Controls.Add(Me._CLPSsxxTxt_1)
		Me.BasePicClump.Controls.Add(Me._CLPSsyxTxt_1)
		Me.BasePicClump.Controls.Add(Me._CLPDzxxTxt_1)
		Me.BasePicClump.Controls.Add(Me._CLPDzyxTxt_1)
		Me.BasePicClump.Controls.Add(Me._ClumpChk_2)
		Me.BasePicClump.Controls.Add(Me._CLPChkCmb_2)
		Me.BasePicClump.Controls.Add(Me._CLPCltxCmb_2)
		Me.BasePicClump.Controls.Add(Me._CLPPsxxTxt_2)
		Me.BasePicClump.Controls.Add(Me._CLPPsyxTxt_2)
		Me.BasePicClump.Controls.Add(Me._CLPSzxxTxt_2)
		Me.BasePicClump.Controls.Add(Me._CLPSzyxTxt_2)
		Me.BasePicClump.Controls.Add(Me._CLPCoxxTxt_2)
		Me.BasePicClump.Controls.Add(Me._CLPCoyxTxt_2)
		Me.BasePicClump.Controls.Add(Me._CLPSpoxCmb_2)
		Me.BasePicClump.Controls.Add(Me._CLPSsxxTxt_2)
		Me.BasePicClump.Controls.Add(Me._CLPSsyxTxt_2)
		Me.BasePicClump.Controls.Add(Me._CLPDzxxTxt_2)
		Me.BasePicClump.Controls.Add(Me._CLPDzyxTxt_2)
		Me.BasePicClump.Controls.Add(Me._ClumpChk_3)
		Me.BasePicClump.Controls.Add(Me._CLPChkCmb_3)
		Me.BasePicClump.Controls.Add(Me._CLPCltxCmb_3)
		Me.BasePicClump.Controls.Add(Me._CLPPsxxTxt_3)
		Me.BasePicClump.Controls.Add(Me._CLPPsyxTxt_3)
		Me.BasePicClump.Controls.Add(Me._CLPSzxxTxt_3)
		Me.BasePicClump.Controls.Add(Me._CLPSzyxTxt_3)
		Me.BasePicClump.Controls.Add(Me._CLPCoxxTxt_3)
		Me.BasePicClump.Controls.Add(Me._CLPCoyxTxt_3)
		Me.BasePicClump.Controls.Add(Me._CLPSpoxCmb_3)
		Me.BasePicClump.Controls.Add(Me._CLPSsxxTxt_3)
		Me.BasePicClump.Controls.Add(Me._CLPSsyxTxt_3)
		Me.BasePicClump.Controls.Add(Me._CLPDzxxTxt_3)
		Me.BasePicClump.Controls.Add(Me._CLPDzyxTxt_3)
		Me.BasePicClump.Controls.Add(Me._ClumpChk_4)
		Me.BasePicClump.Controls.Add(Me._CLPChkCmb_4)
		Me.BasePicClump.Controls.Add(Me._CLPCltxCmb_4)
		Me.BasePicClump.Controls.Add(Me._CLPPsxxTxt_4)
		Me.BasePicClump.Controls.Add(Me._CLPPsyxTxt_4)
		Me.BasePicClump.Controls.Add(Me._CLPSzxxTxt_4)
		Me.BasePicClump.Controls.Add(Me._CLPSzyxTxt_4)
		Me.BasePicClump.Controls.Add(Me._CLPCoxxTxt_4)
		Me.BasePicClump.Controls.Add(Me._CLPCoyxTxt_4)
		Me.BasePicClump.Controls.Add(Me._CLPSpoxCmb_4)
		Me.BasePicClump.Controls.Add(Me._CLPSsxxTxt_4)
		Me.BasePicClump.Controls.Add(Me._CLPSsyxTxt_4)
		Me.BasePicClump.Controls.Add(Me._CLPDzxxTxt_4)
		Me.BasePicClump.Controls.Add(Me._CLPDzyxTxt_4)
		Me.BasePicClump.Controls.Add(Me._ClumpChk_5)
		Me.BasePicClump.Controls.Add(Me._CLPChkCmb_5)
		Me.BasePicClump.Controls.Add(Me._CLPCltxCmb_5)
		Me.BasePicClump.Controls.Add(Me._CLPPsxxTxt_5)
		Me.BasePicClump.Controls.Add(Me._CLPPsyxTxt_5)
		Me.BasePicClump.Controls.Add(Me._CLPSzxxTxt_5)
		Me.BasePicClump.Controls.Add(Me._CLPSzyxTxt_5)
		Me.BasePicClump.Controls.Add(Me._CLPCoxxTxt_5)
		Me.BasePicClump.Controls.Add(Me._CLPCoyxTxt_5)
		Me.BasePicClump.Controls.Add(Me._CLPSpoxCmb_5)
		Me.BasePicClump.Controls.Add(Me._CLPSsxxTxt_5)
		Me.BasePicClump.Controls.Add(Me._CLPSsyxTxt_5)
		Me.BasePicClump.Controls.Add(Me._CLPDzxxTxt_5)
		Me.BasePicClump.Controls.Add(Me._CLPDzyxTxt_5)
		Me.BasePicClump.Controls.Add(Me._ClumpChk_6)
		Me.BasePicClump.Controls.Add(Me._CLPChkCmb_6)
		Me.BasePicClump.Controls.Add(Me._CLPCltxCmb_6)
		Me.BasePicClump.Controls.Add(Me._CLPPsxxTxt_6)
		Me.BasePicClump.Controls.Add(Me._CLPPsyxTxt_6)
		Me.BasePicClump.Controls.Add(Me._CLPSzxxTxt_6)
		Me.BasePicClump.Controls.Add(Me._CLPSzyxTxt_6)
		Me.BasePicClump.Controls.Add(Me._CLPCoxxTxt_6)
		Me.BasePicClump.Controls.Add(Me._CLPCoyxTxt_6)
		Me.BasePicClump.Controls.Add(Me._CLPSpoxCmb_6)
		Me.BasePicClump.Controls.Add(Me._CLPSsxxTxt_6)
		Me.BasePicClump.Controls.Add(Me._CLPSsyxTxt_6)
		Me.BasePicClump.Controls.Add(Me._CLPDzxxTxt_6)
		Me.BasePicClump.Controls.Add(Me._CLPDzyxTxt_6)
		Me.BasePicClump.Controls.Add(Me._ClumpChk_7)
		Me.BasePicClump.Controls.Add(Me._CLPChkCmb_7)
		Me.BasePicClump.Controls.Add(Me._CLPCltxCmb_7)
		Me.BasePicClump.Controls.Add(Me._CLPPsxxTxt_7)
		Me.BasePicClump.Controls.Add(Me._CLPPsyxTxt_7)
		Me.BasePicClump.Controls.Add(Me._CLPSzxxTxt_7)
		Me.BasePicClump.Controls.Add(Me._CLPSzyxTxt_7)
		Me.BasePicClump.Controls.Add(Me._CLPCoxxTxt_7)
		Me.BasePicClump.Controls.Add(Me._CLPCoyxTxt_7)
		Me.BasePicClump.Controls.Add(Me._CLPSpoxCmb_7)
		Me.BasePicClump.Controls.Add(Me._CLPSsxxTxt_7)
		Me.BasePicClump.Controls.Add(Me._CLPSsyxTxt_7)
		Me.BasePicClump.Controls.Add(Me._CLPDzxxTxt_7)
		Me.BasePicClump.Controls.Add(Me._CLPDzyxTxt_7)
		Me.BasePicClump.Controls.Add(Me._Label1_0)
		Me.BasePicClump.Controls.Add(Me._Label1_1)
		Me.BasePicClump.Controls.Add(Me._Label1_2)
		Me.BasePicClump.Controls.Add(Me._Label1_3)
		Me.BasePicClump.Controls.Add(Me._Label1_4)
		Me.BasePicClump.Controls.Add(Me._Label1_5)
		Me.BasePicClump.Controls.Add(Me._Label1_6)
		Me.BasePicClump.Controls.Add(Me._Label1_7)
		Me.BasePicClump.Controls.Add(Me._Label1_8)
		Me.BasePicClump.Controls.Add(Me._Label1_9)
		Me.BasePicClump.Controls.Add(Me._Label1_10)
		Me.BasePicClump.Controls.Add(Me._Label1_11)
		Me.BasePicClump.Controls.Add(Me._Label1_12)
		Me.BasePicClump.Controls.Add(Me._Label1_13)
		Me.BasePicClump.Controls.Add(Me._Label1_14)
		Me.BasePicClump.Controls.Add(Me._Label1_15)
		Me.BasePicClump.Controls.Add(Me._Label1_16)
		Me.BasePicClump.Controls.Add(Me._Label1_17)
		Me.BasePicClump.Controls.Add(Me._Label1_18)
		Me.BasePicClump.Controls.Add(Me._Label1_19)
		Me.BasePicClump.Controls.Add(Me._Label1_20)
		Me.BasePicClump.Controls.Add(Me._Label1_21)
		Me.BasePicClump.Controls.Add(Me._Label1_22)
		Me.BasePicClump.Controls.Add(Me._Label1_23)
		Me.BasePicClump.Controls.Add(Me._Label1_24)
		Me.BasePicClump.Controls.Add(Me._Label1_25)
		Me.BasePicClump.Location = New System.Drawing.Point(8, 24)
		Me.BasePicClump.Name = "BasePicClump"
		Me.BasePicClump.Size = New System.Drawing.Size(680, 354)
		Me.BasePicClump.TabIndex = 0
		'
		'_ClumpChk_0
		'
		Me.ClumpChk.SetIndex(Me._ClumpChk_0, CType(0, Short))
		Me._ClumpChk_0.Location = New System.Drawing.Point(128, 8)
		Me._ClumpChk_0.Name = "_ClumpChk_0"
		Me._ClumpChk_0.Size = New System.Drawing.Size(13, 13)
		Me._ClumpChk_0.TabIndex = 0
		'
		'_CLPChkCmb_0
		'
		Me._CLPChkCmb_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPChkCmb.SetIndex(Me._CLPChkCmb_0, CType(0, Short))
		Me._CLPChkCmb_0.Location = New System.Drawing.Point(128, 32)
		Me._CLPChkCmb_0.Name = "_CLPChkCmb_0"
		Me._CLPChkCmb_0.Size = New System.Drawing.Size(64, 21)
		Me._CLPChkCmb_0.TabIndex = 1
		'
		'_CLPCltxCmb_0
		'
		Me._CLPCltxCmb_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPCltxCmb.SetIndex(Me._CLPCltxCmb_0, CType(0, Short))
		Me._CLPCltxCmb_0.Location = New System.Drawing.Point(128, 56)
		Me._CLPCltxCmb_0.Name = "_CLPCltxCmb_0"
		Me._CLPCltxCmb_0.Size = New System.Drawing.Size(64, 21)
		Me._CLPCltxCmb_0.TabIndex = 2
		'
		'_CLPPsxxTxt_0
		'
		Me.CLPPsxxTxt.SetIndex(Me._CLPPsxxTxt_0, CType(0, Short))
		Me._CLPPsxxTxt_0.Location = New System.Drawing.Point(128, 80)
		Me._CLPPsxxTxt_0.Name = "_CLPPsxxTxt_0"
		Me._CLPPsxxTxt_0.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsxxTxt_0.TabIndex = 3
		Me._CLPPsxxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPPsyxTxt_0
		'
		Me.CLPPsyxTxt.SetIndex(Me._CLPPsyxTxt_0, CType(0, Short))
		Me._CLPPsyxTxt_0.Location = New System.Drawing.Point(128, 104)
		Me._CLPPsyxTxt_0.Name = "_CLPPsyxTxt_0"
		Me._CLPPsyxTxt_0.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsyxTxt_0.TabIndex = 4
		Me._CLPPsyxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzxxTxt_0
		'
		Me.CLPSzxxTxt.SetIndex(Me._CLPSzxxTxt_0, CType(0, Short))
		Me._CLPSzxxTxt_0.Location = New System.Drawing.Point(128, 128)
		Me._CLPSzxxTxt_0.Name = "_CLPSzxxTxt_0"
		Me._CLPSzxxTxt_0.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzxxTxt_0.TabIndex = 5
		Me._CLPSzxxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzyxTxt_0
		'
		Me.CLPSzyxTxt.SetIndex(Me._CLPSzyxTxt_0, CType(0, Short))
		Me._CLPSzyxTxt_0.Location = New System.Drawing.Point(128, 152)
		Me._CLPSzyxTxt_0.Name = "_CLPSzyxTxt_0"
		Me._CLPSzyxTxt_0.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzyxTxt_0.TabIndex = 6
		Me._CLPSzyxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoxxTxt_0
		'
		Me.CLPCoxxTxt.SetIndex(Me._CLPCoxxTxt_0, CType(0, Short))
		Me._CLPCoxxTxt_0.Location = New System.Drawing.Point(128, 176)
		Me._CLPCoxxTxt_0.Name = "_CLPCoxxTxt_0"
		Me._CLPCoxxTxt_0.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoxxTxt_0.TabIndex = 7
		Me._CLPCoxxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoyxTxt_0
		'
		Me.CLPCoyxTxt.SetIndex(Me._CLPCoyxTxt_0, CType(0, Short))
		Me._CLPCoyxTxt_0.Location = New System.Drawing.Point(128, 200)
		Me._CLPCoyxTxt_0.Name = "_CLPCoyxTxt_0"
		Me._CLPCoyxTxt_0.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoyxTxt_0.TabIndex = 8
		Me._CLPCoyxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSpoxCmb_0
		'
		Me._CLPSpoxCmb_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPSpoxCmb.SetIndex(Me._CLPSpoxCmb_0, CType(0, Short))
		Me._CLPSpoxCmb_0.Location = New System.Drawing.Point(128, 224)
		Me._CLPSpoxCmb_0.Name = "_CLPSpoxCmb_0"
		Me._CLPSpoxCmb_0.Size = New System.Drawing.Size(64, 21)
		Me._CLPSpoxCmb_0.TabIndex = 9
		'
		'_CLPSsxxTxt_0
		'
		Me.CLPSsxxTxt.SetIndex(Me._CLPSsxxTxt_0, CType(0, Short))
		Me._CLPSsxxTxt_0.Location = New System.Drawing.Point(128, 248)
		Me._CLPSsxxTxt_0.Name = "_CLPSsxxTxt_0"
		Me._CLPSsxxTxt_0.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsxxTxt_0.TabIndex = 10
		Me._CLPSsxxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSsyxTxt_0
		'
		Me.CLPSsyxTxt.SetIndex(Me._CLPSsyxTxt_0, CType(0, Short))
		Me._CLPSsyxTxt_0.Location = New System.Drawing.Point(128, 272)
		Me._CLPSsyxTxt_0.Name = "_CLPSsyxTxt_0"
		Me._CLPSsyxTxt_0.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsyxTxt_0.TabIndex = 11
		Me._CLPSsyxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzxxTxt_0
		'
		Me.CLPDzxxTxt.SetIndex(Me._CLPDzxxTxt_0, CType(0, Short))
		Me._CLPDzxxTxt_0.Location = New System.Drawing.Point(128, 296)
		Me._CLPDzxxTxt_0.Name = "_CLPDzxxTxt_0"
		Me._CLPDzxxTxt_0.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzxxTxt_0.TabIndex = 12
		Me._CLPDzxxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzyxTxt_0
		'
		Me.CLPDzyxTxt.SetIndex(Me._CLPDzyxTxt_0, CType(0, Short))
		Me._CLPDzyxTxt_0.Location = New System.Drawing.Point(128, 320)
		Me._CLPDzyxTxt_0.Name = "_CLPDzyxTxt_0"
		Me._CLPDzyxTxt_0.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzyxTxt_0.TabIndex = 13
		Me._CLPDzyxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_ClumpChk_1
		'
		Me.ClumpChk.SetIndex(Me._ClumpChk_1, CType(1, Short))
		Me._ClumpChk_1.Location = New System.Drawing.Point(196, 8)
		Me._ClumpChk_1.Name = "_ClumpChk_1"
		Me._ClumpChk_1.Size = New System.Drawing.Size(13, 13)
		Me._ClumpChk_1.TabIndex = 14
		'
		'_CLPChkCmb_1
		'
		Me._CLPChkCmb_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPChkCmb.SetIndex(Me._CLPChkCmb_1, CType(1, Short))
		Me._CLPChkCmb_1.Location = New System.Drawing.Point(196, 32)
		Me._CLPChkCmb_1.Name = "_CLPChkCmb_1"
		Me._CLPChkCmb_1.Size = New System.Drawing.Size(64, 21)
		Me._CLPChkCmb_1.TabIndex = 15
		'
		'_CLPCltxCmb_1
		'
		Me._CLPCltxCmb_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPCltxCmb.SetIndex(Me._CLPCltxCmb_1, CType(1, Short))
		Me._CLPCltxCmb_1.Location = New System.Drawing.Point(196, 56)
		Me._CLPCltxCmb_1.Name = "_CLPCltxCmb_1"
		Me._CLPCltxCmb_1.Size = New System.Drawing.Size(64, 21)
		Me._CLPCltxCmb_1.TabIndex = 16
		'
		'_CLPPsxxTxt_1
		'
		Me.CLPPsxxTxt.SetIndex(Me._CLPPsxxTxt_1, CType(1, Short))
		Me._CLPPsxxTxt_1.Location = New System.Drawing.Point(196, 80)
		Me._CLPPsxxTxt_1.Name = "_CLPPsxxTxt_1"
		Me._CLPPsxxTxt_1.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsxxTxt_1.TabIndex = 17
		Me._CLPPsxxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPPsyxTxt_1
		'
		Me.CLPPsyxTxt.SetIndex(Me._CLPPsyxTxt_1, CType(1, Short))
		Me._CLPPsyxTxt_1.Location = New System.Drawing.Point(196, 104)
		Me._CLPPsyxTxt_1.Name = "_CLPPsyxTxt_1"
		Me._CLPPsyxTxt_1.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsyxTxt_1.TabIndex = 18
		Me._CLPPsyxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzxxTxt_1
		'
		Me.CLPSzxxTxt.SetIndex(Me._CLPSzxxTxt_1, CType(1, Short))
		Me._CLPSzxxTxt_1.Location = New System.Drawing.Point(196, 128)
		Me._CLPSzxxTxt_1.Name = "_CLPSzxxTxt_1"
		Me._CLPSzxxTxt_1.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzxxTxt_1.TabIndex = 19
		Me._CLPSzxxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzyxTxt_1
		'
		Me.CLPSzyxTxt.SetIndex(Me._CLPSzyxTxt_1, CType(1, Short))
		Me._CLPSzyxTxt_1.Location = New System.Drawing.Point(196, 152)
		Me._CLPSzyxTxt_1.Name = "_CLPSzyxTxt_1"
		Me._CLPSzyxTxt_1.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzyxTxt_1.TabIndex = 20
		Me._CLPSzyxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoxxTxt_1
		'
		Me.CLPCoxxTxt.SetIndex(Me._CLPCoxxTxt_1, CType(1, Short))
		Me._CLPCoxxTxt_1.Location = New System.Drawing.Point(196, 176)
		Me._CLPCoxxTxt_1.Name = "_CLPCoxxTxt_1"
		Me._CLPCoxxTxt_1.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoxxTxt_1.TabIndex = 21
		Me._CLPCoxxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoyxTxt_1
		'
		Me.CLPCoyxTxt.SetIndex(Me._CLPCoyxTxt_1, CType(1, Short))
		Me._CLPCoyxTxt_1.Location = New System.Drawing.Point(196, 200)
		Me._CLPCoyxTxt_1.Name = "_CLPCoyxTxt_1"
		Me._CLPCoyxTxt_1.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoyxTxt_1.TabIndex = 22
		Me._CLPCoyxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSpoxCmb_1
		'
		Me._CLPSpoxCmb_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPSpoxCmb.SetIndex(Me._CLPSpoxCmb_1, CType(1, Short))
		Me._CLPSpoxCmb_1.Location = New System.Drawing.Point(196, 224)
		Me._CLPSpoxCmb_1.Name = "_CLPSpoxCmb_1"
		Me._CLPSpoxCmb_1.Size = New System.Drawing.Size(64, 21)
		Me._CLPSpoxCmb_1.TabIndex = 23
		'
		'_CLPSsxxTxt_1
		'
		Me.CLPSsxxTxt.SetIndex(Me._CLPSsxxTxt_1, CType(1, Short))
		Me._CLPSsxxTxt_1.Location = New System.Drawing.Point(196, 248)
		Me._CLPSsxxTxt_1.Name = "_CLPSsxxTxt_1"
		Me._CLPSsxxTxt_1.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsxxTxt_1.TabIndex = 24
		Me._CLPSsxxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSsyxTxt_1
		'
		Me.CLPSsyxTxt.SetIndex(Me._CLPSsyxTxt_1, CType(1, Short))
		Me._CLPSsyxTxt_1.Location = New System.Drawing.Point(196, 272)
		Me._CLPSsyxTxt_1.Name = "_CLPSsyxTxt_1"
		Me._CLPSsyxTxt_1.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsyxTxt_1.TabIndex = 25
		Me._CLPSsyxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzxxTxt_1
		'
		Me.CLPDzxxTxt.SetIndex(Me._CLPDzxxTxt_1, CType(1, Short))
		Me._CLPDzxxTxt_1.Location = New System.Drawing.Point(196, 296)
		Me._CLPDzxxTxt_1.Name = "_CLPDzxxTxt_1"
		Me._CLPDzxxTxt_1.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzxxTxt_1.TabIndex = 26
		Me._CLPDzxxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzyxTxt_1
		'
		Me.CLPDzyxTxt.SetIndex(Me._CLPDzyxTxt_1, CType(1, Short))
		Me._CLPDzyxTxt_1.Location = New System.Drawing.Point(196, 320)
		Me._CLPDzyxTxt_1.Name = "_CLPDzyxTxt_1"
		Me._CLPDzyxTxt_1.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzyxTxt_1.TabIndex = 27
		Me._CLPDzyxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_ClumpChk_2
		'
		Me.ClumpChk.SetIndex(Me._ClumpChk_2, CType(2, Short))
		Me._ClumpChk_2.Location = New System.Drawing.Point(264, 8)
		Me._ClumpChk_2.Name = "_ClumpChk_2"
		Me._ClumpChk_2.Size = New System.Drawing.Size(13, 13)
		Me._ClumpChk_2.TabIndex = 28
		'
		'_CLPChkCmb_2
		'
		Me._CLPChkCmb_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPChkCmb.SetIndex(Me._CLPChkCmb_2, CType(2, Short))
		Me._CLPChkCmb_2.Location = New System.Drawing.Point(264, 32)
		Me._CLPChkCmb_2.Name = "_CLPChkCmb_2"
		Me._CLPChkCmb_2.Size = New System.Drawing.Size(64, 21)
		Me._CLPChkCmb_2.TabIndex = 29
		'
		'_CLPCltxCmb_2
		'
		Me._CLPCltxCmb_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPCltxCmb.SetIndex(Me._CLPCltxCmb_2, CType(2, Short))
		Me._CLPCltxCmb_2.Location = New System.Drawing.Point(264, 56)
		Me._CLPCltxCmb_2.Name = "_CLPCltxCmb_2"
		Me._CLPCltxCmb_2.Size = New System.Drawing.Size(64, 21)
		Me._CLPCltxCmb_2.TabIndex = 30
		'
		'_CLPPsxxTxt_2
		'
		Me.CLPPsxxTxt.SetIndex(Me._CLPPsxxTxt_2, CType(2, Short))
		Me._CLPPsxxTxt_2.Location = New System.Drawing.Point(264, 80)
		Me._CLPPsxxTxt_2.Name = "_CLPPsxxTxt_2"
		Me._CLPPsxxTxt_2.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsxxTxt_2.TabIndex = 31
		Me._CLPPsxxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPPsyxTxt_2
		'
		Me.CLPPsyxTxt.SetIndex(Me._CLPPsyxTxt_2, CType(2, Short))
		Me._CLPPsyxTxt_2.Location = New System.Drawing.Point(264, 104)
		Me._CLPPsyxTxt_2.Name = "_CLPPsyxTxt_2"
		Me._CLPPsyxTxt_2.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsyxTxt_2.TabIndex = 32
		Me._CLPPsyxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzxxTxt_2
		'
		Me.CLPSzxxTxt.SetIndex(Me._CLPSzxxTxt_2, CType(2, Short))
		Me._CLPSzxxTxt_2.Location = New System.Drawing.Point(264, 128)
		Me._CLPSzxxTxt_2.Name = "_CLPSzxxTxt_2"
		Me._CLPSzxxTxt_2.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzxxTxt_2.TabIndex = 33
		Me._CLPSzxxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzyxTxt_2
		'
		Me.CLPSzyxTxt.SetIndex(Me._CLPSzyxTxt_2, CType(2, Short))
		Me._CLPSzyxTxt_2.Location = New System.Drawing.Point(264, 152)
		Me._CLPSzyxTxt_2.Name = "_CLPSzyxTxt_2"
		Me._CLPSzyxTxt_2.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzyxTxt_2.TabIndex = 34
		Me._CLPSzyxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoxxTxt_2
		'
		Me.CLPCoxxTxt.SetIndex(Me._CLPCoxxTxt_2, CType(2, Short))
		Me._CLPCoxxTxt_2.Location = New System.Drawing.Point(264, 176)
		Me._CLPCoxxTxt_2.Name = "_CLPCoxxTxt_2"
		Me._CLPCoxxTxt_2.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoxxTxt_2.TabIndex = 35
		Me._CLPCoxxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoyxTxt_2
		'
		Me.CLPCoyxTxt.SetIndex(Me._CLPCoyxTxt_2, CType(2, Short))
		Me._CLPCoyxTxt_2.Location = New System.Drawing.Point(264, 200)
		Me._CLPCoyxTxt_2.Name = "_CLPCoyxTxt_2"
		Me._CLPCoyxTxt_2.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoyxTxt_2.TabIndex = 36
		Me._CLPCoyxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSpoxCmb_2
		'
		Me._CLPSpoxCmb_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPSpoxCmb.SetIndex(Me._CLPSpoxCmb_2, CType(2, Short))
		Me._CLPSpoxCmb_2.Location = New System.Drawing.Point(264, 224)
		Me._CLPSpoxCmb_2.Name = "_CLPSpoxCmb_2"
		Me._CLPSpoxCmb_2.Size = New System.Drawing.Size(64, 21)
		Me._CLPSpoxCmb_2.TabIndex = 37
		'
		'_CLPSsxxTxt_2
		'
		Me.CLPSsxxTxt.SetIndex(Me._CLPSsxxTxt_2, CType(2, Short))
		Me._CLPSsxxTxt_2.Location = New System.Drawing.Point(264, 248)
		Me._CLPSsxxTxt_2.Name = "_CLPSsxxTxt_2"
		Me._CLPSsxxTxt_2.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsxxTxt_2.TabIndex = 38
		Me._CLPSsxxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSsyxTxt_2
		'
		Me.CLPSsyxTxt.SetIndex(Me._CLPSsyxTxt_2, CType(2, Short))
		Me._CLPSsyxTxt_2.Location = New System.Drawing.Point(264, 272)
		Me._CLPSsyxTxt_2.Name = "_CLPSsyxTxt_2"
		Me._CLPSsyxTxt_2.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsyxTxt_2.TabIndex = 39
		Me._CLPSsyxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzxxTxt_2
		'
		Me.CLPDzxxTxt.SetIndex(Me._CLPDzxxTxt_2, CType(2, Short))
		Me._CLPDzxxTxt_2.Location = New System.Drawing.Point(264, 296)
		Me._CLPDzxxTxt_2.Name = "_CLPDzxxTxt_2"
		Me._CLPDzxxTxt_2.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzxxTxt_2.TabIndex = 40
		Me._CLPDzxxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzyxTxt_2
		'
		Me.CLPDzyxTxt.SetIndex(Me._CLPDzyxTxt_2, CType(2, Short))
		Me._CLPDzyxTxt_2.Location = New System.Drawing.Point(264, 320)
		Me._CLPDzyxTxt_2.Name = "_CLPDzyxTxt_2"
		Me._CLPDzyxTxt_2.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzyxTxt_2.TabIndex = 41
		Me._CLPDzyxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_ClumpChk_3
		'
		Me.ClumpChk.SetIndex(Me._ClumpChk_3, CType(3, Short))
		Me._ClumpChk_3.Location = New System.Drawing.Point(332, 8)
		Me._ClumpChk_3.Name = "_ClumpChk_3"
		Me._ClumpChk_3.Size = New System.Drawing.Size(13, 13)
		Me._ClumpChk_3.TabIndex = 42
		'
		'_CLPChkCmb_3
		'
		Me._CLPChkCmb_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPChkCmb.SetIndex(Me._CLPChkCmb_3, CType(3, Short))
		Me._CLPChkCmb_3.Location = New System.Drawing.Point(332, 32)
		Me._CLPChkCmb_3.Name = "_CLPChkCmb_3"
		Me._CLPChkCmb_3.Size = New System.Drawing.Size(64, 21)
		Me._CLPChkCmb_3.TabIndex = 43
		'
		'_CLPCltxCmb_3
		'
		Me._CLPCltxCmb_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPCltxCmb.SetIndex(Me._CLPCltxCmb_3, CType(3, Short))
		Me._CLPCltxCmb_3.Location = New System.Drawing.Point(332, 56)
		Me._CLPCltxCmb_3.Name = "_CLPCltxCmb_3"
		Me._CLPCltxCmb_3.Size = New System.Drawing.Size(64, 21)
		Me._CLPCltxCmb_3.TabIndex = 44
		'
		'_CLPPsxxTxt_3
		'
		Me.CLPPsxxTxt.SetIndex(Me._CLPPsxxTxt_3, CType(3, Short))
		Me._CLPPsxxTxt_3.Location = New System.Drawing.Point(332, 80)
		Me._CLPPsxxTxt_3.Name = "_CLPPsxxTxt_3"
		Me._CLPPsxxTxt_3.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsxxTxt_3.TabIndex = 45
		Me._CLPPsxxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPPsyxTxt_3
		'
		Me.CLPPsyxTxt.SetIndex(Me._CLPPsyxTxt_3, CType(3, Short))
		Me._CLPPsyxTxt_3.Location = New System.Drawing.Point(332, 104)
		Me._CLPPsyxTxt_3.Name = "_CLPPsyxTxt_3"
		Me._CLPPsyxTxt_3.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsyxTxt_3.TabIndex = 46
		Me._CLPPsyxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzxxTxt_3
		'
		Me.CLPSzxxTxt.SetIndex(Me._CLPSzxxTxt_3, CType(3, Short))
		Me._CLPSzxxTxt_3.Location = New System.Drawing.Point(332, 128)
		Me._CLPSzxxTxt_3.Name = "_CLPSzxxTxt_3"
		Me._CLPSzxxTxt_3.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzxxTxt_3.TabIndex = 47
		Me._CLPSzxxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzyxTxt_3
		'
		Me.CLPSzyxTxt.SetIndex(Me._CLPSzyxTxt_3, CType(3, Short))
		Me._CLPSzyxTxt_3.Location = New System.Drawing.Point(332, 152)
		Me._CLPSzyxTxt_3.Name = "_CLPSzyxTxt_3"
		Me._CLPSzyxTxt_3.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzyxTxt_3.TabIndex = 48
		Me._CLPSzyxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoxxTxt_3
		'
		Me.CLPCoxxTxt.SetIndex(Me._CLPCoxxTxt_3, CType(3, Short))
		Me._CLPCoxxTxt_3.Location = New System.Drawing.Point(332, 176)
		Me._CLPCoxxTxt_3.Name = "_CLPCoxxTxt_3"
		Me._CLPCoxxTxt_3.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoxxTxt_3.TabIndex = 49
		Me._CLPCoxxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoyxTxt_3
		'
		Me.CLPCoyxTxt.SetIndex(Me._CLPCoyxTxt_3, CType(3, Short))
		Me._CLPCoyxTxt_3.Location = New System.Drawing.Point(332, 200)
		Me._CLPCoyxTxt_3.Name = "_CLPCoyxTxt_3"
		Me._CLPCoyxTxt_3.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoyxTxt_3.TabIndex = 50
		Me._CLPCoyxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSpoxCmb_3
		'
		Me._CLPSpoxCmb_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPSpoxCmb.SetIndex(Me._CLPSpoxCmb_3, CType(3, Short))
		Me._CLPSpoxCmb_3.Location = New System.Drawing.Point(332, 224)
		Me._CLPSpoxCmb_3.Name = "_CLPSpoxCmb_3"
		Me._CLPSpoxCmb_3.Size = New System.Drawing.Size(64, 21)
		Me._CLPSpoxCmb_3.TabIndex = 51
		'
		'_CLPSsxxTxt_3
		'
		Me.CLPSsxxTxt.SetIndex(Me._CLPSsxxTxt_3, CType(3, Short))
		Me._CLPSsxxTxt_3.Location = New System.Drawing.Point(332, 248)
		Me._CLPSsxxTxt_3.Name = "_CLPSsxxTxt_3"
		Me._CLPSsxxTxt_3.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsxxTxt_3.TabIndex = 52
		Me._CLPSsxxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSsyxTxt_3
		'
		Me.CLPSsyxTxt.SetIndex(Me._CLPSsyxTxt_3, CType(3, Short))
		Me._CLPSsyxTxt_3.Location = New System.Drawing.Point(332, 272)
		Me._CLPSsyxTxt_3.Name = "_CLPSsyxTxt_3"
		Me._CLPSsyxTxt_3.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsyxTxt_3.TabIndex = 53
		Me._CLPSsyxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzxxTxt_3
		'
		Me.CLPDzxxTxt.SetIndex(Me._CLPDzxxTxt_3, CType(3, Short))
		Me._CLPDzxxTxt_3.Location = New System.Drawing.Point(332, 296)
		Me._CLPDzxxTxt_3.Name = "_CLPDzxxTxt_3"
		Me._CLPDzxxTxt_3.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzxxTxt_3.TabIndex = 54
		Me._CLPDzxxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzyxTxt_3
		'
		Me.CLPDzyxTxt.SetIndex(Me._CLPDzyxTxt_3, CType(3, Short))
		Me._CLPDzyxTxt_3.Location = New System.Drawing.Point(332, 320)
		Me._CLPDzyxTxt_3.Name = "_CLPDzyxTxt_3"
		Me._CLPDzyxTxt_3.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzyxTxt_3.TabIndex = 55
		Me._CLPDzyxTxt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_ClumpChk_4
		'
		Me.ClumpChk.SetIndex(Me._ClumpChk_4, CType(4, Short))
		Me._ClumpChk_4.Location = New System.Drawing.Point(400, 8)
		Me._ClumpChk_4.Name = "_ClumpChk_4"
		Me._ClumpChk_4.Size = New System.Drawing.Size(13, 13)
		Me._ClumpChk_4.TabIndex = 56
		'
		'_CLPChkCmb_4
		'
		Me._CLPChkCmb_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPChkCmb.SetIndex(Me._CLPChkCmb_4, CType(4, Short))
		Me._CLPChkCmb_4.Location = New System.Drawing.Point(400, 32)
		Me._CLPChkCmb_4.Name = "_CLPChkCmb_4"
		Me._CLPChkCmb_4.Size = New System.Drawing.Size(64, 21)
		Me._CLPChkCmb_4.TabIndex = 57
		'
		'_CLPCltxCmb_4
		'
		Me._CLPCltxCmb_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPCltxCmb.SetIndex(Me._CLPCltxCmb_4, CType(4, Short))
		Me._CLPCltxCmb_4.Location = New System.Drawing.Point(400, 56)
		Me._CLPCltxCmb_4.Name = "_CLPCltxCmb_4"
		Me._CLPCltxCmb_4.Size = New System.Drawing.Size(64, 21)
		Me._CLPCltxCmb_4.TabIndex = 58
		'
		'_CLPPsxxTxt_4
		'
		Me.CLPPsxxTxt.SetIndex(Me._CLPPsxxTxt_4, CType(4, Short))
		Me._CLPPsxxTxt_4.Location = New System.Drawing.Point(400, 80)
		Me._CLPPsxxTxt_4.Name = "_CLPPsxxTxt_4"
		Me._CLPPsxxTxt_4.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsxxTxt_4.TabIndex = 59
		Me._CLPPsxxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPPsyxTxt_4
		'
		Me.CLPPsyxTxt.SetIndex(Me._CLPPsyxTxt_4, CType(4, Short))
		Me._CLPPsyxTxt_4.Location = New System.Drawing.Point(400, 104)
		Me._CLPPsyxTxt_4.Name = "_CLPPsyxTxt_4"
		Me._CLPPsyxTxt_4.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsyxTxt_4.TabIndex = 60
		Me._CLPPsyxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzxxTxt_4
		'
		Me.CLPSzxxTxt.SetIndex(Me._CLPSzxxTxt_4, CType(4, Short))
		Me._CLPSzxxTxt_4.Location = New System.Drawing.Point(400, 128)
		Me._CLPSzxxTxt_4.Name = "_CLPSzxxTxt_4"
		Me._CLPSzxxTxt_4.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzxxTxt_4.TabIndex = 61
		Me._CLPSzxxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzyxTxt_4
		'
		Me.CLPSzyxTxt.SetIndex(Me._CLPSzyxTxt_4, CType(4, Short))
		Me._CLPSzyxTxt_4.Location = New System.Drawing.Point(400, 152)
		Me._CLPSzyxTxt_4.Name = "_CLPSzyxTxt_4"
		Me._CLPSzyxTxt_4.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzyxTxt_4.TabIndex = 62
		Me._CLPSzyxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoxxTxt_4
		'
		Me.CLPCoxxTxt.SetIndex(Me._CLPCoxxTxt_4, CType(4, Short))
		Me._CLPCoxxTxt_4.Location = New System.Drawing.Point(400, 176)
		Me._CLPCoxxTxt_4.Name = "_CLPCoxxTxt_4"
		Me._CLPCoxxTxt_4.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoxxTxt_4.TabIndex = 63
		Me._CLPCoxxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoyxTxt_4
		'
		Me.CLPCoyxTxt.SetIndex(Me._CLPCoyxTxt_4, CType(4, Short))
		Me._CLPCoyxTxt_4.Location = New System.Drawing.Point(400, 200)
		Me._CLPCoyxTxt_4.Name = "_CLPCoyxTxt_4"
		Me._CLPCoyxTxt_4.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoyxTxt_4.TabIndex = 64
		Me._CLPCoyxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSpoxCmb_4
		'
		Me._CLPSpoxCmb_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPSpoxCmb.SetIndex(Me._CLPSpoxCmb_4, CType(4, Short))
		Me._CLPSpoxCmb_4.Location = New System.Drawing.Point(400, 224)
		Me._CLPSpoxCmb_4.Name = "_CLPSpoxCmb_4"
		Me._CLPSpoxCmb_4.Size = New System.Drawing.Size(64, 21)
		Me._CLPSpoxCmb_4.TabIndex = 65
		'
		'_CLPSsxxTxt_4
		'
		Me.CLPSsxxTxt.SetIndex(Me._CLPSsxxTxt_4, CType(4, Short))
		Me._CLPSsxxTxt_4.Location = New System.Drawing.Point(400, 248)
		Me._CLPSsxxTxt_4.Name = "_CLPSsxxTxt_4"
		Me._CLPSsxxTxt_4.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsxxTxt_4.TabIndex = 66
		Me._CLPSsxxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSsyxTxt_4
		'
		Me.CLPSsyxTxt.SetIndex(Me._CLPSsyxTxt_4, CType(4, Short))
		Me._CLPSsyxTxt_4.Location = New System.Drawing.Point(400, 272)
		Me._CLPSsyxTxt_4.Name = "_CLPSsyxTxt_4"
		Me._CLPSsyxTxt_4.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsyxTxt_4.TabIndex = 67
		Me._CLPSsyxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzxxTxt_4
		'
		Me.CLPDzxxTxt.SetIndex(Me._CLPDzxxTxt_4, CType(4, Short))
		Me._CLPDzxxTxt_4.Location = New System.Drawing.Point(400, 296)
		Me._CLPDzxxTxt_4.Name = "_CLPDzxxTxt_4"
		Me._CLPDzxxTxt_4.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzxxTxt_4.TabIndex = 68
		Me._CLPDzxxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzyxTxt_4
		'
		Me.CLPDzyxTxt.SetIndex(Me._CLPDzyxTxt_4, CType(4, Short))
		Me._CLPDzyxTxt_4.Location = New System.Drawing.Point(400, 320)
		Me._CLPDzyxTxt_4.Name = "_CLPDzyxTxt_4"
		Me._CLPDzyxTxt_4.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzyxTxt_4.TabIndex = 69
		Me._CLPDzyxTxt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_ClumpChk_5
		'
		Me.ClumpChk.SetIndex(Me._ClumpChk_5, CType(5, Short))
		Me._ClumpChk_5.Location = New System.Drawing.Point(468, 8)
		Me._ClumpChk_5.Name = "_ClumpChk_5"
		Me._ClumpChk_5.Size = New System.Drawing.Size(13, 13)
		Me._ClumpChk_5.TabIndex = 70
		'
		'_CLPChkCmb_5
		'
		Me._CLPChkCmb_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPChkCmb.SetIndex(Me._CLPChkCmb_5, CType(5, Short))
		Me._CLPChkCmb_5.Location = New System.Drawing.Point(468, 32)
		Me._CLPChkCmb_5.Name = "_CLPChkCmb_5"
		Me._CLPChkCmb_5.Size = New System.Drawing.Size(64, 21)
		Me._CLPChkCmb_5.TabIndex = 71
		'
		'_CLPCltxCmb_5
		'
		Me._CLPCltxCmb_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPCltxCmb.SetIndex(Me._CLPCltxCmb_5, CType(5, Short))
		Me._CLPCltxCmb_5.Location = New System.Drawing.Point(468, 56)
		Me._CLPCltxCmb_5.Name = "_CLPCltxCmb_5"
		Me._CLPCltxCmb_5.Size = New System.Drawing.Size(64, 21)
		Me._CLPCltxCmb_5.TabIndex = 72
		'
		'_CLPPsxxTxt_5
		'
		Me.CLPPsxxTxt.SetIndex(Me._CLPPsxxTxt_5, CType(5, Short))
		Me._CLPPsxxTxt_5.Location = New System.Drawing.Point(468, 80)
		Me._CLPPsxxTxt_5.Name = "_CLPPsxxTxt_5"
		Me._CLPPsxxTxt_5.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsxxTxt_5.TabIndex = 73
		Me._CLPPsxxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPPsyxTxt_5
		'
		Me.CLPPsyxTxt.SetIndex(Me._CLPPsyxTxt_5, CType(5, Short))
		Me._CLPPsyxTxt_5.Location = New System.Drawing.Point(468, 104)
		Me._CLPPsyxTxt_5.Name = "_CLPPsyxTxt_5"
		Me._CLPPsyxTxt_5.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsyxTxt_5.TabIndex = 74
		Me._CLPPsyxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzxxTxt_5
		'
		Me.CLPSzxxTxt.SetIndex(Me._CLPSzxxTxt_5, CType(5, Short))
		Me._CLPSzxxTxt_5.Location = New System.Drawing.Point(468, 128)
		Me._CLPSzxxTxt_5.Name = "_CLPSzxxTxt_5"
		Me._CLPSzxxTxt_5.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzxxTxt_5.TabIndex = 75
		Me._CLPSzxxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzyxTxt_5
		'
		Me.CLPSzyxTxt.SetIndex(Me._CLPSzyxTxt_5, CType(5, Short))
		Me._CLPSzyxTxt_5.Location = New System.Drawing.Point(468, 152)
		Me._CLPSzyxTxt_5.Name = "_CLPSzyxTxt_5"
		Me._CLPSzyxTxt_5.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzyxTxt_5.TabIndex = 76
		Me._CLPSzyxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoxxTxt_5
		'
		Me.CLPCoxxTxt.SetIndex(Me._CLPCoxxTxt_5, CType(5, Short))
		Me._CLPCoxxTxt_5.Location = New System.Drawing.Point(468, 176)
		Me._CLPCoxxTxt_5.Name = "_CLPCoxxTxt_5"
		Me._CLPCoxxTxt_5.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoxxTxt_5.TabIndex = 77
		Me._CLPCoxxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoyxTxt_5
		'
		Me.CLPCoyxTxt.SetIndex(Me._CLPCoyxTxt_5, CType(5, Short))
		Me._CLPCoyxTxt_5.Location = New System.Drawing.Point(468, 200)
		Me._CLPCoyxTxt_5.Name = "_CLPCoyxTxt_5"
		Me._CLPCoyxTxt_5.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoyxTxt_5.TabIndex = 78
		Me._CLPCoyxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSpoxCmb_5
		'
		Me._CLPSpoxCmb_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPSpoxCmb.SetIndex(Me._CLPSpoxCmb_5, CType(5, Short))
		Me._CLPSpoxCmb_5.Location = New System.Drawing.Point(468, 224)
		Me._CLPSpoxCmb_5.Name = "_CLPSpoxCmb_5"
		Me._CLPSpoxCmb_5.Size = New System.Drawing.Size(64, 21)
		Me._CLPSpoxCmb_5.TabIndex = 79
		'
		'_CLPSsxxTxt_5
		'
		Me.CLPSsxxTxt.SetIndex(Me._CLPSsxxTxt_5, CType(5, Short))
		Me._CLPSsxxTxt_5.Location = New System.Drawing.Point(468, 248)
		Me._CLPSsxxTxt_5.Name = "_CLPSsxxTxt_5"
		Me._CLPSsxxTxt_5.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsxxTxt_5.TabIndex = 80
		Me._CLPSsxxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSsyxTxt_5
		'
		Me.CLPSsyxTxt.SetIndex(Me._CLPSsyxTxt_5, CType(5, Short))
		Me._CLPSsyxTxt_5.Location = New System.Drawing.Point(468, 272)
		Me._CLPSsyxTxt_5.Name = "_CLPSsyxTxt_5"
		Me._CLPSsyxTxt_5.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsyxTxt_5.TabIndex = 81
		Me._CLPSsyxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzxxTxt_5
		'
		Me.CLPDzxxTxt.SetIndex(Me._CLPDzxxTxt_5, CType(5, Short))
		Me._CLPDzxxTxt_5.Location = New System.Drawing.Point(468, 296)
		Me._CLPDzxxTxt_5.Name = "_CLPDzxxTxt_5"
		Me._CLPDzxxTxt_5.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzxxTxt_5.TabIndex = 82
		Me._CLPDzxxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzyxTxt_5
		'
		Me.CLPDzyxTxt.SetIndex(Me._CLPDzyxTxt_5, CType(5, Short))
		Me._CLPDzyxTxt_5.Location = New System.Drawing.Point(468, 320)
		Me._CLPDzyxTxt_5.Name = "_CLPDzyxTxt_5"
		Me._CLPDzyxTxt_5.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzyxTxt_5.TabIndex = 83
		Me._CLPDzyxTxt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_ClumpChk_6
		'
		Me.ClumpChk.SetIndex(Me._ClumpChk_6, CType(6, Short))
		Me._ClumpChk_6.Location = New System.Drawing.Point(536, 8)
		Me._ClumpChk_6.Name = "_ClumpChk_6"
		Me._ClumpChk_6.Size = New System.Drawing.Size(13, 13)
		Me._ClumpChk_6.TabIndex = 84
		'
		'_CLPChkCmb_6
		'
		Me._CLPChkCmb_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPChkCmb.SetIndex(Me._CLPChkCmb_6, CType(6, Short))
		Me._CLPChkCmb_6.Location = New System.Drawing.Point(536, 32)
		Me._CLPChkCmb_6.Name = "_CLPChkCmb_6"
		Me._CLPChkCmb_6.Size = New System.Drawing.Size(64, 21)
		Me._CLPChkCmb_6.TabIndex = 85
		'
		'_CLPCltxCmb_6
		'
		Me._CLPCltxCmb_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPCltxCmb.SetIndex(Me._CLPCltxCmb_6, CType(6, Short))
		Me._CLPCltxCmb_6.Location = New System.Drawing.Point(536, 56)
		Me._CLPCltxCmb_6.Name = "_CLPCltxCmb_6"
		Me._CLPCltxCmb_6.Size = New System.Drawing.Size(64, 21)
		Me._CLPCltxCmb_6.TabIndex = 86
		'
		'_CLPPsxxTxt_6
		'
		Me.CLPPsxxTxt.SetIndex(Me._CLPPsxxTxt_6, CType(6, Short))
		Me._CLPPsxxTxt_6.Location = New System.Drawing.Point(536, 80)
		Me._CLPPsxxTxt_6.Name = "_CLPPsxxTxt_6"
		Me._CLPPsxxTxt_6.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsxxTxt_6.TabIndex = 87
		Me._CLPPsxxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPPsyxTxt_6
		'
		Me.CLPPsyxTxt.SetIndex(Me._CLPPsyxTxt_6, CType(6, Short))
		Me._CLPPsyxTxt_6.Location = New System.Drawing.Point(536, 104)
		Me._CLPPsyxTxt_6.Name = "_CLPPsyxTxt_6"
		Me._CLPPsyxTxt_6.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsyxTxt_6.TabIndex = 88
		Me._CLPPsyxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzxxTxt_6
		'
		Me.CLPSzxxTxt.SetIndex(Me._CLPSzxxTxt_6, CType(6, Short))
		Me._CLPSzxxTxt_6.Location = New System.Drawing.Point(536, 128)
		Me._CLPSzxxTxt_6.Name = "_CLPSzxxTxt_6"
		Me._CLPSzxxTxt_6.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzxxTxt_6.TabIndex = 89
		Me._CLPSzxxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzyxTxt_6
		'
		Me.CLPSzyxTxt.SetIndex(Me._CLPSzyxTxt_6, CType(6, Short))
		Me._CLPSzyxTxt_6.Location = New System.Drawing.Point(536, 152)
		Me._CLPSzyxTxt_6.Name = "_CLPSzyxTxt_6"
		Me._CLPSzyxTxt_6.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzyxTxt_6.TabIndex = 90
		Me._CLPSzyxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoxxTxt_6
		'
		Me.CLPCoxxTxt.SetIndex(Me._CLPCoxxTxt_6, CType(6, Short))
		Me._CLPCoxxTxt_6.Location = New System.Drawing.Point(536, 176)
		Me._CLPCoxxTxt_6.Name = "_CLPCoxxTxt_6"
		Me._CLPCoxxTxt_6.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoxxTxt_6.TabIndex = 91
		Me._CLPCoxxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoyxTxt_6
		'
		Me.CLPCoyxTxt.SetIndex(Me._CLPCoyxTxt_6, CType(6, Short))
		Me._CLPCoyxTxt_6.Location = New System.Drawing.Point(536, 200)
		Me._CLPCoyxTxt_6.Name = "_CLPCoyxTxt_6"
		Me._CLPCoyxTxt_6.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoyxTxt_6.TabIndex = 92
		Me._CLPCoyxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSpoxCmb_6
		'
		Me._CLPSpoxCmb_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPSpoxCmb.SetIndex(Me._CLPSpoxCmb_6, CType(6, Short))
		Me._CLPSpoxCmb_6.Location = New System.Drawing.Point(536, 224)
		Me._CLPSpoxCmb_6.Name = "_CLPSpoxCmb_6"
		Me._CLPSpoxCmb_6.Size = New System.Drawing.Size(64, 21)
		Me._CLPSpoxCmb_6.TabIndex = 93
		'
		'_CLPSsxxTxt_6
		'
		Me.CLPSsxxTxt.SetIndex(Me._CLPSsxxTxt_6, CType(6, Short))
		Me._CLPSsxxTxt_6.Location = New System.Drawing.Point(536, 248)
		Me._CLPSsxxTxt_6.Name = "_CLPSsxxTxt_6"
		Me._CLPSsxxTxt_6.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsxxTxt_6.TabIndex = 94
		Me._CLPSsxxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSsyxTxt_6
		'
		Me.CLPSsyxTxt.SetIndex(Me._CLPSsyxTxt_6, CType(6, Short))
		Me._CLPSsyxTxt_6.Location = New System.Drawing.Point(536, 272)
		Me._CLPSsyxTxt_6.Name = "_CLPSsyxTxt_6"
		Me._CLPSsyxTxt_6.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsyxTxt_6.TabIndex = 95
		Me._CLPSsyxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzxxTxt_6
		'
		Me.CLPDzxxTxt.SetIndex(Me._CLPDzxxTxt_6, CType(6, Short))
		Me._CLPDzxxTxt_6.Location = New System.Drawing.Point(536, 296)
		Me._CLPDzxxTxt_6.Name = "_CLPDzxxTxt_6"
		Me._CLPDzxxTxt_6.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzxxTxt_6.TabIndex = 96
		Me._CLPDzxxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzyxTxt_6
		'
		Me.CLPDzyxTxt.SetIndex(Me._CLPDzyxTxt_6, CType(6, Short))
		Me._CLPDzyxTxt_6.Location = New System.Drawing.Point(536, 320)
		Me._CLPDzyxTxt_6.Name = "_CLPDzyxTxt_6"
		Me._CLPDzyxTxt_6.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzyxTxt_6.TabIndex = 97
		Me._CLPDzyxTxt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_ClumpChk_7
		'
		Me.ClumpChk.SetIndex(Me._ClumpChk_7, CType(7, Short))
		Me._ClumpChk_7.Location = New System.Drawing.Point(604, 8)
		Me._ClumpChk_7.Name = "_ClumpChk_7"
		Me._ClumpChk_7.Size = New System.Drawing.Size(13, 13)
		Me._ClumpChk_7.TabIndex = 98
		'
		'_CLPChkCmb_7
		'
		Me._CLPChkCmb_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPChkCmb.SetIndex(Me._CLPChkCmb_7, CType(7, Short))
		Me._CLPChkCmb_7.Location = New System.Drawing.Point(604, 32)
		Me._CLPChkCmb_7.Name = "_CLPChkCmb_7"
		Me._CLPChkCmb_7.Size = New System.Drawing.Size(64, 21)
		Me._CLPChkCmb_7.TabIndex = 99
		'
		'_CLPCltxCmb_7
		'
		Me._CLPCltxCmb_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPCltxCmb.SetIndex(Me._CLPCltxCmb_7, CType(7, Short))
		Me._CLPCltxCmb_7.Location = New System.Drawing.Point(604, 56)
		Me._CLPCltxCmb_7.Name = "_CLPCltxCmb_7"
		Me._CLPCltxCmb_7.Size = New System.Drawing.Size(64, 21)
		Me._CLPCltxCmb_7.TabIndex = 100
		'
		'_CLPPsxxTxt_7
		'
		Me.CLPPsxxTxt.SetIndex(Me._CLPPsxxTxt_7, CType(7, Short))
		Me._CLPPsxxTxt_7.Location = New System.Drawing.Point(604, 80)
		Me._CLPPsxxTxt_7.Name = "_CLPPsxxTxt_7"
		Me._CLPPsxxTxt_7.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsxxTxt_7.TabIndex = 101
		Me._CLPPsxxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPPsyxTxt_7
		'
		Me.CLPPsyxTxt.SetIndex(Me._CLPPsyxTxt_7, CType(7, Short))
		Me._CLPPsyxTxt_7.Location = New System.Drawing.Point(604, 104)
		Me._CLPPsyxTxt_7.Name = "_CLPPsyxTxt_7"
		Me._CLPPsyxTxt_7.Size = New System.Drawing.Size(64, 21)
		Me._CLPPsyxTxt_7.TabIndex = 102
		Me._CLPPsyxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzxxTxt_7
		'
		Me.CLPSzxxTxt.SetIndex(Me._CLPSzxxTxt_7, CType(7, Short))
		Me._CLPSzxxTxt_7.Location = New System.Drawing.Point(604, 128)
		Me._CLPSzxxTxt_7.Name = "_CLPSzxxTxt_7"
		Me._CLPSzxxTxt_7.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzxxTxt_7.TabIndex = 103
		Me._CLPSzxxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSzyxTxt_7
		'
		Me.CLPSzyxTxt.SetIndex(Me._CLPSzyxTxt_7, CType(7, Short))
		Me._CLPSzyxTxt_7.Location = New System.Drawing.Point(604, 152)
		Me._CLPSzyxTxt_7.Name = "_CLPSzyxTxt_7"
		Me._CLPSzyxTxt_7.Size = New System.Drawing.Size(64, 21)
		Me._CLPSzyxTxt_7.TabIndex = 104
		Me._CLPSzyxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoxxTxt_7
		'
		Me.CLPCoxxTxt.SetIndex(Me._CLPCoxxTxt_7, CType(7, Short))
		Me._CLPCoxxTxt_7.Location = New System.Drawing.Point(604, 176)
		Me._CLPCoxxTxt_7.Name = "_CLPCoxxTxt_7"
		Me._CLPCoxxTxt_7.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoxxTxt_7.TabIndex = 105
		Me._CLPCoxxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPCoyxTxt_7
		'
		Me.CLPCoyxTxt.SetIndex(Me._CLPCoyxTxt_7, CType(7, Short))
		Me._CLPCoyxTxt_7.Location = New System.Drawing.Point(604, 200)
		Me._CLPCoyxTxt_7.Name = "_CLPCoyxTxt_7"
		Me._CLPCoyxTxt_7.Size = New System.Drawing.Size(64, 21)
		Me._CLPCoyxTxt_7.TabIndex = 106
		Me._CLPCoyxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSpoxCmb_7
		'
		Me._CLPSpoxCmb_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CLPSpoxCmb.SetIndex(Me._CLPSpoxCmb_7, CType(7, Short))
		Me._CLPSpoxCmb_7.Location = New System.Drawing.Point(604, 224)
		Me._CLPSpoxCmb_7.Name = "_CLPSpoxCmb_7"
		Me._CLPSpoxCmb_7.Size = New System.Drawing.Size(64, 21)
		Me._CLPSpoxCmb_7.TabIndex = 107
		'
		'_CLPSsxxTxt_7
		'
		Me.CLPSsxxTxt.SetIndex(Me._CLPSsxxTxt_7, CType(7, Short))
		Me._CLPSsxxTxt_7.Location = New System.Drawing.Point(604, 248)
		Me._CLPSsxxTxt_7.Name = "_CLPSsxxTxt_7"
		Me._CLPSsxxTxt_7.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsxxTxt_7.TabIndex = 108
		Me._CLPSsxxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPSsyxTxt_7
		'
		Me.CLPSsyxTxt.SetIndex(Me._CLPSsyxTxt_7, CType(7, Short))
		Me._CLPSsyxTxt_7.Location = New System.Drawing.Point(604, 272)
		Me._CLPSsyxTxt_7.Name = "_CLPSsyxTxt_7"
		Me._CLPSsyxTxt_7.Size = New System.Drawing.Size(64, 21)
		Me._CLPSsyxTxt_7.TabIndex = 109
		Me._CLPSsyxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzxxTxt_7
		'
		Me.CLPDzxxTxt.SetIndex(Me._CLPDzxxTxt_7, CType(7, Short))
		Me._CLPDzxxTxt_7.Location = New System.Drawing.Point(604, 296)
		Me._CLPDzxxTxt_7.Name = "_CLPDzxxTxt_7"
		Me._CLPDzxxTxt_7.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzxxTxt_7.TabIndex = 110
		Me._CLPDzxxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CLPDzyxTxt_7
		'
		Me.CLPDzyxTxt.SetIndex(Me._CLPDzyxTxt_7, CType(7, Short))
		Me._CLPDzyxTxt_7.Location = New System.Drawing.Point(604, 320)
		Me._CLPDzyxTxt_7.Name = "_CLPDzyxTxt_7"
		Me._CLPDzyxTxt_7.Size = New System.Drawing.Size(64, 21)
		Me._CLPDzyxTxt_7.TabIndex = 111
		Me._CLPDzyxTxt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label1_0
		'
		Me._Label1_0.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
		Me._Label1_0.Location = New System.Drawing.Point(8, 59)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.TabIndex = 112
		'
		'_Label1_1
		'
		Me._Label1_1.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(8, 83)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.TabIndex = 113
		'
		'_Label1_2
		'
		Me._Label1_2.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
		Me._Label1_2.Location = New System.Drawing.Point(8, 131)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.TabIndex = 114
		'
		'_Label1_3
		'
		Me._Label1_3.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(8, 179)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.TabIndex = 115
		'
		'_Label1_4
		'
		Me._Label1_4.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
		Me._Label1_4.Location = New System.Drawing.Point(8, 227)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.TabIndex = 116
		'
		'_Label1_5
		'
		Me._Label1_5.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
		Me._Label1_5.Location = New System.Drawing.Point(8, 251)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.TabIndex = 117
		'
		'_Label1_6
		'
		Me._Label1_6.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
		Me._Label1_6.Location = New System.Drawing.Point(8, 299)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.TabIndex = 118
		'
		'_Label1_7
		'
		Me._Label1_7.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
		Me._Label1_7.Location = New System.Drawing.Point(144, 8)
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_7.TabIndex = 119
		'
		'_Label1_8
		'
		Me._Label1_8.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
		Me._Label1_8.Location = New System.Drawing.Point(212, 8)
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_8.TabIndex = 120
		'
		'_Label1_9
		'
		Me._Label1_9.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
		Me._Label1_9.Location = New System.Drawing.Point(280, 8)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.TabIndex = 121
		'
		'_Label1_10
		'
		Me._Label1_10.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
		Me._Label1_10.Location = New System.Drawing.Point(348, 8)
		Me._Label1_10.Name = "_Label1_10"
		Me._Label1_10.TabIndex = 122
		'
		'_Label1_11
		'
		Me._Label1_11.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
		Me._Label1_11.Location = New System.Drawing.Point(416, 8)
		Me._Label1_11.Name = "_Label1_11"
		Me._Label1_11.TabIndex = 123
		'
		'_Label1_12
		'
		Me._Label1_12.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
		Me._Label1_12.Location = New System.Drawing.Point(484, 8)
		Me._Label1_12.Name = "_Label1_12"
		Me._Label1_12.TabIndex = 124
		'
		'_Label1_13
		'
		Me._Label1_13.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
		Me._Label1_13.Location = New System.Drawing.Point(552, 8)
		Me._Label1_13.Name = "_Label1_13"
		Me._Label1_13.TabIndex = 125
		'
		'_Label1_14
		'
		Me._Label1_14.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
		Me._Label1_14.Location = New System.Drawing.Point(620, 8)
		Me._Label1_14.Name = "_Label1_14"
		Me._Label1_14.TabIndex = 126
		'
		'_Label1_15
		'
		Me._Label1_15.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_15, CType(15, Short))
		Me._Label1_15.Location = New System.Drawing.Point(112, 107)
		Me._Label1_15.Name = "_Label1_15"
		Me._Label1_15.TabIndex = 127
		Me._Label1_15.Text = "Y"
		'
		'_Label1_16
		'
		Me._Label1_16.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_16, CType(16, Short))
		Me._Label1_16.Location = New System.Drawing.Point(112, 155)
		Me._Label1_16.Name = "_Label1_16"
		Me._Label1_16.TabIndex = 128
		Me._Label1_16.Text = "Y"
		'
		'_Label1_17
		'
		Me._Label1_17.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_17, CType(17, Short))
		Me._Label1_17.Location = New System.Drawing.Point(112, 203)
		Me._Label1_17.Name = "_Label1_17"
		Me._Label1_17.TabIndex = 129
		Me._Label1_17.Text = "Y"
		'
		'_Label1_18
		'
		Me._Label1_18.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_18, CType(18, Short))
		Me._Label1_18.Location = New System.Drawing.Point(112, 275)
		Me._Label1_18.Name = "_Label1_18"
		Me._Label1_18.TabIndex = 130
		Me._Label1_18.Text = "Y"
		'
		'_Label1_19
		'
		Me._Label1_19.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_19, CType(19, Short))
		Me._Label1_19.Location = New System.Drawing.Point(112, 323)
		Me._Label1_19.Name = "_Label1_19"
		Me._Label1_19.TabIndex = 131
		Me._Label1_19.Text = "Y"
		'
		'_Label1_20
		'
		Me._Label1_20.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_20, CType(20, Short))
		Me._Label1_20.Location = New System.Drawing.Point(112, 83)
		Me._Label1_20.Name = "_Label1_20"
		Me._Label1_20.TabIndex = 132
		Me._Label1_20.Text = "X"
		'
		'_Label1_21
		'
		Me._Label1_21.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_21, CType(21, Short))
		Me._Label1_21.Location = New System.Drawing.Point(112, 131)
		Me._Label1_21.Name = "_Label1_21"
		Me._Label1_21.TabIndex = 133
		Me._Label1_21.Text = "X"
		'
		'_Label1_22
		'
		Me._Label1_22.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_22, CType(22, Short))
		Me._Label1_22.Location = New System.Drawing.Point(112, 179)
		Me._Label1_22.Name = "_Label1_22"
		Me._Label1_22.TabIndex = 134
		Me._Label1_22.Text = "X"
		'
		'_Label1_23
		'
		Me._Label1_23.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_23, CType(23, Short))
		Me._Label1_23.Location = New System.Drawing.Point(112, 251)
		Me._Label1_23.Name = "_Label1_23"
		Me._Label1_23.TabIndex = 135
		Me._Label1_23.Text = "X"
		'
		'_Label1_24
		'
		Me._Label1_24.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_24, CType(24, Short))
		Me._Label1_24.Location = New System.Drawing.Point(112, 299)
		Me._Label1_24.Name = "_Label1_24"
		Me._Label1_24.TabIndex = 136
		Me._Label1_24.Text = "X"
		'
		'_Label1_25
		'
		Me._Label1_25.AutoSize = True
		Me.Label1.SetIndex(Me._Label1_25, CType(25, Short))
		Me._Label1_25.Location = New System.Drawing.Point(8, 35)
		Me._Label1_25.Name = "_Label1_25"
		Me._Label1_25.TabIndex = 137
		'
		'NonDataLbl
		'
		Me.NonDataLbl.Font = New System.Drawing.Font("MS PGothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.NonDataLbl.Location = New System.Drawing.Point(224, 208)
		Me.NonDataLbl.Name = "NonDataLbl"
		Me.NonDataLbl.Size = New System.Drawing.Size(334, 33)
		Me.NonDataLbl.Text = "データがありません"
		'
		'ClumpForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.ClientSize = New System.Drawing.Size(700, 525)
		Me.Controls.Add(Me.BasePicClump)
		Me.Controls.Add(Me.NonDataLbl)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "ClumpForm"
		Me.ShowInTaskbar = False
		Me.BasePicClump.ResumeLayout(False)
		Me.BasePicClump.PerformLayout()
		CType(Me.ClumpChk, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CLPChkCmb, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CLPCltxCmb, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CLPPsxxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CLPPsyxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CLPSzxxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CLPSzyxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CLPCoxxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CLPCoyxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CLPSpoxCmb, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CLPSsxxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CLPSsyxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CLPDzxxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CLPDzyxTxt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
	Public WithEvents _ClumpChk_0 As CheckBoxEx
	Public WithEvents _CLPChkCmb_0 As ComboBoxEx
	Public WithEvents _CLPCltxCmb_0 As ComboBoxEx
	Public WithEvents _CLPPsxxTxt_0 As TextBoxEx
	Public WithEvents _CLPPsyxTxt_0 As TextBoxEx
	Public WithEvents _CLPSzxxTxt_0 As TextBoxEx
	Public WithEvents _CLPSzyxTxt_0 As TextBoxEx
	Public WithEvents _CLPCoxxTxt_0 As TextBoxEx
	Public WithEvents _CLPCoyxTxt_0 As TextBoxEx
	Public WithEvents _CLPSpoxCmb_0 As ComboBoxEx
	Public WithEvents _CLPSsxxTxt_0 As TextBoxEx
	Public WithEvents _CLPSsyxTxt_0 As TextBoxEx
	Public WithEvents _CLPDzxxTxt_0 As TextBoxEx
	Public WithEvents _CLPDzyxTxt_0 As TextBoxEx
	Public WithEvents _ClumpChk_1 As CheckBoxEx
	Public WithEvents _CLPChkCmb_1 As ComboBoxEx
	Public WithEvents _CLPCltxCmb_1 As ComboBoxEx
	Public WithEvents _CLPPsxxTxt_1 As TextBoxEx
	Public WithEvents _CLPPsyxTxt_1 As TextBoxEx
	Public WithEvents _CLPSzxxTxt_1 As TextBoxEx
	Public WithEvents _CLPSzyxTxt_1 As TextBoxEx
	Public WithEvents _CLPCoxxTxt_1 As TextBoxEx
	Public WithEvents _CLPCoyxTxt_1 As TextBoxEx
	Public WithEvents _CLPSpoxCmb_1 As ComboBoxEx
	Public WithEvents _CLPSsxxTxt_1 As TextBoxEx
	Public WithEvents _CLPSsyxTxt_1 As TextBoxEx
	Public WithEvents _CLPDzxxTxt_1 As TextBoxEx
	Public WithEvents _CLPDzyxTxt_1 As TextBoxEx
	Public WithEvents _ClumpChk_2 As CheckBoxEx
	Public WithEvents _CLPChkCmb_2 As ComboBoxEx
	Public WithEvents _CLPCltxCmb_2 As ComboBoxEx
	Public WithEvents _CLPPsxxTxt_2 As TextBoxEx
	Public WithEvents _CLPPsyxTxt_2 As TextBoxEx
	Public WithEvents _CLPSzxxTxt_2 As TextBoxEx
	Public WithEvents _CLPSzyxTxt_2 As TextBoxEx
	Public WithEvents _CLPCoxxTxt_2 As TextBoxEx
	Public WithEvents _CLPCoyxTxt_2 As TextBoxEx
	Public WithEvents _CLPSpoxCmb_2 As ComboBoxEx
	Public WithEvents _CLPSsxxTxt_2 As TextBoxEx
	Public WithEvents _CLPSsyxTxt_2 As TextBoxEx
	Public WithEvents _CLPDzxxTxt_2 As TextBoxEx
	Public WithEvents _CLPDzyxTxt_2 As TextBoxEx
	Public WithEvents _ClumpChk_3 As CheckBoxEx
	Public WithEvents _CLPChkCmb_3 As ComboBoxEx
	Public WithEvents _CLPCltxCmb_3 As ComboBoxEx
	Public WithEvents _CLPPsxxTxt_3 As TextBoxEx
	Public WithEvents _CLPPsyxTxt_3 As TextBoxEx
	Public WithEvents _CLPSzxxTxt_3 As TextBoxEx
	Public WithEvents _CLPSzyxTxt_3 As TextBoxEx
	Public WithEvents _CLPCoxxTxt_3 As TextBoxEx
	Public WithEvents _CLPCoyxTxt_3 As TextBoxEx
	Public WithEvents _CLPSpoxCmb_3 As ComboBoxEx
	Public WithEvents _CLPSsxxTxt_3 As TextBoxEx
	Public WithEvents _CLPSsyxTxt_3 As TextBoxEx
	Public WithEvents _CLPDzxxTxt_3 As TextBoxEx
	Public WithEvents _CLPDzyxTxt_3 As TextBoxEx
	Public WithEvents _ClumpChk_4 As CheckBoxEx
	Public WithEvents _CLPChkCmb_4 As ComboBoxEx
	Public WithEvents _CLPCltxCmb_4 As ComboBoxEx
	Public WithEvents _CLPPsxxTxt_4 As TextBoxEx
	Public WithEvents _CLPPsyxTxt_4 As TextBoxEx
	Public WithEvents _CLPSzxxTxt_4 As TextBoxEx
	Public WithEvents _CLPSzyxTxt_4 As TextBoxEx
	Public WithEvents _CLPCoxxTxt_4 As TextBoxEx
	Public WithEvents _CLPCoyxTxt_4 As TextBoxEx
	Public WithEvents _CLPSpoxCmb_4 As ComboBoxEx
	Public WithEvents _CLPSsxxTxt_4 As TextBoxEx
	Public WithEvents _CLPSsyxTxt_4 As TextBoxEx
	Public WithEvents _CLPDzxxTxt_4 As TextBoxEx
	Public WithEvents _CLPDzyxTxt_4 As TextBoxEx
	Public WithEvents _ClumpChk_5 As CheckBoxEx
	Public WithEvents _CLPChkCmb_5 As ComboBoxEx
	Public WithEvents _CLPCltxCmb_5 As ComboBoxEx
	Public WithEvents _CLPPsxxTxt_5 As TextBoxEx
	Public WithEvents _CLPPsyxTxt_5 As TextBoxEx
	Public WithEvents _CLPSzxxTxt_5 As TextBoxEx
	Public WithEvents _CLPSzyxTxt_5 As TextBoxEx
	Public WithEvents _CLPCoxxTxt_5 As TextBoxEx
	Public WithEvents _CLPCoyxTxt_5 As TextBoxEx
	Public WithEvents _CLPSpoxCmb_5 As ComboBoxEx
	Public WithEvents _CLPSsxxTxt_5 As TextBoxEx
	Public WithEvents _CLPSsyxTxt_5 As TextBoxEx
	Public WithEvents _CLPDzxxTxt_5 As TextBoxEx
	Public WithEvents _CLPDzyxTxt_5 As TextBoxEx
	Public WithEvents _ClumpChk_6 As CheckBoxEx
	Public WithEvents _CLPChkCmb_6 As ComboBoxEx
	Public WithEvents _CLPCltxCmb_6 As ComboBoxEx
	Public WithEvents _CLPPsxxTxt_6 As TextBoxEx
	Public WithEvents _CLPPsyxTxt_6 As TextBoxEx
	Public WithEvents _CLPSzxxTxt_6 As TextBoxEx
	Public WithEvents _CLPSzyxTxt_6 As TextBoxEx
	Public WithEvents _CLPCoxxTxt_6 As TextBoxEx
	Public WithEvents _CLPCoyxTxt_6 As TextBoxEx
	Public WithEvents _CLPSpoxCmb_6 As ComboBoxEx
	Public WithEvents _CLPSsxxTxt_6 As TextBoxEx
	Public WithEvents _CLPSsyxTxt_6 As TextBoxEx
	Public WithEvents _CLPDzxxTxt_6 As TextBoxEx
	Public WithEvents _CLPDzyxTxt_6 As TextBoxEx
	Public WithEvents _ClumpChk_7 As CheckBoxEx
	Public WithEvents _CLPChkCmb_7 As ComboBoxEx
	Public WithEvents _CLPCltxCmb_7 As ComboBoxEx
	Public WithEvents _CLPPsxxTxt_7 As TextBoxEx
	Public WithEvents _CLPPsyxTxt_7 As TextBoxEx
	Public WithEvents _CLPSzxxTxt_7 As TextBoxEx
	Public WithEvents _CLPSzyxTxt_7 As TextBoxEx
	Public WithEvents _CLPCoxxTxt_7 As TextBoxEx
	Public WithEvents _CLPCoyxTxt_7 As TextBoxEx
	Public WithEvents _CLPSpoxCmb_7 As ComboBoxEx
	Public WithEvents _CLPSsxxTxt_7 As TextBoxEx
	Public WithEvents _CLPSsyxTxt_7 As TextBoxEx
	Public WithEvents _CLPDzxxTxt_7 As TextBoxEx
	Public WithEvents _CLPDzyxTxt_7 As TextBoxEx
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents _Label1_12 As System.Windows.Forms.Label
	Public WithEvents _Label1_13 As System.Windows.Forms.Label
	Public WithEvents _Label1_14 As System.Windows.Forms.Label
	Public WithEvents _Label1_15 As System.Windows.Forms.Label
	Public WithEvents _Label1_16 As System.Windows.Forms.Label
	Public WithEvents _Label1_17 As System.Windows.Forms.Label
	Public WithEvents _Label1_18 As System.Windows.Forms.Label
	Public WithEvents _Label1_19 As System.Windows.Forms.Label
	Public WithEvents _Label1_20 As System.Windows.Forms.Label
	Public WithEvents _Label1_21 As System.Windows.Forms.Label
	Public WithEvents _Label1_22 As System.Windows.Forms.Label
	Public WithEvents _Label1_23 As System.Windows.Forms.Label
	Public WithEvents _Label1_24 As System.Windows.Forms.Label
	Public WithEvents _Label1_25 As System.Windows.Forms.Label
	Public WithEvents BasePicClump As System.Windows.Forms.Panel
	Public WithEvents NonDataLbl As System.Windows.Forms.Label
	Public WithEvents ClumpChk As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents CLPChkCmb As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents CLPCltxCmb As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents CLPPsxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPPsyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPSzxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPSzyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPCoxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPCoyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPSpoxCmb As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents CLPSsxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPSsyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPDzxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPDzyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region
End Class
