' Stands in for the Support module of Microsoft.VisualBasic.Compatibility.VB6 (VB6 Format, combo item data, twips).
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        Private twips As SizeF

        ' VB6 Format: "" gives the plain text; numeric masks ("00000", "###0.00") use the same
        ' digit rules as .NET custom formats. An object with a Value property (rdoColumn) is read
        ' through it; Nothing and DBNull give "".
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If Expression IsNot Nothing AndAlso Type.GetTypeCode(Expression.GetType()) = TypeCode.Object Then
                Dim p = Expression.GetType().GetProperty("Value", Type.EmptyTypes)
                If p IsNot Nothing Then Expression = p.GetValue(Expression, Nothing)
            End If
            If Expression Is Nothing OrElse TypeOf Expression Is DBNull Then Return ""
            If Style = "" OrElse Not IsNumeric(Expression) Then Return CStr(Expression)
            ' Style goes straight to .NET ToString as a custom format string. The library's Format
            ' also knows VB6's named formats, such as "Currency" or "Percent", which this stub
            ' does not map.
            If TypeOf Expression Is Double OrElse TypeOf Expression Is String Then Return CDbl(Expression).ToString(Style)
            Return CDec(Expression).ToString(Style)
        End Function

        Public Function GetItemData(ByVal cmb As ComboBox, ByVal Index As Integer) As Integer
            Dim item = TryCast(cmb.Items(Index), ListBoxItem)
            Return If(item Is Nothing, 0, item.ItemData)
        End Function

        Public Sub SetItemData(ByVal cmb As ComboBox, ByVal Index As Integer, ByVal ItemData As Integer)
            Dim item = TryCast(cmb.Items(Index), ListBoxItem)
            If item Is Nothing Then
                cmb.Items(Index) = New ListBoxItem(cmb.Items(Index).ToString(), ItemData)
            Else
                item.ItemData = ItemData
            End If
        End Sub

        Public Function GetItemString(ByVal cmb As ComboBox, ByVal Index As Integer) As String
            Return cmb.Items(Index).ToString()
        End Function

        Private Function TwipsPerPixel() As SizeF
            If twips.IsEmpty Then
                Using g = Graphics.FromHwnd(IntPtr.Zero)
                    twips = New SizeF(1440 / g.DpiX, 1440 / g.DpiY)
                End Using
            End If
            Return twips
        End Function

        Public Function TwipsPerPixelX() As Single
            Return TwipsPerPixel().Width
        End Function

        Public Function TwipsPerPixelY() As Single
            Return TwipsPerPixel().Height
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * TwipsPerPixelX()
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * TwipsPerPixelY()
        End Function

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            Return X / TwipsPerPixelX()
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y / TwipsPerPixelY()
        End Function

        ' The picture object is the Image itself; callers hand it back to PictureBox.Image.
        Public Function ImageToIPictureDisp(ByVal image As Image) As Object
            Return image
        End Function
    End Module

End Namespace
