' Stands in for the type library of the Windows Common Controls ActiveX (COMCTL32.OCX / MSCOMCTL.OCX), namespace
' ComctlLib: the items and collections that the AxComctlLib controls hand out, on Windows Forms objects.
' Collections are 1-based, as in the control.
Namespace ComctlLib

    Public Enum ListViewConstants
        lvwReport = 3
    End Enum

    Public Enum ListSortOrderConstants
        lvwAscending = 0
        lvwDescending = 1
    End Enum

    Public Class OneBasedCollection(Of T)
        Protected ReadOnly List As IList

        Friend Sub New(list As IList)
            Me.List = list
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        ''' <summary>
        ''' Only a 1-based number is accepted here. The control's collections also take a key
        ''' string, which only ListImages adds below.
        ''' </summary>
        Default Public ReadOnly Property Item(index As Integer) As T
            Get
                Return DirectCast(List(index - 1), T)
            End Get
        End Property

        Public Overridable Sub Clear()
            List.Clear()
        End Sub

        Protected Function Insert(Of TItem As T)(index As Object, value As TItem) As TItem
            If index Is Nothing Then List.Add(value) Else List.Insert(CInt(index) - 1, value)
            Return value
        End Function
    End Class

    Public Class ToolbarButton
        Inherits ToolStripButton
        Public Property Key As String
    End Class

    Public Class ToolbarButtons
        Inherits OneBasedCollection(Of ToolStripItem)

        Friend Sub New(owner As ToolStrip)
            MyBase.New(owner.Items)
        End Sub

        ' A separator for an empty key, else a button showing caption.
        Public Function Add(Optional key As String = "", Optional caption As String = "") As ToolStripItem
            ' The control's Buttons.Add takes an Index first and picks a separator by its Style
            ' argument. Here the first argument is the key, and nothing but an empty key gives a
            ' separator.
            If key = "" Then Return Insert(Nothing, New ToolStripSeparator())
            Return Insert(Nothing, New ToolbarButton With {.Key = key, .Text = caption})
        End Function
    End Class

    Public Class StatusPanels
        Inherits OneBasedCollection(Of ToolStripStatusLabel)

        Friend Sub New(owner As StatusStrip)
            MyBase.New(owner.Items)
        End Sub
    End Class

    Public Class TabStripTab
        Inherits TabPage

        Public ReadOnly Property Index As Integer
            Get
                Return DirectCast(Parent, TabControl).TabPages.IndexOf(Me) + 1
            End Get
        End Property
    End Class

    ' Adding or clearing tabs does not count as the user picking one (no ClickEvent).
    Public Class Tabs
        Inherits OneBasedCollection(Of TabStripTab)
        Private ReadOnly Owner As AxComctlLib.AxTabStrip

        Friend Sub New(owner As AxComctlLib.AxTabStrip)
            MyBase.New(owner.TabPages)
            Me.Owner = owner
        End Sub

        ''' <summary>
        ''' There is no Index argument, so a tab always goes at the end. The control's Tabs.Add
        ''' takes Index first, then Key and Caption.
        ''' </summary>
        Public Function Add(Optional key As String = "", Optional caption As String = "") As TabStripTab
            Owner.Quiet = True
            Add = Insert(Nothing, New TabStripTab With {.Name = key, .Text = caption})
            Owner.Quiet = False
        End Function

        Public Overrides Sub Clear()
            Owner.Quiet = True
            MyBase.Clear()
            Owner.Quiet = False
        End Sub
    End Class

    Public Class ListImage
        Public Property Key As String
        Public Property Picture As Object
    End Class

    Public Class ListImages
        Inherits OneBasedCollection(Of ListImage)

        Friend Sub New()
            MyBase.New(New List(Of ListImage))
        End Sub

        Default Public Overloads ReadOnly Property Item(key As String) As ListImage
            Get
                For Each image As ListImage In List
                    If String.Equals(image.Key, key, StringComparison.OrdinalIgnoreCase) Then Return image
                Next
                Throw New ArgumentException("Element not found: " & key)
            End Get
        End Property

        Public Function Add(Optional index As Object = Nothing, Optional key As String = "", Optional picture As Object = Nothing) As ListImage
            Return Insert(index, New ListImage With {.Key = key, .Picture = picture})
        End Function
    End Class

    ' ListView item: SubItems(0) is the item text, as in the control's sort keys.
    Public Class ListItem
        Inherits ListViewItem

        Public ReadOnly Property [Default] As String
            Get
                Return Text
            End Get
        End Property

        Public Shadows Property SubItems(index As Integer) As String
            Get
                Return If(index < MyBase.SubItems.Count, MyBase.SubItems(index).Text, "")
            End Get
            Set(value As String)
                Do While MyBase.SubItems.Count <= index
                    MyBase.SubItems.Add("")
                Loop
                MyBase.SubItems(index).Text = value
            End Set
        End Property
    End Class

    Public Class ListItems
        Inherits OneBasedCollection(Of ListItem)

        Friend Sub New(owner As ListView)
            MyBase.New(owner.Items)
        End Sub

        Public Function Add(Optional index As Object = Nothing, Optional key As String = "", Optional text As String = "") As ListItem
            If key <> "" AndAlso DirectCast(List, ListView.ListViewItemCollection).ContainsKey(key) Then Throw New ArgumentException("Key is not unique in collection: " & key)
            Return Insert(index, New ListItem With {.Name = key, .Text = text})
        End Function
    End Class

    Public Class ColumnHeader
        Inherits System.Windows.Forms.ColumnHeader

        Public Shadows ReadOnly Property Index As Integer
            Get
                Return MyBase.Index + 1
            End Get
        End Property
    End Class

    ' Width in pixels.
    Public Class ColumnHeaders
        Inherits OneBasedCollection(Of ColumnHeader)

        Friend Sub New(owner As ListView)
            MyBase.New(owner.Columns)
        End Sub

        Public Function Add(Optional index As Object = Nothing, Optional key As String = "", Optional text As String = "", Optional width As Integer = 60) As ColumnHeader
            Return Insert(index, New ColumnHeader With {.Name = key, .Text = text, .Width = width})
        End Function
    End Class

    Public Class Node
        Private ReadOnly TreeNode As TreeNode

        Friend Sub New(treeNode As TreeNode)
            Me.TreeNode = treeNode
        End Sub

        Public ReadOnly Property Key As String
            Get
                Return TreeNode.Name
            End Get
        End Property

        Public ReadOnly Property Text As String
            Get
                Return TreeNode.Text
            End Get
        End Property

        ''' <summary>
        ''' Selected is write-only here, and Key and Text are read-only, while the control lets all
        ''' three be read and set. Setting Selected to False is ignored.
        ''' </summary>
        Public WriteOnly Property Selected As Boolean
            Set(value As Boolean)
                If value Then TreeNode.TreeView.SelectedNode = TreeNode
            End Set
        End Property
    End Class

End Namespace
