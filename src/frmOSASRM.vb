Option Compare Text
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmOSASRM
	Inherits System.Windows.Forms.Form
	
	
	
	'Tag: Resource Manager
	'Description: Form is called when user selects "Resource Manager" installation icon on the welcome screen
	
	
	'--------------------------
	'this module's constants
	'--------------------------
	Const mcnMAX_KEYS As Short = 2 ' maximum number of Command Button menu options
	Const mcsINF_FILE As String = "autorun.inf" ' control information for this form filename
	Const mcsDELIM_EXE As String = "$(root)\" ' inf file standard - root drive indicator in Command button exe line
	Const mcsAUTORUN As String = "autorun" ' section header for all form and ctrl settings
	Const mcsAPP_INFO As String = "App Info" ' INF section header containing pathnames for main/menu classes
	
	Const mcsOSAS As String = "OSAS" ' Section containing Command Buttons for this form
	
	
	'--------------------------
	'this module's variables
	'--------------------------
	Dim msAppPath As String
	Dim msInfPath As String
	''' <summary>
	''' Slots 0 to 2 hold keys 1 to 3 of the OSAS section; only slots 0 and 1 have a label that can
	''' be clicked.
	''' </summary>
	Dim msOSAS(2) As String
	
	
	''' <summary>
	''' Reads keys "1" to "3" and stores each with every "$(root)\" replaced by the program folder.
	''' Example: "$(root)\rm\setup.exe" with folder "D:\" becomes "D:\rm\setup.exe". The return
	''' value is never set, so it is always 0.
	''' </summary>
	Function FetchInfKeyValue() As Short
		Dim nRoot As Short
		Dim nKeyCntr1, nSearchPos As Short
		Dim sValue As String
		Dim sTemp As String
		'--------------------------------------------------------------------------------
		'Get values for 3 buttons (Verification-Support-Authorization) (From the ini file)
		'--------------------------------------------------------------------------------
		
		For nKeyCntr1 = 1 To 3
			sTemp = VBGetPrivateProfileString(mcsOSAS, VB6.Format(nKeyCntr1, ""), msInfPath)
			
			' An empty key leaves its slot unset, so clicking that choice shows the "not yet
			' available" message.
			If sTemp <> vbNullString Then
				nSearchPos = 0
				nRoot = InStr(nSearchPos + 1, sTemp, mcsDELIM_EXE, CompareMethod.Text)
				
				If nRoot > 0 Then
					sValue = vbNullString
					Do While nRoot > 0
						' nSearchPos counts the characters already copied; this copies the text
						' from there up to the next marker.
						sValue = sValue & Mid(sTemp, nSearchPos + 1, nRoot - (nSearchPos + 1))
						sValue = sValue & msAppPath
						' Skip past the 8-character marker, e.g. a marker found at 1 moves the
						' copied count to 8.
						nSearchPos = nRoot + Len(mcsDELIM_EXE) - 1
						nRoot = InStr(nSearchPos + 1, sTemp, mcsDELIM_EXE, CompareMethod.Text)
					Loop 
					' Append whatever follows the last marker.
					sValue = sValue & Mid(sTemp, nSearchPos + 1, Len(sTemp) - nSearchPos)
					msOSAS(nKeyCntr1 - 1) = sValue
				Else
					msOSAS(nKeyCntr1 - 1) = sTemp
				End If
			End If
		Next nKeyCntr1
		
	End Function
	
	
	Function FireIcon(ByRef Index As Short)
		On Error GoTo ErrHandler
		'-------------------------------------------------------------------------
		' Generalized command button interpreter
		'-------------------------------------------------------------------------
		If msOSAS(Index) <> vbNullString Then
			' End closes the whole program once the installer has started. An error from Shell
			' goes to ErrHandler, which shows it.
			Shell(msOSAS(Index), AppWinStyle.NormalFocus)
			End
		Else
			MsgBox("This selection is not yet available.", MsgBoxStyle.Information)
		End If
		Exit Function
		
ErrHandler: 
		MsgBox(Err.Number & "--" & Err.Description)
	End Function
	
	Private Sub frmOSASRM_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		On Error GoTo ErrHandler
		
		
		Me.Left = VB6.TwipsToPixelsX(Int((VB6.PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2))
		Me.Top = VB6.TwipsToPixelsY(Int((VB6.PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2))
		
		
		'----------------------------------------------
		'Get initialization information from INF file
		'----------------------------------------------
		msAppPath = My.Application.Info.DirectoryPath
		' The folder must end in a backslash because it replaces "$(root)\", which carries one.
		If Strings.Right(msAppPath, 1) <> "\" Then
			msAppPath = msAppPath & "\"
		End If
		msInfPath = msAppPath & mcsINF_FILE
		
		
		
		'-----------------------------
		'Fetch keys for buttons when page loads
		' Fetch command button keys
		'-----------------------------
		FetchInfKeyValue()
		
		Exit Sub
		
' Load errors are shown as "number--description" and the form still opens.
ErrHandler: 
		MsgBox(Err.Number & "--" & Err.Description)
	End Sub
	
	Private Sub Label1_Click()
		
		
	End Sub
	
	Private Sub lblRMType_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblRMType.Click
		' Index is 0 for the upper label and 1 for the lower one, matching slots 0 and 1.
		Dim Index As Short = lblRMType.GetIndex(eventSender)
		FireIcon(Index)
	End Sub
End Class
