' Validates two width fields on HassinkiForm, deletes a machine's rows from related tables, asks
' the user before deleting when two other databases still hold rows for the machine, loads the
' form's texts from a resource library and copies SetuChildrenForm settings into global variables.
' The family deletes open a read-only resultset on a parent table through MasinfDB and begin a
' transaction. For each parent row they then call mode-500 Update routines on child tables, and
' they remove the parent rows last. After each connection or resultset is opened,
' rdoErrors(0).SQLRetcode is read, and 0 or 1 counts as success.
Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Returns True when both fields hold values from 0 to 32767 inclusive. The first field outside
    ''' that range gets message 33024 and the focus, and the result becomes False. For example, -1
    ''' or 40000 in PLPFqminxTxt fails at once, and PLPFqmaxxTxt is not checked.
    ''' </summary>
    Public Function ChkTB_PLPRM() As Boolean

        ChkTB_PLPRM = True
        '荷吊パラメータでの誤入力ﾁｪｯｸ
        '幅（Ｙ－境界値−）
        If MyVal(HassinkiForm.PLPFqminxTxt.Text) < 0 Or _
            MyVal(HassinkiForm.PLPFqminxTxt.Text) > 32767 Then
            'エラーメッセージの表示
            ErrArgCnt = 0
            Call DspErrMsg(33024, ErrArgCnt, ErrArgTbl)
            MySetFocus(HassinkiForm.PLPFqminxTxt)
            ChkTB_PLPRM = False
            Exit Function
            'ｴﾗｰﾁｪｯｸ-なしの場合の処理-'
        Else
            '幅（Ｙ＋境界値−）
            If MyVal(HassinkiForm.PLPFqmaxxTxt.Text) < 0 Or _
                MyVal(HassinkiForm.PLPFqmaxxTxt.Text) > 32767 Then
                'エラーメッセージの表示
                ErrArgCnt = 0
                Call DspErrMsg(33024, ErrArgCnt, ErrArgTbl)
                MySetFocus(HassinkiForm.PLPFqmaxxTxt)
                ChkTB_PLPRM = False
                Exit Function
                'ｴﾗｰﾁｪｯｸ-なしの場合の処理-'
            Else
            End If
        End If

    End Function


	''' <summary>
	''' Deletes every TB_CUTHD row for machine i_mcnk, and the rows of five child tables keyed by
	''' each header's CUTlascrmk, within a transaction begun on MasinfDB. The first failing delete
	''' shows message 30999 naming its table and returns False without trying the remaining steps.
	''' </summary>
	Public Function DelCUTHDFamily(ByRef i_mcnk As String) As Boolean
		
		Dim sql As String
		
		DelCUTHDFamily = True
		'切断ヘッダテーブルSelect
		sql = "select * from TB_CUTHD where CUTmcnk = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "'"
		' CuthdRS is a form-level field opened forward-only and read-only, because it only
		' supplies the CUTlascrmk keys; the Update routines do the deleting.
		CuthdRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		' SQLRetcode 0 or 1 is ODBC success or success with information. Anything else shows the
		' message of rdoErrors(0) and returns False.
		If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
		Else
			MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
			GoTo Err_Rtn
		End If
		
		' The transaction begun here is neither committed nor rolled back in this function, so the
		' caller has to end it after both True and False. A failure before this line returns False
		' with no transaction begun here.
		MasinfDB.BeginTrans()
		
		'切断ヘッダテーブルの全てにおいて
		Dim ok_del As Boolean
		Dim lascr_mcnk As String
		
		Do While Not CuthdRS.EOF '１件づつDELETE処理
			
			'下請機械（加工機）の工程ﾃﾞｰﾀのタイムテーブルデータ(スライド接点信号加工機の工程の場合もある)
			
			lascr_mcnk = Trim(CuthdRS.rdoColumns("CUTlascrmk").Value & Space(1))
			' Child tables are cleared in a fixed order: TB_CDECS, TB_CPROC, TB_CPIAS, TB_CEDGE,
			' TB_CPINF. The first one that returns False leaves the loop through Err_Rtn.
			ok_del = UpdateCDECS(500, i_mcnk, lascr_mcnk)
			If ok_del = False Then
				ErrArgCnt = 1
				ErrArgTbl(0) = "TB_CDECS"
				Call DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
				GoTo Err_Rtn
			End If
			
			'下請機械のプロセスデータ(スライド接点信号加工機の工程の場合もある)
			ok_del = UpdateCPROC1(500, i_mcnk, lascr_mcnk)
			If ok_del = False Then
				ErrArgCnt = 1
				ErrArgTbl(0) = "TB_CPROC"
				Call DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
				GoTo Err_Rtn
			End If
			
			'線カット工程明細データ
			ok_del = UpdateCPIAS(500, i_mcnk, lascr_mcnk)
			If ok_del = False Then
				ErrArgCnt = 1
				ErrArgTbl(0) = "TB_CPIAS"
				Call DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
				GoTo Err_Rtn
			End If
			
			'工程共通明細データ
			ok_del = UpdateCEDGE(500, i_mcnk, lascr_mcnk)
			If ok_del = False Then
				ErrArgCnt = 1
				ErrArgTbl(0) = "TB_CEDGE"
				Call DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
				GoTo Err_Rtn
			End If
			
			'工程情報データ
			ok_del = UpdateCPINF(500, i_mcnk, lascr_mcnk)
			If ok_del = False Then
				ErrArgCnt = 1
				ErrArgTbl(0) = "TB_CPINF"
				Call DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
				GoTo Err_Rtn
			End If
			
			' The loop moves to the next header only after all five deletes succeed. An empty
			' selection skips straight to the header delete.
			CuthdRS.MoveNext()
		Loop 
		
		'切断ヘッダテーブル
		ok_del = UpdateCUTHD(500, i_mcnk, "", "", "")
		If ok_del = False Then
			ErrArgCnt = 1
			ErrArgTbl(0) = "TB_CUTHD"
			Call DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
		Else
			' Success exits with the True set at the top; a failed header delete falls through
			' into Err_Rtn.
			Exit Function
		End If
		
