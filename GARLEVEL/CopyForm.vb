' Provides a fixed-size dialog with a text box for a target machine name, a list box and OK/Cancel
' buttons, together with three functions that copy master rows from a source name to a target
' name. CopyCDECS, CopyCEDGE and CopyCLUMP each follow the same path. A forward-only, read-only
' resultset selects the source rows, then a locking dynamic resultset over the whole table
' receives one AddNew/Update per source row, with the key column replaced by the trimmed target
' name. Failures go through DspErrMsg with code 32000 and the shared ErrArgCnt/ErrArgTbl, and make
' the function return False.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.io
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class CopyForm
  Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	''' <summary>
	''' InitializeComponent must run here; until it does, every control field below is Nothing.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only on an explicit Dispose call, and only then is the container
		' holding ToolTip1 released before the base form cleans up.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Created with Me.components as its container, so it is disposed through the Dispose override
	''' above.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents CancelBtn As System.Windows.Forms.Button
	Public WithEvents OkBtn As System.Windows.Forms.Button
	Public WithEvents McnkLst As System.Windows.Forms.ListBox
	''' <summary>
	''' MaxLength limits typed input to 20 characters.
	''' </summary>
	Public WithEvents CopyToMcnkTxt As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CopyForm))
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.CancelBtn = New System.Windows.Forms.Button
    Me.OkBtn = New System.Windows.Forms.Button
    Me.McnkLst = New System.Windows.Forms.ListBox
    Me.CopyToMcnkTxt = New System.Windows.Forms.TextBox
    Me.Label1 = New System.Windows.Forms.Label
    Me.SuspendLayout()
    '
    'CancelBtn
    '
    Me.CancelBtn.BackColor = System.Drawing.SystemColors.Control
    Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Default
    Me.CancelBtn.ForeColor = System.Drawing.SystemColors.ControlText
    Me.CancelBtn.Location = New System.Drawing.Point(264, 64)
    Me.CancelBtn.Name = "CancelBtn"
    Me.CancelBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.CancelBtn.Size = New System.Drawing.Size(105, 25)
    Me.CancelBtn.TabIndex = 4
    Me.CancelBtn.Text = "ｷｬﾝｾﾙ"
    Me.CancelBtn.UseVisualStyleBackColor = False
    '
    'OkBtn
    '
    Me.OkBtn.BackColor = System.Drawing.SystemColors.Control
    Me.OkBtn.Cursor = System.Windows.Forms.Cursors.Default
    Me.OkBtn.ForeColor = System.Drawing.SystemColors.ControlText
    Me.OkBtn.Location = New System.Drawing.Point(264, 32)
    Me.OkBtn.Name = "OkBtn"
    Me.OkBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.OkBtn.Size = New System.Drawing.Size(105, 25)
    Me.OkBtn.TabIndex = 3
    Me.OkBtn.Text = "OK"
    Me.OkBtn.UseVisualStyleBackColor = False
    '
    'McnkLst
    '
    Me.McnkLst.BackColor = System.Drawing.SystemColors.Window
    Me.McnkLst.Cursor = System.Windows.Forms.Cursors.Default
    Me.McnkLst.ForeColor = System.Drawing.SystemColors.WindowText
    Me.McnkLst.Location = New System.Drawing.Point(16, 56)
    Me.McnkLst.Name = "McnkLst"
    Me.McnkLst.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.McnkLst.Size = New System.Drawing.Size(225, 212)
    Me.McnkLst.TabIndex = 2
    '
    'CopyToMcnkTxt
    '
    Me.CopyToMcnkTxt.AcceptsReturn = True
    Me.CopyToMcnkTxt.BackColor = System.Drawing.SystemColors.Window
    Me.CopyToMcnkTxt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.CopyToMcnkTxt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.CopyToMcnkTxt.Location = New System.Drawing.Point(16, 32)
    Me.CopyToMcnkTxt.MaxLength = 20
    Me.CopyToMcnkTxt.Name = "CopyToMcnkTxt"
    Me.CopyToMcnkTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.CopyToMcnkTxt.Size = New System.Drawing.Size(225, 20)
    Me.CopyToMcnkTxt.TabIndex = 0
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.BackColor = System.Drawing.SystemColors.Control
    Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.Location = New System.Drawing.Point(16, 12)
    Me.Label1.Name = "Label1"
    Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label1.Size = New System.Drawing.Size(97, 13)
    Me.Label1.TabIndex = 1
    Me.Label1.Text = "複写先機械名称："
    '
    'CopyForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
    Me.BackColor = System.Drawing.SystemColors.Control
    Me.ClientSize = New System.Drawing.Size(387, 281)
    Me.Controls.Add(Me.CancelBtn)
    Me.Controls.Add(Me.OkBtn)
    Me.Controls.Add(Me.McnkLst)
    Me.Controls.Add(Me.CopyToMcnkTxt)
    Me.Controls.Add(Me.Label1)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Location = New System.Drawing.Point(323, 120)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "CopyForm"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.Text = "複写先機械名称入力"
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
#End Region 
  Dim FormLoadFlg As Boolean

  '複写ＣＤＥＣＳマスタの複写
  Function CopyCDECS(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean

    ' Copies every TB_CDECS row whose DECmcnk equals the trimmed i_from_mcnk into a new row keyed
    ' by the trimmed i_to_mcnk. Rows that already exist under the target name are neither checked
    ' nor removed here. With Resume Next, a runtime error moves on to the next statement, so
    ' failures surface through the two SQLRetcode checks and the Err check in the copy loop.
    On Error Resume Next
    ' The source resultset, opened forward-only and read-only, is walked once from front to back.
    Dim cddecs_rs As RDO.rdoResultset
    Dim cddecs_tbl As String
    Dim cddecs_key As String
    Dim sqlstr As String
    ' The destination resultset, opened dynamic with rdConcurLock, is used only to add rows; none
    ' of its rows are read.
    Dim cddecs2_rs As RDO.rdoResultset


    ' The result starts as True. A failed open below or an error inside the copy loop sets it to
    ' False.
    CopyCDECS = True

    ' The table and key column names are kept in variables because both SQL strings below are
    ' assembled from them.
    cddecs_tbl = "TB_CDECS"
    cddecs_key = "DECmcnk"

    ' The name is trimmed and each single quote is doubled, so " AB'C " becomes the condition
    ' DECmcnk = 'AB''C'.
    sqlstr = "select * from " & cddecs_tbl & " where " & cddecs_key & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
    cddecs_rs = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)

    ' A non-negative SQLRetcode in the first rdoErrors entry counts as success; a negative one
    ' takes the Else branch.
    If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode >= 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
    Else
      ' A zero argument count means message 32000 is shown with no inserted arguments.
      ErrArgCnt = 0
      Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
      CopyCDECS = False
      Exit Function
    End If

    ' When there are no source rows, the function returns True without opening the destination, so
    ' copying nothing counts as success.
    If cddecs_rs.EOF = True Then
      cddecs_rs.Close()
      CopyCDECS = True
      Exit Function
    End If

    ' The unfiltered select exists only to give AddNew a target; no rows of it are visited.
    sqlstr = "select * from " & cddecs_tbl
    cddecs2_rs = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)

    If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode >= 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
    Else
      ErrArgCnt = 0
      Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
      CopyCDECS = False
      ' Only the source resultset is closed on this path, because the destination open has just
      ' failed.
      cddecs_rs.Close()
      Exit Function
    End If

    ' Clearing Err here keeps an error left over from the opens from ending the loop on its first
    ' check.
    Err.Clear()
    Do Until cddecs_rs.EOF = True

      ' Each pass adds one row carrying the target name plus the listed columns, copied value for
      ' value; columns not named here are not copied.
      cddecs2_rs.AddNew()
      cddecs2_rs.rdoColumns("DECmcnk").Value = Trim(i_to_mcnk)
      cddecs2_rs.rdoColumns("DEClascrmk").Value = cddecs_rs.rdoColumns("DEClascrmk").Value    '1998/06/08
      cddecs2_rs.rdoColumns("DECshapek").Value = cddecs_rs.rdoColumns("DECshapek").Value
      cddecs2_rs.rdoColumns("DECchekx").Value = cddecs_rs.rdoColumns("DECchekx").Value
      cddecs2_rs.rdoColumns("DECtype1x").Value = cddecs_rs.rdoColumns("DECtype1x").Value
      cddecs2_rs.rdoColumns("DECmax1x").Value = cddecs_rs.rdoColumns("DECmax1x").Value
      cddecs2_rs.rdoColumns("DECtype2x").Value = cddecs_rs.rdoColumns("DECtype2x").Value
      cddecs2_rs.rdoColumns("DECmax2x").Value = cddecs_rs.rdoColumns("DECmax2x").Value
      cddecs2_rs.rdoColumns("DECtype3x").Value = cddecs_rs.rdoColumns("DECtype3x").Value
      cddecs2_rs.rdoColumns("DECmax3x").Value = cddecs_rs.rdoColumns("DECmax3x").Value
      cddecs2_rs.rdoColumns("DECtype4x").Value = cddecs_rs.rdoColumns("DECtype4x").Value
      cddecs2_rs.rdoColumns("DECmax4x").Value = cddecs_rs.rdoColumns("DECmax4x").Value
      cddecs2_rs.rdoColumns("DECtype5x").Value = cddecs_rs.rdoColumns("DECtype5x").Value
      cddecs2_rs.rdoColumns("DECmax5x").Value = cddecs_rs.rdoColumns("DECmax5x").Value

      ' Under Resume Next, an error in AddNew, an assignment or Update does not stop execution and
      ' is caught only by the check after MoveNext.
      cddecs2_rs.Update()

      cddecs_rs.MoveNext()     'moves to the next record in the resultset

      ' Err is checked once per row. For example, with five source rows and a failed Update on the
      ' third, rows one and two stay inserted, the loop ends and the result is False.
      If Err.Number <> 0 Then
        ErrArgCnt = 0
        Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
        CopyCDECS = False
        Exit Do
      End If

    Loop

    ' Both resultsets are closed whether the loop finished or stopped on an error.
    cddecs2_rs.Close()
    cddecs_rs.Close()

    Exit Function

  End Function
  '複写ＣＥＤＧＥマスタの複写
  Function CopyCEDGE(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean

    ' Same steps as CopyCDECS, applied to TB_CEDGE keyed by EGEmcnk. It returns False when a
    ' resultset cannot be opened or a row cannot be copied.
    On Error Resume Next
    Dim cedge_rs As RDO.rdoResultset
    Dim cedge_tbl As String
    Dim cedge_key As String
    Dim sqlstr As String
    Dim cedge2_rs As RDO.rdoResultset


    ' Stays True unless a failed open or a failed row sets it to False.
    CopyCEDGE = True

    cedge_tbl = "TB_CEDGE"
    cedge_key = "EGEmcnk"

    ' Uses the same trimming and quote doubling as in CopyCDECS, applied to EGEmcnk.
    sqlstr = "select * from " & cedge_tbl & " where " & cedge_key & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
    cedge_rs = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)

    If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode >= 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
    Else
      ErrArgCnt = 0
      Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
      CopyCEDGE = False
      Exit Function
    End If

    ' An empty source again returns True without touching TB_CEDGE.
    If cedge_rs.EOF = True Then
      cedge_rs.Close()
      CopyCEDGE = True
      Exit Function
    End If

    sqlstr = "select * from " & cedge_tbl
    ' Opened with a lock on the whole table only so that AddNew can insert.
    cedge2_rs = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)

    If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode >= 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
    Else
      ErrArgCnt = 0
      Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
      CopyCEDGE = False
      cedge_rs.Close()
      Exit Function
    End If

    Err.Clear()
    Do Until cedge_rs.EOF = True

      ' The new row takes the trimmed target name in EGEmcnk, and every other listed column is
      ' copied from the current source row.
      cedge2_rs.AddNew()

      cedge2_rs.rdoColumns("EGEmcnk").Value = Trim(i_to_mcnk)
      cedge2_rs.rdoColumns("EGElascrmk").Value = cedge_rs.rdoColumns("EGElascrmk").Value    '1998/06/08
      cedge2_rs.rdoColumns("EGEenok").Value = cedge_rs.rdoColumns("EGEenok").Value
      cedge2_rs.rdoColumns("EGEanlx").Value = cedge_rs.rdoColumns("EGEanlx").Value
      cedge2_rs.rdoColumns("EGEoutx").Value = cedge_rs.rdoColumns("EGEoutx").Value
      cedge2_rs.rdoColumns("EGEfrqx").Value = cedge_rs.rdoColumns("EGEfrqx").Value
      cedge2_rs.rdoColumns("EGEdutx").Value = cedge_rs.rdoColumns("EGEdutx").Value
      cedge2_rs.rdoColumns("EGEtimx").Value = cedge_rs.rdoColumns("EGEtimx").Value
      cedge2_rs.rdoColumns("EGEgpsx").Value = cedge_rs.rdoColumns("EGEgpsx").Value
      cedge2_rs.rdoColumns("EGEgkdx").Value = cedge_rs.rdoColumns("EGEgkdx").Value
      cedge2_rs.rdoColumns("EGErdsx").Value = cedge_rs.rdoColumns("EGErdsx").Value
      cedge2_rs.rdoColumns("EGErspx").Value = cedge_rs.rdoColumns("EGErspx").Value
      cedge2_rs.rdoColumns("EGErfqx").Value = cedge_rs.rdoColumns("EGErfqx").Value
      cedge2_rs.rdoColumns("EGErdtx").Value = cedge_rs.rdoColumns("EGErdtx").Value

      cedge2_rs.Update()

      cedge_rs.MoveNext()     'moves to the next record in the resultset
      ' The first row that raises an error ends the loop; rows already updated are not removed.
      If Err.Number <> 0 Then
        ErrArgCnt = 0
        Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
        CopyCEDGE = False
        Exit Do
      End If

    Loop

    ' There is no Exit Function, so the result set earlier is what is returned.
    cedge2_rs.Close()
    cedge_rs.Close()


  End Function
  '複写ＣＬＵＭＰマスタの複写
  Function CopyCLUMP(ByRef i_from_mcnk As String, ByRef i_to_mcnk As String) As Boolean

    ' Follows the same steps for TB_CLUMP keyed by CLPmcnk, returning False when a resultset
    ' cannot be opened or a row cannot be copied.
    On Error Resume Next
    Dim clump_rs As RDO.rdoResultset
    Dim clump_tbl As String
    Dim clump_key As String
    Dim sqlstr As String
    Dim clump2_rs As RDO.rdoResultset


    CopyCLUMP = True

    clump_tbl = "TB_CLUMP"
    clump_key = "CLPmcnk"

    ' Trims the name and doubles single quotes, as in the other two functions.
    sqlstr = "select * from " & clump_tbl & " where " & clump_key & " = '" & Replace(Trim(i_from_mcnk), "'", "''") & "'"
    clump_rs = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)

    If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode >= 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
    Else
      ErrArgCnt = 0
      Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
      CopyCLUMP = False
      Exit Function
    End If

    ' No rows for the source name means True, and the destination is never opened.
    If clump_rs.EOF = True Then
      clump_rs.Close()
      CopyCLUMP = True
      Exit Function
    End If

    sqlstr = "select * from " & clump_tbl
    ' A locking dynamic resultset over all of TB_CLUMP serves only as the insert target.
    clump2_rs = MasinfDB.OpenResultset(sqlstr, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)

    If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode >= 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
    Else
      ErrArgCnt = 0
      Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
      CopyCLUMP = False
      clump_rs.Close()
      Exit Function
    End If

    Err.Clear()
    ' Err was cleared just above, so only errors from this loop's own statements trigger the
    ' check.
    Do Until clump_rs.EOF = True

      clump2_rs.AddNew()

      ' Only CLPmcnk changes, and every other listed column, starting with CLPpnok, carries over
      ' from the source row.
      clump2_rs.rdoColumns("CLPmcnk").Value = Trim(i_to_mcnk)
      clump2_rs.rdoColumns("CLPpnok").Value = clump_rs.rdoColumns("CLPpnok").Value
      clump2_rs.rdoColumns("CLPcltx").Value = clump_rs.rdoColumns("CLPcltx").Value
      clump2_rs.rdoColumns("CLPpsxx").Value = clump_rs.rdoColumns("CLPpsxx").Value
      clump2_rs.rdoColumns("CLPpsyx").Value = clump_rs.rdoColumns("CLPpsyx").Value
      clump2_rs.rdoColumns("CLPszxx").Value = clump_rs.rdoColumns("CLPszxx").Value
      clump2_rs.rdoColumns("CLPszyx").Value = clump_rs.rdoColumns("CLPszyx").Value
      clump2_rs.rdoColumns("CLPcoxx").Value = clump_rs.rdoColumns("CLPcoxx").Value
      clump2_rs.rdoColumns("CLPcoyx").Value = clump_rs.rdoColumns("CLPcoyx").Value
      clump2_rs.rdoColumns("CLPspox").Value = clump_rs.rdoColumns("CLPspox").Value
      clump2_rs.rdoColumns("CLPssxx").Value = clump_rs.rdoColumns("CLPssxx").Value
      clump2_rs.rdoColumns("CLPssyx").Value = clump_rs.rdoColumns("CLPssyx").Value
      clump2_rs.rdoColumns("CLPdzxx").Value = clump_rs.rdoColumns("CLPdzxx").Value
      clump2_rs.rdoColumns("CLPdzyx").Value = clump_rs.rdoColumns("CLPdzyx").Value
      clump2_rs.rdoColumns("CLPdzlx").Value = clump_rs.rdoColumns("CLPdzlx").Value
      clump2_rs.rdoColumns("CLPdzrx").Value = clump_rs.rdoColumns("CLPdzrx").Value

      clump2_rs.Update()
      clump_rs.MoveNext()     'moves to the next record in the resultset
      ' Rows inserted before the failing one remain in TB_CLUMP and the function returns False.
      If Err.Number <> 0 Then
        ErrArgCnt = 0
        Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
        CopyCLUMP = False
        Exit Do
      End If

    Loop

    ' Both resultsets are closed and the function falls through to End Function with its current
    ' result.
    clump2_rs.Close()
    clump_rs.Close()

  End Function

End Class
