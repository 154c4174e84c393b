''' <summary>The license manager, resource manager and workstation setup forms.</summary>
Public Class SetupFormTests
	<Fact>
	Public Sub LicenseManagerRunsItsCommandFromTheProgramsFolderOrSaysItIsNotAvailable()
		Prepare()
		Using BLM As New frmBLM()
			BLM.Show()
			Raise(BLM.lblBLMType(0), "OnClick")
			' Both $(Root) and $(ROOT) become the output folder, while the backslashes stay.
			Assert.True(Ran("blm " & Here & "\BLM\blm.lic in " & Here))

			' The second license type opens only a message box.
			Assert.Equal("This selection is not yet available.", MessageText(Raise(BLM.lblBLMType(1), "OnClick")))
		End Using
	End Sub

	<Fact>
	Public Sub ResourceManagerRunsItsCommandThenEnds()
		Prepare()
		' Started by its form name, the program must end after one click.
		ClickToEnd("frmOSASRM", Out, "Open Windows Resource Manager", "click 1", "rm in " & Here)
	End Sub

	<Fact>
	Public Sub WorkstationRunsItsCommandAndStays()
		Prepare()
		Using Workst As New frmOSASWorkst()
			Workst.Show()
			Raise(Workst.lblRMType(0), "OnClick")
			Assert.True(Ran("ws in " & Here))
			' Unlike the resource manager, this form stays open.
			Assert.True(Workst.Visible)
		End Using
	End Sub
End Class