Err_Rtn: 
		DelCUTHDFamily = False
		
	End Function
	
	
	''' <summary>
	''' Follows the DelCUTHDFamily pattern for the pad-loading tables. For each TB_TK_GROUP_INF row
	''' of i_mcnk, it deletes the TB_TK_ADPAD_INF rows of that Group_name and the machine's
	''' TB_TK_PAD_RAIL_REL rows, and then the group rows. BeginTrans has no commit or rollback here,
	''' so the caller ends the transaction.
	''' </summary>
	Public Function DelTB_TK_GROUP_INFFamily(ByRef i_mcnk As String) As Boolean
		
		Dim sql As String
		
		DelTB_TK_GROUP_INFFamily = True
		'作業場所グループマスタ
		Dim WT_RS As RDO.rdoResultset
		
		sql = "select * from TB_TK_GROUP_INF where Mac_name = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "'"
		' WT_RS is opened before BeginTrans, so a failed open returns False with no transaction
		' started. WT_RS is closed on both exits.
		WT_RS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
		Else
			MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
			GoTo Err_Rtn
		End If
		
		MasinfDB.BeginTrans()
		
		Dim ok_del As Boolean
		Dim G_name As String
		
		Do While Not WT_RS.EOF '１件づつDELETE処理
			'パッド積込のマスタ削除
			'作業場所
			G_name = Trim(WT_RS.rdoColumns("Group_name").Value & Space(1))
			ok_del = UpdateTB_TK_ADPAD_INF(500, i_mcnk, G_name)
			If ok_del = False Then
				ErrArgCnt = 1
				ErrArgTbl(0) = "TB_TK_ADPAD_INF"
				Call DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
				GoTo Err_Rtn
			End If
			' This call is keyed only by the machine, so every pass of the loop gives it the same
			' arguments.
			ok_del = UpdateTB_TK_PAD_RAIL_REL(500, i_mcnk)
			If ok_del = False Then
				ErrArgCnt = 1
				ErrArgTbl(0) = "TB_TK_PAD_RAIL_REL"
				Call DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
				GoTo Err_Rtn
			End If
			WT_RS.MoveNext()
		Loop 
		'作業場所グループマスタ
		ok_del = UpdateTB_TK_GROUP_INF(500, i_mcnk)
		If ok_del = False Then
			ErrArgCnt = 1
			ErrArgTbl(0) = "TB_TK_GROUP_INF"
			Call DspErrMsg(30999, ErrArgCnt, ErrArgTbl)
		Else
			WT_RS.Close()
			Exit Function
		End If
		
