<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ClumpForm
#Region "Windows フォーム デザイナで生成されたコード"
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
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
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' One column per clamp slot 0-7 (its check box on top), one row per field: 0 type, 1-6 position,
	''' size and correction X/Y, 7 sub-origin, 8-11 sub-origin and dead-zone X/Y. Label1 0-6 head the
	''' rows, 7-14 the slots, 15-19 are the Y labels and 20-24 the X labels.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.BasePicClump = New System.Windows.Forms.Panel
		Me.NonDataLbl = New System.Windows.Forms.Label
		Me.ClumpChk = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.CLPCltxCmb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.CLPSpoxCmb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.CLPPsxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPPsyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPSzxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPSzyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPCoxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPCoyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPSsxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPSsyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPDzxxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.CLPDzyxTxt = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.BasePicClump.SuspendLayout()
		Me.SuspendLayout()
		Dim txts() As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray = {Nothing, CLPPsxxTxt, CLPPsyxTxt, CLPSzxxTxt, CLPSzyxTxt, CLPCoxxTxt, CLPCoyxTxt, Nothing, CLPSsxxTxt, CLPSsyxTxt, CLPDzxxTxt, CLPDzyxTxt}
		Dim heads() As Short = {0, 1, 3, 5, 7, 8, 10}
		Dim ys() As Short = {2, 4, 6, 9, 11}
		Dim i, r As Short
		For i = 0 To 24
			Dim lbl As New System.Windows.Forms.Label
			lbl.AutoSize = True
			If i < 7 Then
				lbl.Location = New System.Drawing.Point(8, 35 + heads(i) * 24)
			ElseIf i < 15 Then
				lbl.Location = New System.Drawing.Point(144 + (i - 7) * 68, 8)
			ElseIf i < 20 Then
				lbl.Location = New System.Drawing.Point(112, 35 + ys(i - 15) * 24)
				lbl.Text = "Y"
			Else
				lbl.Location = New System.Drawing.Point(112, 35 + (ys(i - 20) - 1) * 24)
				lbl.Text = "X"
			End If
			Me.Label1.SetIndex(lbl, i)
			Me.BasePicClump.Controls.Add(lbl)
		Next
		For i = 0 To 7
			Dim chk As New CheckBoxEx
			chk.Location = New System.Drawing.Point(128 + i * 68, 8)
			chk.Size = New System.Drawing.Size(13, 13)
			Me.ClumpChk.SetIndex(chk, i)
			Me.BasePicClump.Controls.Add(chk)
			For r = 0 To 11
				Dim ctl As System.Windows.Forms.Control
				If txts(r) Is Nothing Then
					Dim cmb As New ComboBoxEx
					cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
					If r = 0 Then Me.CLPCltxCmb.SetIndex(cmb, i) Else Me.CLPSpoxCmb.SetIndex(cmb, i)
					ctl = cmb
				Else
					Dim txt As New TextBoxEx
					txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
					txts(r).SetIndex(txt, i)
					ctl = txt
				End If
				ctl.Location = New System.Drawing.Point(128 + i * 68, 32 + r * 24)
				ctl.Size = New System.Drawing.Size(64, 21)
				ctl.TabIndex = i * 12 + r
				Me.BasePicClump.Controls.Add(ctl)
			Next
		Next
		Me.BasePicClump.Location = New System.Drawing.Point(8, 24)
		Me.BasePicClump.Name = "BasePicClump"
		Me.BasePicClump.Size = New System.Drawing.Size(680, 330)
		Me.BasePicClump.TabIndex = 0
		Me.NonDataLbl.Font = New System.Drawing.Font("MS PGothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.NonDataLbl.Location = New System.Drawing.Point(224, 208)
		Me.NonDataLbl.Name = "NonDataLbl"
		Me.NonDataLbl.Size = New System.Drawing.Size(334, 33)
		Me.NonDataLbl.Text = "データがありません"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.ClientSize = New System.Drawing.Size(700, 525)
		Me.Controls.Add(Me.BasePicClump)
		Me.Controls.Add(Me.NonDataLbl)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "ClumpForm"
		Me.ShowInTaskbar = False
		Me.BasePicClump.ResumeLayout(False)
		Me.BasePicClump.PerformLayout()
		Me.ResumeLayout(False)
	End Sub
	Public WithEvents BasePicClump As System.Windows.Forms.Panel
	Public WithEvents NonDataLbl As System.Windows.Forms.Label
	Public WithEvents ClumpChk As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents CLPCltxCmb As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents CLPSpoxCmb As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents CLPPsxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPPsyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPSzxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPSzyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPCoxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPCoyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPSsxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPSsyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPDzxxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CLPDzyxTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region
End Class
