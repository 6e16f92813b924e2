Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class HassinkiForm
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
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
	Public WithEvents PLPPlnxTxt As Module1.TextBoxEx
	Public WithEvents _Label21_0 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.Panel
	Public WithEvents PLPPlsxCmb As Module1.ComboBoxEx
    Public WithEvents PLPDtmaxxTxt As Module1.TextBoxEx
    Public WithEvents PLPDtminxTxt As Module1.TextBoxEx
    Public WithEvents PLPFqmaxxTxt As Module1.TextBoxEx
    Public WithEvents PLPFqminxTxt As Module1.TextBoxEx
    Public WithEvents PLPPkmaxxTxt As Module1.TextBoxEx
    Public WithEvents PLPPkminxTxt As Module1.TextBoxEx
    Public WithEvents _Label21_8 As System.Windows.Forms.Label
    Public WithEvents _Label21_7 As System.Windows.Forms.Label
    Public WithEvents _Label21_6 As System.Windows.Forms.Label
    Public WithEvents _Label21_5 As System.Windows.Forms.Label
    Public WithEvents _Label21_4 As System.Windows.Forms.Label
    Public WithEvents _Label21_3 As System.Windows.Forms.Label
    Public WithEvents _Label21_2 As System.Windows.Forms.Label
    Public WithEvents BasePicPLPRM As System.Windows.Forms.Panel
    Public WithEvents NonDataLbl As Label
    Public WithEvents Label21 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.PLPPlnxTxt = New Module1.TextBoxEx
        Me._Label21_0 = New System.Windows.Forms.Label
        Me.BasePicPLPRM = New System.Windows.Forms.Panel
        Me.PLPPlsxCmb = New Module1.ComboBoxEx
        Me.PLPDtmaxxTxt = New Module1.TextBoxEx
        Me.PLPDtminxTxt = New Module1.TextBoxEx
        Me.PLPFqmaxxTxt = New Module1.TextBoxEx
        Me.PLPFqminxTxt = New Module1.TextBoxEx
        Me.PLPPkmaxxTxt = New Module1.TextBoxEx
        Me.PLPPkminxTxt = New Module1.TextBoxEx
        Me._Label21_8 = New System.Windows.Forms.Label
        Me._Label21_7 = New System.Windows.Forms.Label
        Me._Label21_6 = New System.Windows.Forms.Label
        Me._Label21_5 = New System.Windows.Forms.Label
        Me._Label21_4 = New System.Windows.Forms.Label
        Me._Label21_3 = New System.Windows.Forms.Label
        Me._Label21_2 = New System.Windows.Forms.Label
        Me.NonDataLbl = New System.Windows.Forms.Label
        Me.Label21 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Frame1.SuspendLayout()
        Me.BasePicPLPRM.SuspendLayout()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.PLPPlnxTxt)
        Me.Frame1.Controls.Add(Me._Label21_0)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(164, 72)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(377, 49)
        Me.Frame1.TabIndex = 16
        '
        'PLPPlnxTxt
        '
        Me.PLPPlnxTxt.AcceptsReturn = True
        Me.PLPPlnxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.PLPPlnxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PLPPlnxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLPPlnxTxt.Location = New System.Drawing.Point(154, 16)
        Me.PLPPlnxTxt.MaxLength = 0
        Me.PLPPlnxTxt.Name = "PLPPlnxTxt"
        Me.PLPPlnxTxt.ReadOnly = True
        Me.PLPPlnxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PLPPlnxTxt.Size = New System.Drawing.Size(173, 20)
        Me.PLPPlnxTxt.TabIndex = 17
        '
        '_Label21_0
        '
        Me._Label21_0.AutoSize = True
        Me._Label21_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label21_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label21_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label21_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.SetIndex(Me._Label21_0, CType(0, Short))
        Me._Label21_0.Location = New System.Drawing.Point(14, 20)
        Me._Label21_0.Name = "_Label21_0"
        Me._Label21_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label21_0.Size = New System.Drawing.Size(95, 15)
        Me._Label21_0.TabIndex = 18
        Me._Label21_0.Text = "Oscillator Name"
        Me._Label21_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BasePicPLPRM
        '
        Me.BasePicPLPRM.BackColor = System.Drawing.SystemColors.Control
        Me.BasePicPLPRM.Controls.Add(Me.PLPPlsxCmb)
        Me.BasePicPLPRM.Controls.Add(Me.PLPDtmaxxTxt)
        Me.BasePicPLPRM.Controls.Add(Me.PLPDtminxTxt)
        Me.BasePicPLPRM.Controls.Add(Me.PLPFqmaxxTxt)
        Me.BasePicPLPRM.Controls.Add(Me.PLPFqminxTxt)
        Me.BasePicPLPRM.Controls.Add(Me.PLPPkmaxxTxt)
        Me.BasePicPLPRM.Controls.Add(Me.PLPPkminxTxt)
        Me.BasePicPLPRM.Controls.Add(Me._Label21_8)
        Me.BasePicPLPRM.Controls.Add(Me._Label21_7)
        Me.BasePicPLPRM.Controls.Add(Me._Label21_6)
        Me.BasePicPLPRM.Controls.Add(Me._Label21_5)
        Me.BasePicPLPRM.Controls.Add(Me._Label21_4)
        Me.BasePicPLPRM.Controls.Add(Me._Label21_3)
        Me.BasePicPLPRM.Controls.Add(Me._Label21_2)
        Me.BasePicPLPRM.Cursor = System.Windows.Forms.Cursors.Default
        Me.BasePicPLPRM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BasePicPLPRM.Location = New System.Drawing.Point(164, 140)
        Me.BasePicPLPRM.Name = "BasePicPLPRM"
        Me.BasePicPLPRM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BasePicPLPRM.Size = New System.Drawing.Size(377, 233)
        Me.BasePicPLPRM.TabIndex = 0
        Me.BasePicPLPRM.TabStop = True
        '
        'PLPPlsxCmb
        '
        Me.PLPPlsxCmb.BackColor = System.Drawing.SystemColors.Window
        Me.PLPPlsxCmb.Cursor = System.Windows.Forms.Cursors.Default
        Me.PLPPlsxCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PLPPlsxCmb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLPPlsxCmb.Location = New System.Drawing.Point(154, 72)
        Me.PLPPlsxCmb.Name = "PLPPlsxCmb"
        Me.PLPPlsxCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PLPPlsxCmb.Size = New System.Drawing.Size(89, 21)
        Me.PLPPlsxCmb.TabIndex = 3
        '
        'PLPDtmaxxTxt
        '
        Me.PLPDtmaxxTxt.AcceptsReturn = True
        Me.PLPDtmaxxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.PLPDtmaxxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PLPDtmaxxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLPDtmaxxTxt.Location = New System.Drawing.Point(154, 200)
        Me.PLPDtmaxxTxt.MaxLength = 0
        Me.PLPDtmaxxTxt.Name = "PLPDtmaxxTxt"
        Me.PLPDtmaxxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PLPDtmaxxTxt.Size = New System.Drawing.Size(45, 20)
        Me.PLPDtmaxxTxt.TabIndex = 7
        Me.PLPDtmaxxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PLPDtminxTxt
        '
        Me.PLPDtminxTxt.AcceptsReturn = True
        Me.PLPDtminxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.PLPDtminxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PLPDtminxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLPDtminxTxt.Location = New System.Drawing.Point(154, 168)
        Me.PLPDtminxTxt.MaxLength = 0
        Me.PLPDtminxTxt.Name = "PLPDtminxTxt"
        Me.PLPDtminxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PLPDtminxTxt.Size = New System.Drawing.Size(45, 20)
        Me.PLPDtminxTxt.TabIndex = 6
        Me.PLPDtminxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PLPFqmaxxTxt
        '
        Me.PLPFqmaxxTxt.AcceptsReturn = True
        Me.PLPFqmaxxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.PLPFqmaxxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PLPFqmaxxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLPFqmaxxTxt.Location = New System.Drawing.Point(154, 136)
        Me.PLPFqmaxxTxt.MaxLength = 0
        Me.PLPFqmaxxTxt.Name = "PLPFqmaxxTxt"
        Me.PLPFqmaxxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PLPFqmaxxTxt.Size = New System.Drawing.Size(45, 20)
        Me.PLPFqmaxxTxt.TabIndex = 5
        Me.PLPFqmaxxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PLPFqminxTxt
        '
        Me.PLPFqminxTxt.AcceptsReturn = True
        Me.PLPFqminxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.PLPFqminxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PLPFqminxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLPFqminxTxt.Location = New System.Drawing.Point(154, 104)
        Me.PLPFqminxTxt.MaxLength = 0
        Me.PLPFqminxTxt.Name = "PLPFqminxTxt"
        Me.PLPFqminxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PLPFqminxTxt.Size = New System.Drawing.Size(45, 20)
        Me.PLPFqminxTxt.TabIndex = 4
        Me.PLPFqminxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PLPPkmaxxTxt
        '
        Me.PLPPkmaxxTxt.AcceptsReturn = True
        Me.PLPPkmaxxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.PLPPkmaxxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PLPPkmaxxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLPPkmaxxTxt.Location = New System.Drawing.Point(154, 40)
        Me.PLPPkmaxxTxt.MaxLength = 0
        Me.PLPPkmaxxTxt.Name = "PLPPkmaxxTxt"
        Me.PLPPkmaxxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PLPPkmaxxTxt.Size = New System.Drawing.Size(45, 20)
        Me.PLPPkmaxxTxt.TabIndex = 2
        Me.PLPPkmaxxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PLPPkminxTxt
        '
        Me.PLPPkminxTxt.AcceptsReturn = True
        Me.PLPPkminxTxt.BackColor = System.Drawing.SystemColors.Window
        Me.PLPPkminxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PLPPkminxTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLPPkminxTxt.Location = New System.Drawing.Point(154, 8)
        Me.PLPPkminxTxt.MaxLength = 0
        Me.PLPPkminxTxt.Name = "PLPPkminxTxt"
        Me.PLPPkminxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PLPPkminxTxt.Size = New System.Drawing.Size(45, 20)
        Me.PLPPkminxTxt.TabIndex = 1
        Me.PLPPkminxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label21_8
        '
        Me._Label21_8.AutoSize = True
        Me._Label21_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label21_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label21_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label21_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.SetIndex(Me._Label21_8, CType(8, Short))
        Me._Label21_8.Location = New System.Drawing.Point(14, 204)
        Me._Label21_8.Name = "_Label21_8"
        Me._Label21_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label21_8.Size = New System.Drawing.Size(42, 15)
        Me._Label21_8.TabIndex = 14
        Me._Label21_8.Text = "(Max.)"
        Me._Label21_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label21_7
        '
        Me._Label21_7.AutoSize = True
        Me._Label21_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label21_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label21_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label21_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.SetIndex(Me._Label21_7, CType(7, Short))
        Me._Label21_7.Location = New System.Drawing.Point(14, 172)
        Me._Label21_7.Name = "_Label21_7"
        Me._Label21_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label21_7.Size = New System.Drawing.Size(66, 15)
        Me._Label21_7.TabIndex = 13
        Me._Label21_7.Text = "Duty (Min.)"
        Me._Label21_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label21_6
        '
        Me._Label21_6.AutoSize = True
        Me._Label21_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label21_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label21_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label21_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.SetIndex(Me._Label21_6, CType(6, Short))
        Me._Label21_6.Location = New System.Drawing.Point(14, 140)
        Me._Label21_6.Name = "_Label21_6"
        Me._Label21_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label21_6.Size = New System.Drawing.Size(42, 15)
        Me._Label21_6.TabIndex = 12
        Me._Label21_6.Text = "(Max.)"
        Me._Label21_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label21_5
        '
        Me._Label21_5.AutoSize = True
        Me._Label21_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label21_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label21_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label21_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.SetIndex(Me._Label21_5, CType(5, Short))
        Me._Label21_5.Location = New System.Drawing.Point(14, 108)
        Me._Label21_5.Name = "_Label21_5"
        Me._Label21_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label21_5.Size = New System.Drawing.Size(99, 15)
        Me._Label21_5.TabIndex = 11
        Me._Label21_5.Text = "Frequency (Min.)"
        Me._Label21_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label21_4
        '
        Me._Label21_4.AutoSize = True
        Me._Label21_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label21_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label21_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label21_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.SetIndex(Me._Label21_4, CType(4, Short))
        Me._Label21_4.Location = New System.Drawing.Point(14, 76)
        Me._Label21_4.Name = "_Label21_4"
        Me._Label21_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label21_4.Size = New System.Drawing.Size(38, 15)
        Me._Label21_4.TabIndex = 10
        Me._Label21_4.Text = "Pulse"
        Me._Label21_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label21_3
        '
        Me._Label21_3.AutoSize = True
        Me._Label21_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label21_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label21_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label21_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.SetIndex(Me._Label21_3, CType(3, Short))
        Me._Label21_3.Location = New System.Drawing.Point(14, 44)
        Me._Label21_3.Name = "_Label21_3"
        Me._Label21_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label21_3.Size = New System.Drawing.Size(42, 15)
        Me._Label21_3.TabIndex = 9
        Me._Label21_3.Text = "(Max.)"
        Me._Label21_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label21_2
        '
        Me._Label21_2.AutoSize = True
        Me._Label21_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label21_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label21_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label21_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.SetIndex(Me._Label21_2, CType(2, Short))
        Me._Label21_2.Location = New System.Drawing.Point(14, 12)
        Me._Label21_2.Name = "_Label21_2"
        Me._Label21_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label21_2.Size = New System.Drawing.Size(78, 15)
        Me._Label21_2.TabIndex = 8
        Me._Label21_2.Text = "Output (Min.)"
        Me._Label21_2.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.NonDataLbl.TabIndex = 15
        Me.NonDataLbl.Text = "データがありません"
        '
        'HassinkiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(677, 525)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.BasePicPLPRM)
        Me.Controls.Add(Me.NonDataLbl)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(174, 145)
        Me.Name = "HassinkiForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.BasePicPLPRM.ResumeLayout(False)
        Me.BasePicPLPRM.PerformLayout()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
