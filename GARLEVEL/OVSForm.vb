' Form for viewing and editing four numbers of the selected machine key in TB_LASHD: the X and Y
' install position and the minimum and maximum detection hole size. On load it sets captions,
' prepares the controls for the edit mode and calls GetCurDBLASHD. That function passes each
' matching row to SetDBToGlobalOVS, which formats the columns into global strings.
' SetGlobalToGamenOVS then copies those globals into the text boxes. Each text box handler
' reformats input with Input2Num or filters keys, and sets TB_OVSLASHD_Touched to mark the data as
' edited.
Option Strict Off
Option Explicit On
Friend Class OVSForm
	Inherits System.Windows.Forms.Form
	Dim FormLoadFlg As Boolean
	
	Public Sub SetCaptions()
		Dim tmpPack As String
		Dim tmpLabel As String
		
		' Resources 10000 and 10001 are passed to SetUpFontName before any label text is loaded.
		tmpPack = MyLoadResString(hLib, 10000)
		tmpLabel = MyLoadResString(hLib, 10001)
		SetUpFontName(Me, tmpPack, tmpLabel)
		
		LB_DetHoleSize1.Text = MyLoadResString(hLib, 2505)
		LB_DetHoleSize2.Text = MyLoadResString(hLib, 2505)
		
		LB_DetHoleSize1_Min.Text = MyLoadResString(hLib, 305)
		LB_DetHoleSize2_Max.Text = MyLoadResString(hLib, 304)
		
		LB_InstallPos1.Text = MyLoadResString(hLib, 2504)
		LB_InstallPos2.Text = MyLoadResString(hLib, 2504)
		
		LB_InstallPos1_X.Text = MyLoadResString(hLib, 307)
		LB_InstallPos2_Y.Text = MyLoadResString(hLib, 308)
		
	End Sub
	
	Private Sub OVSForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Fills the container the form is hosted in.
		Me.Dock = System.Windows.Forms.DockStyle.Fill
		FormLoadFlg = True
		Call SetCaptions()
		Call SetUpControls(Me, EditMode)
		
		' True converts to -1, so the text boxes are filled only when the query succeeded and
		' returned at least one row.
		If CShort(GetCurDBLASHD(SelectMcnk)) = -1 Then
			Call SetGlobalToGamenOVS()
		End If
		
		FormLoadFlg = False
	End Sub
	
	Public Sub SetGlobalToGamenOVS()
		Txt_InstallPos_X.Text = Trim(gl_LASovpxx)
		Txt_InstallPos_Y.Text = Trim(gl_LASovpyx)
		Txt_DetHoleSize_Min.Text = Trim(gl_LASholeix)
		Txt_DetHoleSize_Max.Text = Trim(gl_LASholeax)
	End Sub
	
	Public Sub SetDBToGlobalOVS(ByRef i_idx As Short)
		' Uses the same digit arguments as Input2Num in the TextChanged handlers, so loaded values
		' match what typing produces.
		gl_LASovpxx = DecimalFormat(CurRS.rdoColumns("LASovpxx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASovpyx = DecimalFormat(CurRS.rdoColumns("LASovpyx"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASholeix = DecimalFormat(CurRS.rdoColumns("LASholeix"), 4, GetUnderKetaByMctx(SelectMcnKind))
		gl_LASholeax = DecimalFormat(CurRS.rdoColumns("LASholeax"), 4, GetUnderKetaByMctx(SelectMcnKind))
	End Sub
	
	Function GetCurDBLASHD(ByRef i_mcnk As String) As Object
		On Error Resume Next
		
		GetCurDBLASHD = True
		Dim SqlStr As String
		' Trim drops the added padding, and single quotes are doubled to keep the key inside the
		' SQL literal, e.g. AB'C becomes 'AB''C'.
		SqlStr = "select * from TB_LASHD where LASmcnk = '" & Replace(Trim(i_mcnk & Space(20)), "'", "''") & "'"
		LashdRS = MasinfDB.OpenResultset(SqlStr, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		' Return codes 0 and 1 are ODBC success and success with info. Any other code shows
		' message 32000 with no arguments and returns False.
		If (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
			'DB接続成功
		Else
			ErrArgCnt = 0
			Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			GetCurDBLASHD = False
			Exit Function
		End If
		
		Dim i As Short
		i = 0
		' Every row overwrites the same globals, so if several rows match, the last one read wins.
		' i counts the rows for the empty check below.
		While Not LashdRS.EOF
			CurRS = LashdRS
			Call SetDBToGlobalOVS(i)
			LashdRS.MoveNext()
			i = i + 1
		End While
		
		' With no row, the globals keep their earlier values and the form leaves its boxes
		' unchanged.
		If i = 0 Then
			GetCurDBLASHD = False
		End If
		
		LashdRS.Close()
	End Function
	
	Private Sub InstallPos_X_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_InstallPos_X.TextChanged
		' Setting Text in SetGlobalToGamenOVS also raises this event, so loading the form marks
		' the data as touched too.
		Call Input2Num(Txt_InstallPos_X, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
		TB_OVSLASHD_Touched = True
	End Sub
	
	Private Sub InstallPos_X_Text_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_InstallPos_X.Enter
		Call EventGotFocus(Txt_InstallPos_X, 2)
	End Sub
	
	Private Sub InstallPos_X_Text_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_InstallPos_X.KeyPress
		Dim KeyAscii As Short = Asc(e.KeyChar)
		
		' Set before filtering, so even a rejected key marks the data as touched.
		TB_OVSLASHD_Touched = True
		
		Call EventKeyPress(KeyAscii)
		
		' EventKeyPress may change the key; 0 means the key is discarded.
		e.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			e.Handled = True
		End If
	End Sub
	
	Private Sub Txt_InstallPos_Y_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_InstallPos_Y.TextChanged
		Call Input2Num(Txt_InstallPos_Y, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
		TB_OVSLASHD_Touched = True
	End Sub
	
	Private Sub Txt_InstallPos_Y_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_InstallPos_Y.KeyPress
		Dim KeyAscii As Short = Asc(e.KeyChar)
		
		TB_OVSLASHD_Touched = True
		
		Call EventKeyPress(KeyAscii)
		
		e.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			e.Handled = True
		End If
	End Sub
	
	Private Sub Txt_InstallPos_Y_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_InstallPos_Y.Enter
		Call EventGotFocus(Txt_InstallPos_Y, 2)
	End Sub
	
	Private Sub Txt_DetHoleSizeMin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_DetHoleSize_Min.TextChanged
		Call Input2Num(Txt_DetHoleSize_Min, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
		TB_OVSLASHD_Touched = True
	End Sub
	
	Private Sub Txt_DetHoleSizeMin_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_DetHoleSize_Min.KeyPress
		Dim KeyAscii As Short = Asc(e.KeyChar)
		
		TB_OVSLASHD_Touched = True
		
		Call EventKeyPress(KeyAscii)
		
		e.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			e.Handled = True
		End If
		
		' Besides the shared filtering, a minus sign is blocked, so a hole size cannot be typed as
		' negative. The position boxes still accept a minus sign.
		If KeyAscii = Asc("-") Then
			e.Handled = True
		End If
	End Sub
	
	Private Sub Txt_DetHoleSizeMin_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_DetHoleSize_Min.Enter
		Call EventGotFocus(Txt_DetHoleSize_Min, 2)
	End Sub
	
	Private Sub Txt_DetHoleSizeMax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_DetHoleSize_Max.TextChanged
		Call Input2Num(Txt_DetHoleSize_Max, 4, GetUnderKetaByMctx(SelectMcnKind), 0)
		TB_OVSLASHD_Touched = True
	End Sub
	
	Private Sub Txt_DetHoleSizeMax_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_DetHoleSize_Max.Enter
		Call EventGotFocus(Txt_DetHoleSize_Max, 2)
	End Sub
	
	Private Sub Txt_DetHoleSizeMax_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_DetHoleSize_Max.KeyPress
		Dim KeyAscii As Short = Asc(e.KeyChar)
		
		TB_OVSLASHD_Touched = True
		
		Call EventKeyPress(KeyAscii)
		
		e.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			e.Handled = True
		End If
		
		' Same minus-sign block as for the minimum hole size.
		If KeyAscii = Asc("-") Then
			e.Handled = True
		End If
	End Sub
End Class
