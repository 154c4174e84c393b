Imports Autorun

''' <summary>The license manager, resource manager and workstation setup forms.</summary>
Public Class SetupFormTests
	<Fact>
	Public Sub LicenseManagerRunsItsCommandFromTheProgramsFolderOrSaysItIsNotAvailable()
		Prepare()
		Using BLM As New frmBLM()
			BLM.Show()
			Raise(BLM.lblBLMType(0), "OnClick")
			Assert.True(Ran("blm " & Here & "\BLM\blm.lic in " & Here))

			Assert.Equal("This selection is not yet available.", MessageText(Raise(BLM.lblBLMType(1), "OnClick")))
		End Using
	End Sub

	<Fact>
	Public Sub ResourceManagerRunsItsCommandThenEnds()
		Prepare()
		Using Program As Process = StartProgram("frmOSASRM", Out)
			Try
				Xdotool("mousemove --window " & FindWindow("Open Windows Resource Manager") & " 5 5 click 1")
				Assert.True(Ran("rm in " & Here))
				Assert.True(Program.WaitForExit(20000))
			Finally
				If Not Program.HasExited Then Program.Kill()
			End Try
		End Using
	End Sub

	<Fact>
	Public Sub WorkstationRunsItsCommandAndStays()
		Prepare()
		Using Workst As New frmOSASWorkst()
			Workst.Show()
			Raise(Workst.lblRMType(0), "OnClick")
			Assert.True(Ran("ws in " & Here))
			Assert.True(Workst.Visible)
		End Using
	End Sub
End Class
