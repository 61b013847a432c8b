' Stand-in for Microsoft.VisualBasic.Compatibility (the VB6 compatibility library, which is not on
' Mono and not served): only the members that BrineDor calls.
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        ''' <summary>VB6's Format: an empty value gives "", numeric text is formatted as a number.</summary>
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If Expression Is Nothing OrElse IsDBNull(Expression) Then Return ""
            If TypeOf Expression Is String AndAlso IsNumeric(Expression) Then Expression = CDbl(Expression)
            Return Strings.Format(Expression, Style)
        End Function

        ''' <summary>The text of the item at index of a ListBox or ComboBox.</summary>
        Public Function GetItemString(ByVal LB As Control, ByVal Index As Integer) As String
            If TypeOf LB Is ListBox Then
                Dim objList As ListBox = CType(LB, ListBox)
                Return objList.GetItemText(objList.Items(Index))
            End If
            Dim objCombo As ComboBox = CType(LB, ComboBox)
            Return objCombo.GetItemText(objCombo.Items(Index))
        End Function

        ''' <summary>The program's folder, as VB6's App.Path.</summary>
        Public Function GetPath() As String
            Return AppDomain.CurrentDomain.BaseDirectory.TrimEnd(System.IO.Path.DirectorySeparatorChar)
        End Function

        Private Function TwipsPerPixel(ByVal blnX As Boolean) As Double
            Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromHwnd(IntPtr.Zero)
                Return 1440.0 / If(blnX, g.DpiX, g.DpiY)
            End Using
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * TwipsPerPixel(True)
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * TwipsPerPixel(False)
        End Function

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            Return X / TwipsPerPixel(True)
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y / TwipsPerPixel(False)
        End Function
    End Module
End Namespace
