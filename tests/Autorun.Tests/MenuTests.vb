''' <summary>The CD menu, frmAutoRun, and the forms it opens.</summary>
Public Class MenuTests
	<Fact>
	Public Sub CaptionLabelsAndDescriptionsComeFromTheInfAndShowOnHover()
		Prepare()
		Using Menu As New frmAutoRun()
			Menu.Show()
			Assert.Equal(AppInfo, Menu.Text)
			' [Descriptions] has no entry 3, yet the third label still reads Browse This CD; the
			' others show the part before the comma.
			Assert.Equal({"Install Test", "Docs", "Browse This CD", "Others"}, {Menu.lblBtnText(0).Text, Menu.lblBtnText(1).Text, Menu.lblBtnText(2).Text, Menu.lblBtnText(3).Text})

			Raise(Menu.lblBtnText(0), "OnMouseMove")
			Assert.True(Menu.picPointer1.Visible)
			Assert.Equal("Installs, then ends", Menu.lblDescr.Text)
			Raise(Menu.lblBtnText(3), "OnMouseMove")
			Assert.Equal({False, True}, {Menu.picPointer1.Visible, Menu.picPointer4.Visible})
			Assert.Equal("More products", Menu.lblDescr.Text)
			Raise(Menu.lblBtnText(1), "OnMouseMove")
			' Entry 2 has no comma, so Docs has no description and the box is cleared.
			Assert.Equal("", Menu.lblDescr.Text)

			' Hovering over the form outside the labels hides the pointers and clears the
			' description.
			Raise(Menu, "OnMouseMove")
			Assert.False(Menu.picPointer2.Visible)
			Assert.Equal("", Menu.lblDescr.Text)
		End Using
	End Sub

	<Fact>
	Public Sub StartedElsewhereInstallRunsJavaInTheProgramsFolderThenEnds()
		Prepare()
		' A folder without cursor.bmp or setup.jar.
		Dim sElsewhere As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
		' Two clicks make a double-click; java must run in the output folder, not in sElsewhere
		' where the program started.
		ClickToEnd("", sElsewhere, "Install Test", "click --repeat 2 1", "java -jar setup.jar in " & Here)
	End Sub

	<Fact>
	Public Sub InstallOtherProductsOpensTheSetupsUnderTheProgramsFolder()
		Prepare()
		Using Menu As New frmAutoRun()
			Menu.Show()
			' The clicks run inside OnModal, while frmBasis is still open modally, before Raise
			' closes it.
			Dim Opened As Form = Raise(Menu.lblBtnText(3), "OnDoubleClick",
				Sub(f)
					Raise(CType(f, frmBasis).InstBasisProducts(1), "OnClick")
					Raise(CType(f, frmBasis).InstBasisProducts(2), "OnClick")
				End Sub)
			Assert.IsType(Of frmBasis)(Opened)
		End Using
		Assert.True(Ran("gen60c in " & Here))
		Assert.True(Ran("aatrix in " & Here))
	End Sub

	<Fact>
	Public Sub AMissingSetupShowsTheErrorsNumberAndText()
		Prepare()
		' Prepare writes the setups only once per run, so the Finally block restores this one for
		' later tests.
		File.Delete(Out & "Aatrix/setup.exe")
		Try
			Using Basis As New frmBasis()
				Basis.Show()
				' The box must read a number, two dashes, then text.
				Assert.Matches("^\d+--\S", MessageText(Raise(Basis.InstBasisProducts(2), "OnClick")))
			End Using
		Finally
			Recorder("Aatrix/setup.exe", "aatrix")
		End Try
	End Sub

	<Fact>
	Public Sub BrowseThisCDGivesExplorerTheProgramsFolder()
		Prepare()
		Using Menu As New frmAutoRun()
			Menu.Show()
			Raise(Menu.lblBtnText(2), "OnDoubleClick")
		End Using
		Assert.True(Ran("xdg-open " & Here & " in " & Here))
	End Sub

	<Fact>
	Public Sub OnlineDocumentationListsTheManualsOnTheCDAndOpensOne()
		Prepare()
		Dim Texts As New List(Of String)
		Dim Enabled As New List(Of Boolean)
		Dim Boxes As New List(Of Form)
		Using Menu As New frmAutoRun()
			Menu.Show()
			Dim Opened As Form = Raise(Menu.lblBtnText(1), "OnDoubleClick",
				Sub(f)
					Dim Docs As frmOnlineDoc = f
					For Each Label As Label In {Docs.lblCases(0), Docs.lblCases(1), Docs.lblCases(2), Docs.lblCasesCJC(0), Docs.lblCasesCJC(1)}
						Texts.Add(Label.Text)
						Enabled.Add(Label.Enabled)
					Next
					Boxes.Add(Raise(Docs.lblCases(1), "OnClick"))
					Boxes.Add(Raise(Docs.lblCasesCJC(0), "OnClick"))
				End Sub)
			Assert.IsType(Of frmOnlineDoc)(Opened)
		End Using
		' Only ap and gl fill labels, in order: zz has no manual on the CD and nocomma, though its
		' PDF exists, has no comma, so the spare labels stay empty and disabled.
		Assert.Equal({"Payables", "Ledger", "", "Job Cost", ""}, Texts)
		Assert.Equal({True, True, False, True, False}, Enabled)
		Assert.Equal({Nothing, Nothing}, Boxes)
		' Ledger is the second label, so its click opens glDOC; the cj entry opens a manual under
		' the ce folder.
		Assert.True(Ran("xdg-open " & Here & "//osas/bbj/gl/document/glDOC.PDF in " & Here))
		Assert.True(Ran("xdg-open " & Here & "//osas/bbj/ce/document/cjDOC.PDF in " & Here))
	End Sub
End Class
