' Opens sales brochures, product spec sheets and marketing material stored in folders under the
' application's directory. On load the form centres itself and caches that directory, with a
' trailing backslash, in msAppPath, which lblCases_Click needs; lblTopics_Click builds the same
' path itself. Each label click maps the control-array index to a file and hands it to the shell,
' so the file's associated program opens it. Errors show their number and description in a message
' box.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmMktg
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Application directory ending in a backslash, set on load; empty before that.
	''' </summary>
	Private msAppPath As String
	''' <summary>
	''' Win32 ShellExecute through its ANSI entry point; a show command of 1 shows normally and 3
	''' shows maximized.
	''' </summary>
	<System.Runtime.InteropServices.DllImport("shell32.dll", EntryPoint:="ShellExecuteA")> Private Shared Function ShellExecute(ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
	End Function
	Private Sub frmMktg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		On Error GoTo ErrHandler
		
		' Centres the form on the primary screen, e.g. a 1920 px screen and a 600 px form give
		' (1920 - 600) / 2 = 660 px, converted through twips and truncated by Int.
		Me.Left = VB6.TwipsToPixelsX(Int((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2))
		Me.Top = VB6.TwipsToPixelsY(Int((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2))
		msAppPath = My.Application.Info.DirectoryPath
		' Ensures the backslash so appended folder names form paths, e.g. C:\App becomes C:\App\.
		If Strings.Right(msAppPath, 1) <> "\" Then
			msAppPath = msAppPath & "\"
		End If
		
Exit Sub

ErrHandler: 
		MsgBox(Err.Number & "--" & Err.Description)
		
	End Sub
	
	Private Sub InstAcrobat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InstAcrobat.Click
		Dim Index As Short = InstAcrobat.GetIndex(eventSender)
		' Opens the web site in the default browser with a normal window.
		ShellExecute(0, "open", "http://www.adobe.com", vbNullString, vbNullString, 1)
	End Sub
	
	Private Sub lblCases_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblCases.Click
		Dim Index As Short = lblCases.GetIndex(eventSender)
		Dim Dest As String
		Dim cPath As String
		
		On Error GoTo ErrorHandler
		
		cPath = msAppPath & "Sales\"
		
		' Indexes 1 to 5 pick brochures and 6 to 27 pick spec sheets; any other index leaves Dest
		' unset.
		Select Case Index
			Case 1
				Dest = cPath & "Brochure\counterspec.pdf"
			Case 2
				Dest = cPath & "Brochure\75enhc.pdf"
			Case 3
				Dest = cPath & "Brochure\SoftwareMaintenance.pdf"
			Case 4
				Dest = cPath & "Brochure\OSAS_subscription_spec.pdf"
			Case 5
				Dest = cPath & "Brochure\SupportOptions.pdf"
			Case 6
				Dest = cPath & "specs\apspec.pdf"
			Case 7
				Dest = cPath & "specs\arspec.pdf"
			Case 8
				Dest = cPath & "specs\brspec.pdf"
			Case 9
				Dest = cPath & "specs\bkspec.pdf"
			Case 10
				Dest = cPath & "specs\cjspec.pdf"
			Case 11
				Dest = cPath & "specs\ddspec.pdf"
			Case 12
				Dest = cPath & "specs\eptrspec.pdf"
			Case 13
				Dest = cPath & "specs\faspec.pdf"
			Case 14
				Dest = cPath & "specs\glspec.pdf"
			Case 15
				Dest = cPath & "specs\gnspec.pdf"
			Case 16
				Dest = cPath & "specs\iaspec.pdf"
			Case 17
				Dest = cPath & "specs\inspec.pdf"
			Case 18
				Dest = cPath & "specs\jospec.pdf"
			Case 19
				Dest = cPath & "specs\lcspec.pdf"
			Case 20
				Dest = cPath & "specs\nelco_spec.pdf"
			Case 21
				Dest = cPath & "specs\owspec.pdf"
			Case 22
				Dest = cPath & "specs\paspec.pdf"
			Case 23
				Dest = cPath & "specs\pospec.pdf"
			Case 24
				Dest = cPath & "specs\rmspec.pdf"
			Case 25
				Dest = cPath & "specs\sospec.pdf"
			Case 26
				Dest = cPath & "specs\sdspec.pdf"
			Case 27
				Dest = cPath & "specs\baspec.pdf"
		End Select
		
		' A null operation uses the file's default verb; the window opens maximized with this form
		' as owner.
		ShellExecute(Me.Handle.ToInt32, vbNullString, Dest, vbNullString, "", 3)

Exit Sub

ErrorHandler: 
		MsgBox(Err.Number & "--" & Err.Description)
		
	End Sub
	Private Sub lblTopics_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblTopics.Click
		Dim Index As Short = lblTopics.GetIndex(eventSender)
		Dim cR As String
		Dim sTemp As String
		
		On Error GoTo ErrorHandler
		
		' Builds the directory again here instead of reading msAppPath.
		sTemp = My.Application.Info.DirectoryPath
		If Strings.Right(sTemp, 1) <> "\" Then
			sTemp = sTemp & "\"
		End If
		sTemp = sTemp & "Marketing\"
		
		Select Case Index
			Case 1 'demo cds
				cR = sTemp & "Demos\Setup.exe"
				' Runs the setup program directly, maximized and focused, instead of through a
				' file association.
				Shell(cR, AppWinStyle.MaximizedFocus)
			Case 2
				cR = sTemp & "Rfd\Reports and Features Digest.htm"
				ShellExecute(Me.Handle.ToInt32, vbNullString, cR, vbNullString, "", 3)
			Case 3
				cR = sTemp & "WhitePapers\Trvwhtp.doc"
				ShellExecute(Me.Handle.ToInt32, vbNullString, cR, vbNullString, "", 3)
		End Select

Exit Sub

ErrorHandler: 
		MsgBox(Err.Number & "--" & Err.Description)
		
	End Sub
End Class
