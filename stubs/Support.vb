' Stand-in for the VB6 compatibility library's Support functions, which are not to be had here.
Imports System.Drawing

Namespace Microsoft.VisualBasic.Compatibility.VB6
	Public Module Support
		' 1440 twips make an inch; the screen's resolution gives the pixels in an inch.
		Private Const TwipsPerInch As Double = 1440

		Public Function TwipsToPixelsX(ByVal Twips As Double) As Double
			Using Screen As Graphics = Graphics.FromHwnd(IntPtr.Zero)
				Return Twips * Screen.DpiX / TwipsPerInch
			End Using
		End Function

		Public Function TwipsToPixelsY(ByVal Twips As Double) As Double
			Using Screen As Graphics = Graphics.FromHwnd(IntPtr.Zero)
				Return Twips * Screen.DpiY / TwipsPerInch
			End Using
		End Function

		' As VB6's Format, a numeric string is formatted as the number it holds; any other text
		' comes back unchanged.
		Public Function Format(ByVal Expression As Object, ByVal Style As String) As String
			If IsNumeric(Expression) Then Return Strings.Format(CDbl(Expression), Style)
			Return CStr(Expression)
		End Function
	End Module
End Namespace
