' Writes machine settings held in LibraForm and TakeOutForm back to seven tables through the
' shared MasinfDB connection, or deletes a machine's rows from them. Each function takes the same
' path: it builds a select on its table, opens it as an editable RDO resultset and checks the
' first RDO error's return code. It then acts by mode: 300 copies form control values into the
' machine's rows, 500 deletes every selected row, and 200 changes nothing. Mode 300 reads whatever
' the form controls hold when it is called. Any other mode value runs the filtered select and
' changes nothing.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MDIForm1
    Inherits System.Windows.Forms.Form
    '********************************************************************
    'LIBRALIST window control module
    '********************************************************************

    Public Function UpdateTB_LB_SHAFT(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        ' Any runtime error is skipped and the next statement runs, so a failed Edit, Update or
        ' Delete does not stop the loop, but the result then stays False.
        On Error Resume Next

        Dim sSql, sqlColumn, sqlTable As String
        Dim MasRs As RDO.rdoResultset
        ' The result stays False when mode 300 finds no row for the machine or an error follows
        ' the open check. Every other path, including the message box path, ends True.
        UpdateTB_LB_SHAFT = False
        ' Only the table name differs between these functions; the filter column Mac_name is the
        ' same in all of them.
        sqlTable = "TB_LB_SHAFT"
        sqlColumn = "Mac_name"

        ' Create Sql message
        If i_mode = 200 Then
            ' Mode 200 selects the whole table without a filter, because that mode only opens and
            ' closes it.
            sSql = "select * from " & sqlTable
        Else
            ' Appending a space before Trim turns a Nothing name into an empty literal instead of
            ' failing. Doubling single quotes keeps a name such as A'B inside the literal. For
            ' example, " M1 " gives where Mac_name = 'M1' order by Shaft_name.
            sSql = "select * from " & sqlTable & " where " & sqlColumn & " = " & "'" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "'" & " order by Shaft_name "
        End If
        ' The dynamic cursor with concurrency locking is what lets the later Edit, Update and
        ' Delete calls change rows in place.
        MasRs = MasinfDB.OpenResultset(sSql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        ' Return codes 0 and 1 of the first RDO error count as a good open. Any other code shows
        ' that error's description and leaves at once, before any row is touched.
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_LB_SHAFT = True
            Exit Function
        End If
        ' This discards errors raised while opening, so the closing Err.Number test reflects only
        ' the mode's work and the Close.
        Err.Clear()
        ' Mode 200 falls straight through to Close, so its result depends only on whether Close
        ' raised an error.
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
            ' An update for a machine with no rows returns False here; no row is inserted.
            If MasRs.EOF Then
                MasRs.Close()
                UpdateTB_LB_SHAFT = False
                Exit Function
            End If
            ' Each of the machine's rows is visited in Shaft_name order. A row is matched to its
            ' text boxes by its trimmed Shaft_name, so a stored 'CF ' takes the SHAFTCF fields.
            Do Until MasRs.EOF
                MasRs.Edit()
                If Trim(MasRs.rdoColumns("Shaft_name").Value) = "X" Then
                    MasRs.rdoColumns("Origin").Value = MyVal(LibraForm.SHAFTXOriginTxt.Text)
                    MasRs.rdoColumns("Minus_OT").Value = MyVal(LibraForm.SHAFTXMinus_OTTxt.Text)
                    MasRs.rdoColumns("Stroke").Value = MyVal(LibraForm.SHAFTXStrokeTxt.Text)
                    MasRs.rdoColumns("Plus_OT").Value = MyVal(LibraForm.SHAFTXPlus_OTTxt.Text)
                ElseIf Trim(MasRs.rdoColumns("Shaft_name").Value) = "A" Then
                    MasRs.rdoColumns("Origin").Value = MyVal(LibraForm.SHAFTAOriginTxt.Text)
                    MasRs.rdoColumns("Minus_OT").Value = MyVal(LibraForm.SHAFTAMinus_OTTxt.Text)
                    MasRs.rdoColumns("Stroke").Value = MyVal(LibraForm.SHAFTAStrokeTxt.Text)
                    MasRs.rdoColumns("Plus_OT").Value = MyVal(LibraForm.SHAFTAPlus_OTTxt.Text)
                ElseIf Trim(MasRs.rdoColumns("Shaft_name").Value) = "Y" Then
                    MasRs.rdoColumns("Origin").Value = MyVal(LibraForm.SHAFTYOriginTxt.Text)
                    MasRs.rdoColumns("Minus_OT").Value = MyVal(LibraForm.SHAFTYMinus_OTTxt.Text)
                    MasRs.rdoColumns("Stroke").Value = MyVal(LibraForm.SHAFTYStrokeTxt.Text)
                    MasRs.rdoColumns("Plus_OT").Value = MyVal(LibraForm.SHAFTYPlus_OTTxt.Text)
                ElseIf Trim(MasRs.rdoColumns("Shaft_name").Value) = "CF" Then
                    MasRs.rdoColumns("Origin").Value = MyVal(LibraForm.SHAFTCFOriginTxt.Text)
                    MasRs.rdoColumns("Minus_OT").Value = MyVal(LibraForm.SHAFTCFMinus_OTTxt.Text)
                    MasRs.rdoColumns("Stroke").Value = MyVal(LibraForm.SHAFTCFStrokeTxt.Text)
                    MasRs.rdoColumns("Plus_OT").Value = MyVal(LibraForm.SHAFTCFPlus_OTTxt.Text)
                ElseIf Trim(MasRs.rdoColumns("Shaft_name").Value) = "CR" Then
                    MasRs.rdoColumns("Origin").Value = MyVal(LibraForm.SHAFTCROriginTxt.Text)
                    MasRs.rdoColumns("Minus_OT").Value = MyVal(LibraForm.SHAFTCRMinus_OTTxt.Text)
                    MasRs.rdoColumns("Stroke").Value = MyVal(LibraForm.SHAFTCRStrokeTxt.Text)
                    MasRs.rdoColumns("Plus_OT").Value = MyVal(LibraForm.SHAFTCRPlus_OTTxt.Text)
                End If
                ' A row whose name is none of X, A, Y, CF or CR is still edited and updated, but
                ' with its values unchanged.
                MasRs.Update()
                MasRs.MoveNext()
            Loop
        ElseIf i_mode = 500 Then
            ' Each pass deletes the current row and then moves past it until the resultset reaches
            ' EOF.
            Do Until MasRs.EOF
                MasRs.Delete()
                MasRs.MoveNext()
            Loop
        End If
        MasRs.Close()
        ' Because Resume Next let every statement run, a nonzero Err.Number here means something
        ' after the Err.Clear failed. A failure before the last statement may already have been
        ' cleared by a later successful one.
        If Err.Number = 0 Then UpdateTB_LB_SHAFT = True
    End Function
    ''' <summary>
    ''' This follows the same flow as UpdateTB_LB_SHAFT, but its filtered select has no ordering and
    ''' mode 300 writes a single row.
    ''' </summary>
    Public Function UpdateTB_LB_SLIDE_CLAMP(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next

        Dim sSql, sqlColumn, sqlTable As String
        Dim MasRs As RDO.rdoResultset
        UpdateTB_LB_SLIDE_CLAMP = False
        sqlTable = "TB_LB_SLIDE_CLAMP"
        sqlColumn = "Mac_name"

        ' Create Sql message
        If i_mode = 200 Then
            sSql = "select * from " & sqlTable
        Else
            sSql = "select * from " & sqlTable & " where " & sqlColumn & " = " & "'" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
        End If
        MasRs = MasinfDB.OpenResultset(sSql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_LB_SLIDE_CLAMP = True
            Exit Function
        End If
        Err.Clear()
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
            If MasRs.EOF Then
                MasRs.Close()
                UpdateTB_LB_SLIDE_CLAMP = False
                Exit Function
            End If
            ' Only the first row returned for the machine is edited; any further rows of that
            ' machine keep their values.
            MasRs.Edit()
            MasRs.rdoColumns("Stroke_head").Value = MyVal(LibraForm.SLID_CLUMPStrock_headTxt.Text)
            ' Space_1 to Space_3 are taken from items 1 to 3 of the SLIDE_CLUMPSpaceTxt control
            ' array.
            MasRs.rdoColumns("Space_1").Value = MyVal(LibraForm.SLIDE_CLUMPSpaceTxt.Item(1).Text)
            MasRs.rdoColumns("Space_2").Value = MyVal(LibraForm.SLIDE_CLUMPSpaceTxt.Item(2).Text)
            MasRs.rdoColumns("Space_3").Value = MyVal(LibraForm.SLIDE_CLUMPSpaceTxt.Item(3).Text)
            MasRs.Update()
        ElseIf i_mode = 500 Then
            Do Until MasRs.EOF
                MasRs.Delete()
                MasRs.MoveNext()
            Loop
        End If
        MasRs.Close()
        If Err.Number = 0 Then UpdateTB_LB_SLIDE_CLAMP = True
    End Function
    ''' <summary>
    ''' This has the same structure as UpdateTB_LB_SLIDE_CLAMP; mode 300 fills the first matching
    ''' row from the UL_INF controls on LibraForm.
    ''' </summary>
    Public Function UpdateTB_LB_UL_INF(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next

        Dim sSql, sqlColumn, sqlTable As String
        Dim MasRs As RDO.rdoResultset
        UpdateTB_LB_UL_INF = False
        sqlTable = "TB_LB_UL_INF"
        sqlColumn = "Mac_name"

        ' Create Sql message
        If i_mode = 200 Then
            sSql = "select * from " & sqlTable
        Else
            sSql = "select * from " & sqlTable & " where " & sqlColumn & " = " & "'" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
        End If
        MasRs = MasinfDB.OpenResultset(sSql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_LB_UL_INF = True
            Exit Function
        End If
        Err.Clear()
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
            If MasRs.EOF Then
                MasRs.Close()
                UpdateTB_LB_UL_INF = False
                Exit Function
            End If
            MasRs.Edit()
            ' With nothing chosen, SelectedIndex is -1, so Kind is stored as 0 rather than reading
            ' item data at an invalid index.
            If LibraForm.UL_INFKindCmb.SelectedIndex >= 0 Then
                ' Kind holds the item data attached to the chosen entry, not the text shown in the
                ' combo.
                MasRs.rdoColumns("Kind").Value = VB6.GetItemData(LibraForm.UL_INFKindCmb, LibraForm.UL_INFKindCmb.SelectedIndex)
            Else
                MasRs.rdoColumns("Kind").Value = 0
            End If
            MasRs.rdoColumns("End_Std_Ps").Value = MyVal(LibraForm.UL_INFEnd_Std_PsTxt.Text)
            MasRs.rdoColumns("Center_Std_Ps").Value = MyVal(LibraForm.UL_INFCenter_Std_PsTxt.Text)
            MasRs.rdoColumns("Tip_Std_Ps").Value = MyVal(LibraForm.UL_INFTipStd_PsTxt.Text)
            MasRs.rdoColumns("UL_Safety").Value = MyVal(LibraForm.UL_INFUL_SafetyTxt.Text)
            MasRs.rdoColumns("Carr_Parts_l").Value = MyVal(LibraForm.UL_INFCarr_Parts_lTxt.Text)
            MasRs.rdoColumns("Carr_Parts_w").Value = MyVal(LibraForm.UL_INFCarr_Parts_wTxt.Text)
            MasRs.Update()
        ElseIf i_mode = 500 Then
            Do Until MasRs.EOF
                MasRs.Delete()
                MasRs.MoveNext()
            Loop
        End If
        MasRs.Close()
        If Err.Number = 0 Then UpdateTB_LB_UL_INF = True
    End Function
    ''' <summary>
    ''' Mode 300 fills the first matching row from TakeOutForm. The combo-based columns store item
    ''' data, and numeric text boxes go through MyVal.
    ''' </summary>
    Public Function UpdateTB_TK_RAIL_CON(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next

        Dim sSql, sqlColumn, sqlTable As String
        Dim MasRs As RDO.rdoResultset
        UpdateTB_TK_RAIL_CON = False
        sqlTable = "TB_TK_RAIL_CON"
        sqlColumn = "Mac_name"

        ' Create Sql message
        If i_mode = 200 Then
            sSql = "select * from " & sqlTable
        Else
            sSql = "select * from " & sqlTable & " where " & sqlColumn & " = " & "'" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "'"
        End If
        MasRs = MasinfDB.OpenResultset(sSql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_TK_RAIL_CON = True
            Exit Function
        End If
        Err.Clear()
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
            If MasRs.EOF Then
                MasRs.Close()
                UpdateTB_TK_RAIL_CON = False
                Exit Function
            End If
            MasRs.Edit()
            ' When SelectMcnKind is 162, the kind is read from Tk_kindDspCmb_LC; otherwise it is
            ' read from Tk_kindDspCmb.
            If SelectMcnKind = 162 Then

                MasRs.rdoColumns("Tk_kind").Value = VB6.GetItemData(TakeOutForm.Tk_kindDspCmb_LC, TakeOutForm.Tk_kindDspCmb_LC.SelectedIndex)
            Else
                MasRs.rdoColumns("Tk_kind").Value = VB6.GetItemData(TakeOutForm.Tk_kindDspCmb, TakeOutForm.Tk_kindDspCmb.SelectedIndex)
            End If
            MasRs.rdoColumns("Ad_std_x").Value = MyVal(TakeOutForm.Ad_std_xTxt.Text)
            MasRs.rdoColumns("Ad_std_y").Value = MyVal(TakeOutForm.Ad_std_yTxt.Text)
            ' Final_cut_dev, like Tk_kind, is read at the combo's SelectedIndex, so its value
            ' depends on what the user has selected.
            MasRs.rdoColumns("Final_cut_dev").Value = VB6.GetItemData(TakeOutForm.Final_cut_devCmb, TakeOutForm.Final_cut_devCmb.SelectedIndex)
            ' A combo with no selection keeps its stored value; only a failed Edit or Update counts.
            Err.Clear()
            MasRs.Update()

        ElseIf i_mode = 500 Then
            Do Until MasRs.EOF
                MasRs.Delete()
                MasRs.MoveNext()
            Loop
        End If
        MasRs.Close()

        If Err.Number = 0 Then UpdateTB_TK_RAIL_CON = True
    End Function
    ''' <summary>
    ''' Mode 300 has no action for this table, so only mode 500 changes its data. The other modes
    ''' only open and close it.
    ''' </summary>
    Public Function UpdateTB_TK_RAIL_INF(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next

        Dim sSql, sqlColumn, sqlTable As String
        Dim MasRs As RDO.rdoResultset
        UpdateTB_TK_RAIL_INF = False
        sqlTable = "TB_TK_RAIL_INF"
        sqlColumn = "Mac_name"

        ' Create Sql message
        If i_mode = 200 Then
            sSql = "select * from " & sqlTable
        Else
            sSql = "select * from " & sqlTable & " where " & sqlColumn & " = " & "'" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
        End If
        MasRs = MasinfDB.OpenResultset(sSql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_TK_RAIL_INF = True
            Exit Function
        End If
        Err.Clear()
        ' The empty 200 and 300 branches both reach Close, and their result depends on the Close
        ' alone.
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
        ElseIf i_mode = 500 Then
            Do Until MasRs.EOF
                MasRs.Delete()
                MasRs.MoveNext()
            Loop
        End If

        MasRs.Close()

        If Err.Number = 0 Then UpdateTB_TK_RAIL_INF = True
    End Function
    ''' <summary>
    ''' This matches UpdateTB_TK_RAIL_INF: mode 500 removes the machine's rows, and modes 200 and
    ''' 300 make no change.
    ''' </summary>
    Public Function UpdateTB_TK_ADPAD_CON(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next

        Dim sSql, sqlColumn, sqlTable As String
        Dim MasRs As RDO.rdoResultset
        UpdateTB_TK_ADPAD_CON = False
        sqlTable = "TB_TK_ADPAD_CON"
        sqlColumn = "Mac_name"

        ' Create Sql message
        If i_mode = 200 Then
            sSql = "select * from " & sqlTable
        Else
            sSql = "select * from " & sqlTable & " where " & sqlColumn & " = " & "'" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
        End If
        MasRs = MasinfDB.OpenResultset(sSql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_TK_ADPAD_CON = True
            Exit Function
        End If
        Err.Clear()
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
        ElseIf i_mode = 500 Then
            Do Until MasRs.EOF
                MasRs.Delete()
                MasRs.MoveNext()
            Loop
        End If
        MasRs.Close()

        If Err.Number = 0 Then UpdateTB_TK_ADPAD_CON = True
    End Function
    ''' <summary>
    ''' This has the same structure as UpdateTB_TK_ADPAD_CON, applied to TB_TK_GROUP_INF: only mode
    ''' 500 alters rows.
    ''' </summary>
    Public Function UpdateTB_TK_GROUP_INF(ByRef i_mode As Short, ByRef i_mcnk As String) As Boolean
        On Error Resume Next

        Dim sSql, sqlColumn, sqlTable As String
        Dim MasRs As RDO.rdoResultset
        UpdateTB_TK_GROUP_INF = False
        sqlTable = "TB_TK_GROUP_INF"
        sqlColumn = "Mac_name"

        ' Create Sql message
        If i_mode = 200 Then
            sSql = "select * from " & sqlTable
        Else
            sSql = "select * from " & sqlTable & " where " & sqlColumn & " = " & "'" & Replace(Trim(i_mcnk & Space(1)), "'", "''") & "' "
        End If
        MasRs = MasinfDB.OpenResultset(sSql, RDO.ResultsetTypeConstants.rdOpenDynamic, RDO.LockTypeConstants.rdConcurLock)
        If RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 0 Or RDOrdoEngine_definst.rdoErrors(0).SQLRetcode = 1 Then
        Else
            MsgBox(RDOrdoEngine_definst.rdoErrors(0).Description)
            UpdateTB_TK_GROUP_INF = True
            Exit Function
        End If
        Err.Clear()
        If i_mode = 200 Then
        ElseIf i_mode = 300 Then
        ElseIf i_mode = 500 Then
            Do Until MasRs.EOF
                MasRs.Delete()
                MasRs.MoveNext()
            Loop
        End If
        MasRs.Close()

        ' True comes back here when the delete loop and Close raised no error after the Err.Clear,
        ' including when the machine had no rows to delete.
        If Err.Number = 0 Then UpdateTB_TK_GROUP_INF = True
    End Function
End Class
