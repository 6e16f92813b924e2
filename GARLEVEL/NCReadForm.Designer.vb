<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class NCReadForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
        InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents File1 As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Public WithEvents OkBtn As System.Windows.Forms.Button
    Public WithEvents CancelBtn As System.Windows.Forms.Button
    Public WithEvents AMNCFTypeOpt2 As System.Windows.Forms.RadioButton
    Public WithEvents AMNCFTypeOpt As System.Windows.Forms.RadioButton
    Public WithEvents AMNCTypeOpt As System.Windows.Forms.RadioButton
    Public WithEvents FS16TypeOpt As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Drive1 As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
    Public WithEvents Dir1 As Microsoft.VisualBasic.Compatibility.VB6.DirListBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NCReadForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Command1 = New System.Windows.Forms.Button
        Me.File1 = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.OkBtn = New System.Windows.Forms.Button
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.AMNCFTypeOpt3 = New System.Windows.Forms.RadioButton
        Me.AMNCFTypeOpt2 = New System.Windows.Forms.RadioButton
        Me.AMNCFTypeOpt = New System.Windows.Forms.RadioButton
        Me.AMNCTypeOpt = New System.Windows.Forms.RadioButton
        Me.FS16TypeOpt = New System.Windows.Forms.RadioButton
        Me.Drive1 = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
        Me.Dir1 = New Microsoft.VisualBasic.Compatibility.VB6.DirListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(8, 286)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(233, 19)
        Me.Text1.TabIndex = 11
        Me.Text1.Text = "C:"
        Me.Text1.Visible = False
        '
        'Command1
        '
        Me.Command1.AutoSize = True
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(8, 160)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(177, 25)
        Me.Command1.TabIndex = 10
        Me.Command1.Text = "XXXX選択"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'File1
        '
        Me.File1.BackColor = System.Drawing.SystemColors.Window
        Me.File1.Cursor = System.Windows.Forms.Cursors.Default
        Me.File1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.File1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.File1.FormattingEnabled = True
        Me.File1.Location = New System.Drawing.Point(192, 32)
        Me.File1.Name = "File1"
        Me.File1.Pattern = "*.*"
        Me.File1.Size = New System.Drawing.Size(145, 148)
        Me.File1.TabIndex = 5
        '
        'OkBtn
        '
        Me.OkBtn.BackColor = System.Drawing.SystemColors.Control
        Me.OkBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.OkBtn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OkBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OkBtn.Location = New System.Drawing.Point(8, 198)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OkBtn.Size = New System.Drawing.Size(105, 25)
        Me.OkBtn.TabIndex = 0
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = False
        '
        'CancelBtn
        '
        Me.CancelBtn.BackColor = System.Drawing.SystemColors.Control
        Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelBtn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CancelBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelBtn.Location = New System.Drawing.Point(232, 198)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelBtn.Size = New System.Drawing.Size(105, 25)
        Me.CancelBtn.TabIndex = 1
        Me.CancelBtn.Text = "ｷｬﾝｾﾙ"
        Me.CancelBtn.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.AMNCFTypeOpt3)
        Me.Frame1.Controls.Add(Me.AMNCFTypeOpt2)
        Me.Frame1.Controls.Add(Me.AMNCFTypeOpt)
        Me.Frame1.Controls.Add(Me.AMNCTypeOpt)
        Me.Frame1.Controls.Add(Me.FS16TypeOpt)
        Me.Frame1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 8)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(177, 146)
        Me.Frame1.TabIndex = 7
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "切断条件タイプ"
        '
        'AMNCFTypeOpt3
        '
        Me.AMNCFTypeOpt3.AutoSize = True
        Me.AMNCFTypeOpt3.BackColor = System.Drawing.SystemColors.Control
        Me.AMNCFTypeOpt3.Cursor = System.Windows.Forms.Cursors.Default
        Me.AMNCFTypeOpt3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AMNCFTypeOpt3.Location = New System.Drawing.Point(8, 118)
        Me.AMNCFTypeOpt3.Name = "AMNCFTypeOpt3"
        Me.AMNCFTypeOpt3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AMNCFTypeOpt3.Size = New System.Drawing.Size(131, 16)
        Me.AMNCFTypeOpt3.TabIndex = 14
        Me.AMNCFTypeOpt3.TabStop = True
        Me.AMNCFTypeOpt3.Text = "AMNC-Fタイプ(JKAX)"
        Me.AMNCFTypeOpt3.UseVisualStyleBackColor = False
        '
        'AMNCFTypeOpt2
        '
        Me.AMNCFTypeOpt2.AutoSize = True
        Me.AMNCFTypeOpt2.BackColor = System.Drawing.SystemColors.Control
        Me.AMNCFTypeOpt2.Cursor = System.Windows.Forms.Cursors.Default
        Me.AMNCFTypeOpt2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AMNCFTypeOpt2.Location = New System.Drawing.Point(8, 96)
        Me.AMNCFTypeOpt2.Name = "AMNCFTypeOpt2"
        Me.AMNCFTypeOpt2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AMNCFTypeOpt2.Size = New System.Drawing.Size(155, 16)
        Me.AMNCFTypeOpt2.TabIndex = 13
        Me.AMNCFTypeOpt2.TabStop = True
        Me.AMNCFTypeOpt2.Text = "AMNC-Fタイプ(JKA, JKM)"
        Me.AMNCFTypeOpt2.UseVisualStyleBackColor = False
        '
        'AMNCFTypeOpt
        '
        Me.AMNCFTypeOpt.AutoSize = True
        Me.AMNCFTypeOpt.BackColor = System.Drawing.SystemColors.Control
        Me.AMNCFTypeOpt.Cursor = System.Windows.Forms.Cursors.Default
        Me.AMNCFTypeOpt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AMNCFTypeOpt.Location = New System.Drawing.Point(8, 72)
        Me.AMNCFTypeOpt.Name = "AMNCFTypeOpt"
        Me.AMNCFTypeOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AMNCFTypeOpt.Size = New System.Drawing.Size(125, 16)
        Me.AMNCFTypeOpt.TabIndex = 12
        Me.AMNCFTypeOpt.TabStop = True
        Me.AMNCFTypeOpt.Text = "AMNC-Fタイプ(JKF)"
        Me.AMNCFTypeOpt.UseVisualStyleBackColor = False
        '
        'AMNCTypeOpt
        '
        Me.AMNCTypeOpt.AutoSize = True
        Me.AMNCTypeOpt.BackColor = System.Drawing.SystemColors.Control
        Me.AMNCTypeOpt.Cursor = System.Windows.Forms.Cursors.Default
        Me.AMNCTypeOpt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AMNCTypeOpt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AMNCTypeOpt.Location = New System.Drawing.Point(8, 48)
        Me.AMNCTypeOpt.Name = "AMNCTypeOpt"
        Me.AMNCTypeOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AMNCTypeOpt.Size = New System.Drawing.Size(89, 16)
        Me.AMNCTypeOpt.TabIndex = 4
        Me.AMNCTypeOpt.TabStop = True
        Me.AMNCTypeOpt.Text = "AM-NCタイプ"
        Me.AMNCTypeOpt.UseVisualStyleBackColor = False
        '
        'FS16TypeOpt
        '
        Me.FS16TypeOpt.AutoSize = True
        Me.FS16TypeOpt.BackColor = System.Drawing.SystemColors.Control
        Me.FS16TypeOpt.Checked = True
        Me.FS16TypeOpt.Cursor = System.Windows.Forms.Cursors.Default
        Me.FS16TypeOpt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FS16TypeOpt.Location = New System.Drawing.Point(8, 24)
        Me.FS16TypeOpt.Name = "FS16TypeOpt"
        Me.FS16TypeOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FS16TypeOpt.Size = New System.Drawing.Size(89, 16)
        Me.FS16TypeOpt.TabIndex = 3
        Me.FS16TypeOpt.TabStop = True
        Me.FS16TypeOpt.Text = "FS-16タイプ"
        Me.FS16TypeOpt.UseVisualStyleBackColor = False
        '
        'Drive1
        '
        Me.Drive1.BackColor = System.Drawing.SystemColors.Window
        Me.Drive1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Drive1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Drive1.FormattingEnabled = True
        Me.Drive1.Location = New System.Drawing.Point(84, 162)
        Me.Drive1.Name = "Drive1"
        Me.Drive1.Size = New System.Drawing.Size(65, 20)
        Me.Drive1.TabIndex = 2
        Me.Drive1.Visible = False
        '
        'Dir1
        '
        Me.Dir1.BackColor = System.Drawing.SystemColors.Window
        Me.Dir1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dir1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Dir1.FormattingEnabled = True
        Me.Dir1.IntegralHeight = False
        Me.Dir1.Location = New System.Drawing.Point(8, 246)
        Me.Dir1.Name = "Dir1"
        Me.Dir1.Size = New System.Drawing.Size(233, 34)
        Me.Dir1.TabIndex = 9
        Me.Dir1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(192, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(145, 17)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "切断条件一覧"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 166)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(69, 17)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "ドライブ"
        Me.Label1.Visible = False
        '
        'NCReadForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(347, 235)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.File1)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Drive1)
        Me.Controls.Add(Me.Dir1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(346, 113)
        Me.Name = "NCReadForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "NC切断条件読込"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents AMNCFTypeOpt3 As System.Windows.Forms.RadioButton
#End Region
End Class
