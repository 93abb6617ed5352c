' Stand-in for Microsoft.VisualBasic.Compatibility (the VB6 compatibility library), which is not to be
' had on this machine: the VB6 helper functions that the upgraded code calls.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        Private twipsPerPixelXValue As Double
        Private twipsPerPixelYValue As Double

        ' VB6's Format: the number or date formatted by a Visual Basic format string.
        Public Function Format(ByVal expression As Object, Optional ByVal style As String = "") As String
            Return Strings.Format(expression, style)
        End Function

        ' The text of a list item, as VB6's List(index) gave it.
        Public Function GetItemString(ByVal list As ComboBox, ByVal index As Integer) As String
            Return list.GetItemText(list.Items(index))
        End Function

        Public Function TwipsToPixelsX(ByVal twips As Double) As Double
            Return twips / TwipsPerPixelX()
        End Function

        Public Function TwipsToPixelsY(ByVal twips As Double) As Double
            Return twips / TwipsPerPixelY()
        End Function

        Public Function PixelsToTwipsX(ByVal pixels As Double) As Double
            Return pixels * TwipsPerPixelX()
        End Function

        Public Function PixelsToTwipsY(ByVal pixels As Double) As Double
            Return pixels * TwipsPerPixelY()
        End Function

        ' A twip is 1/1440 inch; the screen's resolution gives the twips in one pixel.
        Private Function TwipsPerPixelX() As Double
            If twipsPerPixelXValue = 0 Then ReadScreenResolution()
            Return twipsPerPixelXValue
        End Function

        Private Function TwipsPerPixelY() As Double
            If twipsPerPixelYValue = 0 Then ReadScreenResolution()
            Return twipsPerPixelYValue
        End Function

        Private Sub ReadScreenResolution()
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                twipsPerPixelXValue = 1440 / g.DpiX
                twipsPerPixelYValue = 1440 / g.DpiY
            End Using
        End Sub

    End Module

End Namespace
