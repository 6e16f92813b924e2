<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class AddForm
#Region "Windows フォーム デザイナで生成されたコード"
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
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
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.McnkTxt = New System.Windows.Forms.TextBox
		Me.Maker_Lbl = New System.Windows.Forms.Label
		Me.Maker_Cmb = New System.Windows.Forms.ComboBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.DefLst = New System.Windows.Forms.ListBox
		Me.OkBtn = New System.Windows.Forms.Button
		Me.CancelBtn = New System.Windows.Forms.Button
		Me.SuspendLayout()
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(16, 12)
		Me.Label1.Name = "Label1"
		Me.Label1.Text = "機械名称："
		Me.McnkTxt.Location = New System.Drawing.Point(16, 32)
		Me.McnkTxt.MaxLength = 20
		Me.McnkTxt.Name = "McnkTxt"
		Me.McnkTxt.Size = New System.Drawing.Size(225, 20)
		Me.McnkTxt.TabIndex = 0
		Me.Maker_Lbl.AutoSize = True
		Me.Maker_Lbl.Location = New System.Drawing.Point(16, 62)
		Me.Maker_Lbl.Name = "Maker_Lbl"
		Me.Maker_Lbl.Text = "メーカー："
		Me.Maker_Cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Maker_Cmb.Location = New System.Drawing.Point(16, 80)
		Me.Maker_Cmb.Name = "Maker_Cmb"
		Me.Maker_Cmb.Size = New System.Drawing.Size(225, 21)
		Me.Maker_Cmb.TabIndex = 1
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(16, 110)
		Me.Label2.Name = "Label2"
		Me.Label2.Text = "機械："
		Me.DefLst.Location = New System.Drawing.Point(16, 128)
		Me.DefLst.Name = "DefLst"
		Me.DefLst.Sorted = True
		Me.DefLst.Size = New System.Drawing.Size(225, 160)
		Me.DefLst.TabIndex = 2
		Me.OkBtn.Location = New System.Drawing.Point(264, 32)
		Me.OkBtn.Name = "OkBtn"
		Me.OkBtn.Size = New System.Drawing.Size(105, 25)
		Me.OkBtn.TabIndex = 3
		Me.OkBtn.Text = "OK"
		Me.CancelBtn.Location = New System.Drawing.Point(264, 64)
		Me.CancelBtn.Name = "CancelBtn"
		Me.CancelBtn.Size = New System.Drawing.Size(105, 25)
		Me.CancelBtn.TabIndex = 4
		Me.CancelBtn.Text = "ｷｬﾝｾﾙ"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.ClientSize = New System.Drawing.Size(387, 305)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.McnkTxt)
		Me.Controls.Add(Me.Maker_Lbl)
		Me.Controls.Add(Me.Maker_Cmb)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.DefLst)
		Me.Controls.Add(Me.OkBtn)
		Me.Controls.Add(Me.CancelBtn)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "AddForm"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents McnkTxt As System.Windows.Forms.TextBox
	Public WithEvents Maker_Lbl As System.Windows.Forms.Label
	Public WithEvents Maker_Cmb As System.Windows.Forms.ComboBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents DefLst As System.Windows.Forms.ListBox
	Public WithEvents OkBtn As System.Windows.Forms.Button
	Public WithEvents CancelBtn As System.Windows.Forms.Button
#End Region
End Class
