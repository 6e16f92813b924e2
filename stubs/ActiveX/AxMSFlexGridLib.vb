' Stands in for the Microsoft FlexGrid ActiveX (MSFLXGRD.OCX): its type library MSFlexGridLib and its .NET wrapper
' AxMSFlexGridLib.AxMSFlexGrid, as a read-only DataGridView. Grid row 0 is the column header row when FixedRows is 1
' (FixedRows is 0 or 1); the first FixedCols columns are frozen and grey. Widths and heights are in twips (15 to a
' pixel), as in the control. EnterCell is raised when the current cell changes by Row/Col or while the grid has the
' focus (the user), not while Rows/Cols/FixedRows are set. OcxState is accepted and ignored; the defaults are the
' control's (2 rows, 2 columns, 1 fixed row, 1 fixed column).
Namespace MSFlexGridLib
    Public Enum HighLightSettings
        flexHighlightAlways = 1
    End Enum
End Namespace

Namespace AxMSFlexGridLib

    Public Class AxMSFlexGrid
        Inherits DataGridView

        Private Const TwipsPerPixel As Integer = 15
        Private Shared ReadOnly Alignments As DataGridViewContentAlignment() = {
            DataGridViewContentAlignment.TopLeft, DataGridViewContentAlignment.MiddleLeft, DataGridViewContentAlignment.BottomLeft,
            DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.BottomCenter,
            DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.BottomRight}
        Private mFixedRows As Integer = 1, mFixedCols As Integer, mRowSel As Integer, mColSel As Integer, mQuiet As Boolean, mByCode As Boolean

        Public Event EnterCell(sender As Object, e As EventArgs)
        Public Property OcxState As AxHost.State
        ''' <summary>
        ''' Only stored here: nothing reads it, so the selection is drawn the same way whatever the
        ''' setting. The control changes its highlighting by this value.
        ''' </summary>
        Public Property HighLight As MSFlexGridLib.HighLightSettings = MSFlexGridLib.HighLightSettings.flexHighlightAlways

        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            [ReadOnly] = True
            RowHeadersVisible = False
            SelectionMode = DataGridViewSelectionMode.CellSelect
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            Cols = 2
            Rows = 2
            FixedCols = 1
        End Sub

        Public ReadOnly Property hWnd As Integer
            Get
                Return Handle.ToInt32()
            End Get
        End Property

        Public Shadows Property Rows As Integer
            Get
                Return RowCount + mFixedRows
            End Get
            Set(value As Integer)
                mQuiet = True
                RowCount = value - mFixedRows
                mQuiet = False
            End Set
        End Property

        Public Property Cols As Integer
            Get
                Return ColumnCount
            End Get
            Set(value As Integer)
                mQuiet = True
                ColumnCount = value
                For Each column As DataGridViewColumn In Columns
                    column.SortMode = DataGridViewColumnSortMode.NotSortable
                    column.MinimumWidth = 2
                Next
                mQuiet = False
                FixedCols = mFixedCols
            End Set
        End Property

        Public Property FixedRows As Integer
            Get
                Return mFixedRows
            End Get
            Set(value As Integer)
                Dim total = Rows
                mFixedRows = value
                ColumnHeadersVisible = value > 0
                Rows = total
            End Set
        End Property

        Public Property FixedCols As Integer
            Get
                Return mFixedCols
            End Get
            Set(value As Integer)
                mFixedCols = value
                For Each column As DataGridViewColumn In Columns
                    column.Frozen = column.Index < value
                    column.DefaultCellStyle.BackColor = If(column.Frozen, SystemColors.Control, Color.Empty)
                Next
            End Set
        End Property

        Public Property Row As Integer
            Get
                Return Math.Max(CurrentCellAddress.Y, 0) + mFixedRows
            End Get
            Set(value As Integer)
                MoveTo(value, Col)
            End Set
        End Property

        Public Property Col As Integer
            Get
                Return Math.Max(CurrentCellAddress.X, 0)
            End Get
            Set(value As Integer)
                MoveTo(Row, value)
            End Set
        End Property

        ''' <summary>
        ''' This property is write-only here, and so are ColSel and TopRow. The control also lets
        ''' all three be read.
        ''' </summary>
        Public WriteOnly Property RowSel As Integer
            Set(value As Integer)
                mRowSel = value
                SelectRange()
            End Set
        End Property

        Public WriteOnly Property ColSel As Integer
            Set(value As Integer)
                mColSel = value
                SelectRange()
            End Set
        End Property

        ' Scrolls through the scroll bar: Mono's DataGridView keeps FirstDisplayedScrollingRowIndex without scrolling.
        Public WriteOnly Property TopRow As Integer
            Set(value As Integer)
                If Not VerticalScrollBar.Visible Then Return
                VerticalScrollBar.Value = Math.Min(RowTop(value - mFixedRows), VerticalScrollBar.Maximum)
                OnResize(EventArgs.Empty)
            End Set
        End Property

        Public Function get_TextMatrix(row As Integer, col As Integer) As String
            If row < mFixedRows Then Return Columns(col).HeaderText
            Return Convert.ToString(Me(col, row - mFixedRows).Value)
        End Function

        Public Sub set_TextMatrix(row As Integer, col As Integer, value As String)
            If row < mFixedRows Then Columns(col).HeaderText = value Else Me(col, row - mFixedRows).Value = value
        End Sub

        Public Function ColWidth(col As Integer) As Integer
            Return Columns(col).Width * TwipsPerPixel
        End Function

        Public Sub set_ColWidth(col As Integer, twips As Integer)
            ' The width is kept at 2 pixels (30 twips) or more. A width of 0, which hides a column
            ' in the control, leaves the column narrow but still shown here.
            Columns(col).Width = Math.Max(2, twips \ TwipsPerPixel)
        End Sub

        Public Function get_RowHeight(row As Integer) As Integer
            Return If(row < mFixedRows, ColumnHeadersHeight, MyBase.Rows(row - mFixedRows).Height) * TwipsPerPixel
        End Function

        ' Mono draws no cell text in a row lower than the font height + 5 pixels.
        Public Sub set_RowHeight(row As Integer, twips As Integer)
            If row < mFixedRows Then ColumnHeadersHeight = Math.Max(4, twips \ TwipsPerPixel) Else MyBase.Rows(row - mFixedRows).Height = Math.Max(Font.Height + 5, twips \ TwipsPerPixel)
        End Sub

        Public Sub set_ColAlignment(col As Integer, alignment As Short)
            ' alignment indexes the nine-entry table, so only 0 to 8 work. The value 9
            ' (flexAlignGeneral) is out of range and throws here, though the control accepts it
            ' and uses it by default. set_FixedAlignment behaves the same way.
            Columns(col).DefaultCellStyle.Alignment = Alignments(alignment)
        End Sub

        Public Sub set_FixedAlignment(col As Integer, alignment As Short)
            Columns(col).HeaderCell.Style.Alignment = Alignments(alignment)
        End Sub

        Public Function get_RowIsVisible(row As Integer) As Boolean
            If row < mFixedRows Then Return True
            Dim top = RowTop(row - mFixedRows) - If(VerticalScrollBar.Visible, VerticalScrollBar.Value, 0)
            Dim height = ClientSize.Height - If(ColumnHeadersVisible, ColumnHeadersHeight, 0) - If(HorizontalScrollBar.Visible, HorizontalScrollBar.Height, 0)
            Return top + MyBase.Rows(row - mFixedRows).Height > 0 AndAlso top < height
        End Function

        Private Function RowTop(index As Integer) As Integer
            Dim top = 0
            For i = 0 To index - 1
                top += MyBase.Rows(i).Height
            Next
            Return top
        End Function

        Private Sub MoveTo(row As Integer, col As Integer)
            mByCode = True
            Try
                CurrentCell = Me(col, row - mFixedRows)
            Finally
                mByCode = False
            End Try
        End Sub

        Private Sub SelectRange()
            ClearSelection()
            For r = Math.Min(Row, mRowSel) To Math.Max(Row, mRowSel)
                For c = Math.Min(Col, mColSel) To Math.Max(Col, mColSel)
                    If r >= mFixedRows Then Me(c, r - mFixedRows).Selected = True
                Next
            Next
        End Sub

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            mRowSel = Row
            mColSel = Col
            If CurrentCell IsNot Nothing AndAlso Not mQuiet AndAlso (mByCode OrElse ContainsFocus) Then RaiseEvent EnterCell(Me, e)
        End Sub
    End Class

End Namespace
