' Stand-in for Microsoft.VisualBasic.Compatibility.dll, the Visual Basic 6 compatibility library of the
' Windows .NET Framework (namespace Microsoft.VisualBasic.Compatibility.VB6), which Mono does not have.
' It holds only the members that evtenor calls: the twip/pixel conversions, GetItemString and
' FontChangeSize of Support, and LabelArray.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Module Support
        ' A twip is 1/1440 inch. The screen's dots per inch are those its graphics report (Windows'
        ' display setting there, Xft.dpi or 96 under X), the same that Windows Forms draws fonts with.
        Private Function TwipsPerPixelX() As Double
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return 1440 / g.DpiX
            End Using
        End Function

        Private Function TwipsPerPixelY() As Double
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return 1440 / g.DpiY
            End Using
        End Function

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            Return X / TwipsPerPixelX()
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y / TwipsPerPixelY()
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * TwipsPerPixelX()
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * TwipsPerPixelY()
        End Function

        ' The text of the item at Index, as VB6's List(Index); an index outside the list gives "".
        Public Function GetItemString(ByVal LB As ListBox, ByVal Index As Integer) As String
            If Index < 0 OrElse Index >= LB.Items.Count Then Return ""
            Return LB.GetItemText(LB.Items(Index))
        End Function

        ' A Font is immutable, so this returns a copy of CurrentFont at the new size.
        Public Function FontChangeSize(ByVal CurrentFont As Font, ByVal Size As Single) As Font
            Return New Font(CurrentFont.FontFamily, Size, CurrentFont.Style, CurrentFont.Unit, CurrentFont.GdiCharSet, CurrentFont.GdiVerticalFont)
        End Function
    End Module

    ' A VB6 control array of labels, as the designer creates it: a component of the form's container
    ' that takes part in BeginInit/EndInit. No label is registered in it, so the two have nothing to do.
    Public Class LabelArray
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            Container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
