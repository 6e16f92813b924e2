<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class SensorInfForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'ﾒﾓ: 以下のﾌﾟﾛｼｰｼﾞｬは Windows ﾌｫｰﾑ ﾃﾞｻﾞｲﾅで必要です。         
    'ﾌｫｰﾑ ﾃﾞｻﾞｲﾅを使用して変更できます｡   
    'ｺｰﾄﾞ ｴﾃﾞｨﾀを使って変更しないでください。         
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Size_xTxt As GARLEVEL.Module1.TextBoxEx
    Public WithEvents Size_yTxt As GARLEVEL.Module1.TextBoxEx
    Public WithEvents Size_xLbl As System.Windows.Forms.Label
    Public WithEvents Size_yLbl As System.Windows.Forms.Label
    Public WithEvents SizeFrm As System.Windows.Forms.GroupBox
    Public WithEvents Position_xTxt As GARLEVEL.Module1.TextBoxEx
    Public WithEvents Position_yTxt As GARLEVEL.Module1.TextBoxEx
    Public WithEvents Position_xLbl As System.Windows.Forms.Label
    Public WithEvents Position_yLbl As System.Windows.Forms.Label
    Public WithEvents PositionFrm As System.Windows.Forms.GroupBox
    Public WithEvents SensorPic As System.Windows.Forms.Panel
    Public WithEvents TabStrip1 As AxComctlLib.AxTabStrip
    Public WithEvents OkBtn As System.Windows.Forms.Button
    Public WithEvents CancelBtn As System.Windows.Forms.Button
    'メモ: 以下のﾌﾟﾛｼｰｼﾞｬは Windows ﾌｫｰﾑ ﾃﾞｻﾞｲﾅで必要です。
    'Windows ﾌｫｰﾑ ﾃﾞｻﾞｲﾅを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SensorInfForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SensorPic = New System.Windows.Forms.Panel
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
        Me.TabStrip1 = New AxComctlLib.AxTabStrip
        Me.OkBtn = New System.Windows.Forms.Button
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.SensorPic.SuspendLayout()
        Me.SizeFrm.SuspendLayout()
        Me.PositionFrm.SuspendLayout()
        CType(Me.TabStrip1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SensorPic
        '
        Me.SensorPic.BackColor = System.Drawing.SystemColors.Control
        Me.SensorPic.Controls.Add(Me.SizeFrm)
        Me.SensorPic.Controls.Add(Me.PositionFrm)
        Me.SensorPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.SensorPic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SensorPic.Location = New System.Drawing.Point(24, 40)
        Me.SensorPic.Name = "SensorPic"
        Me.SensorPic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SensorPic.Size = New System.Drawing.Size(393, 137)
        Me.SensorPic.TabIndex = 9
        Me.SensorPic.TabStop = True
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
        Me.SizeFrm.Location = New System.Drawing.Point(8, 8)
        Me.SizeFrm.Name = "SizeFrm"
        Me.SizeFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeFrm.Size = New System.Drawing.Size(177, 105)
        Me.SizeFrm.TabIndex = 0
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
        Me.Size_xTxt.Size = New System.Drawing.Size(97, 18)
        Me.Size_xTxt.TabIndex = 1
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
        Me.Size_yTxt.Size = New System.Drawing.Size(97, 18)
        Me.Size_yTxt.TabIndex = 2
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
        Me.Size_xLbl.TabIndex = 13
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
        Me.Size_yLbl.TabIndex = 12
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
        Me.PositionFrm.Location = New System.Drawing.Point(200, 8)
        Me.PositionFrm.Name = "PositionFrm"
        Me.PositionFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PositionFrm.Size = New System.Drawing.Size(177, 105)
        Me.PositionFrm.TabIndex = 3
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
        Me.Position_xTxt.Size = New System.Drawing.Size(97, 18)
        Me.Position_xTxt.TabIndex = 4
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
        Me.Position_yTxt.Size = New System.Drawing.Size(97, 18)
        Me.Position_yTxt.TabIndex = 5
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
        Me.Position_xLbl.TabIndex = 11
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
        Me.Position_yLbl.TabIndex = 10
        Me.Position_yLbl.Text = "Y"
        '
        'TabStrip1
        '
        Me.TabStrip1.Location = New System.Drawing.Point(8, 8)
        Me.TabStrip1.Name = "TabStrip1"
        Me.TabStrip1.OcxState = CType(resources.GetObject("TabStrip1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.TabStrip1.Size = New System.Drawing.Size(425, 177)
        Me.TabStrip1.TabIndex = 8
        '
        'OkBtn
        '
        Me.OkBtn.BackColor = System.Drawing.SystemColors.Control
        Me.OkBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.OkBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OkBtn.Location = New System.Drawing.Point(208, 200)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OkBtn.Size = New System.Drawing.Size(101, 25)
        Me.OkBtn.TabIndex = 6
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = False
        '
        'CancelBtn
        '
        Me.CancelBtn.BackColor = System.Drawing.SystemColors.Control
        Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelBtn.Location = New System.Drawing.Point(324, 200)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelBtn.Size = New System.Drawing.Size(109, 25)
        Me.CancelBtn.TabIndex = 7
        Me.CancelBtn.Text = "ｷｬﾝｾﾙ"
        Me.CancelBtn.UseVisualStyleBackColor = False
        '
        'SensorInfForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(443, 234)
        Me.Controls.Add(Me.SensorPic)
        Me.Controls.Add(Me.TabStrip1)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.CancelBtn)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(183, 97)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SensorInfForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "センサ情報"
        Me.SensorPic.ResumeLayout(False)
        Me.SizeFrm.ResumeLayout(False)
        Me.PositionFrm.ResumeLayout(False)
        CType(Me.TabStrip1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
