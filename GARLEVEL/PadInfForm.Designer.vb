<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class PadInfForm
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
        
        'メモ: 次のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。
        'コード エディタを使って変更しないでください。
        InitializeComponent()
        AddHandler TabStrip1.ClickEvent, AddressOf TabStrip1_ClickEvent
        AddHandler PadByRowCmb.SelectedIndexChanged, AddressOf PadByRowCmb_SelectedIndexChanged
    End Sub
	'フォームは Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents PadApplyBtn As System.Windows.Forms.Button
	Public WithEvents KindCmb As Module1.ComboBoxEx
	Public WithEvents Size_xTxt As Module1.TextBoxEx
	Public WithEvents Size_yTxt As Module1.TextBoxEx
	Public WithEvents Size_xLbl As System.Windows.Forms.Label
	Public WithEvents Size_yLbl As System.Windows.Forms.Label
	Public WithEvents SizeFrm As System.Windows.Forms.GroupBox
	Public WithEvents Position_xTxt As Module1.TextBoxEx
	Public WithEvents Position_yTxt As Module1.TextBoxEx
	Public WithEvents Position_xLbl As System.Windows.Forms.Label
	Public WithEvents Position_yLbl As System.Windows.Forms.Label
	Public WithEvents PositionFrm As System.Windows.Forms.GroupBox
	Public WithEvents KindLbl As System.Windows.Forms.Label
	Public WithEvents PadInfPic As System.Windows.Forms.Panel
	Public WithEvents TabStrip1 As AxComctlLib.AxTabStrip
	Public WithEvents PadInfFrm As System.Windows.Forms.GroupBox
	Public WithEvents RowPosition_yTxt As Module1.TextBoxEx
	Public WithEvents PadByRowCmb As System.Windows.Forms.ComboBox
	Public WithEvents RowPosition_xTxt As Module1.TextBoxEx
	Public WithEvents RowPosition_xLbl As System.Windows.Forms.Label
	Public WithEvents RowPosition_yLbl As System.Windows.Forms.Label
	Public WithEvents PadByRowPic As System.Windows.Forms.Panel
	Public WithEvents PadRowApplyBtn As System.Windows.Forms.Button
	Public WithEvents PadByRowFrm As System.Windows.Forms.GroupBox
	Public WithEvents Ad_limit_xTxt As Module1.TextBoxEx
	Public WithEvents Ad_limit_xPic As System.Windows.Forms.Panel
	Public WithEvents GroupApplyBtn As System.Windows.Forms.Button
	Public WithEvents Group_nameCmb As System.Windows.Forms.ComboBox
	Public WithEvents Ad_limit_xLbl As System.Windows.Forms.Label
	Public WithEvents GroupFrm As System.Windows.Forms.GroupBox
	Public WithEvents BackBtn As System.Windows.Forms.Button
	'メモ: 次のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PadInfForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PadInfFrm = New System.Windows.Forms.GroupBox
        Me.PadInfPic = New System.Windows.Forms.Panel
        Me.PadApplyBtn = New System.Windows.Forms.Button
        Me.KindCmb = New Module1.ComboBoxEx
        Me.SizeFrm = New System.Windows.Forms.GroupBox
        Me.Size_xTxt = New Module1.TextBoxEx
        Me.Size_yTxt = New Module1.TextBoxEx
        Me.Size_xLbl = New System.Windows.Forms.Label
        Me.Size_yLbl = New System.Windows.Forms.Label
        Me.PositionFrm = New System.Windows.Forms.GroupBox
        Me.Position_xTxt = New Module1.TextBoxEx
        Me.Position_yTxt = New Module1.TextBoxEx
        Me.Position_xLbl = New System.Windows.Forms.Label
        Me.Position_yLbl = New System.Windows.Forms.Label
        Me.KindLbl = New System.Windows.Forms.Label
        Me.TabStrip1 = New AxComctlLib.AxTabStrip
        Me.PadByRowFrm = New System.Windows.Forms.GroupBox
        Me.PadByRowPic = New System.Windows.Forms.Panel
        Me.RowPosition_yTxt = New Module1.TextBoxEx
        Me.PadByRowCmb = New System.Windows.Forms.ComboBox
        Me.RowPosition_xTxt = New Module1.TextBoxEx
        Me.RowPosition_xLbl = New System.Windows.Forms.Label
        Me.RowPosition_yLbl = New System.Windows.Forms.Label
        Me.PadRowApplyBtn = New System.Windows.Forms.Button
        Me.GroupFrm = New System.Windows.Forms.GroupBox
        Me.Ad_limit_xPic = New System.Windows.Forms.Panel
        Me.Ad_limit_xTxt = New Module1.TextBoxEx
        Me.GroupApplyBtn = New System.Windows.Forms.Button
        Me.Group_nameCmb = New System.Windows.Forms.ComboBox
        Me.Ad_limit_xLbl = New System.Windows.Forms.Label
        Me.BackBtn = New System.Windows.Forms.Button
        Me.PadInfFrm.SuspendLayout()
        Me.PadInfPic.SuspendLayout()
        Me.SizeFrm.SuspendLayout()
        Me.PositionFrm.SuspendLayout()
        CType(Me.TabStrip1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PadByRowFrm.SuspendLayout()
        Me.PadByRowPic.SuspendLayout()
        Me.GroupFrm.SuspendLayout()
        Me.Ad_limit_xPic.SuspendLayout()
        Me.SuspendLayout()
        '
        'PadInfFrm
        '
        Me.PadInfFrm.BackColor = System.Drawing.SystemColors.Control
        Me.PadInfFrm.Controls.Add(Me.PadInfPic)
        Me.PadInfFrm.Controls.Add(Me.TabStrip1)
        Me.PadInfFrm.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PadInfFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PadInfFrm.Location = New System.Drawing.Point(8, 148)
        Me.PadInfFrm.Name = "PadInfFrm"
        Me.PadInfFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PadInfFrm.Size = New System.Drawing.Size(521, 265)
        Me.PadInfFrm.TabIndex = 9
        Me.PadInfFrm.TabStop = False
        Me.PadInfFrm.Text = "パット情報"
        '
        'PadInfPic
        '
        Me.PadInfPic.BackColor = System.Drawing.SystemColors.Control
        Me.PadInfPic.Controls.Add(Me.PadApplyBtn)
        Me.PadInfPic.Controls.Add(Me.KindCmb)
        Me.PadInfPic.Controls.Add(Me.SizeFrm)
        Me.PadInfPic.Controls.Add(Me.PositionFrm)
        Me.PadInfPic.Controls.Add(Me.KindLbl)
        Me.PadInfPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.PadInfPic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PadInfPic.Location = New System.Drawing.Point(24, 56)
        Me.PadInfPic.Name = "PadInfPic"
        Me.PadInfPic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PadInfPic.Size = New System.Drawing.Size(473, 185)
        Me.PadInfPic.TabIndex = 21
        Me.PadInfPic.TabStop = True
        '
        'PadApplyBtn
        '
        Me.PadApplyBtn.BackColor = System.Drawing.SystemColors.Control
        Me.PadApplyBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.PadApplyBtn.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PadApplyBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PadApplyBtn.Location = New System.Drawing.Point(384, 136)
        Me.PadApplyBtn.Name = "PadApplyBtn"
        Me.PadApplyBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PadApplyBtn.Size = New System.Drawing.Size(73, 25)
        Me.PadApplyBtn.TabIndex = 18
        Me.PadApplyBtn.Text = "適用"
        Me.PadApplyBtn.UseVisualStyleBackColor = False
        '
        'KindCmb
        '
        Me.KindCmb.BackColor = System.Drawing.SystemColors.Window
        Me.KindCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.KindCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KindCmb.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KindCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KindCmb.Location = New System.Drawing.Point(56, 24)
        Me.KindCmb.Name = "KindCmb"
        Me.KindCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KindCmb.Size = New System.Drawing.Size(177, 20)
        Me.KindCmb.TabIndex = 11
        '
        'SizeFrm
        '
        Me.SizeFrm.BackColor = System.Drawing.SystemColors.Control
        Me.SizeFrm.Controls.Add(Me.Size_xTxt)
        Me.SizeFrm.Controls.Add(Me.Size_yTxt)
        Me.SizeFrm.Controls.Add(Me.Size_xLbl)
        Me.SizeFrm.Controls.Add(Me.Size_yLbl)
        Me.SizeFrm.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SizeFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SizeFrm.Location = New System.Drawing.Point(8, 56)
        Me.SizeFrm.Name = "SizeFrm"
        Me.SizeFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeFrm.Size = New System.Drawing.Size(177, 105)
        Me.SizeFrm.TabIndex = 12
        Me.SizeFrm.TabStop = False
        Me.SizeFrm.Text = "サイズ"
        '
        'Size_xTxt
        '
        Me.Size_xTxt.AcceptsReturn = True
        Me.Size_xTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Size_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Size_xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Size_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Size_xTxt.Location = New System.Drawing.Point(48, 32)
        Me.Size_xTxt.MaxLength = 0
        Me.Size_xTxt.Name = "Size_xTxt"
        Me.Size_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Size_xTxt.Size = New System.Drawing.Size(97, 19)
        Me.Size_xTxt.TabIndex = 13
        Me.Size_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Size_yTxt
        '
        Me.Size_yTxt.AcceptsReturn = True
        Me.Size_yTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Size_yTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Size_yTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Size_yTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Size_yTxt.Location = New System.Drawing.Point(48, 56)
        Me.Size_yTxt.MaxLength = 0
        Me.Size_yTxt.Name = "Size_yTxt"
        Me.Size_yTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Size_yTxt.Size = New System.Drawing.Size(97, 19)
        Me.Size_yTxt.TabIndex = 14
        Me.Size_yTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Size_xLbl
        '
        Me.Size_xLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Size_xLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Size_xLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Size_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Size_xLbl.Location = New System.Drawing.Point(24, 36)
        Me.Size_xLbl.Name = "Size_xLbl"
        Me.Size_xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Size_xLbl.Size = New System.Drawing.Size(25, 17)
        Me.Size_xLbl.TabIndex = 25
        Me.Size_xLbl.Text = "X"
        '
        'Size_yLbl
        '
        Me.Size_yLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Size_yLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Size_yLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Size_yLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Size_yLbl.Location = New System.Drawing.Point(24, 60)
        Me.Size_yLbl.Name = "Size_yLbl"
        Me.Size_yLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Size_yLbl.Size = New System.Drawing.Size(25, 17)
        Me.Size_yLbl.TabIndex = 24
        Me.Size_yLbl.Text = "Y"
        '
        'PositionFrm
        '
        Me.PositionFrm.BackColor = System.Drawing.SystemColors.Control
        Me.PositionFrm.Controls.Add(Me.Position_xTxt)
        Me.PositionFrm.Controls.Add(Me.Position_yTxt)
        Me.PositionFrm.Controls.Add(Me.Position_xLbl)
        Me.PositionFrm.Controls.Add(Me.Position_yLbl)
        Me.PositionFrm.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PositionFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PositionFrm.Location = New System.Drawing.Point(200, 56)
        Me.PositionFrm.Name = "PositionFrm"
        Me.PositionFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PositionFrm.Size = New System.Drawing.Size(177, 105)
        Me.PositionFrm.TabIndex = 15
        Me.PositionFrm.TabStop = False
        Me.PositionFrm.Text = "位置"
        '
        'Position_xTxt
        '
        Me.Position_xTxt.AcceptsReturn = True
        Me.Position_xTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Position_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Position_xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Position_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Position_xTxt.Location = New System.Drawing.Point(48, 32)
        Me.Position_xTxt.MaxLength = 0
        Me.Position_xTxt.Name = "Position_xTxt"
        Me.Position_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Position_xTxt.Size = New System.Drawing.Size(97, 19)
        Me.Position_xTxt.TabIndex = 16
        Me.Position_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Position_yTxt
        '
        Me.Position_yTxt.AcceptsReturn = True
        Me.Position_yTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Position_yTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Position_yTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Position_yTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Position_yTxt.Location = New System.Drawing.Point(48, 56)
        Me.Position_yTxt.MaxLength = 0
        Me.Position_yTxt.Name = "Position_yTxt"
        Me.Position_yTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Position_yTxt.Size = New System.Drawing.Size(97, 19)
        Me.Position_yTxt.TabIndex = 17
        Me.Position_yTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Position_xLbl
        '
        Me.Position_xLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Position_xLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Position_xLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Position_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Position_xLbl.Location = New System.Drawing.Point(24, 36)
        Me.Position_xLbl.Name = "Position_xLbl"
        Me.Position_xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Position_xLbl.Size = New System.Drawing.Size(25, 17)
        Me.Position_xLbl.TabIndex = 23
        Me.Position_xLbl.Text = "X"
        '
        'Position_yLbl
        '
        Me.Position_yLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Position_yLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Position_yLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Position_yLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Position_yLbl.Location = New System.Drawing.Point(24, 60)
        Me.Position_yLbl.Name = "Position_yLbl"
        Me.Position_yLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Position_yLbl.Size = New System.Drawing.Size(25, 17)
        Me.Position_yLbl.TabIndex = 22
        Me.Position_yLbl.Text = "Y"
        '
        'KindLbl
        '
        Me.KindLbl.BackColor = System.Drawing.SystemColors.Control
        Me.KindLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.KindLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KindLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KindLbl.Location = New System.Drawing.Point(8, 28)
        Me.KindLbl.Name = "KindLbl"
        Me.KindLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KindLbl.Size = New System.Drawing.Size(49, 17)
        Me.KindLbl.TabIndex = 26
        Me.KindLbl.Text = "種類"
        '
        'TabStrip1
        '
        Me.TabStrip1.Location = New System.Drawing.Point(16, 24)
        Me.TabStrip1.Name = "TabStrip1"
        Me.TabStrip1.OcxState = CType(resources.GetObject("TabStrip1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.TabStrip1.Size = New System.Drawing.Size(489, 225)
        Me.TabStrip1.TabIndex = 10
        '
        'PadByRowFrm
        '
        Me.PadByRowFrm.BackColor = System.Drawing.SystemColors.Control
        Me.PadByRowFrm.Controls.Add(Me.PadByRowPic)
        Me.PadByRowFrm.Controls.Add(Me.PadRowApplyBtn)
        Me.PadByRowFrm.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PadByRowFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PadByRowFrm.Location = New System.Drawing.Point(272, 8)
        Me.PadByRowFrm.Name = "PadByRowFrm"
        Me.PadByRowFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PadByRowFrm.Size = New System.Drawing.Size(257, 133)
        Me.PadByRowFrm.TabIndex = 4
        Me.PadByRowFrm.TabStop = False
        Me.PadByRowFrm.Text = "列によるパット位置の修正"
        '
        'PadByRowPic
        '
        Me.PadByRowPic.BackColor = System.Drawing.SystemColors.Control
        Me.PadByRowPic.Controls.Add(Me.RowPosition_yTxt)
        Me.PadByRowPic.Controls.Add(Me.PadByRowCmb)
        Me.PadByRowPic.Controls.Add(Me.RowPosition_xTxt)
        Me.PadByRowPic.Controls.Add(Me.RowPosition_xLbl)
        Me.PadByRowPic.Controls.Add(Me.RowPosition_yLbl)
        Me.PadByRowPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.PadByRowPic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PadByRowPic.Location = New System.Drawing.Point(16, 16)
        Me.PadByRowPic.Name = "PadByRowPic"
        Me.PadByRowPic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PadByRowPic.Size = New System.Drawing.Size(233, 77)
        Me.PadByRowPic.TabIndex = 28
        Me.PadByRowPic.TabStop = True
        '
        'RowPosition_yTxt
        '
        Me.RowPosition_yTxt.AcceptsReturn = True
        Me.RowPosition_yTxt.BackColor = System.Drawing.SystemColors.Window
        Me.RowPosition_yTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RowPosition_yTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowPosition_yTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowPosition_yTxt.Location = New System.Drawing.Point(160, 56)
        Me.RowPosition_yTxt.MaxLength = 0
        Me.RowPosition_yTxt.Name = "RowPosition_yTxt"
        Me.RowPosition_yTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowPosition_yTxt.Size = New System.Drawing.Size(65, 19)
        Me.RowPosition_yTxt.TabIndex = 7
        Me.RowPosition_yTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PadByRowCmb
        '
        Me.PadByRowCmb.BackColor = System.Drawing.SystemColors.Window
        Me.PadByRowCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.PadByRowCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PadByRowCmb.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PadByRowCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PadByRowCmb.Location = New System.Drawing.Point(0, 8)
        Me.PadByRowCmb.Name = "PadByRowCmb"
        Me.PadByRowCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PadByRowCmb.Size = New System.Drawing.Size(81, 20)
        Me.PadByRowCmb.TabIndex = 5
        '
        'RowPosition_xTxt
        '
        Me.RowPosition_xTxt.AcceptsReturn = True
        Me.RowPosition_xTxt.BackColor = System.Drawing.SystemColors.Window
        Me.RowPosition_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RowPosition_xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowPosition_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowPosition_xTxt.Location = New System.Drawing.Point(160, 32)
        Me.RowPosition_xTxt.MaxLength = 0
        Me.RowPosition_xTxt.Name = "RowPosition_xTxt"
        Me.RowPosition_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowPosition_xTxt.Size = New System.Drawing.Size(65, 19)
        Me.RowPosition_xTxt.TabIndex = 6
        Me.RowPosition_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RowPosition_xLbl
        '
        Me.RowPosition_xLbl.BackColor = System.Drawing.SystemColors.Control
        Me.RowPosition_xLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.RowPosition_xLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowPosition_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RowPosition_xLbl.Location = New System.Drawing.Point(4, 36)
        Me.RowPosition_xLbl.Name = "RowPosition_xLbl"
        Me.RowPosition_xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowPosition_xLbl.Size = New System.Drawing.Size(149, 17)
        Me.RowPosition_xLbl.TabIndex = 30
        Me.RowPosition_xLbl.Text = "列の位置X"
        Me.RowPosition_xLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RowPosition_yLbl
        '
        Me.RowPosition_yLbl.BackColor = System.Drawing.SystemColors.Control
        Me.RowPosition_yLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.RowPosition_yLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowPosition_yLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RowPosition_yLbl.Location = New System.Drawing.Point(4, 60)
        Me.RowPosition_yLbl.Name = "RowPosition_yLbl"
        Me.RowPosition_yLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowPosition_yLbl.Size = New System.Drawing.Size(149, 17)
        Me.RowPosition_yLbl.TabIndex = 29
        Me.RowPosition_yLbl.Text = "列の位置Y"
        Me.RowPosition_yLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PadRowApplyBtn
        '
        Me.PadRowApplyBtn.BackColor = System.Drawing.SystemColors.Control
        Me.PadRowApplyBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.PadRowApplyBtn.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PadRowApplyBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PadRowApplyBtn.Location = New System.Drawing.Point(168, 100)
        Me.PadRowApplyBtn.Name = "PadRowApplyBtn"
        Me.PadRowApplyBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PadRowApplyBtn.Size = New System.Drawing.Size(73, 25)
        Me.PadRowApplyBtn.TabIndex = 8
        Me.PadRowApplyBtn.Text = "適用"
        Me.PadRowApplyBtn.UseVisualStyleBackColor = False
        '
        'GroupFrm
        '
        Me.GroupFrm.BackColor = System.Drawing.SystemColors.Control
        Me.GroupFrm.Controls.Add(Me.Ad_limit_xPic)
        Me.GroupFrm.Controls.Add(Me.GroupApplyBtn)
        Me.GroupFrm.Controls.Add(Me.Group_nameCmb)
        Me.GroupFrm.Controls.Add(Me.Ad_limit_xLbl)
        Me.GroupFrm.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupFrm.Location = New System.Drawing.Point(8, 8)
        Me.GroupFrm.Name = "GroupFrm"
        Me.GroupFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupFrm.Size = New System.Drawing.Size(257, 133)
        Me.GroupFrm.TabIndex = 0
        Me.GroupFrm.TabStop = False
        Me.GroupFrm.Text = "群による吸着限界の修正"
        '
        'Ad_limit_xPic
        '
        Me.Ad_limit_xPic.BackColor = System.Drawing.SystemColors.Control
        Me.Ad_limit_xPic.Controls.Add(Me.Ad_limit_xTxt)
        Me.Ad_limit_xPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.Ad_limit_xPic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ad_limit_xPic.Location = New System.Drawing.Point(168, 44)
        Me.Ad_limit_xPic.Name = "Ad_limit_xPic"
        Me.Ad_limit_xPic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ad_limit_xPic.Size = New System.Drawing.Size(81, 33)
        Me.Ad_limit_xPic.TabIndex = 27
        Me.Ad_limit_xPic.TabStop = True
        '
        'Ad_limit_xTxt
        '
        Me.Ad_limit_xTxt.AcceptsReturn = True
        Me.Ad_limit_xTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Ad_limit_xTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Ad_limit_xTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ad_limit_xTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Ad_limit_xTxt.Location = New System.Drawing.Point(4, 8)
        Me.Ad_limit_xTxt.MaxLength = 0
        Me.Ad_limit_xTxt.Name = "Ad_limit_xTxt"
        Me.Ad_limit_xTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ad_limit_xTxt.Size = New System.Drawing.Size(65, 19)
        Me.Ad_limit_xTxt.TabIndex = 2
        Me.Ad_limit_xTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupApplyBtn
        '
        Me.GroupApplyBtn.BackColor = System.Drawing.SystemColors.Control
        Me.GroupApplyBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupApplyBtn.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupApplyBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupApplyBtn.Location = New System.Drawing.Point(168, 100)
        Me.GroupApplyBtn.Name = "GroupApplyBtn"
        Me.GroupApplyBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupApplyBtn.Size = New System.Drawing.Size(73, 25)
        Me.GroupApplyBtn.TabIndex = 3
        Me.GroupApplyBtn.Text = "適用"
        Me.GroupApplyBtn.UseVisualStyleBackColor = False
        '
        'Group_nameCmb
        '
        Me.Group_nameCmb.BackColor = System.Drawing.SystemColors.Window
        Me.Group_nameCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.Group_nameCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Group_nameCmb.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Group_nameCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Group_nameCmb.Location = New System.Drawing.Point(16, 24)
        Me.Group_nameCmb.Name = "Group_nameCmb"
        Me.Group_nameCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Group_nameCmb.Size = New System.Drawing.Size(81, 20)
        Me.Group_nameCmb.TabIndex = 1
        '
        'Ad_limit_xLbl
        '
        Me.Ad_limit_xLbl.BackColor = System.Drawing.SystemColors.Control
        Me.Ad_limit_xLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Ad_limit_xLbl.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ad_limit_xLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ad_limit_xLbl.Location = New System.Drawing.Point(12, 56)
        Me.Ad_limit_xLbl.Name = "Ad_limit_xLbl"
        Me.Ad_limit_xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ad_limit_xLbl.Size = New System.Drawing.Size(153, 17)
        Me.Ad_limit_xLbl.TabIndex = 20
        Me.Ad_limit_xLbl.Text = "群の限界X"
        Me.Ad_limit_xLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BackBtn
        '
        Me.BackBtn.BackColor = System.Drawing.SystemColors.Control
        Me.BackBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.BackBtn.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BackBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BackBtn.Location = New System.Drawing.Point(440, 420)
        Me.BackBtn.Name = "BackBtn"
        Me.BackBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BackBtn.Size = New System.Drawing.Size(73, 25)
        Me.BackBtn.TabIndex = 19
        Me.BackBtn.Text = "戻る"
        Me.BackBtn.UseVisualStyleBackColor = False
        '
        'PadInfForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(538, 452)
        Me.Controls.Add(Me.PadInfFrm)
        Me.Controls.Add(Me.PadByRowFrm)
        Me.Controls.Add(Me.GroupFrm)
        Me.Controls.Add(Me.BackBtn)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(282, 88)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PadInfForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "パット情報"
        Me.PadInfFrm.ResumeLayout(False)
        Me.PadInfPic.ResumeLayout(False)
        Me.SizeFrm.ResumeLayout(False)
        Me.SizeFrm.PerformLayout()
        Me.PositionFrm.ResumeLayout(False)
        Me.PositionFrm.PerformLayout()
        CType(Me.TabStrip1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PadByRowFrm.ResumeLayout(False)
        Me.PadByRowPic.ResumeLayout(False)
        Me.PadByRowPic.PerformLayout()
        Me.GroupFrm.ResumeLayout(False)
        Me.Ad_limit_xPic.ResumeLayout(False)
        Me.Ad_limit_xPic.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
