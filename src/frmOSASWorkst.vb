Option Compare Text
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmOSASWorkst
	Inherits System.Windows.Forms.Form
	
	'Tag: Verification and Support
	'Description: Form is called when user selects "Verification and Support " installation icon on the welcome screen
	
	
	'--------------------------
	'this module's constants
	'--------------------------
	Const mcnMAX_KEYS As Short = 2 ' maximum number of Command Button menu options
	Const mcsINF_FILE As String = "autorun.inf" ' control information for this form filename
	Const mcsDELIM_EXE As String = "$(root)\" ' inf file standard - root drive indicator in Command button exe line
	Const mcsAUTORUN As String = "autorun" ' section header for all form and ctrl settings
	Const mcsAPP_INFO As String = "App Info" ' INF section header containing pathnames for main/menu classes
	
	Const mcsOSASWorkst As String = "OSASWorkst" ' Section containing Command Buttons for this form
	
	
	'--------------------------
	'this module's variables
	'--------------------------
	Dim msAppPath As String
	Dim msInfPath As String
	''' <summary>
	''' Slots 0 to 2 hold keys 1 to 3 of the OSASWorkst section; only slots 0 and 1 are reachable
	''' from the labels.
	''' </summary>
	Dim msOSASWorkst(2) As String
	
	''' <summary>
	''' Reads keys "1" to "3" and replaces every "$(root)\", in any letter case, with the program
	''' folder. Example: "$(root)\ws\setup.exe" with folder "E:\cd\" becomes "E:\cd\ws\setup.exe".
	''' Always returns 0.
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
			sTemp = VBGetPrivateProfileString(mcsOSASWorkst, VB6.Format(nKeyCntr1, ""), msInfPath)
			
			' An empty key leaves its slot unset, so that choice shows the "not yet available"
			' message.
			If sTemp <> vbNullString Then
				nSearchPos = 0
				nRoot = InStr(nSearchPos + 1, sTemp, mcsDELIM_EXE, CompareMethod.Text)
				
				If nRoot > 0 Then
					sValue = vbNullString
					Do While nRoot > 0
						sValue = sValue & Mid(sTemp, nSearchPos + 1, nRoot - (nSearchPos + 1))
						sValue = sValue & msAppPath
						' Move the copied count past the marker: a marker at 5 gives 5 + 8 - 1 =
						' 12, so the next search starts at 13.
						nSearchPos = nRoot + Len(mcsDELIM_EXE) - 1
						nRoot = InStr(nSearchPos + 1, sTemp, mcsDELIM_EXE, CompareMethod.Text)
					Loop 
					' Copy the tail after the last marker.
					sValue = sValue & Mid(sTemp, nSearchPos + 1, Len(sTemp) - nSearchPos)
					msOSASWorkst(nKeyCntr1 - 1) = sValue
				Else
					msOSASWorkst(nKeyCntr1 - 1) = sTemp
				End If
			End If
		Next nKeyCntr1
	End Function
	
	Function FireIcon(ByRef Index As Short)
		On Error GoTo ErrHandler
		'-------------------------------------------------------------------------
		' Generalized command button interpreter
		'-------------------------------------------------------------------------
		If msOSASWorkst(Index) <> vbNullString Then
			' Unlike the Resource Manager form, the program keeps running here, so a second click
			' starts the installer again. ErrHandler shows Shell's errors.
			Shell(msOSASWorkst(Index), AppWinStyle.NormalFocus)
		Else
			MsgBox("This selection is not yet available.", MsgBoxStyle.Information)
		End If
		Exit Function
		
ErrHandler: 
		MsgBox(Err.Number & "--" & Err.Description)
	End Function
	
	
	Private Sub frmOSASWorkst_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		On Error GoTo ErrHandler
		
		
		' Centres the form on the primary screen, rounding the offset down.
		Me.Left = VB6.TwipsToPixelsX(Int((VB6.PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2))
		Me.Top = VB6.TwipsToPixelsY(Int((VB6.PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2))
		
		
		'----------------------------------------------
		'Get initialization information from INF file
		'----------------------------------------------
		msAppPath = My.Application.Info.DirectoryPath
		' Ensures exactly one backslash between the folder and the text that followed "$(root)\".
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
		
ErrHandler: 
		MsgBox(Err.Number & "--" & Err.Description)
	End Sub
	
	Private Sub Label1_Click()
		
		
	End Sub
	
	Private Sub lblRMType_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblRMType.Click
		' Index is 0 for the upper label and 1 for the lower one.
		Dim Index As Short = lblRMType.GetIndex(eventSender)
		FireIcon(Index)
	End Sub
End Class
