''' <summary>
''' Shows the marketing form, clicks three document labels and the reader label, and checks that no
''' click opens a modal window and that xdg-open was run for each path under the output folder and
''' for the web address.
''' </summary>
Public Class MarketingTests
	<Fact>
	Public Sub LabelsOpenTheirDocumentsAndTheReadersAddress()
		Prepare()
		Using Mktg As New frmMktg()
			Mktg.Show()
			Assert.Null(Raise(Mktg.lblCases(1), "OnClick"))
			Assert.Null(Raise(Mktg.lblCases(6), "OnClick"))
			Assert.Null(Raise(Mktg.lblTopics(2), "OnClick"))
			Assert.Null(Raise(Mktg.InstAcrobat(0), "OnClick"))
		End Using
		Assert.True(Ran("xdg-open " & Here & "/Sales/Brochure/counterspec.pdf in " & Here))
		Assert.True(Ran("xdg-open " & Here & "/Sales/specs/apspec.pdf in " & Here))
		Assert.True(Ran("xdg-open " & Here & "/Marketing/Rfd/Reports and Features Digest.htm in " & Here))
		Assert.True(Ran("xdg-open http://www.adobe.com in " & Here))
	End Sub
End Class
