''' <summary>
''' What the tests share: an autorun.inf, setup scripts, a java and an xdg-open that record how
''' they were run, and ways to drive the forms and the program as a user does.
''' </summary>
Module Fixture
	''' <summary>The output folder, where Autorun.exe reads autorun.inf.</summary>
	Public ReadOnly Out As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"
	''' <summary>The output folder as a recording script gives it, without the last slash.</summary>
	Public ReadOnly Here As String = Out.TrimEnd("/"c)
	''' <summary>Each recording script appends a line here.</summary>
	Public ReadOnly RunLog As String = Out & "ran.log"
	Private mbReady As Boolean

	Public Const AppInfo As String = "Test CD"
	Public Const Inf As String =
		"[autorun]" & vbLf & "open=Autorun.exe" & vbLf &
		"[App Info]" & vbLf & "1 = " & AppInfo & vbLf &
		"[Descriptions]" & vbLf & "1=Install Test,Installs, then ends" & vbLf & "2=Docs" & vbLf & "4=Others,More products" & vbLf &
		"[OnlineDoc]" & vbLf & "1=ap,Payables" & vbLf & "2=zz,Not on the CD" & vbLf & "3=nocomma" & vbLf & "4=gl,Ledger" & vbLf &
		"[CJOnlineDoc]" & vbLf & "1=cj,Job Cost" & vbLf &
		"[BLM]" & vbLf & "1=$(Root)\BLM\setup.exe $(ROOT)\BLM\blm.lic" & vbLf & "2=" & vbLf &
		"[OSAS]" & vbLf & "1=$(root)\RM\setup.exe" & vbLf &
		"[OSASWorkst]" & vbLf & "1=$(root)\Workst\setup.exe" & vbLf

	''' <summary>
	''' Writes the CD's files into the output folder, puts the recording java and xdg-open and then
	''' stubs/Explorer first on PATH, and makes the output folder the current one.
	''' </summary>
	Public Sub Prepare()
		If Not mbReady Then
			File.WriteAllText(Out & "autorun.inf", Inf)
			Recorder("BLM/setup.exe", "blm")
			Recorder("RM/setup.exe", "rm")
			Recorder("Workst/setup.exe", "ws")
			Recorder("TORNERIO/GENERAL/gen60c_setup.exe", "gen60c")
			Recorder("Aatrix/setup.exe", "aatrix")
			Recorder("fakebin/java", "java")
			Recorder("fakebin/xdg-open", "xdg-open")
			For Each sFile As String In {"osas/bbj/ap/document/apDOC.PDF", "osas/bbj/gl/document/glDOC.PDF", "osas/bbj/nocomma/document/nocommaDOC.PDF", "osas/bbj/ce/document/cjDOC.PDF"}
				Directory.CreateDirectory(Path.GetDirectoryName(Out & sFile))
				File.WriteAllText(Out & sFile, "%PDF")
			Next
			Environment.SetEnvironmentVariable("PATH", Out & "fakebin:" & Out & "stubs:" & Environment.GetEnvironmentVariable("PATH"))
			mbReady = True
		End If
		Environment.CurrentDirectory = Out
		File.Delete(RunLog)
	End Sub

	''' <summary>A script that appends its name, arguments and folder to the run log.</summary>
	Public Sub Recorder(ByVal sFile As String, ByVal sName As String)
		Directory.CreateDirectory(Path.GetDirectoryName(Out & sFile))
		' One write a line, as setups may run at the same time.
		File.WriteAllText(Out & sFile, "#!/bin/sh" & vbLf & "line=" & sName & vbLf & "for a in ""$@""; do line=""$line $a""; done" & vbLf &
						  "printf '%s in %s\n' ""$line"" ""$PWD"" >> '" & RunLog & "'" & vbLf)
		Process.Start("chmod", "+x """ & Out & sFile & """").WaitForExit()
	End Sub

	''' <summary>Waits up to 20 seconds for the run log to hold the line, and returns whether it did.</summary>
	Public Function Ran(ByVal sLine As String) As Boolean
		Return Until(Function() File.Exists(RunLog) AndAlso Array.IndexOf(File.ReadAllLines(RunLog), sLine) >= 0)
	End Function

	Public Function Until(ByVal Condition As Func(Of Boolean)) As Boolean
		Dim Watch As Stopwatch = Stopwatch.StartNew()
		Do Until Condition()
			If Watch.Elapsed.TotalSeconds > 20 Then Return False
			Threading.Thread.Sleep(100)
		Loop
		Return True
	End Function

	''' <summary>
	''' Raises a control's event as a user's action would, e.g. Raise(label, "OnClick"). A modal window
	''' that it opens (a form or a message box) is handed to OnModal, then closed, and returned, so no
	''' test waits on one.
	''' </summary>
	Public Function Raise(ByVal o As Control, ByVal sMethod As String, Optional ByVal OnModal As Action(Of Form) = Nothing) As Form
		Dim e As EventArgs = If(sMethod = "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0), EventArgs.Empty)
		Dim Found As Form = Nothing
		Using Tick As New Timer()
			Tick.Interval = 100
			AddHandler Tick.Tick, Sub()
									  Dim Modal As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
									  If Modal IsNot Nothing AndAlso Modal IsNot o.FindForm() Then
										  Tick.Stop()
										  Found = Modal
										  If OnModal IsNot Nothing Then OnModal(Modal)
										  Modal.Close()
									  End If
								  End Sub
			Tick.Start()
			GetType(Control).GetMethod(sMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(o, {e})
		End Using
		Return Found
	End Function

	''' <summary>The text of a message box.</summary>
	Public Function MessageText(ByVal Box As Form) As String
		Return Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)
	End Function

	''' <summary>Starts Autorun.exe as a user does, with Arg, in the folder WorkDir.</summary>
	Public Function StartProgram(ByVal Arg As String, ByVal WorkDir As String) As Process
		Dim Info As New ProcessStartInfo("mono", """" & Out & "Autorun.exe"" " & Arg)
		Info.UseShellExecute = False
		Info.WorkingDirectory = WorkDir
		Return Process.Start(Info)
	End Function

	''' <summary>
	''' Starts the program with Arg in WorkDir, clicks the window named sWindow as sClick says
	''' ("click 1", "click --repeat 2 1"), and checks that the run log gets sLine and the program ends.
	''' </summary>
	Public Sub ClickToEnd(ByVal Arg As String, ByVal WorkDir As String, ByVal sWindow As String, ByVal sClick As String, ByVal sLine As String)
		Using Program As Process = StartProgram(Arg, WorkDir)
			Try
				Xdotool("mousemove --window " & FindWindow(sWindow) & " 5 5 " & sClick)
				Assert.True(Ran(sLine))
				Assert.True(Program.WaitForExit(20000))
			Finally
				If Not Program.HasExited Then Program.Kill()
			End Try
		End Using
	End Sub

	''' <summary>Runs xdotool and returns what it printed.</summary>
	Public Function Xdotool(ByVal sArgs As String) As String
		Dim Info As New ProcessStartInfo("xdotool", sArgs)
		Info.UseShellExecute = False
		Info.RedirectStandardOutput = True
		Using p As Process = Process.Start(Info)
			Dim sOut As String = p.StandardOutput.ReadToEnd()
			p.WaitForExit()
			Return sOut.Trim()
		End Using
	End Function

	''' <summary>
	''' Waits for the window named sName (a form's caption, or a label's text) and returns its id,
	''' or an empty string.
	''' </summary>
	Public Function FindWindow(ByVal sName As String) As String
		Dim sId As String = ""
		Until(Function()
				  sId = Xdotool("search --onlyvisible --name ""^" & sName & "$""")
				  Return sId <> ""
			  End Function)
		Return sId.Split(vbLf)(0)
	End Function
End Module
