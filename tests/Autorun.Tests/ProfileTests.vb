''' <summary>
''' Writes a temporary INI file and checks that section and key names match in any case, that the
''' value after the first equals sign is trimmed yet keeps later equals signs, and that a key found
''' only in another section, an empty value, a missing section or a missing file each give an empty
''' string.
''' </summary>
Public Class ProfileTests
	<Fact>
	Public Sub ReadsTrimmedValuesByNameInAnyCaseAndEmptyWhereMissing()
		Dim sFile As String = Path.GetTempFileName()
		Try
			File.WriteAllText(sFile, "[Other]" & vbLf & "1=wrong" & vbLf & " [ BLM ] " & vbLf & "key =  $(root)\setup.exe a=b  " & vbLf & "empty=" & vbLf)

			Assert.Equal("$(root)\setup.exe a=b", VBGetPrivateProfileString("blm", "KEY", sFile))
			Assert.Equal("wrong", VBGetPrivateProfileString("Other", "1", sFile))
			Assert.Equal("", VBGetPrivateProfileString("BLM", "1", sFile))
			Assert.Equal("", VBGetPrivateProfileString("BLM", "empty", sFile))
			Assert.Equal("", VBGetPrivateProfileString("OSAS", "key", sFile))
			Assert.Equal("", VBGetPrivateProfileString("BLM", "key", sFile & ".missing"))
		Finally
			File.Delete(sFile)
		End Try
	End Sub
End Class
