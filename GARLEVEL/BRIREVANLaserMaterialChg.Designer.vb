<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BRIREVANLaserMaterialChg
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MatTypeCmb = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListView_SltptLst = New System.Windows.Forms.ListView
        Me.Button_OK = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'MatTypeCmb
        '
        Me.MatTypeCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MatTypeCmb.FormattingEnabled = True
        Me.MatTypeCmb.Location = New System.Drawing.Point(182, 26)
        Me.MatTypeCmb.Name = "MatTypeCmb"
        Me.MatTypeCmb.Size = New System.Drawing.Size(165, 21)
        Me.MatTypeCmb.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Material type to be changed to "
        '
        'ListView_SltptLst
        '
        Me.ListView_SltptLst.FullRowSelect = True
        Me.ListView_SltptLst.HideSelection = False
        Me.ListView_SltptLst.Location = New System.Drawing.Point(15, 65)
        Me.ListView_SltptLst.Name = "ListView_SltptLst"
        Me.ListView_SltptLst.OwnerDraw = True
        Me.ListView_SltptLst.Size = New System.Drawing.Size(350, 301)
        Me.ListView_SltptLst.TabIndex = 101
        Me.ListView_SltptLst.UseCompatibleStateImageBehavior = False
        Me.ListView_SltptLst.View = System.Windows.Forms.View.Details
        '
        'Button_OK
        '
        Me.Button_OK.Location = New System.Drawing.Point(174, 381)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(84, 24)
        Me.Button_OK.TabIndex = 102
        Me.Button_OK.Text = "OK"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Location = New System.Drawing.Point(280, 381)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(84, 24)
        Me.Button_Cancel.TabIndex = 103
        Me.Button_Cancel.Text = "Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'BRIREVANLaserMaterialChg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(377, 415)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.ListView_SltptLst)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MatTypeCmb)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BRIREVANLaserMaterialChg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "LaserMaterialChg"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MatTypeCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListView_SltptLst As System.Windows.Forms.ListView
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
End Class
