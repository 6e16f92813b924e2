' Fills the punch-data part of the form from the TB_PUNCH table and from lookup tables loaded from
' an INI file. SetGamenItemsByIniFile fills the combo lists and option captions, and each combo
' stores the table key as item data. SetDBToInfPunch later reads one record and turns each stored
' key back into a list index, so the lists must be filled first. The DBToGamenSettingNow flag is
' set while controls are filled from data and cleared afterwards. EditMode decides which buttons
' are enabled. GetModeStr turns the same mode numbers into display strings.
Option Strict Off
Option Explicit On
Imports RDO
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
    '-----------------------------------------------
    '機能: 指定されたTNMKのPNHを表示します
    '
    '引数: ARG1 - 機種記号
    '戻値: なし
    '備考: PNHに関連する部品表PUNCHの構成部品も表示します
    '-----------------------------------------------
    Public Sub SetDBToInfPunch(ByRef i_tnmk As String)
        ' Runtime errors do not raise here; execution moves to the next statement, so a failed
        ' query is detected only through the rdoErrors check after OpenResultset.
        On Error Resume Next
        Err.Clear()

        Dim i As Integer
        Dim w_Sql As String
        Dim where_Str As String
        Dim w_rs2 As rdo.rdoResultset
        Dim Idx As Integer
        Dim Idx2 As Integer
        Dim Idx3 As Integer

        ' A blank or all-space code clears everything, including shape and code, and leaves only
        ' the buttons the current mode allows: Cancel in change mode, Apply in add mode.
        If Trim(i_tnmk) = "" Then
            Call ClearBasePNHSubItems(True)

            OkBtn.Enabled = False

            If EditMode = 300 Then      '変更
                CancelBtn.Enabled = True
            Else
                CancelBtn.Enabled = False
            End If
            KanrenBtn.Enabled = False
            SituationBtn.Enabled = False
            If EditMode = 200 Then      '追加
                ApplyBtn.Enabled = True
            Else
                ApplyBtn.Enabled = False
            End If

            ShapeImg.Image = Nothing

            Exit Sub
        End If

        SituationBtn.Enabled = True

        If EditMode = 300 Then      '変更
            CancelBtn.Enabled = True
            KanrenBtn.Enabled = True
            ApplyBtn.Enabled = True
        End If

        ' Single quotes are doubled so the code stays inside the SQL literal, e.g. A'B becomes
        ' where PNHtnmk = 'A''B'.
        where_Str = " where PNHtnmk = '" & Replace(Trim(i_tnmk), "'", "''") & "' "

        w_Sql = "select * from TB_PUNCH " & where_Str

        ' The result set is forward-only and read-only, and only its first row is read, so any
        ' further rows with the same code are ignored.
        w_rs2 = MasinfDB.OpenResultset(w_Sql, rdo.ResultsetTypeConstants.rdOpenForwardOnly, rdo.LockTypeConstants.rdConcurReadOnly)

        ' Success and success-with-info both pass. Any other return code shows the message, closes
        ' the result set and leaves the controls as they were.
        If UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = rdo.RetcodeConstants.rdSQLSuccess Or UpgradeSupport.RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = rdo.RetcodeConstants.rdSQLSuccessWithInfo Then
        Else
            ErrArgCnt = 0
            Call DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
            w_rs2.Close()
            Exit Sub
        End If

        ' No row for this code: the record fields are cleared and the record buttons disabled.
        If w_rs2.EOF Then
            w_rs2.Close()
            Call ClearBasePNHSubItems(True)
            ShapeImg.Image = Nothing
            KanrenBtn.Enabled = False
            SituationBtn.Enabled = False
            If EditMode = 300 Then ApplyBtn.Enabled = False
            Exit Sub
        End If

        ' The flag stays set from here to the end of the method, because no exit lies between. It
        ' is a plain Boolean, and ClearBasePNHSubItems sets it False when it finishes, so it does
        ' not nest.
        DBToGamenSettingNow = True

        ' Appending a space before Trim turns a null column into an empty string instead of
        ' failing; the same idea is used for PNHsltnmx and PNHtlcmtx.
        If Trim((w_rs2.rdoColumns("PNHtnmk").Value & Space(1))) = "" Then
            LblPNHtnmk.Text = ""
        Else
            LblPNHtnmk.Text = Trim(w_rs2.rdoColumns("PNHtnmk").Value)
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHshapex").Value) Then
            CmbPNHshapex.SelectedIndex = -1
            CmbPNHshasbcdx.Items.Clear()
        Else
            ' The stored shape key is matched against combo item data. Only when a match selects
            ' an entry are the picture and the dependent PNHshasbcdx list rebuilt for that key;
            ' otherwise that list is emptied. The PNHshasbcdx selection further down depends on
            ' this.
            Call GetCmbIdxByItemData(CmbPNHshapex, w_rs2.rdoColumns("PNHshapex").Value, Idx)
            CmbPNHshapex.SelectedIndex = Idx
            If CmbPNHshapex.SelectedIndex >= 0 Then
                Call SetMitameBasePicSub(CShort(VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex)))
                Call CmbPNHshasbcdxSet(CShort(VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex)))
            Else
                CmbPNHshasbcdx.Items.Clear()
            End If
        End If

        ' The raw column value, which may be null, is passed on whether or not a combo entry
        ' matched.
        Call SetShapeImgPic(w_rs2.rdoColumns("PNHshapex").Value)

        ' A null size is looked up as key 0 rather than leaving the combo unselected.
        If IsDBNull(w_rs2.rdoColumns("PNHrszx").Value) Then
            Call GetRszxCmbIdxByDB(CmbPNHrszx, 0, i)
            CmbPNHrszx.SelectedIndex = i
        Else
            Call GetRszxCmbIdxByDB(CmbPNHrszx, w_rs2.rdoColumns("PNHrszx").Value, i)
            CmbPNHrszx.SelectedIndex = i
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHxsgx").Value) Then
            TxtPNHxsgx.Text = ""
        Else
            TxtPNHxsgx.Text = DecimalFormat(w_rs2.rdoColumns("PNHxsgx"), 3, gl_keta)
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHysgx").Value) Then
            TxtPNHysgx.Text = ""
        Else
            ' PNHysgx is shown by whichever control is visible. In the text box it is formatted
            ' like the other numbers. In the combo it is matched by item data, whose default keys
            ' are 1 for UP and 2 for DOWN. If neither is visible, the text box gets a formatted
            ' zero.
            If TxtPNHysgx.Visible = True Then
                TxtPNHysgx.Text = DecimalFormat(w_rs2.rdoColumns("PNHysgx"), 3, gl_keta)
            Else
                If PNHysgxCmb.Visible = True Then
                    Call GetCmbIdxByItemData(PNHysgxCmb, CInt(w_rs2.rdoColumns("PNHysgx").Value), Idx2)
                    PNHysgxCmb.SelectedIndex = Idx2
                Else
                    TxtPNHysgx.Text = DecimalFormat(0, 3, gl_keta)
                End If
            End If
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHrsgx").Value) Then
            TxtPNHrsgx.Text = ""
        Else
            TxtPNHrsgx.Text = DecimalFormat(w_rs2.rdoColumns("PNHrsgx"), 3, gl_keta)
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHaxspedx").Value) Then
            TxtPNHaxspedx.Text = ""
        Else
            TxtPNHaxspedx.Text = DecimalFormat(w_rs2.rdoColumns("PNHaxspedx"), 1, 0)
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHtlangx").Value) Then
            TxtPNHtlangx.Text = ""
        Else
            TxtPNHtlangx.Text = DecimalFormat(w_rs2.rdoColumns("PNHtlangx"), 3, gl_keta)
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHvipmcdx").Value) Then
            TxtPNHvipmcdx.Text = ""
        Else
            TxtPNHvipmcdx.Text = DecimalFormat(w_rs2.rdoColumns("PNHvipmcdx"), 3, 0)
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHudclmcdx").Value) Then
            TxtPNHudclmcdx.Text = ""
        Else
            TxtPNHudclmcdx.Text = DecimalFormat(w_rs2.rdoColumns("PNHudclmcdx"), 3, 0)
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHairbswx").Value) Then
            ' Null selects option 0. Otherwise the column value is used directly as the option
            ' index, so only the keys 0 and 1 set up in SetGamenItemsByIniFile have a matching
            ' button.
            OptPNHairbswx(0).Checked = True
        Else
            OptPNHairbswx(w_rs2.rdoColumns("PNHairbswx").Value).Checked = True
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHectlswx").Value) Then
            OptPNHectlswx(0).Checked = True
        Else
            OptPNHectlswx(w_rs2.rdoColumns("PNHectlswx").Value).Checked = True
        End If

        TxtPNHsltnmx.Text = Trim((w_rs2.rdoColumns("PNHsltnmx").Value & Space(1)))


        ' The uses combos hold only text with no item data, so a null column is looked up as an
        ' empty string.
        If IsDBNull(w_rs2.rdoColumns("PNHuses1x").Value) Then
            Call GetUsesCmbIdxByDB(CmbPNHuses1x, "", i)
            CmbPNHuses1x.SelectedIndex = i
        Else
            Call GetUsesCmbIdxByDB(CmbPNHuses1x, w_rs2.rdoColumns("PNHuses1x").Value, i)
            CmbPNHuses1x.SelectedIndex = i
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHuses2x").Value) Then
            Call GetUsesCmbIdxByDB(CmbPNHuses2x, "", i)
            CmbPNHuses2x.SelectedIndex = i
        Else
            Call GetUsesCmbIdxByDB(CmbPNHuses2x, w_rs2.rdoColumns("PNHuses2x").Value, i)
            CmbPNHuses2x.SelectedIndex = i
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHuses3x").Value) Then
            Call GetUsesCmbIdxByDB(CmbPNHuses3x, "", i)
            CmbPNHuses3x.SelectedIndex = i
        Else
            Call GetUsesCmbIdxByDB(CmbPNHuses3x, w_rs2.rdoColumns("PNHuses3x").Value, i)
            CmbPNHuses3x.SelectedIndex = i
        End If


        If IsDBNull(w_rs2.rdoColumns("PNHuses4x").Value) Then
            Call GetUsesCmbIdxByDB(CmbPNHuses4x, "", i)
            CmbPNHuses4x.SelectedIndex = i
        Else
            Call GetUsesCmbIdxByDB(CmbPNHuses4x, w_rs2.rdoColumns("PNHuses4x").Value, i)
            CmbPNHuses4x.SelectedIndex = i
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHshasbcdx").Value) Then
            CmbPNHshasbcdx.SelectedIndex = -1
        Else
            ' An empty list means the shape was null or unmatched above, so no sub-code can be
            ' selected.
            If CmbPNHshasbcdx.Items.Count > 0 Then
                Call GetCmbIdxByItemData(CmbPNHshasbcdx, w_rs2.rdoColumns("PNHshasbcdx").Value, Idx3)
                CmbPNHshasbcdx.SelectedIndex = Idx3
            Else
                CmbPNHshasbcdx.SelectedIndex = -1
            End If
        End If

        If IsDBNull(w_rs2.rdoColumns("PNHkidx").Value) Then
            ' A null value is looked up as -1.
            Call GetKidxCmbIdxByDB(CmbPNHkidx, -1, i)
            CmbPNHkidx.SelectedIndex = i
        Else
            Call GetKidxCmbIdxByDB(CmbPNHkidx, w_rs2.rdoColumns("PNHkidx").Value, i)
            CmbPNHkidx.SelectedIndex = i
        End If

        TxtPNHtlcmtx.Text = Trim((w_rs2.rdoColumns("PNHtlcmtx").Value & Space(1)))

        ' The result set is closed before the related parts-list screen is loaded.
        w_rs2.Close()

        If CmbPNHshapex.SelectedIndex >= 0 Then
            ' SelectShapex keeps the shape key of the shown record, or -1 when no shape entry is
            ' selected.
            SelectShapex = CShort(VB6.GetItemData(CmbPNHshapex, CmbPNHshapex.SelectedIndex))
        Else
            SelectShapex = -1
        End If

        '部品表バンプ画面の設定
        Call SetDBToInfSptol(i_tnmk)
        ' The three update flags are reset after the parts-list screen is loaded, so loading it
        ' does not count as a pending edit.
        DoUpdateSPTOLcmtx = False
        DoUpdateSPTOLseflgx = False
        DoUpdateSPTOLprojhtx = False

        DBToGamenSettingNow = False
    End Sub
    
    '-----------------------------------------------
    '機能: モード変数(数値)からモード文字列を取得します
    '
    '引数: ARG1 - モード(数値)
    '戻値: モード文字列
    '備考:
    '-----------------------------------------------
    Public Function GetModeStr(ByRef i_mode As Short) As String
        ' The numbers match the EditMode values tested elsewhere. Any other value leaves the
        ' result as Nothing, the default for a String function.
        Select Case i_mode
            Case 100       '参照
                GetModeStr = MODE_STR_DSP
            Case 200       '追加
                GetModeStr = MODE_STR_ADD
            Case 300       '変更
                GetModeStr = MODE_STR_CHG
            Case 500       '削除
                GetModeStr = MODE_STR_DEL
            Case 400       'コピー
                GetModeStr = MODE_STR_CPY
        End Select

    End Function

    '-----------------------------------------------
    '機能: INIファイルから取得した項目を各コンボボックスに設定します
    '
    '引数: ARG1 - なし
    '戻値: なし
    '備考: 
    '-----------------------------------------------
    Public Sub SetGamenItemsByIniFile()

        Dim i As Short
        Dim Idx As Integer
        Dim key As Short

        ' With a zero count the existing shape entries are kept, because Clear runs only in the
        ' Else branch. Both shape combos store the same key as item data, added in two different
        ' ways.
        If ShapexTblCnt = 0 Then
        Else
            CmbPNHshapex.Items.Clear()
            CmbDIFshapex.Items.Clear()
            For i = 1 To ShapexTblCnt
                CmbDIFshapex.Items.Add(New Compatibility.VB6.ListBoxItem(Trim(ShapexTbl(i).Data), (MyVal(ShapexTbl(i).key))))

                Idx = CmbPNHshapex.Items.Add(Trim(ShapexTbl(i).Data))
                Call VB6.SetItemData(CmbPNHshapex, Idx, MyVal(ShapexTbl(i).key))
            Next
        End If
        Call SetComboHeight(CmbPNHshapex)
        Call SetComboHeight(CmbDIFshapex)


        ' Same rule as for shapes: the size combos keep their old items when the table is empty.
        If RszxTblCnt = 0 Then
        Else
            CmbPNHrszx.Items.Clear()
            CmbDIFrszx.Items.Clear()
            For i = 1 To RszxTblCnt
                Idx = CmbPNHrszx.Items.Add(Trim(RszxTbl(i).Data))
                Call VB6.SetItemData(CmbPNHrszx, Idx, MyVal(RszxTbl(i).key))
                Idx = CmbDIFrszx.Items.Add(Trim(RszxTbl(i).Data))
                Call VB6.SetItemData(CmbDIFrszx, Idx, MyVal(RszxTbl(i).key))
            Next
        End If
        Call SetComboHeight(CmbPNHrszx)
        Call SetComboHeight(CmbDIFrszx)

        ' Unlike shape and size, the uses combos are always cleared, so an empty table leaves them
        ' with no items. All four get the same trimmed texts.
        CmbPNHuses1x.Items.Clear()
        CmbPNHuses2x.Items.Clear()
        CmbPNHuses3x.Items.Clear()
        CmbPNHuses4x.Items.Clear()

        If UsesxTblCnt = 0 Then
        Else
            For i = 1 To UsesxTblCnt
                CmbPNHuses1x.Items.Add(Trim(UsesxTbl(i).Data))
                CmbPNHuses2x.Items.Add(Trim(UsesxTbl(i).Data))
                CmbPNHuses3x.Items.Add(Trim(UsesxTbl(i).Data))
                CmbPNHuses4x.Items.Add(Trim(UsesxTbl(i).Data))
            Next
        End If

        ' When the INI gave no entries, the table is rebuilt from the current option captions with
        ' keys "0" and "1", so later code always sees two entries. Otherwise only entries 1 and 2
        ' are read, and each key is used as the option-button index.
        If AirbswxTblCnt = 0 Then
            AirbswxTbl(2).Data = Trim(OptPNHairbswx(1).Text)
            AirbswxTbl(2).key = "1"
            AirbswxTbl(1).Data = Trim(OptPNHairbswx(0).Text)
            AirbswxTbl(1).key = "0"
            AirbswxTblCnt = 2
        Else
            For i = 1 To 2
                key = MyVal(AirbswxTbl(i).key)
                OptPNHairbswx(key).Text = Trim(AirbswxTbl(i).Data)
            Next
        End If


        ' Same handling as the air option buttons, applied to the ectl option pair.
        If EctlswxTblCnt = 0 Then
            EctlswxTbl(2).Data = Trim(OptPNHectlswx(1).Text)
            EctlswxTbl(2).key = "1"
            EctlswxTbl(1).Data = Trim(OptPNHectlswx(0).Text)
            EctlswxTbl(1).key = "0"
            EctlswxTblCnt = 2
        Else
            For i = 1 To 2
                key = MyVal(EctlswxTbl(i).key)
                OptPNHectlswx(key).Text = Trim(EctlswxTbl(i).Data)
            Next
        End If

        ' Always cleared. Each entry's key goes into item data so that GetKidxCmbIdxByDB can map a
        ' stored value to an index.
        CmbPNHkidx.Items.Clear()

        If KidxTblCnt = 0 Then
        Else
            For i = 1 To KidxTblCnt
                Idx = CmbPNHkidx.Items.Add(Trim(KidxTbl(i).Data))
                Call VB6.SetItemData(CmbPNHkidx, Idx, MyVal(KidxTbl(i).key))
            Next
        End If

        PNHysgxCmb.Items.Clear()

        ' Without INI entries the combo gets UP and DOWN with keys 1 and 2, and the table is
        ' filled to match, so a later call takes the Else branch.
        If YsgxCmbTblCnt = 0 Then
            YsgxCmbTbl(1).key = "1"
            YsgxCmbTbl(1).Data = "UP"
            Idx = PNHysgxCmb.Items.Add(YsgxCmbTbl(1).Data)
            Call VB6.SetItemData(PNHysgxCmb, Idx, MyVal(YsgxCmbTbl(1).key))
            YsgxCmbTbl(2).key = "2"
            YsgxCmbTbl(2).Data = "DOWN"
            Idx = PNHysgxCmb.Items.Add(YsgxCmbTbl(2).Data)
            Call VB6.SetItemData(PNHysgxCmb, Idx, MyVal(YsgxCmbTbl(2).key))
            YsgxCmbTblCnt = 2
        Else
            For i = 1 To YsgxCmbTblCnt
                Idx = PNHysgxCmb.Items.Add(Trim(YsgxCmbTbl(i).Data))
                Call VB6.SetItemData(PNHysgxCmb, Idx, MyVal(YsgxCmbTbl(i).key))
            Next
        End If
    End Sub

    '-----------------------------------------------
    '機能: PNHに関するテキストボックス,コンボボックスをクリアします
    '
    '引数: ARG1 - 形状と機種記号もクリアするか
    '戻値: なし
    '備考:
    '-----------------------------------------------
    Public Sub ClearBasePNHSubItems(ByRef i_shape As Boolean)
        ' The flag marks that the following control changes come from code, not from the user.
        DBToGamenSettingNow = True

        ' When i_shape is False, the shape selection and the code label and text box keep their
        ' contents; only the other items are cleared.
        If i_shape = True Then      '画面上の項目を処理するかをチェック
            CmbPNHshapex.SelectedIndex = -1
            LblPNHtnmk.Text = ""
            TxtPNHtnmk.Text = ""
        End If
        Call ClearOtherItems()

        ' The flag is reset to False regardless of its value on entry.
        DBToGamenSettingNow = False
    End Sub

End Class
