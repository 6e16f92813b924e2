' Rebuilds the machine tree in the MDI form's TreeView from the TB_MACMT table, with one root node
' per machine row. Each row's MACmctx code picks the root's bitmap key and decides which folder
' and item child nodes are built under it. Node keys start with "<" for machines, "#" for folders
' and ">" for items, and each is followed by the padded machine name, the five-digit code, the KDA
' kind and a two-character mark. The form-level flag bTreeHeadclick is reset, and the machine
' named by SelectMcnk is selected once the whole tree exists.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form
	
	Sub CreTreeView1()
		Dim Node1, Node2, Node3 As System.Windows.Forms.TreeNode
		Dim MACHINE As New VB6.FixedLengthString(20)
		Dim NodeKey, ParentKey As String
		Dim NodeTitle As String
		Dim Item_Kind As New VB6.FixedLengthString(5)
		Dim KDA_kind As New VB6.FixedLengthString(5)
		Dim MenteNO, ImageNO As String
		Dim ItemKey, FolderKey As String
		Dim Machine_KR As String
		Dim DspNum As Short
		Dim MacmtSQL As String
		
		' Any runtime error is ignored and execution goes on at the next statement, so a bad row
		' or a failed node add does not stop the rebuild.
		On Error Resume Next
		Err.Clear()
		
        ' Taken together, the conditions drop only codes 50 and 52 through 59: 55 fails all four
        ' tests, while 51 and 60 through 69 pass. Rows come in machine-name order, so root nodes
        ' appear sorted by name.
        MacmtSQL = "select * from TB_MACMT where MACmctx < 50 or MACmctx > 69 or MACmctx = 51 or (MACmctx > 59 and MACmctx < 70) order by MACmcnk"
		MacmtRS = MasinfDB.OpenResultset(MacmtSQL, RDO.ResultsetTypeConstants.rdOpenStatic, RDO.LockTypeConstants.rdConcurReadOnly)
		
		' A return code of 0 or 1 in the first RDO error entry lets the build go on. Any other
		' code shows that entry's description and leaves the existing tree untouched.
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
			
		Else
			MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
			Exit Sub
			
		End If
		
		
		Dim Check_OK As Boolean
        DspNum = 0
        ' The tree is rebuilt from scratch on each call. Under Mono, clearing a selected machine that
        ' is expanded raises AfterCollapse; its mark would make the next real click be skipped.
        TreeView_window.Nodes.Clear()
        bTreeHeadclick = False
		Do Until MacmtRS.EOF
			' The FixedLengthString pads or cuts the name to exactly 20 characters, so "ABC"
			' becomes ABC followed by 17 spaces, and every key built below has the same width in
			' that part.
			MACHINE.Value = Trim(MacmtRS.rdoColumns("MACmcnk").Value & Space(20))
			
			' A row with a null code gets error 30054 with the machine name and no node at all.
			If IsDBNull(MacmtRS.rdoColumns("MACmctx").Value) Then
				ErrArgCnt = 1
                ErrArgTbl(0) = Trim(MACHINE.Value)
				Call DspErrMsg(30054, ErrArgCnt, ErrArgTbl)
			Else
                ' Codes outside 1 to 29999 get error 30055 with the name and the code, and no
                ' node. This means 0 never reaches the Select below, even though its first case
                ' lists 0.
                If MacmtRS.rdoColumns("MACmctx").Value < 1 Or MacmtRS.rdoColumns("MACmctx").Value > 29999 Then
                    ErrArgCnt = 2
                    ErrArgTbl(0) = Trim(MACHINE.Value)
                    ErrArgTbl(1) = Trim(MacmtRS.rdoColumns("MACmctx").Value)
                    Call DspErrMsg(30055, ErrArgCnt, ErrArgTbl)
                Else
                    '機械種類取得
                    Select Case MacmtRS.rdoColumns("MACmctx").Value
                        ' The first matching case wins. A code listed in no case, such as 300,
                        ' gets a single space as its image key.
                        Case 0 To 9, 20 To 29, 81 To 83, 201, 202, 203, 206
                            ImageNO = "NCTVIP.BMP"
                        Case 10 To 19, 160 To 169
                            ImageNO = "APELIO.BMP"
                        Case 30 To 49, 230 To 239, 150 To 159, 241 To 244
                            ImageNO = "LASER.BMP"
                        Case 51, 60 To 69
                            ImageNO = "WC_BEND.BMP"
                        Case 100 To 109, 110 To 119, 130 To 139
                            ImageNO = "ANOTHER.BMP"
                        Case 204                                            'パンチング
                            ImageNO = "NCTVIP.BMP"
                        Case 205                                            'パンチングコンビネーション
                            ImageNO = "NCTVIP.BMP"
                        Case 207 To 208
                            ImageNO = "NCTVIP.BMP"
                            'PDL-S
                        Case 11000 To 11999
                            ImageNO = "Punch-PDL-S.bmp"
                        Case 12000 To 12999
                            ImageNO = "Combination-PDL-S.bmp"
                        Case 13000 To 13999                                 'レーザー
                            ImageNO = "Laser-PDL-S.bmp"
                        Case 20000 To 23999
                            ImageNO = "Punch-PDL-S.bmp"
                        Case 24000 To 27999
                            ImageNO = "Combination-PDL-S.bmp"
                        Case 28000 To 29999                                 'レーザー
                            ImageNO = "Laser-PDL-S.bmp"
                        Case Else
                            ImageNO = Space(1)
                    End Select

                    '機種をローカル変数にセット
                    Call GetMachineKind(MACHINE.Value, MacmtRS.rdoColumns("MACmctx").Value, Item_Kind.Value, KDA_kind.Value)

                    '「その他」機械の中に「韓国」機械があるかを確認する
                    Machine_KR = "--"
                    ' Only machines mapped to ANOTHER.BMP are checked against IsExistInNCPRM. A
                    ' match marks them "OK" with ANOTHER2.BMP. No match marks them "KR", and they
                    ' later get no child nodes. Every other machine carries "--".
                    If Trim(ImageNO) = "ANOTHER.BMP" Then
                        Check_OK = IsExistInNCPRM(MACHINE.Value)
                        If Check_OK = True Then
                            Machine_KR = "OK"
                            ImageNO = "ANOTHER2.BMP"
                        Else
                            Machine_KR = "KR"
                            ImageNO = "ANOTHER.BMP"
                        End If
                    End If

                    '機番を整理
                    MenteNO = VB6.Format(MacmtRS.rdoColumns("MACmctx").Value, New String("0"c, 5))
                    ParentKey = "<" & MACHINE.Value
                    ' Strings.Left changes nothing here, since MACHINE is already exactly 20
                    ' characters. The "<" prefix keeps a machine key apart from folder and item
                    ' keys that share the same body.
                    NodeKey = "<" & Strings.Left(MACHINE.Value, 20) & MenteNO & KDA_kind.Value & Machine_KR
                    NodeTitle = Trim(MACHINE.Value)
                    ' Root nodes take bitmap names as image keys, while child nodes below use
                    ' image indexes 0 and 1 for folders and 2 and 3 for items.
                    Node1 = TreeView_window.Nodes.Add(NodeKey, NodeTitle, ImageNO, ImageNO)

                    ' A blank SelectMcnk means nothing is selected after the rebuild. If several
                    ' rows match the name, the last matching root is kept.
                    If Trim(SelectMcnk) = "" Then
                    Else
                        If Trim(SelectMcnk) = Trim(MACHINE.Value) Then
                            Node3 = Node1
                            DspNum = -1
                        End If
                    End If

                    'NCの有無で判断
                    If MacmtRS.rdoColumns("MACmctx").Value = 51 Or (MacmtRS.rdoColumns("MACmctx").Value > 59 And MacmtRS.rdoColumns("MACmctx").Value < 70) Then
                    Else
                        If Machine_KR = "KR" Then
                            'do nothing
                        Else
                            '以降はNC有りの場合
                            NodeTitle = ITEM_MACMT_INF
                            ' The folder and the first item inside it use the same title, but
                            ' their "#" and ">" prefixes keep the two keys distinct.
                            FolderKey = "#" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                            Node2 = Node1.Nodes.Add(FolderKey, NodeTitle, 0, 1)
                            '機番メンテ
                            NodeTitle = ITEM_MACMT_INF
                            ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                            Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)

                            ' The laser head item is added only for kinds APE1, APE2 and LASR.
                            ' LIBR gets the library item instead, VLLS gets the shaft item, and
                            ' SNGH or any other kind gets none here.
                            If Trim(Item_Kind.Value) = "APE1" Or Trim(Item_Kind.Value) = "APE2" Or _
                                Trim(Item_Kind.Value) = "LASR" Then
                                NodeTitle = ITEM_LASHD_INF
                                ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                                Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)
                            Else
                                If Trim(Item_Kind.Value) = "LIBR" Then
                                    NodeTitle = ITEM_LIBRA_INF
                                    ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                                    Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)
                                ElseIf Trim(Item_Kind.Value) = "SNGH" Then
                                    'do nothing
                                ElseIf Trim(Item_Kind.Value) = "VLLS" Then
                                    NodeTitle = ITEM_L_SHA_INF
                                    ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                                    Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)
                                End If
                            End If
                            'NC情報メンテ
                            NodeTitle = ITEM_NC_INF
                            ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                            ' The NC info item hangs directly under the machine. Node2 is
                            ' reassigned here, so later folder items must not be added to Node2
                            ' until it is set to the next folder.
                            Node2 = Node1.Nodes.Add(ItemKey, NodeTitle, 2, 3)

                            '外形座標メンテ
                            NodeTitle = ITEM_AROUND_INF
                            FolderKey = "#" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                            ' From here until ZENGO, every item is added into this
                            ' outline-coordinate folder.
                            Node2 = Node1.Nodes.Add(FolderKey, NodeTitle, 0, 1)
                            If Trim(Item_Kind.Value) = "LIBR" Then
                                'do nothing
                            Else
                                'クランプ設定メンテ
                                NodeTitle = ITEM_CLUMP_INF
                                ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                                Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)

                            End If
                            ' LIBR machines get the ITEM_REPOCYL_INF item in place of the holder
                            ' item, and they skip the clamp, wshot and takeout items.
                            If Trim(Item_Kind.Value) = "LIBR" Then
                                NodeTitle = ITEM_REPOCYL_INF
                                ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                                Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)
                            Else
                                NodeTitle = ITEM_HOLDR_INF
                                ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                                Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)
                            End If

                            If Trim(Item_Kind.Value) = "LIBR" Then
                                'do nothing
                            Else
                                NodeTitle = ITEM_WSHOT_INF
                                ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                                Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)

                            End If
                            ' The tap-in item is left out for "OK" machines and for the laser
                            ' ranges 30–49, 230–239, 241–244 and 13000–13999. It is also left out
                            ' for 24000–27999, even though that range shows the combination image.
                            ' For example, code 25000 gets no tap-in, while code 12500, whose
                            ' image is the same, does get one.
                            If Machine_KR = "OK" Or _
                                (MacmtRS.rdoColumns("MACmctx").Value >= 30 And MacmtRS.rdoColumns("MACmctx").Value <= 49) Or _
                                (MacmtRS.rdoColumns("MACmctx").Value >= 241 And MacmtRS.rdoColumns("MACmctx").Value <= 244) Or _
                                (MacmtRS.rdoColumns("MACmctx").Value >= 230 And MacmtRS.rdoColumns("MACmctx").Value <= 239) Or _
                                (MacmtRS.rdoColumns("MACmctx").Value >= 13000 And MacmtRS.rdoColumns("MACmctx").Value <= 13999) Or _
                                (MacmtRS.rdoColumns("MACmctx").Value >= 24000 And MacmtRS.rdoColumns("MACmctx").Value <= 27999) Then
                            Else
                                'タップインメンテ
                                NodeTitle = ITEM_TAPIN_INF
                                ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                                Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)
                            End If
                            If Trim(Item_Kind.Value) = "LIBR" Then
                                'do nothing
                            Else
                                NodeTitle = ITEM_TAKEOUT_INF
                                ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                                Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)

                            End If
                            If Trim(Item_Kind.Value) = "APE1" Or Trim(Item_Kind.Value) = "APE2" Or _
                                Trim(Item_Kind.Value) = "LASR" Then

                                NodeTitle = ITEM_TRNPT_INF
                                ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                                Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)

                            End If
                            'IJP/MJC
                            NodeTitle = ITEM_IJP_INF
                            ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                            Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)
                            NodeTitle = ITEM_MJC_INF
                            ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                            Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)

                            If Trim(Item_Kind.Value) = "LASR" Then
                                NodeTitle = ITEM_LASHDOVS_INF
                                ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                                Node2.Nodes.Add(ItemKey, NodeTitle, 2, 3)
                            End If

                            ' ZENGO, and for APE1, APE2 and LASR also HASSINKI and SETUDAN, are
                            ' items directly under the machine node, not inside a folder.
                            NodeTitle = ITEM_ZENGO_INF
                            ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                            Node2 = Node1.Nodes.Add(ItemKey, NodeTitle, 2, 3)

                            If Trim(Item_Kind.Value) = "APE1" Or Trim(Item_Kind.Value) = "APE2" Or _
                                Trim(Item_Kind.Value) = "LASR" Then
                                NodeTitle = ITEM_HASSINKI_INF
                                ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                                Node2 = Node1.Nodes.Add(ItemKey, NodeTitle, 2, 3)
                                NodeTitle = ITEM_SETUDAN_INF
                                ItemKey = ">" & MACHINE.Value & MenteNO & KDA_kind.Value & Machine_KR & NodeTitle
                                Node2 = Node1.Nodes.Add(ItemKey, NodeTitle, 2, 3)
                            End If

                        End If
                    End If
                End If
            End If

            ' Without this call the loop would never reach EOF, because rows that raised an error
            ' are skipped only through this step.
            MacmtRS.MoveNext()
		Loop 
		
		' The resultset is closed only after every row has been turned into nodes.
		MacmtRS.Close()

        ' Setting SelectedNode raises the tree's selection events for the selected machine's node.
        If DspNum = -1 Then
            ' Selection is applied after the loop so that it finds the full tree in place. Node3
            ' is set only when DspNum was set to -1.
            TreeView_window.SelectedNode = Node3
        End If

    End Sub
End Class
