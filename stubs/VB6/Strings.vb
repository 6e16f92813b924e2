' Stands in for FixedLengthString and ListBoxItem of Microsoft.VisualBasic.Compatibility.VB6.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    ' VB6 String * n: starts as n Chr(0); a set value is space-padded or cut to n characters.
    Public Class FixedLengthString
        Private ReadOnly size As Integer
        Private text As String

        Public Sub New(ByVal MaxChars As Integer)
            size = MaxChars
            text = New String(ChrW(0), MaxChars)
        End Sub

        Public Property Value As String
            Get
                Return text
            End Get
            Set(ByVal v As String)
                text = If(v, "").PadRight(size).Substring(0, size)
            End Set
        End Property
    End Class

    ' A combo/list item that shows ItemString and carries VB6 ItemData.
    Public Class ListBoxItem
        Public Property ItemString As String
        Public Property ItemData As Integer

        Public Sub New(ByVal ItemString As String, ByVal ItemData As Integer)
            Me.ItemString = ItemString
            Me.ItemData = ItemData
        End Sub

        Public Overrides Function ToString() As String
            Return ItemString
        End Function
    End Class

End Namespace
