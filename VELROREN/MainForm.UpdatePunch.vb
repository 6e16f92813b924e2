' Saves the punch tool record shown on the form to TB_PUNCH: mode 200 inserts a new row, 300 edits
' the row whose PNHtnmk matches i_tnmk, and 500 deletes that row. Form controls are copied into
' the columns of a locking dynamic resultset held in PunchRS, which is closed before any related
' routine runs. After a successful edit, UpdateSPTOL runs when any of the three DoUpdateSPTOL
' flags is set. After a delete, DelDAICT runs, and DelSPTOL runs only when the deleted row's
' PNHshapex was 10, 12, 13 or 15. The result is False if the open fails, the write fails, or any
' follow-up routine fails.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    Public Function UpdatePunch(ByRef i_mode As Short, ByRef i_tnmk As String) As Boolean

        Dim sSql As String
        Dim sAddSql As String
        Dim l_tnmk As String
        Dim fixedLenString As New VB6.FixedLengthString(80)
        Dim chkDEL_SPTOL As Boolean
        Dim dsp_tnmk As String

        ' Errors do not stop execution. The resultset open is checked through rdoErrors, and a
        ' failed Delete or Update makes the result False; a failed field write alone does not.
        On Error Resume Next
        Err.Clear()

        ' The result starts True, and each failure path below sets it to False.
        UpdatePunch = True

        chkDEL_SPTOL = False

        If i_mode = 200 Then
            sAddSql = ""
        ElseIf i_mode = 300 Or i_mode = 500 Then
            ' Doubling quotes keeps the code inside the SQL literal, so O'K is sent as 'O''K'.
            ' Mode 200 leaves the filter empty because AddNew needs no current row.
            sAddSql = " where PNHtnmk = '" & Replace(Trim(i_tnmk), "'", "''") & "' "
        End If

        sSql = "select * from TB_PUNCH " & sAddSql

        PunchRS = MasinfDB.OpenResultset(sSql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        ' Only return codes 0 and 1 count as success. Any other code, including finding no
        ' matching row, shows message 32000 and returns False.
        If (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
            '성공!!
        Else
            '데이타 find시  없는 경우도 Error로 취급함...
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            UpdatePunch = False
            Exit Function
        End If


        If i_mode = 500 Then

            ' PNHshapex is read before Delete because the row is gone afterwards. A null value
            ' leaves chkDEL_SPTOL False.
            If IsDBNull(PunchRS.rdoColumns("PNHshapex").Value) = False Then

                If PunchRS.rdoColumns("PNHshapex").Value = 10 _
                    Or PunchRS.rdoColumns("PNHshapex").Value = 12 _
                    Or PunchRS.rdoColumns("PNHshapex").Value = 13 _
                    Or PunchRS.rdoColumns("PNHshapex").Value = 15 Then

                    chkDEL_SPTOL = True
                End If
            End If

            Err.Clear()
            PunchRS.Delete()

        Else

            If i_mode = 200 Then
                PunchRS.AddNew()
                ' A new row takes its key from the text box.
                l_tnmk = Trim(TxtPNHtnmk.Text)
            ElseIf i_mode = 300 Then
                '지정된 레코드 검색
                PunchRS.Edit()
                ' An edited row takes its key from the label, not from i_tnmk.
                l_tnmk = Trim(LblPNHtnmk.Text)
            End If

            PunchRS.rdoColumns("PNHtnmk").Value = l_tnmk
            '-------
            If CmbPNHkidx.Enabled = True And CmbPNHkidx.Items.Count > 0 Then
                If CmbPNHkidx.SelectedIndex >= 0 Then
                    PunchRS.rdoColumns("PNHkidx").Value = GetCmbItemDataByIdx(CmbPNHkidx)
                Else
                    PunchRS.rdoColumns("PNHkidx").Value = 1
                End If
            Else
                PunchRS.rdoColumns("PNHkidx").Value = 1
            End If

            '--
            If CmbPNHshapex.Items.Count > 0 Then
                If CmbPNHshapex.SelectedIndex >= 0 Then
                    PunchRS.rdoColumns("PNHshapex").Value = GetCmbItemDataByIdx(CmbPNHshapex)
                Else
                    PunchRS.rdoColumns("PNHshapex").Value = 0
                End If
            Else
                PunchRS.rdoColumns("PNHshapex").Value = 0
            End If
            '--
            If CmbPNHrszx.Items.Count > 0 Then
                If CmbPNHrszx.SelectedIndex >= 0 Then
                    PunchRS.rdoColumns("PNHrszx").Value = GetCmbItemDataByIdx(CmbPNHrszx)
                Else
                    PunchRS.rdoColumns("PNHrszx").Value = 0
                End If
            Else
                PunchRS.rdoColumns("PNHrszx").Value = 0
            End If
            '--
            PunchRS.rdoColumns("PNHxsgx").Value = MyVal(CStr(TxtPNHxsgx.Text))
            ' The Y value comes from whichever control is visible. If neither is visible, the text
            ' box is still used.
            If TxtPNHysgx.Visible = True Then
                PunchRS.rdoColumns("PNHysgx").Value = MyVal(CStr(TxtPNHysgx.Text))
            ElseIf PNHysgxCmb.Visible = True Then
                PunchRS.rdoColumns("PNHysgx").Value = VB6.GetItemData(PNHysgxCmb, PNHysgxCmb.SelectedIndex)
            Else
                PunchRS.rdoColumns("PNHysgx").Value = MyVal(CStr(TxtPNHysgx.Text))
            End If
            '--
            PunchRS.rdoColumns("PNHrsgx").Value = MyVal(CStr(TxtPNHrsgx.Text))
            '--
            PunchRS.rdoColumns("PNHtlangx").Value = MyVal(CStr(TxtPNHtlangx.Text))
            PunchRS.rdoColumns("PNHuses1x").Value = GetUsesDBOfCmb(CmbPNHuses1x)
            PunchRS.rdoColumns("PNHuses2x").Value = GetUsesDBOfCmb(CmbPNHuses2x)
            PunchRS.rdoColumns("PNHuses3x").Value = GetUsesDBOfCmb(CmbPNHuses3x)
            PunchRS.rdoColumns("PNHuses4x").Value = GetUsesDBOfCmb(CmbPNHuses4x)
            ' Only option index 1 stores 1. Index 0, or no checked option, stores 0.
            If OptPNHairbswx(1).Checked = True Then
                PunchRS.rdoColumns("PNHairbswx").Value = 1
            Else
                PunchRS.rdoColumns("PNHairbswx").Value = 0
            End If
            If CmbPNHshasbcdx.Items.Count > 0 Then
                If CmbPNHshasbcdx.SelectedIndex >= 0 Then
                    PunchRS.rdoColumns("PNHshasbcdx").Value = GetCmbItemDataByIdx(CmbPNHshasbcdx)
                Else
                    PunchRS.rdoColumns("PNHshasbcdx").Value = 0
                End If
            Else
                PunchRS.rdoColumns("PNHshasbcdx").Value = 0
            End If
            PunchRS.rdoColumns("PNHvipmcdx").Value = MyVal(CStr(TxtPNHvipmcdx.Text))
            PunchRS.rdoColumns("PNHsltnmx").Value = Trim(TxtPNHsltnmx.Text)
            If OptPNHectlswx(1).Checked = True Then
                PunchRS.rdoColumns("PNHectlswx").Value = 1
            Else
                PunchRS.rdoColumns("PNHectlswx").Value = 0
            End If
            PunchRS.rdoColumns("PNHaxspedx").Value = MyVal(CStr(TxtPNHaxspedx.Text))

            PunchRS.rdoColumns("PNHudclmcdx").Value = MyVal(CStr(TxtPNHudclmcdx.Text))
            PunchRS.rdoColumns("PNHtlcmtx").Value = Trim(TxtPNHtlcmtx.Text)

            Err.Clear()
            PunchRS.Update()

        End If
        If Err.Number <> 0 Then UpdatePunch = False

        ' The resultset is closed on both the success and failure paths before the result is
        ' checked.
        PunchRS.Close()
        If Not UpdatePunch Then Exit Function


        '금형코드 수정
        If i_mode = 300 Then
            ' The three flags are passed through unchanged, so UpdateSPTOL receives the same
            ' switches that decided whether to call it.
            If DoUpdateSPTOLcmtx = True Or DoUpdateSPTOLseflgx = True Or DoUpdateSPTOLprojhtx = True Then
                If UpdateSPTOL(i_mode, i_tnmk, DoUpdateSPTOLcmtx, DoUpdateSPTOLseflgx, DoUpdateSPTOLprojhtx) = False Then
                    UpdatePunch = False
                    Exit Function
                End If
            End If
        End If

        '금형코드 삭제시...
        If i_mode = 500 Then
            '1. 프레스/금형 라인업에 Find해서  DELETE 한다.
            dsp_tnmk = ""
            ' The TB_PUNCH row is already deleted here. A failure in this call or in DelSPTOL only
            ' makes the result False and skips the steps after it.
            If DelDAICT(i_tnmk, dsp_tnmk) = False Then
                UpdatePunch = False
                Exit Function
            End If

            ' For example, a deleted row with shape 12 also calls DelSPTOL, while shape 11 or a
            ' null shape skips it.
            If chkDEL_SPTOL = True Then
                If DelSPTOL(i_tnmk) = False Then
                    UpdatePunch = False
                    Exit Function
                End If
            End If
        End If

    End Function


End Class
