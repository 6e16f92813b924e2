' Fills the PNHGrid flex grid with punch records read from TB_PUNCH. CrePNHGrid builds a filtered
' query from the shape and range combos and the name text box, then walks the forward-only result
' set. For each record with a non-blank PNHtnmk it adds a grid row, points the shared CurRS at the
' result set and calls CrePunchGridDetail to fill that row's cells. CrePunchGridDetail turns coded
' columns into display text through the Get...StrOfDB lookups and numeric columns through
' DecimalFormat. Afterwards CrePNHGrid enables or disables the edit and print commands, picks the
' row matching SelectTnmk and hands it to DoGridSelected.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Writes the current record of CurRS into grid row i_rows - 1, so CurRS must already sit on
	''' that record and the caller passes the row count right after adding a row. Columns 0 through
	''' 20 are each overwritten, with "" for a null column.
	''' </summary>
	Public Sub CrePunchGridDetail(ByRef i_rows As Short)
        Dim e_rows As Short
        ' With the header row plus one added row, Rows is 2, so e_rows is 1, the first data row.
        e_rows = i_rows - 1
        PNHGrid.set_ColAlignment(0, 1)
        ' There is no null check here; CrePNHGrid calls this only for records whose PNHtnmk is not
        ' blank.
        PNHGrid.set_TextMatrix(e_rows, 0, VB.Trim(CurRS.rdoColumns("PNHtnmk").Value))
        ' sWork is shared by every lookup column below. If a lookup throws, its cell gets whatever
        ' sWork held before; the range column starts from blank.
        Dim sWork As String
        If VB.IsDBNull(CurRS.rdoColumns("PNHshapex").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 1, "")
        Else
            Dim work1 As RDO.rdoColumn
            Dim work2 As Short
            Try
                work1 = CurRS.rdoColumns("PNHshapex")
                ' The column value is copied into a Short for the lookup and then written back to
                ' the column; a value that does not convert to Short throws and is caught below.
                work2 = work1.Value
                Call GetShapexStrOfDB(work2, sWork)
                work1.Value = work2
            Catch expt As Exception
                'Nothing Process
            End Try
            PNHGrid.set_TextMatrix(e_rows, 1, sWork)
        End If

        If VB.IsDBNull(CurRS.rdoColumns("PNHrszx").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 2, "")
        Else
            Dim work1 As RDO.rdoColumn
            Dim work2 As Short
            sWork = ""
            Try
                work1 = CurRS.rdoColumns("PNHrszx")
                work2 = work1.Value
                Call GetRszxStrOfDB(work2, sWork)
                work1.Value = work2
            Catch expt As Exception
                'Nothing Process
            End Try
            PNHGrid.set_TextMatrix(e_rows, 2, sWork)
        End If

        PNHGrid.set_ColAlignment(3, 7)
        If VB.IsDBNull(CurRS.rdoColumns("PNHxsgx").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 3, "")
        Else
            ' Columns 3 to 6 pass 3 and the global gl_keta to DecimalFormat, so changing gl_keta
            ' changes all four columns at once.
            PNHGrid.set_TextMatrix(e_rows, 3, DecimalFormat(CurRS.rdoColumns("PNHxsgx"), 3, gl_keta))
        End If
        PNHGrid.set_ColAlignment(4, 7)
        If VB.IsDBNull(CurRS.rdoColumns("PNHysgx").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 4, "")
        Else
            PNHGrid.set_TextMatrix(e_rows, 4, DecimalFormat(CurRS.rdoColumns("PNHysgx"), 3, gl_keta))
        End If
        PNHGrid.set_ColAlignment(5, 7)
        If VB.IsDBNull(CurRS.rdoColumns("PNHrsgx").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 5, "")
        Else
            PNHGrid.set_TextMatrix(e_rows, 5, DecimalFormat(CurRS.rdoColumns("PNHrsgx"), 3, gl_keta))
        End If
        PNHGrid.set_ColAlignment(6, 7)
        If VB.IsDBNull(CurRS.rdoColumns("PNHtlangx").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 6, "")
        Else
            PNHGrid.set_TextMatrix(e_rows, 6, DecimalFormat(CurRS.rdoColumns("PNHtlangx"), 3, gl_keta))
        End If

        PNHGrid.set_ColAlignment(7, 4)
        If VB.IsDBNull(CurRS.rdoColumns("PNHuses1x").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 7, "")
        Else
            Dim work1 As RDO.rdoColumn
            Dim work2 As String
            Try
                work1 = CurRS.rdoColumns("PNHuses1x")
                ' PNHuses1x to PNHuses4x all go through the same GetUsesxStrOfDB lookup and are
                ' read as String rather than Short.
                work2 = work1.Value
                Call GetUsesxStrOfDB(work2, sWork)
                work1.Value = work2
            Catch expt As Exception
                'Nothing Process
            End Try
            PNHGrid.set_TextMatrix(e_rows, 7, sWork)
        End If

        PNHGrid.set_ColAlignment(8, 4)
        If VB.IsDBNull(CurRS.rdoColumns("PNHuses2x").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 8, "")
        Else
            Dim work1 As RDO.rdoColumn
            Dim work2 As String
            Try
                work1 = CurRS.rdoColumns("PNHuses2x")
                work2 = work1.Value
                Call GetUsesxStrOfDB(work2, sWork)
                work1.Value = work2
            Catch expt As Exception
                'Nothing Process
            End Try
            PNHGrid.set_TextMatrix(e_rows, 8, sWork)
        End If

        PNHGrid.set_ColAlignment(9, 4)
        If VB.IsDBNull(CurRS.rdoColumns("PNHuses3x").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 9, "")
        Else
            Dim work1 As RDO.rdoColumn
            Dim work2 As String
            Try
                work1 = CurRS.rdoColumns("PNHuses3x")
                work2 = work1.Value
                Call GetUsesxStrOfDB(work2, sWork)
                work1.Value = work2
            Catch expt As Exception
                'Nothing Process
            End Try
            PNHGrid.set_TextMatrix(e_rows, 9, sWork)
        End If

        PNHGrid.set_ColAlignment(10, 4)
        If VB.IsDBNull(CurRS.rdoColumns("PNHuses4x").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 10, "")
        Else
            Dim work1 As RDO.rdoColumn
            Dim work2 As String
            Try
                work1 = CurRS.rdoColumns("PNHuses4x")
                work2 = work1.Value
                Call GetUsesxStrOfDB(work2, sWork)
                work1.Value = work2
            Catch expt As Exception
                'Nothing Process
            End Try
            PNHGrid.set_TextMatrix(e_rows, 10, sWork)
        End If

        PNHGrid.set_ColAlignment(11, 4)
        If VB.IsDBNull(CurRS.rdoColumns("PNHairbswx").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 11, "")
        Else
            Dim work1 As RDO.rdoColumn
            Dim work2 As Short
            Try
                work1 = CurRS.rdoColumns("PNHairbswx")
                work2 = work1.Value
                Call GetAirbswxStrOfDB(work2, sWork)
                work1.Value = work2
            Catch expt As Exception
                'Nothing Process
            End Try
            PNHGrid.set_TextMatrix(e_rows, 11, sWork)
        End If

        PNHGrid.set_ColAlignment(12, 4)
        ' Both PNHshapex and PNHshasbcdx are needed because the lookup takes the pair; if either
        ' is null this cell is blank even when column 1 shows a shape.
        If VB.IsDBNull(CurRS.rdoColumns("PNHshapex").Value) Or VB.IsDBNull(CurRS.rdoColumns("PNHshasbcdx").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 12, "")
        Else
            Dim work_shap As RDO.rdoColumn
            Dim work_sasb As RDO.rdoColumn
            Dim work_shap2 As Short
            Dim work_sasb2 As Short
            Try
                work_shap = CurRS.rdoColumns("PNHshapex")
                work_shap2 = work_shap.Value
                work_sasb = CurRS.rdoColumns("PNHshasbcdx")
                work_sasb2 = work_sasb.Value
                Call GetShasbcdxStrOfDB(work_shap2, work_sasb2, sWork)
                ' Both values are written back only after the lookup returns; a throw on either
                ' read skips the lookup and leaves sWork unchanged.
                work_sasb.Value = work_sasb2
                work_shap.Value = work_shap2
            Catch expt As Exception
                'Nothing Process
            End Try
            PNHGrid.set_TextMatrix(e_rows, 12, sWork)
        End If
        PNHGrid.set_ColAlignment(13, 7)
        If VB.IsDBNull(CurRS.rdoColumns("PNHvipmcdx").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 13, "")
        Else
            ' Columns 13 and 17 pass 0 as the third argument instead of gl_keta, and column 16
            ' passes 1 and 0.
            PNHGrid.set_TextMatrix(e_rows, 13, DecimalFormat(CurRS.rdoColumns("PNHvipmcdx"), 3, 0))
        End If
        PNHGrid.set_ColAlignment(14, 1)
        ' Appending a space before Trim turns a null column into "" because VB's & operator treats
        ' DBNull as an empty string, so this column needs no IsDBNull test; columns 18 and 20 use
        ' the same pattern.
        PNHGrid.set_TextMatrix(e_rows, 14, VB.Trim(CurRS.rdoColumns("PNHsltnmx").Value & VB.Space(1)))
        PNHGrid.set_ColAlignment(15, 4)
        If VB.IsDBNull(CurRS.rdoColumns("PNHectlswx").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 15, "")
        Else
            Dim work1 As RDO.rdoColumn
            Dim work2 As Short
            Try
                work1 = CurRS.rdoColumns("PNHectlswx")
                work2 = work1.Value
                Call GetEctlswxStrOfDB(work2, sWork)
                work1.Value = work2
            Catch expt As Exception
                'Nothing Process
            End Try
            PNHGrid.set_TextMatrix(e_rows, 15, sWork)
        End If

        PNHGrid.set_ColAlignment(16, 7)
        If VB.IsDBNull(CurRS.rdoColumns("PNHaxspedx").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 16, "")
        Else
            PNHGrid.set_TextMatrix(e_rows, 16, DecimalFormat(CurRS.rdoColumns("PNHaxspedx"), 1, 0))
        End If
        PNHGrid.set_ColAlignment(17, 7)
        If VB.IsDBNull(CurRS.rdoColumns("PNHudclmcdx").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 17, "")
        Else
            PNHGrid.set_TextMatrix(e_rows, 17, DecimalFormat(CurRS.rdoColumns("PNHudclmcdx"), 3, 0))
        End If

        PNHGrid.set_ColAlignment(18, 7)
        PNHGrid.set_TextMatrix(e_rows, 18, VB.Trim(CurRS.rdoColumns("PNHtbarcdx").Value & VB.Space(1)))
        PNHGrid.set_ColAlignment(19, 4)
        If VB.IsDBNull(CurRS.rdoColumns("PNHkidx").Value) Then
            PNHGrid.set_TextMatrix(e_rows, 19, "")
        Else
            Dim work1 As RDO.rdoColumn
            Dim work2 As Short
            Try
                work1 = CurRS.rdoColumns("PNHkidx")
                work2 = work1.Value
                Call GetKidxStrOfDB(work2, sWork)
                work1.Value = work2
            Catch expt As Exception
                'Nothing Process
            End Try
            PNHGrid.set_TextMatrix(e_rows, 19, sWork)
        End If

        PNHGrid.set_ColAlignment(20, 1)
        PNHGrid.set_TextMatrix(e_rows, 20, VB.Trim(CurRS.rdoColumns("PNHtlcmtx").Value & VB.Space(1)))

    End Sub

	Public Function GetTnmkOnSelectedRow(ByRef i_row As Short) As String
		' Column 0 holds the trimmed PNHtnmk written by CrePunchGridDetail, and it is blank for
		' the empty placeholder row that CrePNHGrid leaves when nothing matches.
		GetTnmkOnSelectedRow = VB.Trim(PNHGrid.get_TextMatrix(i_row, 0))
	End Function
	
	''' <summary>
	''' Rebuilds the whole grid from TB_PUNCH using the current search controls, then restores the
	''' selection to the row named by SelectTnmk.
	''' </summary>
	Public Sub CrePNHGrid()
		
		' Under On Error Resume Next a failing statement is skipped and the next one runs, so
		' errors in the loop or the control updates do not stop the rebuild.
		On Error Resume Next
		
		Err.Clear()
		
		Dim p_rows_ch As Boolean
		
		Dim SelectSQL As String
		Dim selectwhere As String
		Dim selectand As String
		Dim selectand1 As String
		Dim tnmk_w As String
		Dim SelectAnd2 As String
		
		' Index 0 in both combos means no filter. Any other entry contributes its ItemData value
		' as the code to match, so ItemData 3 gives " PNHshapex = 3".
		If PNHSeaShapeCmb.SelectedIndex = 0 Then
			SelectAnd2 = ""
		Else
			SelectAnd2 = " PNHshapex = " & VB6.GetItemData(PNHSeaShapeCmb, PNHSeaShapeCmb.SelectedIndex)
		End If
		
		If PNHSeaRangeCmb.SelectedIndex = 0 Then
			selectand1 = ""
		Else
			selectand1 = " PNHrszx = " & VB6.GetItemData(PNHSeaRangeCmb, PNHSeaRangeCmb.SelectedIndex)
		End If
		
		' A name of "*" or blank means no name filter. Otherwise ReplaceWildCard converts the text
		' for LIKE, and single quotes are doubled so the value stays inside the SQL string
		' literal.
		If VB.Trim(PNHSeaTnmkTxt.Text) = "*" Or VB.Trim(PNHSeaTnmkTxt.Text) = "" Then
			tnmk_w = ""
		Else
			tnmk_w = " PNHtnmk like '" & VB.Replace(ReplaceWildCard((PNHSeaTnmkTxt.Text)), "'", "''") & "'"
		End If
		
		' selectand goes between the shape and range conditions and selectwhere goes before the
		' name condition; each becomes " and " only when conditions stand on both sides. With
		' shape and name set but no range, selectand is "" and selectwhere is " and ", giving "
		' where  PNHshapex = 3 and  PNHtnmk like '...'".
		If SelectAnd2 = "" Then
			selectand = ""
			If selectand1 = "" Then
				If tnmk_w = "" Then
					selectwhere = ""
				Else
					selectwhere = ""
				End If
			Else
				If tnmk_w = "" Then
					selectwhere = ""
				Else
					selectwhere = " and "
				End If
			End If
		Else
			If selectand1 = "" Then
				selectand = ""
				If tnmk_w = "" Then
					selectwhere = ""
				Else
					selectwhere = " and "
				End If
			Else
				selectand = " and "
				If tnmk_w = "" Then
					selectwhere = ""
				Else
					selectwhere = " and "
				End If
			End If
		End If
		
		If SelectAnd2 = "" And selectand1 = "" And tnmk_w = "" Then
			SelectSQL = ""
		Else
			SelectSQL = " where " & SelectAnd2 & selectand & selectand1 & selectwhere & tnmk_w
		End If
		
		' Rows come back sorted by PNHtnmk, which is the order the grid shows.
		SelectSQL = "select * from TB_PUNCH " & SelectSQL & " order by PNHtnmk"
		
		'DB操作
		PunchRS = MasinfDB.OpenResultset(SelectSQL, RDO.ResultsetTypeConstants.rdOpenForwardOnly, RDO.LockTypeConstants.rdConcurReadOnly)
		' Only SQL return codes 0 and 1 count as success; anything else shows message 32000 and
		' exits before the grid is cleared, so the old rows stay.
		If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
		Else
			ErrArgCnt = 0
			DspErrMsg(32000, ErrArgCnt, ErrArgTbl)
			Exit Sub
		End If
		
		' Drops every data row and keeps only the header; SelectRowPNH defaults to the first data
		' row until a match is found.
		PNHGrid.Rows = 1
		p_rows_ch = False
		SelectRowPNH = 1
		
		
		While Not PunchRS.EOF
			' Records with a null or blank PNHtnmk are skipped and get no grid row.
			If VB.Trim(PunchRS.rdoColumns("PNHtnmk").Value & VB.Space(1)) <> "" Then
				tnmk_w = VB.Trim(CType(PunchRS.rdoColumns("PNHtnmk").Value, String))
				PNHGrid.Rows = PNHGrid.Rows + 1
				PNHGrid.set_RowHeight(PNHGrid.Rows - 1, 250)
				
				' CrePunchGridDetail reads from CurRS, so CurRS must point at PunchRS before the
				' call; passing the new row count makes it write the row just added.
				CurRS = PunchRS
				CrePunchGridDetail(CShort(PNHGrid.Rows))
				
				p_rows_ch = True
				
				'選択された船体符号の行を調べる
				If tnmk_w = SelectTnmk Then
					' If several rows share the name, the last one wins.
					SelectRowPNH = CShort(PNHGrid.Rows - 1)
				End If
			End If
			PunchRS.MoveNext()
		End While
		
		PunchRS.Close()
		
		If p_rows_ch = True Then
			' When EditMode is 100, the commands are enabled according to the user's permission
			' flags; otherwise their state is left as it was. Toolbar buttons 3, 4 and 6 mirror
			' the change, delete and print-out menu items.
			If EditMode = 100 Then
				E_Chg.Enabled = UserCanChgFlg
				E_Del.Enabled = UserCanDelFlg
				F_PrintPrev.Enabled = UserCanPrtFlg
				F_PrintOut.Enabled = UserCanPrtFlg
				Toolbar1.Buttons(CShort(3)).Enabled = E_Chg.Enabled
				Toolbar1.Buttons(CShort(4)).Enabled = E_Del.Enabled
				Toolbar1.Buttons(CShort(6)).Enabled = F_PrintOut.Enabled
			End If
		Else
			' With no matching record, one empty data row is kept under the header so row 1 still
			' exists for selection. Editing and printing are disabled whatever the EditMode.
			PNHGrid.Rows = 2
			E_Chg.Enabled = False
			E_Del.Enabled = False
			F_PrintPrev.Enabled = False
			F_PrintOut.Enabled = False
			Toolbar1.Buttons(CShort(3)).Enabled = E_Chg.Enabled
			Toolbar1.Buttons(CShort(4)).Enabled = E_Del.Enabled
			Toolbar1.Buttons(CShort(6)).Enabled = F_PrintOut.Enabled
		End If
		
		PNHGrid.FixedRows = 1
		
		' When no name was selected before, row 1 is selected and its name becomes SelectTnmk,
		' which is blank for the placeholder row. A non-blank SelectTnmk that matched no row
		' leaves SelectRowPNH at 1 without changing SelectTnmk.
		If VB.Trim(SelectTnmk) = "" Then
			SelectRowPNH = 1
			SelectTnmk = Me.PNHGrid.get_TextMatrix(SelectRowPNH, 0)
		End If
		
		DoGridSelected(PNHGrid, SelectRowPNH)
		
		
	End Sub
End Class
