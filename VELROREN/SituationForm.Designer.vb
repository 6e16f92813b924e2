<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class SituationForm
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
    MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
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
	Public WithEvents Grid1 As AxMSFlexGridLib.AxMSFlexGrid
	Public WithEvents OkBtn As System.Windows.Forms.Button
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SituationForm))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.OkBtn = New System.Windows.Forms.Button
		Me.Grid1 = New AxMSFlexGridLib.AxMSFlexGrid
		CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.OkBtn.BackColor = System.Drawing.SystemColors.Control
		Me.OkBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.OkBtn.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.OkBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OkBtn.Location = New System.Drawing.Point(80, 200)
		Me.OkBtn.Name = "OkBtn"
		Me.OkBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OkBtn.Size = New System.Drawing.Size(101, 22)
		Me.OkBtn.TabIndex = 1
		Me.OkBtn.Text = "OK"
		Me.OkBtn.UseVisualStyleBackColor = False
		Me.Grid1.Location = New System.Drawing.Point(4, 8)
		Me.Grid1.Name = "Grid1"
		Me.Grid1.OcxState = CType(resources.GetObject("Grid1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.Grid1.Size = New System.Drawing.Size(242, 189)
		Me.Grid1.TabIndex = 0
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(249, 231)
		Me.Controls.Add(Grid1)
		Me.Controls.Add(OkBtn)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(429, 299)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "SituationForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "金型設定状況"
		CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
