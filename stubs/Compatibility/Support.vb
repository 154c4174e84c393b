' Stand-in for the Support module of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6),
' which is not to be had here: twips conversion at the screen's DPI and Format, as Autorun calls them.

Namespace Microsoft.VisualBasic.Compatibility.VB6
	Public Module Support
		' A twip is 1/1440 inch, so a pixel holds 1440 / DPI twips.
		Private Function TwipsPerPixel(ByVal Horizontal As Boolean) As Double
			Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
				Return 1440 / If(Horizontal, g.DpiX, g.DpiY)
			End Using
		End Function

		Public Function TwipsToPixelsX(ByVal X As Double) As Double
			Return X / TwipsPerPixel(True)
		End Function

		Public Function TwipsToPixelsY(ByVal Y As Double) As Double
			Return Y / TwipsPerPixel(False)
		End Function

		Public Function PixelsToTwipsX(ByVal X As Double) As Double
			Return X * TwipsPerPixel(True)
		End Function

		Public Function PixelsToTwipsY(ByVal Y As Double) As Double
			Return Y * TwipsPerPixel(False)
		End Function

		Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
			Return Strings.Format(Expression, Style)
		End Function
	End Module
End Namespace
