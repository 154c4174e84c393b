Option Strict Off
Option Explicit On
Module modProfile

	''' <summary>
	''' Returns the value of Key under [Section] of the INI file sFile, trimmed. Section and key
	''' names match in any case. A missing file, section or key gives an empty string.
	''' </summary>
	Public Function VBGetPrivateProfileString(ByVal Section As String, ByVal Key As String, ByVal sFile As String) As String
		Dim sLine As String
		Dim nEquals As Integer
		Dim bInSection As Boolean

		If Not System.IO.File.Exists(sFile) Then
			Return ""
		End If

		For Each sLine In System.IO.File.ReadAllLines(sFile)
			sLine = Trim(sLine)
			nEquals = InStr(sLine, "=")
			If Left(sLine, 1) = "[" And Right(sLine, 1) = "]" Then
				bInSection = String.Equals(Trim(Mid(sLine, 2, Len(sLine) - 2)), Section, StringComparison.OrdinalIgnoreCase)
			ElseIf bInSection And nEquals > 0 Then
				If String.Equals(Trim(Left(sLine, nEquals - 1)), Key, StringComparison.OrdinalIgnoreCase) Then
					Return Trim(Mid(sLine, nEquals + 1))
				End If
			End If
		Next sLine

		Return ""
	End Function
End Module
