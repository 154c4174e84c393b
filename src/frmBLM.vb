Option Compare Text
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmBLM
	
	'functions that apply to the License Manager utility
	
	'***************************************************************************
	'frmBLM.frm - License Manager selection screen
	'
	'Fetches the names of the various BLM apps from the autorun.inf
	'so that we don't have to hard code the BLM command lines
	
	
	'constants applicable to BLM
	
	Private Const mcnMAX_KEYS As Short = 2
	
	'constants for File Names
	Private Const mcsINF_FILE As String = "autorun.inf"
	'Constants for the strings to parse
	Private Const mcsDELIM_EXE As String = "$(root)\"
	'Constants for the App section of the INF file
	Private Const mcsAUTORUN As String = "autorun"
	Private Const mcsAPP_INFO As String = "App Info"
	Private Const mcsBLM As String = "BLM"
	
	Private msAppPath As String
	Private msInfPath As String
	Private msBLM(2) As String
	
	
	Function FetchInfKeyValue() As Short
		Dim nIndex As Short
		Dim nDelimPos As Short
		Dim nSearchPos As Short
		Dim sTmp As String
		Dim sTmpResults As String
		
		'fetch the official app name
		For nIndex = 1 To mcnMAX_KEYS + 1
			' Keys "1" to "3" of the BLM section fill msBLM(0) to msBLM(2). The labels only reach
			' indexes 0 and 1.
			sTmpResults = VBGetPrivateProfileString(mcsBLM, VB6.Format(nIndex), msInfPath)
			' An empty value leaves the slot unset, so FireIcon shows the not-available message.
			If sTmpResults <> Nothing Then
				nSearchPos = 0
				' The match ignores case, so "$(ROOT)\" is replaced too.
				nDelimPos = InStr(nSearchPos + 1, sTmpResults, mcsDELIM_EXE, CompareMethod.Text)
				If nDelimPos > 0 Then
					sTmp = Nothing
					Do While nDelimPos > 0 'go through each instance of the delimeter
						sTmp = sTmp & Mid(sTmpResults, nSearchPos + 1, nDelimPos - (nSearchPos + 1)) 'get everything up to the delimeter
						sTmp = sTmp & msAppPath 'concatenate with the path stored on the cd
						' The marker is 8 characters long, so nSearchPos becomes the count of
						' characters already used. For example, a marker at 5 gives 12, and the
						' next search starts at 13.
						nSearchPos = nDelimPos + Len(mcsDELIM_EXE) - 1 'skip over the delimeter
						nDelimPos = InStr(nSearchPos + 1, sTmpResults, mcsDELIM_EXE, CompareMethod.Text)
					Loop 
					' For example, "$(root)\blm\setup.exe" with app path "D:\cd\" gives
					' "D:\cd\blm\setup.exe".
					sTmp = sTmp & Mid(sTmpResults, nSearchPos + 1, Len(sTmpResults) - nSearchPos) 'get everything after the last delimeter
					msBLM(nIndex - 1) = sTmp
				Else
					msBLM(nIndex - 1) = sTmpResults
				End If
			End If
		Next nIndex
	End Function
	
	Public Function FireIcon(ByRef Index As Short) As Object
		'launches the actual BLM setup
		
		On Error GoTo ErrHandler
		
		If msBLM(Index) <> Nothing Then
			Shell(msBLM(Index), AppWinStyle.NormalFocus)
		Else
			MsgBox("This selection is not yet available.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
		End If
		
		Exit Function
		
		
ErrHandler: 
		MsgBox(Err.Number & "--" & Err.Description)
		Exit Function
		
	End Function
	
	Private Sub frmBLM_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		'***************************************************************************
		'frmBLM.frm - License Manager selection screen
		'***************************************************************************
		
		On Error GoTo ErrHandler
		
		'center the form on the screen
		Me.Left = VB6.TwipsToPixelsX(Int(((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width)) - (VB6.PixelsToTwipsX(Me.Width))) / 2))
		Me.Top = VB6.TwipsToPixelsY(Int(((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height)) - (VB6.PixelsToTwipsY(Me.Height))) / 2))
		
		'set the path
		msAppPath = My.Application.Info.DirectoryPath
		' The marker removes its own backslash, so the app path must end with one. A drive root
		' already does.
		If Strings.Right(msAppPath, 1) <> "\" Then
			msAppPath = msAppPath & "\"
		End If
		msInfPath = msAppPath & mcsINF_FILE
		FetchInfKeyValue()
		
		Exit Sub
		
		
ErrHandler: 
		MsgBox(Err.Number & "--" & Err.Description)
		
		
	End Sub
	
	Private Sub lblBLMType_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblBLMType.Click
		Dim Index As Short = lblBLMType.GetIndex(eventSender)
		
		FireIcon(Index)
	End Sub
End Class
