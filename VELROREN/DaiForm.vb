Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
' The die-link dialog KanrenBtn opens: it lists the dies (TB_DAIIF) of the punch's shape and range,
' ticks those TB_DAICT links to the punch SelectTnmk, and OK writes the ticks back to TB_DAICT in
' the open transaction of MasinfDB. BtnStatus tells the caller whether OK was used.
Partial Friend Class DaiForm
	Inherits System.Windows.Forms.Form
	
	Private Sub DaiForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim w_rs As RDO.rdoResultset
		Dim w_linked As New List(Of String)
		Dim w_shapex As Integer
		Dim w_rszx As Integer
		Dim w_dnmk As String
		
		BtnStatus = False
		SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		Me.Text = MyLoadResString(hLib, 220)
		DaiLbl.Text = MyLoadResString(hLib, 221)
		OkBtn.Text = MyLoadResString(hLib, 50)
		CancelBtn.Text = MyLoadResString(hLib, 51)
		TnmkLbl.Text = VB.Trim(SelectTnmk)
		AlignCenterOfMainForm(Me)
		
		' KanrenBtn opens the dialog only with a shape and a range selected on the main form.
		w_shapex = VB6.GetItemData(MainForm.CmbPNHshapex, MainForm.CmbPNHshapex.SelectedIndex)
		w_rszx = VB6.GetItemData(MainForm.CmbPNHrszx, MainForm.CmbPNHrszx.SelectedIndex)
		
		DaiList.Items.Clear()
		w_rs = OpenQuery(MasinfDB, "select DICdnmk from TB_DAICT where DICtnmk = ?", RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly, TnmkLbl.Text)
		If Not RdoOk() Then Exit Sub
		Do While Not w_rs.EOF
			w_linked.Add(VB.Trim(w_rs.rdoColumns("DICdnmk").Value & Space(1)))
			w_rs.MoveNext()
		Loop
		w_rs.Close()
		
		w_rs = OpenQuery(MasinfDB, "select DIFdnmk from TB_DAIIF where DIFshapex = ? and DIFrszx = ? order by DIFdnmk", RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly, w_shapex, w_rszx)
		If Not RdoOk() Then Exit Sub
		Do While Not w_rs.EOF
			w_dnmk = VB.Trim(w_rs.rdoColumns("DIFdnmk").Value & Space(1))
			DaiList.Items.Add(w_dnmk, w_linked.Contains(w_dnmk))
			w_rs.MoveNext()
		Loop
		w_rs.Close()
	End Sub
	
	''' <summary>
	''' Deletes the links of the listed dies that are no longer ticked, adds a link (DICclax 0) for
	''' each newly ticked die, and leaves links to dies of other shapes or ranges as they are.
	''' </summary>
	Private Sub OkBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OkBtn.Click
		Dim w_rs As RDO.rdoResultset
		Dim w_kept As New List(Of String)
		Dim w_dnmk As String
		Dim w_idx As Integer
		Dim w_ok As Boolean
		
		w_rs = OpenQuery(MasinfDB, "select * from TB_DAICT where DICtnmk = ?", RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock, TnmkLbl.Text)
		If Not RdoOk() Then Exit Sub
		w_ok = True
		Do While w_ok And Not w_rs.EOF
			w_dnmk = VB.Trim(w_rs.rdoColumns("DICdnmk").Value & Space(1))
			w_idx = DaiList.Items.IndexOf(w_dnmk)
			If w_idx < 0 Then
			ElseIf DaiList.GetItemChecked(w_idx) Then
				w_kept.Add(w_dnmk)
			Else
				w_rs.Delete()
				w_ok = RdoOk()
			End If
			w_rs.MoveNext()
		Loop
		For Each w_dnmk In DaiList.CheckedItems
			If w_ok And Not w_kept.Contains(w_dnmk) Then
				w_rs.AddNew()
				w_rs.rdoColumns("DICtnmk").Value = TnmkLbl.Text
				w_rs.rdoColumns("DICdnmk").Value = w_dnmk
				w_rs.rdoColumns("DICclax").Value = 0
				w_rs.Update()
				w_ok = RdoOk()
			End If
		Next
		w_rs.Close()
		If Not w_ok Then Exit Sub
		
		BtnStatus = True
		Me.Close()
	End Sub
	
	Private Sub CancelBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelBtn.Click
		BtnStatus = False
		Me.Close()
	End Sub
	
	''' <summary>
	''' True when the last RDO call succeeded; otherwise shows message 32000.
	''' </summary>
	Private Function RdoOk() As Boolean
		RdoOk = UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1
		If Not RdoOk Then
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
		End If
	End Function
	
End Class
