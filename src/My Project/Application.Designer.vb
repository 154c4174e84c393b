Namespace My

	Partial Friend Class MyApplication

		''' <summary>
		''' The one argument names the form to start, as the open= line of autorun.inf gives it;
		''' with none the CD menu starts.
		''' </summary>
		<Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
		Protected Overrides Sub OnCreateMainForm()
			Dim sForm As String = ""
			If Me.CommandLineArgs.Count > 0 Then
				sForm = Me.CommandLineArgs(0)
			End If
			Select Case sForm
				Case "frmMktg"
					Me.MainForm = Global.Autorun.frmMktg
				Case "frmBLM"
					Me.MainForm = Global.Autorun.frmBLM
				Case "frmOSASRM"
					Me.MainForm = Global.Autorun.frmOSASRM
				Case "frmOSASWorkst"
					Me.MainForm = Global.Autorun.frmOSASWorkst
				Case Else
					Me.MainForm = Global.Autorun.frmAutoRun
			End Select
		End Sub
	End Class

End Namespace
