Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class SetudanCpyForm
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
	Public WithEvents NccrmxTxt As System.Windows.Forms.TextBox
	Public WithEvents ThnxCmb As System.Windows.Forms.ComboBox
	Public WithEvents MtlxCmb As System.Windows.Forms.ComboBox
	Public WithEvents CancelBtn As System.Windows.Forms.Button
	Public WithEvents OkBtn As System.Windows.Forms.Button
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'変更するには、Windows フォーム デザイナを使用して行ってください。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetudanCpyForm))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.NccrmxTxt = New System.Windows.Forms.TextBox
		Me.ThnxCmb = New System.Windows.Forms.ComboBox
		Me.MtlxCmb = New System.Windows.Forms.ComboBox
		Me.CancelBtn = New System.Windows.Forms.Button
		Me.OkBtn = New System.Windows.Forms.Button
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.NccrmxTxt.AcceptsReturn = True
		Me.NccrmxTxt.BackColor = System.Drawing.SystemColors.Window
		Me.NccrmxTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.NccrmxTxt.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.NccrmxTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.NccrmxTxt.Location = New System.Drawing.Point(206, 67)
		Me.NccrmxTxt.MaxLength = 16
		Me.NccrmxTxt.Name = "NccrmxTxt"
		Me.NccrmxTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NccrmxTxt.Size = New System.Drawing.Size(105, 19)
		Me.NccrmxTxt.TabIndex = 7
		Me.ThnxCmb.BackColor = System.Drawing.SystemColors.Window
		Me.ThnxCmb.Cursor = System.Windows.Forms.Cursors.Default
		Me.ThnxCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ThnxCmb.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.ThnxCmb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ThnxCmb.Location = New System.Drawing.Point(206, 39)
		Me.ThnxCmb.Name = "ThnxCmb"
		Me.ThnxCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ThnxCmb.Size = New System.Drawing.Size(105, 20)
		Me.ThnxCmb.TabIndex = 6
		Me.MtlxCmb.BackColor = System.Drawing.SystemColors.Window
		Me.MtlxCmb.Cursor = System.Windows.Forms.Cursors.Default
		Me.MtlxCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.MtlxCmb.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.MtlxCmb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MtlxCmb.Location = New System.Drawing.Point(206, 11)
		Me.MtlxCmb.Name = "MtlxCmb"
		Me.MtlxCmb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MtlxCmb.Size = New System.Drawing.Size(105, 20)
		Me.MtlxCmb.TabIndex = 5
		Me.CancelBtn.BackColor = System.Drawing.SystemColors.Control
		Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.CancelBtn.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CancelBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CancelBtn.Location = New System.Drawing.Point(192, 100)
		Me.CancelBtn.Name = "CancelBtn"
		Me.CancelBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CancelBtn.Size = New System.Drawing.Size(105, 25)
		Me.CancelBtn.TabIndex = 1
		Me.CancelBtn.Text = "ｷｬﾝｾﾙ"
		Me.CancelBtn.UseVisualStyleBackColor = False
		Me.OkBtn.BackColor = System.Drawing.SystemColors.Control
		Me.OkBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.OkBtn.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.OkBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OkBtn.Location = New System.Drawing.Point(80, 100)
		Me.OkBtn.Name = "OkBtn"
		Me.OkBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OkBtn.Size = New System.Drawing.Size(105, 25)
		Me.OkBtn.TabIndex = 0
		Me.OkBtn.Text = "OK"
		Me.OkBtn.UseVisualStyleBackColor = False
		Me._Label1_2.AutoSize = True
		Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
		Me._Label1_2.Location = New System.Drawing.Point(6, 70)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(125, 12)
		Me._Label1_2.TabIndex = 4
		Me._Label1_2.Text = "レーザ用材料名称  ："
		Me._Label1_1.AutoSize = True
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(6, 42)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(125, 12)
		Me._Label1_1.TabIndex = 3
		Me._Label1_1.Text = "板厚　　　　　　　："
		Me._Label1_0.AutoSize = True
		Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
		Me._Label1_0.Location = New System.Drawing.Point(6, 14)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(125, 12)
		Me._Label1_0.TabIndex = 2
		Me._Label1_0.Text = "材質　　　　　　　："
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(328, 134)
		Me.Controls.Add(Me.NccrmxTxt)
		Me.Controls.Add(Me.ThnxCmb)
		Me.Controls.Add(Me.MtlxCmb)
		Me.Controls.Add(Me.CancelBtn)
		Me.Controls.Add(Me.OkBtn)
		Me.Controls.Add(Me._Label1_2)
		Me.Controls.Add(Me._Label1_1)
		Me.Controls.Add(Me._Label1_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(426, 120)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "SetudanCpyForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "レーザ用材料名称入力"
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
