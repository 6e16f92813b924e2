<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NCForm
#Region "Windows フォーム デザイナによって生成されたコード"
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        Me.MdiParent = MDIForm1
        MDIForm1.Show()
    End Sub
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
    Public WithEvents DmyFileBox As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Public WithEvents NCPNcnxTxt As Module1.TextBoxEx
    Public WithEvents _Label51_0 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.Panel
    Public WithEvents NCPdriver_filexCmb As Module1.ComboBoxEx
    Public WithEvents _NCPshaxOpt_1 As Module1.RadioButtonEx
    Public WithEvents _NCPshaxOpt_0 As Module1.RadioButtonEx
    Public WithEvents Frame7 As System.Windows.Forms.GroupBox
    Public WithEvents _NCPArcxOpt_0 As Module1.RadioButtonEx
    Public WithEvents _NCPArcxOpt_1 As Module1.RadioButtonEx
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents _NCPG25xOpt_1 As Module1.RadioButtonEx
    Public WithEvents _NCPG25xOpt_0 As Module1.RadioButtonEx
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents _NCPInfxOpt_0 As Module1.RadioButtonEx
    Public WithEvents _NCPInfxOpt_1 As Module1.RadioButtonEx
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents _NCPPtoxOpt_1 As Module1.RadioButtonEx
    Public WithEvents _NCPPtoxOpt_0 As Module1.RadioButtonEx
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents _NCPUntxOpt_1 As Module1.RadioButtonEx
    Public WithEvents _NCPUntxOpt_0 As Module1.RadioButtonEx
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents NCPCpuxCmb As Module1.ComboBoxEx
    Public WithEvents NCPUmnxCmb As Module1.ComboBoxEx
    Public WithEvents NCPMcmxTxt As Module1.TextBoxEx
    Public WithEvents NCPPmxxTxt As Module1.TextBoxEx
    Public WithEvents NCPAdrxTxt As Module1.TextBoxEx
    Public WithEvents NCPPtnxTxt As Module1.TextBoxEx
    Public WithEvents NCPMcxxTxt As Module1.TextBoxEx
    Public WithEvents NCPUmvxTxt As Module1.TextBoxEx
    Public WithEvents NCPMxfxTxt As Module1.TextBoxEx
    Public WithEvents NCPUmmxTxt As Module1.TextBoxEx
    Public WithEvents NCPNctxCmb As Module1.ComboBoxEx
    Public WithEvents NCPdriver_filexLbl As System.Windows.Forms.Label
    Public WithEvents NCPshaxLbl As System.Windows.Forms.Label
    Public WithEvents _Label51_22 As System.Windows.Forms.Label
    Public WithEvents NCPPmxxLbl As System.Windows.Forms.Label
    Public WithEvents NCPCpuxLbl As System.Windows.Forms.Label
    Public WithEvents NCPG25xLbl As System.Windows.Forms.Label
    Public WithEvents NCPAdrxLbl As System.Windows.Forms.Label
    Public WithEvents NCPPtnxLbl As System.Windows.Forms.Label
    Public WithEvents _Label51_10 As System.Windows.Forms.Label
    Public WithEvents _Label51_9 As System.Windows.Forms.Label
    Public WithEvents NCPUmvxLbl As System.Windows.Forms.Label
    Public WithEvents NCPArcxLbl As System.Windows.Forms.Label
    Public WithEvents NCPMxfxLbl As System.Windows.Forms.Label
    Public WithEvents NCPUmmxLbl As System.Windows.Forms.Label
    Public WithEvents _Label51_4 As System.Windows.Forms.Label
    Public WithEvents _Label51_3 As System.Windows.Forms.Label
    Public WithEvents _Label51_2 As System.Windows.Forms.Label
    Public WithEvents _Label51_1 As System.Windows.Forms.Label
    Public WithEvents BasePicNCPRM As System.Windows.Forms.Panel
    Public WithEvents NonDataLbl As System.Windows.Forms.Label
    Public WithEvents Label51 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents NCPArcxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents NCPG25xOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents NCPInfxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents NCPPtoxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents NCPUntxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents NCPshaxOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。 
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DmyFileBox = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.NCPNcnxTxt = New Module1.TextBoxEx
        Me._Label51_0 = New System.Windows.Forms.Label
        Me.BasePicNCPRM = New System.Windows.Forms.Panel
        Me.NCPdriver_filexCmb = New Module1.ComboBoxEx
        Me.Frame7 = New System.Windows.Forms.GroupBox
        Me._NCPshaxOpt_1 = New Module1.RadioButtonEx
        Me._NCPshaxOpt_0 = New Module1.RadioButtonEx
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me._NCPArcxOpt_0 = New Module1.RadioButtonEx
        Me._NCPArcxOpt_1 = New Module1.RadioButtonEx
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me._NCPG25xOpt_1 = New Module1.RadioButtonEx
        Me._NCPG25xOpt_0 = New Module1.RadioButtonEx
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me._NCPInfxOpt_0 = New Module1.RadioButtonEx
        Me._NCPInfxOpt_1 = New Module1.RadioButtonEx
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me._NCPPtoxOpt_1 = New Module1.RadioButtonEx
        Me._NCPPtoxOpt_0 = New Module1.RadioButtonEx
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me._NCPUntxOpt_1 = New Module1.RadioButtonEx
        Me._NCPUntxOpt_0 = New Module1.RadioButtonEx
        Me.NCPCpuxCmb = New Module1.ComboBoxEx
        Me.NCPUmnxCmb = New Module1.ComboBoxEx
        Me.NCPMcmxTxt = New Module1.TextBoxEx
        Me.NCPPmxxTxt = New Module1.TextBoxEx
        Me.NCPAdrxTxt = New Module1.TextBoxEx
        Me.NCPPtnxTxt = New Module1.TextBoxEx
        Me.NCPMcxxTxt = New Module1.TextBoxEx
        Me.NCPUmvxTxt = New Module1.TextBoxEx
        Me.NCPMxfxTxt = New Module1.TextBoxEx
        Me.NCPUmmxTxt = New Module1.TextBoxEx
        Me.NCPNctxCmb = New Module1.ComboBoxEx
        Me.NCPdriver_filexLbl = New System.Windows.Forms.Label
        Me.NCPshaxLbl = New System.Windows.Forms.Label
        Me._Label51_22 = New System.Windows.Forms.Label
        Me.NCPPmxxLbl = New System.Windows.Forms.Label
        Me.NCPCpuxLbl = New System.Windows.Forms.Label
        Me.NCPG25xLbl = New System.Windows.Forms.Label
        Me.NCPAdrxLbl = New System.Windows.Forms.Label
        Me.NCPPtnxLbl = New System.Windows.Forms.Label
        Me._Label51_10 = New System.Windows.Forms.Label
        Me._Label51_9 = New System.Windows.Forms.Label
        Me.NCPUmvxLbl = New System.Windows.Forms.Label
        Me.NCPArcxLbl = New System.Windows.Forms.Label
        Me.NCPMxfxLbl = New System.Windows.Forms.Label
        Me.NCPUmmxLbl = New System.Windows.Forms.Label
        Me._Label51_4 = New System.Windows.Forms.Label
        Me._Label51_3 = New System.Windows.Forms.Label
        Me._Label51_2 = New System.Windows.Forms.Label
        Me._Label51_1 = New System.Windows.Forms.Label
        Me.NonDataLbl = New System.Windows.Forms.Label
        Me.Label51 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.NCPArcxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.NCPG25xOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.NCPInfxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.NCPPtoxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.NCPUntxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.NCPshaxOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Frame1.SuspendLayout()
        Me.BasePicNCPRM.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCPArcxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCPG25xOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCPInfxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCPPtoxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCPUntxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCPshaxOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DmyFileBox
        '
        Me.DmyFileBox.BackColor = System.Drawing.SystemColors.Window
        Me.DmyFileBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmyFileBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DmyFileBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DmyFileBox.FormattingEnabled = True
        Me.DmyFileBox.Location = New System.Drawing.Point(408, 8)
        Me.DmyFileBox.Name = "DmyFileBox"
        Me.DmyFileBox.Pattern = "*.*"
        Me.DmyFileBox.Size = New System.Drawing.Size(249, 52)
        Me.DmyFileBox.TabIndex = 53
        Me.DmyFileBox.Visible = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.NCPNcnxTxt)
        Me.Frame1.Controls.Add(Me._Label51_0)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(28, 24)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(334, 33)
        Me.Frame1.TabIndex = 44
        '
        'NCPNcnxTxt
        '
        Me.NCPNcnxTxt.AcceptsReturn = True
        Me.NCPNcnxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.NCPNcnxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NCPNcnxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NCPNcnxTxt.Location = New System.Drawing.Point(155, 8)
        Me.NCPNcnxTxt.MaxLength = 20
        Me.NCPNcnxTxt.Name = "NCPNcnxTxt"
        Me.NCPNcnxTxt.ReadOnly = True
        Me.NCPNcnxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPNcnxTxt.Size = New System.Drawing.Size(173, 19)
        Me.NCPNcnxTxt.TabIndex = 45
        '
        '_Label51_0
        '
        Me._Label51_0.AutoSize = True
        Me._Label51_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label51_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label51_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.SetIndex(Me._Label51_0, CType(0, Short))
        Me._Label51_0.Location = New System.Drawing.Point(3, 11)
        Me._Label51_0.Name = "_Label51_0"
        Me._Label51_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label51_0.Size = New System.Drawing.Size(71, 12)
        Me._Label51_0.TabIndex = 46
        Me._Label51_0.Text = "ＮＣ装置名称"
        '
        'BasePicNCPRM
        '
        Me.BasePicNCPRM.BackColor = System.Drawing.SystemColors.Control
        Me.BasePicNCPRM.Controls.Add(Me.NCPdriver_filexCmb)
        Me.BasePicNCPRM.Controls.Add(Me.Frame7)
        Me.BasePicNCPRM.Controls.Add(Me.Frame6)
        Me.BasePicNCPRM.Controls.Add(Me.Frame5)
        Me.BasePicNCPRM.Controls.Add(Me.Frame4)
        Me.BasePicNCPRM.Controls.Add(Me.Frame3)
        Me.BasePicNCPRM.Controls.Add(Me.Frame2)
        Me.BasePicNCPRM.Controls.Add(Me.NCPCpuxCmb)
        Me.BasePicNCPRM.Controls.Add(Me.NCPUmnxCmb)
        Me.BasePicNCPRM.Controls.Add(Me.NCPMcmxTxt)
        Me.BasePicNCPRM.Controls.Add(Me.NCPPmxxTxt)
        Me.BasePicNCPRM.Controls.Add(Me.NCPAdrxTxt)
        Me.BasePicNCPRM.Controls.Add(Me.NCPPtnxTxt)
        Me.BasePicNCPRM.Controls.Add(Me.NCPMcxxTxt)
        Me.BasePicNCPRM.Controls.Add(Me.NCPUmvxTxt)
        Me.BasePicNCPRM.Controls.Add(Me.NCPMxfxTxt)
        Me.BasePicNCPRM.Controls.Add(Me.NCPUmmxTxt)
        Me.BasePicNCPRM.Controls.Add(Me.NCPNctxCmb)
        Me.BasePicNCPRM.Controls.Add(Me.NCPdriver_filexLbl)
        Me.BasePicNCPRM.Controls.Add(Me.NCPshaxLbl)
        Me.BasePicNCPRM.Controls.Add(Me._Label51_22)
        Me.BasePicNCPRM.Controls.Add(Me.NCPPmxxLbl)
        Me.BasePicNCPRM.Controls.Add(Me.NCPCpuxLbl)
        Me.BasePicNCPRM.Controls.Add(Me.NCPG25xLbl)
        Me.BasePicNCPRM.Controls.Add(Me.NCPAdrxLbl)
        Me.BasePicNCPRM.Controls.Add(Me.NCPPtnxLbl)
        Me.BasePicNCPRM.Controls.Add(Me._Label51_10)
        Me.BasePicNCPRM.Controls.Add(Me._Label51_9)
        Me.BasePicNCPRM.Controls.Add(Me.NCPUmvxLbl)
        Me.BasePicNCPRM.Controls.Add(Me.NCPArcxLbl)
        Me.BasePicNCPRM.Controls.Add(Me.NCPMxfxLbl)
        Me.BasePicNCPRM.Controls.Add(Me.NCPUmmxLbl)
        Me.BasePicNCPRM.Controls.Add(Me._Label51_4)
        Me.BasePicNCPRM.Controls.Add(Me._Label51_3)
        Me.BasePicNCPRM.Controls.Add(Me._Label51_2)
        Me.BasePicNCPRM.Controls.Add(Me._Label51_1)
        Me.BasePicNCPRM.Cursor = System.Windows.Forms.Cursors.Default
        Me.BasePicNCPRM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BasePicNCPRM.Location = New System.Drawing.Point(28, 76)
        Me.BasePicNCPRM.Name = "BasePicNCPRM"
        Me.BasePicNCPRM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BasePicNCPRM.Size = New System.Drawing.Size(658, 405)
        Me.BasePicNCPRM.TabIndex = 21
        Me.BasePicNCPRM.TabStop = True
        '
        'NCPdriver_filexCmb
        '
        Me.NCPdriver_filexCmb.BackColor = System.Drawing.SystemColors.Window
        Me.NCPdriver_filexCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPdriver_filexCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NCPdriver_filexCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NCPdriver_filexCmb.Location = New System.Drawing.Point(238, 331)
        Me.NCPdriver_filexCmb.Name = "NCPdriver_filexCmb"
        Me.NCPdriver_filexCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPdriver_filexCmb.Size = New System.Drawing.Size(257, 20)
        Me.NCPdriver_filexCmb.TabIndex = 52
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(Me._NCPshaxOpt_1)
        Me.Frame7.Controls.Add(Me._NCPshaxOpt_0)
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(494, 288)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(161, 37)
        Me.Frame7.TabIndex = 48
        Me.Frame7.TabStop = False
        '
        '_NCPshaxOpt_1
        '
        Me._NCPshaxOpt_1.AutoSize = True
        Me._NCPshaxOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._NCPshaxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._NCPshaxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPshaxOpt.SetIndex(Me._NCPshaxOpt_1, CType(1, Short))
        Me._NCPshaxOpt_1.Location = New System.Drawing.Point(80, 10)
        Me._NCPshaxOpt_1.Name = "_NCPshaxOpt_1"
        Me._NCPshaxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NCPshaxOpt_1.Size = New System.Drawing.Size(47, 16)
        Me._NCPshaxOpt_1.TabIndex = 50
        Me._NCPshaxOpt_1.TabStop = True
        Me._NCPshaxOpt_1.Text = "直接"
        Me._NCPshaxOpt_1.UseVisualStyleBackColor = False
        '
        '_NCPshaxOpt_0
        '
        Me._NCPshaxOpt_0.AutoSize = True
        Me._NCPshaxOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._NCPshaxOpt_0.Checked = True
        Me._NCPshaxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._NCPshaxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPshaxOpt.SetIndex(Me._NCPshaxOpt_0, CType(0, Short))
        Me._NCPshaxOpt_0.Location = New System.Drawing.Point(16, 11)
        Me._NCPshaxOpt_0.Name = "_NCPshaxOpt_0"
        Me._NCPshaxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NCPshaxOpt_0.Size = New System.Drawing.Size(47, 16)
        Me._NCPshaxOpt_0.TabIndex = 49
        Me._NCPshaxOpt_0.TabStop = True
        Me._NCPshaxOpt_0.Text = "固定"
        Me._NCPshaxOpt_0.UseVisualStyleBackColor = False
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me._NCPArcxOpt_0)
        Me.Frame6.Controls.Add(Me._NCPArcxOpt_1)
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(494, 224)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(161, 33)
        Me.Frame6.TabIndex = 43
        Me.Frame6.TabStop = False
        '
        '_NCPArcxOpt_0
        '
        Me._NCPArcxOpt_0.AutoSize = True
        Me._NCPArcxOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._NCPArcxOpt_0.Checked = True
        Me._NCPArcxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._NCPArcxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPArcxOpt.SetIndex(Me._NCPArcxOpt_0, CType(0, Short))
        Me._NCPArcxOpt_0.Location = New System.Drawing.Point(16, 11)
        Me._NCPArcxOpt_0.Name = "_NCPArcxOpt_0"
        Me._NCPArcxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NCPArcxOpt_0.Size = New System.Drawing.Size(32, 16)
        Me._NCPArcxOpt_0.TabIndex = 18
        Me._NCPArcxOpt_0.TabStop = True
        Me._NCPArcxOpt_0.Text = "Ｒ"
        Me._NCPArcxOpt_0.UseVisualStyleBackColor = False
        '
        '_NCPArcxOpt_1
        '
        Me._NCPArcxOpt_1.AutoSize = True
        Me._NCPArcxOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._NCPArcxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._NCPArcxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPArcxOpt.SetIndex(Me._NCPArcxOpt_1, CType(1, Short))
        Me._NCPArcxOpt_1.Location = New System.Drawing.Point(80, 10)
        Me._NCPArcxOpt_1.Name = "_NCPArcxOpt_1"
        Me._NCPArcxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NCPArcxOpt_1.Size = New System.Drawing.Size(41, 16)
        Me._NCPArcxOpt_1.TabIndex = 19
        Me._NCPArcxOpt_1.TabStop = True
        Me._NCPArcxOpt_1.Text = "Ｉ，Ｊ"
        Me._NCPArcxOpt_1.UseVisualStyleBackColor = False
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me._NCPG25xOpt_1)
        Me.Frame5.Controls.Add(Me._NCPG25xOpt_0)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(494, 36)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(153, 33)
        Me.Frame5.TabIndex = 42
        Me.Frame5.TabStop = False
        '
        '_NCPG25xOpt_1
        '
        Me._NCPG25xOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._NCPG25xOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._NCPG25xOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPG25xOpt.SetIndex(Me._NCPG25xOpt_1, CType(1, Short))
        Me._NCPG25xOpt_1.Location = New System.Drawing.Point(16, 12)
        Me._NCPG25xOpt_1.Name = "_NCPG25xOpt_1"
        Me._NCPG25xOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NCPG25xOpt_1.Size = New System.Drawing.Size(69, 17)
        Me._NCPG25xOpt_1.TabIndex = 12
        Me._NCPG25xOpt_1.TabStop = True
        Me._NCPG25xOpt_1.Text = "有"
        Me._NCPG25xOpt_1.UseVisualStyleBackColor = False
        '
        '_NCPG25xOpt_0
        '
        Me._NCPG25xOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._NCPG25xOpt_0.Checked = True
        Me._NCPG25xOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._NCPG25xOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPG25xOpt.SetIndex(Me._NCPG25xOpt_0, CType(0, Short))
        Me._NCPG25xOpt_0.Location = New System.Drawing.Point(96, 12)
        Me._NCPG25xOpt_0.Name = "_NCPG25xOpt_0"
        Me._NCPG25xOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NCPG25xOpt_0.Size = New System.Drawing.Size(53, 17)
        Me._NCPG25xOpt_0.TabIndex = 13
        Me._NCPG25xOpt_0.TabStop = True
        Me._NCPG25xOpt_0.Text = "無"
        Me._NCPG25xOpt_0.UseVisualStyleBackColor = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me._NCPInfxOpt_0)
        Me.Frame4.Controls.Add(Me._NCPInfxOpt_1)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(165, 144)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(153, 33)
        Me.Frame4.TabIndex = 41
        Me.Frame4.TabStop = False
        '
        '_NCPInfxOpt_0
        '
        Me._NCPInfxOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._NCPInfxOpt_0.Checked = True
        Me._NCPInfxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._NCPInfxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPInfxOpt.SetIndex(Me._NCPInfxOpt_0, CType(0, Short))
        Me._NCPInfxOpt_0.Location = New System.Drawing.Point(82, 12)
        Me._NCPInfxOpt_0.Name = "_NCPInfxOpt_0"
        Me._NCPInfxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NCPInfxOpt_0.Size = New System.Drawing.Size(53, 17)
        Me._NCPInfxOpt_0.TabIndex = 7
        Me._NCPInfxOpt_0.TabStop = True
        Me._NCPInfxOpt_0.Text = "無"
        Me._NCPInfxOpt_0.UseVisualStyleBackColor = False
        '
        '_NCPInfxOpt_1
        '
        Me._NCPInfxOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._NCPInfxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._NCPInfxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPInfxOpt.SetIndex(Me._NCPInfxOpt_1, CType(1, Short))
        Me._NCPInfxOpt_1.Location = New System.Drawing.Point(8, 12)
        Me._NCPInfxOpt_1.Name = "_NCPInfxOpt_1"
        Me._NCPInfxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NCPInfxOpt_1.Size = New System.Drawing.Size(69, 17)
        Me._NCPInfxOpt_1.TabIndex = 6
        Me._NCPInfxOpt_1.TabStop = True
        Me._NCPInfxOpt_1.Text = "有"
        Me._NCPInfxOpt_1.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me._NCPPtoxOpt_1)
        Me.Frame3.Controls.Add(Me._NCPPtoxOpt_0)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(165, 72)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(153, 33)
        Me.Frame3.TabIndex = 40
        Me.Frame3.TabStop = False
        '
        '_NCPPtoxOpt_1
        '
        Me._NCPPtoxOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._NCPPtoxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._NCPPtoxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPPtoxOpt.SetIndex(Me._NCPPtoxOpt_1, CType(1, Short))
        Me._NCPPtoxOpt_1.Location = New System.Drawing.Point(8, 12)
        Me._NCPPtoxOpt_1.Name = "_NCPPtoxOpt_1"
        Me._NCPPtoxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NCPPtoxOpt_1.Size = New System.Drawing.Size(62, 17)
        Me._NCPPtoxOpt_1.TabIndex = 3
        Me._NCPPtoxOpt_1.TabStop = True
        Me._NCPPtoxOpt_1.Text = "有"
        Me._NCPPtoxOpt_1.UseVisualStyleBackColor = False
        '
        '_NCPPtoxOpt_0
        '
        Me._NCPPtoxOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._NCPPtoxOpt_0.Checked = True
        Me._NCPPtoxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._NCPPtoxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPPtoxOpt.SetIndex(Me._NCPPtoxOpt_0, CType(0, Short))
        Me._NCPPtoxOpt_0.Location = New System.Drawing.Point(80, 12)
        Me._NCPPtoxOpt_0.Name = "_NCPPtoxOpt_0"
        Me._NCPPtoxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NCPPtoxOpt_0.Size = New System.Drawing.Size(53, 17)
        Me._NCPPtoxOpt_0.TabIndex = 4
        Me._NCPPtoxOpt_0.TabStop = True
        Me._NCPPtoxOpt_0.Text = "無"
        Me._NCPPtoxOpt_0.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me._NCPUntxOpt_1)
        Me.Frame2.Controls.Add(Me._NCPUntxOpt_0)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(165, 36)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(153, 33)
        Me.Frame2.TabIndex = 39
        Me.Frame2.TabStop = False
        '
        '_NCPUntxOpt_1
        '
        Me._NCPUntxOpt_1.AutoSize = True
        Me._NCPUntxOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me._NCPUntxOpt_1.Checked = True
        Me._NCPUntxOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._NCPUntxOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPUntxOpt.SetIndex(Me._NCPUntxOpt_1, CType(1, Short))
        Me._NCPUntxOpt_1.Location = New System.Drawing.Point(81, 10)
        Me._NCPUntxOpt_1.Name = "_NCPUntxOpt_1"
        Me._NCPUntxOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NCPUntxOpt_1.Size = New System.Drawing.Size(44, 16)
        Me._NCPUntxOpt_1.TabIndex = 2
        Me._NCPUntxOpt_1.TabStop = True
        Me._NCPUntxOpt_1.Text = "ｲﾝﾁ"
        Me._NCPUntxOpt_1.UseVisualStyleBackColor = False
        '
        '_NCPUntxOpt_0
        '
        Me._NCPUntxOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._NCPUntxOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._NCPUntxOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPUntxOpt.SetIndex(Me._NCPUntxOpt_0, CType(0, Short))
        Me._NCPUntxOpt_0.Location = New System.Drawing.Point(8, 10)
        Me._NCPUntxOpt_0.Name = "_NCPUntxOpt_0"
        Me._NCPUntxOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NCPUntxOpt_0.Size = New System.Drawing.Size(61, 17)
        Me._NCPUntxOpt_0.TabIndex = 1
        Me._NCPUntxOpt_0.TabStop = True
        Me._NCPUntxOpt_0.Text = "ﾒﾄﾘｯｸ"
        Me._NCPUntxOpt_0.UseVisualStyleBackColor = False
        '
        'NCPCpuxCmb
        '
        Me.NCPCpuxCmb.BackColor = System.Drawing.SystemColors.Window
        Me.NCPCpuxCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPCpuxCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NCPCpuxCmb.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPCpuxCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NCPCpuxCmb.Location = New System.Drawing.Point(496, 80)
        Me.NCPCpuxCmb.Name = "NCPCpuxCmb"
        Me.NCPCpuxCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPCpuxCmb.Size = New System.Drawing.Size(105, 20)
        Me.NCPCpuxCmb.TabIndex = 14
        '
        'NCPUmnxCmb
        '
        Me.NCPUmnxCmb.BackColor = System.Drawing.SystemColors.Window
        Me.NCPUmnxCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPUmnxCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NCPUmnxCmb.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPUmnxCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NCPUmnxCmb.Location = New System.Drawing.Point(165, 119)
        Me.NCPUmnxCmb.Name = "NCPUmnxCmb"
        Me.NCPUmnxCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPUmnxCmb.Size = New System.Drawing.Size(105, 20)
        Me.NCPUmnxCmb.TabIndex = 5
        '
        'NCPMcmxTxt
        '
        Me.NCPMcmxTxt.AcceptsReturn = True
        Me.NCPMcmxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.NCPMcmxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NCPMcmxTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPMcmxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NCPMcmxTxt.Location = New System.Drawing.Point(238, 297)
        Me.NCPMcmxTxt.MaxLength = 0
        Me.NCPMcmxTxt.Name = "NCPMcmxTxt"
        Me.NCPMcmxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPMcmxTxt.Size = New System.Drawing.Size(53, 19)
        Me.NCPMcmxTxt.TabIndex = 11
        Me.NCPMcmxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NCPPmxxTxt
        '
        Me.NCPPmxxTxt.AcceptsReturn = True
        Me.NCPPmxxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.NCPPmxxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NCPPmxxTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPPmxxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NCPPmxxTxt.Location = New System.Drawing.Point(546, 119)
        Me.NCPPmxxTxt.MaxLength = 0
        Me.NCPPmxxTxt.Name = "NCPPmxxTxt"
        Me.NCPPmxxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPPmxxTxt.Size = New System.Drawing.Size(80, 19)
        Me.NCPPmxxTxt.TabIndex = 15
        Me.NCPPmxxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NCPAdrxTxt
        '
        Me.NCPAdrxTxt.AcceptsReturn = True
        Me.NCPAdrxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.NCPAdrxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NCPAdrxTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPAdrxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NCPAdrxTxt.Location = New System.Drawing.Point(238, 262)
        Me.NCPAdrxTxt.MaxLength = 0
        Me.NCPAdrxTxt.Name = "NCPAdrxTxt"
        Me.NCPAdrxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPAdrxTxt.Size = New System.Drawing.Size(53, 19)
        Me.NCPAdrxTxt.TabIndex = 10
        Me.NCPAdrxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NCPPtnxTxt
        '
        Me.NCPPtnxTxt.AcceptsReturn = True
        Me.NCPPtnxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.NCPPtnxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NCPPtnxTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPPtnxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NCPPtnxTxt.Location = New System.Drawing.Point(238, 227)
        Me.NCPPtnxTxt.MaxLength = 0
        Me.NCPPtnxTxt.Name = "NCPPtnxTxt"
        Me.NCPPtnxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPPtnxTxt.Size = New System.Drawing.Size(53, 19)
        Me.NCPPtnxTxt.TabIndex = 9
        Me.NCPPtnxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NCPMcxxTxt
        '
        Me.NCPMcxxTxt.AcceptsReturn = True
        Me.NCPMcxxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.NCPMcxxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NCPMcxxTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPMcxxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NCPMcxxTxt.Location = New System.Drawing.Point(238, 192)
        Me.NCPMcxxTxt.MaxLength = 0
        Me.NCPMcxxTxt.Name = "NCPMcxxTxt"
        Me.NCPMcxxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPMcxxTxt.Size = New System.Drawing.Size(80, 19)
        Me.NCPMcxxTxt.TabIndex = 8
        Me.NCPMcxxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NCPUmvxTxt
        '
        Me.NCPUmvxTxt.AcceptsReturn = True
        Me.NCPUmvxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.NCPUmvxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NCPUmvxTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPUmvxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NCPUmvxTxt.Location = New System.Drawing.Point(546, 264)
        Me.NCPUmvxTxt.MaxLength = 0
        Me.NCPUmvxTxt.Name = "NCPUmvxTxt"
        Me.NCPUmvxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPUmvxTxt.Size = New System.Drawing.Size(53, 19)
        Me.NCPUmvxTxt.TabIndex = 20
        Me.NCPUmvxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NCPMxfxTxt
        '
        Me.NCPMxfxTxt.AcceptsReturn = True
        Me.NCPMxfxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.NCPMxfxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NCPMxfxTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPMxfxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NCPMxfxTxt.Location = New System.Drawing.Point(546, 196)
        Me.NCPMxfxTxt.MaxLength = 0
        Me.NCPMxfxTxt.Name = "NCPMxfxTxt"
        Me.NCPMxfxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPMxfxTxt.Size = New System.Drawing.Size(53, 19)
        Me.NCPMxfxTxt.TabIndex = 17
        Me.NCPMxfxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NCPUmmxTxt
        '
        Me.NCPUmmxTxt.AcceptsReturn = True
        Me.NCPUmmxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.NCPUmmxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NCPUmmxTxt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPUmmxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NCPUmmxTxt.Location = New System.Drawing.Point(546, 154)
        Me.NCPUmmxTxt.MaxLength = 0
        Me.NCPUmmxTxt.Name = "NCPUmmxTxt"
        Me.NCPUmmxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPUmmxTxt.Size = New System.Drawing.Size(53, 19)
        Me.NCPUmmxTxt.TabIndex = 16
        Me.NCPUmmxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NCPNctxCmb
        '
        Me.NCPNctxCmb.BackColor = System.Drawing.SystemColors.Window
        Me.NCPNctxCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPNctxCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NCPNctxCmb.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPNctxCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NCPNctxCmb.Location = New System.Drawing.Point(144, 8)
        Me.NCPNctxCmb.Name = "NCPNctxCmb"
        Me.NCPNctxCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPNctxCmb.Size = New System.Drawing.Size(137, 20)
        Me.NCPNctxCmb.TabIndex = 0
        Me.NCPNctxCmb.Visible = False
        '
        'NCPdriver_filexLbl
        '
        Me.NCPdriver_filexLbl.AutoSize = True
        Me.NCPdriver_filexLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NCPdriver_filexLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPdriver_filexLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPdriver_filexLbl.Location = New System.Drawing.Point(3, 337)
        Me.NCPdriver_filexLbl.Name = "NCPdriver_filexLbl"
        Me.NCPdriver_filexLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPdriver_filexLbl.Size = New System.Drawing.Size(109, 12)
        Me.NCPdriver_filexLbl.TabIndex = 51
        Me.NCPdriver_filexLbl.Text = "ドライバーファイル名称"
        '
        'NCPshaxLbl
        '
        Me.NCPshaxLbl.AutoSize = True
        Me.NCPshaxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NCPshaxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPshaxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPshaxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPshaxLbl.Location = New System.Drawing.Point(323, 301)
        Me.NCPshaxLbl.Name = "NCPshaxLbl"
        Me.NCPshaxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPshaxLbl.Size = New System.Drawing.Size(77, 12)
        Me.NCPshaxLbl.TabIndex = 47
        Me.NCPshaxLbl.Text = "軸移動タイプ"
        '
        '_Label51_22
        '
        Me._Label51_22.AutoSize = True
        Me._Label51_22.BackColor = System.Drawing.SystemColors.Control
        Me._Label51_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label51_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label51_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.SetIndex(Me._Label51_22, CType(22, Short))
        Me._Label51_22.Location = New System.Drawing.Point(3, 302)
        Me._Label51_22.Name = "_Label51_22"
        Me._Label51_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label51_22.Size = New System.Drawing.Size(65, 12)
        Me._Label51_22.TabIndex = 37
        Me._Label51_22.Text = "メモリ容量"
        '
        'NCPPmxxLbl
        '
        Me.NCPPmxxLbl.AutoSize = True
        Me.NCPPmxxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NCPPmxxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPPmxxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPPmxxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPPmxxLbl.Location = New System.Drawing.Point(324, 124)
        Me.NCPPmxxLbl.Name = "NCPPmxxLbl"
        Me.NCPPmxxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPPmxxLbl.Size = New System.Drawing.Size(77, 12)
        Me.NCPPmxxLbl.TabIndex = 36
        Me.NCPPmxxLbl.Text = "最大パンチ数"
        '
        'NCPCpuxLbl
        '
        Me.NCPCpuxLbl.AutoSize = True
        Me.NCPCpuxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NCPCpuxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPCpuxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPCpuxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPCpuxLbl.Location = New System.Drawing.Point(324, 84)
        Me.NCPCpuxLbl.Name = "NCPCpuxLbl"
        Me.NCPCpuxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPCpuxLbl.Size = New System.Drawing.Size(77, 12)
        Me.NCPCpuxLbl.TabIndex = 35
        Me.NCPCpuxLbl.Text = "ＣＰＵタイプ"
        '
        'NCPG25xLbl
        '
        Me.NCPG25xLbl.AutoSize = True
        Me.NCPG25xLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NCPG25xLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPG25xLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPG25xLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPG25xLbl.Location = New System.Drawing.Point(324, 49)
        Me.NCPG25xLbl.Name = "NCPG25xLbl"
        Me.NCPG25xLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPG25xLbl.Size = New System.Drawing.Size(65, 12)
        Me.NCPG25xLbl.TabIndex = 34
        Me.NCPG25xLbl.Text = "Ｇ２５出力"
        '
        'NCPAdrxLbl
        '
        Me.NCPAdrxLbl.AutoSize = True
        Me.NCPAdrxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NCPAdrxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPAdrxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPAdrxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPAdrxLbl.Location = New System.Drawing.Point(4, 267)
        Me.NCPAdrxLbl.Name = "NCPAdrxLbl"
        Me.NCPAdrxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPAdrxLbl.Size = New System.Drawing.Size(89, 12)
        Me.NCPAdrxLbl.TabIndex = 33
        Me.NCPAdrxLbl.Text = "アドレス記憶数"
        '
        'NCPPtnxLbl
        '
        Me.NCPPtnxLbl.AutoSize = True
        Me.NCPPtnxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NCPPtnxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPPtnxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPPtnxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPPtnxLbl.Location = New System.Drawing.Point(3, 232)
        Me.NCPPtnxLbl.Name = "NCPPtnxLbl"
        Me.NCPPtnxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPPtnxLbl.Size = New System.Drawing.Size(89, 12)
        Me.NCPPtnxLbl.TabIndex = 32
        Me.NCPPtnxLbl.Text = "パターン記憶数"
        '
        '_Label51_10
        '
        Me._Label51_10.AutoSize = True
        Me._Label51_10.BackColor = System.Drawing.SystemColors.Control
        Me._Label51_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label51_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label51_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.SetIndex(Me._Label51_10, CType(10, Short))
        Me._Label51_10.Location = New System.Drawing.Point(3, 197)
        Me._Label51_10.Name = "_Label51_10"
        Me._Label51_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label51_10.Size = New System.Drawing.Size(101, 12)
        Me._Label51_10.TabIndex = 31
        Me._Label51_10.Text = "マクロ最大記憶数"
        '
        '_Label51_9
        '
        Me._Label51_9.AutoSize = True
        Me._Label51_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label51_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label51_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label51_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.SetIndex(Me._Label51_9, CType(9, Short))
        Me._Label51_9.Location = New System.Drawing.Point(3, 158)
        Me._Label51_9.Name = "_Label51_9"
        Me._Label51_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label51_9.Size = New System.Drawing.Size(53, 12)
        Me._Label51_9.TabIndex = 30
        Me._Label51_9.Text = "整数入力"
        '
        'NCPUmvxLbl
        '
        Me.NCPUmvxLbl.AutoSize = True
        Me.NCPUmvxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NCPUmvxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPUmvxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPUmvxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPUmvxLbl.Location = New System.Drawing.Point(323, 271)
        Me.NCPUmvxLbl.Name = "NCPUmvxLbl"
        Me.NCPUmvxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPUmvxLbl.Size = New System.Drawing.Size(137, 12)
        Me.NCPUmvxLbl.TabIndex = 29
        Me.NCPUmvxLbl.Text = "ユーザマクロバージョン"
        '
        'NCPArcxLbl
        '
        Me.NCPArcxLbl.AutoSize = True
        Me.NCPArcxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NCPArcxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPArcxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPArcxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPArcxLbl.Location = New System.Drawing.Point(323, 238)
        Me.NCPArcxLbl.Name = "NCPArcxLbl"
        Me.NCPArcxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPArcxLbl.Size = New System.Drawing.Size(53, 12)
        Me.NCPArcxLbl.TabIndex = 28
        Me.NCPArcxLbl.Text = "円弧出力"
        '
        'NCPMxfxLbl
        '
        Me.NCPMxfxLbl.AutoSize = True
        Me.NCPMxfxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NCPMxfxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPMxfxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPMxfxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPMxfxLbl.Location = New System.Drawing.Point(324, 201)
        Me.NCPMxfxLbl.Name = "NCPMxfxLbl"
        Me.NCPMxfxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPMxfxLbl.Size = New System.Drawing.Size(113, 12)
        Me.NCPMxfxLbl.TabIndex = 27
        Me.NCPMxfxLbl.Text = "最大登録ファイル数"
        '
        'NCPUmmxLbl
        '
        Me.NCPUmmxLbl.AutoSize = True
        Me.NCPUmmxLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NCPUmmxLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NCPUmmxLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NCPUmmxLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NCPUmmxLbl.Location = New System.Drawing.Point(324, 159)
        Me.NCPUmmxLbl.Name = "NCPUmmxLbl"
        Me.NCPUmmxLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NCPUmmxLbl.Size = New System.Drawing.Size(89, 12)
        Me.NCPUmmxLbl.TabIndex = 26
        Me.NCPUmmxLbl.Text = "ユーザーメモリ"
        '
        '_Label51_4
        '
        Me._Label51_4.AutoSize = True
        Me._Label51_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label51_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label51_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label51_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.SetIndex(Me._Label51_4, CType(4, Short))
        Me._Label51_4.Location = New System.Drawing.Point(3, 124)
        Me._Label51_4.Name = "_Label51_4"
        Me._Label51_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label51_4.Size = New System.Drawing.Size(89, 12)
        Me._Label51_4.TabIndex = 25
        Me._Label51_4.Text = "小数点以下桁数"
        '
        '_Label51_3
        '
        Me._Label51_3.AutoSize = True
        Me._Label51_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label51_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label51_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label51_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.SetIndex(Me._Label51_3, CType(3, Short))
        Me._Label51_3.Location = New System.Drawing.Point(3, 84)
        Me._Label51_3.Name = "_Label51_3"
        Me._Label51_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label51_3.Size = New System.Drawing.Size(41, 12)
        Me._Label51_3.TabIndex = 24
        Me._Label51_3.Text = "小数点"
        '
        '_Label51_2
        '
        Me._Label51_2.AutoSize = True
        Me._Label51_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label51_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label51_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label51_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.SetIndex(Me._Label51_2, CType(2, Short))
        Me._Label51_2.Location = New System.Drawing.Point(3, 49)
        Me._Label51_2.Name = "_Label51_2"
        Me._Label51_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label51_2.Size = New System.Drawing.Size(89, 12)
        Me._Label51_2.TabIndex = 23
        Me._Label51_2.Text = "ＮＣデータ単位"
        '
        '_Label51_1
        '
        Me._Label51_1.AutoSize = True
        Me._Label51_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label51_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label51_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label51_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.SetIndex(Me._Label51_1, CType(1, Short))
        Me._Label51_1.Location = New System.Drawing.Point(3, 14)
        Me._Label51_1.Name = "_Label51_1"
        Me._Label51_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label51_1.Size = New System.Drawing.Size(41, 12)
        Me._Label51_1.TabIndex = 22
        Me._Label51_1.Text = "タイプ"
        Me._Label51_1.Visible = False
        '
        'NonDataLbl
        '
        Me.NonDataLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NonDataLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NonDataLbl.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NonDataLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NonDataLbl.Location = New System.Drawing.Point(224, 208)
        Me.NonDataLbl.Name = "NonDataLbl"
        Me.NonDataLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NonDataLbl.Size = New System.Drawing.Size(334, 33)
        Me.NonDataLbl.TabIndex = 38
        Me.NonDataLbl.Text = "データがありません"
        '
        'NCForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96, 96)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(690, 509)
        Me.ControlBox = False
        Me.Controls.Add(Me.DmyFileBox)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.BasePicNCPRM)
        Me.Controls.Add(Me.NonDataLbl)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(170, 118)
        Me.Name = "NCForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.BasePicNCPRM.ResumeLayout(False)
        Me.BasePicNCPRM.PerformLayout()
        Me.Frame7.ResumeLayout(False)
        Me.Frame7.PerformLayout()
        Me.Frame6.ResumeLayout(False)
        Me.Frame6.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCPArcxOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCPG25xOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCPInfxOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCPPtoxOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCPUntxOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCPshaxOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
