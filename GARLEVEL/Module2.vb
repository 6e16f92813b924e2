' Stands in for the shared module of GARLEVEL that the first commit lacks: the gl_* copies of the
' table columns, the TB_*_Touched flags, the Setudan keys and the routines that the forms call
' unqualified (machine lock, cutting-condition tables, tab strips, folder dialog).
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Module Module2
    Public Const SQL_SUCCESS_WITH_INFO As Integer = (1)
    Public Const OtherErr0 As Integer = SQL_SUCCESS
    Public Const OtherErr1 As Integer = SQL_SUCCESS_WITH_INFO
    Public Const ConnectFaildMSG As Integer = 32000
    ' The two LIBRA kinds (GetMachineKind "LIBR"), whose repositioning cylinders have no type and Y size.
    Public Const RodFeedDrive_Code As Short = 7
    Public Const KeypadProtcol_Code As Short = 9
    ' RDO's global names, as SetuChildrenForm.GetCurDBCEDGE uses them unqualified.
    Public Const rdOpenForwardOnly As RDO.ResultsetTypeConstants = RDO.ResultsetTypeConstants.rdOpenForwardOnly
    Public Const rdConcurReadOnly As RDO.LockTypeConstants = RDO.LockTypeConstants.rdConcurReadOnly
    Public ReadOnly Property rdoErrors As RDO.rdoErrors
        Get
            Return RDOrdoEngine_definst.rdoErrors
        End Get
    End Property

    ' Cutting-condition keys: the AriLst row selected (SelectSetudan*), the copy source (CopyFrom*)
    ' and the key entered in SetudanCpyForm (SetudanCpyTo*).
    Public SelectSetudanLascrmk, SelectSetudanMtlk, SelectSetudanThnk As String
    Public CopyFromLASCRMK, CopyFromMtlk, CopyFromThnk As String
    Public SetudanCpyToLASCRMK, SetudanCpyToMtlk, SetudanCpyToThnk As String
    Public SetudanCpyFormKeyEnable As Boolean
    ' False when B_Chg_Click could not start the change (no machine or no lock).
    Public StatusForSetuChildren As Boolean
    ' The turret form combo of MacmtForm changed since the last save.
    Public TfmxCmbChg As Boolean
    Public CmnList As AxComctlLib.AxListView
    ' Column values of the page being shown or saved, as formatted text (SetDBToGlobal*, SetGamenToGlobal*, Update*).
    Public gl_AS_C1, gl_CUTapproachx, gl_CUTlascrmk, gl_CUTmanuconnox, gl_CUTmtinfx, gl_CUTmtlk, gl_CUTpiasnox As String
    Public gl_CUTthnk, gl_CUTtohk, gl_CUTwnozinfx, gl_Excuse_flag, gl_LASagsx, gl_LASalcx, gl_LASaxax, gl_LASaxix As String
    Public gl_LASayax, gl_LASayix, gl_LASazax, gl_LASazix, gl_LASclcx, gl_LAShedx, gl_LASholeax, gl_LASholeix As String
    Public gl_LASidux, gl_LASmcsx, gl_LASncfx, gl_LASov3x, gl_LASov6x, gl_LASovpxx, gl_LASovpyx, gl_LASph1xx As String
    Public gl_LASph1yx, gl_LASph2xx, gl_LASph2yx, gl_LASrf1x, gl_LASrf2x, gl_LASrf3x, gl_LASrf4x, gl_LASsbpx As String
    Public gl_LAStbtypx, gl_LASvrpx, gl_LASwhyx, gl_LASwnox, gl_LASxpbp1xx, gl_LASxpbp1yx, gl_LASxpbp2xx As String
    Public gl_LASxpbp2yx, gl_LASzacx, gl_LASzatx, gl_LULbbtx, gl_LULm1cx, gl_LULm2cx, gl_LULm2nx, gl_LULm2xx As String
    Public gl_LULm3cx, gl_LULm3nx, gl_LULm3xx, gl_LULm4cx, gl_LULm4nx, gl_LULm4xx, gl_LULm5cx, gl_LULm5nx As String
    Public gl_LULm5xx, gl_LULm6cx, gl_LULm6nx, gl_LULm6xx, gl_LULm7cx, gl_LULm7nx, gl_LULm7xx, gl_LULm8cx As String
    Public gl_LULm8nx, gl_LULm8xx, gl_LULm9cx, gl_LULm9nx, gl_LULm9xx, gl_LULmacx, gl_LULmanx, gl_LULmaxx As String
    Public gl_LULrm1x, gl_LULrm2x, gl_LULrm3x, gl_LULrm4x, gl_LULrm5x, gl_LULrn1x, gl_LULrn2x, gl_LULrn3x As String
    Public gl_LULrn4x, gl_LULrn5x, gl_LULrx1x, gl_LULrx2x, gl_LULrx3x, gl_LULrx4x, gl_LULrx5x, gl_MACaemx As String
    Public gl_MACairx, gl_MACasmx, gl_MACaxax, gl_MACaxix, gl_MACayax, gl_MACayix, gl_MACcatx, gl_MACcmix As String
    Public gl_MACcmxx, gl_MACcpfx, gl_MACcrfx, gl_MACcydx, gl_MACcyox, gl_MACeemx, gl_MACenex, gl_MACesmx As String
    Public gl_MAChitx, gl_MACmtpx, gl_MACmwtx, gl_MACnbax, gl_MACnbpx, gl_MACogxx, gl_MACogyx, gl_MACogzx As String
    Public gl_MACpfmx, gl_MACprsx, gl_MACstgx, gl_MACtfmx, gl_MACtonx, gl_MTPExcuse_flag, gl_MTPMcode_1 As String
    Public gl_MTPMcode_2, gl_Mcode_1, gl_Mcode_2, gl_NCP50wx, gl_NCPadrx, gl_NCParcx, gl_NCPbbcx, gl_NCPblkx As String
    Public gl_NCPcodx, gl_NCPcpux, gl_NCPdriver_filex, gl_NCPg06x, gl_NCPg25x, gl_NCPinfx, gl_NCPmcmx, gl_NCPmcxx As String
    Public gl_NCPmxfx, gl_NCPncnx, gl_NCPpmxx, gl_NCPptnx, gl_NCPptox, gl_NCPshax, gl_NCPtplx, gl_NCPummx As String
    Public gl_NCPumnx, gl_NCPumvx, gl_NCPuntx, gl_PLPdtmaxx, gl_PLPdtminx, gl_PLPfqmaxx, gl_PLPfqminx, gl_PLPpkmaxx As String
    Public gl_PLPpkminx, gl_PLPplnx, gl_PLPplsx, gl_TKOCLPX, gl_TKOPMIX, gl_TKOPMXX, gl_TKOVLXX, gl_TKOVLYX As String
    Public gl_TKOVXSX, gl_TKOVXWX, gl_TKOVYSX, gl_TKOVYWX, gl_TKOWMIX, gl_TKOWMXX, gl_TKOWPXX, gl_TKOWPYX As String
    Public gl_TKOWSCX, gl_TKOX1IX, gl_TKOX1XX, gl_TKOX2IX, gl_TKOX2XX, gl_TKOXI1X, gl_TKOXI2X, gl_TKOXS1X As String
    Public gl_TKOXS2X, gl_TKOXX1X, gl_TKOXX2X, gl_TKOY1IX, gl_TKOY1XX, gl_TKOY2IX, gl_TKOY2XX, gl_TRNchkx As String
    Public gl_TRNcutx, gl_TRNdezx, gl_TRNflgx, gl_TRNgeax, gl_TRNnozx, gl_TRNpasx, gl_TRNpbix, gl_TRNpbxx As String
    Public gl_TRNpipx, gl_TRNpsix, gl_TRNpsxx, gl_TRNrlbx, gl_TRNrolx, gl_TRNtbyx, gl_TRNtbzx, gl_TRNtsyx As String
    Public gl_TRNtszx As String
    ' Slot arrays: CLUMP 0-7, HOLDR 0-2, TAPIN 0-7, WSHOT 0-1, CDECS by shape 1-6, CEDGE 0-9, CPIAS 0-4, CPROC by PROtypk 0-10.
    Public gl_CLPcltx(7), gl_CLPcoxx(7), gl_CLPcoyx(7), gl_CLPdzxx(7), gl_CLPdzyx(7), gl_CLPpnok(7), gl_CLPpsxx(7) As String
    Public gl_CLPpsyx(7), gl_CLPspox(7), gl_CLPssxx(7), gl_CLPssyx(7), gl_CLPszxx(7), gl_CLPszyx(7) As String
    Public gl_DECchekx(6), gl_DECmax1x(6), gl_DECmax2x(6), gl_DECmax3x(6), gl_DECmax4x(6), gl_DECmax5x(6) As String
    Public gl_DECshapek(6), gl_DECtype1x(6), gl_DECtype2x(6), gl_DECtype3x(6), gl_DECtype4x(6), gl_DECtype5x(6) As String
    Public gl_EGEanlx(9), gl_EGEdutx(9), gl_EGEenok(9), gl_EGEfrqx(9), gl_EGEgkdx(9), gl_EGEgpsx(9), gl_EGEoutx(9) As String
    Public gl_EGErdsx(9), gl_EGErdtx(9), gl_EGErfqx(9), gl_EGErspx(9), gl_EGEtimx(9) As String
    Public gl_HLDpsxx(2), gl_HLDpsyx(2), gl_HLDszxx(2), gl_HLDszyx(2), gl_HLDtypx(2) As String
    Public gl_PASdutix(4), gl_PASdutpx(4), gl_PASfcusx(4), gl_PASfrqix(4), gl_PASfrqpx(4), gl_PASgsgsx(4) As String
    Public gl_PASgskdx(4), gl_PASgspsx(4), gl_PASofstx(4), gl_PASoutx(4), gl_PASpatmx(4), gl_PASpictx(4) As String
    Public gl_PASpltpx(4), gl_PASpnok(4), gl_PASstnmx(4), gl_PASsttmx(4) As String
    Public gl_PROHeadCot(10), gl_PROapsx(10), gl_PRObmax(10), gl_PROdutx(10), gl_PROegsx(10), gl_PROfcsx(10) As String
    Public gl_PROfrqx(10), gl_PROgflx(10), gl_PROgkdx(10), gl_PROgpsx(10), gl_PROgstx(10), gl_PROostx(10) As String
    Public gl_PROoutx(10), gl_PROpierce(10), gl_PROpnox(10), gl_PROptmx(10), gl_PROptpx(10), gl_PROspdx(10) As String
    Public gl_PROtypk(10) As String
    Public gl_TAPdzlx(7), gl_TAPdzrx(7), gl_TAPdzxx(7), gl_TAPdzyx(7), gl_TAPemcx(7), gl_TAPpsxx(7), gl_TAPpsyx(7) As String
    Public gl_TAPsizx(7), gl_TAPsmcx(7) As String
    Public gl_WSTdexx(1), gl_WSTdeyx(1), gl_WSTdpxx(1), gl_WSTdpyx(1), gl_WSTdtix(1), gl_WSTemcx(1), gl_WSTopen(1) As String
    Public gl_WSTpsxx(1), gl_WSTpsyx(1), gl_WSTsmcx(1), gl_WSTszxx(1), gl_WSTszyx(1) As String
    ' Slot numbers: unused (-1, -2, ...) until a page reads its rows, as GetCurDBCLUMP sets gl_CLPpnok.
    Public gl_HLDhnok() As String = {"-1", "-2", "-3"}
    Public gl_TAPtnok() As String = {"-1", "-2", "-3", "-4", "-5", "-6", "-7", "-8"}
    Public gl_WSTwnok() As String = {"-1", "-2"}
    Public gl_CLPChkCmb(7) As Short
    Public gl_ClumpChk(7), gl_HoldrChk(2), gl_TapinChk(7), gl_WShotChk(1) As Boolean
    ' Set by a page's edit handlers; DBProcs writes only the touched tables, ClearAllDBTouchedFlg clears them.
    Public TB_CDECS_Touched, TB_CEDGE_Touched, TB_CLUMP_Touched, TB_CPIAS_Touched, TB_CPROC1_Touched As Boolean
    Public TB_CPROC2_Touched, TB_CPROC3_Touched, TB_CPROC4_Touched, TB_CUTHD_Touched, TB_HOLDR_Touched As Boolean
    Public TB_LASHD_Touched, TB_LB_MACHINE_Touched, TB_LB_SHAFT_Touched, TB_LB_SLIDE_CLAMP_Touched As Boolean
    Public TB_LB_UL_INF_Touched, TB_LULPT_Touched, TB_MACAL_Touched, TB_MACMT_Touched, TB_MADHM_Touched As Boolean
    Public TB_MATIM_Touched, TB_NCPRM_Touched, TB_NCTIM_Touched, TB_OVSLASHD_Touched, TB_PLPRM_Touched As Boolean
    Public TB_PLTIM_Touched, TB_PXBOX_Touched, TB_PXLNE_Touched, TB_PXMAC_Touched, TB_TAPIN_Touched As Boolean
    Public TB_TKOUT_Touched, TB_TK_FORMAT_CHK_Touched, TB_TK_MOVEMENT_RANGE_Touched, TB_TK_RAIL_CON_Touched As Boolean
    Public TB_TRNPT_Touched, TB_USROP_Touched, TB_WSHOT_Touched As Boolean

    ''' <summary>
    ''' Opens and keeps the TB_MACMT rows that the edit in mode i_mode works on, as ChkPunchDBLock does
    ''' in VELROREN: the whole table for an add (200), else the machine's row in MacmtRS and its
    ''' TB_MACHINE_OPTION kind 3/5 rows in Machine_OpRS, updatable for UpdateMACMT/UpdateMACMT2 (and
    ''' UpdateMACMT(500) in DelProcs). CloseAllDB releases them. A failed open shows message 32000.
    ''' </summary>
    Public Function ChkMacmtDBLock(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next
        ChkMacmtDBLock = False
        If i_mode = 200 Then
            MacmtRS = MasinfDB.OpenResultset("select * from TB_MACMT", RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        Else
            MacmtRS = OpenQuery(MasinfDB, "select * from TB_MACMT where MACmcnk = ?", RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock, VB.Trim(i_mcnk))
            If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
                Machine_OpRS = OpenQuery(MasinfDB, "select * from TB_MACHINE_OPTION where Mac_name = ? AND (Kind = 3 or Kind = 5)", RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock, VB.Trim(i_mcnk))
            End If
        End If
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
            ChkMacmtDBLock = True
        Else
            ErrArgCnt = 0
            DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            CloseAllDB()
        End If
    End Function

    ''' <summary>
    ''' Closes every shared resultset, which also gives up the machine lock. MasinfDB stays open: the
    ''' callers go on using it (CreTreeView1 right after, for example).
    ''' </summary>
    Public Sub CloseAllDB()
        On Error Resume Next
        For Each rs As RDO.rdoResultset In New RDO.rdoResultset() {MacmtRS, PxmacRS, MatimRS, LulptRS, CdecsRS, LashdRS, NctimRS, NcprmRS, MadhmRS, PxlneRS, PxboxRS, PltimRS, PlprmRS, WshotRS, UsropRS, TrnptRS, TkoutRS, TapinRS, HoldrRS, MacalRS, CedgeRS, CuthdRS, ClumpRS, CprocRS, CpiasRS, RawmtRS, RefmcnRS, wRS, CurRS, Machine_OpRS, CurRS2}
            rs.Close()
        Next
    End Sub

    ''' <summary>
    ''' Decimals of the positions that depend on the machine type: laser machines (the kinds
    ''' GetMachineKind calls "LASR") take one more than gl_keta, the others gl_keta.
    ''' </summary>
    Public Function GetUnderKetaByMctx(ByVal i_mctx As Short) As Short
        Select Case i_mctx
            Case 30 To 49, 130 To 139, 150 To 159, 230 To 239, 241 To 244, 13000 To 13999, 24000 To 27999
                GetUnderKetaByMctx = gl_keta + 1
            Case Else
                GetUnderKetaByMctx = gl_keta
        End Select
    End Function

    ''' <summary>
    ''' Folder dialog owned by window i_hwnd; returns the chosen folder, or i_path when cancelled.
    ''' </summary>
    Public Function ShowFolders(ByVal i_hwnd As Integer, ByVal i_title As String, ByVal i_path As String) As String
        ShowFolders = i_path
        Using dlg As New FolderBrowserDialog
            dlg.Description = i_title
            dlg.SelectedPath = i_path
            If dlg.ShowDialog(Control.FromHandle(New IntPtr(i_hwnd))) = DialogResult.OK Then ShowFolders = dlg.SelectedPath
        End Using
    End Function

    ''' <summary>
    ''' Rebuilds the tabs of a Pad/Rail/Sensor tab strip: tabs 1 to i_cnt (one per data row), the
    ''' first one selected.
    ''' </summary>
    Public Sub CreTabs(ByVal i_tab As AxComctlLib.AxTabStrip, ByVal i_cnt As Short)
        Dim i As Short
        i_tab.Tabs.Clear()
        For i = 1 To i_cnt
            i_tab.Tabs.Add(CStr(i), CStr(i))
        Next
        If i_cnt > 0 AndAlso i_tab.SelectedIndex <> 0 Then i_tab.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Range check of a size X/Y, position X/Y set (i_val 0-3, boxes and labels alike): sizes 0 to
    ''' HighValue9999, positions LowValue9999 to HighValue9999. At the first value out of range it
    ''' selects tab i_tab_idx of i_tab (when given), shows message 33020 and focuses the box.
    ''' </summary>
    Public Function ChkSizePos(ByVal i_val() As Single, ByVal i_tab As AxComctlLib.AxTabStrip, ByVal i_tab_idx As Short, ByVal i_box() As Control, ByVal i_lbl() As Label, ByVal i_name As String) As Boolean
        Dim k As Short
        Dim lo As Double
        For k = 0 To 3
            If k < 2 Then lo = 0 Else lo = LowValue9999
            If i_val(k) < lo Or i_val(k) > HighValue9999 Then
                If i_tab IsNot Nothing Then i_tab.SelectedIndex = i_tab_idx - 1
                ErrArgCnt = 3
                ErrArgTbl(0) = VB.Trim(i_name & " " & i_lbl(k).Text)
                ErrArgTbl(1) = VB6.Format(lo)
                ErrArgTbl(2) = VB6.Format(HighValue9999)
                DspErrMsg(33020, ErrArgCnt, ErrArgTbl)
                MySetFocus(i_box(k))
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Opens an updatable resultset for the Update* routines, i_vals for the ? markers of i_sql; shows
    ''' rdoErrors(0) and returns Nothing when the open fails.
    ''' </summary>
    Public Function OpenLockRS(ByVal i_sql As String, ByVal i_db As RDO.rdoConnection, ByVal ParamArray i_vals() As Object) As RDO.rdoResultset
        On Error Resume Next
        OpenLockRS = Nothing
        OpenLockRS = OpenQuery(i_db, i_sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock, i_vals)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then Exit Function
        MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
        OpenLockRS = Nothing
    End Function

    ' Mode 500 of the Update* routines: every row of the resultset goes.
    Public Sub DelRows(ByVal i_rs As RDO.rdoResultset)
        Do While Not i_rs.EOF
            i_rs.Delete()
            i_rs.MoveNext()
        Loop
    End Sub

    ' Gas pressures are shown divided by 10 when SI units are on (SetGlobalToGamenCPIAS/CEDGE/CPROC).
    Private Function GpsToDB(ByVal i_str As String) As Double
        GpsToDB = MyVal(i_str) * IIf(SIUnitsIsOn, 10, 1)
    End Function

    ''' <summary>
    ''' TB_CUTHD rows of a machine. Mode 200 adds the header keyed by gl_CUTmtlk/gl_CUTthnk and
    ''' i_lascrmk with gl_CUTtohk (as ChgBtn sets them), 300 writes the gl_CUT* values into the header
    ''' i_mtlk/i_thnk/i_lascrmk, 500 deletes that header, or all the machine's headers when i_mtlk is
    ''' blank (DelCUTHDFamily).
    ''' </summary>
    Public Function UpdateCUTHD(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_mtlk As String, ByRef i_thnk As String, ByRef i_lascrmk As String) As Boolean
        On Error Resume Next
        Dim sql As String
        UpdateCUTHD = False
        sql = "select * from TB_CUTHD where CUTmcnk = ?"
        If i_mode = 200 Then
            CuthdRS = OpenLockRS(sql & " and CUTmtlk = ? and CUTthnk = ? and CUTlascrmk = ?", MasinfDB, VB.Trim(i_mcnk), VB.Trim(gl_CUTmtlk), Val(gl_CUTthnk & ""), VB.Trim(i_lascrmk))
        ElseIf VB.Trim(i_mtlk & "") <> "" Or i_mode <> 500 Then
            CuthdRS = OpenLockRS(sql & " and CUTmtlk = ? and CUTthnk = ? and CUTlascrmk = ?", MasinfDB, VB.Trim(i_mcnk), VB.Trim(i_mtlk), Val(i_thnk & ""), VB.Trim(i_lascrmk))
        Else
            CuthdRS = OpenLockRS(sql, MasinfDB, VB.Trim(i_mcnk))
        End If
        If CuthdRS Is Nothing Then Exit Function
        If i_mode = 200 And CuthdRS.EOF Then
            CuthdRS.AddNew()
            CuthdRS.rdoColumns("CUTmcnk").Value = VB.Trim(i_mcnk)
            CuthdRS.rdoColumns("CUTmtlk").Value = VB.Trim(gl_CUTmtlk)
            CuthdRS.rdoColumns("CUTthnk").Value = MyVal(gl_CUTthnk)
            CuthdRS.rdoColumns("CUTlascrmk").Value = VB.Trim(i_lascrmk)
            CuthdRS.rdoColumns("CUTtohk").Value = VB.Trim(gl_CUTtohk)
            SetCUTHD()
        ElseIf i_mode = 300 Then
            Do While Not CuthdRS.EOF
                CuthdRS.Edit()
                SetCUTHD()
                CuthdRS.MoveNext()
            Loop
        ElseIf i_mode = 500 Then
            DelRows(CuthdRS)
        End If
        CuthdRS.Close()
        UpdateCUTHD = True
    End Function

    Private Sub SetCUTHD()
        With CuthdRS.rdoColumns
            .Item("CUTmtinfx").Value = MyVal(gl_CUTmtinfx)
            .Item("CUTwnozinfx").Value = MyVal(gl_CUTwnozinfx)
            .Item("CUTpiasnox").Value = MyVal(gl_CUTpiasnox)
            .Item("CUTapproachx").Value = MyVal(gl_CUTapproachx)
            .Item("CUTmanuconnox").Value = MyVal(gl_CUTmanuconnox)
        End With
        CuthdRS.Update()
    End Sub

    ''' <summary>
    ''' TB_CDECS rows of a machine and lascrmk, one per shape 1-6 (DECshapek is the gl_DEC* slot):
    ''' mode 200 adds the six rows from the globals, 300 writes the globals into the rows, 500 deletes them.
    ''' </summary>
    Public Function UpdateCDECS(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
        On Error Resume Next
        Dim i As Short
        UpdateCDECS = False
        CdecsRS = OpenLockRS("select * from TB_CDECS where DECmcnk = ? and DEClascrmk = ? order by DECshapek", MasinfDB, VB.Trim(i_mcnk), VB.Trim(i_lascrmk))
        If CdecsRS Is Nothing Then Exit Function
        If i_mode = 200 Then
            For i = 1 To 6
                CdecsRS.AddNew()
                CdecsRS.rdoColumns("DECmcnk").Value = VB.Trim(i_mcnk)
                CdecsRS.rdoColumns("DEClascrmk").Value = VB.Trim(i_lascrmk)
                CdecsRS.rdoColumns("DECshapek").Value = i
                SetCDECS(i)
            Next
        ElseIf i_mode = 300 Then
            Do While Not CdecsRS.EOF
                i = Val(CdecsRS.rdoColumns("DECshapek").Value & "")
                If i >= 1 And i <= 6 Then
                    CdecsRS.Edit()
                    SetCDECS(i)
                End If
                CdecsRS.MoveNext()
            Loop
        ElseIf i_mode = 500 Then
            DelRows(CdecsRS)
        End If
        CdecsRS.Close()
        UpdateCDECS = True
    End Function

    Private Sub SetCDECS(ByVal i As Short)
        With CdecsRS.rdoColumns
            .Item("DECchekx").Value = MyVal(gl_DECchekx(i))
            .Item("DECtype1x").Value = MyVal(gl_DECtype1x(i))
            .Item("DECmax1x").Value = MyVal(gl_DECmax1x(i))
            .Item("DECtype2x").Value = MyVal(gl_DECtype2x(i))
            .Item("DECmax2x").Value = MyVal(gl_DECmax2x(i))
            .Item("DECtype3x").Value = MyVal(gl_DECtype3x(i))
            .Item("DECmax3x").Value = MyVal(gl_DECmax3x(i))
            .Item("DECtype4x").Value = MyVal(gl_DECtype4x(i))
            .Item("DECmax4x").Value = MyVal(gl_DECmax4x(i))
            .Item("DECtype5x").Value = MyVal(gl_DECtype5x(i))
            .Item("DECmax5x").Value = MyVal(gl_DECmax5x(i))
        End With
        CdecsRS.Update()
    End Sub

    ''' <summary>
    ''' TB_CEDGE rows of a machine and lascrmk, slot i = the row whose EGEenok is gl_EGEenok(i): mode
    ''' 200 adds slots 0-9, 300 writes the slots the page shows (0-4, 0-9 for NC types 1103/1203 as in
    ''' SetGamenToGlobalCEDGE), 500 deletes the rows.
    ''' </summary>
    Public Function UpdateCEDGE(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
        On Error Resume Next
        Dim i As Short
        UpdateCEDGE = False
        CedgeRS = OpenLockRS("select * from TB_CEDGE where EGEmcnk = ? and EGElascrmk = ? order by EGEenok", MasinfDB, VB.Trim(i_mcnk), VB.Trim(i_lascrmk))
        If CedgeRS Is Nothing Then Exit Function
        If i_mode = 200 Then
            For i = 0 To 9
                CedgeRS.AddNew()
                CedgeRS.rdoColumns("EGEmcnk").Value = VB.Trim(i_mcnk)
                CedgeRS.rdoColumns("EGElascrmk").Value = VB.Trim(i_lascrmk)
                CedgeRS.rdoColumns("EGEenok").Value = MyVal(gl_EGEenok(i))
                SetCEDGE(i)
            Next
        ElseIf i_mode = 300 Then
            Do While Not CedgeRS.EOF
                i = SlotOf(gl_EGEenok, CedgeRS.rdoColumns("EGEenok").Value, IIf(SelectMcnNCType = 1103 Or SelectMcnNCType = 1203, 9, 4))
                If i >= 0 Then
                    CedgeRS.Edit()
                    SetCEDGE(i)
                End If
                CedgeRS.MoveNext()
            Loop
        ElseIf i_mode = 500 Then
            DelRows(CedgeRS)
        End If
        CedgeRS.Close()
        UpdateCEDGE = True
    End Function

    Private Sub SetCEDGE(ByVal i As Short)
        With CedgeRS.rdoColumns
            .Item("EGEanlx").Value = MyVal(gl_EGEanlx(i))
            .Item("EGEoutx").Value = MyVal(gl_EGEoutx(i))
            .Item("EGEfrqx").Value = MyVal(gl_EGEfrqx(i))
            .Item("EGEdutx").Value = MyVal(gl_EGEdutx(i))
            .Item("EGEtimx").Value = MyVal(gl_EGEtimx(i))
            .Item("EGEgpsx").Value = GpsToDB(gl_EGEgpsx(i))
            .Item("EGEgkdx").Value = MyVal(gl_EGEgkdx(i))
            .Item("EGErdsx").Value = MyVal(gl_EGErdsx(i))
            .Item("EGErspx").Value = MyVal(gl_EGErspx(i))
            .Item("EGErfqx").Value = MyVal(gl_EGErfqx(i))
            .Item("EGErdtx").Value = MyVal(gl_EGErdtx(i))
        End With
        CedgeRS.Update()
    End Sub

    ' Index 0..i_last of the slot whose key text has the value i_key, else -1.
    Private Function SlotOf(ByVal i_keys() As String, ByVal i_key As Object, ByVal i_last As Short) As Short
        Dim i As Short
        For i = 0 To i_last
            If VB.Trim(i_keys(i) & "") <> "" AndAlso MyVal(i_keys(i)) = Val(i_key & "") Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' TB_CPIAS rows of a machine and lascrmk, slot i = the row whose PASpnok is gl_PASpnok(i): mode
    ''' 200 adds slots 0-4, 300 writes the slots the page shows (0-2, 0-4 for NC types 1103/1203 as in
    ''' SetGamenToGlobalCPIAS), 500 deletes the rows.
    ''' </summary>
    Public Function UpdateCPIAS(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
        On Error Resume Next
        Dim i As Short
        UpdateCPIAS = False
        CpiasRS = OpenLockRS("select * from TB_CPIAS where PASmcnk = ? and PASlascrmk = ? order by PASpnok", MasinfDB, VB.Trim(i_mcnk), VB.Trim(i_lascrmk))
        If CpiasRS Is Nothing Then Exit Function
        If i_mode = 200 Then
            For i = 0 To 4
                CpiasRS.AddNew()
                CpiasRS.rdoColumns("PASmcnk").Value = VB.Trim(i_mcnk)
                CpiasRS.rdoColumns("PASlascrmk").Value = VB.Trim(i_lascrmk)
                CpiasRS.rdoColumns("PASpnok").Value = MyVal(gl_PASpnok(i))
                SetCPIAS(i)
            Next
        ElseIf i_mode = 300 Then
            Do While Not CpiasRS.EOF
                i = SlotOf(gl_PASpnok, CpiasRS.rdoColumns("PASpnok").Value, IIf(SelectMcnNCType = 1103 Or SelectMcnNCType = 1203, 4, 2))
                If i >= 0 Then
                    CpiasRS.Edit()
                    SetCPIAS(i)
                End If
                CpiasRS.MoveNext()
            Loop
        ElseIf i_mode = 500 Then
            DelRows(CpiasRS)
        End If
        CpiasRS.Close()
        UpdateCPIAS = True
    End Function

    Private Sub SetCPIAS(ByVal i As Short)
        With CpiasRS.rdoColumns
            .Item("PASoutx").Value = MyVal(gl_PASoutx(i))
            .Item("PASfrqix").Value = MyVal(gl_PASfrqix(i))
            .Item("PASdutix").Value = MyVal(gl_PASdutix(i))
            .Item("PASfrqpx").Value = MyVal(gl_PASfrqpx(i))
            .Item("PASdutpx").Value = MyVal(gl_PASdutpx(i))
            .Item("PASsttmx").Value = MyVal(gl_PASsttmx(i))
            .Item("PASstnmx").Value = MyVal(gl_PASstnmx(i))
            .Item("PASpatmx").Value = MyVal(gl_PASpatmx(i))
            .Item("PASgskdx").Value = MyVal(gl_PASgskdx(i))
            .Item("PASgspsx").Value = GpsToDB(gl_PASgspsx(i))
            .Item("PASgsgsx").Value = MyVal(gl_PASgsgsx(i))
            .Item("PASofstx").Value = MyVal(gl_PASofstx(i))
            .Item("PASfcusx").Value = MyVal(gl_PASfcusx(i))
            .Item("PASpltpx").Value = MyVal(gl_PASpltpx(i))
            .Item("PASpstpx").Value = MyVal(gl_PASpictx(i))
        End With
        CpiasRS.Update()
    End Sub

    ''' <summary>
    ''' TB_CPINF rows of a machine and lascrmk. No page edits them (SMmCpinfEdit does), so only mode
    ''' 500 changes anything: it deletes them with their header.
    ''' </summary>
    Public Function UpdateCPINF(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
        On Error Resume Next
        Dim rs As RDO.rdoResultset
        UpdateCPINF = False
        rs = OpenLockRS("select * from TB_CPINF where PNFmcnk = ? and PNFlascrmk = ?", MasinfDB, VB.Trim(i_mcnk), VB.Trim(i_lascrmk))
        If rs Is Nothing Then Exit Function
        If i_mode = 500 Then DelRows(rs)
        rs.Close()
        UpdateCPINF = True
    End Function

    ''' <summary>
    ''' TB_CPROC rows of a machine and lascrmk in the layout of process page 1-4 of SetuChildrenForm
    ''' (PROtypk is the gl_PRO* slot). Mode 200 adds the rows 0-10 (1-10 for page 4) with every column,
    ''' 300 writes the columns the page shows, 500 deletes all the rows.
    ''' </summary>
    Public Function UpdateCPROC1(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
        UpdateCPROC1 = UpdateCPROC(1, i_mode, i_mcnk, i_lascrmk)
    End Function

    Public Function UpdateCPROC2(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
        UpdateCPROC2 = UpdateCPROC(2, i_mode, i_mcnk, i_lascrmk)
    End Function

    Public Function UpdateCPROC3(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
        UpdateCPROC3 = UpdateCPROC(3, i_mode, i_mcnk, i_lascrmk)
    End Function

    Public Function UpdateCPROC4(ByRef i_mode As Short, ByRef i_mcnk As String, ByRef i_lascrmk As String) As Boolean
        UpdateCPROC4 = UpdateCPROC(4, i_mode, i_mcnk, i_lascrmk)
    End Function

    Private Function UpdateCPROC(ByVal i_page As Short, ByVal i_mode As Short, ByVal i_mcnk As String, ByVal i_lascrmk As String) As Boolean
        On Error Resume Next
        Dim i, first As Short
        UpdateCPROC = False
        If i_page = 4 Then first = 1 Else first = 0
        CprocRS = OpenLockRS("select * from TB_CPROC where PROmcnk = ? and PROlascrmk = ? order by PROtypk", MasinfDB, VB.Trim(i_mcnk), VB.Trim(i_lascrmk))
        If CprocRS Is Nothing Then Exit Function
        If i_mode = 200 Then
            For i = first To 10
                CprocRS.AddNew()
                CprocRS.rdoColumns("PROmcnk").Value = VB.Trim(i_mcnk)
                CprocRS.rdoColumns("PROlascrmk").Value = VB.Trim(i_lascrmk)
                CprocRS.rdoColumns("PROtypk").Value = i
                SetCPROC(i, 0)
            Next
        ElseIf i_mode = 300 Then
            Do While Not CprocRS.EOF
                i = Val(CprocRS.rdoColumns("PROtypk").Value & "")
                If i >= first And i <= 10 And Not IsDBNull(CprocRS.rdoColumns("PROtypk").Value) Then
                    CprocRS.Edit()
                    SetCPROC(i, i_page)
                End If
                CprocRS.MoveNext()
            Loop
        ElseIf i_mode = 500 Then
            DelRows(CprocRS)
        End If
        CprocRS.Close()
        UpdateCPROC = True
    End Function

    ' Writes slot i: page 0 (a new row) every column, pages 1-4 the columns of SetGamenToGlobalCPROC1-4.
    Private Sub SetCPROC(ByVal i As Short, ByVal p As Short)
        Dim a As Boolean = (p = 0)
        With CprocRS.rdoColumns
            If a Or (i = 0 And p <> 4) Then .Item("PROptmx").Value = MyVal(gl_PROptmx(i))
            If a Or i > 0 Then .Item("PROspdx").Value = MyVal(gl_PROspdx(i)) : .Item("PRObmax").Value = MyVal(gl_PRObmax(i))
            .Item("PROoutx").Value = MyVal(gl_PROoutx(i))
            .Item("PROfrqx").Value = MyVal(gl_PROfrqx(i))
            .Item("PROdutx").Value = MyVal(gl_PROdutx(i))
            .Item("PROgkdx").Value = MyVal(gl_PROgkdx(i))
            If p <> 2 Then .Item("PROgstx").Value = MyVal(gl_PROgstx(i)) : .Item("PROptpx").Value = MyVal(gl_PROptpx(i))
            If a Or p = 2 Then .Item("PROgflx").Value = MyVal(gl_PROgflx(i))
            If a Or p >= 3 Then .Item("PROgpsx").Value = GpsToDB(gl_PROgpsx(i)) : .Item("PROfcsx").Value = MyVal(gl_PROfcsx(i))
            If a Or p = 3 Then .Item("PROpnox").Value = MyVal(gl_PROpnox(i))
            If p = 4 Then .Item("PROpnox").Value = MyVal(gl_PROpierce(i))
            If a Or p = 4 Then
                .Item("PROostx").Value = MyVal(gl_PROostx(i))
                .Item("PROapsx").Value = MyVal(gl_PROapsx(i))
                .Item("PROegsx").Value = MyVal(gl_PROegsx(i))
                .Item("PROhdcx").Value = MyVal(gl_PROHeadCot(i))
            End If
        End With
        CprocRS.Update()
    End Sub
End Module
