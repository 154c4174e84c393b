Public Class StartTests
	''' <summary>Each form name starts its form; no argument starts the CD menu.</summary>
	<Theory>
	<InlineData("", AppInfo)>
	<InlineData("frmMktg", "OSAS Brochure")>
	<InlineData("frmBLM", "Fabrikam License Manager for Windows")>
	<InlineData("frmOSASRM", "Open Windows Resource Manager")>
	<InlineData("frmOSASWorkst", "OSAS CS Workstation")>
	Public Sub TheArgumentNamesTheForm(ByVal sArg As String, ByVal sWindow As String)
		Prepare()
		Using Program As Process = StartProgram(sArg, Out)
			Try
				Assert.NotEqual("", FindWindow(sWindow))
			Finally
				Program.Kill()
			End Try
		End Using
	End Sub
End Class