Err_Rtn: 
		If Not WT_RS Is Nothing Then WT_RS.Close()
		DelTB_TK_GROUP_INFFamily = False
		
	End Function
	
	
	''' <summary>
	''' Sets the form font and all captions, tooltips, menu texts and shared label strings from
	''' library hLib by numeric ID. Because of Resume Next, a failing lookup or assignment is
	''' skipped and the later lines still run.
	''' </summary>
	Public Sub SetCaptions()
		On Error Resume Next
		
		'コントロールへの文字セット
		Call SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		
		Me.Text = MyLoadResString(hLib, 10)
		Label66.Text = MyLoadResString(hLib, 11)
		
		' Tooltips go on toolbar buttons 2, 3, 4 and 6; button 5 is left as it is.
		Me.Toolbar1.Buttons(CShort(2)).ToolTipText = MyLoadResString(hLib, 12)
		' 新規
		Me.Toolbar1.Buttons(CShort(3)).ToolTipText = MyLoadResString(hLib, 13)
		' 変更
		Me.Toolbar1.Buttons(CShort(4)).ToolTipText = MyLoadResString(hLib, 14)
		' 複写
		Me.Toolbar1.Buttons(CShort(6)).ToolTipText = MyLoadResString(hLib, 15)
		' 削除
		
		ModeLbl.Text = MyLoadResString(hLib, 16) ' 画面情報
		
		M_File.Text = MyLoadResString(hLib, 17)
		B_Add.Text = MyLoadResString(hLib, 18)
		B_Add_FENVILIN.Text = MyLoadResString(hLib, 28)
		B_Add_PDL.Text = MyLoadResString(hLib, 29)
		B_Add_MACHINE_D.Text = MyLoadResString(hLib, 30)
		B_Chg.Text = MyLoadResString(hLib, 19)
		B_Copy.Text = MyLoadResString(hLib, 20)
		B_Del.Text = MyLoadResString(hLib, 21)
		B_End.Text = MyLoadResString(hLib, 22)
		M_Display.Text = MyLoadResString(hLib, 23)
		B_Redisplay.Text = MyLoadResString(hLib, 24)
		M_Help.Text = MyLoadResString(hLib, 25)
		H_Topic.Text = MyLoadResString(hLib, 26)
		B_Version.Text = MyLoadResString(hLib, 27)
		
		' These are shared string variables, not controls. Their resource IDs are out of sequence
		' (152, 117, 150, 151), so each pairing must be kept as written.
		ITEM_NONE = MyLoadResString(hLib, 101)
		ITEM_MACMT_INF = MyLoadResString(hLib, 102)
		ITEM_LASHD_INF = MyLoadResString(hLib, 103)
		ITEM_LASHDOVS_INF = MyLoadResString(hLib, 152)
        ITEM_LIBRA_INF = MyLoadResString(hLib, 117)
        ITEM_SINGLE_HEAD_INF = MyLoadResString(hLib, 150)
        ITEM_L_SHA_INF = MyLoadResString(hLib, 151)
        ITEM_NC_INF = MyLoadResString(hLib, 104)
		ITEM_CLUMP_INF = MyLoadResString(hLib, 105)
		ITEM_WSHOT_INF = MyLoadResString(hLib, 106)
		ITEM_TAPIN_INF = MyLoadResString(hLib, 107)
		ITEM_TAKEOUT_INF = MyLoadResString(hLib, 108)
		ITEM_HOLDR_INF = MyLoadResString(hLib, 109)
		ITEM_TRNPT_INF = MyLoadResString(hLib, 110)
        ITEM_IJP_INF = MyLoadResString(hLib, 119)
        ITEM_MJC_INF = MyLoadResString(hLib, 120)
        ITEM_ZENGO_INF = MyLoadResString(hLib, 111)
		ITEM_HASSINKI_INF = MyLoadResString(hLib, 112)
		ITEM_SETUDAN_INF = MyLoadResString(hLib, 113)
        ITEM_AROUND_INF = MyLoadResString(hLib, 116)
        ITEM_REPOCYL_INF = MyLoadResString(hLib, 118)
        MODE_STR_DSP = MyLoadResString(hLib, 114)
		MODE_STR_CHG = MyLoadResString(hLib, 115)
		
		OkBtn.Text = MyLoadResString(hLib, 1)
		CancelBtn.Text = MyLoadResString(hLib, 2)
	End Sub
	
	
	''' <summary>
	''' Copies SetuChildrenForm's cutting settings into the gl_CUT globals. These are the item data
	''' of the selected CUTmtinfxCmb entry, the trimmed CUTpiasnoxTxt text, and "0" or "1" for each
	''' option pair, depending on whether option 0 is checked. gl_CUTmanuconnox is always "1".
	''' </summary>
	Public Sub SetGamenToGlobalCUTHD()
		
		gl_CUTmtinfx = Trim(CStr(VB6.GetItemData(SetuChildrenForm.CUTmtinfxCmb, SetuChildrenForm.CUTmtinfxCmb.SelectedIndex)))
		If SetuChildrenForm.CUTwnozinfxOpt(0).Checked = True Then
			gl_CUTwnozinfx = "0"
		Else
			gl_CUTwnozinfx = "1"
		End If
		'UPGRADE_WARNING: オブジェクト SetuChildrenForm.CUTpiasnoxTxt.Text の既定プロパティを解決できませんでした。 詳細については次を参照してください: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		gl_CUTpiasnox = Trim(SetuChildrenForm.CUTpiasnoxTxt.Text)
		If SetuChildrenForm.CUTapproachxOpt(0).Checked = True Then
			gl_CUTapproachx = "0"
		Else
			gl_CUTapproachx = "1"
		End If
		gl_CUTmanuconnox = "1"
		
	End Sub
	
	
	
	
	
	''' <summary>
	''' Mode 200 opens all of TB_MATIM and changes nothing. Mode 500 deletes the rows whose TIMmcnk
	''' equals i_mcnk. Other modes only open the filtered rows. The result is True after that, and
	''' it stays False on a failed open or a jump to DB_PROC_ERR.
	''' </summary>
	Public Function UpdateMATIM(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		
        On Error GoTo DB_PROC_ERR

		
		Dim sql As String
		Dim key As String
		Dim TableName As String
		
		UpdateMATIM = False
		' 機械別時間テーブル(TB_MATIM)
		TableName = "TB_MATIM"
		key = "TIMmcnk"
		If (i_mode = 200) Then
			sql = "select * from " & TableName
		Else
			sql = "select * from " & TableName & " where " & key & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "'"
		End If
		' A dynamic, locking resultset is needed so that Delete can be called. MatimRS is a
		' form-level field and stays open on return.
		MatimRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
		Else
			MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
			UpdateMATIM = False
			Exit Function
		End If
		
		If i_mode = 200 Then
		ElseIf i_mode = 500 Then
			' 削除
			Do While Not MatimRS.EOF
                MatimRS.Delete()
                MatimRS.MoveNext()
			Loop 
		End If
		
		UpdateMATIM = True
		Exit Function


DB_PROC_ERR: 

	End Function
	
	
	''' <summary>
	''' Same pattern as UpdateMATIM, for TB_MACAL keyed on CALmcnk.
	''' </summary>
	Public Function UpdateMACAL(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
		
        On Error GoTo DB_PROC_ERR
		
		Dim sql As String
		Dim key As String
		Dim TableName As String
		
		UpdateMACAL = False
		' 機械時間消費ﾃｰﾌﾞﾙ(TB_MACAL)
		TableName = "TB_MACAL"
		key = "CALmcnk"
		If (i_mode = 200) Then
			sql = "select * from " & TableName
		Else
			sql = "select * from " & TableName & " where " & key & " = '" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
		End If
		MacalRS = MasinfDB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
		
		If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
		Else
			MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
			UpdateMACAL = False
			Exit Function
		End If
		
		If i_mode = 200 Then
		ElseIf i_mode = 500 Then
			' 削除
			Do While Not MacalRS.EOF
                MacalRS.Delete()
                MacalRS.MoveNext()
			Loop 
		End If
		
		UpdateMACAL = True
		Exit Function


DB_PROC_ERR: 

    End Function
    
    ''' <summary>
    ''' Checks TB_PRTWC through DSN PRCMNG, then TB_NPDIF through DSN PRDINF. For each one holding
    ''' rows for i_mcnk, it shows Yes/No message 30030 or 30031 with No as the default. Returns
    ''' False on No or on a failed open, and True otherwise.
    ''' </summary>
    Public Function AskBeforeDel(ByRef i_mcnk As String) As Boolean

        Call Err.Clear()
        AskBeforeDel = True

        '関連テーブルの削除前問い合わせ処理-20140814

        'オープン
        On Error Resume Next
        Dim HCL_DB As RDO.rdoConnection
        HCL_DB = RDOrdoEngine_definst.rdoEnvironments(0).OpenConnection("", RDO.PromptConstants.rdDriverNoPrompt, True, "DSN=PRCMNG;" & SqlConnect)

        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
            'OK
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            AskBeforeDel = False
            Exit Function
        End If

        Dim sql As String
        Dim PRTWC_RS As RDO.rdoResultset

        sql = "select * from TB_PRTWC where NPDmachine_name = '" & Replace(Trim(i_mcnk), "'", "''") & "'"
        PRTWC_RS = HCL_DB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)

        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            AskBeforeDel = False
            HCL_DB.Close()
            Exit Function
        End If

        ' On a forward-only resultset, EOF being False right after opening means at least one row
        ' matched; the rows themselves are not read.
        If PRTWC_RS.EOF = False Then '0件でない場合（レコードがあったならば！）

            ErrArgCnt = 1
            ErrArgTbl(0) = Trim(i_mcnk)
            ErrMsgString = GetErrMsg(30030, ErrLevel, ErrArgCnt, ErrArgTbl)

            Beep()
            Dim Answer As Short
            Answer = MsgBox(ErrMsgString, MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, Me.Text) 'DefaultButton2は、初期設定を「なし」に

            ' No stops before the second database is checked; Yes goes on to it.
            If Answer = vbNo Then
                AskBeforeDel = False
                PRTWC_RS.Close()
                HCL_DB.Close()
                Exit Function
            End If
        End If

        PRTWC_RS.Close()
        HCL_DB.Close()


        Dim HCI_DB As RDO.rdoConnection
        HCI_DB = RDOrdoEngine_definst.rdoEnvironments(0).OpenConnection("", RDO.PromptConstants.rdDriverNoPrompt, True, "DSN=PRDINF;" & SqlConnect)

        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
            'OK
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            AskBeforeDel = False
            Exit Function
        End If

        HCI_DB.QueryTimeout = 60

        Dim NPDIF_RS As RDO.rdoResultset

        sql = "select * from TB_NPDIF where NPDmachine_name = '" & Replace(Trim(i_mcnk), "'", "''") & "'"
        NPDIF_RS = HCI_DB.OpenResultset(sql, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)

        If (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0) Or (RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1) Then
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            AskBeforeDel = False
            NPDIF_RS.Close()
            HCI_DB.Close()
            Exit Function
        End If

        ' From here a runtime error jumps to DB_PROC_ERR, which closes the objects and leaves the
        ' result at True.
        On Error GoTo DB_PROC_ERR '↓ワイヤーカット工程情報

        If NPDIF_RS.EOF = False Then '0件でない場合（レコードがあったならば！）

            ErrArgCnt = 1
            ErrArgTbl(0) = Trim(i_mcnk)
            ErrMsgString = GetErrMsg(30031, ErrLevel, ErrArgCnt, ErrArgTbl)

            Beep()
            Dim Answer As Short
            Answer = MsgBox(ErrMsgString, MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, Me.Text) 'DefaultButton2は、初期設定を「なし」に

            If Answer = vbNo Then
                AskBeforeDel = False
                NPDIF_RS.Close()
                HCI_DB.Close()
                Exit Function
            End If
        End If

        NPDIF_RS.Close()
        HCI_DB.Close()
        Exit Function

DB_PROC_ERR:
        ' GoTo -1 clears the error being handled, so the Resume Next below covers the Close calls
        ' inside this handler.
        On Error GoTo -1
        On Error Resume Next
        NPDIF_RS.Close()
        HCI_DB.Close()

    End Function

End Class
