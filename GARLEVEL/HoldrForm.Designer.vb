<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class HoldrForm
#Region "Windows フォーム デザイナで生成されたコード"
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'この呼び出しは Windows フォーム デザイナで必要です。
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
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
    ' コンポーネントを作成するために Windows フォーム デザイナが必須です。
    Public ToolTip1 As System.Windows.Forms.ToolTip
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BasePicHoldr = New System.Windows.Forms.Panel
        Me._HoldrChk_2 = New CheckBoxEx
        Me._HoldrChk_1 = New CheckBoxEx
        Me._HoldrChk_0 = New CheckBoxEx
        Me._HLDTypxCmb_0 = New ComboBoxEx
        Me._HLDSzxxTxt_0 = New TextBoxEx
        Me._HLDSzyxTxt_0 = New TextBoxEx
        Me._HLDPsxxTxt_0 = New TextBoxEx
        Me._HLDPsyxTxt_0 = New TextBoxEx
        Me._HLDTypxCmb_1 = New ComboBoxEx
        Me._HLDSzxxTxt_1 = New TextBoxEx
        Me._HLDSzyxTxt_1 = New TextBoxEx
        Me._HLDPsxxTxt_1 = New TextBoxEx
        Me._HLDPsyxTxt_1 = New TextBoxEx
        Me._HLDTypxCmb_2 = New ComboBoxEx
        Me._HLDSzxxTxt_2 = New TextBoxEx
        Me._HLDSzyxTxt_2 = New TextBoxEx
        Me._HLDPsxxTxt_2 = New TextBoxEx
        Me._HLDPsyxTxt_2 = New TextBoxEx
        Me._Label7_2 = New System.Windows.Forms.Label
        Me._Label7_3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me._Label7_4 = New System.Windows.Forms.Label
        Me._Label7_5 = New System.Windows.Forms.Label
        Me._Label7_6 = New System.Windows.Forms.Label
        Me._Label7_7 = New System.Windows.Forms.Label
        Me._Label7_8 = New System.Windows.Forms.Label
        Me._Label7_9 = New System.Windows.Forms.Label
        Me.NonDataLbl = New System.Windows.Forms.Label
        Me.HLDPsxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.HLDPsyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.HLDSzxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.HLDSzyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.HLDTypxCmb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.HoldrChk = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.BasePicHoldr.SuspendLayout()
        CType(Me.HLDPsxxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLDPsyxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLDSzxxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLDSzyxTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLDTypxCmb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoldrChk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BasePicHoldr
        '
        Me.BasePicHoldr.BackColor = System.Drawing.SystemColors.Control
        Me.BasePicHoldr.Controls.Add(Me._HoldrChk_2)
        Me.BasePicHoldr.Controls.Add(Me._HoldrChk_1)
        Me.BasePicHoldr.Controls.Add(Me._HoldrChk_0)
        Me.BasePicHoldr.Controls.Add(Me._HLDTypxCmb_0)
        Me.BasePicHoldr.Controls.Add(Me._HLDSzxxTxt_0)
        Me.BasePicHoldr.Controls.Add(Me._HLDSzyxTxt_0)
        Me.BasePicHoldr.Controls.Add(Me._HLDPsxxTxt_0)
        Me.BasePicHoldr.Controls.Add(Me._HLDPsyxTxt_0)
        Me.BasePicHoldr.Controls.Add(Me._HLDTypxCmb_1)
        Me.BasePicHoldr.Controls.Add(Me._HLDSzxxTxt_1)
        Me.BasePicHoldr.Controls.Add(Me._HLDSzyxTxt_1)
        Me.BasePicHoldr.Controls.Add(Me._HLDPsxxTxt_1)
        Me.BasePicHoldr.Controls.Add(Me._HLDPsyxTxt_1)
        Me.BasePicHoldr.Controls.Add(Me._HLDTypxCmb_2)
        Me.BasePicHoldr.Controls.Add(Me._HLDSzxxTxt_2)
        Me.BasePicHoldr.Controls.Add(Me._HLDSzyxTxt_2)
        Me.BasePicHoldr.Controls.Add(Me._HLDPsxxTxt_2)
        Me.BasePicHoldr.Controls.Add(Me._HLDPsyxTxt_2)
        Me.BasePicHoldr.Controls.Add(Me._Label7_2)
        Me.BasePicHoldr.Controls.Add(Me._Label7_3)
        Me.BasePicHoldr.Controls.Add(Me.Label2)
        Me.BasePicHoldr.Controls.Add(Me.Label1)
        Me.BasePicHoldr.Controls.Add(Me._Label7_4)
        Me.BasePicHoldr.Controls.Add(Me._Label7_5)
        Me.BasePicHoldr.Controls.Add(Me._Label7_6)
        Me.BasePicHoldr.Controls.Add(Me._Label7_7)
        Me.BasePicHoldr.Controls.Add(Me._Label7_8)
        Me.BasePicHoldr.Controls.Add(Me._Label7_9)
        Me.BasePicHoldr.Cursor = System.Windows.Forms.Cursors.Default
        Me.BasePicHoldr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BasePicHoldr.Location = New System.Drawing.Point(64, 100)
        Me.BasePicHoldr.Name = "BasePicHoldr"
        Me.BasePicHoldr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BasePicHoldr.Size = New System.Drawing.Size(553, 237)
        Me.BasePicHoldr.TabIndex = 0
        Me.BasePicHoldr.TabStop = True
        '
        '_HoldrChk_2
        '
        Me._HoldrChk_2.BackColor = System.Drawing.SystemColors.Control
        Me._HoldrChk_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._HoldrChk_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HoldrChk.SetIndex(Me._HoldrChk_2, CType(2, Short))
        Me._HoldrChk_2.Location = New System.Drawing.Point(427, 8)
        Me._HoldrChk_2.Name = "_HoldrChk_2"
        Me._HoldrChk_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HoldrChk_2.Size = New System.Drawing.Size(13, 13)
        Me._HoldrChk_2.TabIndex = 27
        Me._HoldrChk_2.UseVisualStyleBackColor = False
        '
        '_HoldrChk_1
        '
        Me._HoldrChk_1.BackColor = System.Drawing.SystemColors.Control
        Me._HoldrChk_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._HoldrChk_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HoldrChk.SetIndex(Me._HoldrChk_1, CType(1, Short))
        Me._HoldrChk_1.Location = New System.Drawing.Point(283, 8)
        Me._HoldrChk_1.Name = "_HoldrChk_1"
        Me._HoldrChk_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HoldrChk_1.Size = New System.Drawing.Size(13, 13)
        Me._HoldrChk_1.TabIndex = 26
        Me._HoldrChk_1.UseVisualStyleBackColor = False
        '
        '_HoldrChk_0
        '
        Me._HoldrChk_0.BackColor = System.Drawing.SystemColors.Control
        Me._HoldrChk_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._HoldrChk_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HoldrChk.SetIndex(Me._HoldrChk_0, CType(0, Short))
        Me._HoldrChk_0.Location = New System.Drawing.Point(135, 8)
        Me._HoldrChk_0.Name = "_HoldrChk_0"
        Me._HoldrChk_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HoldrChk_0.Size = New System.Drawing.Size(13, 13)
        Me._HoldrChk_0.TabIndex = 25
        Me._HoldrChk_0.UseVisualStyleBackColor = False
        '
        '_HLDTypxCmb_0
        '
        Me._HLDTypxCmb_0.BackColor = System.Drawing.SystemColors.Window
        Me._HLDTypxCmb_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._HLDTypxCmb_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._HLDTypxCmb_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDTypxCmb.SetIndex(Me._HLDTypxCmb_0, CType(0, Short))
        Me._HLDTypxCmb_0.Location = New System.Drawing.Point(115, 32)
        Me._HLDTypxCmb_0.Name = "_HLDTypxCmb_0"
        Me._HLDTypxCmb_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDTypxCmb_0.Size = New System.Drawing.Size(77, 21)
        Me._HLDTypxCmb_0.TabIndex = 1
        '
        '_HLDSzxxTxt_0
        '
        Me._HLDSzxxTxt_0.AcceptsReturn = True
        Me._HLDSzxxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._HLDSzxxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HLDSzxxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDSzxxTxt.SetIndex(Me._HLDSzxxTxt_0, CType(0, Short))
        Me._HLDSzxxTxt_0.Location = New System.Drawing.Point(115, 72)
        Me._HLDSzxxTxt_0.MaxLength = 0
        Me._HLDSzxxTxt_0.Name = "_HLDSzxxTxt_0"
        Me._HLDSzxxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDSzxxTxt_0.Size = New System.Drawing.Size(77, 20)
        Me._HLDSzxxTxt_0.TabIndex = 2
        Me._HLDSzxxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HLDSzyxTxt_0
        '
        Me._HLDSzyxTxt_0.AcceptsReturn = True
        Me._HLDSzyxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._HLDSzyxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HLDSzyxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDSzyxTxt.SetIndex(Me._HLDSzyxTxt_0, CType(0, Short))
        Me._HLDSzyxTxt_0.Location = New System.Drawing.Point(115, 112)
        Me._HLDSzyxTxt_0.MaxLength = 0
        Me._HLDSzyxTxt_0.Name = "_HLDSzyxTxt_0"
        Me._HLDSzyxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDSzyxTxt_0.Size = New System.Drawing.Size(77, 20)
        Me._HLDSzyxTxt_0.TabIndex = 3
        Me._HLDSzyxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HLDPsxxTxt_0
        '
        Me._HLDPsxxTxt_0.AcceptsReturn = True
        Me._HLDPsxxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._HLDPsxxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HLDPsxxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDPsxxTxt.SetIndex(Me._HLDPsxxTxt_0, CType(0, Short))
        Me._HLDPsxxTxt_0.Location = New System.Drawing.Point(115, 152)
        Me._HLDPsxxTxt_0.MaxLength = 0
        Me._HLDPsxxTxt_0.Name = "_HLDPsxxTxt_0"
        Me._HLDPsxxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDPsxxTxt_0.Size = New System.Drawing.Size(77, 20)
        Me._HLDPsxxTxt_0.TabIndex = 4
        Me._HLDPsxxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HLDPsyxTxt_0
        '
        Me._HLDPsyxTxt_0.AcceptsReturn = True
        Me._HLDPsyxTxt_0.BackColor = System.Drawing.SystemColors.Window
        Me._HLDPsyxTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HLDPsyxTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDPsyxTxt.SetIndex(Me._HLDPsyxTxt_0, CType(0, Short))
        Me._HLDPsyxTxt_0.Location = New System.Drawing.Point(115, 196)
        Me._HLDPsyxTxt_0.MaxLength = 0
        Me._HLDPsyxTxt_0.Name = "_HLDPsyxTxt_0"
        Me._HLDPsyxTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDPsyxTxt_0.Size = New System.Drawing.Size(77, 20)
        Me._HLDPsyxTxt_0.TabIndex = 5
        Me._HLDPsyxTxt_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HLDTypxCmb_1
        '
        Me._HLDTypxCmb_1.BackColor = System.Drawing.SystemColors.Window
        Me._HLDTypxCmb_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._HLDTypxCmb_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._HLDTypxCmb_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDTypxCmb.SetIndex(Me._HLDTypxCmb_1, CType(1, Short))
        Me._HLDTypxCmb_1.Location = New System.Drawing.Point(259, 32)
        Me._HLDTypxCmb_1.Name = "_HLDTypxCmb_1"
        Me._HLDTypxCmb_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDTypxCmb_1.Size = New System.Drawing.Size(77, 21)
        Me._HLDTypxCmb_1.TabIndex = 6
        '
        '_HLDSzxxTxt_1
        '
        Me._HLDSzxxTxt_1.AcceptsReturn = True
        Me._HLDSzxxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._HLDSzxxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HLDSzxxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDSzxxTxt.SetIndex(Me._HLDSzxxTxt_1, CType(1, Short))
        Me._HLDSzxxTxt_1.Location = New System.Drawing.Point(259, 72)
        Me._HLDSzxxTxt_1.MaxLength = 0
        Me._HLDSzxxTxt_1.Name = "_HLDSzxxTxt_1"
        Me._HLDSzxxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDSzxxTxt_1.Size = New System.Drawing.Size(77, 20)
        Me._HLDSzxxTxt_1.TabIndex = 7
        Me._HLDSzxxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HLDSzyxTxt_1
        '
        Me._HLDSzyxTxt_1.AcceptsReturn = True
        Me._HLDSzyxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._HLDSzyxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HLDSzyxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDSzyxTxt.SetIndex(Me._HLDSzyxTxt_1, CType(1, Short))
        Me._HLDSzyxTxt_1.Location = New System.Drawing.Point(259, 112)
        Me._HLDSzyxTxt_1.MaxLength = 0
        Me._HLDSzyxTxt_1.Name = "_HLDSzyxTxt_1"
        Me._HLDSzyxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDSzyxTxt_1.Size = New System.Drawing.Size(77, 20)
        Me._HLDSzyxTxt_1.TabIndex = 8
        Me._HLDSzyxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HLDPsxxTxt_1
        '
        Me._HLDPsxxTxt_1.AcceptsReturn = True
        Me._HLDPsxxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._HLDPsxxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HLDPsxxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDPsxxTxt.SetIndex(Me._HLDPsxxTxt_1, CType(1, Short))
        Me._HLDPsxxTxt_1.Location = New System.Drawing.Point(259, 152)
        Me._HLDPsxxTxt_1.MaxLength = 0
        Me._HLDPsxxTxt_1.Name = "_HLDPsxxTxt_1"
        Me._HLDPsxxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDPsxxTxt_1.Size = New System.Drawing.Size(77, 20)
        Me._HLDPsxxTxt_1.TabIndex = 9
        Me._HLDPsxxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HLDPsyxTxt_1
        '
        Me._HLDPsyxTxt_1.AcceptsReturn = True
        Me._HLDPsyxTxt_1.BackColor = System.Drawing.SystemColors.Window
        Me._HLDPsyxTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HLDPsyxTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDPsyxTxt.SetIndex(Me._HLDPsyxTxt_1, CType(1, Short))
        Me._HLDPsyxTxt_1.Location = New System.Drawing.Point(259, 196)
        Me._HLDPsyxTxt_1.MaxLength = 0
        Me._HLDPsyxTxt_1.Name = "_HLDPsyxTxt_1"
        Me._HLDPsyxTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDPsyxTxt_1.Size = New System.Drawing.Size(77, 20)
        Me._HLDPsyxTxt_1.TabIndex = 10
        Me._HLDPsyxTxt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HLDTypxCmb_2
        '
        Me._HLDTypxCmb_2.BackColor = System.Drawing.SystemColors.Window
        Me._HLDTypxCmb_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._HLDTypxCmb_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._HLDTypxCmb_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDTypxCmb.SetIndex(Me._HLDTypxCmb_2, CType(2, Short))
        Me._HLDTypxCmb_2.Location = New System.Drawing.Point(403, 32)
        Me._HLDTypxCmb_2.Name = "_HLDTypxCmb_2"
        Me._HLDTypxCmb_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDTypxCmb_2.Size = New System.Drawing.Size(77, 21)
        Me._HLDTypxCmb_2.TabIndex = 11
        '
        '_HLDSzxxTxt_2
        '
        Me._HLDSzxxTxt_2.AcceptsReturn = True
        Me._HLDSzxxTxt_2.BackColor = System.Drawing.SystemColors.Window
        Me._HLDSzxxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HLDSzxxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDSzxxTxt.SetIndex(Me._HLDSzxxTxt_2, CType(2, Short))
        Me._HLDSzxxTxt_2.Location = New System.Drawing.Point(403, 72)
        Me._HLDSzxxTxt_2.MaxLength = 0
        Me._HLDSzxxTxt_2.Name = "_HLDSzxxTxt_2"
        Me._HLDSzxxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDSzxxTxt_2.Size = New System.Drawing.Size(77, 20)
        Me._HLDSzxxTxt_2.TabIndex = 12
        Me._HLDSzxxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HLDSzyxTxt_2
        '
        Me._HLDSzyxTxt_2.AcceptsReturn = True
        Me._HLDSzyxTxt_2.BackColor = System.Drawing.SystemColors.Window
        Me._HLDSzyxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HLDSzyxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDSzyxTxt.SetIndex(Me._HLDSzyxTxt_2, CType(2, Short))
        Me._HLDSzyxTxt_2.Location = New System.Drawing.Point(403, 112)
        Me._HLDSzyxTxt_2.MaxLength = 0
        Me._HLDSzyxTxt_2.Name = "_HLDSzyxTxt_2"
        Me._HLDSzyxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDSzyxTxt_2.Size = New System.Drawing.Size(77, 20)
        Me._HLDSzyxTxt_2.TabIndex = 13
        Me._HLDSzyxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HLDPsxxTxt_2
        '
        Me._HLDPsxxTxt_2.AcceptsReturn = True
        Me._HLDPsxxTxt_2.BackColor = System.Drawing.SystemColors.Window
        Me._HLDPsxxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HLDPsxxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDPsxxTxt.SetIndex(Me._HLDPsxxTxt_2, CType(2, Short))
        Me._HLDPsxxTxt_2.Location = New System.Drawing.Point(403, 152)
        Me._HLDPsxxTxt_2.MaxLength = 0
        Me._HLDPsxxTxt_2.Name = "_HLDPsxxTxt_2"
        Me._HLDPsxxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDPsxxTxt_2.Size = New System.Drawing.Size(77, 20)
        Me._HLDPsxxTxt_2.TabIndex = 14
        Me._HLDPsxxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HLDPsyxTxt_2
        '
        Me._HLDPsyxTxt_2.AcceptsReturn = True
        Me._HLDPsyxTxt_2.BackColor = System.Drawing.SystemColors.Window
        Me._HLDPsyxTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HLDPsyxTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HLDPsyxTxt.SetIndex(Me._HLDPsyxTxt_2, CType(2, Short))
        Me._HLDPsyxTxt_2.Location = New System.Drawing.Point(403, 196)
        Me._HLDPsyxTxt_2.MaxLength = 0
        Me._HLDPsyxTxt_2.Name = "_HLDPsyxTxt_2"
        Me._HLDPsyxTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HLDPsyxTxt_2.Size = New System.Drawing.Size(77, 20)
        Me._HLDPsyxTxt_2.TabIndex = 15
        Me._HLDPsyxTxt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label7_2
        '
        Me._Label7_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
        Me._Label7_2.Location = New System.Drawing.Point(9, 36)
        Me._Label7_2.Name = "_Label7_2"
        Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_2.Size = New System.Drawing.Size(91, 15)
        Me._Label7_2.TabIndex = 23
        Me._Label7_2.Text = "Type"
        Me._Label7_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label7_3
        '
        Me._Label7_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
        Me._Label7_3.Location = New System.Drawing.Point(9, 77)
        Me._Label7_3.Name = "_Label7_3"
        Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_3.Size = New System.Drawing.Size(73, 15)
        Me._Label7_3.TabIndex = 22
        Me._Label7_3.Text = "Size"
        Me._Label7_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(81, 157)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(19, 15)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "X"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(81, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(19, 15)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "X"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label7_4
        '
        Me._Label7_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
        Me._Label7_4.Location = New System.Drawing.Point(30, 116)
        Me._Label7_4.Name = "_Label7_4"
        Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_4.Size = New System.Drawing.Size(70, 15)
        Me._Label7_4.TabIndex = 21
        Me._Label7_4.Text = "Ｙ"
        Me._Label7_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label7_5
        '
        Me._Label7_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_5, CType(5, Short))
        Me._Label7_5.Location = New System.Drawing.Point(9, 156)
        Me._Label7_5.Name = "_Label7_5"
        Me._Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_5.Size = New System.Drawing.Size(73, 15)
        Me._Label7_5.TabIndex = 20
        Me._Label7_5.Text = "Position"
        Me._Label7_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label7_6
        '
        Me._Label7_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_6, CType(6, Short))
        Me._Label7_6.Location = New System.Drawing.Point(30, 200)
        Me._Label7_6.Name = "_Label7_6"
        Me._Label7_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_6.Size = New System.Drawing.Size(70, 15)
        Me._Label7_6.TabIndex = 19
        Me._Label7_6.Text = "Ｙ"
        Me._Label7_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label7_7
        '
        Me._Label7_7.AutoSize = True
        Me._Label7_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_7, CType(7, Short))
        Me._Label7_7.Location = New System.Drawing.Point(155, 8)
        Me._Label7_7.Name = "_Label7_7"
        Me._Label7_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_7.Size = New System.Drawing.Size(27, 13)
        Me._Label7_7.TabIndex = 18
        Me._Label7_7.Text = "第１"
        '
        '_Label7_8
        '
        Me._Label7_8.AutoSize = True
        Me._Label7_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_8, CType(8, Short))
        Me._Label7_8.Location = New System.Drawing.Point(299, 8)
        Me._Label7_8.Name = "_Label7_8"
        Me._Label7_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_8.Size = New System.Drawing.Size(27, 13)
        Me._Label7_8.TabIndex = 17
        Me._Label7_8.Text = "第２"
        '
        '_Label7_9
        '
        Me._Label7_9.AutoSize = True
        Me._Label7_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_9, CType(9, Short))
        Me._Label7_9.Location = New System.Drawing.Point(443, 8)
        Me._Label7_9.Name = "_Label7_9"
        Me._Label7_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_9.Size = New System.Drawing.Size(27, 13)
        Me._Label7_9.TabIndex = 16
        Me._Label7_9.Text = "第３"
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
        Me.NonDataLbl.TabIndex = 24
        Me.NonDataLbl.Text = "データがありません"
        '
        'HoldrForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(677, 524)
        Me.Controls.Add(Me.BasePicHoldr)
        Me.Controls.Add(Me.NonDataLbl)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(90, 115)
        Me.Name = "HoldrForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        Me.BasePicHoldr.ResumeLayout(False)
        Me.BasePicHoldr.PerformLayout()
        CType(Me.HLDPsxxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLDPsyxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLDSzxxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLDSzyxTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLDTypxCmb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoldrChk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
	Public WithEvents _HoldrChk_2 As CheckBoxEx
	Public WithEvents _HoldrChk_1 As CheckBoxEx
	Public WithEvents _HoldrChk_0 As CheckBoxEx
	Public WithEvents _HLDTypxCmb_0 As ComboBoxEx
	Public WithEvents _HLDSzxxTxt_0 As TextBoxEx
	Public WithEvents _HLDSzyxTxt_0 As TextBoxEx
	Public WithEvents _HLDPsxxTxt_0 As TextBoxEx
	Public WithEvents _HLDPsyxTxt_0 As TextBoxEx
	Public WithEvents _HLDTypxCmb_1 As ComboBoxEx
	Public WithEvents _HLDSzxxTxt_1 As TextBoxEx
	Public WithEvents _HLDSzyxTxt_1 As TextBoxEx
	Public WithEvents _HLDPsxxTxt_1 As TextBoxEx
	Public WithEvents _HLDPsyxTxt_1 As TextBoxEx
	Public WithEvents _HLDTypxCmb_2 As ComboBoxEx
	Public WithEvents _HLDSzxxTxt_2 As TextBoxEx
	Public WithEvents _HLDSzyxTxt_2 As TextBoxEx
	Public WithEvents _HLDPsxxTxt_2 As TextBoxEx
	Public WithEvents _HLDPsyxTxt_2 As TextBoxEx
	Public WithEvents _Label7_2 As System.Windows.Forms.Label
	Public WithEvents _Label7_3 As System.Windows.Forms.Label
	Public WithEvents _Label7_4 As System.Windows.Forms.Label
	Public WithEvents _Label7_5 As System.Windows.Forms.Label
	Public WithEvents _Label7_6 As System.Windows.Forms.Label
	Public WithEvents _Label7_7 As System.Windows.Forms.Label
	Public WithEvents _Label7_8 As System.Windows.Forms.Label
	Public WithEvents _Label7_9 As System.Windows.Forms.Label
	Public WithEvents BasePicHoldr As System.Windows.Forms.Panel
	Public WithEvents NonDataLbl As System.Windows.Forms.Label
	Public WithEvents HLDPsxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents HLDPsyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents HLDSzxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents HLDSzyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents HLDTypxCmb As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents HoldrChk As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
#End Region 
End Class
