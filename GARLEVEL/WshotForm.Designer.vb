<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WshotForm
#Region "Windows Form Designer generated code "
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
    Public WithEvents _WSTOpenCmb_1 As GARLEVEL.ComboBoxEx
    Public WithEvents _WSTOpenCmb_0 As GARLEVEL.ComboBoxEx
    Public WithEvents _WshotChk_1 As GARLEVEL.CheckBoxEx
    Public WithEvents _WshotChk_0 As GARLEVEL.CheckBoxEx
    Public WithEvents _WSTDeyxTxt_1 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTDexxTxt_1 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTDpyxTxt_1 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTDpxxTxt_1 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTEmcxTxt_1 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTSmcxTxt_1 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTDtixTxt_1 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTPsyxTxt_1 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTPsxxTxt_1 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTSzyxTxt_1 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTSzxxTxt_1 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTDeyxTxt_0 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTDexxTxt_0 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTDpyxTxt_0 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTDpxxTxt_0 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTEmcxTxt_0 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTSmcxTxt_0 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTDtixTxt_0 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTPsyxTxt_0 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTPsxxTxt_0 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTSzyxTxt_0 As GARLEVEL.TextBoxEx
    Public WithEvents _WSTSzxxTxt_0 As GARLEVEL.TextBoxEx
    Public WithEvents _Label33_14 As System.Windows.Forms.Label
    Public WithEvents _Label33_13 As System.Windows.Forms.Label
    Public WithEvents _Label33_12 As System.Windows.Forms.Label
    Public WithEvents _Label33_11 As System.Windows.Forms.Label
    Public WithEvents _Label33_10 As System.Windows.Forms.Label
    Public WithEvents _Label33_9 As System.Windows.Forms.Label
    Public WithEvents _Label33_8 As System.Windows.Forms.Label
    Public WithEvents _Label33_7 As System.Windows.Forms.Label
    Public WithEvents _Label33_6 As System.Windows.Forms.Label
    Public WithEvents _Label33_5 As System.Windows.Forms.Label
    Public WithEvents _Label33_4 As System.Windows.Forms.Label
    Public WithEvents _Label33_3 As System.Windows.Forms.Label
    Public WithEvents _Label33_2 As System.Windows.Forms.Label
    Public WithEvents _Label33_1 As System.Windows.Forms.Label
	Public WithEvents BasePicWShot As System.Windows.Forms.Panel
    Public WithEvents NonDataLbl As System.Windows.Forms.Label
    Public WithEvents Label33 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents WSTDexxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents WSTDeyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents WSTDpxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents WSTDpyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents WSTDtixTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents WSTEmcxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents WSTOpenCmb As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents WSTPsxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents WSTPsyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents WSTSmcxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents WSTSzxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents WSTSzyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents WshotChk As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BasePicWShot = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me._WSTOpenCmb_1 = New GARLEVEL.ComboBoxEx
        Me._WSTOpenCmb_0 = New GARLEVEL.ComboBoxEx
        Me._WshotChk_1 = New GARLEVEL.CheckBoxEx
        Me._WshotChk_0 = New GARLEVEL.CheckBoxEx
        Me._WSTDeyxTxt_1 = New GARLEVEL.TextBoxEx
        Me._WSTDexxTxt_1 = New GARLEVEL.TextBoxEx
        Me._WSTDpyxTxt_1 = New GARLEVEL.TextBoxEx
        Me._WSTDpxxTxt_1 = New GARLEVEL.TextBoxEx
        Me._WSTEmcxTxt_1 = New GARLEVEL.TextBoxEx
        Me._WSTSmcxTxt_1 = New GARLEVEL.TextBoxEx
        Me._WSTDtixTxt_1 = New GARLEVEL.TextBoxEx
        Me._WSTPsyxTxt_1 = New GARLEVEL.TextBoxEx
        Me._WSTPsxxTxt_1 = New GARLEVEL.TextBoxEx
        Me._WSTSzyxTxt_1 = New GARLEVEL.TextBoxEx
        Me._WSTSzxxTxt_1 = New GARLEVEL.TextBoxEx
        Me._WSTDeyxTxt_0 = New GARLEVEL.TextBoxEx
        Me._WSTDexxTxt_0 = New GARLEVEL.TextBoxEx
        Me._WSTDpyxTxt_0 = New GARLEVEL.TextBoxEx
        Me._WSTDpxxTxt_0 = New GARLEVEL.TextBoxEx
        Me._WSTEmcxTxt_0 = New GARLEVEL.TextBoxEx
        Me._WSTSmcxTxt_0 = New GARLEVEL.TextBoxEx
        Me._WSTDtixTxt_0 = New GARLEVEL.TextBoxEx
        Me._WSTPsyxTxt_0 = New GARLEVEL.TextBoxEx
        Me._WSTPsxxTxt_0 = New GARLEVEL.TextBoxEx
        Me._WSTSzyxTxt_0 = New GARLEVEL.TextBoxEx
        Me._WSTSzxxTxt_0 = New GARLEVEL.TextBoxEx
        Me._Label33_14 = New System.Windows.Forms.Label
        Me._Label33_13 = New System.Windows.Forms.Label
        Me._Label33_12 = New System.Windows.Forms.Label
        Me._Label33_11 = New System.Windows.Forms.Label
        Me._Label33_10 = New System.Windows.Forms.Label
        Me._Label33_9 = New System.Windows.Forms.Label
        Me._Label33_8 = New System.Windows.Forms.Label
        Me._Label33_7 = New System.Windows.Forms.Label
        Me._Label33_6 = New System.Windows.Forms.Label
        Me._Label33_5 = New System.Windows.Forms.Label
        Me._Label33_4 = New System.Windows.Forms.Label
        Me._Label33_3 = New System.Windows.Forms.Label
        Me._Label33_2 = New System.Windows.Forms.Label
        Me._Label33_1 = New System.Windows.Forms.Label
        Me.NonDataLbl = New System.Windows.Forms.Label
        Me.Label33 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.WSTDexxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.WSTDeyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.WSTDpxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.WSTDpyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.WSTDtixTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.WSTEmcxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.WSTOpenCmb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.WSTPsxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.WSTPsyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.WSTSmcxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.WSTSzxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.WSTSzyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.WshotChk = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.BasePicWShot.SuspendLayout()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WSTDexxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WSTDeyxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WSTDpxxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WSTDpyxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WSTDtixTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WSTEmcxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WSTOpenCmb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WSTPsxxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WSTPsyxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WSTSmcxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WSTSzxxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WSTSzyxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WshotChk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BasePicWShot
        '
        Me.BasePicWShot.BackColor = System.Drawing.SystemColors.Control
        Me.BasePicWShot.Controls.Add(Me.Label4)
        Me.BasePicWShot.Controls.Add(Me.Label3)
        Me.BasePicWShot.Controls.Add(Me.Label2)
        Me.BasePicWShot.Controls.Add(Me.Label1)
        Me.BasePicWShot.Controls.Add(Me._WSTOpenCmb_1)
        Me.BasePicWShot.Controls.Add(Me._WSTOpenCmb_0)
        Me.BasePicWShot.Controls.Add(Me._WshotChk_1)
        Me.BasePicWShot.Controls.Add(Me._WshotChk_0)
        Me.BasePicWShot.Controls.Add(Me._WSTDeyxTxt_1)
        Me.BasePicWShot.Controls.Add(Me._WSTDexxTxt_1)
        Me.BasePicWShot.Controls.Add(Me._WSTDpyxTxt_1)
        Me.BasePicWShot.Controls.Add(Me._WSTDpxxTxt_1)
        Me.BasePicWShot.Controls.Add(Me._WSTEmcxTxt_1)
        Me.BasePicWShot.Controls.Add(Me._WSTSmcxTxt_1)
        Me.BasePicWShot.Controls.Add(Me._WSTDtixTxt_1)
        Me.BasePicWShot.Controls.Add(Me._WSTPsyxTxt_1)
        Me.BasePicWShot.Controls.Add(Me._WSTPsxxTxt_1)
        Me.BasePicWShot.Controls.Add(Me._WSTSzyxTxt_1)
        Me.BasePicWShot.Controls.Add(Me._WSTSzxxTxt_1)
        Me.BasePicWShot.Controls.Add(Me._WSTDeyxTxt_0)
        Me.BasePicWShot.Controls.Add(Me._WSTDexxTxt_0)
        Me.BasePicWShot.Controls.Add(Me._WSTDpyxTxt_0)
        Me.BasePicWShot.Controls.Add(Me._WSTDpxxTxt_0)
        Me.BasePicWShot.Controls.Add(Me._WSTEmcxTxt_0)
        Me.BasePicWShot.Controls.Add(Me._WSTSmcxTxt_0)
        Me.BasePicWShot.Controls.Add(Me._WSTDtixTxt_0)
        Me.BasePicWShot.Controls.Add(Me._WSTPsyxTxt_0)
        Me.BasePicWShot.Controls.Add(Me._WSTPsxxTxt_0)
        Me.BasePicWShot.Controls.Add(Me._WSTSzyxTxt_0)
        Me.BasePicWShot.Controls.Add(Me._WSTSzxxTxt_0)
        Me.BasePicWShot.Controls.Add(Me._Label33_14)
        Me.BasePicWShot.Controls.Add(Me._Label33_13)
        Me.BasePicWShot.Controls.Add(Me._Label33_12)
        Me.BasePicWShot.Controls.Add(Me._Label33_11)
        Me.BasePicWShot.Controls.Add(Me._Label33_10)
        Me.BasePicWShot.Controls.Add(Me._Label33_9)
        Me.BasePicWShot.Controls.Add(Me._Label33_8)
        Me.BasePicWShot.Controls.Add(Me._Label33_7)
        Me.BasePicWShot.Controls.Add(Me._Label33_6)
        Me.BasePicWShot.Controls.Add(Me._Label33_5)
        Me.BasePicWShot.Controls.Add(Me._Label33_4)
        Me.BasePicWShot.Controls.Add(Me._Label33_3)
        Me.BasePicWShot.Controls.Add(Me._Label33_2)
        Me.BasePicWShot.Controls.Add(Me._Label33_1)
        Me.BasePicWShot.Cursor = System.Windows.Forms.Cursors.Default
        Me.BasePicWShot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BasePicWShot.Location = New System.Drawing.Point(96, 48)
        Me.BasePicWShot.Name = "BasePicWShot"
        Me.BasePicWShot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BasePicWShot.Size = New System.Drawing.Size(497, 449)
        Me.BasePicWShot.TabIndex = 24
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(137, 336)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(27, 15)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "X"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(137, 272)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(27, 15)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "X"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(151, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(13, 15)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "X"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(137, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(27, 15)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "X"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_WSTOpenCmb_1
        '
        Me._WSTOpenCmb_1.BackColor = System.Drawing.SystemColors.Window
        Me._WSTOpenCmb_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._WSTOpenCmb_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._WSTOpenCmb_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTOpenCmb.SetIndex(Me._WSTOpenCmb_1, CType(1, Short))
        Me._WSTOpenCmb_1.Location = New System.Drawing.Point(316, 395)
        Me._WSTOpenCmb_1.Name = "_WSTOpenCmb_1"
        Me._WSTOpenCmb_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTOpenCmb_1.Size = New System.Drawing.Size(90, 21)
        Me._WSTOpenCmb_1.TabIndex = 41
        '
        '_WSTOpenCmb_0
        '
        Me._WSTOpenCmb_0.BackColor = System.Drawing.SystemColors.Window
        Me._WSTOpenCmb_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._WSTOpenCmb_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._WSTOpenCmb_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTOpenCmb.SetIndex(Me._WSTOpenCmb_0, CType(0, Short))
        Me._WSTOpenCmb_0.Location = New System.Drawing.Point(174, 395)
        Me._WSTOpenCmb_0.Name = "_WSTOpenCmb_0"
        Me._WSTOpenCmb_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTOpenCmb_0.Size = New System.Drawing.Size(92, 21)
        Me._WSTOpenCmb_0.TabIndex = 40
        '
        '_WshotChk_1
        '
        Me._WshotChk_1.BackColor = System.Drawing.SystemColors.Control
        Me._WshotChk_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._WshotChk_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WshotChk.SetIndex(Me._WshotChk_1, CType(1, Short))
        Me._WshotChk_1.Location = New System.Drawing.Point(340, 20)
        Me._WshotChk_1.Name = "_WshotChk_1"
        Me._WshotChk_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WshotChk_1.Size = New System.Drawing.Size(13, 13)
        Me._WshotChk_1.TabIndex = 12
        Me._WshotChk_1.Text = "Check1"
        Me._WshotChk_1.UseVisualStyleBackColor = False
        '
        '_WshotChk_0
        '
        Me._WshotChk_0.BackColor = System.Drawing.SystemColors.Control
        Me._WshotChk_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._WshotChk_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WshotChk.SetIndex(Me._WshotChk_0, CType(0, Short))
        Me._WshotChk_0.Location = New System.Drawing.Point(198, 20)
        Me._WshotChk_0.Name = "_WshotChk_0"
        Me._WshotChk_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WshotChk_0.Size = New System.Drawing.Size(13, 13)
        Me._WshotChk_0.TabIndex = 0
        Me._WshotChk_0.Text = "Check1"
        Me._WshotChk_0.UseVisualStyleBackColor = False
        '
        '_WSTDeyxTxt_1
        '
        Me._WSTDeyxTxt_1.AcceptsReturn = True
        Me._WSTDeyxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._WSTDeyxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTDeyxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTDeyxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTDeyxTxt.SetIndex(Me._WSTDeyxTxt_1, CType(1, Short))
        Me._WSTDeyxTxt_1.Location = New System.Drawing.Point(316, 364)
        Me._WSTDeyxTxt_1.MaxLength = 0
        Me._WSTDeyxTxt_1.Name = "_WSTDeyxTxt_1"
        Me._WSTDeyxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTDeyxTxt_1.Size = New System.Drawing.Size(90, 19)
        Me._WSTDeyxTxt_1.TabIndex = 23
        Me._WSTDeyxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTDexxTxt_1
        '
        Me._WSTDexxTxt_1.AcceptsReturn = True
        Me._WSTDexxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._WSTDexxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTDexxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTDexxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTDexxTxt.SetIndex(Me._WSTDexxTxt_1, CType(1, Short))
        Me._WSTDexxTxt_1.Location = New System.Drawing.Point(316, 332)
        Me._WSTDexxTxt_1.MaxLength = 0
        Me._WSTDexxTxt_1.Name = "_WSTDexxTxt_1"
        Me._WSTDexxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTDexxTxt_1.Size = New System.Drawing.Size(90, 19)
        Me._WSTDexxTxt_1.TabIndex = 22
        Me._WSTDexxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTDpyxTxt_1
        '
        Me._WSTDpyxTxt_1.AcceptsReturn = True
        Me._WSTDpyxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._WSTDpyxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTDpyxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTDpyxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTDpyxTxt.SetIndex(Me._WSTDpyxTxt_1, CType(1, Short))
        Me._WSTDpyxTxt_1.Location = New System.Drawing.Point(316, 300)
        Me._WSTDpyxTxt_1.MaxLength = 0
        Me._WSTDpyxTxt_1.Name = "_WSTDpyxTxt_1"
        Me._WSTDpyxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTDpyxTxt_1.Size = New System.Drawing.Size(90, 19)
        Me._WSTDpyxTxt_1.TabIndex = 21
        Me._WSTDpyxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTDpxxTxt_1
        '
        Me._WSTDpxxTxt_1.AcceptsReturn = True
        Me._WSTDpxxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._WSTDpxxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTDpxxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTDpxxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTDpxxTxt.SetIndex(Me._WSTDpxxTxt_1, CType(1, Short))
        Me._WSTDpxxTxt_1.Location = New System.Drawing.Point(316, 268)
        Me._WSTDpxxTxt_1.MaxLength = 0
        Me._WSTDpxxTxt_1.Name = "_WSTDpxxTxt_1"
        Me._WSTDpxxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTDpxxTxt_1.Size = New System.Drawing.Size(90, 19)
        Me._WSTDpxxTxt_1.TabIndex = 20
        Me._WSTDpxxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTEmcxTxt_1
        '
        Me._WSTEmcxTxt_1.AcceptsReturn = True
        Me._WSTEmcxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._WSTEmcxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTEmcxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTEmcxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTEmcxTxt.SetIndex(Me._WSTEmcxTxt_1, CType(1, Short))
        Me._WSTEmcxTxt_1.Location = New System.Drawing.Point(316, 236)
        Me._WSTEmcxTxt_1.MaxLength = 0
        Me._WSTEmcxTxt_1.Name = "_WSTEmcxTxt_1"
        Me._WSTEmcxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTEmcxTxt_1.Size = New System.Drawing.Size(90, 19)
        Me._WSTEmcxTxt_1.TabIndex = 19
        Me._WSTEmcxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTSmcxTxt_1
        '
        Me._WSTSmcxTxt_1.AcceptsReturn = True
        Me._WSTSmcxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._WSTSmcxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTSmcxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTSmcxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTSmcxTxt.SetIndex(Me._WSTSmcxTxt_1, CType(1, Short))
        Me._WSTSmcxTxt_1.Location = New System.Drawing.Point(316, 204)
        Me._WSTSmcxTxt_1.MaxLength = 0
        Me._WSTSmcxTxt_1.Name = "_WSTSmcxTxt_1"
        Me._WSTSmcxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTSmcxTxt_1.Size = New System.Drawing.Size(90, 19)
        Me._WSTSmcxTxt_1.TabIndex = 18
        Me._WSTSmcxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTDtixTxt_1
        '
        Me._WSTDtixTxt_1.AcceptsReturn = True
        Me._WSTDtixTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._WSTDtixTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTDtixTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTDtixTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTDtixTxt.SetIndex(Me._WSTDtixTxt_1, CType(1, Short))
        Me._WSTDtixTxt_1.Location = New System.Drawing.Point(316, 172)
        Me._WSTDtixTxt_1.MaxLength = 0
        Me._WSTDtixTxt_1.Name = "_WSTDtixTxt_1"
        Me._WSTDtixTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTDtixTxt_1.Size = New System.Drawing.Size(90, 19)
        Me._WSTDtixTxt_1.TabIndex = 17
        Me._WSTDtixTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTPsyxTxt_1
        '
        Me._WSTPsyxTxt_1.AcceptsReturn = True
        Me._WSTPsyxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._WSTPsyxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTPsyxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTPsyxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTPsyxTxt.SetIndex(Me._WSTPsyxTxt_1, CType(1, Short))
        Me._WSTPsyxTxt_1.Location = New System.Drawing.Point(316, 140)
        Me._WSTPsyxTxt_1.MaxLength = 0
        Me._WSTPsyxTxt_1.Name = "_WSTPsyxTxt_1"
        Me._WSTPsyxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTPsyxTxt_1.Size = New System.Drawing.Size(90, 19)
        Me._WSTPsyxTxt_1.TabIndex = 16
        Me._WSTPsyxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTPsxxTxt_1
        '
        Me._WSTPsxxTxt_1.AcceptsReturn = True
        Me._WSTPsxxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._WSTPsxxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTPsxxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTPsxxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTPsxxTxt.SetIndex(Me._WSTPsxxTxt_1, CType(1, Short))
        Me._WSTPsxxTxt_1.Location = New System.Drawing.Point(316, 108)
        Me._WSTPsxxTxt_1.MaxLength = 0
        Me._WSTPsxxTxt_1.Name = "_WSTPsxxTxt_1"
        Me._WSTPsxxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTPsxxTxt_1.Size = New System.Drawing.Size(90, 19)
        Me._WSTPsxxTxt_1.TabIndex = 15
        Me._WSTPsxxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTSzyxTxt_1
        '
        Me._WSTSzyxTxt_1.AcceptsReturn = True
        Me._WSTSzyxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._WSTSzyxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTSzyxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTSzyxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTSzyxTxt.SetIndex(Me._WSTSzyxTxt_1, CType(1, Short))
        Me._WSTSzyxTxt_1.Location = New System.Drawing.Point(316, 76)
        Me._WSTSzyxTxt_1.MaxLength = 0
        Me._WSTSzyxTxt_1.Name = "_WSTSzyxTxt_1"
        Me._WSTSzyxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTSzyxTxt_1.Size = New System.Drawing.Size(90, 19)
        Me._WSTSzyxTxt_1.TabIndex = 14
        Me._WSTSzyxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTSzxxTxt_1
        '
        Me._WSTSzxxTxt_1.AcceptsReturn = True
        Me._WSTSzxxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._WSTSzxxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTSzxxTxt_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTSzxxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTSzxxTxt.SetIndex(Me._WSTSzxxTxt_1, CType(1, Short))
        Me._WSTSzxxTxt_1.Location = New System.Drawing.Point(316, 44)
        Me._WSTSzxxTxt_1.MaxLength = 0
        Me._WSTSzxxTxt_1.Name = "_WSTSzxxTxt_1"
        Me._WSTSzxxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTSzxxTxt_1.Size = New System.Drawing.Size(90, 19)
        Me._WSTSzxxTxt_1.TabIndex = 13
        Me._WSTSzxxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTDeyxTxt_0
        '
        Me._WSTDeyxTxt_0.AcceptsReturn = True
        Me._WSTDeyxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._WSTDeyxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTDeyxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTDeyxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTDeyxTxt.SetIndex(Me._WSTDeyxTxt_0, CType(0, Short))
        Me._WSTDeyxTxt_0.Location = New System.Drawing.Point(174, 364)
        Me._WSTDeyxTxt_0.MaxLength = 0
        Me._WSTDeyxTxt_0.Name = "_WSTDeyxTxt_0"
        Me._WSTDeyxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTDeyxTxt_0.Size = New System.Drawing.Size(92, 19)
        Me._WSTDeyxTxt_0.TabIndex = 11
        Me._WSTDeyxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTDexxTxt_0
        '
        Me._WSTDexxTxt_0.AcceptsReturn = True
        Me._WSTDexxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._WSTDexxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTDexxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTDexxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTDexxTxt.SetIndex(Me._WSTDexxTxt_0, CType(0, Short))
        Me._WSTDexxTxt_0.Location = New System.Drawing.Point(174, 332)
        Me._WSTDexxTxt_0.MaxLength = 0
        Me._WSTDexxTxt_0.Name = "_WSTDexxTxt_0"
        Me._WSTDexxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTDexxTxt_0.Size = New System.Drawing.Size(92, 19)
        Me._WSTDexxTxt_0.TabIndex = 10
        Me._WSTDexxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTDpyxTxt_0
        '
        Me._WSTDpyxTxt_0.AcceptsReturn = True
        Me._WSTDpyxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._WSTDpyxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTDpyxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTDpyxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTDpyxTxt.SetIndex(Me._WSTDpyxTxt_0, CType(0, Short))
        Me._WSTDpyxTxt_0.Location = New System.Drawing.Point(174, 300)
        Me._WSTDpyxTxt_0.MaxLength = 0
        Me._WSTDpyxTxt_0.Name = "_WSTDpyxTxt_0"
        Me._WSTDpyxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTDpyxTxt_0.Size = New System.Drawing.Size(92, 19)
        Me._WSTDpyxTxt_0.TabIndex = 9
        Me._WSTDpyxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTDpxxTxt_0
        '
        Me._WSTDpxxTxt_0.AcceptsReturn = True
        Me._WSTDpxxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._WSTDpxxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTDpxxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTDpxxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTDpxxTxt.SetIndex(Me._WSTDpxxTxt_0, CType(0, Short))
        Me._WSTDpxxTxt_0.Location = New System.Drawing.Point(174, 268)
        Me._WSTDpxxTxt_0.MaxLength = 0
        Me._WSTDpxxTxt_0.Name = "_WSTDpxxTxt_0"
        Me._WSTDpxxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTDpxxTxt_0.Size = New System.Drawing.Size(92, 19)
        Me._WSTDpxxTxt_0.TabIndex = 8
        Me._WSTDpxxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTEmcxTxt_0
        '
        Me._WSTEmcxTxt_0.AcceptsReturn = True
        Me._WSTEmcxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._WSTEmcxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTEmcxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTEmcxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTEmcxTxt.SetIndex(Me._WSTEmcxTxt_0, CType(0, Short))
        Me._WSTEmcxTxt_0.Location = New System.Drawing.Point(174, 236)
        Me._WSTEmcxTxt_0.MaxLength = 0
        Me._WSTEmcxTxt_0.Name = "_WSTEmcxTxt_0"
        Me._WSTEmcxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTEmcxTxt_0.Size = New System.Drawing.Size(92, 19)
        Me._WSTEmcxTxt_0.TabIndex = 7
        Me._WSTEmcxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTSmcxTxt_0
        '
        Me._WSTSmcxTxt_0.AcceptsReturn = True
        Me._WSTSmcxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._WSTSmcxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTSmcxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTSmcxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTSmcxTxt.SetIndex(Me._WSTSmcxTxt_0, CType(0, Short))
        Me._WSTSmcxTxt_0.Location = New System.Drawing.Point(174, 204)
        Me._WSTSmcxTxt_0.MaxLength = 0
        Me._WSTSmcxTxt_0.Name = "_WSTSmcxTxt_0"
        Me._WSTSmcxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTSmcxTxt_0.Size = New System.Drawing.Size(92, 19)
        Me._WSTSmcxTxt_0.TabIndex = 6
        Me._WSTSmcxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTDtixTxt_0
        '
        Me._WSTDtixTxt_0.AcceptsReturn = True
        Me._WSTDtixTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._WSTDtixTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTDtixTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTDtixTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTDtixTxt.SetIndex(Me._WSTDtixTxt_0, CType(0, Short))
        Me._WSTDtixTxt_0.Location = New System.Drawing.Point(174, 172)
        Me._WSTDtixTxt_0.MaxLength = 0
        Me._WSTDtixTxt_0.Name = "_WSTDtixTxt_0"
        Me._WSTDtixTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTDtixTxt_0.Size = New System.Drawing.Size(92, 19)
        Me._WSTDtixTxt_0.TabIndex = 5
        Me._WSTDtixTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTPsyxTxt_0
        '
        Me._WSTPsyxTxt_0.AcceptsReturn = True
        Me._WSTPsyxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._WSTPsyxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTPsyxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTPsyxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTPsyxTxt.SetIndex(Me._WSTPsyxTxt_0, CType(0, Short))
        Me._WSTPsyxTxt_0.Location = New System.Drawing.Point(174, 140)
        Me._WSTPsyxTxt_0.MaxLength = 0
        Me._WSTPsyxTxt_0.Name = "_WSTPsyxTxt_0"
        Me._WSTPsyxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTPsyxTxt_0.Size = New System.Drawing.Size(92, 19)
        Me._WSTPsyxTxt_0.TabIndex = 4
        Me._WSTPsyxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTPsxxTxt_0
        '
        Me._WSTPsxxTxt_0.AcceptsReturn = True
        Me._WSTPsxxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._WSTPsxxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTPsxxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTPsxxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTPsxxTxt.SetIndex(Me._WSTPsxxTxt_0, CType(0, Short))
        Me._WSTPsxxTxt_0.Location = New System.Drawing.Point(174, 108)
        Me._WSTPsxxTxt_0.MaxLength = 0
        Me._WSTPsxxTxt_0.Name = "_WSTPsxxTxt_0"
        Me._WSTPsxxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTPsxxTxt_0.Size = New System.Drawing.Size(92, 19)
        Me._WSTPsxxTxt_0.TabIndex = 3
        Me._WSTPsxxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTSzyxTxt_0
        '
        Me._WSTSzyxTxt_0.AcceptsReturn = True
        Me._WSTSzyxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._WSTSzyxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTSzyxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTSzyxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTSzyxTxt.SetIndex(Me._WSTSzyxTxt_0, CType(0, Short))
        Me._WSTSzyxTxt_0.Location = New System.Drawing.Point(174, 76)
        Me._WSTSzyxTxt_0.MaxLength = 0
        Me._WSTSzyxTxt_0.Name = "_WSTSzyxTxt_0"
        Me._WSTSzyxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTSzyxTxt_0.Size = New System.Drawing.Size(92, 19)
        Me._WSTSzyxTxt_0.TabIndex = 2
        Me._WSTSzyxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_WSTSzxxTxt_0
        '
        Me._WSTSzxxTxt_0.AcceptsReturn = True
        Me._WSTSzxxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._WSTSzxxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._WSTSzxxTxt_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._WSTSzxxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WSTSzxxTxt.SetIndex(Me._WSTSzxxTxt_0, CType(0, Short))
        Me._WSTSzxxTxt_0.Location = New System.Drawing.Point(174, 44)
        Me._WSTSzxxTxt_0.MaxLength = 0
        Me._WSTSzxxTxt_0.Name = "_WSTSzxxTxt_0"
        Me._WSTSzxxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._WSTSzxxTxt_0.Size = New System.Drawing.Size(92, 19)
        Me._WSTSzxxTxt_0.TabIndex = 1
        Me._WSTSzxxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label33_14
        '
        Me._Label33_14.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label33_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_14, CType(14, Short))
        Me._Label33_14.Location = New System.Drawing.Point(0, 398)
        Me._Label33_14.Name = "_Label33_14"
        Me._Label33_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_14.Size = New System.Drawing.Size(139, 15)
        Me._Label33_14.TabIndex = 39
        Me._Label33_14.Text = "Open_Direction"
        Me._Label33_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label33_13
        '
        Me._Label33_13.AutoSize = True
        Me._Label33_13.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_13.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label33_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_13, CType(13, Short))
        Me._Label33_13.Location = New System.Drawing.Point(357, 20)
        Me._Label33_13.Name = "_Label33_13"
        Me._Label33_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_13.Size = New System.Drawing.Size(29, 12)
        Me._Label33_13.TabIndex = 37
        Me._Label33_13.Text = "第２"
        '
        '_Label33_12
        '
        Me._Label33_12.AutoSize = True
        Me._Label33_12.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_12.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label33_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_12, CType(12, Short))
        Me._Label33_12.Location = New System.Drawing.Point(217, 20)
        Me._Label33_12.Name = "_Label33_12"
        Me._Label33_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_12.Size = New System.Drawing.Size(29, 12)
        Me._Label33_12.TabIndex = 36
        Me._Label33_12.Text = "第１"
        '
        '_Label33_11
        '
        Me._Label33_11.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label33_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_11, CType(11, Short))
        Me._Label33_11.Location = New System.Drawing.Point(47, 367)
        Me._Label33_11.Name = "_Label33_11"
        Me._Label33_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_11.Size = New System.Drawing.Size(117, 15)
        Me._Label33_11.TabIndex = 35
        Me._Label33_11.Text = "Y"
        Me._Label33_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label33_10
        '
        Me._Label33_10.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label33_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_10, CType(10, Short))
        Me._Label33_10.Location = New System.Drawing.Point(0, 336)
        Me._Label33_10.Name = "_Label33_10"
        Me._Label33_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_10.Size = New System.Drawing.Size(127, 15)
        Me._Label33_10.TabIndex = 34
        Me._Label33_10.Text = "Dead Zone Area "
        Me._Label33_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label33_9
        '
        Me._Label33_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label33_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_9, CType(9, Short))
        Me._Label33_9.Location = New System.Drawing.Point(74, 304)
        Me._Label33_9.Name = "_Label33_9"
        Me._Label33_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_9.Size = New System.Drawing.Size(90, 15)
        Me._Label33_9.TabIndex = 33
        Me._Label33_9.Text = "Y"
        Me._Label33_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label33_8
        '
        Me._Label33_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label33_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_8, CType(8, Short))
        Me._Label33_8.Location = New System.Drawing.Point(0, 272)
        Me._Label33_8.Name = "_Label33_8"
        Me._Label33_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_8.Size = New System.Drawing.Size(126, 15)
        Me._Label33_8.TabIndex = 32
        Me._Label33_8.Text = "Dead Zone Position"
        Me._Label33_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label33_7
        '
        Me._Label33_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label33_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_7, CType(7, Short))
        Me._Label33_7.Location = New System.Drawing.Point(0, 240)
        Me._Label33_7.Name = "_Label33_7"
        Me._Label33_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_7.Size = New System.Drawing.Size(139, 15)
        Me._Label33_7.TabIndex = 31
        Me._Label33_7.Text = "End M-code"
        Me._Label33_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label33_6
        '
        Me._Label33_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label33_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_6, CType(6, Short))
        Me._Label33_6.Location = New System.Drawing.Point(0, 208)
        Me._Label33_6.Name = "_Label33_6"
        Me._Label33_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_6.Size = New System.Drawing.Size(139, 15)
        Me._Label33_6.TabIndex = 30
        Me._Label33_6.Text = "Start M-code"
        Me._Label33_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label33_5
        '
        Me._Label33_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label33_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_5, CType(5, Short))
        Me._Label33_5.Location = New System.Drawing.Point(0, 176)
        Me._Label33_5.Name = "_Label33_5"
        Me._Label33_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_5.Size = New System.Drawing.Size(139, 15)
        Me._Label33_5.TabIndex = 29
        Me._Label33_5.Text = "Dwell Time"
        Me._Label33_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label33_4
        '
        Me._Label33_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label33_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_4, CType(4, Short))
        Me._Label33_4.Location = New System.Drawing.Point(44, 144)
        Me._Label33_4.Name = "_Label33_4"
        Me._Label33_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_4.Size = New System.Drawing.Size(120, 15)
        Me._Label33_4.TabIndex = 28
        Me._Label33_4.Text = "Y"
        Me._Label33_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label33_3
        '
        Me._Label33_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label33_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_3, CType(3, Short))
        Me._Label33_3.Location = New System.Drawing.Point(0, 114)
        Me._Label33_3.Name = "_Label33_3"
        Me._Label33_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_3.Size = New System.Drawing.Size(139, 30)
        Me._Label33_3.TabIndex = 27
        Me._Label33_3.Text = "Replacement Position"
        '
        '_Label33_2
        '
        Me._Label33_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label33_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_2, CType(2, Short))
        Me._Label33_2.Location = New System.Drawing.Point(41, 80)
        Me._Label33_2.Name = "_Label33_2"
        Me._Label33_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_2.Size = New System.Drawing.Size(123, 15)
        Me._Label33_2.TabIndex = 26
        Me._Label33_2.Text = "Y"
        Me._Label33_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label33_1
        '
        Me._Label33_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label33_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.SetIndex(Me._Label33_1, CType(1, Short))
        Me._Label33_1.Location = New System.Drawing.Point(0, 48)
        Me._Label33_1.Name = "_Label33_1"
        Me._Label33_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label33_1.Size = New System.Drawing.Size(119, 15)
        Me._Label33_1.TabIndex = 25
        Me._Label33_1.Text = "Size"
        Me._Label33_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NonDataLbl
        '
        Me.NonDataLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NonDataLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NonDataLbl.Font = New System.Drawing.Font("MS PGothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NonDataLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NonDataLbl.Location = New System.Drawing.Point(224, 208)
        Me.NonDataLbl.Name = "NonDataLbl"
        Me.NonDataLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NonDataLbl.Size = New System.Drawing.Size(334, 33)
        Me.NonDataLbl.TabIndex = 38
        Me.NonDataLbl.Text = "データがありません"
        '
        'WshotForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(677, 527)
        Me.Controls.Add(Me.BasePicWShot)
        Me.Controls.Add(Me.NonDataLbl)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(285, 42)
        Me.Name = "WshotForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        Me.BasePicWShot.ResumeLayout(False)
        Me.BasePicWShot.PerformLayout()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WSTDexxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WSTDeyxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WSTDpxxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WSTDpyxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WSTDtixTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WSTEmcxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WSTOpenCmb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WSTPsxxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WSTPsyxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WSTSmcxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WSTSzxxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WSTSzyxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WshotChk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
#End Region 
End Class
