' Stands in for the control arrays of Microsoft.VisualBasic.Compatibility.VB6 (TextBoxArray, LabelArray, RadioButtonArray,
' ComboBoxArray, GroupBoxArray, CheckBoxArray, ButtonArray).
Namespace Microsoft.VisualBasic.Compatibility.VB6

    ' Elements keep the (sparse) index given by SetIndex; each array re-raises its elements'
    ' events with the element as sender and the element's own event args.
    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly byIndex As New Dictionary(Of Short, T)
        Private ReadOnly byControl As New Dictionary(Of T, Short)

        Protected Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            byIndex(Index) = o
            byControl(o) = Index
            Hook(o)
        End Sub

        Public Function GetIndex(ByVal o As T) As Short
            Return byControl(o)
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return byIndex(Index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return byIndex.Count
            End Get
        End Property

        Protected Overridable Sub Hook(ByVal o As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)
        ''' <summary>
        ''' Only TextChanged, Enter and KeyPress are re-raised in this stub. The library's
        ''' TextBoxArray also re-raises the TextBox's other events, such as Click and KeyDown, so a
        ''' handler for any other event never runs here.
        ''' </summary>
        Public Event TextChanged As EventHandler
        Public Event Enter As EventHandler
        Public Event KeyPress As KeyPressEventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub Hook(ByVal o As TextBox)
            AddHandler o.TextChanged, Sub(s, e) RaiseEvent TextChanged(s, e)
            AddHandler o.Enter, Sub(s, e) RaiseEvent Enter(s, e)
            AddHandler o.KeyPress, Sub(s, e) RaiseEvent KeyPress(s, e)
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class GroupBoxArray
        Inherits BaseControlArray(Of GroupBox)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits BaseControlArray(Of RadioButton)
        Public Event CheckedChanged As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub Hook(ByVal o As RadioButton)
            AddHandler o.CheckedChanged, Sub(s, e) RaiseEvent CheckedChanged(s, e)
        End Sub
    End Class

    Public Class ComboBoxArray
        Inherits BaseControlArray(Of ComboBox)
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub Hook(ByVal o As ComboBox)
            AddHandler o.SelectedIndexChanged, Sub(s, e) RaiseEvent SelectedIndexChanged(s, e)
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits BaseControlArray(Of CheckBox)
        Public Event CheckStateChanged As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub Hook(ByVal o As CheckBox)
            AddHandler o.CheckStateChanged, Sub(s, e) RaiseEvent CheckStateChanged(s, e)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)
        Public Event Click As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        ''' <summary>
        ''' Likewise only Click is re-raised for buttons, unlike the library's ButtonArray, which
        ''' re-raises the Button's other events as well.
        ''' </summary>
        Protected Overrides Sub Hook(ByVal o As Button)
            AddHandler o.Click, Sub(s, e) RaiseEvent Click(s, e)
        End Sub
    End Class

End Namespace
