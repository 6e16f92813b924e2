' Stands in for the .NET wrappers of the Windows Common Controls ActiveX (namespace AxComctlLib): Toolbar, StatusBar,
' ImageList, ListView, TabStrip and TreeView as Windows Forms controls with the members the programs call.
' OcxState (the control's saved design-time state) is accepted and ignored: the programs make buttons, tabs and
' columns themselves; the status bar makes its panel 1.
Namespace AxComctlLib

    Public Class IToolbarEvents_ButtonClickEvent
        Public ReadOnly Button As ComctlLib.ToolbarButton

        Public Sub New(button As ComctlLib.ToolbarButton)
            Me.Button = button
        End Sub
    End Class

    Public Class ITreeViewEvents_NodeClickEvent
        Public ReadOnly Node As ComctlLib.Node

        Public Sub New(node As ComctlLib.Node)
            Me.Node = node
        End Sub
    End Class

    Public Class ListViewEvents_ItemClickEvent
        Public ReadOnly Item As ComctlLib.ListItem

        Public Sub New(item As ComctlLib.ListItem)
            Me.Item = item
        End Sub
    End Class

    Public Class ListViewEvents_ColumnClickEvent
        Public ReadOnly ColumnHeader As ComctlLib.ColumnHeader

        Public Sub New(columnHeader As ComctlLib.ColumnHeader)
            Me.ColumnHeader = columnHeader
        End Sub
    End Class

    Public Class AxToolbar
        Inherits ToolStrip
        Implements ISupportInitialize

        Public Event ButtonClick(sender As Object, e As IToolbarEvents_ButtonClickEvent)
        Public Property OcxState As AxHost.State
        Public ReadOnly Property Buttons As New ComctlLib.ToolbarButtons(Me)

        Public Sub New()
            MyBase.New()
            Dock = DockStyle.None
            GripStyle = ToolStripGripStyle.Hidden
        End Sub

        Protected Overrides Sub OnItemClicked(e As ToolStripItemClickedEventArgs)
            MyBase.OnItemClicked(e)
            Dim button = TryCast(e.ClickedItem, ComctlLib.ToolbarButton)
            If button IsNot Nothing AndAlso button.Enabled Then RaiseEvent ButtonClick(Me, New IToolbarEvents_ButtonClickEvent(button))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class AxStatusBar
        Inherits StatusStrip
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State
        Public ReadOnly Property Panels As New ComctlLib.StatusPanels(Me)

        Public Sub New()
            Items.Add(New ToolStripStatusLabel With {.Spring = True, .TextAlign = ContentAlignment.MiddleLeft})
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Not shown at run time, like the control.
    Public Class AxImageList
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State
        Public ReadOnly Property ListImages As New ComctlLib.ListImages()

        Public Sub New()
            Visible = False
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Sorted sorts on the text of column SortKey (0 = item text), ignoring case, in SortOrder.
    Public Class AxListView
        Inherits ListView
        Implements ISupportInitialize, IComparer

        Public Event ClickEvent(sender As Object, e As EventArgs)
        Public Event DblClick(sender As Object, e As EventArgs)
        Public Event ItemClick(sender As Object, e As ListViewEvents_ItemClickEvent)
        Public Shadows Event ColumnClick(sender As Object, e As ListViewEvents_ColumnClickEvent)
        Public Property OcxState As AxHost.State
        Public ReadOnly Property ListItems As New ComctlLib.ListItems(Me)
        Public ReadOnly Property ColumnHeaders As New ComctlLib.ColumnHeaders(Me)
        Public Property SortKey As Integer
        Public Property SortOrder As ComctlLib.ListSortOrderConstants

        Public Sub New()
            MultiSelect = False
        End Sub

        ''' <summary>
        ''' Any value gives the details (report) view in this stub, unlike the ComctlLib ListView
        ''' control, which also shows icon, small-icon and list views.
        ''' </summary>
        Public Shadows WriteOnly Property View As ComctlLib.ListViewConstants
            Set(value As ComctlLib.ListViewConstants)
                MyBase.View = System.Windows.Forms.View.Details
            End Set
        End Property

        Public Property Sorted As Boolean
            Get
                Return ListViewItemSorter IsNot Nothing
            End Get
            Set(value As Boolean)
                ListViewItemSorter = If(value, Me, Nothing)
                If value Then Sort()
            End Set
        End Property

        Public Property SelectedItem As ComctlLib.ListItem
            Get
                Return If(SelectedItems.Count = 0, Nothing, DirectCast(SelectedItems(0), ComctlLib.ListItem))
            End Get
            Set(value As ComctlLib.ListItem)
                value.Selected = True
                value.Focused = True
            End Set
        End Property

        Public Function FindItem(text As String) As ComctlLib.ListItem
            For Each item As ComctlLib.ListItem In Items
                If String.Equals(item.Text, text, StringComparison.CurrentCultureIgnoreCase) Then Return item
            Next
            Return Nothing
        End Function

        Private Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
            Dim result = String.Compare(DirectCast(x, ComctlLib.ListItem).SubItems(SortKey), DirectCast(y, ComctlLib.ListItem).SubItems(SortKey), StringComparison.CurrentCultureIgnoreCase)
            Return If(SortOrder = ComctlLib.ListSortOrderConstants.lvwDescending, -result, result)
        End Function

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ClickEvent(Me, e)
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim item = TryCast(GetItemAt(e.X, e.Y), ComctlLib.ListItem)
            If item IsNot Nothing Then RaiseEvent ItemClick(Me, New ListViewEvents_ItemClickEvent(item))
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            RaiseEvent DblClick(Me, e)
        End Sub

        Protected Overrides Sub OnColumnClick(e As ColumnClickEventArgs)
            MyBase.OnColumnClick(e)
            RaiseEvent ColumnClick(Me, New ListViewEvents_ColumnClickEvent(DirectCast(Columns(e.Column), ComctlLib.ColumnHeader)))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' ClickEvent is raised when the selected tab changes, except while Tabs adds or clears tabs.
    Public Class AxTabStrip
        Inherits TabControl
        Implements ISupportInitialize

        Friend Quiet As Boolean
        Public Event ClickEvent(sender As Object, e As EventArgs)
        Public Property OcxState As AxHost.State
        Public ReadOnly Property Tabs As New ComctlLib.Tabs(Me)

        Public ReadOnly Property SelectedItem As ComctlLib.TabStripTab
            Get
                Return DirectCast(SelectedTab, ComctlLib.TabStripTab)
            End Get
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not Quiet Then RaiseEvent ClickEvent(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class AxTreeView
        Inherits TreeView
        Implements ISupportInitialize

        Public Event NodeClick(sender As Object, e As ITreeViewEvents_NodeClickEvent)
        Public Property OcxState As AxHost.State

        Protected Overrides Sub OnNodeMouseClick(e As TreeNodeMouseClickEventArgs)
            MyBase.OnNodeMouseClick(e)
            RaiseEvent NodeClick(Me, New ITreeViewEvents_NodeClickEvent(New ComctlLib.Node(e.Node)))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
