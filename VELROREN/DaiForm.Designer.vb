<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class DaiForm
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	Public WithEvents DaiLbl As System.Windows.Forms.Label
	Public WithEvents TnmkLbl As System.Windows.Forms.Label
	Public WithEvents DaiList As System.Windows.Forms.CheckedListBox
	Public WithEvents OkBtn As System.Windows.Forms.Button
	Public WithEvents CancelBtn As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.DaiLbl = New System.Windows.Forms.Label
		Me.TnmkLbl = New System.Windows.Forms.Label
		Me.DaiList = New System.Windows.Forms.CheckedListBox
		Me.OkBtn = New System.Windows.Forms.Button
		Me.CancelBtn = New System.Windows.Forms.Button
		Me.SuspendLayout()
		Me.DaiLbl.Location = New System.Drawing.Point(8, 8)
		Me.DaiLbl.Name = "DaiLbl"
		Me.DaiLbl.Size = New System.Drawing.Size(120, 18)
		Me.TnmkLbl.BackColor = System.Drawing.Color.White
		Me.TnmkLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TnmkLbl.Location = New System.Drawing.Point(130, 6)
		Me.TnmkLbl.Name = "TnmkLbl"
		Me.TnmkLbl.Size = New System.Drawing.Size(140, 20)
		Me.DaiList.CheckOnClick = True
		Me.DaiList.Location = New System.Drawing.Point(8, 32)
		Me.DaiList.Name = "DaiList"
		Me.DaiList.Size = New System.Drawing.Size(262, 184)
		Me.DaiList.TabIndex = 0
		Me.OkBtn.Location = New System.Drawing.Point(60, 224)
		Me.OkBtn.Name = "OkBtn"
		Me.OkBtn.Size = New System.Drawing.Size(90, 24)
		Me.OkBtn.TabIndex = 1
		Me.CancelBtn.Location = New System.Drawing.Point(160, 224)
		Me.CancelBtn.Name = "CancelBtn"
		Me.CancelBtn.Size = New System.Drawing.Size(90, 24)
		Me.CancelBtn.TabIndex = 2
		Me.CancelButton = Me.CancelBtn
		Me.ClientSize = New System.Drawing.Size(278, 256)
		Me.Controls.Add(Me.DaiLbl)
		Me.Controls.Add(Me.TnmkLbl)
		Me.Controls.Add(Me.DaiList)
		Me.Controls.Add(Me.OkBtn)
		Me.Controls.Add(Me.CancelBtn)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "DaiForm"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.ResumeLayout(False)
	End Sub
End Class
