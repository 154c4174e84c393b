' A small launcher form that centres itself on the primary screen when it loads and gives each
' product its own button in the InstBasisProducts control array. Clicking button 1 or 2 starts a
' setup program from a subfolder of the application directory. Hovering over a button shows its
' matching pointer picture and hides the other one, and moving over the bare form hides both. The
' load and click handlers catch errors and show the error number and description in a message box
' instead of raising them.
Option Strict Off
Option Explicit On
Friend Class frmBasis
	Inherits System.Windows.Forms.Form
	
	Private Sub frmBasis_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim LoadPic As System.Drawing.Bitmap
		
		On Error GoTo ErrHandler
		
		' The position is worked out in twips and then converted back to pixels. For example, a
		' 1920-pixel screen and a 400-pixel form give a left edge of about 760 pixels.
		Me.Left = Microsoft.VisualBasic.Compatibility.VB6.Support.TwipsToPixelsX(Int((Microsoft.VisualBasic.Compatibility.VB6.Support.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - Microsoft.VisualBasic.Compatibility.VB6.Support.PixelsToTwipsX(Me.Width)) / 2))
		Me.Top = Microsoft.VisualBasic.Compatibility.VB6.Support.TwipsToPixelsY(Int((Microsoft.VisualBasic.Compatibility.VB6.Support.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - Microsoft.VisualBasic.Compatibility.VB6.Support.PixelsToTwipsY(Me.Height)) / 2))
		
		' One bitmap is shared by both pointers, with white made transparent.
		LoadPic = System.Drawing.Image.FromFile(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "cursor.bmp"))
		LoadPic.MakeTransparent(System.Drawing.Color.White)
		picPointer1.Image = LoadPic
		picPointer2.Image = LoadPic
		
		Exit Sub
ErrHandler: 
		MsgBox(Err.Number & "--" & Err.Description)
	End Sub
	
	
	
	Private Sub InstBasisProducts_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InstBasisProducts.Click
		' Only indexes 1 and 2 are handled. Any other index leaves File empty, and neither launch
		' branch runs.
		Dim Index As Short = InstBasisProducts.GetIndex(eventSender)
		Dim File As String
		Dim TORNERIODir, AatrixDir, BasisDir As String
		
		On Error GoTo ErrHandler
		
		BasisDir = My.Application.Info.DirectoryPath
		' Adding the backslash lets the subfolder names join cleanly, so "C:\App" becomes
		' "C:\App\TORNERIO\".
		If Strings.Right(BasisDir, 1) <> "\" Then
			BasisDir = BasisDir & "\"
		End If
		
		TORNERIODir = BasisDir & "TORNERIO\"
		AatrixDir = BasisDir & "Aatrix\"
		
		BasisDir = BasisDir & "Basis\"
		
		Select Case Index
			Case 1
				File = "GENERAL\gen60c_setup.exe"
			Case 2
				File = "setup.exe"
		End Select
		
		If Index = 1 Then
			' If the setup file is missing, Process.Start throws, and the error handler reports
			' it.
			Process.Start(TORNERIODir & File)
		End If
		
		If Index = 2 Then
			Process.Start(AatrixDir & File)
		End If
		
		Exit Sub
ErrHandler: 
		MsgBox(Err.Number & "--" & Err.Description)
	End Sub
	
	Private Sub InstBasisProducts_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles InstBasisProducts.MouseMove
		Dim Index As Short = InstBasisProducts.GetIndex(eventSender)
		
		Call IconsOn(Index)
	End Sub
	
	Private Sub frmBasis_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
		Call IconsOff()
	End Sub
	
	''' <summary>
	''' The loop shows the pointer whose number equals Index and hides the other one. An Index
	''' outside 1–2 hides both pointers. Visible is only set when it actually changes.
	''' </summary>
	Function IconsOn(ByRef Index As Short)
		Dim i As Short
		
		For i = 1 To 2
			If i = Index Then
				If i = 1 Then
					If picPointer1.Visible = False Then
						picPointer1.Visible = True
					End If
				End If
				If i = 2 Then
					If picPointer2.Visible = False Then
						picPointer2.Visible = True
					End If
				End If
			Else
				If i = 1 Then
					If picPointer1.Visible = True Then
						picPointer1.Visible = False
					End If
				End If
				If i = 2 Then
					If picPointer2.Visible = True Then
						picPointer2.Visible = False
					End If
				End If
			End If
		Next 
		
		IconsOn = Nothing
	End Function
	
	''' <summary>
	''' Runs when the mouse moves over the form itself rather than over a button.
	''' </summary>
	Function IconsOff()
		If picPointer1.Visible = True Then
			picPointer1.Visible = False
		End If
		If picPointer2.Visible = True Then
			picPointer2.Visible = False
		End If
		
		IconsOff = Nothing
	End Function
	
End Class
